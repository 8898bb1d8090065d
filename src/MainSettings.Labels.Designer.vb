Partial Class MainSettings
    Inherits System.Windows.Forms.Form

    Private WithEvents C2DeviNameLabText As System.Windows.Forms.Label
    Public WithEvents SettingErrorTxtLabel As System.Windows.Forms.Label
    Private WithEvents Label30 As System.Windows.Forms.Label
End Class
