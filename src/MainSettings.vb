' Closes this form and reports Cancel to its caller when the cancel button is clicked.
Partial Public Class MainSettings
  Inherits System.Windows.Forms.Form

  Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
    Me.DialogResult = Windows.Forms.DialogResult.Cancel
    Me.Close()
  End Sub

End Class
