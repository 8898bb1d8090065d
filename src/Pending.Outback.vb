' PLACEHOLDER (issue 6 helper replaces this file, then deletes it)
Partial Class ProgramMain
    Public Sub CountDownTimerStart(ByVal seconds As Integer)
    End Sub
End Class
Partial Class ProgramMain
    Friend Sub GetOutbackData()
    End Sub
End Class
Partial Class DeviceControlDialog
    Private Sub SetOutbackRadios()
    End Sub
End Class
