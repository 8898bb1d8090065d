Imports ClassicStatus4_Plus.My

Public Class ConextTests

    ''' <summary>True when the box shows the given light (compared by its middle pixel).</summary>
    Private Shared Function Lit(ByVal box As PictureBox, ByVal led As Drawing.Bitmap) As Boolean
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
            With MySettings.Default
                .XWUseAutoOffGridCheck = True
                .XWUseDisqualifySellCheckBox = True
                .XwAutoOffGridPVWattsUpDown = 100
                .XwAutoOffGridWattsUpDown = 500
                .XwAutoGridOffHighBatVUpDown = 50
                .XwAutoOffGridTimerUpDown = 0.001D   ' 60 ms
            End With
            TWatts1 = 0 : TWatts2 = 0 : TWatts3 = 0 : TWatts4 = 0 : TWatts5 = 0 : TWatts6 = 0 : TWatts7 = 0
            Try
                ' No PV, 1250 W load and 52.4 V: the first poll only starts the delay.
                MyProject.Forms.ProgramMain.GetConextXwData()
                Assert.Empty(device.Writes)
                WaitFor(Function() XwAutoGridTime1_TimeUp)
                MyProject.Forms.ProgramMain.GetConextXwData()
                Assert.Equal({"10 391 0"}, device.Writes.ToArray())
            Finally
                MySettings.Default.XWUseAutoOffGridCheck = False
                MySettings.Default.XWUseDisqualifySellCheckBox = False
                MySettings.Default.AddConextCheckbox = False
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ComBoxTestFillsLabels()
        Using device = StartStandIn("combox.regs")
            UseComBox(device.Port)
            Dim f = MyProject.Forms.MainSettings
            Try
                f.Show()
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
