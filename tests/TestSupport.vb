Imports System.Net
Imports System.Net.Sockets

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Helpers the tests share: a device stand-in on a free loopback port, and a closer for the program's dialogs.</summary>
Friend Module TestSupport

    Friend ReadOnly StandInFolder As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>Starts a device stand-in on a free loopback port, loaded with the named register files.</summary>
    Friend Function StartStandIn(ParamArray files As String()) As DeviceServer
        Dim server As New DeviceServer(0)
        For Each f In files
            server.LoadFile(IO.Path.Combine(StandInFolder, f))
        Next
        Return server
    End Function

    ''' <summary>A loopback port with nothing listening.</summary>
    Friend Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    ''' <summary>Runs the message loop, so the program's timers tick, until the condition holds (at most 5 s).</summary>
    Friend Sub WaitFor(ByVal cond As Func(Of Boolean))
        Dim until = Now.AddSeconds(5)
        Do Until cond() Or Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Answers every dialog the program shows while it is open (OK, or Yes to a question) and
    ''' counts them, so a poll that reports an error does not wait for a person.
    ''' </summary>
    Friend Class DialogAnswerer
        Implements IDisposable
        Private WithEvents Timer As New Timer With {.Interval = 50}
        Public Shown As New List(Of String)

        Public Sub New()
            Timer.Start()
        End Sub

        Private Sub Tick(sender As Object, e As EventArgs) Handles Timer.Tick
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                If f.Modal Then
                    Shown.Add(If(TypeOf f Is MyDialogBoxForm, CType(f, MyDialogBoxForm).MyDialogBoxMsg, f.Text))
                    f.DialogResult = If(TypeOf f Is MyDialogBoxForm AndAlso CType(f, MyDialogBoxForm).MyDialogBoxType = 1, DialogResult.Yes, DialogResult.OK)
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Timer.Dispose()
        End Sub
    End Class
End Module
