Partial Class EmailSend
    Inherits System.Windows.Forms.Form

End Class
