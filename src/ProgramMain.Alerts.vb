Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each poll the e-mail checks that the alert settings switch on, for each device that
    ''' is added. A device's readings are checked only after a good update; a failed update counts
    ''' towards the network-error mail instead.
    ''' </summary>
    Friend Sub SendEmailAlerts()
        If CountMissedUpdates(C1UpdateOK, e_C1UpdateErrCt, My.Settings.e_C1NetUpErrorCheck, My.Settings.Classic1Name) Then
            If My.Settings.e_C1LowBatteryCheck Then EmailSend.e_checkC1LowBat()
        End If
        If My.Settings.AddSixthClassic_Check AndAlso CountMissedUpdates(C6UpdateOK, e_C6UpdateErrCt, My.Settings.e_C6NetUpErrorCheck, My.Settings.Classic6_Name) Then
            If My.Settings.e_C6LowBatteryCheck Then EmailSend.e_checkC6LowBat()
            EmailSend.e_checkC6Temp()
        End If
        If My.Settings.AddSeventhClassic_Check AndAlso CountMissedUpdates(C7UpdateOK, e_C7UpdateErrCt, My.Settings.e_C7NetUpErrorCheck, My.Settings.Classic7_Name) Then
            If My.Settings.e_C7LowBatteryCheck Then EmailSend.e_checkC7LowBat()
            EmailSend.e_checkC7Temp()
        End If
        If My.Settings.AddConextCheckbox AndAlso CountMissedUpdates(XwUpdateOK, e_XwUpdateErrCt, My.Settings.e_XwNetUpErrorCheck, My.Settings.ConextXw1Name) Then
            If My.Settings.e_gridOutCheck Then EmailSend.e_checkGridOut()
            If My.Settings.e_XwLowBatteryCheck Then EmailSend.e_checkXwLowBat()
            If My.Settings.e_XwErrorsCheck Then EmailSend.e_checkXwError()
        End If
    End Sub

    ''' <summary>
    ''' Counts failed updates in a row; the tenth sends one mail when its check is on. Returns the
    ''' update's result.
    ''' </summary>
    Private Function CountMissedUpdates(ByVal updateOK As Boolean, ByRef errCt As Integer, ByVal sendCheck As Boolean, ByVal name As String) As Boolean
        If updateOK Then
            errCt = 0
        Else
            errCt = errCt + 1
            If errCt = 10 And sendCheck Then EmailSend.e_mailSend(name & "   Network Communication Error", name & "    Missed 10 Updates In A Row   " & vbNewLine & Now)
        End If
        Return updateOK
    End Function
End Class
