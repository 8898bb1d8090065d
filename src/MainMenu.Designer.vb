<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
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
        Me.MenuLabel1 = New System.Windows.Forms.Label()
        Me.MenuLabel2 = New System.Windows.Forms.Label()
        Me.MenuLabel3 = New System.Windows.Forms.Label()
        Me.MenuLabel4 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.MenuLabel5 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.MenuClosePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.MenuClosePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuLabel1
        '
        Me.MenuLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MenuLabel1.AutoSize = True
        Me.MenuLabel1.BackColor = System.Drawing.Color.Linen
        Me.MenuLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuLabel1.ForeColor = System.Drawing.Color.Black
        Me.MenuLabel1.Location = New System.Drawing.Point(5, 5)
        Me.MenuLabel1.Margin = New System.Windows.Forms.Padding(4)
        Me.MenuLabel1.Name = "MenuLabel1"
        Me.MenuLabel1.Size = New System.Drawing.Size(120, 15)
        Me.MenuLabel1.TabIndex = 0
        Me.MenuLabel1.Text = " Basic Setup"
        Me.MenuLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuLabel2
        '
        Me.MenuLabel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MenuLabel2.AutoSize = True
        Me.MenuLabel2.BackColor = System.Drawing.Color.Linen
        Me.MenuLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuLabel2.ForeColor = System.Drawing.Color.Black
        Me.MenuLabel2.Location = New System.Drawing.Point(5, 28)
        Me.MenuLabel2.Margin = New System.Windows.Forms.Padding(4)
        Me.MenuLabel2.Name = "MenuLabel2"
        Me.MenuLabel2.Size = New System.Drawing.Size(120, 15)
        Me.MenuLabel2.TabIndex = 2
        Me.MenuLabel2.Text = " Device Control"
        Me.MenuLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuLabel3
        '
        Me.MenuLabel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MenuLabel3.AutoSize = True
        Me.MenuLabel3.BackColor = System.Drawing.Color.Linen
        Me.MenuLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuLabel3.ForeColor = System.Drawing.Color.Black
        Me.MenuLabel3.Location = New System.Drawing.Point(5, 51)
        Me.MenuLabel3.Margin = New System.Windows.Forms.Padding(4)
        Me.MenuLabel3.Name = "MenuLabel3"
        Me.MenuLabel3.Size = New System.Drawing.Size(120, 15)
        Me.MenuLabel3.TabIndex = 3
        Me.MenuLabel3.Text = " Advanced Settings"
        Me.MenuLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuLabel4
        '
        Me.MenuLabel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MenuLabel4.AutoSize = True
        Me.MenuLabel4.BackColor = System.Drawing.Color.Linen
        Me.MenuLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuLabel4.ForeColor = System.Drawing.Color.Black
        Me.MenuLabel4.Location = New System.Drawing.Point(5, 74)
        Me.MenuLabel4.Margin = New System.Windows.Forms.Padding(4)
        Me.MenuLabel4.Name = "MenuLabel4"
        Me.MenuLabel4.Size = New System.Drawing.Size(120, 15)
        Me.MenuLabel4.TabIndex = 4
        Me.MenuLabel4.Text = "  Help"
        Me.MenuLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.MenuLabel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MenuLabel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MenuLabel3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MenuLabel4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.MenuLabel5, 0, 4)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(132, 117)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'MenuLabel5
        '
        Me.MenuLabel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MenuLabel5.AutoSize = True
        Me.MenuLabel5.BackColor = System.Drawing.Color.Linen
        Me.MenuLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuLabel5.ForeColor = System.Drawing.Color.Black
        Me.MenuLabel5.Location = New System.Drawing.Point(5, 97)
        Me.MenuLabel5.Margin = New System.Windows.Forms.Padding(4)
        Me.MenuLabel5.Name = "MenuLabel5"
        Me.MenuLabel5.Size = New System.Drawing.Size(120, 15)
        Me.MenuLabel5.TabIndex = 5
        Me.MenuLabel5.Text = "  About"
        Me.MenuLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MenuClosePictureBox1, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 1)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 134.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 134.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 134.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(162, 123)
        Me.TableLayoutPanel2.TabIndex = 6
        '
        'MenuClosePictureBox1
        '
        Me.MenuClosePictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MenuClosePictureBox1.BackColor = System.Drawing.Color.Black
        Me.MenuClosePictureBox1.BackgroundImage = My.Resources.Resources.close
        Me.MenuClosePictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.MenuClosePictureBox1.Location = New System.Drawing.Point(145, 3)
        Me.MenuClosePictureBox1.Name = "MenuClosePictureBox1"
        Me.MenuClosePictureBox1.Padding = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.MenuClosePictureBox1.Size = New System.Drawing.Size(14, 117)
        Me.MenuClosePictureBox1.TabIndex = 6
        Me.MenuClosePictureBox1.TabStop = False
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(169, 128)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MainMenu"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.MenuClosePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MenuLabel1 As System.Windows.Forms.Label
    Friend WithEvents MenuLabel2 As System.Windows.Forms.Label
    Friend WithEvents MenuLabel3 As System.Windows.Forms.Label
    Friend WithEvents MenuLabel4 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MenuClosePictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuLabel5 As System.Windows.Forms.Label
End Class
