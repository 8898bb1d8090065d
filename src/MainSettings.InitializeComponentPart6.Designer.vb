Partial Class MainSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainSettings))
        '
        'C5AhRemCheckBox
        '
        Me.C5AhRemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C5AhRemCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C5AhRemCheckBox.Location = New System.Drawing.Point(122, 86)
        Me.C5AhRemCheckBox.Name = "C5AhRemCheckBox"
        Me.C5AhRemCheckBox.Size = New System.Drawing.Size(109, 17)
        Me.C5AhRemCheckBox.TabIndex = 62
        Me.C5AhRemCheckBox.Text = "Wb Jr Ah Remain"
        Me.C5AhRemCheckBox.UseVisualStyleBackColor = True
        '
        'ShowC5onMainCheckBox
        '
        Me.ShowC5onMainCheckBox.AutoSize = True
        Me.ShowC5onMainCheckBox.BackgroundImage = CType(resources.GetObject("ShowC5onMainCheckBox.BackgroundImage"), System.Drawing.Image)
        Me.ShowC5onMainCheckBox.Checked = My.MySettings.Default.ShowC5onMainCheck
        Me.ShowC5onMainCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowC5onMainCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShowC5onMainCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowC5onMainCheckBox.ForeColor = System.Drawing.Color.Chartreuse
        Me.ShowC5onMainCheckBox.Location = New System.Drawing.Point(479, 44)
        Me.ShowC5onMainCheckBox.Name = "ShowC5onMainCheckBox"
        Me.ShowC5onMainCheckBox.Size = New System.Drawing.Size(167, 17)
        Me.ShowC5onMainCheckBox.TabIndex = 61
        Me.ShowC5onMainCheckBox.Text = "Show Classic 5 on Main Page"
        Me.ToolTipMainSettings.SetToolTip(Me.ShowC5onMainCheckBox, "Checked = Show on Main Page and get web Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UnChecked =Just get Web Data")
        Me.ShowC5onMainCheckBox.UseVisualStyleBackColor = True
        '
        'CL5WbJrInst
        '
        Me.CL5WbJrInst.AutoSize = True
        Me.CL5WbJrInst.Checked = My.MySettings.Default.CL5WbJrInst
        Me.CL5WbJrInst.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL5WbJrInst", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL5WbJrInst.Location = New System.Drawing.Point(21, 86)
        Me.CL5WbJrInst.Name = "CL5WbJrInst"
        Me.CL5WbJrInst.Size = New System.Drawing.Size(102, 17)
        Me.CL5WbJrInst.TabIndex = 60
        Me.CL5WbJrInst.Text = "WB JR Installed"
        Me.ToolTipMainSettings.SetToolTip(Me.CL5WbJrInst, "lassic Has Whizbang Jr  Installed ")
        Me.CL5WbJrInst.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel5.Controls.Add(Me.C5DevMACLabelTXT, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label64, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label66, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label67, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.C5DevIDLabelTXT, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label75, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.C5DevIPLabelTXT, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.C5DeviNameLabText, 1, 0)
        Me.TableLayoutPanel5.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(674, 16)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 5
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(212, 79)
        Me.TableLayoutPanel5.TabIndex = 59
        '
        'C5DevMACLabelTXT
        '
        Me.C5DevMACLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C5DevMACLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C5DevMACLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5DevMACLabelTXT.Location = New System.Drawing.Point(80, 62)
        Me.C5DevMACLabelTXT.Name = "C5DevMACLabelTXT"
        Me.C5DevMACLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C5DevMACLabelTXT.TabIndex = 26
        Me.C5DevMACLabelTXT.Text = "Device MAC ADD"
        Me.C5DevMACLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label64.BackColor = System.Drawing.Color.Silver
        Me.Label64.Location = New System.Drawing.Point(3, 2)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(71, 15)
        Me.Label64.TabIndex = 9
        Me.Label64.Text = "Dev Name"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label66.BackColor = System.Drawing.Color.Silver
        Me.Label66.Location = New System.Drawing.Point(3, 22)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(71, 15)
        Me.Label66.TabIndex = 23
        Me.Label66.Text = "Device IP"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label67.BackColor = System.Drawing.Color.Silver
        Me.Label67.Location = New System.Drawing.Point(3, 62)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(71, 15)
        Me.Label67.TabIndex = 24
        Me.Label67.Text = "Device MAC"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5DevIDLabelTXT
        '
        Me.C5DevIDLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C5DevIDLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C5DevIDLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5DevIDLabelTXT.Location = New System.Drawing.Point(80, 42)
        Me.C5DevIDLabelTXT.Name = "C5DevIDLabelTXT"
        Me.C5DevIDLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C5DevIDLabelTXT.TabIndex = 25
        Me.C5DevIDLabelTXT.Text = "Device ID"
        Me.C5DevIDLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label75.BackColor = System.Drawing.Color.Silver
        Me.Label75.Location = New System.Drawing.Point(3, 42)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(71, 15)
        Me.Label75.TabIndex = 22
        Me.Label75.Text = "Device ID"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5DevIPLabelTXT
        '
        Me.C5DevIPLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C5DevIPLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C5DevIPLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5DevIPLabelTXT.Location = New System.Drawing.Point(80, 22)
        Me.C5DevIPLabelTXT.Name = "C5DevIPLabelTXT"
        Me.C5DevIPLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C5DevIPLabelTXT.TabIndex = 6
        Me.C5DevIPLabelTXT.Text = "Device IP"
        Me.C5DevIPLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5DeviNameLabText
        '
        Me.C5DeviNameLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C5DeviNameLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.C5DeviNameLabText.Cursor = System.Windows.Forms.Cursors.Default
        Me.C5DeviNameLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.C5DeviNameLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C5DeviNameLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5DeviNameLabText.Location = New System.Drawing.Point(80, 2)
        Me.C5DeviNameLabText.Name = "C5DeviNameLabText"
        Me.C5DeviNameLabText.Size = New System.Drawing.Size(129, 15)
        Me.C5DeviNameLabText.TabIndex = 12
        Me.C5DeviNameLabText.Text = "Dev Name"
        Me.C5DeviNameLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL5Show_V_Bat_Check
        '
        Me.CL5Show_V_Bat_Check.AutoSize = True
        Me.CL5Show_V_Bat_Check.BackgroundImage = CType(resources.GetObject("CL5Show_V_Bat_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL5Show_V_Bat_Check.Checked = My.MySettings.Default.CL5Show_V_Bat_Check
        Me.CL5Show_V_Bat_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL5Show_V_Bat_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL5Show_V_Bat_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL5Show_V_Bat_Check.Location = New System.Drawing.Point(479, 87)
        Me.CL5Show_V_Bat_Check.Name = "CL5Show_V_Bat_Check"
        Me.CL5Show_V_Bat_Check.Size = New System.Drawing.Size(52, 17)
        Me.CL5Show_V_Bat_Check.TabIndex = 58
        Me.CL5Show_V_Bat_Check.Text = "Bat V"
        Me.CL5Show_V_Bat_Check.UseVisualStyleBackColor = True
        '
        'CL5AUX_Check
        '
        Me.CL5AUX_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL5AUX_Check.AutoSize = True
        Me.CL5AUX_Check.BackgroundImage = CType(resources.GetObject("CL5AUX_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL5AUX_Check.Checked = My.MySettings.Default.CL5AUX_Check
        Me.CL5AUX_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL5AUX_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL5AUX_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL5AUX_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL5AUX_Check.Location = New System.Drawing.Point(258, 87)
        Me.CL5AUX_Check.Name = "CL5AUX_Check"
        Me.CL5AUX_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL5AUX_Check.TabIndex = 57
        Me.CL5AUX_Check.Text = "Show_AUX"
        Me.ToolTipMainSettings.SetToolTip(Me.CL5AUX_Check, "Show AUX 1 and 2 Status")
        Me.CL5AUX_Check.UseVisualStyleBackColor = True
        '
        'CL5AmpHours_Day_Check
        '
        Me.CL5AmpHours_Day_Check.AutoSize = True
        Me.CL5AmpHours_Day_Check.BackgroundImage = CType(resources.GetObject("CL5AmpHours_Day_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL5AmpHours_Day_Check.Checked = My.MySettings.Default.CL5AmpHours_Day_Check
        Me.CL5AmpHours_Day_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL5AmpHours_Day_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL5AmpHours_Day_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL5AmpHours_Day_Check.Location = New System.Drawing.Point(542, 67)
        Me.CL5AmpHours_Day_Check.Name = "CL5AmpHours_Day_Check"
        Me.CL5AmpHours_Day_Check.Size = New System.Drawing.Size(100, 17)
        Me.CL5AmpHours_Day_Check.TabIndex = 56
        Me.CL5AmpHours_Day_Check.Text = "AmpHours_Day"
        Me.CL5AmpHours_Day_Check.UseVisualStyleBackColor = True
        '
        'CL5Charge_Status_Check
        '
        Me.CL5Charge_Status_Check.AutoSize = True
        Me.CL5Charge_Status_Check.BackgroundImage = CType(resources.GetObject("CL5Charge_Status_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL5Charge_Status_Check.Checked = My.MySettings.Default.CL5Charge_Status_Check
        Me.CL5Charge_Status_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL5Charge_Status_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL5Charge_Status_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL5Charge_Status_Check.Location = New System.Drawing.Point(409, 67)
        Me.CL5Charge_Status_Check.Name = "CL5Charge_Status_Check"
        Me.CL5Charge_Status_Check.Size = New System.Drawing.Size(129, 17)
        Me.CL5Charge_Status_Check.TabIndex = 55
        Me.CL5Charge_Status_Check.Tag = " "
        Me.CL5Charge_Status_Check.Text = "Show_Charge_Status"
        Me.CL5Charge_Status_Check.UseVisualStyleBackColor = True
        '
        'CL5Float_Time_Check
        '
        Me.CL5Float_Time_Check.AutoSize = True
        Me.CL5Float_Time_Check.BackgroundImage = CType(resources.GetObject("CL5Float_Time_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL5Float_Time_Check.Checked = My.MySettings.Default.CL5Float_Time_Check
        Me.CL5Float_Time_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL5Float_Time_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL5Float_Time_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL5Float_Time_Check.Location = New System.Drawing.Point(348, 87)
        Me.CL5Float_Time_Check.Name = "CL5Float_Time_Check"
        Me.CL5Float_Time_Check.Size = New System.Drawing.Size(111, 17)
        Me.CL5Float_Time_Check.TabIndex = 54
        Me.CL5Float_Time_Check.Text = "Show_Float_Time"
        Me.ToolTipMainSettings.SetToolTip(Me.CL5Float_Time_Check, "Show Min In Float Today")
        Me.CL5Float_Time_Check.UseVisualStyleBackColor = True
        '
        'CL5_TempBat_Checked
        '
        Me.CL5_TempBat_Checked.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL5_TempBat_Checked.AutoSize = True
        Me.CL5_TempBat_Checked.BackgroundImage = CType(resources.GetObject("CL5_TempBat_Checked.BackgroundImage"), System.Drawing.Image)
        Me.CL5_TempBat_Checked.Checked = My.MySettings.Default.CL5_TempBat_Checked
        Me.CL5_TempBat_Checked.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL5_TempBat_Checked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL5_TempBat_Checked.ForeColor = System.Drawing.Color.Navy
        Me.CL5_TempBat_Checked.Location = New System.Drawing.Point(543, 86)
        Me.CL5_TempBat_Checked.Name = "CL5_TempBat_Checked"
        Me.CL5_TempBat_Checked.Size = New System.Drawing.Size(105, 17)
        Me.CL5_TempBat_Checked.TabIndex = 53
        Me.CL5_TempBat_Checked.Text = "Show_Temp Bat"
        Me.CL5_TempBat_Checked.UseVisualStyleBackColor = True
        '
        'CL5Show_KwhDay_Check
        '
        Me.CL5Show_KwhDay_Check.AutoSize = True
        Me.CL5Show_KwhDay_Check.BackgroundImage = CType(resources.GetObject("CL5Show_KwhDay_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL5Show_KwhDay_Check.Checked = My.MySettings.Default.CL5Show_KwhDay_Check
        Me.CL5Show_KwhDay_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL5Show_KwhDay_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL5Show_KwhDay_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL5Show_KwhDay_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL5Show_KwhDay_Check.Location = New System.Drawing.Point(307, 67)
        Me.CL5Show_KwhDay_Check.Name = "CL5Show_KwhDay_Check"
        Me.CL5Show_KwhDay_Check.Size = New System.Drawing.Size(99, 17)
        Me.CL5Show_KwhDay_Check.TabIndex = 52
        Me.CL5Show_KwhDay_Check.Text = "Show_KwhDay"
        Me.CL5Show_KwhDay_Check.UseVisualStyleBackColor = True
        '
        'Cl5Show_A_out_Check
        '
        Me.Cl5Show_A_out_Check.AutoSize = True
        Me.Cl5Show_A_out_Check.BackgroundImage = CType(resources.GetObject("Cl5Show_A_out_Check.BackgroundImage"), System.Drawing.Image)
        Me.Cl5Show_A_out_Check.Checked = My.MySettings.Default.Cl5Show_A_out_Check
        Me.Cl5Show_A_out_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Cl5Show_A_out_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Cl5Show_A_out_Check.ForeColor = System.Drawing.Color.Navy
        Me.Cl5Show_A_out_Check.Location = New System.Drawing.Point(210, 67)
        Me.Cl5Show_A_out_Check.Name = "Cl5Show_A_out_Check"
        Me.Cl5Show_A_out_Check.Size = New System.Drawing.Size(87, 17)
        Me.Cl5Show_A_out_Check.TabIndex = 51
        Me.Cl5Show_A_out_Check.Text = "Show_A_out"
        Me.Cl5Show_A_out_Check.UseVisualStyleBackColor = True
        '
        'CL5Show_Watts_Check
        '
        Me.CL5Show_Watts_Check.AutoSize = True
        Me.CL5Show_Watts_Check.BackgroundImage = CType(resources.GetObject("CL5Show_Watts_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL5Show_Watts_Check.Checked = My.MySettings.Default.CL5Show_Watts_Check
        Me.CL5Show_Watts_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL5Show_Watts_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL5Show_Watts_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL5Show_Watts_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL5Show_Watts_Check.Location = New System.Drawing.Point(113, 67)
        Me.CL5Show_Watts_Check.Name = "CL5Show_Watts_Check"
        Me.CL5Show_Watts_Check.Size = New System.Drawing.Size(87, 17)
        Me.CL5Show_Watts_Check.TabIndex = 50
        Me.CL5Show_Watts_Check.Text = "Show_Watts"
        Me.CL5Show_Watts_Check.UseVisualStyleBackColor = True
        '
        'CL5Show_V_In_Check
        '
        Me.CL5Show_V_In_Check.AutoSize = True
        Me.CL5Show_V_In_Check.BackgroundImage = CType(resources.GetObject("CL5Show_V_In_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL5Show_V_In_Check.Checked = My.MySettings.Default.CL5Show_V_In_Check
        Me.CL5Show_V_In_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL5Show_V_In_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL5Show_V_In_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL5Show_V_In_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL5Show_V_In_Check.Location = New System.Drawing.Point(21, 67)
        Me.CL5Show_V_In_Check.Name = "CL5Show_V_In_Check"
        Me.CL5Show_V_In_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL5Show_V_In_Check.TabIndex = 49
        Me.CL5Show_V_In_Check.Text = "Show_V_In"
        Me.CL5Show_V_In_Check.UseVisualStyleBackColor = True
        '
        'TestIp5_Button
        '
        Me.TestIp5_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.TestIp5_Button.ForeColor = System.Drawing.Color.Navy
        Me.TestIp5_Button.Location = New System.Drawing.Point(491, 19)
        Me.TestIp5_Button.Name = "TestIp5_Button"
        Me.TestIp5_Button.Size = New System.Drawing.Size(128, 23)
        Me.TestIp5_Button.TabIndex = 48
        Me.TestIp5_Button.Text = "Test Classic 5 Tcp / Ip"
        Me.TestIp5_Button.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel20.ColumnCount = 6
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel20.Controls.Add(Me.Classic5IP_TextBox, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Clasic5Name_TextBox, 2, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Classic5Port_TextBox, 1, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Label78, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label79, 2, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label80, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label81, 3, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label82, 3, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.C5ConTimeOutComboBox, 4, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Label83, 5, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Classic5SerTextBox, 5, 1)
        Me.TableLayoutPanel20.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(15, 19)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 2
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.69276!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.30724!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(444, 42)
        Me.TableLayoutPanel20.TabIndex = 47
        '
        'Classic5IP_TextBox
        '
        Me.Classic5IP_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic5_Ip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic5IP_TextBox.Location = New System.Drawing.Point(3, 18)
        Me.Classic5IP_TextBox.Name = "Classic5IP_TextBox"
        Me.Classic5IP_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Classic5IP_TextBox.TabIndex = 1
        Me.Classic5IP_TextBox.Text = My.MySettings.Default.Classic5_Ip
        Me.Classic5IP_TextBox.WordWrap = False
        '
        'Clasic5Name_TextBox
        '
        Me.Clasic5Name_TextBox.AcceptsTab = True
        Me.Clasic5Name_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic5_Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Clasic5Name_TextBox.Location = New System.Drawing.Point(153, 18)
        Me.Clasic5Name_TextBox.Name = "Clasic5Name_TextBox"
        Me.Clasic5Name_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Clasic5Name_TextBox.TabIndex = 5
        Me.Clasic5Name_TextBox.Text = My.MySettings.Default.Classic5_Name
        Me.Clasic5Name_TextBox.WordWrap = False
        '
        'Classic5Port_TextBox
        '
        Me.Classic5Port_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic5_Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic5Port_TextBox.Location = New System.Drawing.Point(109, 18)
        Me.Classic5Port_TextBox.Name = "Classic5Port_TextBox"
        Me.Classic5Port_TextBox.Size = New System.Drawing.Size(38, 20)
        Me.Classic5Port_TextBox.TabIndex = 3
        Me.Classic5Port_TextBox.Text = My.MySettings.Default.Classic5_Port
        Me.Classic5Port_TextBox.WordWrap = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Silver
        Me.Label78.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label78.Location = New System.Drawing.Point(3, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(20, 13)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "IP "
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Silver
        Me.Label79.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label79.Location = New System.Drawing.Point(153, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(35, 13)
        Me.Label79.TabIndex = 4
        Me.Label79.Text = "Name"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Silver
        Me.Label80.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label80.Location = New System.Drawing.Point(109, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(36, 13)
        Me.Label80.TabIndex = 2
        Me.Label80.Text = "Port #"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel20.SetColumnSpan(Me.Label81, 2)
        Me.Label81.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label81.Location = New System.Drawing.Point(232, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(129, 13)
        Me.Label81.TabIndex = 10
        Me.Label81.Text = "Conection Time Out"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(232, 15)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(72, 27)
        Me.Label82.TabIndex = 21
        Me.Label82.Text = "Time Out Sec"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5ConTimeOutComboBox
        '
        Me.C5ConTimeOutComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.C5ConTimeOutComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "C5Con_TimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C5ConTimeOutComboBox.FormattingEnabled = True
        Me.C5ConTimeOutComboBox.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "20", "30", "60"})
        Me.C5ConTimeOutComboBox.Location = New System.Drawing.Point(310, 18)
        Me.C5ConTimeOutComboBox.Name = "C5ConTimeOutComboBox"
        Me.C5ConTimeOutComboBox.Size = New System.Drawing.Size(43, 21)
        Me.C5ConTimeOutComboBox.TabIndex = 14
        Me.C5ConTimeOutComboBox.Text = My.MySettings.Default.C5Con_TimeOut
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Silver
        Me.Label83.Location = New System.Drawing.Point(367, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(79, 13)
        Me.Label83.TabIndex = 28
        Me.Label83.Text = "Ser# Write PW"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Classic5SerTextBox
        '
        Me.Classic5SerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic5_Serial", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic5SerTextBox.Location = New System.Drawing.Point(367, 18)
        Me.Classic5SerTextBox.Name = "Classic5SerTextBox"
        Me.Classic5SerTextBox.Size = New System.Drawing.Size(62, 20)
        Me.Classic5SerTextBox.TabIndex = 29
        Me.Classic5SerTextBox.Text = My.MySettings.Default.Classic5_Serial
        Me.Classic5SerTextBox.WordWrap = False
        '
        'Classic6_GroupBox
        '
        Me.Classic6_GroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.Classic6_GroupBox.Controls.Add(Me.C6AhRemCheckBox)
        Me.Classic6_GroupBox.Controls.Add(Me.ShowC6onMainCheckBox)
        Me.Classic6_GroupBox.Controls.Add(Me.CL6WbJrInst)
        Me.Classic6_GroupBox.Controls.Add(Me.TableLayoutPanel21)
        Me.Classic6_GroupBox.Controls.Add(Me.CL6Show_V_Bat_Check)
        Me.Classic6_GroupBox.Controls.Add(Me.CL6AUX_Check)
        Me.Classic6_GroupBox.Controls.Add(Me.CL6AmpHours_Day_Check)
        Me.Classic6_GroupBox.Controls.Add(Me.CL6Charge_Status_Check)
        Me.Classic6_GroupBox.Controls.Add(Me.CL6Float_Time_Check)
        Me.Classic6_GroupBox.Controls.Add(Me.CL6_TempBat_Checked)
        Me.Classic6_GroupBox.Controls.Add(Me.CL6Show_KwhDay_Check)
        Me.Classic6_GroupBox.Controls.Add(Me.Cl6Show_A_out_Check)
        Me.Classic6_GroupBox.Controls.Add(Me.CL6Show_Watts_Check)
        Me.Classic6_GroupBox.Controls.Add(Me.CL6Show_V_In_Check)
        Me.Classic6_GroupBox.Controls.Add(Me.TestIp6_Button)
        Me.Classic6_GroupBox.Controls.Add(Me.TableLayoutPanel22)
        Me.Classic6_GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.Classic6_GroupBox.Location = New System.Drawing.Point(3, 603)
        Me.Classic6_GroupBox.Name = "Classic6_GroupBox"
        Me.Classic6_GroupBox.Size = New System.Drawing.Size(900, 110)
        Me.Classic6_GroupBox.TabIndex = 31
        Me.Classic6_GroupBox.TabStop = False
        Me.Classic6_GroupBox.Text = "Classic 6 Settings"
        Me.Classic6_GroupBox.Visible = False
        '
        'C6AhRemCheckBox
        '
        Me.C6AhRemCheckBox.AutoSize = True
        Me.C6AhRemCheckBox.Checked = My.MySettings.Default.C6AhRemCheck
        Me.C6AhRemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C6AhRemCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6AhRemCheckBox.Location = New System.Drawing.Point(125, 86)
        Me.C6AhRemCheckBox.Name = "C6AhRemCheckBox"
        Me.C6AhRemCheckBox.Size = New System.Drawing.Size(109, 17)
        Me.C6AhRemCheckBox.TabIndex = 63
        Me.C6AhRemCheckBox.Text = "Wb Jr Ah Remain"
        Me.C6AhRemCheckBox.UseVisualStyleBackColor = True
        '
        'ShowC6onMainCheckBox
        '
        Me.ShowC6onMainCheckBox.AutoSize = True
        Me.ShowC6onMainCheckBox.BackgroundImage = CType(resources.GetObject("ShowC6onMainCheckBox.BackgroundImage"), System.Drawing.Image)
        Me.ShowC6onMainCheckBox.Checked = My.MySettings.Default.ShowC6onMainCheck
        Me.ShowC6onMainCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowC6onMainCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShowC6onMainCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowC6onMainCheckBox.ForeColor = System.Drawing.Color.Chartreuse
        Me.ShowC6onMainCheckBox.Location = New System.Drawing.Point(479, 44)
        Me.ShowC6onMainCheckBox.Name = "ShowC6onMainCheckBox"
        Me.ShowC6onMainCheckBox.Size = New System.Drawing.Size(167, 17)
        Me.ShowC6onMainCheckBox.TabIndex = 61
        Me.ShowC6onMainCheckBox.Text = "Show Classic 6 on Main Page"
        Me.ToolTipMainSettings.SetToolTip(Me.ShowC6onMainCheckBox, "Checked = Show on Main Page and get web Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UnChecked =Just get Web Data")
        Me.ShowC6onMainCheckBox.UseVisualStyleBackColor = True
        '
        'CL6WbJrInst
        '
        Me.CL6WbJrInst.AutoSize = True
        Me.CL6WbJrInst.Checked = My.MySettings.Default.CL6WbJrInst
        Me.CL6WbJrInst.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL6WbJrInst", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL6WbJrInst.Location = New System.Drawing.Point(21, 86)
        Me.CL6WbJrInst.Name = "CL6WbJrInst"
        Me.CL6WbJrInst.Size = New System.Drawing.Size(102, 17)
        Me.CL6WbJrInst.TabIndex = 60
        Me.CL6WbJrInst.Text = "WB JR Installed"
        Me.ToolTipMainSettings.SetToolTip(Me.CL6WbJrInst, "lassic Has Whizbang Jr  Installed ")
        Me.CL6WbJrInst.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.ColumnCount = 2
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel21.Controls.Add(Me.C6DevMACLabelTXT, 1, 3)
        Me.TableLayoutPanel21.Controls.Add(Me.Label85, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.Label86, 0, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.Label87, 0, 3)
        Me.TableLayoutPanel21.Controls.Add(Me.C6DevIDLabelTXT, 1, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.Label89, 0, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.C6DevIPLabelTXT, 1, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.C6DeviNameLabText, 1, 0)
        Me.TableLayoutPanel21.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(674, 16)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 5
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(212, 79)
        Me.TableLayoutPanel21.TabIndex = 59
        '
        'C6DevMACLabelTXT
        '
        Me.C6DevMACLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C6DevMACLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C6DevMACLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6DevMACLabelTXT.Location = New System.Drawing.Point(80, 62)
        Me.C6DevMACLabelTXT.Name = "C6DevMACLabelTXT"
        Me.C6DevMACLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C6DevMACLabelTXT.TabIndex = 26
        Me.C6DevMACLabelTXT.Text = "Device MAC ADD"
        Me.C6DevMACLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label85.BackColor = System.Drawing.Color.Silver
        Me.Label85.Location = New System.Drawing.Point(3, 2)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(71, 15)
        Me.Label85.TabIndex = 9
        Me.Label85.Text = "Dev Name"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label86.BackColor = System.Drawing.Color.Silver
        Me.Label86.Location = New System.Drawing.Point(3, 22)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(71, 15)
        Me.Label86.TabIndex = 23
        Me.Label86.Text = "Device IP"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label87.BackColor = System.Drawing.Color.Silver
        Me.Label87.Location = New System.Drawing.Point(3, 62)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(71, 15)
        Me.Label87.TabIndex = 24
        Me.Label87.Text = "Device MAC"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6DevIDLabelTXT
        '
        Me.C6DevIDLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C6DevIDLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C6DevIDLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6DevIDLabelTXT.Location = New System.Drawing.Point(80, 42)
        Me.C6DevIDLabelTXT.Name = "C6DevIDLabelTXT"
        Me.C6DevIDLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C6DevIDLabelTXT.TabIndex = 25
        Me.C6DevIDLabelTXT.Text = "Device ID"
        Me.C6DevIDLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label89.BackColor = System.Drawing.Color.Silver
        Me.Label89.Location = New System.Drawing.Point(3, 42)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(71, 15)
        Me.Label89.TabIndex = 22
        Me.Label89.Text = "Device ID"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6DevIPLabelTXT
        '
        Me.C6DevIPLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C6DevIPLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C6DevIPLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6DevIPLabelTXT.Location = New System.Drawing.Point(80, 22)
        Me.C6DevIPLabelTXT.Name = "C6DevIPLabelTXT"
        Me.C6DevIPLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C6DevIPLabelTXT.TabIndex = 6
        Me.C6DevIPLabelTXT.Text = "Device IP"
        Me.C6DevIPLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6DeviNameLabText
        '
        Me.C6DeviNameLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C6DeviNameLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.C6DeviNameLabText.Cursor = System.Windows.Forms.Cursors.Default
        Me.C6DeviNameLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.C6DeviNameLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6DeviNameLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6DeviNameLabText.Location = New System.Drawing.Point(80, 2)
        Me.C6DeviNameLabText.Name = "C6DeviNameLabText"
        Me.C6DeviNameLabText.Size = New System.Drawing.Size(129, 15)
        Me.C6DeviNameLabText.TabIndex = 12
        Me.C6DeviNameLabText.Text = "Dev Name"
        Me.C6DeviNameLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL6Show_V_Bat_Check
        '
        Me.CL6Show_V_Bat_Check.AutoSize = True
        Me.CL6Show_V_Bat_Check.BackgroundImage = CType(resources.GetObject("CL6Show_V_Bat_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL6Show_V_Bat_Check.Checked = My.MySettings.Default.CL6Show_V_Bat_Check
        Me.CL6Show_V_Bat_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL6Show_V_Bat_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL6Show_V_Bat_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL6Show_V_Bat_Check.Location = New System.Drawing.Point(479, 87)
        Me.CL6Show_V_Bat_Check.Name = "CL6Show_V_Bat_Check"
        Me.CL6Show_V_Bat_Check.Size = New System.Drawing.Size(52, 17)
        Me.CL6Show_V_Bat_Check.TabIndex = 58
        Me.CL6Show_V_Bat_Check.Text = "Bat V"
        Me.CL6Show_V_Bat_Check.UseVisualStyleBackColor = True
        '
        'CL6AUX_Check
        '
        Me.CL6AUX_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL6AUX_Check.AutoSize = True
        Me.CL6AUX_Check.BackgroundImage = CType(resources.GetObject("CL6AUX_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL6AUX_Check.Checked = My.MySettings.Default.CL6AUX_Check
        Me.CL6AUX_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL6AUX_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL6AUX_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL6AUX_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL6AUX_Check.Location = New System.Drawing.Point(258, 87)
        Me.CL6AUX_Check.Name = "CL6AUX_Check"
        Me.CL6AUX_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL6AUX_Check.TabIndex = 57
        Me.CL6AUX_Check.Text = "Show_AUX"
        Me.ToolTipMainSettings.SetToolTip(Me.CL6AUX_Check, "Show AUX 1 and 2 Status")
        Me.CL6AUX_Check.UseVisualStyleBackColor = True
        '
        'CL6AmpHours_Day_Check
        '
        Me.CL6AmpHours_Day_Check.AutoSize = True
        Me.CL6AmpHours_Day_Check.BackgroundImage = CType(resources.GetObject("CL6AmpHours_Day_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL6AmpHours_Day_Check.Checked = My.MySettings.Default.CL6AmpHours_Day_Check
        Me.CL6AmpHours_Day_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL6AmpHours_Day_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL6AmpHours_Day_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL6AmpHours_Day_Check.Location = New System.Drawing.Point(542, 67)
        Me.CL6AmpHours_Day_Check.Name = "CL6AmpHours_Day_Check"
        Me.CL6AmpHours_Day_Check.Size = New System.Drawing.Size(100, 17)
        Me.CL6AmpHours_Day_Check.TabIndex = 56
        Me.CL6AmpHours_Day_Check.Text = "AmpHours_Day"
        Me.CL6AmpHours_Day_Check.UseVisualStyleBackColor = True
        '
        'CL6Charge_Status_Check
        '
        Me.CL6Charge_Status_Check.AutoSize = True
        Me.CL6Charge_Status_Check.BackgroundImage = CType(resources.GetObject("CL6Charge_Status_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL6Charge_Status_Check.Checked = My.MySettings.Default.CL6Charge_Status_Check
        Me.CL6Charge_Status_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL6Charge_Status_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL6Charge_Status_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL6Charge_Status_Check.Location = New System.Drawing.Point(409, 67)
        Me.CL6Charge_Status_Check.Name = "CL6Charge_Status_Check"
        Me.CL6Charge_Status_Check.Size = New System.Drawing.Size(129, 17)
        Me.CL6Charge_Status_Check.TabIndex = 55
        Me.CL6Charge_Status_Check.Tag = " "
        Me.CL6Charge_Status_Check.Text = "Show_Charge_Status"
        Me.CL6Charge_Status_Check.UseVisualStyleBackColor = True
        '
        'CL6Float_Time_Check
        '
        Me.CL6Float_Time_Check.AutoSize = True
        Me.CL6Float_Time_Check.BackgroundImage = CType(resources.GetObject("CL6Float_Time_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL6Float_Time_Check.Checked = My.MySettings.Default.CL6Float_Time_Check
        Me.CL6Float_Time_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL6Float_Time_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL6Float_Time_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL6Float_Time_Check.Location = New System.Drawing.Point(348, 87)
        Me.CL6Float_Time_Check.Name = "CL6Float_Time_Check"
        Me.CL6Float_Time_Check.Size = New System.Drawing.Size(111, 17)
        Me.CL6Float_Time_Check.TabIndex = 54
        Me.CL6Float_Time_Check.Text = "Show_Float_Time"
        Me.ToolTipMainSettings.SetToolTip(Me.CL6Float_Time_Check, "Show Min In Float Today")
        Me.CL6Float_Time_Check.UseVisualStyleBackColor = True
        '
        'CL6_TempBat_Checked
        '
        Me.CL6_TempBat_Checked.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL6_TempBat_Checked.AutoSize = True
        Me.CL6_TempBat_Checked.BackgroundImage = CType(resources.GetObject("CL6_TempBat_Checked.BackgroundImage"), System.Drawing.Image)
        Me.CL6_TempBat_Checked.Checked = My.MySettings.Default.CL6_TempBat_Checked
        Me.CL6_TempBat_Checked.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL6_TempBat_Checked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL6_TempBat_Checked.ForeColor = System.Drawing.Color.Navy
        Me.CL6_TempBat_Checked.Location = New System.Drawing.Point(543, 86)
        Me.CL6_TempBat_Checked.Name = "CL6_TempBat_Checked"
        Me.CL6_TempBat_Checked.Size = New System.Drawing.Size(105, 17)
        Me.CL6_TempBat_Checked.TabIndex = 53
        Me.CL6_TempBat_Checked.Text = "Show_Temp Bat"
        Me.CL6_TempBat_Checked.UseVisualStyleBackColor = True
        '
        'CL6Show_KwhDay_Check
        '
        Me.CL6Show_KwhDay_Check.AutoSize = True
        Me.CL6Show_KwhDay_Check.BackgroundImage = CType(resources.GetObject("CL6Show_KwhDay_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL6Show_KwhDay_Check.Checked = My.MySettings.Default.CL6Show_KwhDay_Check
        Me.CL6Show_KwhDay_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL6Show_KwhDay_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL6Show_KwhDay_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL6Show_KwhDay_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL6Show_KwhDay_Check.Location = New System.Drawing.Point(307, 67)
        Me.CL6Show_KwhDay_Check.Name = "CL6Show_KwhDay_Check"
        Me.CL6Show_KwhDay_Check.Size = New System.Drawing.Size(99, 17)
        Me.CL6Show_KwhDay_Check.TabIndex = 52
        Me.CL6Show_KwhDay_Check.Text = "Show_KwhDay"
        Me.CL6Show_KwhDay_Check.UseVisualStyleBackColor = True
        '
        'Cl6Show_A_out_Check
        '
        Me.Cl6Show_A_out_Check.AutoSize = True
        Me.Cl6Show_A_out_Check.BackgroundImage = CType(resources.GetObject("Cl6Show_A_out_Check.BackgroundImage"), System.Drawing.Image)
        Me.Cl6Show_A_out_Check.Checked = My.MySettings.Default.Cl6Show_A_out_Check
        Me.Cl6Show_A_out_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Cl6Show_A_out_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Cl6Show_A_out_Check.ForeColor = System.Drawing.Color.Navy
        Me.Cl6Show_A_out_Check.Location = New System.Drawing.Point(210, 67)
        Me.Cl6Show_A_out_Check.Name = "Cl6Show_A_out_Check"
        Me.Cl6Show_A_out_Check.Size = New System.Drawing.Size(87, 17)
        Me.Cl6Show_A_out_Check.TabIndex = 51
        Me.Cl6Show_A_out_Check.Text = "Show_A_out"
        Me.Cl6Show_A_out_Check.UseVisualStyleBackColor = True
        '
        'CL6Show_Watts_Check
        '
        Me.CL6Show_Watts_Check.AutoSize = True
        Me.CL6Show_Watts_Check.BackgroundImage = CType(resources.GetObject("CL6Show_Watts_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL6Show_Watts_Check.Checked = My.MySettings.Default.CL6Show_Watts_Check
        Me.CL6Show_Watts_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL6Show_Watts_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL6Show_Watts_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL6Show_Watts_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL6Show_Watts_Check.Location = New System.Drawing.Point(113, 67)
        Me.CL6Show_Watts_Check.Name = "CL6Show_Watts_Check"
        Me.CL6Show_Watts_Check.Size = New System.Drawing.Size(87, 17)
        Me.CL6Show_Watts_Check.TabIndex = 50
        Me.CL6Show_Watts_Check.Text = "Show_Watts"
        Me.CL6Show_Watts_Check.UseVisualStyleBackColor = True
        '
        'CL6Show_V_In_Check
        '
        Me.CL6Show_V_In_Check.AutoSize = True
        Me.CL6Show_V_In_Check.BackgroundImage = CType(resources.GetObject("CL6Show_V_In_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL6Show_V_In_Check.Checked = My.MySettings.Default.CL6Show_V_In_Check
        Me.CL6Show_V_In_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL6Show_V_In_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL6Show_V_In_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL6Show_V_In_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL6Show_V_In_Check.Location = New System.Drawing.Point(21, 67)
        Me.CL6Show_V_In_Check.Name = "CL6Show_V_In_Check"
        Me.CL6Show_V_In_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL6Show_V_In_Check.TabIndex = 49
        Me.CL6Show_V_In_Check.Text = "Show_V_In"
        Me.CL6Show_V_In_Check.UseVisualStyleBackColor = True
        '
        'TestIp6_Button
        '
        Me.TestIp6_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.TestIp6_Button.ForeColor = System.Drawing.Color.Navy
        Me.TestIp6_Button.Location = New System.Drawing.Point(491, 19)
        Me.TestIp6_Button.Name = "TestIp6_Button"
        Me.TestIp6_Button.Size = New System.Drawing.Size(128, 23)
        Me.TestIp6_Button.TabIndex = 48
        Me.TestIp6_Button.Text = "Test Classic 6 Tcp / Ip"
        Me.TestIp6_Button.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel22.ColumnCount = 6
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
    End Sub
End Class
