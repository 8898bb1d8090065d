Partial Class ProgramMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgramMain))
        '
        'C5DataWbAhRemaing
        '
        Me.ToolTipConnect.SetToolTip(Me.C5DataWbAhRemaing, "WbJrAmpHourRemaing")
        '
        'C5WbJrAmpHourRemaingLabel
        '
        Me.C5WbJrAmpHourRemaingLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5WbJrAmpHourRemaingLabel.AutoSize = True
        Me.C5WbJrAmpHourRemaingLabel.BackColor = System.Drawing.Color.DarkGray
        Me.C5WbJrAmpHourRemaingLabel.ForeColor = System.Drawing.Color.Black
        Me.C5WbJrAmpHourRemaingLabel.Location = New System.Drawing.Point(196, 0)
        Me.C5WbJrAmpHourRemaingLabel.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C5WbJrAmpHourRemaingLabel.Name = "C5WbJrAmpHourRemaingLabel"
        Me.C5WbJrAmpHourRemaingLabel.Size = New System.Drawing.Size(50, 13)
        Me.C5WbJrAmpHourRemaingLabel.TabIndex = 116
        Me.C5WbJrAmpHourRemaingLabel.Text = "Wb Rem"
        Me.C5WbJrAmpHourRemaingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C5WbJrAmpHourRemaingLabel, "WbJrAmpHourRemaing")
        '
        'ConectLedBox6
        '
        Me.ConectLedBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBox6.Image = CType(resources.GetObject("ConectLedBox6.Image"), System.Drawing.Image)
        Me.ConectLedBox6.Location = New System.Drawing.Point(1, 26)
        Me.ConectLedBox6.Name = "ConectLedBox6"
        Me.ConectLedBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBox6.Size = New System.Drawing.Size(15, 15)
        Me.ConectLedBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConectLedBox6.TabIndex = 107
        Me.ConectLedBox6.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConectLedBox6, "Device Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  = Update OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yellow  = Update Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'AUX2LedRedC6Box
        '
        Me.AUX2LedRedC6Box.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUX2LedRedC6Box.Image = My.Resources.Resources.led_red
        Me.AUX2LedRedC6Box.Location = New System.Drawing.Point(47, 2)
        Me.AUX2LedRedC6Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX2LedRedC6Box.Name = "AUX2LedRedC6Box"
        Me.AUX2LedRedC6Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX2LedRedC6Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX2LedRedC6Box.TabIndex = 101
        Me.AUX2LedRedC6Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX2LedRedC6Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Greay =WbJr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'AUX1LedRedC6Box
        '
        Me.AUX1LedRedC6Box.Image = My.Resources.Resources.led_red
        Me.AUX1LedRedC6Box.Location = New System.Drawing.Point(5, 2)
        Me.AUX1LedRedC6Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX1LedRedC6Box.Name = "AUX1LedRedC6Box"
        Me.AUX1LedRedC6Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX1LedRedC6Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX1LedRedC6Box.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUX1LedRedC6Box.TabIndex = 101
        Me.AUX1LedRedC6Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX1LedRedC6Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active")
        '
        'C6Data0Wb
        '
        Me.C6Data0Wb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C6Data0Wb.AutoSize = True
        Me.C6Data0Wb.BackColor = System.Drawing.Color.LightGray
        Me.C6Data0Wb.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6Data0Wb.Location = New System.Drawing.Point(59, 16)
        Me.C6Data0Wb.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C6Data0Wb.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C6Data0Wb.Name = "C6Data0Wb"
        Me.C6Data0Wb.Size = New System.Drawing.Size(56, 13)
        Me.C6Data0Wb.TabIndex = 111
        Me.C6Data0Wb.Text = "Wb6"
        Me.C6Data0Wb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C6Data0Wb, "WbJr Shunt Amps" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   + Amps To Battery" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   - Amps From Battery")
        '
        'C6DataWbAhRemaing
        '
        Me.C6DataWbAhRemaing.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6DataWbAhRemaing.AutoSize = True
        Me.C6DataWbAhRemaing.BackColor = System.Drawing.Color.LightGray
        Me.C6DataWbAhRemaing.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6DataWbAhRemaing.Location = New System.Drawing.Point(196, 16)
        Me.C6DataWbAhRemaing.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C6DataWbAhRemaing.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C6DataWbAhRemaing.Name = "C6DataWbAhRemaing"
        Me.C6DataWbAhRemaing.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C6DataWbAhRemaing.Size = New System.Drawing.Size(50, 13)
        Me.C6DataWbAhRemaing.TabIndex = 115
        Me.C6DataWbAhRemaing.Text = "Ah Rem"
        Me.C6DataWbAhRemaing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C6DataWbAhRemaing, "WbJrAmpHourRemaing")
        '
        'C6WbJrAmpHourRemaingLabel
        '
        Me.C6WbJrAmpHourRemaingLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6WbJrAmpHourRemaingLabel.AutoSize = True
        Me.C6WbJrAmpHourRemaingLabel.BackColor = System.Drawing.Color.DarkGray
        Me.C6WbJrAmpHourRemaingLabel.ForeColor = System.Drawing.Color.Black
        Me.C6WbJrAmpHourRemaingLabel.Location = New System.Drawing.Point(196, 0)
        Me.C6WbJrAmpHourRemaingLabel.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C6WbJrAmpHourRemaingLabel.Name = "C6WbJrAmpHourRemaingLabel"
        Me.C6WbJrAmpHourRemaingLabel.Size = New System.Drawing.Size(50, 13)
        Me.C6WbJrAmpHourRemaingLabel.TabIndex = 116
        Me.C6WbJrAmpHourRemaingLabel.Text = "Wb Rem"
        Me.C6WbJrAmpHourRemaingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C6WbJrAmpHourRemaingLabel, "WbJrAmpHourRemaing")
        '
        'ConectLedBox7
        '
        Me.ConectLedBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBox7.Image = CType(resources.GetObject("ConectLedBox7.Image"), System.Drawing.Image)
        Me.ConectLedBox7.Location = New System.Drawing.Point(1, 25)
        Me.ConectLedBox7.Name = "ConectLedBox7"
        Me.ConectLedBox7.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBox7.Size = New System.Drawing.Size(15, 15)
        Me.ConectLedBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConectLedBox7.TabIndex = 107
        Me.ConectLedBox7.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConectLedBox7, "Device Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  = Update OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yellow  = Update Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'AUX2LedRedC7Box
        '
        Me.AUX2LedRedC7Box.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUX2LedRedC7Box.Image = My.Resources.Resources.led_red
        Me.AUX2LedRedC7Box.Location = New System.Drawing.Point(47, 2)
        Me.AUX2LedRedC7Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX2LedRedC7Box.Name = "AUX2LedRedC7Box"
        Me.AUX2LedRedC7Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX2LedRedC7Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX2LedRedC7Box.TabIndex = 101
        Me.AUX2LedRedC7Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX2LedRedC7Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Greay =WbJr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'AUX1LedRedC7Box
        '
        Me.AUX1LedRedC7Box.Image = My.Resources.Resources.led_red
        Me.AUX1LedRedC7Box.Location = New System.Drawing.Point(5, 2)
        Me.AUX1LedRedC7Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX1LedRedC7Box.Name = "AUX1LedRedC7Box"
        Me.AUX1LedRedC7Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX1LedRedC7Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX1LedRedC7Box.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUX1LedRedC7Box.TabIndex = 101
        Me.AUX1LedRedC7Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX1LedRedC7Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active")
        '
        'C7Data0Wb
        '
        Me.C7Data0Wb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C7Data0Wb.AutoSize = True
        Me.C7Data0Wb.BackColor = System.Drawing.Color.LightGray
        Me.C7Data0Wb.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7Data0Wb.Location = New System.Drawing.Point(59, 16)
        Me.C7Data0Wb.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C7Data0Wb.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C7Data0Wb.Name = "C7Data0Wb"
        Me.C7Data0Wb.Size = New System.Drawing.Size(56, 13)
        Me.C7Data0Wb.TabIndex = 111
        Me.C7Data0Wb.Text = "Wb7"
        Me.C7Data0Wb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C7Data0Wb, "WbJr Shunt Amps" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   + Amps To Battery" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   - Amps From Battery")
        '
        'C7DataWbAhRemaing
        '
        Me.C7DataWbAhRemaing.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7DataWbAhRemaing.AutoSize = True
        Me.C7DataWbAhRemaing.BackColor = System.Drawing.Color.LightGray
        Me.C7DataWbAhRemaing.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7DataWbAhRemaing.Location = New System.Drawing.Point(196, 16)
        Me.C7DataWbAhRemaing.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C7DataWbAhRemaing.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C7DataWbAhRemaing.Name = "C7DataWbAhRemaing"
        Me.C7DataWbAhRemaing.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C7DataWbAhRemaing.Size = New System.Drawing.Size(50, 13)
        Me.C7DataWbAhRemaing.TabIndex = 115
        Me.C7DataWbAhRemaing.Text = "Ah Rem"
        Me.C7DataWbAhRemaing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C7DataWbAhRemaing, "WbJrAmpHourRemaing")
        '
        'C7WbJrAmpHourRemaingLabel
        '
        Me.C7WbJrAmpHourRemaingLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7WbJrAmpHourRemaingLabel.AutoSize = True
        Me.C7WbJrAmpHourRemaingLabel.BackColor = System.Drawing.Color.DarkGray
        Me.C7WbJrAmpHourRemaingLabel.ForeColor = System.Drawing.Color.Black
        Me.C7WbJrAmpHourRemaingLabel.Location = New System.Drawing.Point(196, 0)
        Me.C7WbJrAmpHourRemaingLabel.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C7WbJrAmpHourRemaingLabel.Name = "C7WbJrAmpHourRemaingLabel"
        Me.C7WbJrAmpHourRemaingLabel.Size = New System.Drawing.Size(50, 13)
        Me.C7WbJrAmpHourRemaingLabel.TabIndex = 116
        Me.C7WbJrAmpHourRemaingLabel.Text = "Wb Rem"
        Me.C7WbJrAmpHourRemaingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C7WbJrAmpHourRemaingLabel, "WbJrAmpHourRemaing")
        '
        'TableLayoutPanelMainDevices
        '
        Me.TableLayoutPanelMainDevices.AutoSize = True
        Me.TableLayoutPanelMainDevices.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelMainDevices.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelMainDevices.ColumnCount = 1
        Me.TableLayoutPanelMainDevices.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelMainDevices.Controls.Add(Me.Classic4GroupBox, 0, 5)
        Me.TableLayoutPanelMainDevices.Controls.Add(Me.Classic1GroupBox, 0, 0)
        Me.TableLayoutPanelMainDevices.Controls.Add(Me.Classic3GroupBox, 0, 4)
        Me.TableLayoutPanelMainDevices.Controls.Add(Me.OutbackGroupBox1, 0, 2)
        Me.TableLayoutPanelMainDevices.Controls.Add(Me.Classic2GroupBox, 0, 3)
        Me.TableLayoutPanelMainDevices.Controls.Add(Me.ConextGroupBox1, 0, 1)
        Me.TableLayoutPanelMainDevices.Controls.Add(Me.Classic5GroupBox, 0, 6)
        Me.TableLayoutPanelMainDevices.Controls.Add(Me.Classic6GroupBox, 0, 7)
        Me.TableLayoutPanelMainDevices.Controls.Add(Me.Classic7GroupBox, 0, 8)
        Me.TableLayoutPanelMainDevices.Location = New System.Drawing.Point(112, 8)
        Me.TableLayoutPanelMainDevices.Name = "TableLayoutPanelMainDevices"
        Me.TableLayoutPanelMainDevices.RowCount = 9
        Me.TableLayoutPanelMainDevices.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelMainDevices.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelMainDevices.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelMainDevices.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelMainDevices.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelMainDevices.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelMainDevices.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelMainDevices.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelMainDevices.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelMainDevices.Size = New System.Drawing.Size(720, 657)
        Me.TableLayoutPanelMainDevices.TabIndex = 107
        '
        'ConextGroupBox1
        '
        Me.ConextGroupBox1.AutoSize = True
        Me.ConextGroupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ConextGroupBox1.Controls.Add(Me.InverterStatusPictureBox)
        Me.ConextGroupBox1.Controls.Add(Me.GridOnPictureBox)
        Me.ConextGroupBox1.Controls.Add(Me.ConectLedBoxConext)
        Me.ConextGroupBox1.Controls.Add(Me.ConextTableLayoutPanel1)
        Me.ConextGroupBox1.ForeColor = System.Drawing.Color.Lavender
        Me.ConextGroupBox1.Location = New System.Drawing.Point(3, 76)
        Me.ConextGroupBox1.MaximumSize = New System.Drawing.Size(0, 67)
        Me.ConextGroupBox1.MinimumSize = New System.Drawing.Size(0, 67)
        Me.ConextGroupBox1.Name = "ConextGroupBox1"
        Me.ConextGroupBox1.Size = New System.Drawing.Size(678, 67)
        Me.ConextGroupBox1.TabIndex = 107
        Me.ConextGroupBox1.TabStop = False
        Me.ConextGroupBox1.Text = "Conext XW"
        Me.ConextGroupBox1.Visible = False
        '
        'ConextTableLayoutPanel1
        '
        Me.ConextTableLayoutPanel1.AutoSize = True
        Me.ConextTableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ConextTableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.ConextTableLayoutPanel1.ColumnCount = 13
        Me.ConextTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ConextTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ConextTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ConextTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ConextTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ConextTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ConextTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ConextTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ConextTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ConextTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ConextTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.ConextTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ConextTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextWarn_Faults_Label, 12, 0)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat4Label, 4, 0)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat9Label, 11, 0)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat7Label, 7, 0)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat5Label, 5, 0)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat7, 7, 1)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat6, 6, 1)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat9, 11, 1)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat0Label, 0, 0)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat0, 0, 1)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat2Label, 2, 0)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat2, 2, 1)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat3Label, 3, 0)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat1Label, 1, 0)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat3, 3, 1)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat1, 1, 1)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat4, 4, 1)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat5, 5, 1)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextWarn_Err_LayoutPanel, 12, 1)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat6Label, 6, 0)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat10GenLabel, 9, 0)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat10_Gen_LedBox, 9, 1)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat8Label, 8, 0)
        Me.ConextTableLayoutPanel1.Controls.Add(Me.ConextDat8, 8, 1)
        Me.ConextTableLayoutPanel1.Location = New System.Drawing.Point(14, 21)
        Me.ConextTableLayoutPanel1.Name = "ConextTableLayoutPanel1"
        Me.ConextTableLayoutPanel1.RowCount = 2
        Me.ConextTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.ConextTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.ConextTableLayoutPanel1.Size = New System.Drawing.Size(658, 32)
        Me.ConextTableLayoutPanel1.TabIndex = 106
        '
        'ConextDat4Label
        '
        Me.ConextDat4Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat4Label.AutoSize = True
        Me.ConextDat4Label.BackColor = System.Drawing.Color.DarkGray
        Me.ConextDat4Label.ForeColor = System.Drawing.Color.Black
        Me.ConextDat4Label.Location = New System.Drawing.Point(220, 0)
        Me.ConextDat4Label.Name = "ConextDat4Label"
        Me.ConextDat4Label.Size = New System.Drawing.Size(44, 13)
        Me.ConextDat4Label.TabIndex = 115
        Me.ConextDat4Label.Text = "Dat4"
        Me.ConextDat4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextDat9Label
        '
        Me.ConextDat9Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat9Label.AutoSize = True
        Me.ConextDat9Label.BackColor = System.Drawing.Color.DarkGray
        Me.ConextDat9Label.ForeColor = System.Drawing.Color.Black
        Me.ConextDat9Label.Location = New System.Drawing.Point(562, 0)
        Me.ConextDat9Label.Name = "ConextDat9Label"
        Me.ConextDat9Label.Size = New System.Drawing.Size(38, 13)
        Me.ConextDat9Label.TabIndex = 104
        Me.ConextDat9Label.Text = "Dat9"
        Me.ConextDat9Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextDat9
        '
        Me.ConextDat9.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ConextDat9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat9.AutoSize = True
        Me.ConextDat9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConextDat9.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextDat9.Location = New System.Drawing.Point(562, 17)
        Me.ConextDat9.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ConextDat9.MinimumSize = New System.Drawing.Size(38, 0)
        Me.ConextDat9.Name = "ConextDat9"
        Me.ConextDat9.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ConextDat9.Size = New System.Drawing.Size(38, 13)
        Me.ConextDat9.TabIndex = 107
        Me.ConextDat9.Text = "Dat9"
        Me.ConextDat9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextDat0Label
        '
        Me.ConextDat0Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat0Label.AutoSize = True
        Me.ConextDat0Label.BackColor = System.Drawing.Color.DarkGray
        Me.ConextDat0Label.ForeColor = System.Drawing.Color.Black
        Me.ConextDat0Label.Location = New System.Drawing.Point(3, 0)
        Me.ConextDat0Label.MaximumSize = New System.Drawing.Size(0, 44)
        Me.ConextDat0Label.Name = "ConextDat0Label"
        Me.ConextDat0Label.Size = New System.Drawing.Size(38, 13)
        Me.ConextDat0Label.TabIndex = 110
        Me.ConextDat0Label.Text = "Dat0"
        Me.ConextDat0Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextDat0
        '
        Me.ConextDat0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat0.AutoSize = True
        Me.ConextDat0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConextDat0.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextDat0.Location = New System.Drawing.Point(3, 17)
        Me.ConextDat0.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ConextDat0.MinimumSize = New System.Drawing.Size(38, 0)
        Me.ConextDat0.Name = "ConextDat0"
        Me.ConextDat0.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ConextDat0.Size = New System.Drawing.Size(38, 13)
        Me.ConextDat0.TabIndex = 104
        Me.ConextDat0.Text = "Dat0"
        Me.ConextDat0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextDat2Label
        '
        Me.ConextDat2Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat2Label.AutoSize = True
        Me.ConextDat2Label.BackColor = System.Drawing.Color.DarkGray
        Me.ConextDat2Label.ForeColor = System.Drawing.Color.Black
        Me.ConextDat2Label.Location = New System.Drawing.Point(103, 0)
        Me.ConextDat2Label.Name = "ConextDat2Label"
        Me.ConextDat2Label.Size = New System.Drawing.Size(50, 13)
        Me.ConextDat2Label.TabIndex = 108
        Me.ConextDat2Label.Text = "W Grid"
        Me.ConextDat2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextDat2
        '
        Me.ConextDat2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat2.AutoSize = True
        Me.ConextDat2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConextDat2.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextDat2.Location = New System.Drawing.Point(103, 17)
        Me.ConextDat2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ConextDat2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ConextDat2.Name = "ConextDat2"
        Me.ConextDat2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ConextDat2.Size = New System.Drawing.Size(50, 13)
        Me.ConextDat2.TabIndex = 109
        Me.ConextDat2.Text = "Dat2"
        Me.ConextDat2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextDat3Label
        '
        Me.ConextDat3Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat3Label.AutoSize = True
        Me.ConextDat3Label.BackColor = System.Drawing.Color.DarkGray
        Me.ConextDat3Label.ForeColor = System.Drawing.Color.Black
        Me.ConextDat3Label.Location = New System.Drawing.Point(159, 0)
        Me.ConextDat3Label.MaximumSize = New System.Drawing.Size(0, 44)
        Me.ConextDat3Label.Name = "ConextDat3Label"
        Me.ConextDat3Label.Size = New System.Drawing.Size(55, 13)
        Me.ConextDat3Label.TabIndex = 4
        Me.ConextDat3Label.Text = "VA Grid In"
        Me.ConextDat3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextDat1Label
        '
        Me.ConextDat1Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat1Label.AutoSize = True
        Me.ConextDat1Label.BackColor = System.Drawing.Color.DarkGray
        Me.ConextDat1Label.ForeColor = System.Drawing.Color.Black
        Me.ConextDat1Label.Location = New System.Drawing.Point(47, 0)
        Me.ConextDat1Label.Name = "ConextDat1Label"
        Me.ConextDat1Label.Size = New System.Drawing.Size(50, 13)
        Me.ConextDat1Label.TabIndex = 5
        Me.ConextDat1Label.Text = "Dat1"
        Me.ConextDat1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextDat3
        '
        Me.ConextDat3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat3.AutoSize = True
        Me.ConextDat3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConextDat3.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextDat3.Location = New System.Drawing.Point(159, 17)
        Me.ConextDat3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ConextDat3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ConextDat3.Name = "ConextDat3"
        Me.ConextDat3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ConextDat3.Size = New System.Drawing.Size(55, 13)
        Me.ConextDat3.TabIndex = 20
        Me.ConextDat3.Text = "Dat3"
        Me.ConextDat3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextDat1
        '
        Me.ConextDat1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat1.AutoSize = True
        Me.ConextDat1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConextDat1.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextDat1.Location = New System.Drawing.Point(47, 17)
        Me.ConextDat1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ConextDat1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ConextDat1.Name = "ConextDat1"
        Me.ConextDat1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ConextDat1.Size = New System.Drawing.Size(50, 13)
        Me.ConextDat1.TabIndex = 19
        Me.ConextDat1.Text = "Dat1"
        Me.ConextDat1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextDat4
        '
        Me.ConextDat4.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ConextDat4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConextDat4.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextDat4.Location = New System.Drawing.Point(220, 17)
        Me.ConextDat4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ConextDat4.MinimumSize = New System.Drawing.Size(38, 0)
        Me.ConextDat4.Name = "ConextDat4"
        Me.ConextDat4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ConextDat4.Size = New System.Drawing.Size(44, 13)
        Me.ConextDat4.TabIndex = 116
        Me.ConextDat4.Text = "Dat4"
        Me.ConextDat4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextDat8Label
        '
        Me.ConextDat8Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat8Label.AutoSize = True
        Me.ConextDat8Label.BackColor = System.Drawing.Color.DarkGray
        Me.ConextDat8Label.ForeColor = System.Drawing.Color.Black
        Me.ConextDat8Label.Location = New System.Drawing.Point(450, 0)
        Me.ConextDat8Label.Name = "ConextDat8Label"
        Me.ConextDat8Label.Size = New System.Drawing.Size(62, 13)
        Me.ConextDat8Label.TabIndex = 9
        Me.ConextDat8Label.Text = "Dat8"
        Me.ConextDat8Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextDat8
        '
        Me.ConextDat8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat8.AutoSize = True
        Me.ConextDat8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConextDat8.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextDat8.Location = New System.Drawing.Point(450, 17)
        Me.ConextDat8.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ConextDat8.MinimumSize = New System.Drawing.Size(62, 0)
        Me.ConextDat8.Name = "ConextDat8"
        Me.ConextDat8.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ConextDat8.Size = New System.Drawing.Size(62, 13)
        Me.ConextDat8.TabIndex = 18
        Me.ConextDat8.Text = "Dat8"
        Me.ConextDat8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Classic5GroupBox
        '
        Me.Classic5GroupBox.AutoSize = True
        Me.Classic5GroupBox.Controls.Add(Me.ConectLedBox5)
        Me.Classic5GroupBox.Controls.Add(Me.TableLayoutPanel7)
        Me.Classic5GroupBox.ForeColor = System.Drawing.Color.Lavender
        Me.Classic5GroupBox.Location = New System.Drawing.Point(3, 441)
        Me.Classic5GroupBox.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Classic5GroupBox.MinimumSize = New System.Drawing.Size(0, 67)
        Me.Classic5GroupBox.Name = "Classic5GroupBox"
        Me.Classic5GroupBox.Size = New System.Drawing.Size(714, 67)
        Me.Classic5GroupBox.TabIndex = 109
        Me.Classic5GroupBox.TabStop = False
        Me.Classic5GroupBox.Text = "Classic  Five"
        Me.Classic5GroupBox.Visible = False
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.AutoSize = True
        Me.TableLayoutPanel7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel7.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel7.ColumnCount = 13
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel7.Controls.Add(Me.C5L7, 12, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.CL5AUG_TableLayoutPanel, 9, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.C5L5, 8, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.C5L4, 7, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.AUXC5Label, 9, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.C5L3, 6, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.C5L2, 5, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.C5L1, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.C5Data1, 4, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.C5Data5, 8, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.C5Data3, 6, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.C5Data4, 7, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.C5Data2, 5, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.C5L6, 11, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.C5Data6, 11, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.C5Data7, 12, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.C5LBatv, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.C5LChrgStatLab, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.C5DatBatVolt, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.C5DataChrState, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.C5L0, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.C5Data0Wb, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.C5DataWbAhRemaing, 3, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.C5WbJrAmpHourRemaingLabel, 3, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(13, 26)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(695, 30)
        Me.TableLayoutPanel7.TabIndex = 106
        '
        'C5L7
        '
        Me.C5L7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5L7.AutoSize = True
        Me.C5L7.BackColor = System.Drawing.Color.DarkGray
        Me.C5L7.ForeColor = System.Drawing.Color.Black
        Me.C5L7.Location = New System.Drawing.Point(649, 0)
        Me.C5L7.Name = "C5L7"
        Me.C5L7.Size = New System.Drawing.Size(43, 13)
        Me.C5L7.TabIndex = 104
        Me.C5L7.Text = "Label7"
        Me.C5L7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL5AUG_TableLayoutPanel
        '
        Me.CL5AUG_TableLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CL5AUG_TableLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.CL5AUG_TableLayoutPanel.ColumnCount = 2
        Me.CL5AUG_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL5AUG_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL5AUG_TableLayoutPanel.Controls.Add(Me.AUX2LedRedC5Box, 1, 0)
        Me.CL5AUG_TableLayoutPanel.Controls.Add(Me.AUX1LedRedC5Box, 0, 0)
        Me.CL5AUG_TableLayoutPanel.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL5AUG_TableLayoutPanel.Location = New System.Drawing.Point(529, 15)
        Me.CL5AUG_TableLayoutPanel.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CL5AUG_TableLayoutPanel.Name = "CL5AUG_TableLayoutPanel"
        Me.CL5AUG_TableLayoutPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CL5AUG_TableLayoutPanel.RowCount = 1
        Me.CL5AUG_TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.CL5AUG_TableLayoutPanel.Size = New System.Drawing.Size(64, 14)
        Me.CL5AUG_TableLayoutPanel.TabIndex = 106
        '
        'C5L5
        '
        Me.C5L5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5L5.AutoSize = True
        Me.C5L5.BackColor = System.Drawing.Color.DarkGray
        Me.C5L5.ForeColor = System.Drawing.Color.Black
        Me.C5L5.Location = New System.Drawing.Point(476, 0)
        Me.C5L5.Name = "C5L5"
        Me.C5L5.Size = New System.Drawing.Size(50, 13)
        Me.C5L5.TabIndex = 8
        Me.C5L5.Text = "Label5"
        Me.C5L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5L4
        '
        Me.C5L4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5L4.AutoSize = True
        Me.C5L4.BackColor = System.Drawing.Color.DarkGray
        Me.C5L4.ForeColor = System.Drawing.Color.Black
        Me.C5L4.Location = New System.Drawing.Point(420, 0)
        Me.C5L4.Name = "C5L4"
        Me.C5L4.Size = New System.Drawing.Size(50, 13)
        Me.C5L4.TabIndex = 7
        Me.C5L4.Text = "Label4"
        Me.C5L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUXC5Label
        '
        Me.AUXC5Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUXC5Label.BackColor = System.Drawing.Color.DarkGray
        Me.AUXC5Label.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXC5Label.ForeColor = System.Drawing.Color.Black
        Me.AUXC5Label.Location = New System.Drawing.Point(532, 0)
        Me.AUXC5Label.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUXC5Label.Name = "AUXC5Label"
        Me.AUXC5Label.Size = New System.Drawing.Size(58, 13)
        Me.AUXC5Label.TabIndex = 101
        Me.AUXC5Label.Text = "1.AUX.2"
        Me.AUXC5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5L3
        '
        Me.C5L3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5L3.AutoSize = True
        Me.C5L3.BackColor = System.Drawing.Color.DarkGray
        Me.C5L3.ForeColor = System.Drawing.Color.Black
        Me.C5L3.Location = New System.Drawing.Point(364, 0)
        Me.C5L3.Name = "C5L3"
        Me.C5L3.Size = New System.Drawing.Size(50, 13)
        Me.C5L3.TabIndex = 6
        Me.C5L3.Text = "Label3"
        Me.C5L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5L2
        '
        Me.C5L2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5L2.AutoSize = True
        Me.C5L2.BackColor = System.Drawing.Color.DarkGray
        Me.C5L2.ForeColor = System.Drawing.Color.Black
        Me.C5L2.Location = New System.Drawing.Point(308, 0)
        Me.C5L2.Name = "C5L2"
        Me.C5L2.Size = New System.Drawing.Size(50, 13)
        Me.C5L2.TabIndex = 5
        Me.C5L2.Text = "Label2"
        Me.C5L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5L1
        '
        Me.C5L1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5L1.AutoSize = True
        Me.C5L1.BackColor = System.Drawing.Color.DarkGray
        Me.C5L1.ForeColor = System.Drawing.Color.Black
        Me.C5L1.Location = New System.Drawing.Point(252, 0)
        Me.C5L1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C5L1.Name = "C5L1"
        Me.C5L1.Size = New System.Drawing.Size(50, 13)
        Me.C5L1.TabIndex = 4
        Me.C5L1.Text = "Label1"
        Me.C5L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5Data1
        '
        Me.C5Data1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5Data1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C5Data1.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5Data1.Location = New System.Drawing.Point(252, 16)
        Me.C5Data1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C5Data1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C5Data1.Name = "C5Data1"
        Me.C5Data1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C5Data1.Size = New System.Drawing.Size(50, 13)
        Me.C5Data1.TabIndex = 20
        Me.C5Data1.Text = "Dat1"
        Me.C5Data1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5Data5
        '
        Me.C5Data5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5Data5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C5Data5.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5Data5.Location = New System.Drawing.Point(476, 16)
        Me.C5Data5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C5Data5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C5Data5.Name = "C5Data5"
        Me.C5Data5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C5Data5.Size = New System.Drawing.Size(50, 13)
        Me.C5Data5.TabIndex = 16
        Me.C5Data5.Text = "Dat5"
        Me.C5Data5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5Data3
        '
        Me.C5Data3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5Data3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C5Data3.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5Data3.Location = New System.Drawing.Point(364, 16)
        Me.C5Data3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C5Data3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C5Data3.Name = "C5Data3"
        Me.C5Data3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C5Data3.Size = New System.Drawing.Size(50, 13)
        Me.C5Data3.TabIndex = 15
        Me.C5Data3.Text = "Dat3"
        Me.C5Data3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5Data4
        '
        Me.C5Data4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5Data4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C5Data4.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5Data4.Location = New System.Drawing.Point(420, 16)
        Me.C5Data4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C5Data4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C5Data4.Name = "C5Data4"
        Me.C5Data4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C5Data4.Size = New System.Drawing.Size(50, 13)
        Me.C5Data4.TabIndex = 14
        Me.C5Data4.Text = "Dat4"
        Me.C5Data4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5Data2
        '
        Me.C5Data2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5Data2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C5Data2.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5Data2.Location = New System.Drawing.Point(308, 16)
        Me.C5Data2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C5Data2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C5Data2.Name = "C5Data2"
        Me.C5Data2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C5Data2.Size = New System.Drawing.Size(50, 13)
        Me.C5Data2.TabIndex = 19
        Me.C5Data2.Text = "Dat2"
        Me.C5Data2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5L6
        '
        Me.C5L6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5L6.AutoSize = True
        Me.C5L6.BackColor = System.Drawing.Color.DarkGray
        Me.C5L6.ForeColor = System.Drawing.Color.Black
        Me.C5L6.Location = New System.Drawing.Point(596, 0)
        Me.C5L6.Name = "C5L6"
        Me.C5L6.Size = New System.Drawing.Size(47, 13)
        Me.C5L6.TabIndex = 9
        Me.C5L6.Text = "Label6"
        Me.C5L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5Data6
        '
        Me.C5Data6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5Data6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C5Data6.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5Data6.Location = New System.Drawing.Point(596, 16)
        Me.C5Data6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C5Data6.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C5Data6.Name = "C5Data6"
        Me.C5Data6.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C5Data6.Size = New System.Drawing.Size(47, 13)
        Me.C5Data6.TabIndex = 18
        Me.C5Data6.Text = "Dat6"
        Me.C5Data6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5Data7
        '
        Me.C5Data7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C5Data7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5Data7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C5Data7.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5Data7.Location = New System.Drawing.Point(649, 16)
        Me.C5Data7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C5Data7.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C5Data7.Name = "C5Data7"
    End Sub
End Class
