Imports ClassicStatus4_Plus.My

Public Class ClassicControlTests

    ''' <summary>Polls Classic 1 from a fresh stand-in; 4165 there is 4161: aux 1 Auto, aux 2 Off.</summary>
    Private Function PollClassic1(device As DeviceServer) As ProgramMain
        MySettings.Default.Classic1IP = "127.0.0.1"
        MySettings.Default.Classic1Port = CStr(device.Port)
        Classic1_Serial = "12345"
        ' Main runs one poll, and the dialog's radios and the auto aux rules below start from the
        ' registers read here; Classic1_Serial is what the unlock writes send to 20492.
        MyProject.Forms.ProgramMain.Main()
        Return MyProject.Forms.ProgramMain
    End Function

    Private Function AuxWrites(device As DeviceServer) As String()
        ' Keeps only unit 0's writes to 4165, so the unlock writes to 20491 and 20492 that come
        ' before each change are not counted.
        Return device.Writes.Where(Function(w) w.StartsWith("0 4164 ")).ToArray()
    End Function

    <Fact>
    Public Sub WindowChangesAuxModeAndOkResumesPolling()
        Using device = StartStandIn("classic.regs")
            Dim main = PollClassic1(device)
            ' Stopped so no timed poll runs between the steps and changes what the dialog shows.
            main.UpdateTimer1.Stop()
            Dim dlg = MyProject.Forms.DeviceControlDialog
            Try
                dlg.Show()
                Assert.True(dlg.C1ControlAux1AutoRadio.Checked)
                Assert.True(dlg.C1ControlAux2OffRadio.Checked)
                ' Setting Checked runs the change handler at once. 4161 is 0x1041, with aux 1 Auto
                ' (1) in bits 6-7 and aux 2 Off (0) in bits 14-15; aux 1 On clears bits 6-7 and
                ' sets 0x80, giving 0x1081 = 4225.
                dlg.C1ControlAux1OnRadio.Checked = True
                ' The serial goes to the unlock registers first, then aux 1 On (bits 6-7 = 2) to 4165.
                Assert.Equal({"0 20491 0", "0 20492 12345", "0 4164 4225"}, device.Writes.ToArray())
                Assert.Equal("Successfully Changed Value", dlg.C1ControlErrLabel.Text)
                ' A second change keeps the first: aux 2 Auto (bits 14-15 = 1) on top of aux 1 On.
                dlg.C1ControlAux2AutoRadio.Checked = True
                ' 0x1081 with 0x4000 added for aux 2 Auto is 0x5081 = 20609.
                Assert.Equal("0 4164 20609", device.Writes.Last())
                ' OK has to restart the update timer; the timer is stopped again so the Main call
                ' below is the only poll.
                dlg.OK_Button.PerformClick()
                Assert.True(main.UpdateTimer1.Enabled)
                main.UpdateTimer1.Stop()
                ' The next poll and opening shows the new mode.
                main.Main()
                ' Fetched again because a shown form that was closed is disposed, and My.Forms
                ' then hands out a new one whose radios come from the poll just made.
                dlg = MyProject.Forms.DeviceControlDialog
                dlg.Show()
                Assert.True(dlg.C1ControlAux1OnRadio.Checked)
                Assert.True(dlg.C1ControlAux2AutoRadio.Checked)
            Finally
                ' Closed in Finally so an open dialog never carries into a later test, whatever
                ' failed.
                dlg.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub FailedAuxWriteShowsErrorAndRestoresRadios()
        Dim dlg = MyProject.Forms.DeviceControlDialog
        Try
            Using device = StartStandIn("classic.regs")
                PollClassic1(device)
                ' A serial that is not a number does not unlock the unit, so nothing is written.
                Classic1_Serial = "none"
                dlg.Show()
                Using New DialogAnswerer
                    dlg.C1ControlAux2AutoRadio.Checked = True
                End Using
                Assert.Empty(AuxWrites(device))
                Assert.Contains("Write Unlock Error", dlg.C1ControlErrLabel.Text)
                ' After the failed write, the radio goes back to the polled Off.
                Assert.True(dlg.C1ControlAux2OffRadio.Checked)
            End Using
            dlg.C1ControlAux2AutoRadio.Checked = True
            Assert.Contains("Error: Connecting To Classic", dlg.C1ControlErrLabel.Text)
            Assert.True(dlg.C1ControlAux2OffRadio.Checked)
        Finally
            dlg.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ClearLogsButtonWritesTheFlag()
        Using device = StartStandIn("classic.regs")
            PollClassic1(device)
            Classic1_Name = "Shed"
            ' The Classic answers done (0x500) once the second write arrives.
            Dim answer As New Threading.Thread(Sub()
                                                   ' Checks every 20 ms until 4353 holds 0x4003
                                                   ' (16387), the second of the two writes. As a
                                                   ' background thread, it cannot keep the test process
                                                   ' alive if that value never comes.
                                                   Do Until device.GetRegister(0, 4353) = &H4003
                                                       Threading.Thread.Sleep(20)
                                                   Loop
                                                   device.SetRegister(0, 4353, &H500)
                                               End Sub) With {.IsBackground = True}
            answer.Start()
            Dim logs = MyProject.Forms.ClearClassicLogs1
            Dim pw As Integer
            Dim clicker As New Timer With {.Interval = 50}
            AddHandler clicker.Tick, Sub()
                                         ' Ticks before the log window opens do nothing. Stop
                                         ' comes first so the window is handled once: its password
                                         ' is saved, category 3 is cleared and the window is
                                         ' closed.
                                         If Not logs.Visible Then Exit Sub
                                         clicker.Stop()
                                         pw = logs.CCL_PW
                                         logs.ClearLogsCat3Button3.PerformClick()
                                         logs.Close()
                                     End Sub
            Dim dlg = MyProject.Forms.DeviceControlDialog
            Try
                dlg.Show()
                ' Lets the new window settle, as it has before a person can click.
                Dim settled = Now.AddMilliseconds(300)
                WaitFor(Function() Now >= settled)
                ' Started before the click, because the log window that the ticks handle appears
                ' only through the Clear Log button.
                clicker.Start()
                dlg.C1ClearLog4354Button.PerformClick()
            Finally
                ' Disposed so no tick fires after this test.
                clicker.Dispose()
                dlg.Close()
            End Try
            ' The log window's password is the serial 12345 that PollClassic1 set.
            Assert.Equal(12345, pw)
            ' The unlock writes come first, then 0x8003 (32771) and 0x4003 (16387) to 4353, in
            ' that order.
            Assert.Equal({"0 20491 0", "0 20492 12345", "0 4353 32771", "0 4353 16387"}, device.Writes.ToArray())
            ' The status line starts with the unit name Shed, which was set before the click.
            Assert.Contains("Shed Clear Classic Log 4354.3  Successful", logs.InfoBottomTextLabel2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AutoAux1SwitchesOnAboveAndOffAfterTheDelay()
        Dim s = MySettings.Default
        Try
            ' The Classic 1 aux 1 auto rule with a WhizBang Jr turns aux 1 on above -20 A and off
            ' after the delay below -25 A.
            s.AutoUseC1Aux1RadioCheck = True
            s.CL1WbJrInst = True
            s.AutoAux1AmpsValueON = -20
            s.AutoAux1AmpsValueOFF = -25
            s.AutoAux1AmpsOFFTime = 0.01D
            Using device = StartStandIn("classic.regs")
                ' WhizBang Jr -11.5 A is above the on value.
                Dim main = PollClassic1(device)
                Assert.Equal({"0 4164 4225"}, AuxWrites(device))
                ' -30.0 A: below the off value the delay starts and nothing is written yet.
                device.SetRegister(0, 4370, CUShort(65536 - 300))
                ' The poll reads 4370 as the WhizBang Jr current in signed tenths of an amp: 65536
                ' - 300 = 65236 is -300, that is -30.0 A.
                main.Main()
                Assert.True(main.DelayAux1OffTimer.Enabled)
                ' -22.0 A, between the values, drops the delay.
                device.SetRegister(0, 4370, CUShort(65536 - 220))
                main.Main()
                Assert.False(main.DelayAux1OffTimer.Enabled)
                device.SetRegister(0, 4370, CUShort(65536 - 300))
                main.Main()
                ' Back below the off value, the delay starts again, but the first On write is
                ' still the only aux write.
                Assert.Single(AuxWrites(device))
                WaitFor(Function() Aux1DelayOff_TimeUp)
                main.Main()
                ' 4097 is 0x1001, with aux 1 bits 6-7 cleared to Off and the other bits as before.
                Assert.Equal({"0 4164 4225", "0 4164 4097"}, AuxWrites(device))
            End Using
        Finally
            ' Settings are shared by every test, so they are set back even when an assertion
            ' fails.
            s.AutoUseC1Aux1RadioCheck = False
            s.CL1WbJrInst = False
            s.AutoAux1AmpsValueON = 0
            s.AutoAux1AmpsValueOFF = 0
            s.AutoAux1AmpsOFFTime = 0.1D
        End Try
    End Sub

    <Fact>
    Public Sub Classic6HighBatteryTemperatureTurnsAux1OnAndSoundsTheAlarm()
        Dim s = MySettings.Default
        Try
            s.AutoUseC6Aux1HiTempCheck = True
            s.C6Auto1HiTempHiNumUpDn = 20
            s.AddSixthClassic_Check = True
            s.C6UseBatWavCheck = True
            s.C6WavBatTemUpDn = 20
            s.C6BatWavFileTex = ""
            C6UseBatWavTime = Date.MinValue
            ' Emptied so the message asserted below can only come from this poll.
            MyProject.Forms.MyDialogBoxForm.MyDialogBoxMsg = ""
            Using device = StartStandIn("classic.regs"), answerer As New DialogAnswerer
                ' The stand-in's battery is at 25.0 C, above the 20 C band: the poll of unit 6 turns aux 1 on.
                Classic6_Ip = "127.0.0.1"
                Classic6_Port = CStr(device.Port)
                Classic6_Serial = "12345"
                MyProject.Forms.ProgramMain.GetOtherClassics()
                Assert.Equal({"0 4164 4225"}, AuxWrites(device))
                ' The alarm above 20 C has no file: the program says so and goes on.
                Assert.Contains("No Sound  File Specified", MyProject.Forms.MyDialogBoxForm.MyDialogBoxMsg)
            End Using
        Finally
            s.AddSixthClassic_Check = False
            s.AutoUseC6Aux1HiTempCheck = False
            s.C6Auto1HiTempHiNumUpDn = 0
            s.C6UseBatWavCheck = False
            ' ReDim replaces the registers read from unit 6 with a fresh 151-element array (index
            ' 0 to 150), so later tests start without them.
            ReDim ReturnedRegisters6(150)
        End Try
    End Sub
End Class
