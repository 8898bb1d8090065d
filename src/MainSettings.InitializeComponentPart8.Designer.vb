Partial Class MainSettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainSettings))
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckBox1.AutoSize = True
        CheckBox1.BackgroundImage = CType(resources.GetObject("CheckBox1.BackgroundImage"), System.Drawing.Image)
        CheckBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox1.Location = New System.Drawing.Point(283, 104)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(52, 17)
        Me.CheckBox1.TabIndex = 20
        Me.CheckBox1.Text = "Bat V"
        Me.CheckBox1.UseVisualStyleBackColor = True
        CheckBox2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        CheckBox2.AutoSize = True
        CheckBox2.BackgroundImage = CType(resources.GetObject("CheckBox2.BackgroundImage"), System.Drawing.Image)
        CheckBox2.Checked = True
        CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox2.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox2.Location = New System.Drawing.Point(254, 85)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox2.TabIndex = 19
        Me.CheckBox2.Text = "Show_AUX"
        Me.CheckBox2.UseVisualStyleBackColor = True
        CheckBox3.AutoSize = True
        CheckBox3.BackgroundImage = CType(resources.GetObject("CheckBox3.BackgroundImage"), System.Drawing.Image)
        CheckBox3.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox3.Location = New System.Drawing.Point(146, 85)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox3.TabIndex = 18
        Me.CheckBox3.Text = "AmpHours_Day"
        Me.CheckBox3.UseVisualStyleBackColor = True
        CheckBox4.AutoSize = True
        CheckBox4.BackgroundImage = CType(resources.GetObject("CheckBox4.BackgroundImage"), System.Drawing.Image)
        CheckBox4.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox4.Location = New System.Drawing.Point(17, 85)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(129, 17)
        Me.CheckBox4.TabIndex = 17
        Me.CheckBox4.Tag = " "
        Me.CheckBox4.Text = "Show_Charge_Status"
        Me.CheckBox4.UseVisualStyleBackColor = True
        CheckBox5.AutoSize = True
        CheckBox5.BackgroundImage = CType(resources.GetObject("CheckBox5.BackgroundImage"), System.Drawing.Image)
        CheckBox5.Checked = True
        CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox5.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox5.Location = New System.Drawing.Point(344, 85)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(111, 17)
        Me.CheckBox5.TabIndex = 16
        Me.CheckBox5.Text = "Show_Float_Time"
        Me.CheckBox5.UseVisualStyleBackColor = True
        CheckBox6.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        CheckBox6.AutoSize = True
        CheckBox6.BackgroundImage = CType(resources.GetObject("CheckBox6.BackgroundImage"), System.Drawing.Image)
        CheckBox6.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox6.Location = New System.Drawing.Point(350, 103)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(105, 17)
        Me.CheckBox6.TabIndex = 15
        Me.CheckBox6.Text = "Show_Temp Bat"
        Me.CheckBox6.UseVisualStyleBackColor = True
        CheckBox7.AutoSize = True
        CheckBox7.BackgroundImage = CType(resources.GetObject("CheckBox7.BackgroundImage"), System.Drawing.Image)
        CheckBox7.Checked = True
        CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox7.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox7.Location = New System.Drawing.Point(306, 65)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox7.TabIndex = 14
        Me.CheckBox7.Text = "Show_KwhDay"
        Me.CheckBox7.UseVisualStyleBackColor = True
        CheckBox8.AutoSize = True
        CheckBox8.BackgroundImage = CType(resources.GetObject("CheckBox8.BackgroundImage"), System.Drawing.Image)
        CheckBox8.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox8.Location = New System.Drawing.Point(206, 67)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox8.TabIndex = 13
        Me.CheckBox8.Text = "Show_A_out"
        Me.CheckBox8.UseVisualStyleBackColor = True
        CheckBox9.AutoSize = True
        CheckBox9.BackgroundImage = CType(resources.GetObject("CheckBox9.BackgroundImage"), System.Drawing.Image)
        CheckBox9.Checked = True
        CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox9.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox9.Location = New System.Drawing.Point(109, 67)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox9.TabIndex = 12
        Me.CheckBox9.Text = "Show_Watts"
        Me.CheckBox9.UseVisualStyleBackColor = True
        CheckBox10.AutoSize = True
        CheckBox10.BackgroundImage = CType(resources.GetObject("CheckBox10.BackgroundImage"), System.Drawing.Image)
        CheckBox10.Checked = True
        CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox10.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox10.Location = New System.Drawing.Point(17, 67)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox10.TabIndex = 11
        Me.CheckBox10.Text = "Show_V_In"
        Me.CheckBox10.UseVisualStyleBackColor = True
        CheckBox11.AutoSize = True
        CheckBox11.BackgroundImage = CType(resources.GetObject("CheckBox11.BackgroundImage"), System.Drawing.Image)
        CheckBox11.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox11.Location = New System.Drawing.Point(17, 103)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(108, 17)
        Me.CheckBox11.TabIndex = 10
        Me.CheckBox11.Text = "Add Third Classic"
        Me.CheckBox11.UseVisualStyleBackColor = True
        Me.Button1.Location = New System.Drawing.Point(522, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Test Classic 2 Tcp / Ip"
        Me.Button1.UseVisualStyleBackColor = True
        TableLayoutPanel11.ColumnCount = 6
        TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel11.Controls.Add(TextBox1, 0, 1)
        TableLayoutPanel11.Controls.Add(TextBox2, 2, 1)
        TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel11.Name = "TableLayoutPanel11"
        TableLayoutPanel11.RowCount = 2
        TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel11.Size = New System.Drawing.Size(200, 100)
        TableLayoutPanel11.TabIndex = 0
        TextBox1.Location = New System.Drawing.Point(3, 23)
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New System.Drawing.Size(100, 20)
        TextBox1.TabIndex = 1
        TextBox1.WordWrap = False
        TextBox2.AcceptsTab = True
        TextBox2.Location = New System.Drawing.Point(109, 23)
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New System.Drawing.Size(73, 20)
        TextBox2.TabIndex = 5
        TextBox2.WordWrap = False
        ToolTipMainSettings.UseFading = False
        CheckBox12.AutoSize = True
        CheckBox12.Checked = My.MySettings.Default.CL3WbJrInst
        CheckBox12.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL3WbJrInst", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox12.Location = New System.Drawing.Point(16, 106)
        CheckBox12.Name = "CheckBox12"
        CheckBox12.Size = New System.Drawing.Size(102, 17)
        CheckBox12.TabIndex = 25
        CheckBox12.Text = "WB JR Installed"
        ToolTipMainSettings.SetToolTip(CheckBox12, "lassic Has Whizbang Jr  Installed ")
        CheckBox12.UseVisualStyleBackColor = True
        TextBox3.Location = New System.Drawing.Point(109, 18)
        TextBox3.Name = "TextBox3"
        TextBox3.Size = New System.Drawing.Size(38, 20)
        TextBox3.TabIndex = 3
        TextBox3.WordWrap = False
        GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        GroupBox2.Controls.Add(CheckBox12)
        GroupBox2.Controls.Add(TableLayoutPanel16)
        GroupBox2.Controls.Add(CheckBox13)
        GroupBox2.Controls.Add(CheckBox14)
        GroupBox2.Controls.Add(CheckBox15)
        GroupBox2.Controls.Add(CheckBox16)
        GroupBox2.Controls.Add(CheckBox17)
        GroupBox2.Controls.Add(CheckBox18)
        GroupBox2.Controls.Add(CheckBox19)
        GroupBox2.Controls.Add(CheckBox20)
        GroupBox2.Controls.Add(CheckBox21)
        GroupBox2.Controls.Add(CheckBox22)
        GroupBox2.Controls.Add(Button2)
        GroupBox2.Location = New System.Drawing.Point(0, 0)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(200, 100)
        GroupBox2.TabIndex = 0
        GroupBox2.TabStop = False
        TableLayoutPanel16.ColumnCount = 2
        TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        TableLayoutPanel16.Controls.Add(Label42, 1, 3)
        TableLayoutPanel16.Controls.Add(Label46, 0, 0)
        TableLayoutPanel16.Controls.Add(Label48, 0, 1)
        TableLayoutPanel16.Controls.Add(Label49, 0, 3)
        TableLayoutPanel16.Controls.Add(Label56, 1, 2)
        TableLayoutPanel16.Controls.Add(Label57, 0, 2)
        TableLayoutPanel16.Controls.Add(Label58, 1, 1)
        TableLayoutPanel16.Controls.Add(Label59, 1, 0)
        TableLayoutPanel16.ForeColor = System.Drawing.Color.Navy
        TableLayoutPanel16.Location = New System.Drawing.Point(480, 42)
        TableLayoutPanel16.Name = "TableLayoutPanel16"
        TableLayoutPanel16.RowCount = 5
        TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel16.Size = New System.Drawing.Size(212, 79)
        TableLayoutPanel16.TabIndex = 24
        Label42.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label42.BackColor = System.Drawing.Color.Gainsboro
        Label42.ForeColor = System.Drawing.Color.DarkBlue
        Label42.Location = New System.Drawing.Point(80, 62)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(129, 15)
        Label42.TabIndex = 26
        Label42.Text = "Device MAC ADD"
        Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label46.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label46.BackColor = System.Drawing.Color.Silver
        Label46.Location = New System.Drawing.Point(3, 2)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(71, 15)
        Label46.TabIndex = 9
        Label46.Text = "Dev Name"
        Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label48.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label48.BackColor = System.Drawing.Color.Silver
        Label48.Location = New System.Drawing.Point(3, 22)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(71, 15)
        Label48.TabIndex = 23
        Label48.Text = "Device IP"
        Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label49.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label49.BackColor = System.Drawing.Color.Silver
        Label49.Location = New System.Drawing.Point(3, 62)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(71, 15)
        Label49.TabIndex = 24
        Label49.Text = "Device MAC"
        Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label56.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label56.BackColor = System.Drawing.Color.Gainsboro
        Label56.ForeColor = System.Drawing.Color.DarkBlue
        Label56.Location = New System.Drawing.Point(80, 42)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(129, 15)
        Label56.TabIndex = 25
        Label56.Text = "Device ID"
        Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label57.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label57.BackColor = System.Drawing.Color.Silver
        Label57.Location = New System.Drawing.Point(3, 42)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(71, 15)
        Label57.TabIndex = 22
        Label57.Text = "Device ID"
        Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label58.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label58.BackColor = System.Drawing.Color.Gainsboro
        Label58.ForeColor = System.Drawing.Color.DarkBlue
        Label58.Location = New System.Drawing.Point(80, 22)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(129, 15)
        Label58.TabIndex = 6
        Label58.Text = "Device IP"
        Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label59.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label59.BackColor = System.Drawing.Color.Gainsboro
        Label59.Cursor = System.Windows.Forms.Cursors.Default
        Label59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label59.ForeColor = System.Drawing.Color.DarkBlue
        Label59.Location = New System.Drawing.Point(80, 2)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(129, 15)
        Label59.TabIndex = 12
        Label59.Text = "Dev Name"
        Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckBox13.AutoSize = True
        CheckBox13.BackgroundImage = CType(resources.GetObject("CheckBox13.BackgroundImage"), System.Drawing.Image)
        CheckBox13.Checked = My.MySettings.Default.CL3Show_V_Bat_Check
        CheckBox13.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL3Show_V_Bat_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox13.ForeColor = System.Drawing.Color.Navy
        CheckBox13.Location = New System.Drawing.Point(153, 107)
        CheckBox13.Name = "CheckBox13"
        CheckBox13.Size = New System.Drawing.Size(52, 17)
        CheckBox13.TabIndex = 20
        CheckBox13.Text = "Bat V"
        CheckBox13.UseVisualStyleBackColor = True
        CheckBox14.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        CheckBox14.AutoSize = True
        CheckBox14.BackgroundImage = CType(resources.GetObject("CheckBox14.BackgroundImage"), System.Drawing.Image)
        CheckBox14.Checked = My.MySettings.Default.CL3AUX_Check
        CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox14.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL3AUX_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox14.ForeColor = System.Drawing.Color.Navy
        CheckBox14.Location = New System.Drawing.Point(254, 88)
        CheckBox14.Name = "CheckBox14"
        CheckBox14.Size = New System.Drawing.Size(81, 17)
        CheckBox14.TabIndex = 19
        CheckBox14.Text = "Show_AUX"
        CheckBox14.UseVisualStyleBackColor = True
        CheckBox15.AutoSize = True
        CheckBox15.BackgroundImage = CType(resources.GetObject("CheckBox15.BackgroundImage"), System.Drawing.Image)
        CheckBox15.Checked = My.MySettings.Default.CL3AmpHours_Day_Check
        CheckBox15.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL3AmpHours_Day_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox15.ForeColor = System.Drawing.Color.Navy
        CheckBox15.Location = New System.Drawing.Point(146, 88)
        CheckBox15.Name = "CheckBox15"
        CheckBox15.Size = New System.Drawing.Size(100, 17)
        CheckBox15.TabIndex = 18
        CheckBox15.Text = "AmpHours_Day"
        CheckBox15.UseVisualStyleBackColor = True
        CheckBox16.AutoSize = True
        CheckBox16.BackgroundImage = CType(resources.GetObject("CheckBox16.BackgroundImage"), System.Drawing.Image)
        CheckBox16.Checked = My.MySettings.Default.CL3Charge_Status_Check
        CheckBox16.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL3Charge_Status_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox16.ForeColor = System.Drawing.Color.Navy
        CheckBox16.Location = New System.Drawing.Point(17, 88)
        CheckBox16.Name = "CheckBox16"
        CheckBox16.Size = New System.Drawing.Size(129, 17)
        CheckBox16.TabIndex = 17
        CheckBox16.Tag = " "
        CheckBox16.Text = "Show_Charge_Status"
        CheckBox16.UseVisualStyleBackColor = True
        CheckBox17.AutoSize = True
        CheckBox17.BackgroundImage = CType(resources.GetObject("CheckBox17.BackgroundImage"), System.Drawing.Image)
        CheckBox17.Checked = My.MySettings.Default.CL3Float_Time_Check
        CheckBox17.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL3Float_Time_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox17.ForeColor = System.Drawing.Color.Navy
        CheckBox17.Location = New System.Drawing.Point(344, 88)
        CheckBox17.Name = "CheckBox17"
        CheckBox17.Size = New System.Drawing.Size(111, 17)
        CheckBox17.TabIndex = 16
        CheckBox17.Text = "Show_Float_Time"
        CheckBox17.UseVisualStyleBackColor = True
        CheckBox18.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        CheckBox18.AutoSize = True
        CheckBox18.BackgroundImage = CType(resources.GetObject("CheckBox18.BackgroundImage"), System.Drawing.Image)
        CheckBox18.Checked = My.MySettings.Default.CL3_TempBat_Checked
        CheckBox18.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL3_TempBat_Checked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox18.ForeColor = System.Drawing.Color.Navy
        CheckBox18.Location = New System.Drawing.Point(220, 106)
        CheckBox18.Name = "CheckBox18"
        CheckBox18.Size = New System.Drawing.Size(105, 17)
        CheckBox18.TabIndex = 15
        CheckBox18.Text = "Show_Temp Bat"
        CheckBox18.UseVisualStyleBackColor = True
        CheckBox19.AutoSize = True
        CheckBox19.BackgroundImage = CType(resources.GetObject("CheckBox19.BackgroundImage"), System.Drawing.Image)
        CheckBox19.Checked = My.MySettings.Default.CL3Show_KwhDay_Check
        CheckBox19.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox19.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL3Show_KwhDay_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox19.ForeColor = System.Drawing.Color.Navy
        CheckBox19.Location = New System.Drawing.Point(306, 66)
        CheckBox19.Name = "CheckBox19"
        CheckBox19.Size = New System.Drawing.Size(99, 17)
        CheckBox19.TabIndex = 14
        CheckBox19.Text = "Show_KwhDay"
        CheckBox19.UseVisualStyleBackColor = True
        CheckBox20.AutoSize = True
        CheckBox20.BackgroundImage = CType(resources.GetObject("CheckBox20.BackgroundImage"), System.Drawing.Image)
        CheckBox20.Checked = My.MySettings.Default.Cl3Show_A_out_Check
        CheckBox20.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Cl3Show_A_out_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox20.ForeColor = System.Drawing.Color.Navy
        CheckBox20.Location = New System.Drawing.Point(206, 68)
        CheckBox20.Name = "CheckBox20"
        CheckBox20.Size = New System.Drawing.Size(87, 17)
        CheckBox20.TabIndex = 13
        CheckBox20.Text = "Show_A_out"
        CheckBox20.UseVisualStyleBackColor = True
        CheckBox21.AutoSize = True
        CheckBox21.BackgroundImage = CType(resources.GetObject("CheckBox21.BackgroundImage"), System.Drawing.Image)
        CheckBox21.Checked = My.MySettings.Default.CL3Show_Watts_Check
        CheckBox21.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox21.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL3Show_Watts_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox21.ForeColor = System.Drawing.Color.Navy
        CheckBox21.Location = New System.Drawing.Point(109, 68)
        CheckBox21.Name = "CheckBox21"
        CheckBox21.Size = New System.Drawing.Size(87, 17)
        CheckBox21.TabIndex = 12
        CheckBox21.Text = "Show_Watts"
        CheckBox21.UseVisualStyleBackColor = True
        CheckBox22.AutoSize = True
        CheckBox22.BackgroundImage = CType(resources.GetObject("CheckBox22.BackgroundImage"), System.Drawing.Image)
        CheckBox22.Checked = My.MySettings.Default.CL3Show_V_In_Check
        CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox22.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL3Show_V_In_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox22.ForeColor = System.Drawing.Color.Navy
        CheckBox22.Location = New System.Drawing.Point(17, 68)
        CheckBox22.Name = "CheckBox22"
        CheckBox22.Size = New System.Drawing.Size(81, 17)
        CheckBox22.TabIndex = 11
        CheckBox22.Text = "Show_V_In"
        CheckBox22.UseVisualStyleBackColor = True
        Button2.BackColor = System.Drawing.Color.AliceBlue
        Button2.ForeColor = System.Drawing.Color.Navy
        Button2.Location = New System.Drawing.Point(522, 12)
        Button2.Name = "Button2"
        Button2.Size = New System.Drawing.Size(128, 23)
        Button2.TabIndex = 9
        Button2.Text = "Test Classic 3 Tcp / Ip"
        Button2.UseVisualStyleBackColor = False
        TableLayoutPanel17.BackColor = System.Drawing.Color.Silver
        TableLayoutPanel17.ColumnCount = 6
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel17.Controls.Add(TextBox4, 0, 1)
        TableLayoutPanel17.Controls.Add(TextBox5, 2, 1)
        TableLayoutPanel17.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel17.Name = "TableLayoutPanel17"
        TableLayoutPanel17.RowCount = 2
        TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel17.Size = New System.Drawing.Size(200, 100)
        TableLayoutPanel17.TabIndex = 0
        TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic3IP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        TextBox4.Location = New System.Drawing.Point(3, 23)
        TextBox4.Name = "TextBox4"
        TextBox4.Size = New System.Drawing.Size(100, 20)
        TextBox4.TabIndex = 1
        TextBox4.Text = My.MySettings.Default.Classic3IP
        TextBox4.WordWrap = False
        TextBox5.AcceptsTab = True
        TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic3Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        TextBox5.Location = New System.Drawing.Point(109, 23)
        TextBox5.Name = "TextBox5"
        TextBox5.Size = New System.Drawing.Size(73, 20)
        TextBox5.TabIndex = 5
        TextBox5.Text = My.MySettings.Default.Classic3Name
        TextBox5.WordWrap = False
        TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic3Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        TextBox6.Location = New System.Drawing.Point(109, 18)
        TextBox6.Name = "TextBox6"
        TextBox6.Size = New System.Drawing.Size(38, 20)
        TextBox6.TabIndex = 3
        TextBox6.Text = My.MySettings.Default.Classic3Port
        TextBox6.WordWrap = False
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.BackgroundImage = My.Resources.Resources.Bluetool2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(964, 657)
        Me.Controls.Add(Me.SettingsMainTableLayoutPanel)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.DarkBlue
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(980, 785)
        Me.MinimumSize = New System.Drawing.Size(780, 500)
        Me.Name = "MainSettings"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Main Config Settings"
        TableLayoutPanel1.ResumeLayout(False)
        CType(Show6_7PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        AuxTempGroupBox.ResumeLayout(False)
        AuxTempGroupBox.PerformLayout()
        Classic1_GroupBox.ResumeLayout(False)
        Classic1_GroupBox.PerformLayout()
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        TableLayoutPanel6.ResumeLayout(False)
        TableLayoutPanel2.ResumeLayout(False)
        TableLayoutPanel2.PerformLayout()
        Classic2_GroupBox.ResumeLayout(False)
        Classic2_GroupBox.PerformLayout()
        TableLayoutPanel8.ResumeLayout(False)
        TableLayoutPanel3.ResumeLayout(False)
        TableLayoutPanel3.PerformLayout()
        Classic3_GroupBox.ResumeLayout(False)
        Classic3_GroupBox.PerformLayout()
        TableLayoutPanel9.ResumeLayout(False)
        TableLayoutPanel4.ResumeLayout(False)
        TableLayoutPanel4.PerformLayout()
        Cl_CommonGroupBox1.ResumeLayout(False)
        Cl_CommonGroupBox1.PerformLayout()
        SettingsMainTableLayoutPanel.ResumeLayout(False)
        SchneiderGroupBox.ResumeLayout(False)
        SchneiderGroupBox.PerformLayout()
        TableLayoutPanel14.ResumeLayout(False)
        TableLayoutPanel15.ResumeLayout(False)
        TableLayoutPanel15.PerformLayout()
        Classic4_GroupBox.ResumeLayout(False)
        Classic4_GroupBox.PerformLayout()
        TableLayoutPanel18.ResumeLayout(False)
        TableLayoutPanel19.ResumeLayout(False)
        TableLayoutPanel19.PerformLayout()
        AXS_GroupBox.ResumeLayout(False)
        GroupBoxAxsFXGS.ResumeLayout(False)
        GroupBoxAxsFXGS.PerformLayout()
        TableLayoutPanel13.ResumeLayout(False)
        TableLayoutPanel13.PerformLayout()
        TableLayoutPanel12.ResumeLayout(False)
        Classic5_GroupBox.ResumeLayout(False)
        Classic5_GroupBox.PerformLayout()
        TableLayoutPanel5.ResumeLayout(False)
        TableLayoutPanel20.ResumeLayout(False)
        TableLayoutPanel20.PerformLayout()
        Classic6_GroupBox.ResumeLayout(False)
        Classic6_GroupBox.PerformLayout()
        TableLayoutPanel21.ResumeLayout(False)
        TableLayoutPanel22.ResumeLayout(False)
        TableLayoutPanel22.PerformLayout()
        Classic7_GroupBox.ResumeLayout(False)
        Classic7_GroupBox.PerformLayout()
        TableLayoutPanel23.ResumeLayout(False)
        TableLayoutPanel24.ResumeLayout(False)
        TableLayoutPanel24.PerformLayout()
        TableLayoutPanel7.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        TableLayoutPanel10.ResumeLayout(False)
        TableLayoutPanel11.ResumeLayout(False)
        TableLayoutPanel11.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        TableLayoutPanel16.ResumeLayout(False)
        TableLayoutPanel17.ResumeLayout(False)
        TableLayoutPanel17.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
