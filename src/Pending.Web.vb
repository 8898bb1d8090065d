' PLACEHOLDER (issue 8 helper replaces this file, then deletes it)
Partial Class ProgramMain
    Friend Sub SendEmailAlerts()
    End Sub
End Class
