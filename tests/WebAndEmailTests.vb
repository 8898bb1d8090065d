Imports ClassicStatus4_Plus.My

Public Class WebAndEmailTests
    Implements IDisposable

    ''' <summary>The machine's SMTP debugging server (Python smtpd) on a free loopback port; Received is what it printed.</summary>
    Private ReadOnly Smtp As Process
    ''' <summary>
    ''' The output callback runs off the test thread, so Received is only touched under a lock, both
    ''' here and in Mails.
    ''' </summary>
    Private ReadOnly Received As New Text.StringBuilder

    Public Sub New()
        Dim port = FreePort()
        ' The -u switch makes Python's output unbuffered, so each message the debugging server
        ' prints reaches OutputDataReceived without waiting for a buffer to fill.
        Smtp = Process.Start(New ProcessStartInfo("python3", "-u -W ignore -m smtpd -n -c DebuggingServer 127.0.0.1:" & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler Smtp.OutputDataReceived, Sub(o, e)
                                                SyncLock Received
                                                    Received.AppendLine(e.Data)
                                                End SyncLock
                                            End Sub
        Smtp.BeginOutputReadLine()
        Dim s = MySettings.Default
        s.e_mailSmtpHost = "127.0.0.1" : s.e_mailSmtpPort = CStr(port) : s.e_mailEnableSsl = False : s.e_testmodeCheck = False
        s.e_mailFromAdd = "monitor@example.com" : s.e_mailTo = "owner@example.com" : s.e_mailTo2 = ""
        ' The server starts asynchronously, so this tries a connection up to 100 times, 100 ms
        ' apart (about 10 s), and stops at the first one that succeeds; if none does, the
        ' constructor returns anyway and the mail checks fail.
        For i = 1 To 100
            Try
                Using New Net.Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Smtp.Kill()
        Dim s = MySettings.Default
        ' These settings are turned on by individual tests, and the settings object is shared, so
        ' they are reset here so the next test starts with them off.
        s.AddConextCheckbox = False : s.e_gridOutCheck = False : s.e_C1NetUpErrorCheck = False : s.e_C1LowBatteryCheck = False : s.WebPageMake = False : s.e_EmSendCtUpDn = 1 : s.e_gridUpCheck = False
    End Sub

    ''' <summary>Waits a little for the server to print, then returns the mails with this subject.</summary>
    Private Function Mails(subject As String) As Integer
        ' A fixed pause rather than polling, so a mail printed after 300 ms is not counted.
        Threading.Thread.Sleep(300)
        SyncLock Received
            ' The subject is used as a regular expression, which is why callers pass patterns such
            ' as ".*Network Communication Error".
            Return Text.RegularExpressions.Regex.Matches(Received.ToString, "Subject: " & subject).Count
        End SyncLock
    End Function

    <Fact>
    Public Sub PollWritesWebData()
        Dim home = IO.Path.Combine(IO.Path.GetTempPath(), "webtest" & FreePort())
        ' The web data is written under HOMEDRIVE, so pointing it at a fresh temp folder keeps
        ' each run separate; FreePort only makes the folder name unique.
        Environment.SetEnvironmentVariable("HOMEDRIVE", home)
        Using device = StartStandIn("classic.regs")
            MySettings.Default.Classic1IP = "127.0.0.1"
            MySettings.Default.Classic1Port = CStr(device.Port)
            MySettings.Default.WebPageMake = True
            MyProject.Forms.ProgramMain.Main()
        End Using
        Dim js = IO.File.ReadAllText(IO.Path.Combine(home, "ClassicWebPage", "jsdata", "alldata.js"))
        Assert.Contains("var CL1RData = [""53.2"",""120.4"",""995"",""18.7"",""4.3"",""81"",""2 min"",""77 F"",""BulkMppt"",", js)
        Assert.Contains("var Xw2RData = [""0000"",", js)
        ' index.html is expected under the test's base folder, not under home.
        Assert.True(IO.File.Exists(IO.Path.Combine(StandInFolder, "ClassicWebPage", "index.html")))
        IO.Directory.Delete(home, True)
    End Sub

    <Fact>
    Public Sub GridOutMailWaitsForDelay()
        Dim s = MySettings.Default
        ' The 1300 ms sleep below is meant to outlast this 0.02 delay, so the first two rounds
        ' show that nothing is mailed while the delay runs.
        s.AddConextCheckbox = True : s.e_gridOutCheck = True : s.e_GridOutDelayUpDn = 0.02D
        XwUpdateOK = True : e_PowerOut = False : e_XwPowerOutCt = 0
        ConextData.RegistersValuesConext(0).GridVoltIN = 0
        Dim main = MyProject.Forms.ProgramMain
        main.SendEmailAlerts()
        main.SendEmailAlerts()
        Assert.Equal(0, Mails("Grid Power Failure"))
        Threading.Thread.Sleep(1300)
        main.SendEmailAlerts()
        main.SendEmailAlerts()
        Assert.Equal(1, Mails("Grid Power Failure"))
        ' The grid comes back before the mail limit: one back-up mail, no more failure mails.
        s.e_EmSendCtUpDn = 3 : s.e_gridUpCheck = True
        ConextData.RegistersValuesConext(0).GridVoltIN = 240
        main.SendEmailAlerts()
        Assert.Equal(1, Mails("Grid Power Failure"))
        Assert.Equal(1, Mails("Grid Power Back Up"))
        ' A dip that ends within the delay mails nothing.
        ConextData.RegistersValuesConext(0).GridVoltIN = 0
        main.SendEmailAlerts()
        ConextData.RegistersValuesConext(0).GridVoltIN = 240
        main.SendEmailAlerts()
        Assert.Equal(1, Mails("Grid Power Back Up"))
    End Sub

    <Fact>
    Public Sub TenthFailedPollMailsOnce()
        MySettings.Default.Classic1IP = "127.0.0.1"
        ' Nothing listens on this port, so every Main call fails its poll and counts an error.
        MySettings.Default.Classic1Port = CStr(FreePort())
        MySettings.Default.e_C1NetUpErrorCheck = True
        MySettings.Default.e_C1LowBatteryCheck = True
        MySettings.Default.e_C1LowBatteryVoltUpDn = 44
        e_C1UpdateErrCt = 0 : e_C1LowBatCt = 0 : e_C1LowBat = False
        ' The answerer closes the error dialogs the failed polls show, so Main does not block
        ' waiting for a person.
        Using New DialogAnswerer
            For i = 1 To 9
                MyProject.Forms.ProgramMain.Main()
            Next
            ' Nine failures send nothing; the tenth sends one mail and the eleventh sends no
            ' second.
            Assert.Equal(0, Mails(".*Network Communication Error"))
            MyProject.Forms.ProgramMain.Main()
            MyProject.Forms.ProgramMain.Main()
        End Using
        Assert.Equal(1, Mails(".*Network Communication Error"))
        ' A unit that does not answer has no battery reading to mail.
        Assert.Equal(0, Mails(".*Low Battery"))
    End Sub

    <Fact>
    Public Sub TestButtonSendsMail()
        Dim form = MyProject.Forms.EmailSend
        form.Show()
        Using answerer As New DialogAnswerer
            form.Button1.PerformClick()
            ' Exactly one dialog is expected from the click.
            Assert.Single(answerer.Shown)
        End Using
        form.Close()
        Assert.Equal("", ExceptionMessageE_mail)
        Assert.Equal(1, Mails("My Energy System Alert Test Email"))
    End Sub
End Class
