Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each poll the e-mail checks that the alert settings switch on, for each device that
    ''' is added, and counts each device's failed updates towards the network-error mail.
    ''' </summary>
    Friend Sub SendEmailAlerts()
        CountMissedUpdates(C1UpdateOK, e_C1UpdateErrCt, My.Settings.e_C1NetUpErrorCheck, My.Settings.Classic1Name)
        If C1UpdateOK And My.Settings.e_C1LowBatteryCheck Then EmailSend.e_checkC1LowBat()
        If My.Settings.AddSixthClassic_Check Then
            CountMissedUpdates(C6UpdateOK, e_C6UpdateErrCt, My.Settings.e_C6NetUpErrorCheck, My.Settings.Classic6_Name)
            If C6UpdateOK And My.Settings.e_C6LowBatteryCheck Then EmailSend.e_checkC6LowBat()
            If C6UpdateOK Then EmailSend.e_checkC6Temp()
        End If
        If My.Settings.AddSeventhClassic_Check Then
            CountMissedUpdates(C7UpdateOK, e_C7UpdateErrCt, My.Settings.e_C7NetUpErrorCheck, My.Settings.Classic7_Name)
            If C7UpdateOK And My.Settings.e_C7LowBatteryCheck Then EmailSend.e_checkC7LowBat()
            If C7UpdateOK Then EmailSend.e_checkC7Temp()
        End If
        If My.Settings.AddConextCheckbox Then
            CountMissedUpdates(XwUpdateOK, e_XwUpdateErrCt, My.Settings.e_XwNetUpErrorCheck, My.Settings.ConextXw1Name)
            If My.Settings.e_gridOutCheck Then EmailSend.e_checkGridOut()
            If My.Settings.e_XwLowBatteryCheck Then EmailSend.e_checkXwLowBat()
            If My.Settings.e_XwErrorsCheck Then EmailSend.e_checkXwError()
        End If
    End Sub

    ''' <summary>
    ''' Counts failed updates in a row; the tenth sends one mail when its check is on.
    ''' </summary>
    Private Sub CountMissedUpdates(ByVal updateOK As Boolean, ByRef errCt As Integer, ByVal sendCheck As Boolean, ByVal name As String)
        If updateOK Then
            errCt = 0
        Else
            errCt = errCt + 1
            If errCt = 10 And sendCheck Then EmailSend.e_mailSend(name & "   Network Communication Error", name & "    Missed 10 Updates In A Row   " & vbNewLine & Now)
        End If
    End Sub
End Class
