Partial Class MainSettings
    Inherits System.Windows.Forms.Form

    Private WithEvents AxsDeviNameText As System.Windows.Forms.Label
    Private WithEvents AxsFXText As System.Windows.Forms.Label
End Class
