Partial Public Class MainSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles OK. It saves the settings, reloads the per-device connection fields, applies every
    ''' show/hide choice to the main window, then closes. Classic 2 to 7 are gated by this dialog's
    ''' own check boxes; everything else reads My.Settings.
    ''' </summary>
    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click

        ' For a dialog opened with ShowDialog, setting DialogResult closes it only after this
        ' handler returns, so all the updates below still run first.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' Writes the user-scoped settings to disk. If Save throws, none of the field reloads or
        ' window changes below take place.
        My.Settings.Save()
        ' Runs before any field is reloaded or any panel is shown or hidden.
        ResetMainFormDataText()

        ' Each Classic block copies the same five values from settings into fields: address, port,
        ' name, serial and connection timeout.
        Classic1_Ip = My.Settings.Classic1IP
        ' The fields of all seven units are copied without any condition, including units that are
        ' not added, so each field holds its saved value after OK. Only the display code for
        ' Classic 2 to 7 further down looks at this dialog's Add and Show boxes.
        Classic1_Port = My.Settings.Classic1Port
        ' The Classic 1 title further down does not read this field; it reads
        ' My.Settings.Classic1Name again.
        Classic1_Name = My.Settings.Classic1Name
        Classic1_Serial = My.Settings.Classic1Ser
        ' C1Con_TimeOut is only copied here. This handler opens no connection, so nothing in it
        ' uses the new timeout.
        C1Con_TimeOut = My.Settings.C1ConTimeOut

        ' The AXS entry has only an address and a port. These two fields are read back for the
        ' Outback title further down, so they must be loaded before that point.
        AXS_Ip = My.Settings.OutbackAXSIP
        ' TestAXSIpButton_Click loads AXS_Ip and AXS_Port from the AXS text boxes whenever a test
        ' runs. These two lines replace whatever a test left there with the saved pair.
        AXS_Port = My.Settings.OutbackAXSPort
        ' C1UpDate_Time is reloaded here with the AXS values, not in the Classic1 block.
        C1UpDate_Time = My.Settings.C1UpDateTime
        ' The saved value is taken as minutes at 1000 * 60 = 60000 ms each, so 5 gives 300000 ms
        ' and 1 gives 60000 ms. A saved 0 gives 0, and a WinForms timer throws when Interval is
        ' set below 1. That would end the handler before any panel below is shown or hidden.
        UpdateTime = C1UpDate_Time * (1000 * 60)      ' milliseconds
        ' Only the interval of the main window's poll timer changes here. This handler neither
        ' starts nor stops the timer, so its enabled state stays as it was.
        ProgramMain.UpdateTimer1.Interval = UpdateTime

        ' Classic 2 to 7 repeat the same five-field copy. The titles below are built from
        ' My.Settings directly, not from these fields.
        Classic2_Ip = My.Settings.Classic2IP
        Classic2_Port = My.Settings.Classic2Port
        Classic2_Name = My.Settings.Classic2Name
        Classic2_Serial = My.Settings.Classic2Ser
        C2Con_TimeOut = My.Settings.C2ConTimeOut

        Classic3_Ip = My.Settings.Classic3IP
        Classic3_Port = My.Settings.Classic3Port
        Classic3_Name = My.Settings.Classic3Name
        Classic3_Serial = My.Settings.Classic3Ser
        C3Con_TimeOut = My.Settings.C3ConTimeOut
        'Classic4-----------------------------------
        Classic4_Ip = My.Settings.Classic4_Ip
        ' Settings for Classic 4 to 7 use the underscore names, unlike Classic 1 to 3. Each field
        ' must be paired with the setting of the same unit.
        Classic4_Port = My.Settings.Classic4_Port
        Classic4_Name = My.Settings.Classic4_Name
        Classic4_Serial = My.Settings.Classic4_Serial
        C4Con_TimeOut = My.Settings.C4Con_TimeOut
        'Classic5-----------------------.----------------
        Classic5_Ip = My.Settings.Classic5_Ip
        Classic5_Port = My.Settings.Classic5_Port
        Classic5_Name = My.Settings.Classic5_Name
        Classic5_Serial = My.Settings.Classic5_Serial
        C5Con_TimeOut = My.Settings.C5Con_TimeOut
        'Classic6
        Classic6_Ip = My.Settings.Classic6_Ip
        Classic6_Port = My.Settings.Classic6_Port
        Classic6_Name = My.Settings.Classic6_Name
        Classic6_Serial = My.Settings.Classic6_Serial
        C6Con_TimeOut = My.Settings.C6Con_TimeOut
        'Classic7
        Classic7_Ip = My.Settings.Classic7_Ip
        ' The fields for units 6 and 7 are reloaded even when ShowHide_6_7 is off and
        ' MainSettings_Load has left their options out of view in this dialog.
        Classic7_Port = My.Settings.Classic7_Port
        Classic7_Name = My.Settings.Classic7_Name
        Classic7_Serial = My.Settings.Classic7_Serial
        C7Con_TimeOut = My.Settings.C7Con_TimeOut
        ' here is C1 display options

        If My.Settings.CL1WbJrInst = True Then
            ' With the WbJr flag on, the amp and net readings show, and the amp-hours-remaining
            ' pair follows its own flag.
            ProgramMain.C1DataWbAmp.Visible = True
            ProgramMain.C1DataWbNet.Visible = True

            If My.Settings.C1AhRemCheck = True Then
                ProgramMain.C1DataWbAhRemaing.Visible = True
                ProgramMain.C1WbJrAmpHourRemaingLabel.Visible = True
            Else
                ProgramMain.C1DataWbAhRemaing.Visible = False
                ProgramMain.C1WbJrAmpHourRemaingLabel.Visible = False
            End If
        Else
            ' With the WbJr flag off, all four WbJr controls are hidden, whatever C1AhRemCheck
            ' says.
            ProgramMain.C1DataWbAmp.Visible = False
            ProgramMain.C1DataWbNet.Visible = False
            ProgramMain.C1DataWbAhRemaing.Visible = False
            ProgramMain.C1WbJrAmpHourRemaingLabel.Visible = False
        End If

        ' Each reading has a value control (C1DataN) and a caption (C1LN) that are always switched
        ' together, so a caption never shows without its value.
        If My.Settings.CL1Show_V_In_Check = True Then
            ' ResetMainFormDataText has already blanked C1Data1 to C1Data6, whose names fit the
            ' C#Dat* pattern in ResetReadings. A reading switched on here therefore shows empty
            ' until its value is written again. The C1L captions do not fit that pattern and keep
            ' their text.
            ProgramMain.C1Data1.Visible = True
            ProgramMain.C1L1.Visible = True
        Else
            ProgramMain.C1Data1.Visible = False
            ProgramMain.C1L1.Visible = False
        End If
        ' This pair follows its own flag only. The combined watts box further down uses separate
        ' Show_TotalClassic flags and does not depend on this one.
        If My.Settings.CL1Show_Watts_Check = True Then
            ProgramMain.C1Data2.Visible = True
            ProgramMain.C1L2.Visible = True
        Else
            ProgramMain.C1Data2.Visible = False
            ProgramMain.C1L2.Visible = False
        End If
        ' This flag is spelled Cl1, with a lower-case l, unlike its CL1 neighbours. Visual Basic
        ' names ignore case, so both spellings reach the same setting.
        If My.Settings.Cl1Show_A_out_Check = True Then
            ProgramMain.C1Data3.Visible = True
            ProgramMain.C1L3.Visible = True
        Else
            ProgramMain.C1Data3.Visible = False
            ProgramMain.C1L3.Visible = False
        End If
        If My.Settings.CL1Show_KwhDay_Check = True Then
            ProgramMain.C1Data4.Visible = True
            ProgramMain.C1L4.Visible = True
        Else
            ProgramMain.C1Data4.Visible = False
            ProgramMain.C1L4.Visible = False
        End If
        If My.Settings.CL1AmpHours_Day_Check = True Then
            ProgramMain.C1Data5.Visible = True
            ProgramMain.C1L5.Visible = True
        Else
            ProgramMain.C1Data5.Visible = False
            ProgramMain.C1L5.Visible = False
        End If
        If My.Settings.CL1Charge_Status_Check = True Then
            ' Charge state is a single label with no separate caption.
            ProgramMain.ChargeStateLabel.Visible = True
        Else
            ' ChargeStateLabel is one of the fixed names ResetMainFormDataText blanks, so it
            ' starts empty whenever it is shown again.
            ProgramMain.ChargeStateLabel.Visible = False
        End If

        If My.Settings.CL1AUX_Check = True Then
            ' The AUX panel and its caption switch together.
            ProgramMain.CL1AUG_TableLayoutPa.Visible = True
            ProgramMain.AUXLabel1.Visible = True
        Else
            ' Hiding the table layout panel hides every control placed inside it. LED boxes in it
            ' whose names fit AU[GX]#Led*Box were reset to led_none by ResetReadings, whether or
            ' not the panel shows.
            ProgramMain.CL1AUG_TableLayoutPa.Visible = False
            ProgramMain.AUXLabel1.Visible = False
        End If
        If My.Settings.CL1Float_Time_Check = True Then
            ProgramMain.C1Data6.Visible = True
            ProgramMain.C1L6.Visible = True
        Else
            ProgramMain.C1Data6.Visible = False
            ProgramMain.C1L6.Visible = False
        End If

        ' The combined watts box shows when any one of these four Show_TotalClassic flags is on.
        ' It hides only when all four are off.
        If My.Settings.Show_TotalClassic_1_WattsCheck = True Or My.Settings.Show_TotalClassic_2_WattsCheck = True Or My.Settings.Show_TotalClassic_3_WattsCheck = True Or My.Settings.Show_TotalClassic_4_WattsCheck = True Then
            ' For example, with only Show_TotalClassic_3_WattsCheck on, the condition is True and
            ' both controls show. VB's Or does not short-circuit, so all four settings are read
            ' every time, and reading them has no side effect.
            ProgramMain.TotalClassic_WattsData.Visible = True
            ProgramMain.TotWattsBox.Visible = True
        Else
            ' TotalClassic_WattsData was blanked by ResetMainFormDataText in either case. The box
            ' therefore shows empty until the value is next written, even when it stays visible.
            ProgramMain.TotalClassic_WattsData.Visible = False
            ProgramMain.TotWattsBox.Visible = False
        End If

        ' Classic 1's box itself is never shown or hidden here; only its title changes. At a width
        ' of 150 pixels or more, the title is name, "   IP :  ", address, ":", port, "  , " and
        ' the short time. Below 150 it is the name alone. The time is the moment OK was pressed,
        ' in the current culture's short time format.
        If ProgramMain.Classic1GroupBox.Width >= 150 Then
            ' Take Classic1Name Shed, port 502, a box 200 pixels wide, and OK pressed at 14:05
            ' under an en-US culture. The title is Shed, the separator, the saved address, :502,
            ' then , 2:05 PM. TimeOfDay is read at this line, so the time stays that of the OK
            ' press until Text is set again.
            ProgramMain.Classic1GroupBox.Text = My.Settings.Classic1Name & "   IP :  " & My.Settings.Classic1IP & ":" & My.Settings.Classic1Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            ' At a width of 149 pixels or less, the same unit shows only Shed, with no address,
            ' port or time.
            ProgramMain.Classic1GroupBox.Text = My.Settings.Classic1Name
        End If

        'Conext
        If My.Settings.AddConextCheckbox = True Then
            ' Conext visibility follows AddConextCheckbox alone.
            ProgramMain.ConextGroupBox1.Visible = True
        Else
            ' Unlike Classic 2 to 7, this dialog's AddConextCheckBox is not read here; the saved
            ' setting decides. AddDevice_CheckedChanged may already have hidden this box when the
            ' Add box was unticked.
            ProgramMain.ConextGroupBox1.Visible = False
        End If

        ' XWShow_W_LoadCheck drives ConextDat0, the first of the ten numbered Conext pairs
        ' ConextDat0 to ConextDat9.
        If My.Settings.XWShow_W_LoadCheck = True Then
            ' The Conext reading toggles below are applied even when the Conext box is hidden. A
            ' hidden container keeps its children off screen, and the stored values take effect
            ' once it is shown.
            ProgramMain.ConextDat0.Visible = True
            ProgramMain.ConextDat0Label.Visible = True
        Else
            ProgramMain.ConextDat0.Visible = False
            ' ConextDat0 to ConextDat9 fit the ConextDat# pattern that ResetReadings blanks, which
            ' allows one digit after the name. Their captions end in Label, do not fit the
            ' pattern, and keep their text.
            ProgramMain.ConextDat0Label.Visible = False
        End If

        If My.Settings.XWVA_LoadCheck = True Then
            ProgramMain.ConextDat1.Visible = True
            ProgramMain.ConextDat1Label.Visible = True
        Else
            ProgramMain.ConextDat1.Visible = False
            ProgramMain.ConextDat1Label.Visible = False
        End If

        If My.Settings.XWShow_W_InOutCheck = True Then
            ProgramMain.ConextDat2.Visible = True
            ProgramMain.ConextDat2Label.Visible = True
        Else
            ProgramMain.ConextDat2.Visible = False
            ProgramMain.ConextDat2Label.Visible = False
        End If

        ' The setting names carry no index, so these blocks alone fix which flag drives which
        ' ConextDat pair: XWVA_InCheck drives 3 and XWVA_OutCheck drives 4.
        If My.Settings.XWVA_InCheck = True Then
            ProgramMain.ConextDat3.Visible = True
            ProgramMain.ConextDat3Label.Visible = True
        Else
            ProgramMain.ConextDat3.Visible = False
            ProgramMain.ConextDat3Label.Visible = False
        End If

        If My.Settings.XWVA_OutCheck = True Then
            ProgramMain.ConextDat4.Visible = True
            ProgramMain.ConextDat4Label.Visible = True
        Else
            ProgramMain.ConextDat4.Visible = False
            ProgramMain.ConextDat4Label.Visible = False
        End If

        ' The three kWh flags drive ConextDat5, 6 and 7, in the order GridOut, GridIn, LoadOut.
        If My.Settings.XWKwh_GridOut_Check = True Then
            ProgramMain.ConextDat5.Visible = True
            ProgramMain.ConextDat5Label.Visible = True
        Else
            ProgramMain.ConextDat5.Visible = False
            ProgramMain.ConextDat5Label.Visible = False
        End If

        If My.Settings.XWKwh_GridIn_Check = True Then
            ProgramMain.ConextDat6.Visible = True
            ProgramMain.ConextDat6Label.Visible = True
        Else
            ProgramMain.ConextDat6.Visible = False
            ProgramMain.ConextDat6Label.Visible = False
        End If

        If My.Settings.XWKwh_LoadOut_Check = True Then
            ProgramMain.ConextDat7.Visible = True
            ProgramMain.ConextDat7Label.Visible = True
        Else
            ProgramMain.ConextDat7.Visible = False
            ProgramMain.ConextDat7Label.Visible = False
        End If

        If My.Settings.XWGridVCheck = True Then
            ProgramMain.ConextDat8.Visible = True
            ProgramMain.ConextDat8Label.Visible = True
        Else
            ProgramMain.ConextDat8.Visible = False
            ProgramMain.ConextDat8Label.Visible = False
        End If
        'XWShow_BatTempCheck
        If My.Settings.XWShow_BatTempCheck = True Then
            ' ConextDat9 is the last Conext reading that ResetReadings blanks. The generator LED
            ' box below has more after its digits than the one-digit ConextDat# pattern allows, so
            ' ResetReadings leaves it alone.
            ProgramMain.ConextDat9.Visible = True
            ProgramMain.ConextDat9Label.Visible = True
        Else
            ProgramMain.ConextDat9.Visible = False
            ProgramMain.ConextDat9Label.Visible = False
        End If

        If My.Settings.XW_GENCheck = True Then
            ' Only the generator LED box's Visible property is set here; this handler does not
            ' touch its image.
            ProgramMain.ConextDat10_Gen_LedBox.Visible = True
            ProgramMain.ConextDat10GenLabel.Visible = True
        Else
            ProgramMain.ConextDat10_Gen_LedBox.Visible = False
            ProgramMain.ConextDat10GenLabel.Visible = False
        End If

        If My.Settings.XWWarningsFaultsCheck = True Then
            ' Warnings and faults share one layout panel and one caption, and hiding the panel
            ' hides every control inside it.
            ProgramMain.ConextWarn_Err_LayoutPanel.Visible = True
            ProgramMain.ConextWarn_Faults_Label.Visible = True
        Else
            ProgramMain.ConextWarn_Err_LayoutPanel.Visible = False
            ProgramMain.ConextWarn_Faults_Label.Visible = False
        End If

        ' The title is set whether or not the box is visible, using the same 150-pixel rule as
        ' Classic 1.
        If ProgramMain.ConextGroupBox1.Width >= 150 Then
            ' ConextIP and ConextPort are the same pair that ConextXWComboxTestButton_Click shows
            ' in its failure message. The title therefore joins the ComBox connection to the XW 1
            ' name, and ConextXW1MbAddress does not appear in it.
            ProgramMain.ConextGroupBox1.Text = My.Settings.ConextXw1Name & "   IP :  " & My.Settings.ConextIP & ":" & My.Settings.ConextPort & "  , " & TimeOfDay.ToShortTimeString
        Else
            ' Below 150 pixels only ConextXw1Name shows.
            ProgramMain.ConextGroupBox1.Text = My.Settings.ConextXw1Name
        End If

        'end Conext

        If My.Settings.AddOutbackAXSFXCheck = True Or My.Settings.AddOutbackAXSGSCheck = True Then
            ' Either the FX or the GS flag is enough to show the Outback box.
            ProgramMain.OutbackGroupBox1.Visible = True
            If My.Settings.ObCheckAxsTempShow = True Then
                ' The temperature panel only appears inside a visible Outback box.
                ProgramMain.AsxTempTableLayoutPanel.Visible = True
            Else
                ProgramMain.AsxTempTableLayoutPanel.Visible = False
            End If
        Else
            ' ObCheckFXGS_MouseUp unticks one of the FX and GS boxes when the other is ticked by
            ' mouse. Here, though, either saved flag alone shows the box, and it is hidden only
            ' when both are off.
            ProgramMain.OutbackGroupBox1.Visible = False
            ' The temperature panel is hidden along with the box, regardless of
            ' ObCheckAxsTempShow.
            ProgramMain.AsxTempTableLayoutPanel.Visible = False
        End If
        'managment status
        If My.Settings.ObChecked8Show = True Then
            ' The Outback reading toggles run outside the AXS check, the same as the Conext ones.
            ProgramMain.ObDataState.Visible = True
            ProgramMain.ObStateLabel.Visible = True
        Else
            ProgramMain.ObDataState.Visible = False
            ' ObDataState fits the ObDat* pattern that ResetReadings blanks, as do ObDataVACIN and
            ' ObData1 to ObData7 below. The Ob captions ending in Label keep their text.
            ProgramMain.ObStateLabel.Visible = False
        End If

        If My.Settings.ObChecked0Show = True Then
            ' The numbered flags do not follow screen order. ObChecked8Show drives the state pair
            ' above and ObChecked0Show drives this pair; then come 1 and 2, the battery voltage
            ' pair, and 3 to 7.
            ProgramMain.ObDataVACIN.Visible = True
            ProgramMain.ObVACINLabel.Visible = True
        Else
            ProgramMain.ObDataVACIN.Visible = False
            ProgramMain.ObVACINLabel.Visible = False
        End If

        If My.Settings.ObChecked1Show = True Then
            ProgramMain.ObData1.Visible = True
            ProgramMain.ObLabel1.Visible = True
        Else
            ProgramMain.ObData1.Visible = False
            ProgramMain.ObLabel1.Visible = False
        End If

        If My.Settings.ObChecked2Show = True Then
            ProgramMain.ObData2.Visible = True
            ProgramMain.ObLabel2.Visible = True
        Else
            ProgramMain.ObData2.Visible = False
            ProgramMain.ObLabel2.Visible = False
        End If

        If My.Settings.ObCheckedBatVShow = True Then
            ' ObCheckedBatVShow sits outside the numbered series. ObBatVData does not begin with
            ' ObDat, so ResetMainFormDataText leaves it with the text it had before OK.
            ProgramMain.ObBatVData.Visible = True
            ProgramMain.ObBatVLabel.Visible = True
        Else
            ProgramMain.ObBatVData.Visible = False
            ProgramMain.ObBatVLabel.Visible = False
        End If

        If My.Settings.ObChecked3Show = True Then
            ProgramMain.ObData3.Visible = True
            ProgramMain.ObLabel3.Visible = True
        Else
            ProgramMain.ObData3.Visible = False
            ProgramMain.ObLabel3.Visible = False
        End If

        If My.Settings.ObChecked4Show = True Then
            ProgramMain.ObData4.Visible = True
            ProgramMain.ObLabel4.Visible = True
        Else
            ProgramMain.ObData4.Visible = False
            ProgramMain.ObLabel4.Visible = False
        End If

        If My.Settings.ObChecked5Show = True Then
            ProgramMain.ObData5.Visible = True
            ProgramMain.ObLabel5.Visible = True
        Else
            ProgramMain.ObData5.Visible = False
            ProgramMain.ObLabel5.Visible = False
        End If

        If My.Settings.ObChecked6Show = True Then
            ProgramMain.ObData6.Visible = True
            ProgramMain.ObLabel6.Visible = True
        Else
            ProgramMain.ObData6.Visible = False
            ProgramMain.ObLabel6.Visible = False
        End If

        ' ObData7 is the last Outback reading switched. The title below is set whether the Outback
        ' box was shown or hidden above.
        If My.Settings.ObChecked7Show = True Then
            ProgramMain.ObData7.Visible = True
            ProgramMain.ObLabel7.Visible = True
        Else
            ProgramMain.ObData7.Visible = False
            ProgramMain.ObLabel7.Visible = False
        End If

        If ProgramMain.OutbackGroupBox1.Width >= 150 Then
            ' Uses the AXS_Ip and AXS_Port fields, not My.Settings, so it depends on those fields
            ' having been reloaded above.
            ProgramMain.OutbackGroupBox1.Text = My.Settings.OutbackAXSName & "   IP :  " & AXS_Ip & ":" & AXS_Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            ' Below 150 pixels only OutbackAXSName shows, so AXS_Ip and AXS_Port are not used on
            ' this path.
            ProgramMain.OutbackGroupBox1.Text = My.Settings.OutbackAXSName
        End If

        ' Classic 2 is gated by this dialog's Add and Show check boxes, not by My.Settings; both
        ' must be checked.
        If AddSecondClassic_CheckBox.Checked = True And ShowC2onMainCheckBox.Checked = True Then
            ' AddDevice_CheckedChanged only ever hides this box. It is shown here, and only when
            ' OK is pressed with both boxes ticked.
            ProgramMain.Classic2GroupBox.Visible = True

            If My.Settings.CL2Show_V_Bat_Check = True Then
                ' Battery voltage for this unit. The Classic 1 block above has no such toggle.
                ProgramMain.C2LBatv.Visible = True
                ProgramMain.C2DatBatVolt.Visible = True
            Else
                ProgramMain.C2LBatv.Visible = False
                ProgramMain.C2DatBatVolt.Visible = False
            End If

            ' Here charge state is a value-and-caption pair, C2DataChrState and C2LChrgStatLab,
            ' unlike Classic 1's single ChargeStateLabel. C2DataChrState fits C#Dat*, so it starts
            ' blank after OK.
            If My.Settings.CL2Charge_Status_Check = True Then
                ProgramMain.C2DataChrState.Visible = True
                ProgramMain.C2LChrgStatLab.Visible = True
            Else
                ProgramMain.C2DataChrState.Visible = False
                ProgramMain.C2LChrgStatLab.Visible = False
            End If

            If My.Settings.CL2WbJrInst = True Then
                ' WbJr here has one reading pair, C2Data0Wb and C2L0, against Classic 1's amp and
                ' net pair.
                ProgramMain.C2Data0Wb.Visible = True
                ProgramMain.C2L0.Visible = True

                If My.Settings.C2AhRemCheck = True Then
                    ProgramMain.C2DataWbAhRemaing.Visible = True
                    ProgramMain.C2WbJrAmpHourRemaingLabel.Visible = True
                Else
                    ProgramMain.C2DataWbAhRemaing.Visible = False
                    ProgramMain.C2WbJrAmpHourRemaingLabel.Visible = False
                End If
            Else
                ' With the WbJr flag off, the amp-hours-remaining pair is hidden as well, whatever
                ' C2AhRemCheck says.
                ProgramMain.C2Data0Wb.Visible = False
                ProgramMain.C2L0.Visible = False
                ProgramMain.C2DataWbAhRemaing.Visible = False
                ProgramMain.C2WbJrAmpHourRemaingLabel.Visible = False
            End If

            ' C2Data1 to C2Data6, with C2L1 to C2L6, use the same flag suffixes as Classic 1's
            ' C1Data1 to C1Data6. The same setting name, with CL2 in place of CL1, drives the same
            ' index.
            If My.Settings.CL2Show_V_In_Check = True Then
                ProgramMain.C2Data1.Visible = True
                ProgramMain.C2L1.Visible = True
            Else
                ProgramMain.C2Data1.Visible = False
                ProgramMain.C2L1.Visible = False
            End If

            If My.Settings.CL2Show_Watts_Check = True Then
                ProgramMain.C2Data2.Visible = True
                ProgramMain.C2L2.Visible = True
            Else
                ProgramMain.C2Data2.Visible = False
                ProgramMain.C2L2.Visible = False
            End If

            If My.Settings.Cl2Show_A_out_Check = True Then
                ProgramMain.C2Data3.Visible = True
                ProgramMain.C2L3.Visible = True
            Else
                ProgramMain.C2Data3.Visible = False
                ProgramMain.C2L3.Visible = False
            End If

            If My.Settings.CL2Show_KwhDay_Check = True Then
                ProgramMain.C2Data4.Visible = True
                ProgramMain.C2L4.Visible = True
            Else
                ProgramMain.C2Data4.Visible = False
                ProgramMain.C2L4.Visible = False
            End If

            If My.Settings.CL2AmpHours_Day_Check = True Then
                ProgramMain.C2Data5.Visible = True
                ProgramMain.C2L5.Visible = True
            Else
                ProgramMain.C2Data5.Visible = False
                ProgramMain.C2L5.Visible = False
            End If

            ' Unit 2's AUX table is CL2AUG_TableLayoutPanel with AUXC2Label, while Classic 1's is
            ' CL1AUG_TableLayoutPa with AUXLabel1. The control names are therefore not a plain
            ' digit swap between unit 1 and the other units.
            If My.Settings.CL2AUX_Check = True Then
                ProgramMain.CL2AUG_TableLayoutPanel.Visible = True
                ProgramMain.AUXC2Label.Visible = True
            Else
                ProgramMain.CL2AUG_TableLayoutPanel.Visible = False
                ProgramMain.AUXC2Label.Visible = False
            End If

            If My.Settings.CL2Float_Time_Check = True Then
                ProgramMain.C2Data6.Visible = True
                ProgramMain.C2L6.Visible = True
            Else
                ProgramMain.C2Data6.Visible = False
                ProgramMain.C2L6.Visible = False
            End If

            If My.Settings.CL2_TempBat_Checked = True Then
                ' Battery temperature reading. Classic 1 has no such toggle in this handler.
                ProgramMain.C2Data7.Visible = True
                ProgramMain.C2L7.Visible = True
            Else
                ProgramMain.C2Data7.Visible = False
                ProgramMain.C2L7.Visible = False
            End If

            ' Same 150-pixel title rule as Classic 1, using the Classic2 settings directly.
            If ProgramMain.Classic2GroupBox.Width >= 150 Then
                ' Each title makes its own TimeOfDay call, so the titles of two units can show
                ' different minutes if OK runs across a minute boundary.
                ProgramMain.Classic2GroupBox.Text = My.Settings.Classic2Name & "   IP :  " & My.Settings.Classic2IP & ":" & My.Settings.Classic2Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                ProgramMain.Classic2GroupBox.Text = My.Settings.Classic2Name
            End If

        Else
            ' Only the group box is hidden. The readings inside keep whatever visibility they had
            ' until an OK that shows the box sets them again.
            ProgramMain.Classic2GroupBox.Visible = False
        End If

        If AddThirdClassic_CheckBox.Checked = True And ShowC3onMainCheckBox.Checked = True Then
            ' Same layout and rules as Classic 2, gated by the third unit's Add and Show check
            ' boxes.
            ProgramMain.Classic3GroupBox.Visible = True

            ' Every Classic 3 name is the Classic 2 name with the digit changed, panels and
            ' captions included. A change to the Classic 2 block has to be copied into blocks 3 to
            ' 7 for the units to stay alike.
            If My.Settings.CL3Show_V_Bat_Check = True Then
                ProgramMain.C3LBatv.Visible = True
                ProgramMain.C3DatBatVolt.Visible = True
            Else
                ProgramMain.C3LBatv.Visible = False
                ProgramMain.C3DatBatVolt.Visible = False
            End If

            If My.Settings.CL3Charge_Status_Check = True Then
                ProgramMain.C3DataChrState.Visible = True
                ProgramMain.C3LChrgStatLab.Visible = True
            Else
                ProgramMain.C3DataChrState.Visible = False
                ProgramMain.C3LChrgStatLab.Visible = False
            End If

            ' Unit 3's WbJr reading is C3Data0Wb with C3L0, at index 0 ahead of readings 1 to 7.
            If My.Settings.CL3WbJrInst = True Then
                ProgramMain.C3Data0Wb.Visible = True
                ProgramMain.C3L0.Visible = True

                If My.Settings.C3AhRemCheck = True Then
                    ProgramMain.C3DataWbAhRemaing.Visible = True
                    ProgramMain.C3WbJrAmpHourRemaingLabel.Visible = True
                Else
                    ProgramMain.C3DataWbAhRemaing.Visible = False
                    ProgramMain.C3WbJrAmpHourRemaingLabel.Visible = False
                End If
            Else
                ProgramMain.C3Data0Wb.Visible = False
                ProgramMain.C3L0.Visible = False
                ProgramMain.C3DataWbAhRemaing.Visible = False
                ProgramMain.C3WbJrAmpHourRemaingLabel.Visible = False
            End If

            If My.Settings.CL3Show_V_In_Check = True Then
                ProgramMain.C3Data1.Visible = True
                ProgramMain.C3L1.Visible = True
            Else
                ProgramMain.C3Data1.Visible = False
                ProgramMain.C3L1.Visible = False
            End If

            If My.Settings.CL3Show_Watts_Check = True Then
                ProgramMain.C3Data2.Visible = True
                ProgramMain.C3L2.Visible = True
            Else
                ProgramMain.C3Data2.Visible = False
                ProgramMain.C3L2.Visible = False
            End If

            If My.Settings.Cl3Show_A_out_Check = True Then
                ProgramMain.C3Data3.Visible = True
                ProgramMain.C3L3.Visible = True
            Else
                ProgramMain.C3Data3.Visible = False
                ProgramMain.C3L3.Visible = False
            End If

            If My.Settings.CL3Show_KwhDay_Check = True Then
                ProgramMain.C3Data4.Visible = True
                ProgramMain.C3L4.Visible = True
            Else
                ProgramMain.C3Data4.Visible = False
                ProgramMain.C3L4.Visible = False
            End If

            If My.Settings.CL3AmpHours_Day_Check = True Then
                ProgramMain.C3Data5.Visible = True
                ProgramMain.C3L5.Visible = True
            Else
                ProgramMain.C3Data5.Visible = False
                ProgramMain.C3L5.Visible = False
            End If

            If My.Settings.CL3AUX_Check = True Then
                ProgramMain.CL3AUG_TableLayoutPanel.Visible = True
                ProgramMain.AUXC3Label.Visible = True
            Else
                ProgramMain.CL3AUG_TableLayoutPanel.Visible = False
                ProgramMain.AUXC3Label.Visible = False
            End If

            If My.Settings.CL3Float_Time_Check = True Then
                ProgramMain.C3Data6.Visible = True
                ProgramMain.C3L6.Visible = True
            Else
                ProgramMain.C3Data6.Visible = False
                ProgramMain.C3L6.Visible = False
            End If
            ' CL3_TempBat_Checked only shows or hides C3Data7 and C3L7. ClassicTempSelect, which
            ' Temp_RadioButton_Click sets, is a separate setting and this handler never reads it.
            If My.Settings.CL3_TempBat_Checked = True Then
                ProgramMain.C3Data7.Visible = True
                ProgramMain.C3L7.Visible = True
            Else
                ProgramMain.C3Data7.Visible = False
                ProgramMain.C3L7.Visible = False
            End If

            If ProgramMain.Classic3GroupBox.Width >= 150 Then
                ' Unit 3's title uses Classic3Name, Classic3IP and Classic3Port, the
                ' non-underscore settings that were also copied into the Classic3 fields near the
                ' top.
                ProgramMain.Classic3GroupBox.Text = My.Settings.Classic3Name & "   IP :  " & My.Settings.Classic3IP & ":" & My.Settings.Classic3Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                ProgramMain.Classic3GroupBox.Text = My.Settings.Classic3Name
            End If

        Else
            ' Only the group box is hidden; the inner readings keep their earlier state.
            ProgramMain.Classic3GroupBox.Visible = False
        End If
        'classic4
        If AddFourthClassic_CheckBox.Checked = True And ShowC4onMainCheckBox.Checked = True Then
            ' Same layout and rules as Classic 2, using the underscore-named settings for the
            ' title.
            ProgramMain.Classic4GroupBox.Visible = True

            ' Unit 4's display flags keep the CL4 prefix. Only its connection settings, such as
            ' Classic4_Ip, use the underscore names.
            If My.Settings.CL4Show_V_Bat_Check = True Then
                ProgramMain.C4LBatv.Visible = True
                ProgramMain.C4DatBatVolt.Visible = True
            Else
                ProgramMain.C4LBatv.Visible = False
                ProgramMain.C4DatBatVolt.Visible = False
            End If

            If My.Settings.CL4Charge_Status_Check = True Then
                ProgramMain.C4DataChrState.Visible = True
                ProgramMain.C4LChrgStatLab.Visible = True
            Else
                ProgramMain.C4DataChrState.Visible = False
                ProgramMain.C4LChrgStatLab.Visible = False
            End If

            If My.Settings.CL4WbJrInst = True Then
                ProgramMain.C4Data0Wb.Visible = True
                ProgramMain.C4L0.Visible = True

                If My.Settings.C4AhRemCheck = True Then
                    ProgramMain.C4DataWbAhRemaing.Visible = True
                    ProgramMain.C4WbJrAmpHourRemaingLabel.Visible = True
                Else
                    ProgramMain.C4DataWbAhRemaing.Visible = False
                    ProgramMain.C4WbJrAmpHourRemaingLabel.Visible = False
                End If
            Else
                ProgramMain.C4Data0Wb.Visible = False
                ProgramMain.C4L0.Visible = False
                ProgramMain.C4DataWbAhRemaing.Visible = False
                ProgramMain.C4WbJrAmpHourRemaingLabel.Visible = False
            End If

            If My.Settings.CL4Show_V_In_Check = True Then
                ProgramMain.C4Data1.Visible = True
                ProgramMain.C4L1.Visible = True
            Else
                ProgramMain.C4Data1.Visible = False
                ProgramMain.C4L1.Visible = False
            End If

            If My.Settings.CL4Show_Watts_Check = True Then
                ProgramMain.C4Data2.Visible = True
                ProgramMain.C4L2.Visible = True
            Else
                ProgramMain.C4Data2.Visible = False
                ProgramMain.C4L2.Visible = False
            End If

            If My.Settings.Cl4Show_A_out_Check = True Then
                ProgramMain.C4Data3.Visible = True
                ProgramMain.C4L3.Visible = True
            Else
                ProgramMain.C4Data3.Visible = False
                ProgramMain.C4L3.Visible = False
            End If

            If My.Settings.CL4Show_KwhDay_Check = True Then
                ProgramMain.C4Data4.Visible = True
                ProgramMain.C4L4.Visible = True
            Else
                ProgramMain.C4Data4.Visible = False
                ProgramMain.C4L4.Visible = False
            End If

            If My.Settings.CL4AmpHours_Day_Check = True Then
                ProgramMain.C4Data5.Visible = True
                ProgramMain.C4L5.Visible = True
            Else
                ProgramMain.C4Data5.Visible = False
                ProgramMain.C4L5.Visible = False
            End If

            ' CL4AUG_TableLayoutPanel and AUXC4Label switch together on CL4AUX_Check, the same
            ' pattern as units 2 and 3.
            If My.Settings.CL4AUX_Check = True Then
                ProgramMain.CL4AUG_TableLayoutPanel.Visible = True
                ProgramMain.AUXC4Label.Visible = True
            Else
                ProgramMain.CL4AUG_TableLayoutPanel.Visible = False
                ProgramMain.AUXC4Label.Visible = False
            End If

            If My.Settings.CL4Float_Time_Check = True Then
                ProgramMain.C4Data6.Visible = True
                ProgramMain.C4L6.Visible = True
            Else
                ProgramMain.C4Data6.Visible = False
                ProgramMain.C4L6.Visible = False
            End If

            If My.Settings.CL4_TempBat_Checked = True Then
                ProgramMain.C4Data7.Visible = True
                ProgramMain.C4L7.Visible = True
            Else
                ProgramMain.C4Data7.Visible = False
                ProgramMain.C4L7.Visible = False
            End If

            ' The title reads Classic4_Name, Classic4_Ip and Classic4_Port straight from
            ' My.Settings. These are the same settings copied into the Classic4 fields near the
            ' top, so the title and the fields agree after OK.
            If ProgramMain.Classic4GroupBox.Width >= 150 Then
                ProgramMain.Classic4GroupBox.Text = My.Settings.Classic4_Name & "   IP :  " & My.Settings.Classic4_Ip & ":" & My.Settings.Classic4_Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                ProgramMain.Classic4GroupBox.Text = My.Settings.Classic4_Name
            End If

        Else
            ' Only the group box is hidden; the inner readings keep their earlier state.
            ProgramMain.Classic4GroupBox.Visible = False
        End If
        'C5
        If AddFifthClassic_CheckBox.Checked = True And ShowC5onMainCheckBox.Checked = True Then
            ' Same layout and rules as Classic 2, gated by the fifth unit's check boxes.
            ProgramMain.Classic5GroupBox.Visible = True

            If My.Settings.CL5Show_V_Bat_Check = True Then
                ProgramMain.C5LBatv.Visible = True
                ProgramMain.C5DatBatVolt.Visible = True
            Else
                ProgramMain.C5LBatv.Visible = False
                ProgramMain.C5DatBatVolt.Visible = False
            End If

            ' Unit 5's charge state pair starts blank after OK, because C5DataChrState fits the
            ' C#Dat* pattern that ResetReadings clears.
            If My.Settings.CL5Charge_Status_Check = True Then
                ProgramMain.C5DataChrState.Visible = True
                ProgramMain.C5LChrgStatLab.Visible = True
            Else
                ProgramMain.C5DataChrState.Visible = False
                ProgramMain.C5LChrgStatLab.Visible = False
            End If

            If My.Settings.CL5WbJrInst = True Then
                ProgramMain.C5Data0Wb.Visible = True
                ProgramMain.C5L0.Visible = True

                If My.Settings.C5AhRemCheck = True Then
                    ProgramMain.C5DataWbAhRemaing.Visible = True
                    ProgramMain.C5WbJrAmpHourRemaingLabel.Visible = True
                Else
                    ProgramMain.C5DataWbAhRemaing.Visible = False
                    ProgramMain.C5WbJrAmpHourRemaingLabel.Visible = False
                End If
            Else
                ' With CL5WbJrInst off, these four lines hide both pairs, so C5AhRemCheck can stay
                ' on in settings without anything showing.
                ProgramMain.C5Data0Wb.Visible = False
                ProgramMain.C5L0.Visible = False
                ProgramMain.C5DataWbAhRemaing.Visible = False
                ProgramMain.C5WbJrAmpHourRemaingLabel.Visible = False
            End If

            If My.Settings.CL5Show_V_In_Check = True Then
                ProgramMain.C5Data1.Visible = True
                ProgramMain.C5L1.Visible = True
            Else
                ProgramMain.C5Data1.Visible = False
                ProgramMain.C5L1.Visible = False
            End If

            If My.Settings.CL5Show_Watts_Check = True Then
                ProgramMain.C5Data2.Visible = True
                ProgramMain.C5L2.Visible = True
            Else
                ProgramMain.C5Data2.Visible = False
                ProgramMain.C5L2.Visible = False
            End If

            If My.Settings.Cl5Show_A_out_Check = True Then
                ProgramMain.C5Data3.Visible = True
                ProgramMain.C5L3.Visible = True
            Else
                ProgramMain.C5Data3.Visible = False
                ProgramMain.C5L3.Visible = False
            End If

            If My.Settings.CL5Show_KwhDay_Check = True Then
                ProgramMain.C5Data4.Visible = True
                ProgramMain.C5L4.Visible = True
            Else
                ProgramMain.C5Data4.Visible = False
                ProgramMain.C5L4.Visible = False
            End If

            If My.Settings.CL5AmpHours_Day_Check = True Then
                ProgramMain.C5Data5.Visible = True
                ProgramMain.C5L5.Visible = True
            Else
                ProgramMain.C5Data5.Visible = False
                ProgramMain.C5L5.Visible = False
            End If

            If My.Settings.CL5AUX_Check = True Then
                ProgramMain.CL5AUG_TableLayoutPanel.Visible = True
                ProgramMain.AUXC5Label.Visible = True
            Else
                ProgramMain.CL5AUG_TableLayoutPanel.Visible = False
                ProgramMain.AUXC5Label.Visible = False
            End If

            If My.Settings.CL5Float_Time_Check = True Then
                ProgramMain.C5Data6.Visible = True
                ProgramMain.C5L6.Visible = True
            Else
                ProgramMain.C5Data6.Visible = False
                ProgramMain.C5L6.Visible = False
            End If
            ' As for every unit, the battery temperature toggle shows only C5Data7 and C5L7.
            ' C5Data7 fits C#Dat*, so it is blank after OK until written.
            If My.Settings.CL5_TempBat_Checked = True Then
                ProgramMain.C5Data7.Visible = True
                ProgramMain.C5L7.Visible = True
            Else
                ProgramMain.C5Data7.Visible = False
                ProgramMain.C5L7.Visible = False
            End If

            ' The 150-pixel test reads the box width as it stands when OK runs. At 150 the full
            ' title with Classic5_Ip and Classic5_Port is used; at 149 it is just Classic5_Name.
            If ProgramMain.Classic5GroupBox.Width >= 150 Then
                ProgramMain.Classic5GroupBox.Text = My.Settings.Classic5_Name & "   IP :  " & My.Settings.Classic5_Ip & ":" & My.Settings.Classic5_Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                ProgramMain.Classic5GroupBox.Text = My.Settings.Classic5_Name
            End If

        Else
            ' Only the group box is hidden; the inner readings keep their earlier state.
            ProgramMain.Classic5GroupBox.Visible = False
        End If
        'C6
        If AddSixthClassic_CheckBox.Checked = True And ShowC6onMainCheckBox.Checked = True Then
            ' Same layout and rules as Classic 2, gated by the sixth unit's check boxes.
            ProgramMain.Classic6GroupBox.Visible = True

            ' MainSettings_Load makes the unit 6 Add box visible only when ShowHide_6_7 is set.
            ' This block, however, is gated by the box's Checked value, so a ticked box that is
            ' hidden still lets it run when Show is ticked too.
            If My.Settings.CL6Show_V_Bat_Check = True Then
                ProgramMain.C6LBatv.Visible = True
                ProgramMain.C6DatBatVolt.Visible = True
            Else
                ProgramMain.C6LBatv.Visible = False
                ProgramMain.C6DatBatVolt.Visible = False
            End If

            If My.Settings.CL6Charge_Status_Check = True Then
                ProgramMain.C6DataChrState.Visible = True
                ProgramMain.C6LChrgStatLab.Visible = True
            Else
                ProgramMain.C6DataChrState.Visible = False
                ProgramMain.C6LChrgStatLab.Visible = False
            End If

            If My.Settings.CL6WbJrInst = True Then
                ProgramMain.C6Data0Wb.Visible = True
                ProgramMain.C6L0.Visible = True

                If My.Settings.C6AhRemCheck = True Then
                    ProgramMain.C6DataWbAhRemaing.Visible = True
                    ProgramMain.C6WbJrAmpHourRemaingLabel.Visible = True
                Else
                    ProgramMain.C6DataWbAhRemaing.Visible = False
                    ProgramMain.C6WbJrAmpHourRemaingLabel.Visible = False
                End If
            Else
                ProgramMain.C6Data0Wb.Visible = False
                ProgramMain.C6L0.Visible = False
                ProgramMain.C6DataWbAhRemaing.Visible = False
                ProgramMain.C6WbJrAmpHourRemaingLabel.Visible = False
            End If

            If My.Settings.CL6Show_V_In_Check = True Then
                ProgramMain.C6Data1.Visible = True
                ProgramMain.C6L1.Visible = True
            Else
                ProgramMain.C6Data1.Visible = False
                ProgramMain.C6L1.Visible = False
            End If

            If My.Settings.CL6Show_Watts_Check = True Then
                ProgramMain.C6Data2.Visible = True
                ProgramMain.C6L2.Visible = True
            Else
                ProgramMain.C6Data2.Visible = False
                ProgramMain.C6L2.Visible = False
            End If

            If My.Settings.Cl6Show_A_out_Check = True Then
                ProgramMain.C6Data3.Visible = True
                ProgramMain.C6L3.Visible = True
            Else
                ProgramMain.C6Data3.Visible = False
                ProgramMain.C6L3.Visible = False
            End If

            If My.Settings.CL6Show_KwhDay_Check = True Then
                ProgramMain.C6Data4.Visible = True
                ProgramMain.C6L4.Visible = True
            Else
                ProgramMain.C6Data4.Visible = False
                ProgramMain.C6L4.Visible = False
            End If

            If My.Settings.CL6AmpHours_Day_Check = True Then
                ProgramMain.C6Data5.Visible = True
                ProgramMain.C6L5.Visible = True
            Else
                ProgramMain.C6Data5.Visible = False
                ProgramMain.C6L5.Visible = False
            End If

            ' CL6AUG_TableLayoutPanel shows or hides unit 6's AUX controls as one group, together
            ' with AUXC6Label.
            If My.Settings.CL6AUX_Check = True Then
                ProgramMain.CL6AUG_TableLayoutPanel.Visible = True
                ProgramMain.AUXC6Label.Visible = True
            Else
                ProgramMain.CL6AUG_TableLayoutPanel.Visible = False
                ProgramMain.AUXC6Label.Visible = False
            End If

            If My.Settings.CL6Float_Time_Check = True Then
                ProgramMain.C6Data6.Visible = True
                ProgramMain.C6L6.Visible = True
            Else
                ProgramMain.C6Data6.Visible = False
                ProgramMain.C6L6.Visible = False
            End If
            If My.Settings.CL6_TempBat_Checked = True Then
                ProgramMain.C6Data7.Visible = True
                ProgramMain.C6L7.Visible = True
            Else
                ProgramMain.C6Data7.Visible = False
                ProgramMain.C6L7.Visible = False
            End If

            ' Unit 6's title reads Classic6_Name, Classic6_Ip and Classic6_Port from My.Settings.
            If ProgramMain.Classic6GroupBox.Width >= 150 Then
                ProgramMain.Classic6GroupBox.Text = My.Settings.Classic6_Name & "   IP :  " & My.Settings.Classic6_Ip & ":" & My.Settings.Classic6_Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                ProgramMain.Classic6GroupBox.Text = My.Settings.Classic6_Name
            End If

        Else
            ' Only the group box is hidden; the inner readings keep their earlier state.
            ProgramMain.Classic6GroupBox.Visible = False
        End If

        'C7
        If AddSeventhClassic_CheckBox.Checked = True And ShowC7onMainCheckBox.Checked = True Then
            ' Same layout and rules as Classic 2, gated by the seventh unit's check boxes.
            ProgramMain.Classic7GroupBox.Visible = True

            ' Unit 7 is the last Classic block, and its controls carry the digit 7 throughout,
            ' from C7LBatv to CL7AUG_TableLayoutPanel.
            If My.Settings.CL7Show_V_Bat_Check = True Then
                ProgramMain.C7LBatv.Visible = True
                ProgramMain.C7DatBatVolt.Visible = True
            Else
                ProgramMain.C7LBatv.Visible = False
                ProgramMain.C7DatBatVolt.Visible = False
            End If

            If My.Settings.CL7Charge_Status_Check = True Then
                ProgramMain.C7DataChrState.Visible = True
                ProgramMain.C7LChrgStatLab.Visible = True
            Else
                ProgramMain.C7DataChrState.Visible = False
                ProgramMain.C7LChrgStatLab.Visible = False
            End If

            If My.Settings.CL7WbJrInst = True Then
                ProgramMain.C7Data0Wb.Visible = True
                ProgramMain.C7L0.Visible = True

                If My.Settings.C7AhRemCheck = True Then
                    ProgramMain.C7DataWbAhRemaing.Visible = True
                    ProgramMain.C7WbJrAmpHourRemaingLabel.Visible = True
                Else
                    ProgramMain.C7DataWbAhRemaing.Visible = False
                    ProgramMain.C7WbJrAmpHourRemaingLabel.Visible = False
                End If
            Else
                ProgramMain.C7Data0Wb.Visible = False
                ProgramMain.C7L0.Visible = False
                ProgramMain.C7DataWbAhRemaing.Visible = False
                ProgramMain.C7WbJrAmpHourRemaingLabel.Visible = False
            End If

            If My.Settings.CL7Show_V_In_Check = True Then
                ProgramMain.C7Data1.Visible = True
                ProgramMain.C7L1.Visible = True
            Else
                ProgramMain.C7Data1.Visible = False
                ProgramMain.C7L1.Visible = False
            End If

            If My.Settings.CL7Show_Watts_Check = True Then
                ProgramMain.C7Data2.Visible = True
                ProgramMain.C7L2.Visible = True
            Else
                ProgramMain.C7Data2.Visible = False
                ProgramMain.C7L2.Visible = False
            End If

            If My.Settings.Cl7Show_A_out_Check = True Then
                ProgramMain.C7Data3.Visible = True
                ProgramMain.C7L3.Visible = True
            Else
                ProgramMain.C7Data3.Visible = False
                ProgramMain.C7L3.Visible = False
            End If

            If My.Settings.CL7Show_KwhDay_Check = True Then
                ProgramMain.C7Data4.Visible = True
                ProgramMain.C7L4.Visible = True
            Else
                ProgramMain.C7Data4.Visible = False
                ProgramMain.C7L4.Visible = False
            End If

            If My.Settings.CL7AmpHours_Day_Check = True Then
                ProgramMain.C7Data5.Visible = True
                ProgramMain.C7L5.Visible = True
            Else
                ProgramMain.C7Data5.Visible = False
                ProgramMain.C7L5.Visible = False
            End If

            ' The AUX table CL7AUG_TableLayoutPanel follows CL7AUX_Check. The LED boxes inside it
            ' had their images reset by ResetReadings whether or not the table shows.
            If My.Settings.CL7AUX_Check = True Then
                ProgramMain.CL7AUG_TableLayoutPanel.Visible = True
                ProgramMain.AUXC7Label.Visible = True
            Else
                ProgramMain.CL7AUG_TableLayoutPanel.Visible = False
                ProgramMain.AUXC7Label.Visible = False
            End If

            If My.Settings.CL7Float_Time_Check = True Then
                ProgramMain.C7Data6.Visible = True
                ProgramMain.C7L6.Visible = True
            Else
                ProgramMain.C7Data6.Visible = False
                ProgramMain.C7L6.Visible = False
            End If
            ' CL7_TempBat_Checked is the last reading toggle in the handler. After it, only unit
            ' 7's title remains before the dialog closes.
            If My.Settings.CL7_TempBat_Checked = True Then
                ProgramMain.C7Data7.Visible = True
                ProgramMain.C7L7.Visible = True
            Else
                ProgramMain.C7Data7.Visible = False
                ProgramMain.C7L7.Visible = False
            End If

            ' With OK pressed at 14:05 under an en-US culture, every title that passes its width
            ' test ends in , 2:05 PM, unless the clock passes a minute between titles.
            If ProgramMain.Classic7GroupBox.Width >= 150 Then
                ProgramMain.Classic7GroupBox.Text = My.Settings.Classic7_Name & "   IP :  " & My.Settings.Classic7_Ip & ":" & My.Settings.Classic7_Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                ' A narrow unit 7 box shows only Classic7_Name. A box hidden in the Else branch
                ' gets no title change at all, because this title code runs only when the box is
                ' shown.
                ProgramMain.Classic7GroupBox.Text = My.Settings.Classic7_Name
            End If

        Else
            ' Only the group box is hidden; the inner readings keep their earlier state.
            ProgramMain.Classic7GroupBox.Visible = False
        End If

        ' Closes only after every update has been applied. DialogResult is already OK, so a caller
        ' using ShowDialog receives OK.
        Me.Close()

    End Sub


End Class
