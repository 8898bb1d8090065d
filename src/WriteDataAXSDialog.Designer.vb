<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WriteDataAXSDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FieldInfoLabel = New System.Windows.Forms.Label()
        Me.NewValueTextBox = New System.Windows.Forms.TextBox()
        Me.Write_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'FieldInfoLabel
        '
        Me.FieldInfoLabel.Location = New System.Drawing.Point(12, 12)
        Me.FieldInfoLabel.Name = "FieldInfoLabel"
        Me.FieldInfoLabel.Size = New System.Drawing.Size(336, 80)
        Me.FieldInfoLabel.TabIndex = 0
        '
        'NewValueTextBox
        '
        Me.NewValueTextBox.Location = New System.Drawing.Point(12, 98)
        Me.NewValueTextBox.Name = "NewValueTextBox"
        Me.NewValueTextBox.Size = New System.Drawing.Size(336, 20)
        Me.NewValueTextBox.TabIndex = 1
        '
        'Write_Button
        '
        Me.Write_Button.Location = New System.Drawing.Point(192, 128)
        Me.Write_Button.Name = "Write_Button"
        Me.Write_Button.Size = New System.Drawing.Size(75, 23)
        Me.Write_Button.TabIndex = 2
        Me.Write_Button.Text = "Write"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(273, 128)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 3
        Me.Cancel_Button.Text = "Cancel"
        '
        'WriteDataAXSDialog
        '
        Me.AcceptButton = Me.Write_Button
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(360, 163)
        Me.Controls.Add(Me.FieldInfoLabel)
        Me.Controls.Add(Me.NewValueTextBox)
        Me.Controls.Add(Me.Write_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WriteDataAXSDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Write AXS Field"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FieldInfoLabel As System.Windows.Forms.Label
    Friend WithEvents NewValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Write_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
