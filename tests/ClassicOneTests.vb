Imports ClassicStatus4_Plus.My

Public Class ClassicOneTests

    <Fact>
    Public Sub PollShowsClassic1Readings()
        Using device = StartStandIn("classic.regs")
            MySettings.Default.Classic1IP = "127.0.0.1"
            MySettings.Default.Classic1Port = CStr(device.Port)
            Dim main = MyProject.Forms.ProgramMain
            main.Main()
            Assert.Equal("53.2 V", main.BatVoltLabel.Text)
            Assert.Equal("BulkMppt", main.ChargeStateLabel.Text)
            Assert.Equal("995 W", main.C1Data2.Text)
            Assert.Equal(995, TWatts1)
            Assert.True(C1UpdateOK)
            ' The next poll shows a changed register.
            device.SetRegister(0, 4114, 541)
            ' Wire address 4114 holds the battery volts in tenths, so 541 shows as 54.1 V.
            main.Main()
            Assert.Equal("54.1 V", main.BatVoltLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FailedReadShowsErrorAndPicture()
        MySettings.Default.Classic1IP = "127.0.0.1"
        ' Nothing listens on a free port, so the connection is refused; 10061 is the Windows
        ' socket error code for a refused connection.
        MySettings.Default.Classic1Port = CStr(FreePort())
        Dim main = MyProject.Forms.ProgramMain
        main.Show()
        Using answerer As New DialogAnswerer
            main.Main()
        End Using
        Assert.False(C1UpdateOK)
        Assert.Contains("10061", ExceptionMessage1)
        Assert.True(main.ErrorPicture_Box1.Visible)
        Assert.Equal(ExceptionMessage1, main.ExceptionMessageTextLabel.Text)
    End Sub
End Class
