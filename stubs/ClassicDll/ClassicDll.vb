' Stand-in for the maker's native Classic write library, which can't be had: the calls the program
' makes, done over Modbus TCP through the Modbus stand-in on one connection kept open between
' ConnectToClassic and DisconnectClassic. Wire addresses are the Classic register numbers - 1.
Imports System.Net.Sockets
Imports System.Threading
Imports Modbus.Device

Public Module ClassicDll

    ' The program reads its Classics as unit 0.
    Private Const Unit As Byte = 0
    Private client As TcpClient
    Private master As ModbusIpMaster
    Private lastError As String = ""

    ''' <summary>Opens the connection; returns 2 when connected, -1 (the reason in GetLastCProgramError) when not.</summary>
    Public Function ConnectToClassic(ByVal ip As String, ByVal port As Integer) As Integer
        DisconnectClassic()
        lastError = ""
        Try
            client = New TcpClient(ip, port)
            master = ModbusIpMaster.CreateIp(client)
            master.Transport.ReadTimeout = 2000
            master.Transport.Retries = 3
            Return 2
        Catch ex As Exception
            lastError = "Connect " & ip & ":" & port & " failed: " & ex.Message
            Return -1
        End Try
    End Function

    Public Sub DisconnectClassic()
        If client IsNot Nothing Then client.Close()
        client = Nothing
        master = Nothing
    End Sub

    Public Function GetLastCProgramError() As String
        Return lastError
    End Function

    ''' <summary>
    ''' Writes the serial number to the unlock registers 20492 (high word) and 20493 (low word), then
    ''' reads InfoFlagsBits 4130: 1 when the write lock bit (0x4) is clear, -1 otherwise.
    ''' </summary>
    Public Function SetWriteLockPassword(ByVal password As String) As Integer
        lastError = ""
        Try
            Dim serial As UInteger = UInteger.Parse(password)
            master.WriteMultipleRegisters(Unit, 20491, New UShort() {CUShort(serial >> 16), CUShort(serial And &HFFFFUI)})
            If (master.ReadHoldingRegisters(Unit, 4129, 1)(0) And 4) = 0 Then Return 1
            lastError = "Classic still write locked, check the serial number"
        Catch ex As Exception
            lastError = "Write unlock failed: " & ex.Message
        End Try
        Return -1
    End Function

    ''' <summary>Writes one register (wire address); 1 when written, -1 otherwise.</summary>
    Public Function WriteClassicRegister(ByVal address As Integer, ByVal value As Integer) As Integer
        lastError = ""
        Try
            master.WriteSingleRegister(Unit, CUShort(address), CUShort(value And &HFFFF))
            Return 1
        Catch ex As Exception
            lastError = "Write to " & (address + 1) & " failed: " & ex.Message
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Clears log category 1 to 7 through register 4354: writes &amp;H8000 Or cat, waits 750 ms,
    ''' writes &amp;H4000 Or cat, then reads 4354 back for up to 5 s. Returns 1280 (&amp;H500) done,
    ''' 2560 (&amp;HA00) failed, -1 first write failed, -2 second write failed, -3 read back failed,
    ''' -4 not connected, or the last value read if the Classic gave no answer.
    ''' </summary>
    Public Function writeCLrFlag4354(ByVal logNumber As Integer) As Integer
        lastError = ""
        If master Is Nothing Then
            lastError = "Not connected"
            Return -4
        End If
        If WriteClassicRegister(4353, &H8000 Or logNumber) <> 1 Then Return -1
        Thread.Sleep(750)
        If WriteClassicRegister(4353, &H4000 Or logNumber) <> 1 Then Return -2
        Dim value As Integer
        For i As Integer = 1 To 20
            Try
                value = master.ReadHoldingRegisters(Unit, 4353, 1)(0)
            Catch ex As Exception
                lastError = "Read back of 4354 failed: " & ex.Message
                Return -3
            End Try
            If value = &H500 OrElse value = &HA00 Then Return value
            Thread.Sleep(250)
        Next
        lastError = "No answer in 4354"
        Return value
    End Function

End Module
