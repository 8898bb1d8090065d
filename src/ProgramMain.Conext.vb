Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads XW 1 (and XW 2 when added) through the ComBox, fills the Conext panel from XW 1 and
    ''' runs the XW auto grid when it is switched on.
    ''' </summary>
    Friend Sub GetConextXwData()
        ConectLedBoxConext.Image = My.Resources.led_yellow
        XwUpdateOK = ReadXw(0, My.Settings.ConextXW1MbAddress)
        If My.Settings.AddSecondXwInvCheck Then Xw2UpdateOK = ReadXw(1, My.Settings.ConextXw2MbAddress)
        If Not XwUpdateOK Then Exit Sub
        With RegistersValuesConext(0)
            ConextDat0.Text = .LoadAcW & " W"
            ConextDat1.Text = .LoadAcVA & " VA"
            ConextDat2.Text = .GridInOutW & " W"
            ConextDat3.Text = .GridInVA & " VA"
            ConextDat4.Text = .GridOutVA & " VA"
            ConextDat5.Text = .GridOutkWhtoday & " Kwh"
            ConextDat6.Text = .GridInkWhtoday & " Kwh"
            ConextDat7.Text = .LoadOutkWhtoday & " Kwh"
            ConextDat8.Text = .GridVoltIN & " V"
            ConextDat9.Text = XwBatTemp & " C"
            ' The generator counts as running from 211 to 249 V, as on the web page.
            Dim GenV As Integer = Convert.ToInt32(.GenV)
            ConextDat10_Gen_LedBox.Image = If(GenV > 210 And GenV < 250, My.Resources.led_green, My.Resources.led_none)
            ConextWarnLedBox.Image = If(.Warnings, My.Resources.led_yellow, My.Resources.led_green)
            ConextFaultsLedBox.Image = If(.Faults, My.Resources.led_red, My.Resources.led_green)
            ' Grid voltage below 211 V counts as no grid, as in the grid-out email; AC priority 0 is disqualified.
            GridOnPictureBox.Image = If(.GridVoltIN <= 210, My.Resources.led_red, If(.ACPriority = 0, My.Resources.led_yellow, My.Resources.led_green))
            If .GridSupport = 1 Then
                InverterStatusPictureBox.Image = If(.InvertStat = XwSelling, My.Resources.led_green, My.Resources.led_blue)
            Else
                InverterStatusPictureBox.Image = If(.InvertStat = XwInverting, My.Resources.led_red, If(.InvertStat = XwPassThrough, My.Resources.led_yellow, My.Resources.led_none))
            End If
        End With
        ConextGroupBox1.Text = My.Settings.ConextXw1Name & If(ConextGroupBox1.Width >= 160, "   IP :  " & My.Settings.ConextIP & ":" & My.Settings.ConextPort & "  , " & TimeOfDay.ToShortTimeString, "")
        ConectLedBoxConext.Image = My.Resources.led_blue
        If My.Settings.XWUseAutoOffGridCheck And (My.Settings.XWUseDisqualifySellCheckBox Or My.Settings.XwUseAux1C1GridSellCheckBox Or My.Settings.XwUseAux1C2GridSellCheckBox) Then XwAutoGrid_CheckIf()
    End Sub

    ''' <summary>The Gen light shows the generator's readings.</summary>
    Private Sub ConextDat10_Gen_LedBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConextDat10_Gen_LedBox.Click
        With RegistersValuesConext(0)
            MyDialogBoxForm.MyDialogBoxMsg = "Generator" & Chr(13) & .GenV & " V   " & .GenFreq & " Hz   " & .GenW & " W"
        End With
        MyDialogBoxForm.MyDialogBoxType = 0
        MyDialogBoxForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' XW auto grid (Device Control's XWAutoControlGroupBox), by XW 1's AC priority. Off the grid
    ''' (priority 0, disqualified) it goes back on (priority 1) when PV watts beat the load by
    ''' XwAutoOnGridWattsUpDown with the battery above XwAutoOnHighBatVUpDown (rule 1), or when the
    ''' grid is present and the battery is below XwAutoOnLowBatVUpDown (rule 2). On the grid it goes
    ''' off when PV is below XwAutoOffGridPVWattsUpDown and short of the load by
    ''' XwAutoOffGridWattsUpDown with the battery above XwAutoGridOffHighBatVUpDown (rule 3). A rule
    ''' must hold for its minutes on XwAutoGridTimer1 first; XwAutoCounter is the rule being timed.
    ''' With "Use XW Plus" unticked, the grid control Classic's Aux 1 (Classic 1's, or Classic 2's)
    ''' tells the grid state instead, Off being off the grid; each ticked Classic's Aux 1 goes On or
    ''' Off with a decision.
    ''' </summary>
    Private Sub XwAutoGrid_CheckIf()
        Dim S = My.Settings, Rule As Short = 0, Minutes As Decimal = 0
        Dim PV As Decimal = TWatts1 + TWatts2 + TWatts3 + TWatts4 + TWatts5 + TWatts6 + TWatts7
        Dim OffGrid As Boolean = If(S.XWUseDisqualifySellCheckBox, RegistersValuesConext(0).ACPriority = 0, AuxMode(ClassicRegisters(If(S.XwUseAux1C1GridSellCheckBox, 1, 2))(63), 1) = 0)
        With RegistersValuesConext(0)
            If OffGrid Then
                If PV - .LoadAcW > S.XwAutoOnGridWattsUpDown And .BatteryV > S.XwAutoOnHighBatVUpDown Then
                    Rule = 1 : Minutes = S.XwAutoOnGridTimerUpDown
                ElseIf .GridVoltIN > 210 And .BatteryV < S.XwAutoOnLowBatVUpDown Then
                    Rule = 2 : Minutes = S.XwAutoOnTimerLowBatUpDown
                End If
            ElseIf PV < S.XwAutoOffGridPVWattsUpDown And .LoadAcW - PV > S.XwAutoOffGridWattsUpDown And .BatteryV > S.XwAutoGridOffHighBatVUpDown Then
                Rule = 3 : Minutes = S.XwAutoOffGridTimerUpDown
            End If
        End With
        ' A rule that stops holding, or gives way to another, drops its delay.
        If Rule <> XwAutoCounter Then
            XwAutoGridTimer1.Stop()
            XwAutoCounter = Rule
            XwAutoGridTime1_TimeUp = Minutes = 0
            If Rule <> 0 And Minutes > 0 Then
                XwAutoGridTimer1.Interval = CInt(Minutes * 60000)
                XwAutoGridTimer1.Start()
            End If
        End If
        If Rule <> 0 And XwAutoGridTime1_TimeUp Then
            If S.XWUseDisqualifySellCheckBox Then GetConextData.XwWriteNewSingleValue(389 + 2, If(Rule = 3, 0, 1))
            If S.XwUseAux1C1GridSellCheckBox Then SetAuxMode(1, 1, If(Rule = 3, 0, 2), ReturnedRegisters1(63) And &HFFFF)
            If S.XwUseAux1C2GridSellCheckBox Then SetAuxMode(2, 1, If(Rule = 3, 0, 2), ReturnedRegisters2(63) And &HFFFF)
            XwAutoCounter = 0
        End If
    End Sub

    Private Sub XwAutoGridTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XwAutoGridTimer1.Tick
        XwAutoGridTimer1.Stop()
        XwAutoGridTime1_TimeUp = True
    End Sub
End Class
