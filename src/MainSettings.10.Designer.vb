Partial Class MainSettings
    Inherits System.Windows.Forms.Form

End Class
