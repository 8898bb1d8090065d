<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClearClassicLogs1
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.InfoBottomTextLabel2 = New System.Windows.Forms.Label()
        Me.InfoTopTextLabel1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanelOkC = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.ClearLogsCat1Button1 = New System.Windows.Forms.Button()
        Me.ClearLogsCat2Button2 = New System.Windows.Forms.Button()
        Me.ClearLogsCat3Button3 = New System.Windows.Forms.Button()
        Me.ClearLogsCat4Button4 = New System.Windows.Forms.Button()
        Me.ClearLogsCat5Button5 = New System.Windows.Forms.Button()
        Me.ClearLogsCat6Button6 = New System.Windows.Forms.Button()
        Me.ClearLogsCat7Button7 = New System.Windows.Forms.Button()
        Me.ToolTipConnect = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanelOkC.SuspendLayout()
        Me.SuspendLayout()
        '
        'InfoBottomTextLabel2
        '
        Me.InfoBottomTextLabel2.AllowDrop = True
        Me.InfoBottomTextLabel2.AutoSize = True
        Me.InfoBottomTextLabel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel3.SetColumnSpan(Me.InfoBottomTextLabel2, 3)
        Me.InfoBottomTextLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBottomTextLabel2.ForeColor = System.Drawing.Color.Yellow
        Me.InfoBottomTextLabel2.Location = New System.Drawing.Point(3, 3)
        Me.InfoBottomTextLabel2.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoBottomTextLabel2.Name = "InfoBottomTextLabel2"
        Me.InfoBottomTextLabel2.Size = New System.Drawing.Size(11, 13)
        Me.InfoBottomTextLabel2.TabIndex = 2
        Me.InfoBottomTextLabel2.Text = "."
        '
        'InfoTopTextLabel1
        '
        Me.InfoTopTextLabel1.AutoSize = True
        Me.InfoTopTextLabel1.BackColor = System.Drawing.Color.Transparent
        Me.InfoTopTextLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoTopTextLabel1.ForeColor = System.Drawing.Color.Black
        Me.InfoTopTextLabel1.Location = New System.Drawing.Point(30, 9)
        Me.InfoTopTextLabel1.Name = "InfoTopTextLabel1"
        Me.InfoTopTextLabel1.Size = New System.Drawing.Size(14, 13)
        Me.InfoTopTextLabel1.TabIndex = 1
        Me.InfoTopTextLabel1.Text = ">"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanelOkC, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.InfoBottomTextLabel2, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(2, 154)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(456, 96)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'TableLayoutPanelOkC
        '
        Me.TableLayoutPanelOkC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelOkC.ColumnCount = 2
        Me.TableLayoutPanelOkC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelOkC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelOkC.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanelOkC.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanelOkC.Location = New System.Drawing.Point(157, 64)
        Me.TableLayoutPanelOkC.Name = "TableLayoutPanelOkC"
        Me.TableLayoutPanelOkC.RowCount = 1
        Me.TableLayoutPanelOkC.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelOkC.Size = New System.Drawing.Size(141, 29)
        Me.TableLayoutPanelOkC.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.OK_Button.ForeColor = System.Drawing.Color.Black
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(64, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.ForeColor = System.Drawing.Color.Black
        Me.Cancel_Button.Location = New System.Drawing.Point(73, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(65, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'ClearLogsCat1Button1
        '
        Me.ClearLogsCat1Button1.BackColor = System.Drawing.Color.AliceBlue
        Me.ClearLogsCat1Button1.ForeColor = System.Drawing.Color.Black
        Me.ClearLogsCat1Button1.Location = New System.Drawing.Point(33, 25)
        Me.ClearLogsCat1Button1.Name = "ClearLogsCat1Button1"
        Me.ClearLogsCat1Button1.Size = New System.Drawing.Size(187, 23)
        Me.ClearLogsCat1Button1.TabIndex = 3
        Me.ClearLogsCat1Button1.Text = "Clear DAILY LOGS"
        Me.ToolTipConnect.SetToolTip(Me.ClearLogsCat1Button1, "Click To Clear")
        Me.ClearLogsCat1Button1.UseVisualStyleBackColor = False
        '
        'ClearLogsCat2Button2
        '
        Me.ClearLogsCat2Button2.BackColor = System.Drawing.Color.AliceBlue
        Me.ClearLogsCat2Button2.ForeColor = System.Drawing.Color.Black
        Me.ClearLogsCat2Button2.Location = New System.Drawing.Point(240, 25)
        Me.ClearLogsCat2Button2.Name = "ClearLogsCat2Button2"
        Me.ClearLogsCat2Button2.Size = New System.Drawing.Size(187, 23)
        Me.ClearLogsCat2Button2.TabIndex = 4
        Me.ClearLogsCat2Button2.Text = "Clear HOURLY /MINUTELY LOGS"
        Me.ToolTipConnect.SetToolTip(Me.ClearLogsCat2Button2, "Click To Clear")
        Me.ClearLogsCat2Button2.UseVisualStyleBackColor = False
        '
        'ClearLogsCat3Button3
        '
        Me.ClearLogsCat3Button3.BackColor = System.Drawing.Color.AliceBlue
        Me.ClearLogsCat3Button3.ForeColor = System.Drawing.Color.Black
        Me.ClearLogsCat3Button3.Location = New System.Drawing.Point(33, 54)
        Me.ClearLogsCat3Button3.Name = "ClearLogsCat3Button3"
        Me.ClearLogsCat3Button3.Size = New System.Drawing.Size(187, 23)
        Me.ClearLogsCat3Button3.TabIndex = 5
        Me.ClearLogsCat3Button3.Text = "Clear LIFETIME KW-HOURS"
        Me.ToolTipConnect.SetToolTip(Me.ClearLogsCat3Button3, "Click To Clear")
        Me.ClearLogsCat3Button3.UseVisualStyleBackColor = False
        '
        'ClearLogsCat4Button4
        '
        Me.ClearLogsCat4Button4.BackColor = System.Drawing.Color.AliceBlue
        Me.ClearLogsCat4Button4.ForeColor = System.Drawing.Color.Black
        Me.ClearLogsCat4Button4.Location = New System.Drawing.Point(240, 54)
        Me.ClearLogsCat4Button4.Name = "ClearLogsCat4Button4"
        Me.ClearLogsCat4Button4.Size = New System.Drawing.Size(187, 23)
        Me.ClearLogsCat4Button4.TabIndex = 6
        Me.ClearLogsCat4Button4.Text = "Clear LIFETIME AMP-HOURS"
        Me.ToolTipConnect.SetToolTip(Me.ClearLogsCat4Button4, "Click To Clear")
        Me.ClearLogsCat4Button4.UseVisualStyleBackColor = False
        '
        'ClearLogsCat5Button5
        '
        Me.ClearLogsCat5Button5.BackColor = System.Drawing.Color.AliceBlue
        Me.ClearLogsCat5Button5.ForeColor = System.Drawing.Color.Black
        Me.ClearLogsCat5Button5.Location = New System.Drawing.Point(33, 83)
        Me.ClearLogsCat5Button5.Name = "ClearLogsCat5Button5"
        Me.ClearLogsCat5Button5.Size = New System.Drawing.Size(187, 23)
        Me.ClearLogsCat5Button5.TabIndex = 7
        Me.ClearLogsCat5Button5.Text = "Clear Whizbang Junior NET AMP-HRS"
        Me.ToolTipConnect.SetToolTip(Me.ClearLogsCat5Button5, "Click To Clear")
        Me.ClearLogsCat5Button5.UseVisualStyleBackColor = False
        '
        'ClearLogsCat6Button6
        '
        Me.ClearLogsCat6Button6.BackColor = System.Drawing.Color.AliceBlue
        Me.ClearLogsCat6Button6.ForeColor = System.Drawing.Color.Black
        Me.ClearLogsCat6Button6.Location = New System.Drawing.Point(240, 83)
        Me.ClearLogsCat6Button6.Name = "ClearLogsCat6Button6"
        Me.ClearLogsCat6Button6.Size = New System.Drawing.Size(187, 23)
        Me.ClearLogsCat6Button6.TabIndex = 8
        Me.ClearLogsCat6Button6.Text = "Clear WB Jr POSITIVE AMP-HRS"
        Me.ClearLogsCat6Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipConnect.SetToolTip(Me.ClearLogsCat6Button6, "Click To Clear")
        Me.ClearLogsCat6Button6.UseVisualStyleBackColor = False
        '
        'ClearLogsCat7Button7
        '
        Me.ClearLogsCat7Button7.BackColor = System.Drawing.Color.AliceBlue
        Me.ClearLogsCat7Button7.ForeColor = System.Drawing.Color.Black
        Me.ClearLogsCat7Button7.Location = New System.Drawing.Point(136, 112)
        Me.ClearLogsCat7Button7.Name = "ClearLogsCat7Button7"
        Me.ClearLogsCat7Button7.Size = New System.Drawing.Size(187, 23)
        Me.ClearLogsCat7Button7.TabIndex = 9
        Me.ClearLogsCat7Button7.Text = "Clear WB Jr NEGATIVE AMP-HRS"
        Me.ToolTipConnect.SetToolTip(Me.ClearLogsCat7Button7, "Click To Clear")
        Me.ClearLogsCat7Button7.UseVisualStyleBackColor = False
        '
        'ToolTipConnect
        '
        Me.ToolTipConnect.AutomaticDelay = 1
        Me.ToolTipConnect.AutoPopDelay = 2000
        Me.ToolTipConnect.InitialDelay = 1
        Me.ToolTipConnect.IsBalloon = True
        Me.ToolTipConnect.ReshowDelay = 0
        Me.ToolTipConnect.ShowAlways = True
        '
        'ClearClassicLogs1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = My.Resources.Resources.Bluetool2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(463, 265)
        Me.Controls.Add(Me.ClearLogsCat7Button7)
        Me.Controls.Add(Me.ClearLogsCat6Button6)
        Me.Controls.Add(Me.ClearLogsCat5Button5)
        Me.Controls.Add(Me.ClearLogsCat4Button4)
        Me.Controls.Add(Me.ClearLogsCat3Button3)
        Me.Controls.Add(Me.ClearLogsCat2Button2)
        Me.Controls.Add(Me.ClearLogsCat1Button1)
        Me.Controls.Add(Me.InfoTopTextLabel1)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ClearClassicLogs1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Clear Classic Logs"
        Me.TopMost = True
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanelOkC.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InfoBottomTextLabel2 As System.Windows.Forms.Label
    Friend WithEvents InfoTopTextLabel1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanelOkC As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ClearLogsCat1Button1 As System.Windows.Forms.Button
    Friend WithEvents ClearLogsCat2Button2 As System.Windows.Forms.Button
    Friend WithEvents ClearLogsCat3Button3 As System.Windows.Forms.Button
    Friend WithEvents ClearLogsCat4Button4 As System.Windows.Forms.Button
    Friend WithEvents ClearLogsCat5Button5 As System.Windows.Forms.Button
    Friend WithEvents ClearLogsCat6Button6 As System.Windows.Forms.Button
    Friend WithEvents ClearLogsCat7Button7 As System.Windows.Forms.Button
    Friend WithEvents ToolTipConnect As System.Windows.Forms.ToolTip

End Class
