' Sets up the main monitoring form when it first loads, working only from values stored in
' My.Settings. It restores the window size and position, copies each device's address, port, name
' and connection timeout into form-level fields, converts minute-based settings into millisecond
' values, and starts the periodic update timer. It then decides what is visible: the Classic 1
' fields directly, the AXS and Conext boxes only when those devices are added, and Classics 2 to 7
' only when each is both added and set to show on the main form. Each data control is switched
' together with its label, and both branches of every check set Visible, so the result depends on
' the settings and not on the designer's starting state.
Imports System.Net.Sockets
Imports System.IO
Imports System.IO.File
Imports System.IO.Ports
Imports System.Math
Imports System.Net.NetworkInformation


Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once from the form's Load event, before the form is first shown. It only reads settings
    ''' and writes form fields and control properties, so calling the same steps again later would
    ''' re-apply the current settings to the layout. Captions that include a time show the time of
    ''' this call, not a live clock.
    ''' </summary>
    Private Sub main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Restores the saved window geometry first, so the group-box width tests further down run
        ' after the form has taken its saved size rather than its designer size.
        Size = My.Settings.MyMainFormSize
        Location = My.Settings.MyMainFormLocation

        ' Classic 1 connection details go into form-level fields, so other methods of the form can
        ' use them without reading My.Settings again. Unlike Classics 2 to 7, Classic 1 has no
        ' added or show-on-main check in this method, so these values and its field toggles apply
        ' unconditionally.
        Classic1_Ip = My.Settings.Classic1IP
        Classic1_Port = My.Settings.Classic1Port
        Classic1_Name = My.Settings.Classic1Name
        ' The serial value is read only for Classic 1; no other device's serial is loaded here.
        Classic1_Serial = My.Settings.Classic1Ser
        C1Con_TimeOut = My.Settings.C1ConTimeOut
        C1UpDate_Time = My.Settings.C1UpDateTime    '  minutes
        ' Converts the stored minutes into the millisecond unit the timer uses: a setting of 2
        ' gives 2 × 60,000 = 120,000 ms, and a setting of 5 gives 300,000 ms.
        UpdateTime = C1UpDate_Time * (1000 * 60)      ' milliseconds
        ' The interval is set before Start so the timer begins with the configured period. It is
        ' started here whatever devices are enabled below, so the update cycle runs even if only
        ' Classic 1 is configured.
        UpdateTimer1.Interval = UpdateTime
        UpdateTimer1.Start()
        ' The auxiliary temperature panel depends only on this global flag, not on any per-Classic
        ' setting.
        If My.Settings.Show_AUX_TempCheck Then
            ClassicTempTableLayoutPanel.Visible = True

        Else
            ClassicTempTableLayoutPanel.Visible = False
        End If
        ' The long caption with name, IP, port and load time is used only when the box is at least
        ' 150 pixels wide; a box 140 pixels wide shows just the name, which keeps the caption from
        ' being cut off in a narrow box.
        If Classic1GroupBox.Width >= 150 Then
            Classic1GroupBox.Text = My.Settings.Classic1Name & "   IP :  " & My.Settings.Classic1IP & ":" & My.Settings.Classic1Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Classic1GroupBox.Text = My.Settings.Classic1Name
        End If

        ' Classic 1  show/hide functions start here
        If My.Settings.CL1WbJrInst Then             ' show Wbjr if installed
            ' The WhizBang Jr amp and net fields appear whenever the installed flag is set,
            ' independent of the amp-hours-remaining setting.
            C1DataWbAmp.Visible = True
            C1DataWbNet.Visible = True
            ' The amp-hours-remaining pair needs both flags: installed true and remaining false
            ' shows amp and net but hides the remaining value and its label.
            If My.Settings.C1AhRemCheck Then
                C1DataWbAhRemaing.Visible = True
                C1WbJrAmpHourRemaingLabel.Visible = True
            Else
                C1DataWbAhRemaing.Visible = False
                C1WbJrAmpHourRemaingLabel.Visible = False
            End If
        Else
            ' With no WhizBang Jr installed, all four controls are hidden, including the
            ' amp-hours-remaining pair, even if C1AhRemCheck is still set.
            C1DataWbAmp.Visible = False
            C1DataWbNet.Visible = False
            C1DataWbAhRemaing.Visible = False
            C1WbJrAmpHourRemaingLabel.Visible = False
        End If

        ' From here on, each setting controls a data field and its caption label together, so a
        ' value never shows without its label or the reverse.
        If My.Settings.CL1Show_V_In_Check Then          ' show input volts
            C1Data1.Visible = True
            C1L1.Visible = True

        Else
            C1Data1.Visible = False
            C1L1.Visible = False
        End If

        ' Watts pair for Classic 1; the same on/off pattern as input volts.
        If My.Settings.CL1Show_Watts_Check Then             ' show watts
            C1Data2.Visible = True
            C1L2.Visible = True

        Else
            C1Data2.Visible = False
            C1L2.Visible = False
        End If

        ' Amps-out pair for Classic 1.
        If My.Settings.Cl1Show_A_out_Check Then      'Show A out
            C1Data3.Visible = True
            C1L3.Visible = True

        Else
            C1Data3.Visible = False
            C1L3.Visible = False
        End If

        ' Daily kWh pair for Classic 1.
        If My.Settings.CL1Show_KwhDay_Check Then        'Show Kwh Day
            C1Data4.Visible = True
            C1L4.Visible = True

        Else
            C1Data4.Visible = False
            C1L4.Visible = False
        End If
        ' Daily amp-hours pair for Classic 1.
        If My.Settings.CL1AmpHours_Day_Check Then        'Show AmpHours Day
            C1Data5.Visible = True
            C1L5.Visible = True

        Else
            C1Data5.Visible = False
            C1L5.Visible = False
        End If

        ' For Classic 1, only the charge-state label itself is toggled; Classics 2 to 7 toggle a
        ' separate data control and caption label for the same setting.
        If My.Settings.CL1Charge_Status_Check Then        'Show Charge Status
            ChargeStateLabel.Visible = True         ' show charge status
        Else
            ChargeStateLabel.Visible = False
        End If

        ' The relay-output table and its AUX caption are shown or hidden as one unit.
        If My.Settings.CL1AUX_Check Then                ' show relay outputs
            CL1AUG_TableLayoutPa.Visible = True
            AUXLabel1.Visible = True
        Else
            CL1AUG_TableLayoutPa.Visible = False
            AUXLabel1.Visible = False
        End If

        ' Float-time pair for Classic 1. There is no battery-volt or battery-temperature toggle
        ' for Classic 1 in this method, unlike Classics 2 to 7.
        If My.Settings.CL1Float_Time_Check Then        ' float time
            C1Data6.Visible = True
            C1L6.Visible = True
        Else
            C1Data6.Visible = False
            C1L6.Visible = False
        End If

        ' total watts if higher than 1 Klassic add a total watts function
        If My.Settings.Show_TotalClassic_1_WattsCheck = True Or My.Settings.Show_TotalClassic_2_WattsCheck = True Or My.Settings.Show_TotalClassic_3_WattsCheck = True Or My.Settings.Show_TotalClassic_4_WattsCheck = True Then
            ' The total-watts display appears if any one of the four flags is set. Only the
            ' Classic 1 to 4 flags are checked, and no added check is consulted, so for example
            ' only Show_TotalClassic_3_WattsCheck set shows the total even when the third Classic
            ' is not added. Or evaluates all four operands, which makes no difference for plain
            ' Boolean settings.
            TotalClassic_WattsData.Visible = True
            TotWattsBox.Visible = True
        Else
            TotalClassic_WattsData.Visible = False
            TotWattsBox.Visible = False
        End If
        ' load Axs
        AXS_Ip = My.Settings.OutbackAXSIP
        ' The AXS address and port are loaded whether or not an AXS is added; the check on the FX
        ' or GS flag below only affects what is shown.
        AXS_Port = My.Settings.OutbackAXSPort
        ' Each of these three values uses the same minutes-to-milliseconds conversion: an
        ' AutoChargeTime of 15 gives 15 × 60,000 = 900,000 ms. They are only stored here; no timer
        ' interval is set from them in this method. A setting of 0 gives 0 ms.
        AutoCharge_Time = My.Settings.AutoChargeTime * (1000 * 60)                  ' change to millseconds / milll secs x 60 for min.  load from settings
        ' With AutoAcUseYesDelay set to 3, this holds 180,000 ms.
        UseAC_UpdateTime = My.Settings.AutoAcUseYesDelay * (1000 * 60)                ' change to millseconds / milll secs x 60 for min.  used to switch back to AC charging
        ' Derived the same way as the value above but from the separate "no" delay setting, so the
        ' two delays can differ; for example 10 gives 600,000 ms.
        NotUseAC_UpdateTime = My.Settings.AutoAcUseNoDelay * (1000 * 60)               ' change to millseconds / milll secs x 60 for min.  used to switch back to AC charging
        ' The AXS box is set up if either the FX or the GS flag is set; with neither flag, every
        ' AXS field setting below is skipped and the box is hidden.
        If My.Settings.AddOutbackAXSFXCheck = True Or My.Settings.AddOutbackAXSGSCheck = True Then
            ' Same 150-pixel caption rule as Classic 1, but the caption uses the AXS name setting
            ' together with the address and port fields loaded just above.
            If OutbackGroupBox1.Width >= 150 Then
                OutbackGroupBox1.Text = My.Settings.OutbackAXSName & "   IP :  " & AXS_Ip & ":" & AXS_Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                OutbackGroupBox1.Text = My.Settings.OutbackAXSName
            End If
            ' Each ObChecked flag controls one AXS data field and its label. The flags are checked
            ' one at a time, so any mix of shown and hidden fields is possible.
            If My.Settings.ObChecked8Show Then    ' set axs to show 
                ObDataState.Visible = True  ' show state
                ObStateLabel.Visible = True
            Else
                ObDataState.Visible = False
                ObStateLabel.Visible = False
            End If
            ' AC input volts pair for the AXS.
            If My.Settings.ObChecked0Show Then    ' set axs to show 
                ObDataVACIN.Visible = True  ' show input
                ObVACINLabel.Visible = True  ' visible

            Else
                ObDataVACIN.Visible = False
                ObVACINLabel.Visible = False

            End If
            If My.Settings.ObChecked1Show Then    ' set axs to show 
                ObData1.Visible = True
                ObLabel1.Visible = True
            Else
                ObData1.Visible = False
                ObLabel1.Visible = False
            End If
            If My.Settings.ObChecked2Show Then    ' set axs to show 
                ObData2.Visible = True
                ObLabel2.Visible = True
            Else
                ObData2.Visible = False
                ObLabel2.Visible = False
            End If
            ' The battery-volt pair has its own flag, separate from the numbered ObChecked flags.
            If My.Settings.ObCheckedBatVShow Then    ' set axs to show 
                ObBatVData.Visible = True
                ObBatVLabel.Visible = True
            Else
                ObBatVData.Visible = False
                ObBatVLabel.Visible = False
            End If

            If My.Settings.ObChecked3Show Then    ' set axs to show 
                ObData3.Visible = True
                ObLabel3.Visible = True
            Else
                ObData3.Visible = False
                ObLabel3.Visible = False
            End If
            If My.Settings.ObChecked4Show Then    ' set axs to show
                ObData4.Visible = True
                ObLabel4.Visible = True
            Else
                ObData4.Visible = False
                ObLabel4.Visible = False
            End If
            If My.Settings.ObChecked5Show Then    ' set axs to show 
                ObData5.Visible = True
                ObLabel5.Visible = True
            Else
                ObData5.Visible = False
                ObLabel5.Visible = False
            End If
            If My.Settings.ObChecked6Show Then    ' set axs to show 
                ObData6.Visible = True
                ObLabel6.Visible = True
            Else
                ObData6.Visible = False
                ObLabel6.Visible = False
            End If
            If My.Settings.ObChecked7Show Then    ' set axs to show 
                ObData7.Visible = True
                ObLabel7.Visible = True
            Else
                ObData7.Visible = False
                ObLabel7.Visible = False
            End If

            ' The AXS temperature panel has a separate flag, but that flag only takes effect when
            ' the AXS box itself is enabled.
            If My.Settings.ObCheckAxsTempShow Then    ' set axs to show 
                AsxTempTableLayoutPanel.Visible = True
            Else
                AsxTempTableLayoutPanel.Visible = False
            End If
            ' The group box is made visible after all of its fields are set, so it appears already
            ' in its configured layout.
            OutbackGroupBox1.Visible = True
        Else
            ' When no AXS is added, the temperature panel is hidden as well as the group box, so
            ' ObCheckAxsTempShow has no effect without an AXS.
            OutbackGroupBox1.Visible = False
            AsxTempTableLayoutPanel.Visible = False
        End If
        ' Add  conext setup

        If My.Settings.AddConextCheckbox Then        ' Check to see if conext is added
            ' The Conext caption switches to the long form at 160 pixels instead of the 150 used
            ' for the other boxes, so a Conext box 155 pixels wide shows only its name.
            If ConextGroupBox1.Width >= 160 Then
                ConextGroupBox1.Text = My.Settings.ConextXw1Name & "   IP :  " & My.Settings.ConextIP & ":" & My.Settings.ConextPort & "  , " & TimeOfDay.ToShortTimeString
            Else
                ConextGroupBox1.Text = My.Settings.ConextXw1Name
            End If
            ' Unlike the other devices, each shown Conext label has its caption text set in code.
            ' A hidden label keeps whatever text it had before, which does not matter while it
            ' stays hidden.
            If My.Settings.XWShow_W_LoadCheck Then
                ConextDat0.Visible = True
                ConextDat0Label.Visible = True
                ConextDat0Label.Text = "W Load"
            Else
                ConextDat0.Visible = False
                ConextDat0Label.Visible = False
            End If
            ' Apparent-power load pair for the Conext.
            If My.Settings.XWVA_LoadCheck Then
                ConextDat1.Visible = True
                ConextDat1Label.Visible = True
                ConextDat1Label.Text = "VA Load"
            Else
                ConextDat1.Visible = False
                ConextDat1Label.Visible = False
            End If
            ' Grid input watts pair for the Conext.
            If My.Settings.XWShow_W_InOutCheck Then
                ConextDat2.Visible = True
                ConextDat2Label.Visible = True
                ConextDat2Label.Text = "W Grid In"
            Else
                ConextDat2.Visible = False
                ConextDat2Label.Visible = False
            End If

            ' Grid input VA pair for the Conext.
            If My.Settings.XWVA_InCheck Then
                ConextDat3.Visible = True
                ConextDat3Label.Visible = True
                ConextDat3Label.Text = "VA Grid In"
            Else
                ConextDat3.Visible = False
                ConextDat3Label.Visible = False
            End If
            ' Grid output VA pair for the Conext.
            If My.Settings.XWVA_OutCheck Then
                ConextDat4.Visible = True
                ConextDat4Label.Visible = True
                ConextDat4Label.Text = "VA Grid Out"
            Else
                ConextDat4.Visible = False
                ConextDat4Label.Visible = False
            End If
            ' Grid output kWh pair for the Conext.
            If My.Settings.XWKwh_GridOut_Check Then
                ConextDat5.Visible = True
                ConextDat5Label.Visible = True
                ConextDat5Label.Text = "Kwh Grid Out"
            Else
                ConextDat5.Visible = False
                ConextDat5Label.Visible = False
            End If
            ' Grid input kWh pair; the caption text set here ends with a trailing space.
            If My.Settings.XWKwh_GridIn_Check Then
                ConextDat6.Visible = True
                ConextDat6Label.Visible = True
                ConextDat6Label.Text = "Kwh Grid In "
            Else
                ConextDat6.Visible = False
                ConextDat6Label.Visible = False
            End If
            ' Load kWh pair; its caption text also ends with a trailing space.
            If My.Settings.XWKwh_LoadOut_Check Then
                ConextDat7.Visible = True
                ConextDat7Label.Visible = True
                ConextDat7Label.Text = "Kwh Load "
            Else
                ConextDat7.Visible = False
                ConextDat7Label.Visible = False
            End If
            ' Grid voltage pair for the Conext.
            If My.Settings.XWGridVCheck Then
                ConextDat8.Visible = True
                ConextDat8Label.Visible = True
                ConextDat8Label.Text = "Grid V"
            Else
                ConextDat8.Visible = False
                ConextDat8Label.Visible = False
            End If
            ' Battery-temperature pair; its label caption is set to the literal text given on the
            ' next lines whenever it is shown.
            If My.Settings.XWShow_BatTempCheck Then
                ConextDat9.Visible = True
                ConextDat9Label.Visible = True
                ConextDat9Label.Text = "????"
            Else
                ConextDat9.Visible = False
                ConextDat9Label.Visible = False
            End If
            ' The generator indicator is a LED-style box plus its label, switched together like
            ' the other pairs.
            If My.Settings.XW_GENCheck Then
                ConextDat10_Gen_LedBox.Visible = True
                ConextDat10GenLabel.Visible = True
            Else
                ConextDat10_Gen_LedBox.Visible = False
                ConextDat10GenLabel.Visible = False
            End If
            ' The warnings and faults layout panel and its heading are toggled as one unit.
            If My.Settings.XWWarningsFaultsCheck Then
                ConextWarn_Err_LayoutPanel.Visible = True
                ConextWarn_Faults_Label.Visible = True
            Else
                ConextWarn_Err_LayoutPanel.Visible = False
                ConextWarn_Faults_Label.Visible = False
            End If

            ' Shown only after all Conext fields have their visibility and captions set.
            ConextGroupBox1.Visible = True

        Else
            ' With no Conext added, the whole box is hidden; none of its field settings are
            ' applied in that case.
            ConextGroupBox1.Visible = False
        End If

        ' load classic information settings from configuration file for all 7 classics

        Classic2_Ip = My.Settings.Classic2IP
        ' Classic 2 connection details are loaded whether or not the second Classic is added or
        ' shown, so other code can still read them.
        Classic2_Port = My.Settings.Classic2Port
        Classic2_Name = My.Settings.Classic2Name
        C2Con_TimeOut = My.Settings.C2ConTimeOut


        ' if classic 2 is added or checked enabled.

        If My.Settings.AddSecondClassic_Check = True And My.Settings.ShowC2onMainCheck = True Then
            ' Both flags must be set for the box to appear: a Classic that is added but not set to
            ' show on the main form is hidden here. The condition parses as Add And (Show = True),
            ' because comparison binds tighter than And.
            If Classic2GroupBox.Width >= 150 Then
                Classic2GroupBox.Text = My.Settings.Classic2Name & "   IP :  " & My.Settings.Classic2IP & ":" & My.Settings.Classic2Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                Classic2GroupBox.Text = My.Settings.Classic2Name
            End If

            ' Battery-volt pair; Classics 2 to 7 have this toggle, Classic 1 does not in this
            ' method.
            If My.Settings.CL2Show_V_Bat_Check Then
                C2DatBatVolt.Visible = True
                C2LBatv.Visible = True  ' visible
            Else
                C2DatBatVolt.Visible = False  ' don't show batv input    
                C2LBatv.Visible = False
            End If
            ' For Classics 2 to 7 the WhizBang Jr uses a single data control and label, rather
            ' than the separate amp and net fields used for Classic 1.
            If My.Settings.CL2WbJrInst Then             ' show Wbjr if installed
                C2Data0Wb.Visible = True
                C2L0.Visible = True
                ' As for Classic 1, the amp-hours-remaining pair needs both the installed flag and
                ' this flag; if either is off it stays hidden.
                If My.Settings.C2AhRemCheck Then
                    C2DataWbAhRemaing.Visible = True
                    C2WbJrAmpHourRemaingLabel.Visible = True
                Else
                    C2DataWbAhRemaing.Visible = False
                    C2WbJrAmpHourRemaingLabel.Visible = False
                End If
            Else
                ' Not installed hides the WhizBang Jr pair and the remaining pair together,
                ' whatever C2AhRemCheck holds.
                C2Data0Wb.Visible = False
                C2L0.Visible = False
                C2DataWbAhRemaing.Visible = False
                C2WbJrAmpHourRemaingLabel.Visible = False
            End If
            If My.Settings.CL2Show_V_In_Check Then  ' set to show 
                C2Data1.Visible = True  ' show Vin
                C2L1.Visible = True  ' visible
            Else
                C2Data1.Visible = False  ' don't show Vin
                C2L1.Visible = False
            End If
            If My.Settings.CL2Show_Watts_Check Then    ' set to show Watts
                C2Data2.Visible = True
                C2L2.Visible = True
            Else
                C2Data2.Visible = False  ' don't show Watts
                C2L2.Visible = False
            End If
            If My.Settings.Cl2Show_A_out_Check Then      'Show A out
                C2Data3.Visible = True
                C2L3.Visible = True
            Else
                C2Data3.Visible = False
                C2L3.Visible = False
            End If
            If My.Settings.CL2Show_KwhDay_Check Then        'Show Kwh Day
                C2Data4.Visible = True
                C2L4.Visible = True
            Else
                C2Data4.Visible = False
                C2L4.Visible = False
            End If
            If My.Settings.CL2AmpHours_Day_Check Then        'Show AmpHours Day
                C2Data5.Visible = True
                C2L5.Visible = True
            Else
                C2Data5.Visible = False
                C2L5.Visible = False
            End If
            ' Here the charge state has both a data control and its own caption label, unlike
            ' Classic 1.
            If My.Settings.CL2Charge_Status_Check Then        'Show Charge State
                C2DataChrState.Visible = True
                C2LChrgStatLab.Visible = True
            Else
                C2DataChrState.Visible = False
                C2LChrgStatLab.Visible = False
            End If

            ' Relay-output table and its AUX caption for Classic 2.
            If My.Settings.CL2AUX_Check Then                ' show relay outputs
                CL2AUG_TableLayoutPanel.Visible = True
                AUXC2Label.Visible = True
            Else
                CL2AUG_TableLayoutPanel.Visible = False
                AUXC2Label.Visible = False
            End If
            If My.Settings.CL2Float_Time_Check Then        ' Show Float time
                C2Data6.Visible = True
                C2L6.Visible = True
            Else
                C2Data6.Visible = False
                C2L6.Visible = False
            End If
            ' Battery-temperature pair; the setting name uses the _TempBat_Checked form rather
            ' than the _Check suffix used by the other flags.
            If My.Settings.CL2_TempBat_Checked Then        ' Show Temp Bat
                C2Data7.Visible = True
                C2L7.Visible = True
            Else
                C2Data7.Visible = False
                C2L7.Visible = False
            End If
            ' The box is made visible only after all of its fields are configured.
            Classic2GroupBox.Visible = True
        Else
            ' When the gate fails, only the box is hidden; the field settings inside it are left
            ' as they were.
            Classic2GroupBox.Visible = False
        End If
        ' Classic 3 follows exactly the Classic 2 pattern, with its own fields, timeout and gate.
        Classic3_Ip = My.Settings.Classic3IP
        Classic3_Port = My.Settings.Classic3Port
        Classic3_Name = My.Settings.Classic3Name
        C3Con_TimeOut = My.Settings.C3ConTimeOut


        ' Needs both the added and show-on-main flags, as for Classic 2.
        If My.Settings.AddThirdClassic_Check = True And My.Settings.ShowC3onMainCheck = True Then
            ' Same 150-pixel rule for the long caption.
            If Classic3GroupBox.Width >= 150 Then
                Classic3GroupBox.Text = My.Settings.Classic3Name & "   IP :  " & My.Settings.Classic3IP & ":" & My.Settings.Classic3Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                Classic3GroupBox.Text = My.Settings.Classic3Name
            End If
            If My.Settings.CL3Show_V_Bat_Check Then
                C3DatBatVolt.Visible = True
                C3LBatv.Visible = True  ' visible
            Else
                C3DatBatVolt.Visible = False  ' don't show batv input
                C3LBatv.Visible = False
            End If
            ' WhizBang Jr and amp-hours-remaining rules for Classic 3 match Classic 2.
            If My.Settings.CL3WbJrInst Then             ' show Wbjr if installed
                C3Data0Wb.Visible = True
                C3L0.Visible = True
                If My.Settings.C3AhRemCheck Then
                    C3DataWbAhRemaing.Visible = True
                    C3WbJrAmpHourRemaingLabel.Visible = True
                Else
                    C3DataWbAhRemaing.Visible = False
                    C3WbJrAmpHourRemaingLabel.Visible = False
                End If
            Else
                C3Data0Wb.Visible = False
                C3L0.Visible = False
                C3DataWbAhRemaing.Visible = False
                C3WbJrAmpHourRemaingLabel.Visible = False
            End If
            If My.Settings.CL3Show_V_In_Check Then  ' set to show 
                C3Data1.Visible = True  ' show Vin
                C3L1.Visible = True  ' visible
            Else
                C3Data1.Visible = False  ' don't show Vin
                C3L1.Visible = False
            End If
            If My.Settings.CL3Show_Watts_Check Then    ' set to show Watts
                C3Data2.Visible = True
                C3L2.Visible = True
            Else
                C3Data2.Visible = False  ' don't show Watts
                C3L2.Visible = False
            End If
            If My.Settings.Cl3Show_A_out_Check Then      'Show A out
                C3Data3.Visible = True
                C3L3.Visible = True
            Else
                C3Data3.Visible = False
                C3L3.Visible = False
            End If
            If My.Settings.CL3Show_KwhDay_Check Then        'Show Kwh Day
                C3Data4.Visible = True
                C3L4.Visible = True
            Else
                C3Data4.Visible = False
                C3L4.Visible = False
            End If
            If My.Settings.CL3AmpHours_Day_Check Then        'Show AmpHours Day
                C3Data5.Visible = True
                C3L5.Visible = True
            Else
                C3Data5.Visible = False
                C3L5.Visible = False
            End If
            If My.Settings.CL3Charge_Status_Check Then        'Show Charge State
                C3DataChrState.Visible = True
                C3LChrgStatLab.Visible = True
            Else
                C3DataChrState.Visible = False
                C3LChrgStatLab.Visible = False
            End If
            ' Relay-output table and its AUX caption for Classic 3.
            If My.Settings.CL3AUX_Check Then                ' show relay outputs
                CL3AUG_TableLayoutPanel.Visible = True
                AUXC3Label.Visible = True
            Else
                CL3AUG_TableLayoutPanel.Visible = False
                AUXC3Label.Visible = False
            End If
            If My.Settings.CL3Float_Time_Check Then        ' Show Float time
                C3Data6.Visible = True
                C3L6.Visible = True
            Else
                C3Data6.Visible = False
                C3L6.Visible = False
            End If
            If My.Settings.CL3_TempBat_Checked Then        ' Show Temp Bat
                C3Data7.Visible = True
                C3L7.Visible = True
            Else
                C3Data7.Visible = False
                C3L7.Visible = False
            End If
            ' Shown after its fields are configured; hidden otherwise.
            Classic3GroupBox.Visible = True
        Else
            Classic3GroupBox.Visible = False
        End If

        'classic 4
        Classic4_Ip = My.Settings.Classic4_Ip
        ' From Classic 4 on, the settings names use underscores, such as Classic4_Ip and
        ' C4Con_TimeOut, unlike Classic2IP and C2ConTimeOut, so renaming or adding a setting must
        ' follow the right spelling for each Classic.
        Classic4_Port = My.Settings.Classic4_Port
        Classic4_Name = My.Settings.Classic4_Name
        C4Con_TimeOut = My.Settings.C4Con_TimeOut


        ' Same added-and-show gate as Classics 2 and 3.
        If My.Settings.AddFourthClassic_Check = True And My.Settings.ShowC4onMainCheck = True Then
            If Classic4GroupBox.Width >= 150 Then
                Classic4GroupBox.Text = My.Settings.Classic4_Name & "   IP :  " & My.Settings.Classic4_Ip & ":" & My.Settings.Classic4_Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                Classic4GroupBox.Text = My.Settings.Classic4_Name
            End If
            If My.Settings.CL4Show_V_Bat_Check Then
                C4DatBatVolt.Visible = True
                C4LBatv.Visible = True  ' visible
            Else
                C4DatBatVolt.Visible = False  ' don't show batv input
                C4LBatv.Visible = False
            End If
            ' WhizBang Jr pair and its nested amp-hours-remaining check for Classic 4.
            If My.Settings.CL4WbJrInst Then             ' show Wbjr if installed
                C4Data0Wb.Visible = True
                C4L0.Visible = True
                If My.Settings.C4AhRemCheck Then
                    C4DataWbAhRemaing.Visible = True
                    C4WbJrAmpHourRemaingLabel.Visible = True
                Else
                    C4DataWbAhRemaing.Visible = False
                    C4WbJrAmpHourRemaingLabel.Visible = False
                End If
            Else
                C4Data0Wb.Visible = False
                C4L0.Visible = False
                C4DataWbAhRemaing.Visible = False
                C4WbJrAmpHourRemaingLabel.Visible = False
            End If
            If My.Settings.CL4Show_V_In_Check Then  ' set to show 
                C4Data1.Visible = True  ' show Vin
                C4L1.Visible = True  ' visible
            Else
                C4Data1.Visible = False  ' don't show Vin
                C4L1.Visible = False
            End If
            If My.Settings.CL4Show_Watts_Check Then    ' set to show Watts
                C4Data2.Visible = True
                C4L2.Visible = True
            Else
                C4Data2.Visible = False  ' don't show Watts
                C4L2.Visible = False
            End If
            If My.Settings.Cl4Show_A_out_Check Then      'Show A out
                C4Data3.Visible = True
                C4L3.Visible = True
            Else
                C4Data3.Visible = False
                C4L3.Visible = False
            End If
            If My.Settings.CL4Show_KwhDay_Check Then        'Show Kwh Day
                C4Data4.Visible = True
                C4L4.Visible = True
            Else
                C4Data4.Visible = False
                C4L4.Visible = False
            End If
            If My.Settings.CL4AmpHours_Day_Check Then        'Show AmpHours Day
                C4Data5.Visible = True
                C4L5.Visible = True
            Else
                C4Data5.Visible = False
                C4L5.Visible = False
            End If
            If My.Settings.CL4Charge_Status_Check Then        'Show Charge State
                C4DataChrState.Visible = True
                C4LChrgStatLab.Visible = True
            Else
                C4DataChrState.Visible = False
                C4LChrgStatLab.Visible = False
            End If
            ' Relay-output table and its AUX caption for Classic 4.
            If My.Settings.CL4AUX_Check Then                ' show relay outputs
                CL4AUG_TableLayoutPanel.Visible = True
                AUXC4Label.Visible = True
            Else
                CL4AUG_TableLayoutPanel.Visible = False
                AUXC4Label.Visible = False
            End If
            If My.Settings.CL4Float_Time_Check Then        ' Show Float time
                C4Data6.Visible = True
                C4L6.Visible = True
            Else
                C4Data6.Visible = False
                C4L6.Visible = False
            End If
            If My.Settings.CL4_TempBat_Checked Then        ' Show Temp Bat
                C4Data7.Visible = True
                C4L7.Visible = True
            Else
                C4Data7.Visible = False
                C4L7.Visible = False
            End If
            ' Visible only when both gate flags are set.
            Classic4GroupBox.Visible = True
        Else
            Classic4GroupBox.Visible = False
        End If

        ' Classic 5 connection details, loaded regardless of whether Classic 5 is enabled.
        Classic5_Ip = My.Settings.Classic5_Ip
        Classic5_Port = My.Settings.Classic5_Port
        Classic5_Name = My.Settings.Classic5_Name
        C5Con_TimeOut = My.Settings.C5Con_TimeOut

        ' Same two-flag gate; either flag false hides the whole Classic 5 box.
        If My.Settings.AddFifthClassic_Check = True And My.Settings.ShowC5onMainCheck = True Then
            If Classic5GroupBox.Width >= 150 Then
                Classic5GroupBox.Text = My.Settings.Classic5_Name & "   IP :  " & My.Settings.Classic5_Ip & ":" & My.Settings.Classic5_Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                Classic5GroupBox.Text = My.Settings.Classic5_Name
            End If
            If My.Settings.CL5Show_V_Bat_Check Then
                C5DatBatVolt.Visible = True
                C5LBatv.Visible = True  ' visible
            Else
                C5DatBatVolt.Visible = False  ' don't show batv input
                C5LBatv.Visible = False
            End If
            ' WhizBang Jr pair and nested amp-hours-remaining check for Classic 5.
            If My.Settings.CL5WbJrInst Then             ' show Wbjr if installed
                C5Data0Wb.Visible = True
                C5L0.Visible = True
                If My.Settings.C5AhRemCheck Then
                    C5DataWbAhRemaing.Visible = True
                    C5WbJrAmpHourRemaingLabel.Visible = True
                Else
                    C5DataWbAhRemaing.Visible = False
                    C5WbJrAmpHourRemaingLabel.Visible = False
                End If
            Else
                C5Data0Wb.Visible = False
                C5L0.Visible = False
                C5DataWbAhRemaing.Visible = False
                C5WbJrAmpHourRemaingLabel.Visible = False
            End If

            If My.Settings.CL5Show_V_In_Check Then  ' set to show 
                C5Data1.Visible = True  ' show Vin
                C5L1.Visible = True  ' visible
            Else
                C5Data1.Visible = False  ' don't show Vin
                C5L1.Visible = False
            End If
            If My.Settings.CL5Show_Watts_Check Then    ' set to show Watts
                C5Data2.Visible = True
                C5L2.Visible = True
            Else
                C5Data2.Visible = False  ' don't show Watts
                C5L2.Visible = False
            End If
            If My.Settings.Cl5Show_A_out_Check Then      'Show A out
                C5Data3.Visible = True
                C5L3.Visible = True
            Else
                C5Data3.Visible = False
                C5L3.Visible = False
            End If
            If My.Settings.CL5Show_KwhDay_Check Then        'Show Kwh Day
                C5Data4.Visible = True
                C5L4.Visible = True
            Else
                C5Data4.Visible = False
                C5L4.Visible = False
            End If
            If My.Settings.CL5AmpHours_Day_Check Then        'Show AmpHours Day
                C5Data5.Visible = True
                C5L5.Visible = True
            Else
                C5Data5.Visible = False
                C5L5.Visible = False
            End If
            If My.Settings.CL5Charge_Status_Check Then        'Show Charge State
                C5DataChrState.Visible = True
                C5LChrgStatLab.Visible = True
            Else
                C5DataChrState.Visible = False
                C5LChrgStatLab.Visible = False
            End If
            ' Relay-output table and its AUX caption for Classic 5.
            If My.Settings.CL5AUX_Check Then                ' show relay outputs
                CL5AUG_TableLayoutPanel.Visible = True
                AUXC5Label.Visible = True
            Else
                CL5AUG_TableLayoutPanel.Visible = False
                AUXC5Label.Visible = False
            End If
            If My.Settings.CL5Float_Time_Check Then        ' Show Float time
                C5Data6.Visible = True
                C5L6.Visible = True
            Else
                C5Data6.Visible = False
                C5L6.Visible = False
            End If
            If My.Settings.CL5_TempBat_Checked Then        ' Show Temp Bat
                C5Data7.Visible = True
                C5L7.Visible = True
            Else
                C5Data7.Visible = False
                C5L7.Visible = False
            End If
            ' Shown after its fields are configured.
            Classic5GroupBox.Visible = True
        Else
            Classic5GroupBox.Visible = False
        End If
        ' code for Classic 6
        Classic6_Ip = My.Settings.Classic6_Ip
        ' Classic 6 connection details, loaded before its gate like the others.
        Classic6_Port = My.Settings.Classic6_Port
        Classic6_Name = My.Settings.Classic6_Name
        C6Con_TimeOut = My.Settings.C6Con_TimeOut

        ' The added flag is used directly, without "= True", which gives the same result as the
        ' Classic 2 to 5 form because comparison binds tighter than And.
        If My.Settings.AddSixthClassic_Check And My.Settings.ShowC6onMainCheck = True Then
            If Classic6GroupBox.Width >= 150 Then
                Classic6GroupBox.Text = My.Settings.Classic6_Name & "   IP :  " & My.Settings.Classic6_Ip & ":" & My.Settings.Classic6_Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                Classic6GroupBox.Text = My.Settings.Classic6_Name
            End If
            If My.Settings.CL6Show_V_Bat_Check Then
                C6DatBatVolt.Visible = True
                C6LBatv.Visible = True  ' visible
            Else
                C6DatBatVolt.Visible = False  ' don't show batv input
                C6LBatv.Visible = False
            End If
            ' WhizBang Jr pair and nested amp-hours-remaining check for Classic 6.
            If My.Settings.CL6WbJrInst Then             ' show Wbjr if installed
                C6Data0Wb.Visible = True
                C6L0.Visible = True
                If My.Settings.C6AhRemCheck Then
                    C6DataWbAhRemaing.Visible = True
                    C6WbJrAmpHourRemaingLabel.Visible = True
                Else
                    C6DataWbAhRemaing.Visible = False
                    C6WbJrAmpHourRemaingLabel.Visible = False
                End If
            Else
                C6Data0Wb.Visible = False
                C6L0.Visible = False
                C6DataWbAhRemaing.Visible = False
                C6WbJrAmpHourRemaingLabel.Visible = False
            End If
            If My.Settings.CL6Show_V_In_Check Then  ' set to show 
                C6Data1.Visible = True  ' show Vin
                C6L1.Visible = True  ' visible
            Else
                C6Data1.Visible = False  ' don't show Vin
                C6L1.Visible = False
            End If
            If My.Settings.CL6Show_Watts_Check Then    ' set to show Watts
                C6Data2.Visible = True
                C6L2.Visible = True
            Else
                C6Data2.Visible = False  ' don't show Watts
                C6L2.Visible = False
            End If
            If My.Settings.Cl6Show_A_out_Check Then      'Show A out
                C6Data3.Visible = True
                C6L3.Visible = True
            Else
                C6Data3.Visible = False
                C6L3.Visible = False
            End If
            If My.Settings.CL6Show_KwhDay_Check Then        'Show Kwh Day
                C6Data4.Visible = True
                C6L4.Visible = True
            Else
                C6Data4.Visible = False
                C6L4.Visible = False
            End If
            If My.Settings.CL6AmpHours_Day_Check Then        'Show AmpHours Day
                C6Data5.Visible = True
                C6L5.Visible = True
            Else
                C6Data5.Visible = False
                C6L5.Visible = False
            End If
            If My.Settings.CL6Charge_Status_Check Then        'Show Charge State
                C6DataChrState.Visible = True
                C6LChrgStatLab.Visible = True
            Else
                C6DataChrState.Visible = False
                C6LChrgStatLab.Visible = False
            End If
            ' Relay-output table and its AUX caption for Classic 6.
            If My.Settings.CL6AUX_Check Then                ' show relay outputs
                CL6AUG_TableLayoutPanel.Visible = True
                AUXC6Label.Visible = True
            Else
                CL6AUG_TableLayoutPanel.Visible = False
                AUXC6Label.Visible = False
            End If
            If My.Settings.CL6Float_Time_Check Then        ' Show Float time
                C6Data6.Visible = True
                C6L6.Visible = True
            Else
                C6Data6.Visible = False
                C6L6.Visible = False
            End If
            If My.Settings.CL6_TempBat_Checked Then        ' Show Temp Bat
                C6Data7.Visible = True
                C6L7.Visible = True
            Else
                C6Data7.Visible = False
                C6L7.Visible = False
            End If
            ' Shown only when both the added and show flags were set.
            Classic6GroupBox.Visible = True
        Else
            Classic6GroupBox.Visible = False
        End If
        ' code For Classic 7

        Classic7_Ip = My.Settings.Classic7_Ip
        ' Classic 7 connection details; the last Classic configured in this method.
        Classic7_Port = My.Settings.Classic7_Port
        Classic7_Name = My.Settings.Classic7_Name
        C7Con_TimeOut = My.Settings.C7Con_TimeOut
        ' Same gate form as Classic 6: the added flag tested directly, And the show flag compared
        ' to True.
        If My.Settings.AddSeventhClassic_Check And My.Settings.ShowC7onMainCheck = True Then
            If Classic7GroupBox.Width >= 150 Then
                Classic7GroupBox.Text = My.Settings.Classic7_Name & "   IP :  " & My.Settings.Classic7_Ip & ":" & My.Settings.Classic7_Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                Classic7GroupBox.Text = My.Settings.Classic7_Name
            End If
            If My.Settings.CL7Show_V_Bat_Check Then
                C7DatBatVolt.Visible = True
                C7LBatv.Visible = True  ' visible
            Else
                C7DatBatVolt.Visible = False  ' don't show batv input
                C7LBatv.Visible = False
            End If
            ' WhizBang Jr pair and nested amp-hours-remaining check for Classic 7.
            If My.Settings.CL7WbJrInst Then             ' show Wbjr if installed
                C7Data0Wb.Visible = True
                C7L0.Visible = True
                If My.Settings.C7AhRemCheck Then
                    C7DataWbAhRemaing.Visible = True
                    C7WbJrAmpHourRemaingLabel.Visible = True
                Else
                    C7DataWbAhRemaing.Visible = False
                    C7WbJrAmpHourRemaingLabel.Visible = False
                End If
            Else
                C7Data0Wb.Visible = False
                C7L0.Visible = False
                C7DataWbAhRemaing.Visible = False
                C7WbJrAmpHourRemaingLabel.Visible = False
            End If

            If My.Settings.CL7Show_V_In_Check Then  ' set to show 
                C7Data1.Visible = True  ' show Vin
                C7L1.Visible = True  ' visible
            Else
                C7Data1.Visible = False  ' don't show Vin
                C7L1.Visible = False
            End If
            ' Writing "= True" here does the same as testing the Boolean directly, as the other
            ' flags do.
            If My.Settings.CL7Show_Watts_Check = True Then    ' set to show Watts
                C7Data2.Visible = True
                C7L2.Visible = True
            Else
                C7Data2.Visible = False  ' don't show Watts
                C7L2.Visible = False
            End If
            If My.Settings.Cl7Show_A_out_Check Then      'Show A out
                C7Data3.Visible = True
                C7L3.Visible = True
            Else
                C7Data3.Visible = False
                C7L3.Visible = False
            End If
            If My.Settings.CL7Show_KwhDay_Check Then        'Show Kwh Day
                C7Data4.Visible = True
                C7L4.Visible = True
            Else
                C7Data4.Visible = False
                C7L4.Visible = False
            End If
            If My.Settings.CL7AmpHours_Day_Check Then        'Show AmpHours Day
                C7Data5.Visible = True
                C7L5.Visible = True
            Else
                C7Data5.Visible = False
                C7L5.Visible = False
            End If
            If My.Settings.CL7Charge_Status_Check Then        'Show Charge State
                C7DataChrState.Visible = True
                C7LChrgStatLab.Visible = True
            Else
                C7DataChrState.Visible = False
                C7LChrgStatLab.Visible = False
            End If
            ' Relay-output table and its AUX caption for Classic 7.
            If My.Settings.CL7AUX_Check Then                ' show relay outputs
                CL7AUG_TableLayoutPanel.Visible = True
                AUXC7Label.Visible = True
            Else
                CL7AUG_TableLayoutPanel.Visible = False
                AUXC7Label.Visible = False
            End If
            If My.Settings.CL7Float_Time_Check Then        ' Show Float time
                C7Data6.Visible = True
                C7L6.Visible = True
            Else
                C7Data6.Visible = False
                C7L6.Visible = False
            End If
            If My.Settings.CL7_TempBat_Checked Then        ' Show Temp Bat
                C7Data7.Visible = True
                C7L7.Visible = True
            Else
                C7Data7.Visible = False
                C7L7.Visible = False
            End If

            ' Last step of the load: the Classic 7 box appears only after its fields are
            ' configured, and is hidden otherwise.
            Classic7GroupBox.Visible = True
        Else
            Classic7GroupBox.Visible = False
        End If
    End Sub

End Class
