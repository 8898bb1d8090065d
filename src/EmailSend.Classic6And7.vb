' Watches battery voltage and three temperature readings (battery, PCB, FET) from two charge
' controllers and emails alerts through e_mailSend when configured thresholds are crossed.
' Readings come from the ReturnedRegisters6 and ReturnedRegisters7 arrays. Form fields hold
' per-alarm counters and a low-battery latch, which carry state between calls. Each check method
' must be called repeatedly, so the counters can limit how many emails one excursion sends. The
' ValueChanged and VisibleChanged handlers show the Fahrenheit equivalent of each Celsius setpoint
' beside its spin box.
Imports clsDeviceToolCollection
Imports System.Net.Mail
Partial Public Class EmailSend
    Inherits System.Windows.Forms.Form

#Region "check if temperature  is greater or less than set tmp"
    ''' <summary>
    ''' Low-battery alarm for the Classic7. e_C7LowBatCt gives a grace period and limits the number
    ''' of emails, and e_C7LowBat latches once enough emails have gone out. Recovery needs the
    ''' voltage to rise 10% above the threshold, which gives hysteresis.
    ''' </summary>
    Friend Sub e_checkC7LowBat()
       
        ' Register 13 holds tenths of a volt, so a raw 125 becomes 12.5 V. This division is
        ' outside the Try, so a failure here is not caught below.
        Dim mV As Decimal = ReturnedRegisters7(13) / 10
      
        Try
            ' Once latched, this branch is skipped, so no further low-battery emails go out until
            ' a recovery branch clears the latch.
            If mV < My.Settings.e_C7LowBatteryVoltUpDn And e_C7LowBat = False Then
                ' The first two low readings (counter 0 and 1) only count, so a brief dip sends
                ' nothing. From the third reading on, each call sends an email.
                If e_C7LowBatCt >= 2 Then
                    ' The latch is set on the call where the counter equals e_EmSendCtUpDn + 1,
                    ' and that call still sends. With the setting at 3, emails go out at counts 2,
                    ' 3 and 4, which is three emails in total.
                    If e_C7LowBatCt = My.Settings.e_EmSendCtUpDn + 1 Then
                        e_C7LowBat = True
                    End If
                    e_C7LowBatCt = e_C7LowBatCt + 1
                    e_mailSend(My.Settings.Classic7_Name & "   Low Battery ", My.Settings.Classic7_Name & "    Low Battery    " & vbNewLine & Now & vbNewLine & "Battery Volts =  " & mV)
                  
                Else
                    e_C7LowBatCt = e_C7LowBatCt + 1
                End If
            ElseIf mV > My.Settings.e_C7LowBatteryVoltUpDn + (My.Settings.e_C7LowBatteryVoltUpDn * 0.1) And e_C7LowBat = True And My.Settings.e_C7batUpCheck = True Then
                e_mailSend(My.Settings.Classic7_Name & "   Battery UP 10%", My.Settings.Classic7_Name & "    Battery Back UP 10%   " & vbNewLine & Now & vbNewLine & "Battery Volts =  " & mV)
                ' Assigning 0 to the Boolean latch clears it to False, so low-battery alerts can
                ' start again.
                e_C7LowBat = 0
                e_C7LowBatCt = 0
            ElseIf mV > My.Settings.e_C7LowBatteryVoltUpDn + (My.Settings.e_C7LowBatteryVoltUpDn * 0.1) Then
                e_C7LowBat = 0
                e_C7LowBatCt = 0
            End If
        Catch ex As Exception
            ' The exception text is only stored in ExceptionMessageE_mail and is not rethrown, so
            ' polling continues.
            ExceptionMessageE_mail = ex.ToString()

        End Try

    End Sub

    ''' <summary>
    ''' Classic6 temperature alarms. Register 30 is the battery, 31 the FET and 32 the PCB. Each
    ''' block runs only when its check setting is on. Its AboveCheck setting chooses whether
    ''' readings above or below the setpoint raise an alarm.
    ''' </summary>
    Friend Sub e_checkC6Temp()

        If My.Settings.e_C6BatTmpCheck = True Then
            ' ToShort reads the register as signed, so below-zero temperatures survive. The
            ' division by 10 gives degrees Celsius from tenths.
            Dim val2 As Decimal = (ToShort(ReturnedRegisters6(30)) / 10)
            ' Fahrenheit is only used for the message text, for example 25.0 C gives 77.0 F.
            Dim fval As Decimal = Math.Round((val2 * 9 / 5) + 32, 1)
            If My.Settings.e_C6BatAboveCheck = True And val2 > My.Settings.e_C6BatTmpUpDn Then
                ' At most e_EmSendCtUpDn emails are sent per excursion, because later calls fail
                ' this test until the counter resets.
                If e_C6BatTempCt < My.Settings.e_EmSendCtUpDn Then
                    e_C6BatTempCt = e_C6BatTempCt + 1
                    e_mailSend(My.Settings.e_C6BatNameText & "  High Temperature Warning", My.Settings.e_C6BatNameText & "    High Temperature Warning   " & vbNewLine & "Temperature =  " & fval & " F  ; " & val2 & " C" & vbNewLine & Now)
                End If

            ElseIf My.Settings.e_C6BatAboveCheck = False And val2 < My.Settings.e_C6BatTmpUpDn Then
                If e_C6BatTempCt < My.Settings.e_EmSendCtUpDn Then
                    e_C6BatTempCt = e_C6BatTempCt + 1
                    e_mailSend(My.Settings.e_C6BatNameText & "  Low Temperature Warning", My.Settings.e_C6BatNameText & "    Low Temperature Warning   " & vbNewLine & "Temperature =  " & fval & " F  ; " & val2 & " C" & vbNewLine & Now)

                End If
            Else
                ' Any reading that is not in the alarm direction, including one exactly at the
                ' setpoint because the comparisons are strict, resets the counter. The next
                ' excursion can then email again.
                e_C6BatTempCt = 0

            End If

        End If
        If My.Settings.e_C6PcbTmpCheck = True Then
            Dim val2 As Decimal = (ToShort(ReturnedRegisters6(32)) / 10)
            Dim fval As Decimal = Math.Round((val2 * 9 / 5) + 32, 1)
            If My.Settings.e_C6PcbAboveCheck = True And val2 > My.Settings.e_C6PcbTmpUpDn Then
                If e_C6PcbTempCt < My.Settings.e_EmSendCtUpDn Then
                    e_C6PcbTempCt = e_C6PcbTempCt + 1
                    e_mailSend(My.Settings.e_C6PcbNameText & "  High Temperature Warning", My.Settings.e_C6PcbNameText & "    High Temperature Warning   " & vbNewLine & "Temperature =  " & fval & " F  ; " & val2 & " C" & vbNewLine & Now)

                End If

            ElseIf My.Settings.e_C6PcbAboveCheck = False And val2 < My.Settings.e_C6PcbTmpUpDn Then
                If e_C6PcbTempCt < My.Settings.e_EmSendCtUpDn Then
                    e_C6PcbTempCt = e_C6PcbTempCt + 1
                    e_mailSend(My.Settings.e_C6PcbNameText & "  Low Temperature Warning", My.Settings.e_C6PcbNameText & "    Low Temperature Warning   " & vbNewLine & "Temperature =  " & fval & " F  ; " & val2 & " C" & vbNewLine & Now)

                End If
            Else
                e_C6PcbTempCt = 0

            End If

        End If

        If My.Settings.e_C6FetTmpCheck = True Then
            Dim val2 As Decimal = (ToShort(ReturnedRegisters6(31)) / 10)
            Dim fval As Decimal = Math.Round((val2 * 9 / 5) + 32, 1)
            If My.Settings.e_C6FetAboveCheck = True And val2 > My.Settings.e_C6FetTmpUpDn Then
                If e_C6FetTempCt < My.Settings.e_EmSendCtUpDn Then
                    e_C6FetTempCt = e_C6FetTempCt + 1
                    e_mailSend(My.Settings.e_C6FetNameText & "  High Temperature Warning", My.Settings.e_C6FetNameText & "    High Temperature Warning   " & vbNewLine & "Temperature =  " & fval & " F  ; " & val2 & " C" & vbNewLine & Now)

                End If

            ElseIf My.Settings.e_C6FetAboveCheck = False And val2 < My.Settings.e_C6FetTmpUpDn Then
                If e_C6FetTempCt < My.Settings.e_EmSendCtUpDn Then
                    e_C6FetTempCt = e_C6FetTempCt + 1

                    e_mailSend(My.Settings.e_C6FetNameText & "  Low Temperature Warning", My.Settings.e_C6FetNameText & "    Low Temperature Warning   " & vbNewLine & "Temperature =  " & fval & " F  ; " & val2 & " C" & vbNewLine & Now)

                End If
            Else
                e_C6FetTempCt = 0

            End If

        End If

    End Sub

    ''' <summary>
    ''' Classic7 version of e_checkC6Temp. It uses the same register map (30 battery, 31 FET, 32
    ''' PCB) and the same counter rules, but with the C7 settings and counters.
    ''' </summary>
    Friend Sub e_checkC7Temp()

        If My.Settings.e_C7BatTmpCheck = True Then
            Dim val2 As Decimal = (ToShort(ReturnedRegisters7(30)) / 10)
            Dim fval As Decimal = Math.Round((val2 * 9 / 5) + 32, 1)
            If My.Settings.e_C7BatAboveCheck = True And val2 > My.Settings.e_C7BatTmpUpDn Then
                If e_C7BatTempCt < My.Settings.e_EmSendCtUpDn Then
                    e_C7BatTempCt = e_C7BatTempCt + 1

                    e_mailSend(My.Settings.e_C7BatNameText & "  High Temperature Warning", My.Settings.e_C7BatNameText & "    High Temperature Warning   " & vbNewLine & "Temperature =  " & fval & " F  ; " & val2 & " C" & vbNewLine & Now)

                End If

            ElseIf My.Settings.e_C7BatAboveCheck = False And val2 < My.Settings.e_C7BatTmpUpDn Then
                If e_C7BatTempCt < My.Settings.e_EmSendCtUpDn Then
                    e_C7BatTempCt = e_C7BatTempCt + 1
                    e_mailSend(My.Settings.e_C7BatNameText & "  Low Temperature Warning", My.Settings.e_C7BatNameText & "    Low Temperature Warning   " & vbNewLine & "Temperature =  " & fval & " F  ; " & val2 & " C" & vbNewLine & Now)

                End If
            Else
                ' The reset re-arms this alarm for the next crossing of the setpoint.
                e_C7BatTempCt = 0

            End If

        End If
        If My.Settings.e_C7PcbTmpCheck = True Then
            Dim val2 As Decimal = (ToShort(ReturnedRegisters7(32)) / 10)
            Dim fval As Decimal = Math.Round((val2 * 9 / 5) + 32, 1)
            If My.Settings.e_C7PcbAboveCheck = True And val2 > My.Settings.e_C7PcbTmpUpDn Then
                If e_C7PcbTempCt < My.Settings.e_EmSendCtUpDn Then
                    e_C7PcbTempCt = e_C7PcbTempCt + 1
                    e_mailSend(My.Settings.e_C7PcbNameText & "  High Temperature Warning", My.Settings.e_C7PcbNameText & "    High Temperature Warning   " & vbNewLine & "Temperature =  " & fval & " F  ; " & val2 & " C" & vbNewLine & Now)

                End If

            ElseIf My.Settings.e_C7PcbAboveCheck = False And val2 < My.Settings.e_C7PcbTmpUpDn Then
                If e_C7PcbTempCt < My.Settings.e_EmSendCtUpDn Then
                    e_C7PcbTempCt = e_C7PcbTempCt + 1
                    e_mailSend(My.Settings.e_C7PcbNameText & "  Low Temperature Warning", My.Settings.e_C7PcbNameText & "    Low Temperature Warning   " & vbNewLine & "Temperature =  " & fval & " F  ; " & val2 & " C" & vbNewLine & Now)

                End If
            Else
                e_C7PcbTempCt = 0

            End If

        End If

        If My.Settings.e_C7FetTmpCheck = True Then
            Dim val2 As Decimal = (ToShort(ReturnedRegisters7(31)) / 10)
            Dim fval As Decimal = Math.Round((val2 * 9 / 5) + 32, 1)
            If My.Settings.e_C7FetAboveCheck = True And val2 > My.Settings.e_C7FetTmpUpDn Then
                If e_C7FetTempCt < My.Settings.e_EmSendCtUpDn Then
                    e_C7FetTempCt = e_C7FetTempCt + 1
                    e_mailSend(My.Settings.e_C7FetNameText & "  High Temperature Warning", My.Settings.e_C7FetNameText & "    High Temperature Warning   " & vbNewLine & "Temperature =  " & fval & " F  ; " & val2 & " C" & vbNewLine & Now)

                End If

            ElseIf My.Settings.e_C7FetAboveCheck = False And val2 < My.Settings.e_C7FetTmpUpDn Then
                If e_C7FetTempCt < My.Settings.e_EmSendCtUpDn Then
                    e_C7FetTempCt = e_C7FetTempCt + 1
                    e_mailSend(My.Settings.e_C7FetNameText & "  Low Temperature Warning", My.Settings.e_C7FetNameText & "    Low Temperature Warning   " & vbNewLine & "Temperature =  " & fval & " F  ; " & val2 & " C" & vbNewLine & Now)

                End If
            Else
                ' The FET counter resets only in this block, so each sensor has its own email
                ' limit, independent of the others.
                e_C7FetTempCt = 0

            End If

        End If

    End Sub

#End Region
#Region "uupdate F labels"

    ''' <summary>
    ''' Shows the Celsius setpoint converted to Fahrenheit to one decimal place, for example 40 C
    ''' gives 104 F.
    ''' </summary>
    Private Sub e_C6BatTmpUpDn_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e_C6BatTmpUpDn.ValueChanged
        C6BatFLabel.Text = Math.Round(((e_C6BatTmpUpDn.Value * 9 / 5) + 32), 1) & " F"

    End Sub
    Private Sub e_C6PcbTmpUpDn_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e_C6PcbTmpUpDn.ValueChanged
        C6PcbFLabel.Text = Math.Round(((e_C6PcbTmpUpDn.Value * 9 / 5) + 32), 1) & " F"

    End Sub
    Private Sub e_C6FetTmpUpDn_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e_C6FetTmpUpDn.ValueChanged
        C6FetFLabel.Text = Math.Round(((e_C6FetTmpUpDn.Value * 9 / 5) + 32), 1) & " F"

    End Sub

    Private Sub e_C7BatTmpUpDn_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e_C7BatTmpUpDn.ValueChanged
        C7BatFLabel.Text = Math.Round(((e_C7BatTmpUpDn.Value * 9 / 5) + 32), 1) & " F"

    End Sub
    Private Sub e_C7PcbTmpUpDn_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e_C7PcbTmpUpDn.ValueChanged
        C7PcbFLabel.Text = Math.Round(((e_C7PcbTmpUpDn.Value * 9 / 5) + 32), 1) & " F"

    End Sub
    Private Sub e_C7FetTmpUpDn_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e_C7FetTmpUpDn.ValueChanged
        C7FetFLabel.Text = Math.Round(((e_C7FetTmpUpDn.Value * 9 / 5) + 32), 1) & " F"

    End Sub
#End Region
    ''' <summary>
    ''' Recomputes all six Fahrenheit labels, so they match the spin boxes whenever the form is
    ''' shown and not only after a value is edited.
    ''' </summary>
    Private Sub EmailSend_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        C6BatFLabel.Text = Math.Round(((e_C6BatTmpUpDn.Value * 9 / 5) + 32), 1) & " F"
        C6PcbFLabel.Text = Math.Round(((e_C6PcbTmpUpDn.Value * 9 / 5) + 32), 1) & " F"
        C6FetFLabel.Text = Math.Round(((e_C6FetTmpUpDn.Value * 9 / 5) + 32), 1) & " F"
        C7BatFLabel.Text = Math.Round(((e_C7BatTmpUpDn.Value * 9 / 5) + 32), 1) & " F"
        C7PcbFLabel.Text = Math.Round(((e_C7PcbTmpUpDn.Value * 9 / 5) + 32), 1) & " F"
        C7FetFLabel.Text = Math.Round(((e_C7FetTmpUpDn.Value * 9 / 5) + 32), 1) & " F"
    End Sub
End Class
