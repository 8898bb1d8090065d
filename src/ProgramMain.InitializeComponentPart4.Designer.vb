Partial Class ProgramMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgramMain))
        '
        'ObBatVData
        '
        Me.ObBatVData.Size = New System.Drawing.Size(44, 13)
        Me.ObBatVData.TabIndex = 116
        Me.ObBatVData.Text = "BatV"
        Me.ObBatVData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CountDownTimeLabel
        '
        Me.CountDownTimeLabel.AutoSize = True
        Me.CountDownTimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.CountDownTimeLabel.ForeColor = System.Drawing.Color.White
        Me.CountDownTimeLabel.Location = New System.Drawing.Point(460, 1)
        Me.CountDownTimeLabel.MinimumSize = New System.Drawing.Size(10, 13)
        Me.CountDownTimeLabel.Name = "CountDownTimeLabel"
        Me.CountDownTimeLabel.Size = New System.Drawing.Size(10, 13)
        Me.CountDownTimeLabel.TabIndex = 108
        Me.ToolTipConnect.SetToolTip(Me.CountDownTimeLabel, "Outback FX Charge Timer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time left to Charge")
        '
        'ConectLedBoxConext
        '
        Me.ConectLedBoxConext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBoxConext.Image = CType(resources.GetObject("ConectLedBoxConext.Image"), System.Drawing.Image)
        Me.ConectLedBoxConext.Location = New System.Drawing.Point(1, 21)
        Me.ConectLedBoxConext.Name = "ConectLedBoxConext"
        Me.ConectLedBoxConext.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBoxConext.Size = New System.Drawing.Size(15, 15)
        Me.ConectLedBoxConext.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConectLedBoxConext.TabIndex = 107
        Me.ConectLedBoxConext.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConectLedBoxConext, "Device Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  = Update OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yellow  = Update Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_red
        Me.PictureBox6.Location = New System.Drawing.Point(186, 2)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.PictureBox6.Size = New System.Drawing.Size(12, 11)
        Me.PictureBox6.TabIndex = 101
        Me.PictureBox6.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.PictureBox6, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active")
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_red
        Me.PictureBox7.Location = New System.Drawing.Point(5, 2)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.PictureBox7.Size = New System.Drawing.Size(12, 11)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 101
        Me.PictureBox7.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.PictureBox7, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ConextFaultsLedBox
        '
        Me.ConextFaultsLedBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextFaultsLedBox.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_red
        Me.ConextFaultsLedBox.Location = New System.Drawing.Point(38, 2)
        Me.ConextFaultsLedBox.Margin = New System.Windows.Forms.Padding(2)
        Me.ConextFaultsLedBox.Name = "ConextFaultsLedBox"
        Me.ConextFaultsLedBox.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.ConextFaultsLedBox.Size = New System.Drawing.Size(12, 11)
        Me.ConextFaultsLedBox.TabIndex = 101
        Me.ConextFaultsLedBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConextFaultsLedBox, "Red =  Active Faults Check Inverter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = No Faults" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ConextWarnLedBox
        '
        Me.ConextWarnLedBox.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_yellow
        Me.ConextWarnLedBox.Location = New System.Drawing.Point(5, 2)
        Me.ConextWarnLedBox.Margin = New System.Windows.Forms.Padding(2)
        Me.ConextWarnLedBox.Name = "ConextWarnLedBox"
        Me.ConextWarnLedBox.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.ConextWarnLedBox.Size = New System.Drawing.Size(12, 11)
        Me.ConextWarnLedBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConextWarnLedBox.TabIndex = 101
        Me.ConextWarnLedBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConextWarnLedBox, "Yellow =  Active Warning Check Inverter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = No Warnings")
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(71, 51)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 4)
        Me.Label2.MinimumSize = New System.Drawing.Size(56, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 112
        Me.Label2.Text = "AxsTempF"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.Label2, "AXS AUX Tempture Probe")
        '
        'ConextWarn_Faults_Label
        '
        Me.ConextWarn_Faults_Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextWarn_Faults_Label.AutoEllipsis = True
        Me.ConextWarn_Faults_Label.AutoSize = True
        Me.ConextWarn_Faults_Label.BackColor = System.Drawing.Color.DarkGray
        Me.ConextWarn_Faults_Label.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConextWarn_Faults_Label.ForeColor = System.Drawing.Color.Black
        Me.ConextWarn_Faults_Label.Location = New System.Drawing.Point(606, 0)
        Me.ConextWarn_Faults_Label.MinimumSize = New System.Drawing.Size(36, 13)
        Me.ConextWarn_Faults_Label.Name = "ConextWarn_Faults_Label"
        Me.ConextWarn_Faults_Label.Size = New System.Drawing.Size(49, 14)
        Me.ConextWarn_Faults_Label.TabIndex = 109
        Me.ConextWarn_Faults_Label.Text = "W    F"
        Me.ConextWarn_Faults_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ConextWarn_Faults_Label, "Yellow =  Active Warning Check Inverter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = No Warnings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red =  Active Faults Check " & _
                "Inverter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = No Faults" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ConextWarn_Err_LayoutPanel
        '
        Me.ConextWarn_Err_LayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextWarn_Err_LayoutPanel.AutoSize = True
        Me.ConextWarn_Err_LayoutPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ConextWarn_Err_LayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.ConextWarn_Err_LayoutPanel.ColumnCount = 2
        Me.ConextWarn_Err_LayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.ConextWarn_Err_LayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.ConextWarn_Err_LayoutPanel.Controls.Add(Me.ConextFaultsLedBox, 1, 0)
        Me.ConextWarn_Err_LayoutPanel.Controls.Add(Me.ConextWarnLedBox, 0, 0)
        Me.ConextWarn_Err_LayoutPanel.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextWarn_Err_LayoutPanel.Location = New System.Drawing.Point(603, 16)
        Me.ConextWarn_Err_LayoutPanel.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.ConextWarn_Err_LayoutPanel.Name = "ConextWarn_Err_LayoutPanel"
        Me.ConextWarn_Err_LayoutPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ConextWarn_Err_LayoutPanel.RowCount = 1
        Me.ConextWarn_Err_LayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.ConextWarn_Err_LayoutPanel.Size = New System.Drawing.Size(55, 16)
        Me.ConextWarn_Err_LayoutPanel.TabIndex = 117
        Me.ToolTipConnect.SetToolTip(Me.ConextWarn_Err_LayoutPanel, "Yellow =  Active Warning Check Inverter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = No Warnings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red =  Active Faults Chec" & _
                "k Inverter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = No Faults" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ConextDat7Label
        '
        Me.ConextDat7Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat7Label.AutoSize = True
        Me.ConextDat7Label.BackColor = System.Drawing.Color.DarkGray
        Me.ConextDat7Label.ForeColor = System.Drawing.Color.Black
        Me.ConextDat7Label.Location = New System.Drawing.Point(394, 0)
        Me.ConextDat7Label.Name = "ConextDat7Label"
        Me.ConextDat7Label.Size = New System.Drawing.Size(50, 13)
        Me.ConextDat7Label.TabIndex = 8
        Me.ConextDat7Label.Text = "Dat7"
        Me.ConextDat7Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ConextDat7Label, "Kilowatt Hours Used  By Inverter Loads Today ")
        '
        'ConextDat6
        '
        Me.ConextDat6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConextDat6.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextDat6.Location = New System.Drawing.Point(338, 17)
        Me.ConextDat6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ConextDat6.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ConextDat6.Name = "ConextDat6"
        Me.ConextDat6.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ConextDat6.Size = New System.Drawing.Size(50, 13)
        Me.ConextDat6.TabIndex = 14
        Me.ConextDat6.Text = "Dat6"
        Me.ConextDat6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ConextDat6, "Kilowatt Hours Used From Grid Today ")
        '
        'ConextDat7
        '
        Me.ConextDat7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConextDat7.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextDat7.Location = New System.Drawing.Point(394, 17)
        Me.ConextDat7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ConextDat7.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ConextDat7.Name = "ConextDat7"
        Me.ConextDat7.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ConextDat7.Size = New System.Drawing.Size(50, 13)
        Me.ConextDat7.TabIndex = 16
        Me.ConextDat7.Text = "Dat7"
        Me.ConextDat7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ConextDat7, "Kilowatt Hours Used  By Inverter Loads Today ")
        '
        'ConextDat6Label
        '
        Me.ConextDat6Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat6Label.AutoSize = True
        Me.ConextDat6Label.BackColor = System.Drawing.Color.DarkGray
        Me.ConextDat6Label.ForeColor = System.Drawing.Color.Black
        Me.ConextDat6Label.Location = New System.Drawing.Point(338, 0)
        Me.ConextDat6Label.Name = "ConextDat6Label"
        Me.ConextDat6Label.Size = New System.Drawing.Size(50, 13)
        Me.ConextDat6Label.TabIndex = 7
        Me.ConextDat6Label.Text = "Dat6"
        Me.ConextDat6Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ConextDat6Label, "Kilowatt Hours Used From Grid Today ")
        '
        'ConextDat5Label
        '
        Me.ConextDat5Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat5Label.AutoSize = True
        Me.ConextDat5Label.BackColor = System.Drawing.Color.DarkGray
        Me.ConextDat5Label.ForeColor = System.Drawing.Color.Black
        Me.ConextDat5Label.Location = New System.Drawing.Point(270, 0)
        Me.ConextDat5Label.MinimumSize = New System.Drawing.Size(62, 0)
        Me.ConextDat5Label.Name = "ConextDat5Label"
        Me.ConextDat5Label.Size = New System.Drawing.Size(62, 13)
        Me.ConextDat5Label.TabIndex = 6
        Me.ConextDat5Label.Text = "Dat5"
        Me.ConextDat5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ConextDat5Label, "Kilowatt Hours Out To Grid Today ")
        '
        'ConextDat5
        '
        Me.ConextDat5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat5.AutoSize = True
        Me.ConextDat5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConextDat5.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextDat5.Location = New System.Drawing.Point(270, 17)
        Me.ConextDat5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ConextDat5.MinimumSize = New System.Drawing.Size(62, 0)
        Me.ConextDat5.Name = "ConextDat5"
        Me.ConextDat5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ConextDat5.Size = New System.Drawing.Size(62, 13)
        Me.ConextDat5.TabIndex = 15
        Me.ConextDat5.Text = "Dat5"
        Me.ConextDat5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ConextDat5, "Kilowatt Hours Out To Grid Today ")
        '
        'ConextDat10GenLabel
        '
        Me.ConextDat10GenLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConextDat10GenLabel.AutoSize = True
        Me.ConextDat10GenLabel.BackColor = System.Drawing.Color.DarkGray
        Me.ConextDat10GenLabel.ForeColor = System.Drawing.Color.Black
        Me.ConextDat10GenLabel.Location = New System.Drawing.Point(518, 0)
        Me.ConextDat10GenLabel.Name = "ConextDat10GenLabel"
        Me.ConextDat10GenLabel.Size = New System.Drawing.Size(36, 13)
        Me.ConextDat10GenLabel.TabIndex = 120
        Me.ConextDat10GenLabel.Text = "Dat10"
        Me.ConextDat10GenLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ConextDat10GenLabel, resources.GetString("ConextDat10GenLabel.ToolTip"))
        '
        'ConextDat10_Gen_LedBox
        '
        Me.ConextDat10_Gen_LedBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConextDat10_Gen_LedBox.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_none
        Me.ConextDat10_Gen_LedBox.Location = New System.Drawing.Point(530, 17)
        Me.ConextDat10_Gen_LedBox.Margin = New System.Windows.Forms.Padding(2)
        Me.ConextDat10_Gen_LedBox.Name = "ConextDat10_Gen_LedBox"
        Me.ConextDat10_Gen_LedBox.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.ConextDat10_Gen_LedBox.Size = New System.Drawing.Size(12, 11)
        Me.ConextDat10_Gen_LedBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConextDat10_Gen_LedBox.TabIndex = 121
        Me.ConextDat10_Gen_LedBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConextDat10_Gen_LedBox, resources.GetString("ConextDat10_Gen_LedBox.ToolTip"))
        '
        'Classic4GroupBox
        '
        Me.Classic4GroupBox.AutoSize = True
        Me.Classic4GroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Classic4GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.Classic4GroupBox.Controls.Add(Me.ConectLedBox4)
        Me.Classic4GroupBox.Controls.Add(Me.TableLayoutPanel6)
        Me.Classic4GroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Classic4GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Classic4GroupBox.ForeColor = System.Drawing.Color.Lavender
        Me.Classic4GroupBox.Location = New System.Drawing.Point(3, 368)
        Me.Classic4GroupBox.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Classic4GroupBox.MinimumSize = New System.Drawing.Size(0, 67)
        Me.Classic4GroupBox.Name = "Classic4GroupBox"
        Me.Classic4GroupBox.Size = New System.Drawing.Size(713, 67)
        Me.Classic4GroupBox.TabIndex = 108
        Me.Classic4GroupBox.TabStop = False
        Me.Classic4GroupBox.Text = "Classic Four"
        Me.ToolTipConnect.SetToolTip(Me.Classic4GroupBox, "Classic  Data")
        Me.Classic4GroupBox.Visible = False
        '
        'ConectLedBox4
        '
        Me.ConectLedBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBox4.Image = CType(resources.GetObject("ConectLedBox4.Image"), System.Drawing.Image)
        Me.ConectLedBox4.Location = New System.Drawing.Point(0, 25)
        Me.ConectLedBox4.Name = "ConectLedBox4"
        Me.ConectLedBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBox4.Size = New System.Drawing.Size(15, 15)
        Me.ConectLedBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConectLedBox4.TabIndex = 105
        Me.ConectLedBox4.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConectLedBox4, "Device Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  = Update OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yellow  = Update Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.AutoSize = True
        Me.TableLayoutPanel6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel6.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel6.ColumnCount = 13
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.Controls.Add(Me.C4L7, 12, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.CL4AUG_TableLayoutPanel, 9, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C4L5, 8, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C4L4, 7, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.AUXC4Label, 9, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C4L3, 6, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C4L2, 5, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C4L1, 4, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C4Data1, 4, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C4Data5, 8, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C4Data3, 6, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C4Data4, 7, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C4Data2, 5, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C4L6, 11, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C4Data6, 11, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C4Data7, 12, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C4LBatv, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C4LChrgStatLab, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C4DatBatVolt, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C4DataChrState, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C4L0, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.C4Data0Wb, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C4DataWbAhRemaing, 3, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C4WbJrAmpHourRemaingLabel, 3, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(12, 26)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(695, 30)
        Me.TableLayoutPanel6.TabIndex = 4
        '
        'C4L7
        '
        Me.C4L7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4L7.AutoSize = True
        Me.C4L7.BackColor = System.Drawing.Color.DarkGray
        Me.C4L7.ForeColor = System.Drawing.Color.Black
        Me.C4L7.Location = New System.Drawing.Point(649, 0)
        Me.C4L7.Name = "C4L7"
        Me.C4L7.Size = New System.Drawing.Size(43, 13)
        Me.C4L7.TabIndex = 104
        Me.C4L7.Text = "Label7"
        Me.C4L7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL4AUG_TableLayoutPanel
        '
        Me.CL4AUG_TableLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CL4AUG_TableLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.CL4AUG_TableLayoutPanel.ColumnCount = 2
        Me.CL4AUG_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL4AUG_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL4AUG_TableLayoutPanel.Controls.Add(Me.AUX2LedRedC4Box, 1, 0)
        Me.CL4AUG_TableLayoutPanel.Controls.Add(Me.AUX1LedRedC4Box, 0, 0)
        Me.CL4AUG_TableLayoutPanel.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL4AUG_TableLayoutPanel.Location = New System.Drawing.Point(529, 15)
        Me.CL4AUG_TableLayoutPanel.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CL4AUG_TableLayoutPanel.Name = "CL4AUG_TableLayoutPanel"
        Me.CL4AUG_TableLayoutPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CL4AUG_TableLayoutPanel.RowCount = 1
        Me.CL4AUG_TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.CL4AUG_TableLayoutPanel.Size = New System.Drawing.Size(64, 14)
        Me.CL4AUG_TableLayoutPanel.TabIndex = 106
        '
        'AUX2LedRedC4Box
        '
        Me.AUX2LedRedC4Box.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUX2LedRedC4Box.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_red
        Me.AUX2LedRedC4Box.Location = New System.Drawing.Point(47, 2)
        Me.AUX2LedRedC4Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX2LedRedC4Box.Name = "AUX2LedRedC4Box"
        Me.AUX2LedRedC4Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX2LedRedC4Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX2LedRedC4Box.TabIndex = 101
        Me.AUX2LedRedC4Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX2LedRedC4Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Greay =WbJr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'AUX1LedRedC4Box
        '
        Me.AUX1LedRedC4Box.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_red
        Me.AUX1LedRedC4Box.Location = New System.Drawing.Point(5, 2)
        Me.AUX1LedRedC4Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX1LedRedC4Box.Name = "AUX1LedRedC4Box"
        Me.AUX1LedRedC4Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX1LedRedC4Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX1LedRedC4Box.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUX1LedRedC4Box.TabIndex = 101
        Me.AUX1LedRedC4Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX1LedRedC4Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active")
        '
        'C4L5
        '
        Me.C4L5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4L5.AutoSize = True
        Me.C4L5.BackColor = System.Drawing.Color.DarkGray
        Me.C4L5.ForeColor = System.Drawing.Color.Black
        Me.C4L5.Location = New System.Drawing.Point(476, 0)
        Me.C4L5.Name = "C4L5"
        Me.C4L5.Size = New System.Drawing.Size(50, 13)
        Me.C4L5.TabIndex = 8
        Me.C4L5.Text = "Label5"
        Me.C4L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4L4
        '
        Me.C4L4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4L4.AutoSize = True
        Me.C4L4.BackColor = System.Drawing.Color.DarkGray
        Me.C4L4.ForeColor = System.Drawing.Color.Black
        Me.C4L4.Location = New System.Drawing.Point(420, 0)
        Me.C4L4.Name = "C4L4"
        Me.C4L4.Size = New System.Drawing.Size(50, 13)
        Me.C4L4.TabIndex = 7
        Me.C4L4.Text = "Label4"
        Me.C4L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUXC4Label
        '
        Me.AUXC4Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUXC4Label.BackColor = System.Drawing.Color.DarkGray
        Me.AUXC4Label.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXC4Label.ForeColor = System.Drawing.Color.Black
        Me.AUXC4Label.Location = New System.Drawing.Point(532, 0)
        Me.AUXC4Label.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUXC4Label.Name = "AUXC4Label"
        Me.AUXC4Label.Size = New System.Drawing.Size(58, 13)
        Me.AUXC4Label.TabIndex = 101
        Me.AUXC4Label.Text = "1.AUX.2"
        Me.AUXC4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4L3
        '
        Me.C4L3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4L3.AutoSize = True
        Me.C4L3.BackColor = System.Drawing.Color.DarkGray
        Me.C4L3.ForeColor = System.Drawing.Color.Black
        Me.C4L3.Location = New System.Drawing.Point(364, 0)
        Me.C4L3.Name = "C4L3"
        Me.C4L3.Size = New System.Drawing.Size(50, 13)
        Me.C4L3.TabIndex = 6
        Me.C4L3.Text = "Label3"
        Me.C4L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4L2
        '
        Me.C4L2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4L2.AutoSize = True
        Me.C4L2.BackColor = System.Drawing.Color.DarkGray
        Me.C4L2.ForeColor = System.Drawing.Color.Black
        Me.C4L2.Location = New System.Drawing.Point(308, 0)
        Me.C4L2.Name = "C4L2"
        Me.C4L2.Size = New System.Drawing.Size(50, 13)
        Me.C4L2.TabIndex = 5
        Me.C4L2.Text = "Label2"
        Me.C4L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4L1
        '
        Me.C4L1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4L1.AutoSize = True
        Me.C4L1.BackColor = System.Drawing.Color.DarkGray
        Me.C4L1.ForeColor = System.Drawing.Color.Black
        Me.C4L1.Location = New System.Drawing.Point(252, 0)
        Me.C4L1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C4L1.Name = "C4L1"
        Me.C4L1.Size = New System.Drawing.Size(50, 13)
        Me.C4L1.TabIndex = 4
        Me.C4L1.Text = "Label1"
        Me.C4L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4Data1
        '
        Me.C4Data1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4Data1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C4Data1.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4Data1.Location = New System.Drawing.Point(252, 16)
        Me.C4Data1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C4Data1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C4Data1.Name = "C4Data1"
        Me.C4Data1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C4Data1.Size = New System.Drawing.Size(50, 13)
        Me.C4Data1.TabIndex = 20
        Me.C4Data1.Text = "Dat1"
        Me.C4Data1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4Data5
        '
        Me.C4Data5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4Data5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C4Data5.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4Data5.Location = New System.Drawing.Point(476, 16)
        Me.C4Data5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C4Data5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C4Data5.Name = "C4Data5"
        Me.C4Data5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C4Data5.Size = New System.Drawing.Size(50, 13)
        Me.C4Data5.TabIndex = 16
        Me.C4Data5.Text = "Dat5"
        Me.C4Data5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4Data3
        '
        Me.C4Data3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4Data3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C4Data3.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4Data3.Location = New System.Drawing.Point(364, 16)
        Me.C4Data3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C4Data3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C4Data3.Name = "C4Data3"
        Me.C4Data3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C4Data3.Size = New System.Drawing.Size(50, 13)
        Me.C4Data3.TabIndex = 15
        Me.C4Data3.Text = "Dat3"
        Me.C4Data3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4Data4
        '
        Me.C4Data4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4Data4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C4Data4.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4Data4.Location = New System.Drawing.Point(420, 16)
        Me.C4Data4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C4Data4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C4Data4.Name = "C4Data4"
        Me.C4Data4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C4Data4.Size = New System.Drawing.Size(50, 13)
        Me.C4Data4.TabIndex = 14
        Me.C4Data4.Text = "Dat4"
        Me.C4Data4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4Data2
        '
        Me.C4Data2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4Data2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C4Data2.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4Data2.Location = New System.Drawing.Point(308, 16)
        Me.C4Data2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C4Data2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C4Data2.Name = "C4Data2"
        Me.C4Data2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C4Data2.Size = New System.Drawing.Size(50, 13)
        Me.C4Data2.TabIndex = 19
        Me.C4Data2.Text = "Dat2"
        Me.C4Data2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4L6
        '
        Me.C4L6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4L6.AutoSize = True
        Me.C4L6.BackColor = System.Drawing.Color.DarkGray
        Me.C4L6.ForeColor = System.Drawing.Color.Black
        Me.C4L6.Location = New System.Drawing.Point(596, 0)
        Me.C4L6.Name = "C4L6"
        Me.C4L6.Size = New System.Drawing.Size(47, 13)
        Me.C4L6.TabIndex = 9
        Me.C4L6.Text = "Label6"
        Me.C4L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4Data6
        '
        Me.C4Data6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4Data6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C4Data6.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4Data6.Location = New System.Drawing.Point(596, 16)
        Me.C4Data6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C4Data6.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C4Data6.Name = "C4Data6"
        Me.C4Data6.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C4Data6.Size = New System.Drawing.Size(47, 13)
        Me.C4Data6.TabIndex = 18
        Me.C4Data6.Text = "Dat6"
        Me.C4Data6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4Data7
        '
        Me.C4Data7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C4Data7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4Data7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C4Data7.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4Data7.Location = New System.Drawing.Point(649, 16)
        Me.C4Data7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C4Data7.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C4Data7.Name = "C4Data7"
        Me.C4Data7.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C4Data7.Size = New System.Drawing.Size(43, 13)
        Me.C4Data7.TabIndex = 107
        Me.C4Data7.Text = "Dat7"
        Me.C4Data7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4LBatv
        '
        Me.C4LBatv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4LBatv.AutoSize = True
        Me.C4LBatv.BackColor = System.Drawing.Color.DarkGray
        Me.C4LBatv.ForeColor = System.Drawing.Color.Black
        Me.C4LBatv.Location = New System.Drawing.Point(3, 0)
        Me.C4LBatv.Name = "C4LBatv"
        Me.C4LBatv.Size = New System.Drawing.Size(50, 13)
        Me.C4LBatv.TabIndex = 108
        Me.C4LBatv.Text = "Bat V"
        Me.C4LBatv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4LChrgStatLab
        '
        Me.C4LChrgStatLab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4LChrgStatLab.AutoSize = True
        Me.C4LChrgStatLab.BackColor = System.Drawing.Color.DarkGray
        Me.C4LChrgStatLab.ForeColor = System.Drawing.Color.Black
        Me.C4LChrgStatLab.Location = New System.Drawing.Point(121, 0)
        Me.C4LChrgStatLab.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C4LChrgStatLab.Name = "C4LChrgStatLab"
        Me.C4LChrgStatLab.Size = New System.Drawing.Size(69, 13)
        Me.C4LChrgStatLab.TabIndex = 110
        Me.C4LChrgStatLab.Text = "Charge State"
        Me.C4LChrgStatLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4DatBatVolt
        '
        Me.C4DatBatVolt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4DatBatVolt.AutoSize = True
        Me.C4DatBatVolt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C4DatBatVolt.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4DatBatVolt.Location = New System.Drawing.Point(3, 16)
        Me.C4DatBatVolt.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C4DatBatVolt.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C4DatBatVolt.Name = "C4DatBatVolt"
        Me.C4DatBatVolt.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C4DatBatVolt.Size = New System.Drawing.Size(50, 13)
        Me.C4DatBatVolt.TabIndex = 109
        Me.C4DatBatVolt.Text = "BatV"
        Me.C4DatBatVolt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4DataChrState
        '
        Me.C4DataChrState.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4DataChrState.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C4DataChrState.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4DataChrState.Location = New System.Drawing.Point(121, 16)
        Me.C4DataChrState.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C4DataChrState.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C4DataChrState.Name = "C4DataChrState"
        Me.C4DataChrState.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C4DataChrState.Size = New System.Drawing.Size(69, 13)
        Me.C4DataChrState.TabIndex = 104
        Me.C4DataChrState.Text = "ChrState"
        Me.C4DataChrState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4L0
        '
        Me.C4L0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4L0.AutoSize = True
        Me.C4L0.BackColor = System.Drawing.Color.DarkGray
        Me.C4L0.ForeColor = System.Drawing.Color.Black
        Me.C4L0.Location = New System.Drawing.Point(59, 0)
        Me.C4L0.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C4L0.Name = "C4L0"
        Me.C4L0.Size = New System.Drawing.Size(56, 13)
        Me.C4L0.TabIndex = 112
        Me.C4L0.Text = "Wb Amps"
        Me.C4L0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4Data0Wb
        '
        Me.C4Data0Wb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C4Data0Wb.AutoSize = True
        Me.C4Data0Wb.BackColor = System.Drawing.Color.LightGray
        Me.C4Data0Wb.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4Data0Wb.Location = New System.Drawing.Point(59, 16)
        Me.C4Data0Wb.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C4Data0Wb.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C4Data0Wb.Name = "C4Data0Wb"
        Me.C4Data0Wb.Size = New System.Drawing.Size(56, 13)
        Me.C4Data0Wb.TabIndex = 111
        Me.C4Data0Wb.Text = "Wb4"
        Me.C4Data0Wb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C4Data0Wb, "WbJr Shunt Amps" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   + Amps To Battery" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   - Amps From Battery")
        '
        'C4DataWbAhRemaing
        '
        Me.C4DataWbAhRemaing.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4DataWbAhRemaing.AutoSize = True
        Me.C4DataWbAhRemaing.BackColor = System.Drawing.Color.LightGray
        Me.C4DataWbAhRemaing.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4DataWbAhRemaing.Location = New System.Drawing.Point(196, 16)
        Me.C4DataWbAhRemaing.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C4DataWbAhRemaing.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C4DataWbAhRemaing.Name = "C4DataWbAhRemaing"
        Me.C4DataWbAhRemaing.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C4DataWbAhRemaing.Size = New System.Drawing.Size(50, 13)
        Me.C4DataWbAhRemaing.TabIndex = 115
        Me.C4DataWbAhRemaing.Text = "Ah Rem"
        Me.C4DataWbAhRemaing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C4DataWbAhRemaing, "WbJrAmpHourRemaing")
        '
        'C4WbJrAmpHourRemaingLabel
        '
        Me.C4WbJrAmpHourRemaingLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C4WbJrAmpHourRemaingLabel.AutoSize = True
        Me.C4WbJrAmpHourRemaingLabel.BackColor = System.Drawing.Color.DarkGray
        Me.C4WbJrAmpHourRemaingLabel.ForeColor = System.Drawing.Color.Black
        Me.C4WbJrAmpHourRemaingLabel.Location = New System.Drawing.Point(196, 0)
        Me.C4WbJrAmpHourRemaingLabel.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C4WbJrAmpHourRemaingLabel.Name = "C4WbJrAmpHourRemaingLabel"
        Me.C4WbJrAmpHourRemaingLabel.Size = New System.Drawing.Size(50, 13)
        Me.C4WbJrAmpHourRemaingLabel.TabIndex = 116
        Me.C4WbJrAmpHourRemaingLabel.Text = "Wb Rem"
        Me.C4WbJrAmpHourRemaingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C4WbJrAmpHourRemaingLabel, "WbJrAmpHourRemaing")
        '
        'ConectLedBox5
        '
        Me.ConectLedBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBox5.Image = CType(resources.GetObject("ConectLedBox5.Image"), System.Drawing.Image)
        Me.ConectLedBox5.Location = New System.Drawing.Point(1, 25)
        Me.ConectLedBox5.Name = "ConectLedBox5"
        Me.ConectLedBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBox5.Size = New System.Drawing.Size(15, 15)
        Me.ConectLedBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConectLedBox5.TabIndex = 107
        Me.ConectLedBox5.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConectLedBox5, "Device Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  = Update OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yellow  = Update Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'AUX2LedRedC5Box
        '
        Me.AUX2LedRedC5Box.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUX2LedRedC5Box.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_red
        Me.AUX2LedRedC5Box.Location = New System.Drawing.Point(47, 2)
        Me.AUX2LedRedC5Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX2LedRedC5Box.Name = "AUX2LedRedC5Box"
        Me.AUX2LedRedC5Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX2LedRedC5Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX2LedRedC5Box.TabIndex = 101
        Me.AUX2LedRedC5Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX2LedRedC5Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Greay =WbJr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'AUX1LedRedC5Box
        '
        Me.AUX1LedRedC5Box.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_red
        Me.AUX1LedRedC5Box.Location = New System.Drawing.Point(5, 2)
        Me.AUX1LedRedC5Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX1LedRedC5Box.Name = "AUX1LedRedC5Box"
        Me.AUX1LedRedC5Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX1LedRedC5Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX1LedRedC5Box.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUX1LedRedC5Box.TabIndex = 101
        Me.AUX1LedRedC5Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX1LedRedC5Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active")
        '
        'C5Data0Wb
        '
        Me.C5Data0Wb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C5Data0Wb.AutoSize = True
        Me.C5Data0Wb.BackColor = System.Drawing.Color.LightGray
        Me.C5Data0Wb.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5Data0Wb.Location = New System.Drawing.Point(59, 16)
        Me.C5Data0Wb.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C5Data0Wb.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C5Data0Wb.Name = "C5Data0Wb"
        Me.C5Data0Wb.Size = New System.Drawing.Size(56, 13)
        Me.C5Data0Wb.TabIndex = 111
        Me.C5Data0Wb.Text = "Wb5"
        Me.C5Data0Wb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C5Data0Wb, "WbJr Shunt Amps" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   + Amps To Battery" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   - Amps From Battery")
        '
        'C5DataWbAhRemaing
        '
        Me.C5DataWbAhRemaing.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5DataWbAhRemaing.AutoSize = True
        Me.C5DataWbAhRemaing.BackColor = System.Drawing.Color.LightGray
        Me.C5DataWbAhRemaing.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5DataWbAhRemaing.Location = New System.Drawing.Point(196, 16)
        Me.C5DataWbAhRemaing.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C5DataWbAhRemaing.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C5DataWbAhRemaing.Name = "C5DataWbAhRemaing"
        Me.C5DataWbAhRemaing.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C5DataWbAhRemaing.Size = New System.Drawing.Size(50, 13)
        Me.C5DataWbAhRemaing.TabIndex = 115
        Me.C5DataWbAhRemaing.Text = "Ah Rem"
        Me.C5DataWbAhRemaing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
