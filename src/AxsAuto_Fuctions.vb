' Decides, on each call, whether the inverter should draw from AC and whether its charger should
' run. It works from readings already held in ReturnedRegisters1, GetfieldData fields and
' GlobalDeviceControl. Each switch is delayed: the first call that meets a condition starts a form
' timer and sets a running flag, and a later call finds the matching time-up flag True and sends
' the mode change. Flags in GlobalDeviceControl carry this state between calls, so both methods
' rely on being called repeatedly. A result of -1 from a mode change shows an error dialog; a
' success updates the status LED or the charger flag.
Imports GNModbus
Module AxsAuto_Fuctions
    Friend Sub AutoUseAC_CheckIf()
        ' Is_True starts False, so with the float check on, a mode other than 0, 5 or 6 also
        ' counts as not floating.
        Dim Is_True As Boolean
        'AUTO_AC_SETTINGS_________
        If My.Settings.AutoAcUseIsInFloatCheck Then
            ' The mode is the high byte of register 18: a raw value of 1283 shifted right by 8
            ' gives 5.
            Dim TempMode As Integer = ReturnedRegisters1(18) >> 8
            If TempMode = 5 Or TempMode = 6 Then ' 5 = Float Mode, 6 MEga Float Mode
                Is_True = True
            ElseIf TempMode = 0 Then ' = Startup Mode Not Inverting
                Is_True = False
            End If
        Else
            Is_True = True
        End If
        ' CHeck if Ac Loaded 
        If My.Settings.AutoUseAC_ACPresentCheck Then
            Dim TempAc As Integer = GetfieldData.B5aryfieldsDataFields(23).RawData
            ' AutoCharge_CheckIf uses the same raw threshold, and a reading of exactly 105 counts
            ' as absent; with the check off, AC is assumed present.
            If TempAc > 105 Then
                GlobalDeviceControl.IsAC_Present = True
            Else
                GlobalDeviceControl.IsAC_Present = False
            End If

        Else
            GlobalDeviceControl.IsAC_Present = True
        End If
        '____________________________________ CHECKING IF ITS ALLOWED TO Switch AC LOADED_____________________________________________
        If GlobalDeviceControl.UseingAC = 1 Then  ''Ac Loaded 
            ' AC is left only when the battery is at or above AutoAcBatVMore and Is_True holds;
            ' otherwise the else branch cancels any pending delay.
            If GlobalDeviceControl.ObBatV >= My.Settings.AutoAcBatVMore And Is_True Then '= Extraload True---- EXTRALOAD ON (THEN) TURN OFF 
                ' This module only ever clears NotUseAC_DelayTimeUp, so the switch waits for a
                ' call made after it has been set True elsewhere.
                If GlobalDeviceControl.NotUseAC_DelayTimeUp Then
                    Dim ErrorOccurred As Integer = GlobalDeviceControl.Use_AC_Mode_Change(2)
                    If ErrorOccurred = -1 Then
                        MyDialogBoxForm.MyDialogBoxMsg = "Error Occurred, Failed to Change Mode Ac Mode" & Chr(13) & "'Use_AC_Mode_Change' To Off/Drop "
                        MyDialogBoxForm.MyDialogBoxType = 3
                        MyDialogBoxForm.ShowDialog()
                    Else
                        ProgramMain.AutoAcStatePictureBox.Image = My.Resources.led_red
                    End If
                    ' The running flag is cleared on both success and failure while the time-up
                    ' flag stays True, so a failed change is retried on the next call while the
                    ' conditions hold.
                    GlobalDeviceControl.NotUseAC_TimerRuning = False

                Else ' times not uo
                    ' The timer starts only when it is not already running, so repeated calls do
                    ' not restart the delay.
                    If Not GlobalDeviceControl.NotUseAC_TimerRuning Then ' use delay
                        GlobalDeviceControl.NotUseAC_DelayTimeUp = False
                        ProgramMain.NotUseAC_Timer2.Interval = GlobalDeviceControl.NotUseAC_UpdateTime
                        ProgramMain.NotUseAC_Timer2.Enabled = True
                        ProgramMain.NotUseAC_Timer2.Start()
                        GlobalDeviceControl.NotUseAC_TimerRuning = True
                    End If

                End If
            Else ' else is reset the timer and make false
                ProgramMain.NotUseAC_Timer2.Enabled = False
                GlobalDeviceControl.NotUseAC_TimerRuning = False
                GlobalDeviceControl.NotUseAC_DelayTimeUp = False
                ' This also clears UseAC_TimerRuning, though UseAC_Timer1 itself is not stopped
                ' here.
                GlobalDeviceControl.UseAC_TimerRuning = False

            End If
        ElseIf GlobalDeviceControl.UseingAC = 0 AndAlso (GlobalDeviceControl.ObBatV > 0 And GlobalDeviceControl.ObBatV <= My.Settings.AutoAcBatVLess And GlobalDeviceControl.IsAC_Present Or Not Is_True) Then
            If GlobalDeviceControl.UseAC_DelayTimeUp Then
                Dim ErrorOccurred As Integer = GlobalDeviceControl.Use_AC_Mode_Change(1)
                If ErrorOccurred = -1 Then
                    MyDialogBoxForm.MyDialogBoxMsg = "Error Occurred, Failed to Change Mode AC Mode" & Chr(13) & "'Use_AC_Mode_Change' To On/Use "
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                Else
                    ProgramMain.AutoAcStatePictureBox.Image = My.Resources.led_green
                End If
                GlobalDeviceControl.UseAC_TimerRuning = False
            Else
                'ITIME NOT UP 
                If Not GlobalDeviceControl.UseAC_TimerRuning Then ' use delay
                    GlobalDeviceControl.UseAC_DelayTimeUp = False
                    ProgramMain.UseAC_Timer1.Interval = GlobalDeviceControl.UseAC_UpdateTime
                    ProgramMain.UseAC_Timer1.Enabled = True
                    ProgramMain.UseAC_Timer1.Start()
                    GlobalDeviceControl.UseAC_TimerRuning = True
                End If
            End If
        End If 
    End Sub
    ''' <summary>
    ''' Starts the charger at once when the battery falls to AutoChargeStartVolts with AC present,
    ''' but stops it only after a ChargeTimer delay once the battery reaches AutoChargeStopVolts.
    ''' </summary>
    Friend Sub AutoCharge_CheckIf()
        ' always has to be checked 
        Dim tempAc As Integer
        Dim Tempchared As UShort = 0
        Tempchared = GetfieldData.B5aryfieldsDataFields(13).RawData
        ' A raw 7 in field 13 means the charger is off and any other value means on; this is
        ' re-read on every call, so ChargOffOn set further down holds only until the next call.
        If Tempchared = 7 Then
            GlobalDeviceControl.ChargOffOn = False
        Else
            GlobalDeviceControl.ChargOffOn = True
        End If
        tempAc = GetfieldData.B5aryfieldsDataFields(23).RawData ' ac poresent check 
        Dim TempAcBool As Boolean
        If Not tempAc > 105 Then ''ac Mains Not presendt
            TempAcBool = False
        Else ''ac Present
            TempAcBool = True
        End If

        ' AutoCharge_TimerRuning stays True from the start of the stop delay until a successful
        ' turn-off, so while it is set the stop branch is taken even if the charger reads as off.
        If Not GlobalDeviceControl.ChargOffOn And Not GlobalDeviceControl.AutoCharge_TimerRuning Then
            If GlobalDeviceControl.ObBatV <= My.Settings.AutoChargeStartVolts And TempAcBool Then ''AUTO_CHARGE SETTINGS ____________________ switch passed tested"YES ----_____ Switch it on if battery bellow bat set--
                Dim TurnOn As Integer = GlobalDeviceControl.Charge_Mode_Change(2)
                ' Clearing this on each start attempt makes the later stop delay run in full
                ' before a turn-off.
                GlobalDeviceControl.AutoCharge_TimeUp = False
                If TurnOn = -1 Then
                    MyDialogBoxForm.MyDialogBoxMsg = "Error Occurred, Failed to Turn On charger" & Chr(13) & "'Set_Inverter_Charger_Mod' To 2=Auto "
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                Else
                    GlobalDeviceControl.ChargOffOn = True
                End If
            End If
        Else
            ' Below AutoChargeStopVolts nothing happens here, and a stop delay already running is
            ' not cancelled if the voltage drops back.
            If GlobalDeviceControl.ObBatV >= My.Settings.AutoChargeStopVolts Then ''_______________ turn off if switch passed tested"yes ----_____
                If GlobalDeviceControl.AutoCharge_TimeUp Then
                    Dim TurnOff As Integer = GlobalDeviceControl.Charge_Mode_Change(1)
                    If TurnOff = -1 Then
                        MyDialogBoxForm.MyDialogBoxMsg = "Error Occurred, Failed to Turn off charger" & Chr(13) & "'Set_Inverter_Charger_Mod' To 1=Disabled "
                        MyDialogBoxForm.MyDialogBoxType = 3
                        MyDialogBoxForm.ShowDialog()
                    Else
                        GlobalDeviceControl.ChargOffOn = False
                        ' On failure both TimerRuning and TimeUp stay True, so the turn-off is
                        ' retried on the next call.
                        GlobalDeviceControl.AutoCharge_TimerRuning = False
                    End If

                Else
                    If Not GlobalDeviceControl.AutoCharge_TimerRuning Then

                        GlobalDeviceControl.AutoCharge_TimeUp = False
                        ProgramMain.ChargeTimer.Interval = GlobalDeviceControl.AutoCharge_Time
                        ProgramMain.ChargeTimer.Enabled = True
                        ProgramMain.ChargeTimer.Start()
                        GlobalDeviceControl.AutoCharge_TimerRuning = True
                        ' The countdown gets the setting times 60, so 30 becomes 1800, while the
                        ' timer interval comes separately from AutoCharge_Time.
                        ProgramMain.CountDownTimerStart(My.Settings.AutoChargeTime * 60)
                    End If

                End If
            End If
        End If
    End Sub


End Module
