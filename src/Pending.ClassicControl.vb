' PLACEHOLDER (issue 4 helper replaces this file, then deletes it)
Module PendingClassicControl
    Public Function WriteAux12ClassicValue(ByVal unit As Integer, ByVal mode As Integer, ByVal cachedRegister As Integer, ByVal auxNumber As Integer) As Integer
        Return -1
    End Function
    Public Sub AutoAux1_CheckIfC1()
    End Sub
    Public Function ConnectToClassic(ByVal ip As String, ByVal port As Integer) As Integer
        Return 0
    End Function
    Public Sub DisconnectClassic()
    End Sub
    Public Function SetWriteLockPassword(ByVal password As String) As Integer
        Return 0
    End Function
    Public Function GetLastCProgramError() As String
        Return ""
    End Function
    Public Function writeCLrFlag4354(ByVal logNumber As Integer) As Integer
        Return -4
    End Function
End Module
Partial Class DeviceControlDialog
    Private Sub UpdateAux12RadioButtons(ByVal unit As Integer, ByVal registerValue As Integer)
    End Sub
End Class
