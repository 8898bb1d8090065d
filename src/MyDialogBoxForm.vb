''' <summary>
''' The program's message box: set MyDialogBoxMsg and MyDialogBoxType, then ShowDialog.
''' Types: 0 info, 1 question yes/no, 2 fatal error, 3 disconnect, 4 non fatal error.
''' </summary>
Public Class MyDialogBoxForm

    Public MyDialogBoxMsg As String = ""
    Public MyDialogBoxType As Integer

    Private Sub MyDialogBoxForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MsgLabel.Text = MyDialogBoxMsg
        Select Case MyDialogBoxType
            Case 1
                Me.Text = "Question"
            Case 2
                Me.Text = "Fatal Error"
            Case 3
                Me.Text = "Disconnected"
            Case 4
                Me.Text = "Error"
            Case Else
                Me.Text = "Information"
        End Select
        ' A question answers Yes or No, every other kind OK.
        If MyDialogBoxType = 1 Then
            OK_Button.Text = "Yes"
            OK_Button.DialogResult = DialogResult.Yes
        Else
            OK_Button.Text = "OK"
            OK_Button.DialogResult = DialogResult.OK
        End If
        No_Button.Visible = (MyDialogBoxType = 1)
    End Sub

End Class
