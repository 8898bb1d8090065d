' Sends alert emails over SMTP and holds the dialog where the email settings are shown and saved.
' Each check method reads the latest inverter or charge-controller values, compares them with
' thresholds in My.Settings, and calls e_mailSend when a condition starts, continues or clears.
' State shared across calls lives in form-level flags and counters such as e_PowerOut,
' e_XwLowBatCt and e_C1LowBat, so the checks are meant to be called repeatedly on a schedule.
' e_mailSend reports failure only through ExceptionMessageE_mail, which it clears at the start of
' every call, so callers must read it right after the call.
Imports GNSystems.ModBus
Imports System.IO

Partial Public Class EmailSend
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets each optional device's group box visible only when its Add setting is on, then titles
    ''' every box with the configured device name; the Classic 1 box is not toggled here.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '****************  XW
        If My.Settings.AddConextCheckbox Then
            e_XWSettingsGroupBox.Visible = True
        Else
            e_XWSettingsGroupBox.Visible = False
        End If

        '******* Classic 6

        If My.Settings.AddSixthClassic_Check Then
            e_C6SettingsGroupBox.Visible = True
        Else
            e_C6SettingsGroupBox.Visible = False
        End If

        '******* Classic 7

        If My.Settings.AddSeventhClassic_Check Then
            e_C7SettingsGroupBox.Visible = True
        Else
            e_C7SettingsGroupBox.Visible = False
        End If


        e_C1SettingsGroupBox.Text = My.Settings.Classic1Name & "  Email Settings       Send Email For"
        e_XWSettingsGroupBox.Text = My.Settings.ConextXw1Name & "  Email Settings       Send Email For"
        e_C6SettingsGroupBox.Text = My.Settings.Classic6_Name & "  Email Settings       Send Email For"
        e_C7SettingsGroupBox.Text = My.Settings.Classic7_Name & "  Email Settings       Send Email For"
    End Sub

    ''' <summary>
    ''' e_mailSend runs synchronously on the UI thread, so the wait cursor stays up for the whole
    ''' send. In test mode nothing is sent, but "Test Message Sent" still appears after the preview
    ''' box, because no error is recorded.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Send test email
        Using mystrx As New MemoryStream(My.Resources.waitconnect), waitCursor As New Cursor(mystrx)
            Cursor.Current = waitCursor
            e_mailSubject = "My Energy System Alert Test Email "
            e_mailMessage = "Test Email, For: Energy System Alert"
            e_mailSend(e_mailSubject, e_mailMessage)
            Cursor.Current = Cursors.Default
        End Using
        If ExceptionMessageE_mail = "" Then
            MsgBox("Test Message Sent")
        Else
            MsgBox("Test Message Error" & vbCr & ExceptionMessageE_mail)

        End If
    End Sub

    ''' <summary>
    ''' Failures are not thrown to the caller: the exception text goes into ExceptionMessageE_mail,
    ''' which is empty after a successful send or test-mode preview.
    ''' </summary>
    Friend Sub e_mailSend(ByVal emailSubject As String, ByVal emailMassage As String)
        Dim message As Net.Mail.MailMessage = Nothing
        Dim smtp As Net.Mail.SmtpClient = Nothing


        ' Clearing the field first means the value a caller reads always belongs to this call, not
        ' an earlier one.
        ExceptionMessageE_mail = ""
        e_mailSubject = emailSubject
        e_mailMessage = emailMassage

        Try
            smtp = New Net.Mail.SmtpClient
            message = New Net.Mail.MailMessage

            smtp.UseDefaultCredentials = False
            smtp.Credentials = New Net.NetworkCredential(My.Settings.e_mailusername, My.Settings.e_mailpassword)
            ' CInt throws if the port setting is not numeric; the Catch then records it like any
            ' send error.
            smtp.Port = CInt(My.Settings.e_mailSmtpPort)
            smtp.EnableSsl = My.Settings.e_mailEnableSsl
            smtp.Host = My.Settings.e_mailSmtpHost

            message = New Net.Mail.MailMessage
            message.From = New Net.Mail.MailAddress(My.Settings.e_mailFromAdd, My.Settings.e_mailFromText)
            message.[To].Add(My.Settings.e_mailTo)
            ' A second recipient is optional; an empty setting adds nothing, since
            ' MailAddressCollection.Add rejects an empty address.
            If My.Settings.e_mailTo2 = "" Then
            Else
            message.To.Add(My.Settings.e_mailTo2)
            End If
            message.Subject = e_mailSubject
            message.IsBodyHtml = False 'plain text message body
            message.Body = e_mailMessage

            ' Test mode shows what would be sent but only lists the first recipient.
            If My.Settings.e_testmodeCheck Then
                MsgBox("Test Mode" & vbCr & "Mail Sent Would Have Been Sent" _
                        & vbCr & "To: " & My.Settings.e_mailTo _
                        & vbCr & "Subject: " & e_mailSubject _
                        & vbCr & "Text: " & e_mailMessage)

            Else
                smtp.Send(message)
            End If

        Catch ex As Exception
            ExceptionMessageE_mail = ex.ToString
            If My.Settings.e_testmodeCheck Then
                MsgBox("Email Error  " & vbCr & ex.ToString)
            End If

            ' Exit Sub inside Catch still runs the Finally block, so both objects are disposed on
            ' every path.
            Exit Sub
        Finally
            If message IsNot Nothing Then message.Dispose()
            If smtp IsNot Nothing Then smtp.Dispose()
        End Try
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Only OK persists the settings to disk; Cancel closes without calling Save.
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Friend Sub e_checkGridOut()
        Dim e_GridIn As Decimal
        e_GridIn = ConextData.RegistersValuesConext(0).GridVoltIN
        Try

            ' Once an outage is flagged, its delay has passed and the grid is still down, each call
            ' sends one failure mail until e_XwPowerOutCt reaches e_EmSendCtUpDn.
            If e_PowerOut And e_GridIn <= 210 And Now > e_gridTimeOut And e_XwPowerOutCt < My.Settings.e_EmSendCtUpDn Then
                e_XwPowerOutCt = e_XwPowerOutCt + 1
                e_mailSend("Grid Power Failure   ", "Grid Power Failure   " & Now)
            ElseIf e_GridIn < 210 And e_PowerOut = False Then
                e_PowerOut = True
                e_gridTimeOut = Now
                e_gridTimeOut = e_gridTimeOut.AddMinutes(CDbl(My.Settings.e_GridOutDelayUpDn))

            ElseIf e_GridIn > 210 And e_PowerOut And e_XwPowerOutCt > 0 And My.Settings.e_gridUpCheck Then
                e_mailSend("Grid Power Back Up   ", "Grid Power Back Up   " & Now)
                e_XwPowerOutCt = 0
                e_PowerOut = False
            ElseIf e_GridIn > 210 Then
                e_XwPowerOutCt = 0
                e_PowerOut = False
            End If

        Catch ex As Exception
            ExceptionMessageE_mail = ex.ToString
        End Try


    End Sub

    Friend Sub e_checkXwLowBat()
        Dim e_XwBat As Decimal
        e_XwBat = ConextData.RegistersValuesConext(0).BatteryV
        Try

            ' The first two low readings (counter 0 and 1) only count, so a brief sag does not
            ' alert. From counter 2 each call sends one mail, and the latch is set on the call
            ' where the counter equals e_EmSendCtUpDn + 1. With a limit of 3, mails go out at
            ' counters 2, 3 and 4, three in all, and then stop.
            If e_XwBat < My.Settings.e_XwLowBatteryVoltUpDn And e_XwLowBat = False Then
                If e_XwLowBatCt >= 2 Then
                    If e_XwLowBatCt = My.Settings.e_EmSendCtUpDn + 1 Then
                        e_XwLowBat = True
                    End If
                    e_XwLowBatCt = e_XwLowBatCt + 1
                    e_mailSend(My.Settings.ConextXw1Name & "   Low Battery ", My.Settings.ConextXw1Name & "    Low Battery    " + ControlChars.NewLine & Now & ControlChars.NewLine & "Battery Volts =  " & e_XwBat)

                Else
                    e_XwLowBatCt = e_XwLowBatCt + 1
                End If

            ElseIf (e_XwBat > (My.Settings.e_XwLowBatteryVoltUpDn + My.Settings.e_XwLowBatteryVoltUpDn * 0.1)) And e_XwLowBat And My.Settings.e_XwbatUpCheck Then
                e_mailSend(My.Settings.ConextXw1Name & "   Battery UP 10%", My.Settings.ConextXw1Name & "    Battery Back UP 10%   " + ControlChars.NewLine & Now & ControlChars.NewLine & "Battery Volts =  " & e_XwBat)
                e_XwLowBat = False
                e_XwLowBatCt = 0
            ElseIf (e_XwBat > (My.Settings.e_XwLowBatteryVoltUpDn + My.Settings.e_XwLowBatteryVoltUpDn * 0.1)) Then
                e_XwLowBat = False
                e_XwLowBatCt = 0

            End If
        Catch ex As Exception
            ExceptionMessageE_mail = ex.ToString
        End Try
    End Sub

    ''' <summary>
    ''' Edge-triggered: one mail when Faults turns true, and the flag blocks repeats until Faults
    ''' has been seen false again.
    ''' </summary>
    Friend Sub e_checkXwError()
        If ConextData.RegistersValuesConext(0).Faults = True And e_XwError = False Then
            e_mailSend("Xw Inverter Fault", "Xw Inverter Fault   " & Now & ControlChars.NewLine & "Load AC Watts =  " & ConextData.RegistersValuesConext(0).LoadAcW & ControlChars.NewLine & "Load AC Voltage =  " & ConextData.RegistersValuesConext(0).AcVoltLoad & ControlChars.NewLine & "Grid AC Voltage =  " & ConextData.RegistersValuesConext(0).GridVoltIN & ControlChars.NewLine & "Inverter Status =  " & ConextData.RegistersValuesConext(0).InvertStat & ControlChars.NewLine & "Battery Volts =  " & ConextData.RegistersValuesConext(0).BatteryV)
            e_XwError = True
        ElseIf ConextData.RegistersValuesConext(0).Faults = False And e_XwError = True Then 'This sets ready to send an email if there is another error
            e_XwError = False
        End If
    End Sub

    Friend Sub e_checkC1LowBat()
        Dim e_C1Bat As Decimal
        ' Register 13 holds battery voltage in tenths, so a raw 523 becomes 52.3 V; the logic
        ' below matches the Xw battery check.
        e_C1Bat = ReturnedRegisters1(13) / 10
        Try

            If e_C1Bat < My.Settings.e_C1LowBatteryVoltUpDn And e_C1LowBat = False Then
                If e_C1LowBatCt >= 2 Then
                    If e_C1LowBatCt = My.Settings.e_EmSendCtUpDn + 1 Then
                        e_C1LowBat = True
                    End If
                    e_C1LowBatCt = e_C1LowBatCt + 1
                    e_mailSend(My.Settings.Classic1Name & "   Low Battery ", My.Settings.Classic1Name & "    Low Battery    " + ControlChars.NewLine & Now & ControlChars.NewLine & "Battery Volts =  " & e_C1Bat)

                Else
                    e_C1LowBatCt = e_C1LowBatCt + 1
                End If

            ElseIf (e_C1Bat > (My.Settings.e_C1LowBatteryVoltUpDn + My.Settings.e_C1LowBatteryVoltUpDn * 0.1)) And e_C1LowBat And My.Settings.e_C1batUpCheck Then
                e_mailSend(My.Settings.Classic1Name & "   Battery UP 10%", My.Settings.Classic1Name & "    Battery Back UP 10%   " + ControlChars.NewLine & Now & ControlChars.NewLine & "Battery Volts =  " & e_C1Bat)
                e_C1LowBat = False
                e_C1LowBatCt = 0
            ElseIf (e_C1Bat > (My.Settings.e_C1LowBatteryVoltUpDn + My.Settings.e_C1LowBatteryVoltUpDn * 0.1)) Then
                e_C1LowBat = False
                e_C1LowBatCt = 0
            End If
        Catch ex As Exception
            ExceptionMessageE_mail = ex.ToString
        End Try
    End Sub
    Friend Sub e_checkC6LowBat()
        Dim e_C6Bat As Decimal
        ' Same scaling and counting as the Classic 1 check, using the Classic 6 registers,
        ' threshold, counter and latch.
        e_C6Bat = ReturnedRegisters6(13) / 10
        Try

            If e_C6Bat < My.Settings.e_C6LowBatteryVoltUpDn And e_C6LowBat = False Then
                If e_C6LowBatCt >= 2 Then
                    If e_C6LowBatCt = My.Settings.e_EmSendCtUpDn + 1 Then
                        e_C6LowBat = True
                    End If
                    e_C6LowBatCt = e_C6LowBatCt + 1
                    e_mailSend(My.Settings.Classic6_Name & "   Low Battery ", My.Settings.Classic6_Name & "    Low Battery    " + ControlChars.NewLine & Now & ControlChars.NewLine & "Battery Volts =  " & e_C6Bat)

                Else
                    e_C6LowBatCt = e_C6LowBatCt + 1
                End If

            ElseIf (e_C6Bat > (My.Settings.e_C6LowBatteryVoltUpDn + My.Settings.e_C6LowBatteryVoltUpDn * 0.1)) And e_C6LowBat And My.Settings.e_C6batUpCheck Then
                e_mailSend(My.Settings.Classic6_Name & "   Battery UP 10%", My.Settings.Classic6_Name & "    Battery Back UP 10%   " + ControlChars.NewLine & Now & ControlChars.NewLine & "Battery Volts =  " & e_C6Bat)
                e_C6LowBat = False
                e_C6LowBatCt = 0
            ElseIf (e_C6Bat > (My.Settings.e_C6LowBatteryVoltUpDn + My.Settings.e_C6LowBatteryVoltUpDn * 0.1)) Then
                e_C6LowBat = False
                e_C6LowBatCt = 0
            End If
        Catch ex As Exception
            ExceptionMessageE_mail = ex.ToString
        End Try
    End Sub

End Class
