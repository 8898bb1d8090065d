<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XwKwhOffsetSettings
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GridInUpDown = New System.Windows.Forms.NumericUpDown()
        Me.GridOutUpDown = New System.Windows.Forms.NumericUpDown()
        Me.GridIn2UpDown = New System.Windows.Forms.NumericUpDown()
        Me.GridOut2UpDown = New System.Windows.Forms.NumericUpDown()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        CType(Me.GridInUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridOutUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridIn2UpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridOut2UpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.Label1.Text = "XW1 Life Kwh Grid In Offset"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 20)
        Me.Label2.Text = "XW1 Life Kwh Grid Out Offset"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 20)
        Me.Label3.Text = "XW2 Life Kwh Grid In Offset"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 20)
        Me.Label4.Text = "XW2 Life Kwh Grid Out Offset"
        '
        'GridInUpDown
        '
        Me.GridInUpDown.DecimalPlaces = 3
        Me.GridInUpDown.Location = New System.Drawing.Point(168, 12)
        Me.GridInUpDown.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.GridInUpDown.Name = "GridInUpDown"
        Me.GridInUpDown.Size = New System.Drawing.Size(100, 20)
        Me.GridInUpDown.TabIndex = 0
        '
        'GridOutUpDown
        '
        Me.GridOutUpDown.DecimalPlaces = 3
        Me.GridOutUpDown.Location = New System.Drawing.Point(168, 38)
        Me.GridOutUpDown.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.GridOutUpDown.Name = "GridOutUpDown"
        Me.GridOutUpDown.Size = New System.Drawing.Size(100, 20)
        Me.GridOutUpDown.TabIndex = 1
        '
        'GridIn2UpDown
        '
        Me.GridIn2UpDown.DecimalPlaces = 3
        Me.GridIn2UpDown.Location = New System.Drawing.Point(168, 64)
        Me.GridIn2UpDown.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.GridIn2UpDown.Name = "GridIn2UpDown"
        Me.GridIn2UpDown.Size = New System.Drawing.Size(100, 20)
        Me.GridIn2UpDown.TabIndex = 2
        '
        'GridOut2UpDown
        '
        Me.GridOut2UpDown.DecimalPlaces = 3
        Me.GridOut2UpDown.Location = New System.Drawing.Point(168, 90)
        Me.GridOut2UpDown.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.GridOut2UpDown.Name = "GridOut2UpDown"
        Me.GridOut2UpDown.Size = New System.Drawing.Size(100, 20)
        Me.GridOut2UpDown.TabIndex = 3
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(112, 122)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 4
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(193, 122)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 5
        Me.Cancel_Button.Text = "Cancel"
        '
        'XwKwhOffsetSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(282, 157)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GridInUpDown)
        Me.Controls.Add(Me.GridOutUpDown)
        Me.Controls.Add(Me.GridIn2UpDown)
        Me.Controls.Add(Me.GridOut2UpDown)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "XwKwhOffsetSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "XW Life Kwh Offset"
        CType(Me.GridInUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridOutUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridIn2UpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridOut2UpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GridInUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GridOutUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GridIn2UpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GridOut2UpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
