Imports System.Net.Sockets
Imports Modbus.Device

''' <summary>
''' The Conext XW inverters, read through the ComBox at ConextIP/ConextPort. Element 0 is XW 1,
''' element 1 XW 2 (read only when AddSecondXwInvCheck is set).
''' </summary>
Module ConextData
    Public Structure XwValues
        Public XWNameID As String
        Public Warnings, Faults As Boolean
        Public ACPriority, ChargerEnable, GridSupport As Integer
        Public ACQualDuration, AcVoltLoad, BatteryA, BatteryV, ChargeDcA, FromBatkWhtoday, GenFreq, GenV, GenW, GridInLife, GridInOutW, GridInVA, GridInkWhtoday, GridOutLife, GridOutVA, GridOutkWhtoday, GridVoltIN, InvertStat, LoadAcVA, LoadAcW, LoadOutkWhtoday As Decimal
    End Structure
    Public RegistersValuesConext(1) As XwValues
    ''' <summary>XW 1 battery temperature, C.</summary>
    Friend XwBatTemp As Decimal

    ''' <summary>
    ''' The XW (and ComBox) register map: name = {wire address, registers, divisor}. One register is
    ''' 16 bits, two are 32 bits high word first (signed), more are text, two characters a register,
    ''' high byte first. The rows from shared xw-registers.csv are marked csv; the others are found
    ''' in no document at hand and are unverified guesses, to be corrected here. ACPriority,
    ''' ChargerEnable and GridSupport are the addresses DeviceControlDialog writes (its +2).
    ''' </summary>
    Friend ReadOnly XwMap As New Dictionary(Of String, Integer()) From {
        {"Faults", {75, 1, 1}}, {"Warnings", {76, 1, 1}},                 ' csv
        {"BatteryV", {80, 2, 1000}}, {"BatteryA", {82, 2, 1000}}, {"BatTemp", {86, 1, 100}},
        {"ChargeDcA", {92, 2, 1000}}, {"GridVoltIN", {98, 2, 1000}}, {"GridInOutW", {102, 2, 1}},
        {"GridInVA", {104, 2, 1}}, {"ACQualDuration", {120, 2, 1}}, {"InvertStat", {122, 1, 1}},
        {"GridOutVA", {138, 2, 1}}, {"AcVoltLoad", {140, 2, 1000}},       ' csv
        {"XWNameID", {0, 10, 0}}, {"Model", {10, 10, 0}}, {"DeviceID", {20, 10, 0}}, {"Firmware", {30, 10, 0}},
        {"LoadAcW", {154, 2, 1}}, {"LoadAcVA", {158, 2, 1}},
        {"GenV", {176, 2, 1000}}, {"GenFreq", {178, 1, 100}}, {"GenW", {180, 2, 1}},
        {"GridInkWhtoday", {262, 2, 1000}}, {"GridInLife", {270, 2, 1000}},
        {"GridOutkWhtoday", {274, 2, 1000}}, {"GridOutLife", {282, 2, 1000}},
        {"LoadOutkWhtoday", {286, 2, 1000}}, {"FromBatkWhtoday", {298, 2, 1000}},
        {"ChargerEnable", {354 + 2, 1, 1}}, {"ACPriority", {389 + 2, 1, 1}}, {"GridSupport", {433 + 2, 1, 1}}}
    ''' <summary>InvertStat codes the main window's inverter light shows (unverified).</summary>
    Friend Const XwInverting As Integer = 1024, XwPassThrough As Integer = 1025, XwSelling As Integer = 1036
End Module

Module GetConextData
    Private Master As ModbusIpMaster

    ''' <summary>Connects to the ComBox, runs job, and closes the connection. Errors reach the caller.</summary>
    Friend Sub ComBoxDo(ByVal job As Action)
        Using client As New TcpClient(My.Settings.ConextIP, CInt(Val(My.Settings.ConextPort)))
            Master = ModbusIpMaster.CreateIp(client)
            ' ConextCon_TimeOut is in seconds.
            Master.Transport.ReadTimeout = CInt(Val(My.Settings.ConextCon_TimeOut) * 1000)
            Master.Transport.Retries = 3
            job()
        End Using
    End Sub

    Friend Function XwValue(ByVal unit As String, ByVal name As String) As Decimal
        Dim m = XwMap(name)
        Dim r = Master.ReadHoldingRegisters(CByte(Val(unit)), CUShort(m(0)), CUShort(m(1)))
        Return If(m(1) = 1, r(0), ToInteger(CUInt(r(0)) << 16 Or r(1))) / CDec(m(2))
    End Function

    Friend Function XwText(ByVal unit As String, ByVal name As String) As String
        Dim m = XwMap(name), s = ""
        For Each v In Master.ReadHoldingRegisters(CByte(Val(unit)), CUShort(m(0)), CUShort(m(1)))
            s &= ChrW(v >> 8) & ChrW(v And &HFF)
        Next
        Return s.Replace(ChrW(0), "").Trim()
    End Function

    ''' <summary>
    ''' Reads every member of RegistersValuesConext(n) from the XW at Modbus unit id unit; False
    ''' (with ExceptionMessageConext set and the last values kept) when the read fails.
    ''' </summary>
    Friend Function ReadXw(ByVal n As Integer, ByVal unit As String) As Boolean
        Try
            ComBoxDo(Sub()
                         ' Held as ValueType, so SetValue fills this box rather than a copy.
                         Dim rec As ValueType = New XwValues
                         For Each f In GetType(XwValues).GetFields()
                             f.SetValue(rec, If(f.FieldType Is GetType(String), XwText(unit, f.Name), Convert.ChangeType(XwValue(unit, f.Name), f.FieldType)))
                         Next
                         If n = 0 Then XwBatTemp = XwValue(unit, "BatTemp")
                         RegistersValuesConext(n) = DirectCast(rec, XwValues)
                     End Sub)
            Return True
        Catch ex As Exception
            ExceptionMessageConext = "Conext Error Exception occurred " & ex.Message
            Return False
        End Try
    End Function

    ''' <summary>Writes one register of XW 1 and returns the text for XWControlErrLabel.</summary>
    Public Function XwWriteNewSingleValue(ByVal register As Integer, ByVal value As Integer) As String
        Try
            ComBoxDo(Sub() Master.WriteSingleRegister(CByte(Val(My.Settings.ConextXW1MbAddress)), CUShort(register), CUShort(value)))
            Return "Successfully Changed Value"
        Catch ex As Exception
            Return "Error Writing XW Register " & register & " : " & ex.Message
        End Try
    End Function
End Module
