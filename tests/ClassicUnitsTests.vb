Imports ClassicStatus4_Plus.My

''' <summary>
''' Checks how the main window and the settings window show and apply Classic units 2 to 6: extra
''' polled units, watt totals, visibility flags and the Test IP button.
''' </summary>
Public Class ClassicUnitsTests

    <Fact>
    Public Sub PollShowsClassic3PanelAndTotals()
        Dim S = MySettings.Default
        Using unit1 = StartStandIn("classic.regs"), unit3 = StartStandIn("classic.regs")
            Try
                S.Classic1IP = "127.0.0.1"
                S.Classic1Port = CStr(unit1.Port)
                Classic3_Ip = "127.0.0.1"
                Classic3_Port = CStr(unit3.Port)
                S.AddThirdClassic_Check = True
                S.ShowC3onMainCheck = True
                S.Show_TotalClassic_1_WattsCheck = True
                S.Show_TotalClassic_3_WattsCheck = True
                S.ClassicTempSelect = 3
                ' Wire address 4118 holds the watts, so unit 3 shows 500 W, and the total 1495 W
                ' is unit 1's 995 W plus 500 W.
                unit3.SetRegister(0, 4118, 500)
                Dim main = MyProject.Forms.ProgramMain
                main.Main()
                Assert.True(C3UpdateOK)
                Assert.Equal("53.2 V", main.C3DatBatVolt.Text)
                Assert.Equal("BulkMppt", main.C3DataChrState.Text)
                Assert.Equal("500 W", main.C3Data2.Text)
                Assert.Equal("77 F", main.C3Data7.Text)
                Assert.Equal("1495 W", main.TotalClassic_WattsData.Text)
                Assert.Equal("77 F", main.ClassicAUX_Temp_Data.Text)
            Finally
                ' Shared settings are turned back off even when an assertion fails.
                S.AddThirdClassic_Check = False
                S.ShowC3onMainCheck = False
                S.Show_TotalClassic_1_WattsCheck = False
                S.Show_TotalClassic_3_WattsCheck = False
                S.ClassicTempSelect = 0
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub OkAppliesNewAddressAndHidesUnit()
        Dim S = MySettings.Default
        ' Saved here and put back in Finally, because OK writes to the settings.
        Dim OldIp = S.Classic2IP, OldSer2 = S.Classic2Ser, OldSer3 = S.Classic3Ser
        Dim main = MyProject.Forms.ProgramMain
        Dim form = MyProject.Forms.MainSettings
        Try
            main.Show()
            ' Made visible first, so the hide done by OK can be seen.
            main.Classic3GroupBox.Visible = True
            form.Show()
            form.Classic2IP_TextBox.Text = "127.0.0.1"
            S.Classic2Ser = "1111" : S.Classic3Ser = "2222"
            form.ShowC3onMainCheckBox.Checked = False
            ' OK copies the text box to both Classic2_Ip and the setting, takes Classic2_Serial
            ' from the Classic2Ser setting, and hides unit 3 because its box was unticked.
            form.OK_Button.PerformClick()
            Assert.Equal("127.0.0.1", Classic2_Ip)
            Assert.Equal("127.0.0.1", S.Classic2IP)
            Assert.Equal("1111", Classic2_Serial)
            Assert.False(S.ShowC3onMainCheck)
            Assert.False(main.Classic3GroupBox.Visible)
        Finally
            S.Classic2IP = OldIp : S.Classic2Ser = OldSer2 : S.Classic3Ser = OldSer3
        End Try
    End Sub

    <Fact>
    Public Sub BasicSetupOpensAsSavedAndOkShowsClassic5And6AmpsOut()
        Dim S = MySettings.Default
        Dim main = MyProject.Forms.ProgramMain
        Try
            ' Unit 2 off, units 4 to 6 on and shown, and amps out for units 5 and 6 only; the
            ' window must open with these values, and OK must apply the amps-out choices.
            S.AddSecondClassic_Check = False : S.AddFourthClassic_Check = True : S.AddFifthClassic_Check = True : S.AddSixthClassic_Check = True
            S.ShowC4onMainCheck = True : S.ShowC5onMainCheck = True : S.ShowC6onMainCheck = True : S.ShowHide_6_7 = True
            S.Cl4Show_A_out_Check = False : S.Cl5Show_A_out_Check = True : S.Cl6Show_A_out_Check = True
            main.Show()
            ' Setting a My.Forms form to Nothing disposes it, so the next read builds a new window
            ' whose Load starts from the settings above.
            MyProject.Forms.MainSettings = Nothing
            Dim form = MyProject.Forms.MainSettings
            form.Show()
            Assert.True(form.Classic4_GroupBox.Visible)
            Assert.True(form.Classic5_GroupBox.Visible)
            Assert.False(form.Classic2_GroupBox.Visible)
            Assert.False(form.AXS_GroupBox.Visible)
            Assert.True(form.AddSixthClassic_CheckBox.Visible)
            Assert.True(form.Show_TotalClassic_7_WattsCheck.Visible)
            form.OK_Button.PerformClick()
            Assert.True(main.C5Data3.Visible)
            Assert.True(main.C6Data3.Visible)
            ' Unit 4 is shown, but its amps-out setting is off, so C4Data3 stays hidden.
            Assert.False(main.C4Data3.Visible)
        Finally
            S.AddFourthClassic_Check = False : S.AddFifthClassic_Check = False : S.AddSixthClassic_Check = False : S.ShowHide_6_7 = False
            S.ShowC4onMainCheck = False : S.ShowC5onMainCheck = False : S.ShowC6onMainCheck = False
        End Try
    End Sub

    <Fact>
    Public Sub TestIpButtonShowsUnitDetails()
        Dim S = MySettings.Default
        Dim OldIp = S.Classic4_Ip, OldPort = S.Classic4_Port
        Dim form = MyProject.Forms.MainSettings
        Using device = StartStandIn("classic.regs")
            Try
                form.Show()
                ' Ticking Add shows the unit's settings group with its Test IP button.
                form.AddFourthClassic_CheckBox.Checked = True
                form.Classic4IP_TextBox.Text = "127.0.0.1"
                form.Classic4Port_TextBox.Text = CStr(device.Port)
                form.TestIp4_Button.PerformClick()
                Assert.Equal("", form.SettingErrorTxtLabel.Text)
                Assert.Equal("CLASSIC", form.C4DeviNameLabText.Text)
                Assert.Equal("100.1.0.127", form.C4DevIPLabelTXT.Text)
                Assert.Equal("00AB 1234", form.C4DevIDLabelTXT.Text)
                Assert.Equal("00:60:00:1A:12:34", form.C4DevMACLabelTXT.Text)
            Finally
                ' The window is closed and the Add flag and address are reset, so later tests see
                ' the saved settings.
                form.Close()
                S.AddFourthClassic_Check = False
                S.Classic4_Ip = OldIp
                S.Classic4_Port = OldPort
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub GetAppPathStopsAtSlash()
        ' GetAppPath must give the program's folder with no trailing separator, the same string
        ' Path.GetDirectoryName returns.
        Assert.Equal(IO.Path.GetDirectoryName(GetType(ProgramMain).Assembly.Location), GetAppPath())
    End Sub
End Class
