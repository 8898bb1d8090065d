Imports GNModbus

Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' FX_Inverter_Operating_Mode (field 13 of the FX block) as text. 11 to 13 have no name, so
    ''' they show as the number.
    ''' </summary>
    Private ReadOnly ObModes() As String = {"Off", "Searching", "Inverting", "Charging", "Silent", "Float", "EQ", "Charger Off", "Support", "Selling", "Pass Thru", "", "", "", "Offsetting"}

    ''' <summary>
    ''' Reads the AXS port: blocks 2, 3 and 5 (items 1, 2 and 4 of aryBlockDatafields: gateway with
    ''' the AXS temperature probe, system control for the Device Control radios, FX real time),
    ''' fills the Outback panel and OutbackfieldsWebData(0), then runs the auto functions that are
    ''' switched on.
    ''' </summary>
    Friend Sub GetOutbackData()
        ' The LED stays yellow unless every block is read.
        ConectLedBoxOb.Image = My.Resources.led_yellow
        ObUpdateOK = False
        ' A failed read has dropped the connection (AXS module), so the next poll connects again.
        Try
            GetAxsBlocks()
            If ExceptionMessageAXS <> "" Then Throw New Exception(ExceptionMessageAXS)
            For Each B In {1, 2, 4}
                With GetfieldData.aryBlockDatafields(B)
                    If GetFieldDataClass.GetfieldData(B, .StartAddress, .fieldsInBlock) = -1 Then Throw New Exception("Error geting AXS Data " & ExceptionMessageAXS)
                End With
            Next
        Catch ex As Exception
            ExceptionMessageOb = ex.Message
            Exit Sub
        End Try

        Dim FX = GetfieldData.B5aryfieldsDataFields
        Dim M As Integer = FX(13).RawData
        UseingAC = FX(24).RawData    ' FX_AC_Input_State 0 drop, 1 use
        ObBatV = Val(FX(16).Value)
        ' OutBack_Temp_Batt, field 143 of the gateway block.
        Dim TempC As Decimal = Val(GetfieldData.B2aryfieldsDataFields(143).Value)
        With OutbackfieldsWebData(0)
            .Inverter_Operating_Mode = If(M < 11 Or M = 14, ObModes(M), CStr(M))
            .AC_Input_State = If(UseingAC = 1, "Yes", "No")
            .AC_Input_Voltage = Val(FX(23).Value)
            .Inverter_Output_Current = Val(FX(8).Value)
            .Inverter_Charge_Current = Val(FX(9).Value)
            .Battery_Voltage = CStr(ObBatV)
            .Warning_Flags = CStr(FX(15).RawData)
            .Error_Flags = CStr(FX(14).RawData)
            .Transformer_Temperature = CStr(Val(FX(19).Value))
            .AXS_Tempture_Sensor = CStr(TempC)
            .AXS_Tempture_SensorF = CStr(Decimal.Round(TempC * 9 / 5 + 32, 1))
            ObDataState.Text = .Inverter_Operating_Mode
            ObData2.Text = .AC_Input_State
            ObDataVACIN.Text = .AC_Input_Voltage & " V"
            ObData1.Text = .Inverter_Output_Current & " A"
            ObBatVData.Text = .Battery_Voltage & " V"
            ObData3.Text = .Inverter_Charge_Current & " A"
            ObData4.Text = .Warning_Flags
            ObData5.Text = .Error_Flags
            ObData6.Text = .Transformer_Temperature & " C"
            ObData7.Text = .AXS_Tempture_Sensor & " C"
            ObDataAuxTemp.Text = .AXS_Tempture_SensorF & " F"
        End With
        OutbackGroupBox1.Text = My.Settings.OutbackAXSName & If(OutbackGroupBox1.Width >= 150, "   IP :  " & AXS_Ip & ":" & AXS_Port & "  , " & TimeOfDay.ToShortTimeString, "")
        ObUpdateOK = True
        ConectLedBoxOb.Image = My.Resources.led_blue

        ' The lights show the state before this poll's auto functions, which set the AC state
        ' light themselves when they write.
        AutoAcOnPictureBox.Image = If(My.Settings.AutoAcUseAutoOnOffCheck, My.Resources.led_green, My.Resources.led_red)
        AutoChargeOnCheckPictureBox.Image = If(My.Settings.AutoChargeOnChec, My.Resources.led_green, My.Resources.led_red)
        AutoAcStatePictureBox.Image = If(UseAC_TimerRuning Or NotUseAC_TimerRuning, My.Resources.led_yellow, If(UseingAC = 1, My.Resources.led_green, My.Resources.led_red))
        ' Mode 7 is charger off, as in AutoCharge_CheckIf.
        AutoChargeOnOffPictureBox.Image = If(AutoCharge_TimerRuning, My.Resources.led_blue, If(M <> 7, My.Resources.led_green, My.Resources.led_red))

        If My.Settings.AutoAcUseAutoOnOffCheck Then AutoUseAC_CheckIf()
        If My.Settings.AutoChargeOnChec Then AutoCharge_CheckIf()
    End Sub

    ''' <summary>The Outback update light: shows the last Outback error, or that the last update was good.</summary>
    Private Sub ConectLedBoxOb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConectLedBoxOb.Click
        MyDialogBoxForm.MyDialogBoxMsg = If(ObUpdateOK, "Outback Update OK", "Outback Update Error" & Chr(13) & ExceptionMessageOb)
        MyDialogBoxForm.MyDialogBoxType = If(ObUpdateOK, 0, 4)
        MyDialogBoxForm.ShowDialog()
    End Sub

    ''' <summary>The three delay timers of AxsAuto_Fuctions.vb run once: each marks its delay up and stops.</summary>
    Private Sub AutoDelayTimers_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseAC_Timer1.Tick, NotUseAC_Timer2.Tick, ChargeTimer.Tick
        sender.Stop()
        If sender Is UseAC_Timer1 Then UseAC_DelayTimeUp = True
        If sender Is NotUseAC_Timer2 Then NotUseAC_DelayTimeUp = True
        If sender Is ChargeTimer Then AutoCharge_TimeUp = True
    End Sub

    ''' <summary>Starts the count down shown in CountDownTimeLabel (the charge time left).</summary>
    Public Sub CountDownTimerStart(ByVal seconds As Integer)
        CountDownTime = seconds
        elapseStartTime = Now
        CountDownTimeRunning = True
        CountDownTimer.Start()
    End Sub

    Private Sub CountDownTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountDownTimer.Tick
        Dim TimeLeft As Integer = CountDownTime - Int((Now - elapseStartTime).TotalSeconds)
        If TimeLeft > 0 Then
            CountDownTimeLabel.Text = TimeSpan.FromSeconds(TimeLeft).ToString
        Else
            ' At zero the label is cleared and the count down stops.
            CountDownTimeLabel.Text = ""
            CountDownTimer.Stop()
            CountDownTimeRunning = False
        End If
    End Sub

End Class
