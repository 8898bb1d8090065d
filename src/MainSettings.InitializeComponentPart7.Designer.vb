Partial Class MainSettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainSettings))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel22.Controls.Add(Me.Classic6IP_TextBox, 0, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.Clasic6Name_TextBox, 2, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.Classic6Port_TextBox, 1, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.Label92, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Label93, 2, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Label94, 1, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Label95, 3, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Label96, 3, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.C6ConTimeOutComboBox, 4, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.Label97, 5, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Classic6SerTextBox, 5, 1)
        Me.TableLayoutPanel22.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(15, 19)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 2
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.69276!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.30724!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(444, 42)
        Me.TableLayoutPanel22.TabIndex = 47
        '
        'Classic6IP_TextBox
        '
        Me.Classic6IP_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic6_Ip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic6IP_TextBox.Location = New System.Drawing.Point(3, 18)
        Me.Classic6IP_TextBox.Name = "Classic6IP_TextBox"
        Me.Classic6IP_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Classic6IP_TextBox.TabIndex = 1
        Me.Classic6IP_TextBox.Text = My.MySettings.Default.Classic6_Ip
        Me.Classic6IP_TextBox.WordWrap = False
        '
        'Clasic6Name_TextBox
        '
        Me.Clasic6Name_TextBox.AcceptsTab = True
        Me.Clasic6Name_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic6_Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Clasic6Name_TextBox.Location = New System.Drawing.Point(153, 18)
        Me.Clasic6Name_TextBox.Name = "Clasic6Name_TextBox"
        Me.Clasic6Name_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Clasic6Name_TextBox.TabIndex = 5
        Me.Clasic6Name_TextBox.Text = My.MySettings.Default.Classic6_Name
        Me.Clasic6Name_TextBox.WordWrap = False
        '
        'Classic6Port_TextBox
        '
        Me.Classic6Port_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic6_Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic6Port_TextBox.Location = New System.Drawing.Point(109, 18)
        Me.Classic6Port_TextBox.Name = "Classic6Port_TextBox"
        Me.Classic6Port_TextBox.Size = New System.Drawing.Size(38, 20)
        Me.Classic6Port_TextBox.TabIndex = 3
        Me.Classic6Port_TextBox.Text = My.MySettings.Default.Classic6_Port
        Me.Classic6Port_TextBox.WordWrap = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Silver
        Me.Label92.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label92.Location = New System.Drawing.Point(3, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(20, 13)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "IP "
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Silver
        Me.Label93.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label93.Location = New System.Drawing.Point(153, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(35, 13)
        Me.Label93.TabIndex = 4
        Me.Label93.Text = "Name"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Silver
        Me.Label94.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label94.Location = New System.Drawing.Point(109, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(36, 13)
        Me.Label94.TabIndex = 2
        Me.Label94.Text = "Port #"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel22.SetColumnSpan(Me.Label95, 2)
        Me.Label95.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label95.Location = New System.Drawing.Point(232, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(129, 13)
        Me.Label95.TabIndex = 10
        Me.Label95.Text = "Conection Time Out"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(232, 15)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(72, 27)
        Me.Label96.TabIndex = 21
        Me.Label96.Text = "Time Out Sec"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6ConTimeOutComboBox
        '
        Me.C6ConTimeOutComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.C6ConTimeOutComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "C6Con_TimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6ConTimeOutComboBox.FormattingEnabled = True
        Me.C6ConTimeOutComboBox.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "20", "30", "60"})
        Me.C6ConTimeOutComboBox.Location = New System.Drawing.Point(310, 18)
        Me.C6ConTimeOutComboBox.Name = "C6ConTimeOutComboBox"
        Me.C6ConTimeOutComboBox.Size = New System.Drawing.Size(43, 21)
        Me.C6ConTimeOutComboBox.TabIndex = 14
        Me.C6ConTimeOutComboBox.Text = My.MySettings.Default.C6Con_TimeOut
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Silver
        Me.Label97.Location = New System.Drawing.Point(367, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(79, 13)
        Me.Label97.TabIndex = 28
        Me.Label97.Text = "Ser# Write PW"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Classic6SerTextBox
        '
        Me.Classic6SerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic6_Serial", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic6SerTextBox.Location = New System.Drawing.Point(367, 18)
        Me.Classic6SerTextBox.Name = "Classic6SerTextBox"
        Me.Classic6SerTextBox.Size = New System.Drawing.Size(62, 20)
        Me.Classic6SerTextBox.TabIndex = 29
        Me.Classic6SerTextBox.Text = My.MySettings.Default.Classic6_Serial
        Me.Classic6SerTextBox.WordWrap = False
        '
        'Classic7_GroupBox
        '
        Me.Classic7_GroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.Classic7_GroupBox.Controls.Add(Me.C7AhRemCheckBox)
        Me.Classic7_GroupBox.Controls.Add(Me.ShowC7onMainCheckBox)
        Me.Classic7_GroupBox.Controls.Add(Me.CL7WbJrInst)
        Me.Classic7_GroupBox.Controls.Add(Me.TableLayoutPanel23)
        Me.Classic7_GroupBox.Controls.Add(Me.CL7Show_V_Bat_Check)
        Me.Classic7_GroupBox.Controls.Add(Me.CL7AUX_Check)
        Me.Classic7_GroupBox.Controls.Add(Me.CL7AmpHours_Day_Check)
        Me.Classic7_GroupBox.Controls.Add(Me.CL7Charge_Status_Check)
        Me.Classic7_GroupBox.Controls.Add(Me.CL7Float_Time_Check)
        Me.Classic7_GroupBox.Controls.Add(Me.CL7_TempBat_Checked)
        Me.Classic7_GroupBox.Controls.Add(Me.CL7Show_KwhDay_Check)
        Me.Classic7_GroupBox.Controls.Add(Me.Cl7Show_A_out_Check)
        Me.Classic7_GroupBox.Controls.Add(Me.CL7Show_Watts_Check)
        Me.Classic7_GroupBox.Controls.Add(Me.CL7Show_V_In_Check)
        Me.Classic7_GroupBox.Controls.Add(Me.TestIp7_Button)
        Me.Classic7_GroupBox.Controls.Add(Me.TableLayoutPanel24)
        Me.Classic7_GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.Classic7_GroupBox.Location = New System.Drawing.Point(3, 719)
        Me.Classic7_GroupBox.Name = "Classic7_GroupBox"
        Me.Classic7_GroupBox.Size = New System.Drawing.Size(900, 110)
        Me.Classic7_GroupBox.TabIndex = 32
        Me.Classic7_GroupBox.TabStop = False
        Me.Classic7_GroupBox.Text = "Classic 7 Settings"
        Me.Classic7_GroupBox.Visible = False
        '
        'C7AhRemCheckBox
        '
        Me.C7AhRemCheckBox.AutoSize = True
        Me.C7AhRemCheckBox.Checked = My.MySettings.Default.C7AhRemCheck
        Me.C7AhRemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C7AhRemCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7AhRemCheckBox.Location = New System.Drawing.Point(127, 87)
        Me.C7AhRemCheckBox.Name = "C7AhRemCheckBox"
        Me.C7AhRemCheckBox.Size = New System.Drawing.Size(109, 17)
        Me.C7AhRemCheckBox.TabIndex = 64
        Me.C7AhRemCheckBox.Text = "Wb Jr Ah Remain"
        Me.C7AhRemCheckBox.UseVisualStyleBackColor = True
        '
        'ShowC7onMainCheckBox
        '
        Me.ShowC7onMainCheckBox.AutoSize = True
        Me.ShowC7onMainCheckBox.BackgroundImage = CType(resources.GetObject("ShowC7onMainCheckBox.BackgroundImage"), System.Drawing.Image)
        Me.ShowC7onMainCheckBox.Checked = My.MySettings.Default.ShowC7onMainCheck
        Me.ShowC7onMainCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowC7onMainCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShowC7onMainCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowC7onMainCheckBox.ForeColor = System.Drawing.Color.Chartreuse
        Me.ShowC7onMainCheckBox.Location = New System.Drawing.Point(479, 45)
        Me.ShowC7onMainCheckBox.Name = "ShowC7onMainCheckBox"
        Me.ShowC7onMainCheckBox.Size = New System.Drawing.Size(167, 17)
        Me.ShowC7onMainCheckBox.TabIndex = 61
        Me.ShowC7onMainCheckBox.Text = "Show Classic 7 on Main Page"
        Me.ToolTipMainSettings.SetToolTip(Me.ShowC7onMainCheckBox, "Checked = Show on Main Page and get web Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UnChecked =Just get Web Data")
        Me.ShowC7onMainCheckBox.UseVisualStyleBackColor = True
        '
        'CL7WbJrInst
        '
        Me.CL7WbJrInst.AutoSize = True
        Me.CL7WbJrInst.Checked = My.MySettings.Default.CL7WbJrInst
        Me.CL7WbJrInst.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL7WbJrInst", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL7WbJrInst.Location = New System.Drawing.Point(21, 87)
        Me.CL7WbJrInst.Name = "CL7WbJrInst"
        Me.CL7WbJrInst.Size = New System.Drawing.Size(102, 17)
        Me.CL7WbJrInst.TabIndex = 60
        Me.CL7WbJrInst.Text = "WB JR Installed"
        Me.ToolTipMainSettings.SetToolTip(Me.CL7WbJrInst, "lassic Has Whizbang Jr  Installed ")
        Me.CL7WbJrInst.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.ColumnCount = 2
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel23.Controls.Add(Me.C7DevMACLabelTXT, 1, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.Label99, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Label100, 0, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.Label101, 0, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.C7DevIDLabelTXT, 1, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.Label103, 0, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.C7DevIPLabelTXT, 1, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.C7DeviNameLabText, 1, 0)
        Me.TableLayoutPanel23.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(674, 17)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 5
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(212, 79)
        Me.TableLayoutPanel23.TabIndex = 59
        '
        'C7DevMACLabelTXT
        '
        Me.C7DevMACLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C7DevMACLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C7DevMACLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7DevMACLabelTXT.Location = New System.Drawing.Point(80, 62)
        Me.C7DevMACLabelTXT.Name = "C7DevMACLabelTXT"
        Me.C7DevMACLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C7DevMACLabelTXT.TabIndex = 26
        Me.C7DevMACLabelTXT.Text = "Device MAC ADD"
        Me.C7DevMACLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label99.BackColor = System.Drawing.Color.Silver
        Me.Label99.Location = New System.Drawing.Point(3, 2)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(71, 15)
        Me.Label99.TabIndex = 9
        Me.Label99.Text = "Dev Name"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label100.BackColor = System.Drawing.Color.Silver
        Me.Label100.Location = New System.Drawing.Point(3, 22)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(71, 15)
        Me.Label100.TabIndex = 23
        Me.Label100.Text = "Device IP"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label101.BackColor = System.Drawing.Color.Silver
        Me.Label101.Location = New System.Drawing.Point(3, 62)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(71, 15)
        Me.Label101.TabIndex = 24
        Me.Label101.Text = "Device MAC"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7DevIDLabelTXT
        '
        Me.C7DevIDLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C7DevIDLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C7DevIDLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7DevIDLabelTXT.Location = New System.Drawing.Point(80, 42)
        Me.C7DevIDLabelTXT.Name = "C7DevIDLabelTXT"
        Me.C7DevIDLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C7DevIDLabelTXT.TabIndex = 25
        Me.C7DevIDLabelTXT.Text = "Device ID"
        Me.C7DevIDLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label103.BackColor = System.Drawing.Color.Silver
        Me.Label103.Location = New System.Drawing.Point(3, 42)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(71, 15)
        Me.Label103.TabIndex = 22
        Me.Label103.Text = "Device ID"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7DevIPLabelTXT
        '
        Me.C7DevIPLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C7DevIPLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C7DevIPLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7DevIPLabelTXT.Location = New System.Drawing.Point(80, 22)
        Me.C7DevIPLabelTXT.Name = "C7DevIPLabelTXT"
        Me.C7DevIPLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C7DevIPLabelTXT.TabIndex = 6
        Me.C7DevIPLabelTXT.Text = "Device IP"
        Me.C7DevIPLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7DeviNameLabText
        '
        Me.C7DeviNameLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C7DeviNameLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.C7DeviNameLabText.Cursor = System.Windows.Forms.Cursors.Default
        Me.C7DeviNameLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.C7DeviNameLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7DeviNameLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7DeviNameLabText.Location = New System.Drawing.Point(80, 2)
        Me.C7DeviNameLabText.Name = "C7DeviNameLabText"
        Me.C7DeviNameLabText.Size = New System.Drawing.Size(129, 15)
        Me.C7DeviNameLabText.TabIndex = 12
        Me.C7DeviNameLabText.Text = "Dev Name"
        Me.C7DeviNameLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL7Show_V_Bat_Check
        '
        Me.CL7Show_V_Bat_Check.AutoSize = True
        Me.CL7Show_V_Bat_Check.BackgroundImage = CType(resources.GetObject("CL7Show_V_Bat_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL7Show_V_Bat_Check.Checked = My.MySettings.Default.CL7Show_V_Bat_Check
        Me.CL7Show_V_Bat_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL7Show_V_Bat_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL7Show_V_Bat_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL7Show_V_Bat_Check.Location = New System.Drawing.Point(479, 88)
        Me.CL7Show_V_Bat_Check.Name = "CL7Show_V_Bat_Check"
        Me.CL7Show_V_Bat_Check.Size = New System.Drawing.Size(52, 17)
        Me.CL7Show_V_Bat_Check.TabIndex = 58
        Me.CL7Show_V_Bat_Check.Text = "Bat V"
        Me.CL7Show_V_Bat_Check.UseVisualStyleBackColor = True
        '
        'CL7AUX_Check
        '
        Me.CL7AUX_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL7AUX_Check.AutoSize = True
        Me.CL7AUX_Check.BackgroundImage = CType(resources.GetObject("CL7AUX_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL7AUX_Check.Checked = My.MySettings.Default.CL7AUX_Check
        Me.CL7AUX_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL7AUX_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL7AUX_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL7AUX_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL7AUX_Check.Location = New System.Drawing.Point(258, 88)
        Me.CL7AUX_Check.Name = "CL7AUX_Check"
        Me.CL7AUX_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL7AUX_Check.TabIndex = 57
        Me.CL7AUX_Check.Text = "Show_AUX"
        Me.ToolTipMainSettings.SetToolTip(Me.CL7AUX_Check, "Show AUX 1 and 2 Status")
        Me.CL7AUX_Check.UseVisualStyleBackColor = True
        '
        'CL7AmpHours_Day_Check
        '
        Me.CL7AmpHours_Day_Check.AutoSize = True
        Me.CL7AmpHours_Day_Check.BackgroundImage = CType(resources.GetObject("CL7AmpHours_Day_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL7AmpHours_Day_Check.Checked = My.MySettings.Default.CL7AmpHours_Day_Check
        Me.CL7AmpHours_Day_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL7AmpHours_Day_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL7AmpHours_Day_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL7AmpHours_Day_Check.Location = New System.Drawing.Point(542, 68)
        Me.CL7AmpHours_Day_Check.Name = "CL7AmpHours_Day_Check"
        Me.CL7AmpHours_Day_Check.Size = New System.Drawing.Size(100, 17)
        Me.CL7AmpHours_Day_Check.TabIndex = 56
        Me.CL7AmpHours_Day_Check.Text = "AmpHours_Day"
        Me.CL7AmpHours_Day_Check.UseVisualStyleBackColor = True
        '
        'CL7Charge_Status_Check
        '
        Me.CL7Charge_Status_Check.AutoSize = True
        Me.CL7Charge_Status_Check.BackgroundImage = CType(resources.GetObject("CL7Charge_Status_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL7Charge_Status_Check.Checked = My.MySettings.Default.CL7Charge_Status_Check
        Me.CL7Charge_Status_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL7Charge_Status_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL7Charge_Status_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL7Charge_Status_Check.Location = New System.Drawing.Point(409, 68)
        Me.CL7Charge_Status_Check.Name = "CL7Charge_Status_Check"
        Me.CL7Charge_Status_Check.Size = New System.Drawing.Size(129, 17)
        Me.CL7Charge_Status_Check.TabIndex = 55
        Me.CL7Charge_Status_Check.Tag = " "
        Me.CL7Charge_Status_Check.Text = "Show_Charge_Status"
        Me.CL7Charge_Status_Check.UseVisualStyleBackColor = True
        '
        'CL7Float_Time_Check
        '
        Me.CL7Float_Time_Check.AutoSize = True
        Me.CL7Float_Time_Check.BackgroundImage = CType(resources.GetObject("CL7Float_Time_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL7Float_Time_Check.Checked = My.MySettings.Default.CL7Float_Time_Check
        Me.CL7Float_Time_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL7Float_Time_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL7Float_Time_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL7Float_Time_Check.Location = New System.Drawing.Point(348, 88)
        Me.CL7Float_Time_Check.Name = "CL7Float_Time_Check"
        Me.CL7Float_Time_Check.Size = New System.Drawing.Size(111, 17)
        Me.CL7Float_Time_Check.TabIndex = 54
        Me.CL7Float_Time_Check.Text = "Show_Float_Time"
        Me.ToolTipMainSettings.SetToolTip(Me.CL7Float_Time_Check, "Show Min In Float Today")
        Me.CL7Float_Time_Check.UseVisualStyleBackColor = True
        '
        'CL7_TempBat_Checked
        '
        Me.CL7_TempBat_Checked.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL7_TempBat_Checked.AutoSize = True
        Me.CL7_TempBat_Checked.BackgroundImage = CType(resources.GetObject("CL7_TempBat_Checked.BackgroundImage"), System.Drawing.Image)
        Me.CL7_TempBat_Checked.Checked = My.MySettings.Default.CL7_TempBat_Checked
        Me.CL7_TempBat_Checked.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL7_TempBat_Checked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL7_TempBat_Checked.ForeColor = System.Drawing.Color.Navy
        Me.CL7_TempBat_Checked.Location = New System.Drawing.Point(543, 87)
        Me.CL7_TempBat_Checked.Name = "CL7_TempBat_Checked"
        Me.CL7_TempBat_Checked.Size = New System.Drawing.Size(105, 17)
        Me.CL7_TempBat_Checked.TabIndex = 53
        Me.CL7_TempBat_Checked.Text = "Show_Temp Bat"
        Me.CL7_TempBat_Checked.UseVisualStyleBackColor = True
        '
        'CL7Show_KwhDay_Check
        '
        Me.CL7Show_KwhDay_Check.AutoSize = True
        Me.CL7Show_KwhDay_Check.BackgroundImage = CType(resources.GetObject("CL7Show_KwhDay_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL7Show_KwhDay_Check.Checked = My.MySettings.Default.CL7Show_KwhDay_Check
        Me.CL7Show_KwhDay_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL7Show_KwhDay_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL7Show_KwhDay_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL7Show_KwhDay_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL7Show_KwhDay_Check.Location = New System.Drawing.Point(307, 68)
        Me.CL7Show_KwhDay_Check.Name = "CL7Show_KwhDay_Check"
        Me.CL7Show_KwhDay_Check.Size = New System.Drawing.Size(99, 17)
        Me.CL7Show_KwhDay_Check.TabIndex = 52
        Me.CL7Show_KwhDay_Check.Text = "Show_KwhDay"
        Me.CL7Show_KwhDay_Check.UseVisualStyleBackColor = True
        '
        'Cl7Show_A_out_Check
        '
        Me.Cl7Show_A_out_Check.AutoSize = True
        Me.Cl7Show_A_out_Check.BackgroundImage = CType(resources.GetObject("Cl7Show_A_out_Check.BackgroundImage"), System.Drawing.Image)
        Me.Cl7Show_A_out_Check.Checked = My.MySettings.Default.Cl7Show_A_out_Check
        Me.Cl7Show_A_out_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Cl7Show_A_out_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Cl7Show_A_out_Check.ForeColor = System.Drawing.Color.Navy
        Me.Cl7Show_A_out_Check.Location = New System.Drawing.Point(210, 68)
        Me.Cl7Show_A_out_Check.Name = "Cl7Show_A_out_Check"
        Me.Cl7Show_A_out_Check.Size = New System.Drawing.Size(87, 17)
        Me.Cl7Show_A_out_Check.TabIndex = 51
        Me.Cl7Show_A_out_Check.Text = "Show_A_out"
        Me.Cl7Show_A_out_Check.UseVisualStyleBackColor = True
        '
        'CL7Show_Watts_Check
        '
        Me.CL7Show_Watts_Check.AutoSize = True
        Me.CL7Show_Watts_Check.BackgroundImage = CType(resources.GetObject("CL7Show_Watts_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL7Show_Watts_Check.Checked = My.MySettings.Default.CL7Show_Watts_Check
        Me.CL7Show_Watts_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL7Show_Watts_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL7Show_Watts_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL7Show_Watts_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL7Show_Watts_Check.Location = New System.Drawing.Point(113, 68)
        Me.CL7Show_Watts_Check.Name = "CL7Show_Watts_Check"
        Me.CL7Show_Watts_Check.Size = New System.Drawing.Size(87, 17)
        Me.CL7Show_Watts_Check.TabIndex = 50
        Me.CL7Show_Watts_Check.Text = "Show_Watts"
        Me.CL7Show_Watts_Check.UseVisualStyleBackColor = True
        '
        'CL7Show_V_In_Check
        '
        Me.CL7Show_V_In_Check.AutoSize = True
        Me.CL7Show_V_In_Check.BackgroundImage = CType(resources.GetObject("CL7Show_V_In_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL7Show_V_In_Check.Checked = My.MySettings.Default.CL7Show_V_In_Check
        Me.CL7Show_V_In_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL7Show_V_In_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL7Show_V_In_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL7Show_V_In_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL7Show_V_In_Check.Location = New System.Drawing.Point(21, 68)
        Me.CL7Show_V_In_Check.Name = "CL7Show_V_In_Check"
        Me.CL7Show_V_In_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL7Show_V_In_Check.TabIndex = 49
        Me.CL7Show_V_In_Check.Text = "Show_V_In"
        Me.CL7Show_V_In_Check.UseVisualStyleBackColor = True
        '
        'TestIp7_Button
        '
        Me.TestIp7_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.TestIp7_Button.ForeColor = System.Drawing.Color.Navy
        Me.TestIp7_Button.Location = New System.Drawing.Point(491, 20)
        Me.TestIp7_Button.Name = "TestIp7_Button"
        Me.TestIp7_Button.Size = New System.Drawing.Size(128, 23)
        Me.TestIp7_Button.TabIndex = 48
        Me.TestIp7_Button.Text = "Test Classic 7 Tcp / Ip"
        Me.TestIp7_Button.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel24.ColumnCount = 6
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel24.Controls.Add(Me.Classic7IP_TextBox, 0, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Clasic7Name_TextBox, 2, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Classic7Port_TextBox, 1, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label106, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label107, 2, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label108, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label109, 3, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label110, 3, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.C7ConTimeOutComboBox, 4, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label111, 5, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Classic7SerTextBox, 5, 1)
        Me.TableLayoutPanel24.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(15, 20)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 2
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.69276!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.30724!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(444, 42)
        Me.TableLayoutPanel24.TabIndex = 47
        '
        'Classic7IP_TextBox
        '
        Me.Classic7IP_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic7_Ip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic7IP_TextBox.Location = New System.Drawing.Point(3, 18)
        Me.Classic7IP_TextBox.Name = "Classic7IP_TextBox"
        Me.Classic7IP_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Classic7IP_TextBox.TabIndex = 1
        Me.Classic7IP_TextBox.Text = My.MySettings.Default.Classic7_Ip
        Me.Classic7IP_TextBox.WordWrap = False
        '
        'Clasic7Name_TextBox
        '
        Me.Clasic7Name_TextBox.AcceptsTab = True
        Me.Clasic7Name_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic7_Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Clasic7Name_TextBox.Location = New System.Drawing.Point(153, 18)
        Me.Clasic7Name_TextBox.Name = "Clasic7Name_TextBox"
        Me.Clasic7Name_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Clasic7Name_TextBox.TabIndex = 5
        Me.Clasic7Name_TextBox.Text = My.MySettings.Default.Classic7_Name
        Me.Clasic7Name_TextBox.WordWrap = False
        '
        'Classic7Port_TextBox
        '
        Me.Classic7Port_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic7_Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic7Port_TextBox.Location = New System.Drawing.Point(109, 18)
        Me.Classic7Port_TextBox.Name = "Classic7Port_TextBox"
        Me.Classic7Port_TextBox.Size = New System.Drawing.Size(38, 20)
        Me.Classic7Port_TextBox.TabIndex = 3
        Me.Classic7Port_TextBox.Text = My.MySettings.Default.Classic7_Port
        Me.Classic7Port_TextBox.WordWrap = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Silver
        Me.Label106.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label106.Location = New System.Drawing.Point(3, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(20, 13)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "IP "
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Silver
        Me.Label107.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label107.Location = New System.Drawing.Point(153, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(35, 13)
        Me.Label107.TabIndex = 4
        Me.Label107.Text = "Name"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Silver
        Me.Label108.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label108.Location = New System.Drawing.Point(109, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(36, 13)
        Me.Label108.TabIndex = 2
        Me.Label108.Text = "Port #"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel24.SetColumnSpan(Me.Label109, 2)
        Me.Label109.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label109.Location = New System.Drawing.Point(232, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(129, 13)
        Me.Label109.TabIndex = 10
        Me.Label109.Text = "Conection Time Out"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Me.Label110.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(232, 15)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(72, 27)
        Me.Label110.TabIndex = 21
        Me.Label110.Text = "Time Out Sec"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7ConTimeOutComboBox
        '
        Me.C7ConTimeOutComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.C7ConTimeOutComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "C7Con_TimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7ConTimeOutComboBox.FormattingEnabled = True
        Me.C7ConTimeOutComboBox.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "20", "30", "60"})
        Me.C7ConTimeOutComboBox.Location = New System.Drawing.Point(310, 18)
        Me.C7ConTimeOutComboBox.Name = "C7ConTimeOutComboBox"
        Me.C7ConTimeOutComboBox.Size = New System.Drawing.Size(43, 21)
        Me.C7ConTimeOutComboBox.TabIndex = 14
        Me.C7ConTimeOutComboBox.Text = My.MySettings.Default.C7Con_TimeOut
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Silver
        Me.Label111.Location = New System.Drawing.Point(367, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(79, 13)
        Me.Label111.TabIndex = 28
        Me.Label111.Text = "Ser# Write PW"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Classic7SerTextBox
        '
        Me.Classic7SerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic7_Serial", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic7SerTextBox.Location = New System.Drawing.Point(367, 18)
        Me.Classic7SerTextBox.Name = "Classic7SerTextBox"
        Me.Classic7SerTextBox.Size = New System.Drawing.Size(62, 20)
        Me.Classic7SerTextBox.TabIndex = 29
        Me.Classic7SerTextBox.Text = My.MySettings.Default.Classic7_Serial
        Me.Classic7SerTextBox.WordWrap = False
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Silver
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label112.Location = New System.Drawing.Point(3, 832)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(900, 20)
        Me.Label112.TabIndex = 33
        Me.Label112.Text = "Scroll To Bottom, Click OK To  Save Changes !"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel7.Controls.Add(Me.Label16, 1, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label17, 1, 1)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 4
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Silver
        Me.Label16.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label16.Location = New System.Drawing.Point(76, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(121, 15)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "Device MAC ADD"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Silver
        Me.Label17.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label17.Location = New System.Drawing.Point(76, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(121, 16)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "Device IP"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label18.BackColor = System.Drawing.Color.Silver
        Me.Label18.Cursor = System.Windows.Forms.Cursors.No
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(80, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(129, 15)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Dev Name"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel10)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.CheckBox9)
        Me.GroupBox1.Controls.Add(Me.CheckBox10)
        Me.GroupBox1.Controls.Add(Me.CheckBox11)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label3, 1, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label20, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label25, 0, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label27, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label28, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label29, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label30, 1, 0)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(478, 41)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 5
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(212, 79)
        Me.TableLayoutPanel10.TabIndex = 23
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label3.Location = New System.Drawing.Point(80, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 15)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Device MAC ADD"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label6.BackColor = System.Drawing.Color.Silver
        Me.Label6.Location = New System.Drawing.Point(3, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 15)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Dev Name"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label20.BackColor = System.Drawing.Color.Silver
        Me.Label20.Location = New System.Drawing.Point(3, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 15)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = "Device IP"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label25.BackColor = System.Drawing.Color.Silver
        Me.Label25.Location = New System.Drawing.Point(3, 62)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(71, 15)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "Device MAC"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label27.BackColor = System.Drawing.Color.Gainsboro
        Me.Label27.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label27.Location = New System.Drawing.Point(80, 42)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(129, 16)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "Device ID"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label28.BackColor = System.Drawing.Color.Silver
        Me.Label28.Location = New System.Drawing.Point(3, 42)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(71, 15)
        Me.Label28.TabIndex = 22
        Me.Label28.Text = "Device ID"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label29.BackColor = System.Drawing.Color.Gainsboro
        Me.Label29.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label29.Location = New System.Drawing.Point(80, 22)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(129, 15)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "Device IP"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label30.BackColor = System.Drawing.Color.Gainsboro
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label30.Location = New System.Drawing.Point(80, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(129, 15)
        Me.Label30.TabIndex = 12
        Me.Label30.Text = "Dev Name"
    End Sub

End Class
