' PLACEHOLDER (issue 3 helper replaces this file, then deletes it)
Partial Class MainSettings
    Private Sub ResetMainFormDataText()
    End Sub
End Class
Partial Class ProgramMain
    Friend Sub GetOtherClassics()
    End Sub
End Class
