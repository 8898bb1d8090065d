Imports ClassicStatus4_Plus.My

Public Class ConextTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test and calls Dispose after it, so the Conext and auto
    ''' grid flags are off before the next test starts.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        With MySettings.Default
            .AddConextCheckbox = False : .XWUseAutoOffGridCheck = False : .XWUseDisqualifySellCheckBox = False : .XwUseAux1C1GridSellCheckBox = False
        End With
    End Sub

    ''' <summary>True when the box shows the given light (compared by its middle pixel).</summary>
    Private Shared Function Lit(ByVal box As PictureBox, ByVal led As Drawing.Bitmap) As Boolean
        ' Only the pixel at 8,8 is compared, which is enough to tell the differently coloured
        ' lights apart.
        Return CType(box.Image, Drawing.Bitmap).GetPixel(8, 8) = led.GetPixel(8, 8)
    End Function

    Private Shared Sub UseComBox(ByVal port As Integer)
        MySettings.Default.ConextIP = "127.0.0.1"
        MySettings.Default.ConextPort = CStr(port)
        MySettings.Default.AddConextCheckbox = True
        ' The unit ids and time-out of combox.regs, whatever a saved user.config holds.
        MySettings.Default.ConextXW1MbAddress = "10"
        MySettings.Default.ConextComBxMbAddress = "201"
        MySettings.Default.ConextCon_TimeOut = "10"
    End Sub

    ''' <summary>The XW auto grid on; going off the grid (rule 3) takes PV below PvWatts, short of the load by ShortWatts, for 60 ms.</summary>
    Private Shared Sub UseAutoGrid(ByVal PvWatts As Integer, ByVal ShortWatts As Integer)
        With MySettings.Default
            .XWUseAutoOffGridCheck = True
            .XwAutoOffGridPVWattsUpDown = PvWatts
            .XwAutoOffGridWattsUpDown = ShortWatts
            .XwAutoGridOffHighBatVUpDown = 50
            ' 0.001 gives the 60 ms of the summary, so this delay counts in minutes: 0.001 × 60000
            ' ms = 60 ms.
            .XwAutoOffGridTimerUpDown = 0.001D
        End With
    End Sub

    <Fact>
    Public Sub PollFillsXwRecordAndPanel()
        Using device = StartStandIn("classic.regs", "combox.regs")
            MySettings.Default.Classic1IP = "127.0.0.1"
            MySettings.Default.Classic1Port = CStr(device.Port)
            UseComBox(device.Port)
            Dim main = MyProject.Forms.ProgramMain
            Try
                main.Main()
                Assert.True(XwUpdateOK)
                ' The first XW record, filled by the poll from combox.regs.
                With RegistersValuesConext(0)
                    Assert.Equal("XW6848", .XWNameID)
                    Assert.Equal(52.4D, .BatteryV)
                    Assert.Equal(-12.5D, .BatteryA)
                    Assert.Equal(1500D, .GridInLife)
                    Assert.Equal(1, .ACPriority)
                    Assert.True(.Warnings)
                    Assert.False(.Faults)
                End With
                Assert.Equal("1250 W", main.ConextDat0.Text)
                Assert.Equal("240.5 V", main.ConextDat8.Text)
                Assert.Equal("25 C", main.ConextDat9.Text)
                ' The warning flag being set turns the warning light yellow, and with no faults
                ' the fault light stays green.
                Assert.True(Lit(main.ConextWarnLedBox, Resources.led_yellow))
                Assert.True(Lit(main.ConextFaultsLedBox, Resources.led_green))
                Assert.True(Lit(main.GridOnPictureBox, Resources.led_green))
                Assert.True(Lit(main.InverterStatusPictureBox, Resources.led_blue))
                Assert.True(Lit(main.ConectLedBoxConext, Resources.led_blue))
            Finally
                MySettings.Default.AddConextCheckbox = False
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub FailedXwReadLeavesLightYellow()
        UseComBox(FreePort())
        Try
            ' Called directly, with no Classic poll, because only the XW read is under test.
            MyProject.Forms.ProgramMain.GetConextXwData()
            Assert.False(XwUpdateOK)
            Assert.Contains("Conext Error", ExceptionMessageConext)
            Assert.True(Lit(MyProject.Forms.ProgramMain.ConectLedBoxConext, Resources.led_yellow))
        Finally
            MySettings.Default.AddConextCheckbox = False
        End Try
    End Sub

    <Fact>
    Public Sub XwRadioWritesAndShowsStateReadBack()
        Using device = StartStandIn("combox.regs")
            UseComBox(device.Port)
            ' A fresh window, so its Load reads the XW.
            MyProject.Forms.DeviceControlDialog = Nothing
            Dim dlg = MyProject.Forms.DeviceControlDialog
            Try
                dlg.Show()
                Assert.True(dlg.XwContCharEnablRadio.Checked)
                Assert.True(dlg.XwContACPriorityGridRadio.Checked)
                Assert.True(dlg.XwContGridSupEnablRadio.Checked)
                ' Grid support turned off at the inverter shows after the next write's read back.
                device.SetRegister(10, 435, 0)
                ' Unit 10's wire address 435 was set to 0 behind the dialog's back, so the grid
                ' support radio can change only through the read after this write. The Gen
                ' priority radio writes just 2 to unit 10's 391.
                dlg.XwContACPriorityGenRadio.Checked = True
                Assert.Equal({"10 391 2"}, device.Writes.ToArray())
                Assert.Equal("Successfully Changed Value", dlg.XWControlErrLabel.Text)
                Assert.True(dlg.XwContACPriorityGenRadio.Checked)
                Assert.True(dlg.XwContGridSupDisablRadio.Checked)
            Finally
                dlg.Close()
                MySettings.Default.AddConextCheckbox = False
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AutoGridGoesOffGridAfterItsDelay()
        Using device = StartStandIn("combox.regs")
            UseComBox(device.Port)
            UseAutoGrid(100, 500)
            MySettings.Default.XWUseDisqualifySellCheckBox = True
            ' No Classic is polled here, so all the watts are zeroed to make the PV 0 W.
            TWatts1 = 0 : TWatts2 = 0 : TWatts3 = 0 : TWatts4 = 0 : TWatts5 = 0 : TWatts6 = 0 : TWatts7 = 0
            ' No PV, 1250 W load and 52.4 V: the first poll only starts the delay.
            MyProject.Forms.ProgramMain.GetConextXwData()
            Assert.Empty(device.Writes)
            WaitFor(Function() XwAutoGridTime1_TimeUp)
            MyProject.Forms.ProgramMain.GetConextXwData()
            ' Going off the grid writes 0 to 391, the same register the AC priority radios write.
            Assert.Equal({"10 391 0"}, device.Writes.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub AutoGridByClassic1Aux1GoesOffThenOn()
        Using device = StartStandIn("classic.regs", "combox.regs")
            MySettings.Default.Classic1IP = "127.0.0.1"
            MySettings.Default.Classic1Port = CStr(device.Port)
            Classic1_Serial = "12345"
            UseComBox(device.Port)
            ' Classic 1 supplies 995 W of PV, which is below 2000 W and 255 W short of the 1250 W
            ' load, more than the 100 W that rule 3 needs.
            UseAutoGrid(2000, 100)
            With MySettings.Default
                .XwUseAux1C1GridSellCheckBox = True
                ' 52.4 V is below 60 V, and a zero timer lets aux 1 turn back on in the next poll.
                .XwAutoOnLowBatVUpDown = 60
                .XwAutoOnTimerLowBatUpDown = 0
            End With
            Dim main = MyProject.Forms.ProgramMain
            ' Aux 1 in Auto counts as on the grid: PV short of the 1250 W load starts rule 3's delay.
            main.Main()
            WaitFor(Function() XwAutoGridTime1_TimeUp)
            main.GetConextXwData()
            ' Aux 1 now Off is off the grid; the grid at 240.5 V and the battery below 60 V put it On again.
            main.GetConextXwData()
            ' Each aux change comes after the unlock writes: 4097 (0x1001) turns aux 1 Off and
            ' 4225 (0x1081) turns it On.
            Assert.Equal({"0 20491 0", "0 20492 12345", "0 4164 4097", "0 20491 0", "0 20492 12345", "0 4164 4225"}, device.Writes.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ComBoxTestFillsLabels()
        Using device = StartStandIn("combox.regs")
            UseComBox(device.Port)
            Dim f = MyProject.Forms.MainSettings
            Try
                f.Show()
                ' The test button reads the ComBox and the XW at unit 10 and fills the name,
                ' firmware and model labels.
                f.ConextXWComboxTestButton.PerformClick()
                Assert.Equal("ComBox-Home", f.ConextComBoxNameLabText.Text)
                Assert.Equal("V3.03", f.ConextComBoxFirmwareVersionLabText.Text)
                Assert.Equal("XW6848", f.ConextXW1DeviNameLabText.Text)
                Assert.Equal("XW+ 6848 NA", f.ConextXW1_ModelLabText.Text)
            Finally
                f.Close()
                MySettings.Default.AddConextCheckbox = False
            End Try
        End Using
    End Sub
End Class
