' Stand-in for the devices the program watches (Classic, Outback AXS port, Conext ComBox): a Modbus
' TCP server on 127.0.0.1 that answers reads from register files (a line: unit address value, the
' address being the wire address; # starts a comment), stores writes and prints each one.
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class DeviceServer
    Implements IDisposable

    ''' <summary>Register values by (unit, wire address); a register not listed reads 0.</summary>
    Public ReadOnly Registers As New ConcurrentDictionary(Of Tuple(Of Byte, Integer), UShort)
    ''' <summary>Every write, in order, as "unit address value".</summary>
    Public ReadOnly Writes As New ConcurrentQueue(Of String)
    Private ReadOnly listener As TcpListener
    Private ReadOnly clients As New ConcurrentDictionary(Of TcpClient, Boolean)

    Public Sub New(ByVal port As Integer)
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim acceptThread As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        acceptThread.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub LoadFile(ByVal path As String)
        For Each line As String In File.ReadAllLines(path)
            Dim text As String = line.Split("#"c)(0).Trim()
            If text = "" Then Continue For
            Dim parts As String() = text.Split(New Char() {" "c, ControlChars.Tab, ","c}, StringSplitOptions.RemoveEmptyEntries)
            SetRegister(CByte(parts(0)), CInt(parts(1)), CUShort(CInt(parts(2)) And &HFFFF))
        Next
    End Sub

    Public Sub SetRegister(ByVal unit As Byte, ByVal address As Integer, ByVal value As UShort)
        Registers(Tuple.Create(unit, address)) = value
    End Sub

    Public Function GetRegister(ByVal unit As Byte, ByVal address As Integer) As UShort
        Dim value As UShort
        Registers.TryGetValue(Tuple.Create(unit, address), value)
        Return value
    End Function

    Private Sub AcceptLoop()
        Try
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                clients(client) = True
                Dim t As New Thread(Sub() Serve(client)) With {.IsBackground = True}
                t.Start()
            Loop
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Try
                Do
                    Dim header As Byte() = ReadExactly(stream, 7)
                    If header Is Nothing Then Exit Do
                    ' The protocol identifier in header bytes 2 and 3 is not checked here, though
                    ' the Modbus TCP standard requires it to be 0.
                    Dim pdu As Byte() = ReadExactly(stream, ((CInt(header(4)) << 8) Or header(5)) - 1)
                    If pdu Is Nothing Then Exit Do
                    Dim reply As Byte() = Answer(header(6), pdu)
                    Dim frame(6 + reply.Length) As Byte
                    Array.Copy(header, frame, 4)
                    frame(4) = CByte((reply.Length + 1) >> 8)
                    frame(5) = CByte((reply.Length + 1) And &HFF)
                    frame(6) = header(6)
                    Array.Copy(reply, 0, frame, 7, reply.Length)
                    stream.Write(frame, 0, frame.Length)
                Loop
            Catch ex As IOException
            Catch ex As ObjectDisposedException
            End Try
        End Using
        clients.TryRemove(client, Nothing)
    End Sub

    Private Function Answer(ByVal unit As Byte, ByVal pdu As Byte()) As Byte()
        Dim start As Integer = (CInt(pdu(1)) << 8) Or pdu(2)
        Select Case pdu(0)
            Case 3, 4
                Dim count As Integer = (CInt(pdu(3)) << 8) Or pdu(4)
                If count < 1 OrElse count > 125 Then Return New Byte() {CByte(pdu(0) Or &H80), 3}
                Dim reply(1 + count * 2) As Byte
                reply(0) = pdu(0)
                reply(1) = CByte(count * 2)
                For i As Integer = 0 To count - 1
                    Dim v As UShort = GetRegister(unit, start + i)
                    reply(2 + 2 * i) = CByte(v >> 8)
                    reply(3 + 2 * i) = CByte(v And &HFF)
                Next
                Return reply
            Case 6
                Store(unit, start, CUShort((CInt(pdu(3)) << 8) Or pdu(4)))
                Return pdu
            Case 16
                ' Unlike the read case above, this stub makes no range or byte count check on a
                ' multiple-register write; the Modbus standard answers a quantity outside 1 to
                ' 123, or a byte count that is not twice the quantity, with exception 3.
                Dim count As Integer = (CInt(pdu(3)) << 8) Or pdu(4)
                For i As Integer = 0 To count - 1
                    Store(unit, start + i, CUShort((CInt(pdu(6 + 2 * i)) << 8) Or pdu(7 + 2 * i)))
                Next
                Return New Byte() {16, pdu(1), pdu(2), pdu(3), pdu(4)}
            Case Else
                Return New Byte() {CByte(pdu(0) Or &H80), 1}
        End Select
    End Function

    Private Sub Store(ByVal unit As Byte, ByVal address As Integer, ByVal value As UShort)
        SetRegister(unit, address, value)
        Dim text As String = unit & " " & address & " " & value
        Writes.Enqueue(text)
        Console.WriteLine("write " & text)
    End Sub

    Private Shared Function ReadExactly(ByVal stream As NetworkStream, ByVal count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = stream.Read(buffer, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    ''' <summary>Stops listening and closes every open connection, as a device that is switched off.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
        For Each c As TcpClient In clients.Keys
            c.Close()
        Next
    End Sub
End Class
