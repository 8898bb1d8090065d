' Stand-in device: DeviceStandIn PORT FILE [FILE ...] serves the register files on 127.0.0.1:PORT.
Module Program
    Sub Main(ByVal args As String())
        If args.Length < 2 Then
            Console.WriteLine("usage: DeviceStandIn PORT REGISTER-FILE [REGISTER-FILE ...]")
            Environment.Exit(2)
        End If
        Dim server As New DeviceServer(CInt(args(0)))
        For Each path As String In args.Skip(1)
            server.LoadFile(path)
        Next
        Console.WriteLine("serving " & String.Join(", ", args.Skip(1)) & " on 127.0.0.1:" & server.Port)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
