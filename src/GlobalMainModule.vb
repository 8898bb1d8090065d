' Holds shared state and helpers for polling devices over Modbus TCP and turning their raw 16-bit
' registers into display text. ReadRegisterValues resolves the target address, opens one TCP
' connection, reads three blocks of holding registers and stores them in module-level arrays. The
' Get... formatters then read those arrays, so they only give meaningful text after a read has
' filled them. Errors are reported through ExceptionMessage strings and a modal dialog rather than
' thrown. The module also declares per-unit slots numbered 1 to 7, alert flags and counters, plus
' small converters for signed and unsigned register values, the program folder and sound playback.
Imports System.Net.Sockets
Imports Modbus.Device
Imports System.Text
Imports System.Net
Imports System.Net.Mail
Imports System.Runtime.InteropServices
Imports System.Media

Module GlobalMainModule


    ''' <summary>
    ''' TWatts is unsigned while TWatts1 to TWatts7 are signed, so a negative total cannot be held
    ''' in it.
    ''' </summary>
    Public TWatts As UInteger
    Public TWatts1 As Integer
    Public TWatts2 As Integer
    Public TWatts3 As Integer
    Public TWatts4 As Integer
    Public TWatts5 As Integer
    Public TWatts6 As Integer
    Public TWatts7 As Integer

    Public Display_BatVoltValue As String
    Public Display_ChargStageValue As String
    Public Display_Aug1Value As String
    Public Display_Aug2Value As String
    'Classic
    Public Classic1_Ip As String
    Public Classic1_Port As String
    Public Classic1_Name As String
    Public Classic1_Serial As String
    Public C1Con_TimeOut As String
    Public C1UpDate_Time As Double

    Public Classic2_Ip As String
    Public Classic2_Port As String
    Public Classic2_Name As String
    Public Classic2_Serial As String
    Public C2Con_TimeOut As String
    Public Classic3_Ip As String
    Public Classic3_Port As String
    Public Classic3_Name As String
    Public Classic3_Serial As String
    Public C3Con_TimeOut As String
    Public Classic4_Ip As String
    Public Classic4_Port As String
    Public Classic4_Name As String
    Public Classic4_Serial As String
    Public C4Con_TimeOut As String
    Public Classic5_Ip As String
    Public Classic5_Port As String
    Public Classic5_Name As String
    Public Classic5_Serial As String
    Public C5Con_TimeOut As String

    Public Classic6_Ip As String
    Public Classic6_Port As String
    Public Classic6_Name As String
    Public Classic6_Serial As String
    Public C6Con_TimeOut As String

    Public Classic7_Ip As String
    Public Classic7_Port As String
    Public Classic7_Name As String
    Public Classic7_Serial As String
    Public C7Con_TimeOut As String

    Public UpdateTime As UInteger = 80000
    '
    Public ipAddress As String = "192.168.0.110"
    Public tcpPort As Integer = 502
    ''' <summary>
    ''' One connection object is shared by every call of ReadRegisterValues and is opened and closed
    ''' within each call, so two calls must not overlap.
    ''' </summary>
    Private tcpClient As TcpClient
    Public slaveID As Byte = 10
    ''' <summary>
    ''' ReadRegisterValues clears this at the start of each read and leaves the last error text in
    ''' it. It is the reliable failure signal, because several failure paths return 0 just as
    ''' success does.
    ''' </summary>
    Public ExceptionMessage As String = ""
    Friend ExceptionMessage1 As String = ""
    Friend ExceptionMessage2 As String = ""
    Public ExceptionMessage3 As String = ""
    Friend ExceptionMessage4 As String = ""
    Friend ExceptionMessage5 As String = ""
    Friend ExceptionMessage6 As String = ""
    Friend ExceptionMessage7 As String = ""
    Friend C1UpdateOK As Boolean = False
    Friend C2UpdateOK As Boolean = False
    Friend C3UpdateOK As Boolean = False
    Friend C4UpdateOK As Boolean = False
    Friend C5UpdateOK As Boolean = False
    Friend C6UpdateOK As Boolean = False
    Friend C7UpdateOK As Boolean = False
    Public ObUpdateOK As Boolean = False
    Friend XwUpdateOK As Boolean = False
    Friend Xw2UpdateOK As Boolean = False
    Friend ExceptionMessageOb As String = ""
    Friend ExceptionMessageConext As String = ""

    ''' <summary>
    ''' Each array declared with upper bound 150 has 151 elements. ReadRegisterValues resizes
    ''' ReturnedRegisters and ReturnedRegisters42 to the exact number of registers read.
    ''' </summary>
    Public ReturnedRegisters(150) As Integer
    Public ReturnedRegisters42(150) As Integer
    Public ReturnedRegisters1(150) As Integer
    Public ReturnedRegisters2(150) As Integer
    Public ReturnedRegisters3(150) As Integer
    Public ReturnedRegisters4(150) As Integer
    Public ReturnedRegisters5(150) As Integer
    Public ReturnedRegisters6(150) As Integer
    Public ReturnedRegisters7(150) As Integer
    '
    Public responseData As UInt16()

    Public responseDataB As UInt16()
    Public responseDataA As UInt16()
    '
    Public responseData1 As UInt16()
    Public responseDataWBJR1 As UInt16()
    '
    Public responseData2 As UInt16()
    Public responseDataWBJR2 As UInt16()
    '
    Public responseData3 As UInt16()
    Public responseDataWBJR3 As UInt16()
    '
    Public responseData4 As UInt16()
    Public responseDataWBJR4 As UInt16()
    '
    Public responseData5 As UInt16()
    Public responseDataWBJR5 As UInt16()
    '
    Public responseData6 As UInt16()
    Public responseDataWBJR6 As UInt16()
    '
    Public responseData7 As UInt16()
    Public responseDataWBJR7 As UInt16()
    '
    Public ReturnedRegistersWBJR1(18) As UInt16
    Public ReturnedRegistersWBJR2(18) As UInt16
    Public ReturnedRegistersWBJR3(18) As UInt16
    Public ReturnedRegistersWBJR4(18) As UInt16
    Public ReturnedRegistersWBJR5(18) As UInt16
    Public ReturnedRegistersWBJR6(18) As UInt16
    Public ReturnedRegistersWBJR7(18) As UInt16
    '
    Friend C6UseBatWavTime As DateTime = Now
    Friend C6UsePcbWavTime As DateTime = Now
    Friend C6UseFetWavTime As DateTime = Now
    Friend C7UseBatWavTime As DateTime = Now
    Friend C7UsePcbWavTime As DateTime = Now
    Friend C7UseFetWavTime As DateTime = Now
    Friend e_mailSubject As String
    Friend e_mailMessage As String
    Friend ExceptionMessageE_mail As String = ""
    Friend e_EmSendCt As Integer = 0
    '
    Friend e_XwPowerOutCt As Integer
    Friend e_XwLowBatCt As Integer
    Friend e_C1LowBatCt As Integer
    Friend e_C6LowBatCt As Integer
    Friend e_C6BatTempCt As Integer
    Friend e_C6PcbTempCt As Integer
    Friend e_C6FetTempCt As Integer
    Friend e_C7LowBatCt As Integer
    Friend e_C7BatTempCt As Integer
    Friend e_C7PcbTempCt As Integer
    Friend e_C7FetTempCt As Integer
    '
    Friend e_XwUpdateErrCt As Integer
    Friend e_C1UpdateErrCt As Integer
    Friend e_C2UpdateErrCt As Integer
    Friend e_C3UpdateErrCt As Integer
    Friend e_C4UpdateErrCt As Integer
    Friend e_C5UpdateErrCt As Integer
    Friend e_C6UpdateErrCt As Integer
    Friend e_C7UpdateErrCt As Integer
    Friend e_FxUpdateErrCt As Integer
    '
    Friend e_gridTimeOut As DateTime = Now
    '
    Friend e_PowerOut As Boolean = False
    Friend e_XwLowBat As Boolean = False
    Friend e_XwError As Boolean = False
    Friend e_C1LowBat As Boolean = False
    Friend e_C6LowBat As Boolean = False
    Friend e_C7LowBat As Boolean = False
    '
    Friend DnsErrorText As String
    '
    Friend Function DnsLookup(ByVal hostNameOrAddress As String) As String
        ' Returns the first address the resolver gives, which may be IPv6 and then fails
        ' IsValidIPAddress in the caller. On any failure the message is kept in DnsErrorText and
        ' "0" is returned. That also fails IsValidIPAddress because it has one part, so the caller
        ' treats it as a failed lookup.
        Try
            Dim hostEntry As System.Net.IPHostEntry = _
                    System.Net.Dns.GetHostEntry(hostNameOrAddress)

            Return hostEntry.AddressList(0).ToString()

        Catch e As Exception
            DnsErrorText = e.Message
            Return "0"
        End Try
    End Function

    Friend Function IsValidIPAddress(ByVal strIPAddress As String) As Boolean
        On Error GoTo functionerror

        Dim iIP As Long
        Dim ipArray As Object
        Dim iIPByte As Long

        If strIPAddress.Length = 0 Then Return False
        ' A dotted IPv4 address is at most 15 characters, so longer input is rejected before
        ' splitting.
        If strIPAddress.Length > 16 Then Return False
        ipArray = Split(strIPAddress, ".", , vbTextCompare)
        If IsArray(ipArray) Then
            For iIP = LBound(ipArray) To UBound(ipArray)
                iIPByte += 1
                ' The converted value is stored back, but the conversion's real job is to throw on
                ' a bad part.
                ipArray(iIP) = CByte(ipArray(iIP))
            Next

            ' Only exactly four convertible parts pass, so "1.2.3.4.5" returns False.
            Return iIPByte = 4
        End If
functionerror:
    End Function

    'ReadModbus External Sub Packed Each Sucessful Register Into An Array
    Friend Function ReadRegisterValues(ByVal Register As Integer, ByVal NumbOf As Integer) As Integer
        '
        ExceptionMessage = ""
        'Check For Valid IP
        If Not IsValidIPAddress(ipAddress) Then 'Asume It's A Dns And Test Lookup
            ' Input that is not IPv4 is treated as a host name. The lookup result is validated
            ' again, so an IPv6 result or "0" ends here.
            Dim test As String = DnsLookup(ipAddress)
            If IsValidIPAddress(test) Then 'It's Our Check On What Was Returned From Lookup
                ipAddress = test
            Else
                ExceptionMessage = "Requested Remote Device Address " & ipAddress & ":" & tcpPort & "  Dns lookup Failed,  Check Settings, Ip Address " & vbCr & DnsErrorText
                MyDialogBoxForm.MyDialogBoxMsg = "Requested Remote Device Address " & ipAddress & ":" & tcpPort & "Dns lookup Failed,  Check Settings, Ip Address " & vbCr & DnsErrorText
                MyDialogBoxForm.MyDialogBoxType = 3
                MyDialogBoxForm.ShowDialog()
                ' -1 is returned only for a failed lookup, a client that is not connected, or an
                ' unlisted socket error. The listed socket errors, the other exception handlers
                ' and a successful read all return the default 0, so callers must check
                ' ExceptionMessage.
                Return -1
            End If
        End If
        Try
            ' Resetting both arrays before connecting means a failed read leaves zeroed arrays
            ' rather than a previous device's values. ReturnedRegisters42 gets 101 elements here.
            ReDim ReturnedRegisters(150)
            ReDim ReturnedRegisters42(100)
            ' The constructor connects synchronously. An unreachable host raises SocketException,
            ' which is handled below.
            tcpClient = New TcpClient(ipAddress, tcpPort)
            If tcpClient.Connected() = True Then
                Dim master As ModbusIpMaster = ModbusIpMaster.CreateIp(tcpClient)
                ' ReadTimeout is in milliseconds. Each request may be retried 3 times before its
                ' exception leaves this block.
                master.Transport.ReadTimeout = 2000
                master.Transport.Retries = 3

                '
                responseData = master.ReadHoldingRegisters(0, Register, NumbOf)
                '
                responseDataA = master.ReadHoldingRegisters(0, 4200, 99)
                '
                responseDataB = master.ReadHoldingRegisters(0, 20480, 10)
                '
                Try
                    ' The three reads above run in order on one connection and address unit 0. A
                    ' read exception skips this inner block and reaches the outer handlers. Only
                    ' the first two results are copied into Integer arrays; the third stays in
                    ' responseDataB for GetUnitIp.
                    Dim len1 = responseData.Length
                    ' Resizing to len1 - 1 makes the array length equal the register count, so
                    ' NumbOf 20 gives indices 0 to 19. GetDeviceId and GetDeviceMac index up to
                    ' 11, so a shorter read leaves them with partial text.
                    ReDim ReturnedRegisters(len1 - 1)
                    System.Array.Copy(responseData, ReturnedRegisters, len1)
                    '
                    Dim len42 = responseDataA.Length
                    ReDim ReturnedRegisters42(len42 - 1)
                    System.Array.Copy(responseDataA, ReturnedRegisters42, len42)
                Catch ex As Exception
                    ExceptionMessage = "Error occurred, ErrorCode: " & ex.Message
                End Try
            Else
                ExceptionMessage = "No Device Found At  Ip/Port  " & ipAddress & ":" & tcpPort
                MyDialogBoxForm.MyDialogBoxMsg = ExceptionMessage
                MyDialogBoxForm.MyDialogBoxType = 3
                MyDialogBoxForm.ShowDialog()
                Return -1
            End If
        Catch e As SocketException
            ' The dialog is shown for every socket error before the code-specific message is
            ' chosen.
            MyDialogBoxForm.MyDialogBoxMsg = "The Requested Remote Ip/Port " & ipAddress & ":" & tcpPort & " Is Not Available" & vbCr & "SocketException " & e.SocketErrorCode & "      " & e.Message
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()

            ' Each listed case exits with the default return value 0; only Case Else returns -1.
            Select Case e.SocketErrorCode
                Case SocketError.AccessDenied
                    ExceptionMessage = "Permission denied From Remote Device ErrorCode 10013"
                    Exit Function
                Case SocketError.Fault
                    ExceptionMessage = " Bad Ip Address? , ErrorCode  10014"
                    Exit Function
                Case SocketError.ConnectionRefused
                    ExceptionMessage = ipAddress & " Refused Connection On Port :" & tcpPort & " ErrorCode 10061"
                    Exit Function
                Case SocketError.IsConnected
                    ExceptionMessage = " Socket is already connected,  ErrorCode 10156"
                    Exit Function
                Case SocketError.AddressNotAvailable
                    ExceptionMessage = "Requested Remote Ip address/Port Not Valid,  ErrorCode 10049"
                    Exit Function
                Case SocketError.TimedOut
                    ExceptionMessage = ipAddress & " Connection timeout, ErrorCode 10060"
                    Exit Function
                Case Else
                    ExceptionMessage = "Error occurred, ErrorCode: " & e.SocketErrorCode
                    Return -1
            End Select

        Catch ex As InvalidOperationException

            ExceptionMessage = "Error:  " & ex.ToString()

            MyDialogBoxForm.MyDialogBoxMsg = ExceptionMessage
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
        Catch ex As AccessViolationException
            ExceptionMessage = "Error AccessViolation occurred" & ex.ToString()
            MyDialogBoxForm.MyDialogBoxMsg = ExceptionMessage
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
        Catch ex As ArgumentNullException
            ExceptionMessage = "Error ArgumentNullException occurred" & ex.ToString()
            MyDialogBoxForm.MyDialogBoxMsg = ExceptionMessage
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
        Catch ex As Exception
            ExceptionMessage = "Error Exception occurred" & ex.ToString()
            MyDialogBoxForm.MyDialogBoxMsg = ExceptionMessage
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
        Finally
            ' Runs on every path, including Exit Function and Return, so the connection is closed
            ' before the function returns.
            If tcpClient IsNot Nothing Then tcpClient.Close()
        End Try
    End Function

    ''' <summary>
    ''' Builds text from indices 9 to 12 of ReturnedRegisters42, two characters per register, low
    ''' byte first. For example, a value of 0x4241 gives bytes 0x41 then 0x42 and appends "AB". Null
    ''' bytes are stripped after each register, so zero padding disappears. There is no Try, so an
    ''' array shorter than 13 elements raises an exception to the caller.
    ''' </summary>
    Friend Function GetIdName(ByVal RegisterValue As Integer) As String
        '
        Dim s As UInt16 'The value
        Dim bytes As Byte() 'Array To Hold 2 Bytes
        Dim MSB As String = "" 'Bytes To string Cover
        Dim LSB As String = "" 'Bytes To string Cover
        Dim IdString As String = ""
        '
        For n = 9 To 12 'Model Name Starts At Register 42010 To 42012, As Unicode
            s = ReturnedRegisters42(n)
            bytes = BitConverter.GetBytes(s)
            ' MSB holds the byte as decimal text, such as "65", which CInt turns back into a
            ' number for ChrW.
            MSB = bytes(0)
            LSB = ChrW(CInt(MSB))
            IdString &= LSB

            MSB = bytes(1)
            LSB = ChrW(CInt(MSB))
            IdString &= LSB

            IdString = IdString.Replace(Chr(0), "")
        Next
        Return IdString
    End Function
    '
    Friend Function GetUnitIp(ByVal RegisterValue As Integer) As String
        '
        Dim s As UInt16 'The value
        Dim bytes As Byte() 'Array To Hold 2 Bytes
        Dim MSB As String = "" 'Bytes To string Cover
        Dim IpString As String = ""
        '
        Try
            For n = 1 To 2
                s = responseDataB(n)
                bytes = BitConverter.GetBytes(s)
                MSB = bytes(0)
                IpString &= MSB & "."
                MSB = bytes(1)
                IpString &= MSB
                If n = 1 Then IpString &= "." ' to add ip Padding
            Next
        Catch
        End Try
        Return IpString
    End Function

    Friend Function GetDeviceId(ByVal RegisterValue As Integer) As String
        '
        Dim s As UInt16 'The value
        Dim bytes As Byte() 'Array To Hold 2 Bytes
        Dim MSB As String = ""
        Dim LSB As String = ""
        Dim SHex As String = ""
        Dim returnString As String = ""
        'unit registers loaded into array from 11 to 10
        Try
            ' Reads register 11 before register 10, high byte before low byte, each as two hex
            ' digits, with a space between the registers. For example, 0x1234 at 11 and 0xABCD at
            ' 10 give "1234 ABCD". returnString is set after each register, so an exception
            ' partway returns only the completed part.
            For n = 11 To 10 Step (-1)
                s = ReturnedRegisters(n)
                bytes = BitConverter.GetBytes(s)
                LSB = Hex(bytes(1))
                ' Pads odd-length hex with a leading zero, so byte 5 becomes "05". Hex of one byte
                ' never exceeds two digits.
                If Int(Len(LSB) / 2) * 2 <> Len(LSB) Then LSB = "0" & LSB
                SHex &= LSB
                MSB = Hex(bytes(0))
                If Int(Len(MSB) / 2) * 2 <> Len(MSB) Then MSB = "0" & MSB
                If n = 11 Then
                    SHex &= MSB & " "
                Else
                    SHex &= MSB
                End If
                returnString = SHex
            Next
        Catch
        End Try
        Return returnString
    End Function
    '
    Friend Function GetDeviceMac(ByVal RegisterValue As Integer) As String
        '
        Dim s As UInt16 'The value
        Dim bytes As Byte() 'Array To Hold 2 Bytes
        Dim LSB As String = ""
        Dim MSB As String = ""
        Dim MacAddress As String = ""
        Try
            ' Walks indices 7 down to 5, high byte then low byte, separated by colons with none
            ' after the last byte. For example, 0x0011, 0x2233 and 0x4455 at 7, 6 and 5 give
            ' "00:11:22:33:44:55".
            For n = 7 To 5 Step (-1)
                s = ReturnedRegisters(n)
                bytes = BitConverter.GetBytes(s)
                LSB = Hex(bytes(1))
                If Int(Len(LSB) / 2) * 2 <> Len(LSB) Then LSB = "0" & LSB
                MacAddress = MacAddress & LSB & ":"

                MSB = Hex(bytes(0))
                If Int(Len(MSB) / 2) * 2 <> Len(MSB) Then MSB = "0" & MSB
                If n = 5 Then
                    MacAddress &= MSB
                Else
                    MacAddress = MacAddress & MSB & ":"
                End If
            Next
            '
        Catch
        End Try
        Return MacAddress
    End Function
    '
    Friend Function ChargeState(ByVal RegisterValue As Integer) As String
        'xw charge modes
        ChargeState = "Unknown"
        ' Only the named codes get text. Every other value, including negatives, gives "Unknown",
        ' so the explicit list of unnamed codes yields the same result as Case Else.
        Select Case RegisterValue
            Case 0
                ChargeState = "Resting"
            Case 3
                ChargeState = "Absorb"
            Case 4
                ChargeState = "BulkMppt"
            Case 5
                ChargeState = "Float"
            Case 6
                ChargeState = "FloatMppt"
            Case 7
                ChargeState = "Equalize"
            Case 10
                ChargeState = "HyperVoc"
            Case 18
                ChargeState = "EqMppt"
            Case 1, 2, 8, 9, 11, 13, 14, 15, 16, 17
                ChargeState = "Unknown"
            Case Else
                ChargeState = "Unknown"
        End Select
    End Function

    Public Function UnicodeBytesToString(ByVal bytes As Byte()) As String
        ' Decodes as UTF-16 little-endian, two bytes per character, so an odd trailing byte cannot
        ' form a full character.
        Return System.Text.Encoding.Unicode.GetString(bytes)
    End Function
    '
    Public Function GetAppPath() As String

        Dim sAppPath As String
        Dim i As Integer
        Dim fullpath As String = System.Reflection.Assembly.GetExecutingAssembly.Location

        i = fullpath.Length - 1

        ' Walks back to the last backslash, or slash under Mono. The result has no trailing
        ' separator, so callers append "\". Example: "C:\App\x.exe" gives "C:\App".
        Do Until fullpath.Substring(i, 1) = "\" Or fullpath.Substring(i, 1) = "/"
            i -= 1
        Loop
        sAppPath = fullpath.Substring(0, i)

        GetAppPath = sAppPath

    End Function
    '
    Public Function Short2UShort(ByVal s As Short) As UInt16
        ' Adds 65536 to negatives, so -1 becomes 65535 and -32768 becomes 32768; non-negative
        ' values pass through unchanged.
        If s >= 0 Then
            Return Convert.ToUInt16(s)
        End If
        Return Convert.ToUInt16(65536 + s)
    End Function
    'UShort to Short
    Public Function ToShort(ByVal us As UInt16) As Short
        ' Get rid of sign bit, if zero, direct convert
        If (us And &H8000) = 0 Then Return CShort(us)

        ' Otherwise subtract 65536 to get the -ve value
        Return us - 65535 - 1
    End Function
    'UInt had no problems, so only had to fix Short
    Public Function ToInteger(ByVal us As UInt32) As Long
        ' Get rid of sign bit, if zero, direct convert
        If (us And &HFFFFFFFF80000000UL) = 0 Then Return CInt(us)

        ' Otherwise subtract 4294967296 to get the -ve value
        Return CInt(us - 4294967295 - 1)
    End Function
    'Play Sound File
    Public Sub PlayBackgroundSoundFile(ByVal FileName As String)
        ' The file is looked up in the program folder from GetAppPath. Background mode returns at
        ' once while the sound plays.
        Try
            My.Computer.Audio.Play(GetAppPath() & "\" & FileName, AudioPlayMode.Background)
        Catch ex As Exception
            ' An empty name makes the path point at the folder itself, so playback fails; this
            ' branch gives a settings hint instead of the exception text.
            If FileName = "" Then
                MyDialogBoxForm.MyDialogBoxMsg = " Error : No Sound  File Specified, " & vbCrLf & "Check Settings, Make Shure Sound File Name Has Been Entered"
            Else
                MyDialogBoxForm.MyDialogBoxMsg = ex.ToString & vbCrLf & vbCrLf & "Make Sure The Sound file Is  Located In :" & GetAppPath()
            End If
            MyDialogBoxForm.MyDialogBoxType = 1
            MyDialogBoxForm.ShowDialog()
        End Try
    End Sub
End Module
