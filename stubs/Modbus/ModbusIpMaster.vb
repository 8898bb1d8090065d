' Stand-in for the Modbus TCP client library that the program imports (Modbus.Device): only the
' members the program calls, doing real Modbus TCP (functions 3, 6 and 16) over a TcpClient.
Imports System.IO
Imports System.Net.Sockets

Namespace Modbus.Device

    Public Class ModbusIpTransport
        Private ReadOnly client As TcpClient
        Private transactionId As UShort

        Friend Sub New(ByVal tcpClient As TcpClient)
            client = tcpClient
        End Sub

        ''' <summary>Milliseconds to wait for a reply.</summary>
        Public Property ReadTimeout As Integer
            Get
                Return client.ReceiveTimeout
            End Get
            Set(ByVal value As Integer)
                client.ReceiveTimeout = value
            End Set
        End Property

        ''' <summary>Further tries after a timed-out request.</summary>
        Public Property Retries As Integer

        ''' <summary>Sends one request PDU to a unit and returns the reply PDU.</summary>
        Friend Function Request(ByVal unit As Byte, ByVal pdu As Byte()) As Byte()
            ' Retries starts at 0 here and stays there unless set, so a timed-out request is sent
            ' only once; the library's transport starts with 3 retries.
            Dim attempt As Integer = 0
            Do
                Try
                    Return SendOnce(unit, pdu)
                Catch ex As IOException When attempt < Retries AndAlso TypeOf ex.InnerException Is SocketException AndAlso
                        CType(ex.InnerException, SocketException).SocketErrorCode = SocketError.TimedOut
                    attempt += 1
                End Try
            Loop
        End Function

        Private Function SendOnce(ByVal unit As Byte, ByVal pdu As Byte()) As Byte()
            Dim stream As NetworkStream = client.GetStream()
            transactionId = CUShort((transactionId + 1) And &HFFFF)
            Dim frame(6 + pdu.Length) As Byte
            frame(0) = CByte(transactionId >> 8)
            frame(1) = CByte(transactionId And &HFF)
            frame(4) = CByte((pdu.Length + 1) >> 8)
            frame(5) = CByte((pdu.Length + 1) And &HFF)
            frame(6) = unit
            Array.Copy(pdu, 0, frame, 7, pdu.Length)
            stream.Write(frame, 0, frame.Length)
            Do
                Dim header As Byte() = ReadExactly(stream, 7)
                Dim reply As Byte() = ReadExactly(stream, ((CInt(header(4)) << 8) Or header(5)) - 1)
                ' A late reply to an earlier, timed-out request is skipped.
                If ((CInt(header(0)) << 8) Or header(1)) <> transactionId Then Continue Do
                If (reply(0) And &H80) <> 0 Then
                    Throw New SlaveException("Function " & (reply(0) And &H7F) & " refused by unit " & unit & ", exception code " & reply(1), reply(1))
                End If
                Return reply
            Loop
        End Function

        Private Shared Function ReadExactly(ByVal stream As NetworkStream, ByVal count As Integer) As Byte()
            Dim buffer(count - 1) As Byte
            Dim done As Integer = 0
            While done < count
                Dim n As Integer = stream.Read(buffer, done, count - done)
                If n = 0 Then Throw New IOException("Connection closed by the device")
                done += n
            End While
            Return buffer
        End Function
    End Class

    ''' <summary>A Modbus exception reply from the device.</summary>
    Public Class SlaveException
        Inherits Exception
        Public ReadOnly Property SlaveExceptionCode As Byte
        Public Sub New(ByVal message As String, ByVal code As Byte)
            MyBase.New(message)
            SlaveExceptionCode = code
        End Sub
    End Class

    Public Class ModbusIpMaster
        Implements IDisposable

        Public ReadOnly Property Transport As ModbusIpTransport
        Private ReadOnly client As TcpClient

        Private Sub New(ByVal tcpClient As TcpClient)
            client = tcpClient
            Transport = New ModbusIpTransport(tcpClient)
        End Sub

        Public Shared Function CreateIp(ByVal tcpClient As TcpClient) As ModbusIpMaster
            Return New ModbusIpMaster(tcpClient)
        End Function

        ''' <summary>Function 3: reads numberOfPoints registers from startAddress (wire address).</summary>
        Public Function ReadHoldingRegisters(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal numberOfPoints As UShort) As UShort()
            ' Unlike the library, which throws ArgumentException when numberOfPoints is below 1 or
            ' above 125, this stub sends any count to the device.
            Dim reply As Byte() = Transport.Request(slaveAddress, New Byte() {3, CByte(startAddress >> 8), CByte(startAddress And &HFF), CByte(numberOfPoints >> 8), CByte(numberOfPoints And &HFF)})
            Dim values(reply(1) \ 2 - 1) As UShort
            For i As Integer = 0 To values.Length - 1
                values(i) = CUShort((CInt(reply(2 + 2 * i)) << 8) Or reply(3 + 2 * i))
            Next
            Return values
        End Function

        ''' <summary>Function 6: writes one register.</summary>
        Public Sub WriteSingleRegister(ByVal slaveAddress As Byte, ByVal registerAddress As UShort, ByVal value As UShort)
            Transport.Request(slaveAddress, New Byte() {6, CByte(registerAddress >> 8), CByte(registerAddress And &HFF), CByte(value >> 8), CByte(value And &HFF)})
        End Sub

        ''' <summary>Function 16: writes consecutive registers from startAddress.</summary>
        Public Sub WriteMultipleRegisters(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal data As UShort())
            ' No check on data here, while the library throws ArgumentNullException for null data
            ' and ArgumentException for an empty array or one longer than 123 registers.
            Dim pdu(5 + data.Length * 2) As Byte
            pdu(0) = 16
            pdu(1) = CByte(startAddress >> 8)
            pdu(2) = CByte(startAddress And &HFF)
            pdu(3) = CByte(data.Length >> 8)
            pdu(4) = CByte(data.Length And &HFF)
            pdu(5) = CByte(data.Length * 2)
            For i As Integer = 0 To data.Length - 1
                pdu(6 + 2 * i) = CByte(data(i) >> 8)
                pdu(7 + 2 * i) = CByte(data(i) And &HFF)
            Next
            Transport.Request(slaveAddress, pdu)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            client.Close()
        End Sub
    End Class

End Namespace
