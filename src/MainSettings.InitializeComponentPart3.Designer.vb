Partial Class MainSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainSettings))
        '
        'Label12
        '
        Me.Label12.Size = New System.Drawing.Size(71, 15)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Dev Name"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = CType(System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.Color.Silver
        Me.Label15.Location = New System.Drawing.Point(3, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 15)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Device IP"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = CType(System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label19.BackColor = System.Drawing.Color.Silver
        Me.Label19.Location = New System.Drawing.Point(3, 62)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(71, 15)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Device MAC"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3DevIDLabelTXT
        '
        Me.C3DevIDLabelTXT.Anchor = CType(System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.C3DevIDLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C3DevIDLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3DevIDLabelTXT.Location = New System.Drawing.Point(80, 42)
        Me.C3DevIDLabelTXT.Name = "C3DevIDLabelTXT"
        Me.C3DevIDLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C3DevIDLabelTXT.TabIndex = 25
        Me.C3DevIDLabelTXT.Text = "Device ID"
        Me.C3DevIDLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = CType(System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label21.BackColor = System.Drawing.Color.Silver
        Me.Label21.Location = New System.Drawing.Point(3, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(71, 15)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "Device ID"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3DevIPLabelTXT
        '
        Me.C3DevIPLabelTXT.Anchor = CType(System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.C3DevIPLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C3DevIPLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3DevIPLabelTXT.Location = New System.Drawing.Point(80, 22)
        Me.C3DevIPLabelTXT.Name = "C3DevIPLabelTXT"
        Me.C3DevIPLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C3DevIPLabelTXT.TabIndex = 6
        Me.C3DevIPLabelTXT.Text = "Device IP"
        Me.C3DevIPLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3DeviNameLabText
        '
        Me.C3DeviNameLabText.Anchor = CType(System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.C3DeviNameLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.C3DeviNameLabText.Cursor = System.Windows.Forms.Cursors.Default
        Me.C3DeviNameLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.C3DeviNameLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3DeviNameLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3DeviNameLabText.Location = New System.Drawing.Point(80, 2)
        Me.C3DeviNameLabText.Name = "C3DeviNameLabText"
        Me.C3DeviNameLabText.Size = New System.Drawing.Size(129, 15)
        Me.C3DeviNameLabText.TabIndex = 12
        Me.C3DeviNameLabText.Text = "Dev Name"
        Me.C3DeviNameLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL3Show_V_Bat_Check
        '
        Me.CL3Show_V_Bat_Check.AutoSize = True
        Me.CL3Show_V_Bat_Check.BackgroundImage = CType(resources.GetObject("CL3Show_V_Bat_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3Show_V_Bat_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL3Show_V_Bat_Check
        Me.CL3Show_V_Bat_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL3Show_V_Bat_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3Show_V_Bat_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL3Show_V_Bat_Check.Location = New System.Drawing.Point(474, 89)
        Me.CL3Show_V_Bat_Check.Name = "CL3Show_V_Bat_Check"
        Me.CL3Show_V_Bat_Check.Size = New System.Drawing.Size(52, 17)
        Me.CL3Show_V_Bat_Check.TabIndex = 20
        Me.CL3Show_V_Bat_Check.Text = "Bat V"
        Me.CL3Show_V_Bat_Check.UseVisualStyleBackColor = True
        '
        'CL3AUX_Check
        '
        Me.CL3AUX_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL3AUX_Check.AutoSize = True
        Me.CL3AUX_Check.BackgroundImage = CType(resources.GetObject("CL3AUX_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3AUX_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL3AUX_Check
        Me.CL3AUX_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL3AUX_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL3AUX_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3AUX_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL3AUX_Check.Location = New System.Drawing.Point(262, 88)
        Me.CL3AUX_Check.Name = "CL3AUX_Check"
        Me.CL3AUX_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL3AUX_Check.TabIndex = 19
        Me.CL3AUX_Check.Text = "Show_AUX"
        Me.ToolTipMainSettings.SetToolTip(Me.CL3AUX_Check, "Show AUX 1 and 2 Status")
        Me.CL3AUX_Check.UseVisualStyleBackColor = True
        '
        'CL3AmpHours_Day_Check
        '
        Me.CL3AmpHours_Day_Check.AutoSize = True
        Me.CL3AmpHours_Day_Check.BackgroundImage = CType(resources.GetObject("CL3AmpHours_Day_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3AmpHours_Day_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL3AmpHours_Day_Check
        Me.CL3AmpHours_Day_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL3AmpHours_Day_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3AmpHours_Day_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL3AmpHours_Day_Check.Location = New System.Drawing.Point(539, 66)
        Me.CL3AmpHours_Day_Check.Name = "CL3AmpHours_Day_Check"
        Me.CL3AmpHours_Day_Check.Size = New System.Drawing.Size(100, 17)
        Me.CL3AmpHours_Day_Check.TabIndex = 18
        Me.CL3AmpHours_Day_Check.Text = "AmpHours_Day"
        Me.CL3AmpHours_Day_Check.UseVisualStyleBackColor = True
        '
        'CL3Charge_Status_Check
        '
        Me.CL3Charge_Status_Check.AutoSize = True
        Me.CL3Charge_Status_Check.BackgroundImage = CType(resources.GetObject("CL3Charge_Status_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3Charge_Status_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL3Charge_Status_Check
        Me.CL3Charge_Status_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL3Charge_Status_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3Charge_Status_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL3Charge_Status_Check.Location = New System.Drawing.Point(404, 66)
        Me.CL3Charge_Status_Check.Name = "CL3Charge_Status_Check"
        Me.CL3Charge_Status_Check.Size = New System.Drawing.Size(129, 17)
        Me.CL3Charge_Status_Check.TabIndex = 17
        Me.CL3Charge_Status_Check.Tag = " "
        Me.CL3Charge_Status_Check.Text = "Show_Charge_Status"
        Me.CL3Charge_Status_Check.UseVisualStyleBackColor = True
        '
        'CL3Float_Time_Check
        '
        Me.CL3Float_Time_Check.AutoSize = True
        Me.CL3Float_Time_Check.BackgroundImage = CType(resources.GetObject("CL3Float_Time_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3Float_Time_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL3Float_Time_Check
        Me.CL3Float_Time_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL3Float_Time_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3Float_Time_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL3Float_Time_Check.Location = New System.Drawing.Point(352, 88)
        Me.CL3Float_Time_Check.Name = "CL3Float_Time_Check"
        Me.CL3Float_Time_Check.Size = New System.Drawing.Size(111, 17)
        Me.CL3Float_Time_Check.TabIndex = 16
        Me.CL3Float_Time_Check.Text = "Show_Float_Time"
        Me.ToolTipMainSettings.SetToolTip(Me.CL3Float_Time_Check, "Show Min In Float Today")
        Me.CL3Float_Time_Check.UseVisualStyleBackColor = True
        '
        'CL3_TempBat_Checked
        '
        Me.CL3_TempBat_Checked.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL3_TempBat_Checked.AutoSize = True
        Me.CL3_TempBat_Checked.BackgroundImage = CType(resources.GetObject("CL3_TempBat_Checked.BackgroundImage"), System.Drawing.Image)
        Me.CL3_TempBat_Checked.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL3_TempBat_Checked
        Me.CL3_TempBat_Checked.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL3_TempBat_Checked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3_TempBat_Checked.ForeColor = System.Drawing.Color.Navy
        Me.CL3_TempBat_Checked.Location = New System.Drawing.Point(540, 88)
        Me.CL3_TempBat_Checked.Name = "CL3_TempBat_Checked"
        Me.CL3_TempBat_Checked.Size = New System.Drawing.Size(105, 17)
        Me.CL3_TempBat_Checked.TabIndex = 15
        Me.CL3_TempBat_Checked.Text = "Show_Temp Bat"
        Me.CL3_TempBat_Checked.UseVisualStyleBackColor = True
        '
        'CL3Show_KwhDay_Check
        '
        Me.CL3Show_KwhDay_Check.AutoSize = True
        Me.CL3Show_KwhDay_Check.BackgroundImage = CType(resources.GetObject("CL3Show_KwhDay_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3Show_KwhDay_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL3Show_KwhDay_Check
        Me.CL3Show_KwhDay_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL3Show_KwhDay_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL3Show_KwhDay_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3Show_KwhDay_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL3Show_KwhDay_Check.Location = New System.Drawing.Point(304, 67)
        Me.CL3Show_KwhDay_Check.Name = "CL3Show_KwhDay_Check"
        Me.CL3Show_KwhDay_Check.Size = New System.Drawing.Size(99, 17)
        Me.CL3Show_KwhDay_Check.TabIndex = 14
        Me.CL3Show_KwhDay_Check.Text = "Show_KwhDay"
        Me.CL3Show_KwhDay_Check.UseVisualStyleBackColor = True
        '
        'Cl3Show_A_out_Check
        '
        Me.Cl3Show_A_out_Check.AutoSize = True
        Me.Cl3Show_A_out_Check.BackgroundImage = CType(resources.GetObject("Cl3Show_A_out_Check.BackgroundImage"), System.Drawing.Image)
        Me.Cl3Show_A_out_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.Cl3Show_A_out_Check
        Me.Cl3Show_A_out_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "Cl3Show_A_out_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Cl3Show_A_out_Check.ForeColor = System.Drawing.Color.Navy
        Me.Cl3Show_A_out_Check.Location = New System.Drawing.Point(206, 68)
        Me.Cl3Show_A_out_Check.Name = "Cl3Show_A_out_Check"
        Me.Cl3Show_A_out_Check.Size = New System.Drawing.Size(87, 17)
        Me.Cl3Show_A_out_Check.TabIndex = 13
        Me.Cl3Show_A_out_Check.Text = "Show_A_out"
        Me.Cl3Show_A_out_Check.UseVisualStyleBackColor = True
        '
        'CL3Show_Watts_Check
        '
        Me.CL3Show_Watts_Check.AutoSize = True
        Me.CL3Show_Watts_Check.BackgroundImage = CType(resources.GetObject("CL3Show_Watts_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3Show_Watts_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL3Show_Watts_Check
        Me.CL3Show_Watts_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL3Show_Watts_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL3Show_Watts_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3Show_Watts_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL3Show_Watts_Check.Location = New System.Drawing.Point(109, 68)
        Me.CL3Show_Watts_Check.Name = "CL3Show_Watts_Check"
        Me.CL3Show_Watts_Check.Size = New System.Drawing.Size(87, 17)
        Me.CL3Show_Watts_Check.TabIndex = 12
        Me.CL3Show_Watts_Check.Text = "Show_Watts"
        Me.CL3Show_Watts_Check.UseVisualStyleBackColor = True
        '
        'CL3Show_V_In_Check
        '
        Me.CL3Show_V_In_Check.AutoSize = True
        Me.CL3Show_V_In_Check.BackgroundImage = CType(resources.GetObject("CL3Show_V_In_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL3Show_V_In_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL3Show_V_In_Check
        Me.CL3Show_V_In_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL3Show_V_In_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL3Show_V_In_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3Show_V_In_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL3Show_V_In_Check.Location = New System.Drawing.Point(17, 68)
        Me.CL3Show_V_In_Check.Name = "CL3Show_V_In_Check"
        Me.CL3Show_V_In_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL3Show_V_In_Check.TabIndex = 11
        Me.CL3Show_V_In_Check.Text = "Show_V_In"
        Me.CL3Show_V_In_Check.UseVisualStyleBackColor = True
        '
        'TestIp3_Button
        '
        Me.TestIp3_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.TestIp3_Button.ForeColor = System.Drawing.Color.Navy
        Me.TestIp3_Button.Location = New System.Drawing.Point(486, 20)
        Me.TestIp3_Button.Name = "TestIp3_Button"
        Me.TestIp3_Button.Size = New System.Drawing.Size(128, 23)
        Me.TestIp3_Button.TabIndex = 9
        Me.TestIp3_Button.Text = "Test Classic 3 Tcp / Ip"
        Me.TestIp3_Button.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel4.ColumnCount = 6
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.Classic3IP_TextBox, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Clasic3Name_TextBox, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Classic3Port_TextBox, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.IPAdd3_Label, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label9, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Port3_Label, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label13, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label14, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.C3ConTimeOutComboBox, 4, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label38, 5, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Classic3SerTextBox, 5, 1)
        Me.TableLayoutPanel4.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(11, 20)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.69276!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.30724!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(444, 42)
        Me.TableLayoutPanel4.TabIndex = 8
        '
        'Classic3IP_TextBox
        '
        Me.Classic3IP_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "Classic3IP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic3IP_TextBox.Location = New System.Drawing.Point(3, 18)
        Me.Classic3IP_TextBox.Name = "Classic3IP_TextBox"
        Me.Classic3IP_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Classic3IP_TextBox.TabIndex = 1
        Me.Classic3IP_TextBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.Classic3IP
        Me.Classic3IP_TextBox.WordWrap = False
        '
        'Clasic3Name_TextBox
        '
        Me.Clasic3Name_TextBox.AcceptsTab = True
        Me.Clasic3Name_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "Classic3Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Clasic3Name_TextBox.Location = New System.Drawing.Point(153, 18)
        Me.Clasic3Name_TextBox.Name = "Clasic3Name_TextBox"
        Me.Clasic3Name_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Clasic3Name_TextBox.TabIndex = 5
        Me.Clasic3Name_TextBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.Classic3Name
        Me.Clasic3Name_TextBox.WordWrap = False
        '
        'Classic3Port_TextBox
        '
        Me.Classic3Port_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "Classic3Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic3Port_TextBox.Location = New System.Drawing.Point(109, 18)
        Me.Classic3Port_TextBox.Name = "Classic3Port_TextBox"
        Me.Classic3Port_TextBox.Size = New System.Drawing.Size(38, 20)
        Me.Classic3Port_TextBox.TabIndex = 3
        Me.Classic3Port_TextBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.Classic3Port
        Me.Classic3Port_TextBox.WordWrap = False
        '
        'IPAdd3_Label
        '
        Me.IPAdd3_Label.AutoSize = True
        Me.IPAdd3_Label.BackColor = System.Drawing.Color.Silver
        Me.IPAdd3_Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.IPAdd3_Label.Location = New System.Drawing.Point(3, 0)
        Me.IPAdd3_Label.Name = "IPAdd3_Label"
        Me.IPAdd3_Label.Size = New System.Drawing.Size(20, 13)
        Me.IPAdd3_Label.TabIndex = 0
        Me.IPAdd3_Label.Text = "IP "
        Me.IPAdd3_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Silver
        Me.Label9.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label9.Location = New System.Drawing.Point(153, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Name"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Port3_Label
        '
        Me.Port3_Label.AutoSize = True
        Me.Port3_Label.BackColor = System.Drawing.Color.Silver
        Me.Port3_Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.Port3_Label.Location = New System.Drawing.Point(109, 0)
        Me.Port3_Label.Name = "Port3_Label"
        Me.Port3_Label.Size = New System.Drawing.Size(36, 13)
        Me.Port3_Label.TabIndex = 2
        Me.Port3_Label.Text = "Port #"
        Me.Port3_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label13, 2)
        Me.Label13.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label13.Location = New System.Drawing.Point(232, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(129, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Conection Time Out"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(232, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 27)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Time Out Sec"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3ConTimeOutComboBox
        '
        Me.C3ConTimeOutComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.C3ConTimeOutComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "C3ConTimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C3ConTimeOutComboBox.FormattingEnabled = True
        Me.C3ConTimeOutComboBox.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "20", "30", "60"})
        Me.C3ConTimeOutComboBox.Location = New System.Drawing.Point(310, 18)
        Me.C3ConTimeOutComboBox.Name = "C3ConTimeOutComboBox"
        Me.C3ConTimeOutComboBox.Size = New System.Drawing.Size(43, 21)
        Me.C3ConTimeOutComboBox.TabIndex = 14
        Me.C3ConTimeOutComboBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.C3ConTimeOut
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Silver
        Me.Label38.Location = New System.Drawing.Point(367, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(79, 13)
        Me.Label38.TabIndex = 28
        Me.Label38.Text = "Ser# Write PW"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Classic3SerTextBox
        '
        Me.Classic3SerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "Classic3Ser", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic3SerTextBox.Location = New System.Drawing.Point(367, 18)
        Me.Classic3SerTextBox.Name = "Classic3SerTextBox"
        Me.Classic3SerTextBox.Size = New System.Drawing.Size(62, 20)
        Me.Classic3SerTextBox.TabIndex = 29
        Me.Classic3SerTextBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.Classic3Ser
        Me.Classic3SerTextBox.WordWrap = False
        '
        'Cl_CommonGroupBox1
        '
        Me.Cl_CommonGroupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Cl_CommonGroupBox1.BackgroundImage = Global.ClassicStatus4_Plus.My.Resources.Resources.backgroundsmall
        Me.Cl_CommonGroupBox1.Controls.Add(Me.EmailSettingsButton)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.Show_TotalClassic_7_WattsCheck)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.Show_TotalClassic_6_WattsCheck)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.Show_TotalClassic_5_WattsCheck)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.AddSixthClassic_CheckBox)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.AddSeventhClassic_CheckBox)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.AddFifthClassic_CheckBox)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.Show_TotalClassic_4_WattsCheck)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.Show_TotalClassic_3_WattsCheck)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.WebPageHelpLink)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.ClassicTempC_Check)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.Show_TotalClassic_2_WattsCheck)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.AddConextCheckBox)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.WebPageMakeCheck)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.AuxTempGroupBox)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.Show_TotalClassic_1_WattsCheck)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.C1_UpDate_TimeComboBox)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.SerLabel1)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.AddOutbackAXSCheckBox)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.AddFourthClassic_CheckBox)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.AddThirdClassic_CheckBox)
        Me.Cl_CommonGroupBox1.Controls.Add(Me.AddSecondClassic_CheckBox)
        Me.Cl_CommonGroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.Cl_CommonGroupBox1.Location = New System.Drawing.Point(3, 1166)
        Me.Cl_CommonGroupBox1.Name = "Cl_CommonGroupBox1"
        Me.Cl_CommonGroupBox1.Size = New System.Drawing.Size(900, 130)
        Me.Cl_CommonGroupBox1.TabIndex = 23
        Me.Cl_CommonGroupBox1.TabStop = False
        Me.Cl_CommonGroupBox1.Text = "Common Settings"
        '
        'EmailSettingsButton
        '
        Me.EmailSettingsButton.BackColor = System.Drawing.Color.AliceBlue
        Me.EmailSettingsButton.ForeColor = System.Drawing.Color.Navy
        Me.EmailSettingsButton.Location = New System.Drawing.Point(491, 97)
        Me.EmailSettingsButton.Margin = New System.Windows.Forms.Padding(0)
        Me.EmailSettingsButton.Name = "EmailSettingsButton"
        Me.EmailSettingsButton.Size = New System.Drawing.Size(133, 23)
        Me.EmailSettingsButton.TabIndex = 49
        Me.EmailSettingsButton.Text = "Send Email Alert Settings"
        Me.EmailSettingsButton.UseVisualStyleBackColor = False
        '
        'Show_TotalClassic_7_WattsCheck
        '
        Me.Show_TotalClassic_7_WattsCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Show_TotalClassic_7_WattsCheck.AutoSize = True
        Me.Show_TotalClassic_7_WattsCheck.BackColor = System.Drawing.Color.Transparent
        Me.Show_TotalClassic_7_WattsCheck.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Show_TotalClassic_7_WattsCheck.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.Show_TotalClassic_7_WattsCheck
        Me.Show_TotalClassic_7_WattsCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "Show_TotalClassic_7_WattsCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Show_TotalClassic_7_WattsCheck.ForeColor = System.Drawing.Color.Navy
        Me.Show_TotalClassic_7_WattsCheck.Location = New System.Drawing.Point(385, 49)
        Me.Show_TotalClassic_7_WattsCheck.Name = "Show_TotalClassic_7_WattsCheck"
        Me.Show_TotalClassic_7_WattsCheck.Size = New System.Drawing.Size(83, 17)
        Me.Show_TotalClassic_7_WattsCheck.TabIndex = 48
        Me.Show_TotalClassic_7_WattsCheck.Text = "C7  T Watts"
        Me.Show_TotalClassic_7_WattsCheck.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTipMainSettings.SetToolTip(Me.Show_TotalClassic_7_WattsCheck, "Add Classic 4 To Total Watts")
        Me.Show_TotalClassic_7_WattsCheck.UseVisualStyleBackColor = False
        Me.Show_TotalClassic_7_WattsCheck.Visible = False
        '
        'Show_TotalClassic_6_WattsCheck
        '
        Me.Show_TotalClassic_6_WattsCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Show_TotalClassic_6_WattsCheck.AutoSize = True
        Me.Show_TotalClassic_6_WattsCheck.BackColor = System.Drawing.Color.Transparent
        Me.Show_TotalClassic_6_WattsCheck.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Show_TotalClassic_6_WattsCheck.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.Show_TotalClassic_6_WattsCheck
        Me.Show_TotalClassic_6_WattsCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "Show_TotalClassic_6_WattsCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Show_TotalClassic_6_WattsCheck.ForeColor = System.Drawing.Color.Navy
        Me.Show_TotalClassic_6_WattsCheck.Location = New System.Drawing.Point(385, 33)
        Me.Show_TotalClassic_6_WattsCheck.Name = "Show_TotalClassic_6_WattsCheck"
        Me.Show_TotalClassic_6_WattsCheck.Size = New System.Drawing.Size(83, 17)
        Me.Show_TotalClassic_6_WattsCheck.TabIndex = 47
        Me.Show_TotalClassic_6_WattsCheck.Text = "C6  T Watts"
        Me.ToolTipMainSettings.SetToolTip(Me.Show_TotalClassic_6_WattsCheck, "Add Classic 3 To Total Watts")
        Me.Show_TotalClassic_6_WattsCheck.UseVisualStyleBackColor = False
        Me.Show_TotalClassic_6_WattsCheck.Visible = False
        '
        'Show_TotalClassic_5_WattsCheck
        '
        Me.Show_TotalClassic_5_WattsCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Show_TotalClassic_5_WattsCheck.AutoSize = True
        Me.Show_TotalClassic_5_WattsCheck.BackColor = System.Drawing.Color.Transparent
        Me.Show_TotalClassic_5_WattsCheck.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Show_TotalClassic_5_WattsCheck.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.Show_TotalClassic_5_WattsCheck
        Me.Show_TotalClassic_5_WattsCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "Show_TotalClassic_5_WattsCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Show_TotalClassic_5_WattsCheck.ForeColor = System.Drawing.Color.Navy
        Me.Show_TotalClassic_5_WattsCheck.Location = New System.Drawing.Point(385, 16)
        Me.Show_TotalClassic_5_WattsCheck.Name = "Show_TotalClassic_5_WattsCheck"
        Me.Show_TotalClassic_5_WattsCheck.Size = New System.Drawing.Size(83, 17)
        Me.Show_TotalClassic_5_WattsCheck.TabIndex = 46
        Me.Show_TotalClassic_5_WattsCheck.Text = "C5  T Watts"
        Me.Show_TotalClassic_5_WattsCheck.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTipMainSettings.SetToolTip(Me.Show_TotalClassic_5_WattsCheck, "Add Classic 2 To Total Watts")
        Me.Show_TotalClassic_5_WattsCheck.UseVisualStyleBackColor = False
        '
        'AddSixthClassic_CheckBox
        '
        Me.AddSixthClassic_CheckBox.AutoSize = True
        Me.AddSixthClassic_CheckBox.BackgroundImage = CType(resources.GetObject("AddSixthClassic_CheckBox.BackgroundImage"), System.Drawing.Image)
        Me.AddSixthClassic_CheckBox.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.AddSixthClassic_Check
        Me.AddSixthClassic_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "AddSixthClassic_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddSixthClassic_CheckBox.ForeColor = System.Drawing.Color.Navy
        Me.AddSixthClassic_CheckBox.Location = New System.Drawing.Point(143, 37)
        Me.AddSixthClassic_CheckBox.Name = "AddSixthClassic_CheckBox"
        Me.AddSixthClassic_CheckBox.Size = New System.Drawing.Size(107, 17)
        Me.AddSixthClassic_CheckBox.TabIndex = 45
        Me.AddSixthClassic_CheckBox.Text = "Add Sixth Classic"
        Me.AddSixthClassic_CheckBox.UseVisualStyleBackColor = True
        Me.AddSixthClassic_CheckBox.Visible = False
        '
        'AddSeventhClassic_CheckBox
        '
        Me.AddSeventhClassic_CheckBox.AutoSize = True
        Me.AddSeventhClassic_CheckBox.BackgroundImage = CType(resources.GetObject("AddSeventhClassic_CheckBox.BackgroundImage"), System.Drawing.Image)
        Me.AddSeventhClassic_CheckBox.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.AddSeventhClassic_Check
        Me.AddSeventhClassic_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "AddSeventhClassic_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddSeventhClassic_CheckBox.ForeColor = System.Drawing.Color.Navy
        Me.AddSeventhClassic_CheckBox.Location = New System.Drawing.Point(143, 60)
        Me.AddSeventhClassic_CheckBox.Name = "AddSeventhClassic_CheckBox"
        Me.AddSeventhClassic_CheckBox.Size = New System.Drawing.Size(124, 17)
        Me.AddSeventhClassic_CheckBox.TabIndex = 44
        Me.AddSeventhClassic_CheckBox.Text = "Add Seventh Classic"
        Me.AddSeventhClassic_CheckBox.UseVisualStyleBackColor = True
        Me.AddSeventhClassic_CheckBox.Visible = False
        '
        'AddFifthClassic_CheckBox
        '
        Me.AddFifthClassic_CheckBox.AutoSize = True
        Me.AddFifthClassic_CheckBox.BackgroundImage = CType(resources.GetObject("AddFifthClassic_CheckBox.BackgroundImage"), System.Drawing.Image)
        Me.AddFifthClassic_CheckBox.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.AddFifthClassic_Check
        Me.AddFifthClassic_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "AddFifthClassic_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddFifthClassic_CheckBox.ForeColor = System.Drawing.Color.Navy
        Me.AddFifthClassic_CheckBox.Location = New System.Drawing.Point(143, 16)
        Me.AddFifthClassic_CheckBox.Name = "AddFifthClassic_CheckBox"
        Me.AddFifthClassic_CheckBox.Size = New System.Drawing.Size(104, 17)
        Me.AddFifthClassic_CheckBox.TabIndex = 43
        Me.AddFifthClassic_CheckBox.Text = "Add Fifth Classic"
        Me.AddFifthClassic_CheckBox.UseVisualStyleBackColor = True
        '
        'Show_TotalClassic_4_WattsCheck
        '
        Me.Show_TotalClassic_4_WattsCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Show_TotalClassic_4_WattsCheck.AutoSize = True
        Me.Show_TotalClassic_4_WattsCheck.BackColor = System.Drawing.Color.Transparent
        Me.Show_TotalClassic_4_WattsCheck.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Show_TotalClassic_4_WattsCheck.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.Show_TotalClassic_4_WattsCheck
        Me.Show_TotalClassic_4_WattsCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "Show_TotalClassic_4_WattsCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Show_TotalClassic_4_WattsCheck.ForeColor = System.Drawing.Color.Navy
        Me.Show_TotalClassic_4_WattsCheck.Location = New System.Drawing.Point(296, 64)
        Me.Show_TotalClassic_4_WattsCheck.Name = "Show_TotalClassic_4_WattsCheck"
        Me.Show_TotalClassic_4_WattsCheck.Size = New System.Drawing.Size(83, 17)
        Me.Show_TotalClassic_4_WattsCheck.TabIndex = 42
        Me.Show_TotalClassic_4_WattsCheck.Text = "C4  T Watts"
        Me.Show_TotalClassic_4_WattsCheck.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTipMainSettings.SetToolTip(Me.Show_TotalClassic_4_WattsCheck, "Add Classic 4 To Total Watts")
        Me.Show_TotalClassic_4_WattsCheck.UseVisualStyleBackColor = False
        '
        'Show_TotalClassic_3_WattsCheck
        '
        Me.Show_TotalClassic_3_WattsCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Show_TotalClassic_3_WattsCheck.AutoSize = True
        Me.Show_TotalClassic_3_WattsCheck.BackColor = System.Drawing.Color.Transparent
        Me.Show_TotalClassic_3_WattsCheck.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Show_TotalClassic_3_WattsCheck.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.Show_TotalClassic_3_WattsCheck
        Me.Show_TotalClassic_3_WattsCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "Show_TotalClassic_3_WattsCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Show_TotalClassic_3_WattsCheck.ForeColor = System.Drawing.Color.Navy
        Me.Show_TotalClassic_3_WattsCheck.Location = New System.Drawing.Point(296, 48)
        Me.Show_TotalClassic_3_WattsCheck.Name = "Show_TotalClassic_3_WattsCheck"
        Me.Show_TotalClassic_3_WattsCheck.Size = New System.Drawing.Size(83, 17)
        Me.Show_TotalClassic_3_WattsCheck.TabIndex = 41
        Me.Show_TotalClassic_3_WattsCheck.Text = "C3  T Watts"
        Me.ToolTipMainSettings.SetToolTip(Me.Show_TotalClassic_3_WattsCheck, "Add Classic 3 To Total Watts")
        Me.Show_TotalClassic_3_WattsCheck.UseVisualStyleBackColor = False
        '
        'WebPageHelpLink
        '
        Me.WebPageHelpLink.ActiveLinkColor = System.Drawing.Color.Navy
        Me.WebPageHelpLink.AutoSize = True
        Me.WebPageHelpLink.ForeColor = System.Drawing.Color.Navy
        Me.WebPageHelpLink.LinkColor = System.Drawing.Color.Navy
        Me.WebPageHelpLink.Location = New System.Drawing.Point(485, 35)
        Me.WebPageHelpLink.Name = "WebPageHelpLink"
        Me.WebPageHelpLink.Size = New System.Drawing.Size(109, 13)
        Me.WebPageHelpLink.TabIndex = 40
        Me.WebPageHelpLink.TabStop = True
        Me.WebPageHelpLink.Text = "Data Web Page Help"
        '
        'ClassicTempC_Check
        '
        Me.ClassicTempC_Check.AutoSize = True
        Me.ClassicTempC_Check.BackColor = System.Drawing.Color.Transparent
        Me.ClassicTempC_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.ClassicTempInC
        Me.ClassicTempC_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "ClassicTempInC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ClassicTempC_Check.ForeColor = System.Drawing.Color.Navy
        Me.ClassicTempC_Check.Location = New System.Drawing.Point(695, 90)
        Me.ClassicTempC_Check.MinimumSize = New System.Drawing.Size(123, 0)
        Me.ClassicTempC_Check.Name = "ClassicTempC_Check"
        Me.ClassicTempC_Check.Size = New System.Drawing.Size(159, 17)
        Me.ClassicTempC_Check.TabIndex = 39
        Me.ClassicTempC_Check.Text = "Show Classic Bat Temp in C"
        Me.ClassicTempC_Check.UseVisualStyleBackColor = False
        '
        'Show_TotalClassic_2_WattsCheck
        '
        Me.Show_TotalClassic_2_WattsCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Show_TotalClassic_2_WattsCheck.AutoSize = True
        Me.Show_TotalClassic_2_WattsCheck.BackColor = System.Drawing.Color.Transparent
        Me.Show_TotalClassic_2_WattsCheck.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Show_TotalClassic_2_WattsCheck.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.Show_TotalClassic_2_WattsCheck
        Me.Show_TotalClassic_2_WattsCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "Show_TotalClassic_2_WattsCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Show_TotalClassic_2_WattsCheck.ForeColor = System.Drawing.Color.Navy
        Me.Show_TotalClassic_2_WattsCheck.Location = New System.Drawing.Point(296, 31)
        Me.Show_TotalClassic_2_WattsCheck.Name = "Show_TotalClassic_2_WattsCheck"
        Me.Show_TotalClassic_2_WattsCheck.Size = New System.Drawing.Size(83, 17)
        Me.Show_TotalClassic_2_WattsCheck.TabIndex = 23
        Me.Show_TotalClassic_2_WattsCheck.Text = "C2  T Watts"
        Me.Show_TotalClassic_2_WattsCheck.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTipMainSettings.SetToolTip(Me.Show_TotalClassic_2_WattsCheck, "Add Classic 2 To Total Watts")
        Me.Show_TotalClassic_2_WattsCheck.UseVisualStyleBackColor = False
        '
        'AddConextCheckBox
        '
        Me.AddConextCheckBox.AutoSize = True
        Me.AddConextCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.AddConextCheckBox.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.AddConextCheckbox
        Me.AddConextCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "AddConextCheckbox", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddConextCheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.AddConextCheckBox.Location = New System.Drawing.Point(15, 83)
        Me.AddConextCheckBox.Name = "AddConextCheckBox"
        Me.AddConextCheckBox.Size = New System.Drawing.Size(123, 17)
        Me.AddConextCheckBox.TabIndex = 22
        Me.AddConextCheckBox.Text = "Add Conext ComBox"
        Me.AddConextCheckBox.UseVisualStyleBackColor = False
        '
        'WebPageMakeCheck
        '
        Me.WebPageMakeCheck.AutoSize = True
        Me.WebPageMakeCheck.BackColor = System.Drawing.Color.Transparent
        Me.WebPageMakeCheck.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.WebPageMake
        Me.WebPageMakeCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "WebPageMake", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WebPageMakeCheck.ForeColor = System.Drawing.Color.Navy
        Me.WebPageMakeCheck.Location = New System.Drawing.Point(479, 16)
        Me.WebPageMakeCheck.MinimumSize = New System.Drawing.Size(123, 0)
        Me.WebPageMakeCheck.Name = "WebPageMakeCheck"
        Me.WebPageMakeCheck.Size = New System.Drawing.Size(145, 17)
        Me.WebPageMakeCheck.TabIndex = 38
        Me.WebPageMakeCheck.Text = "Make a  Data Web Page"
        Me.WebPageMakeCheck.UseVisualStyleBackColor = False
        '
        'Show_TotalClassic_1_WattsCheck
        '
        Me.Show_TotalClassic_1_WattsCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Show_TotalClassic_1_WattsCheck.AutoSize = True
        Me.Show_TotalClassic_1_WattsCheck.BackColor = System.Drawing.Color.Transparent
        Me.Show_TotalClassic_1_WattsCheck.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Show_TotalClassic_1_WattsCheck.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.Show_TotalClassic_1_WattsCheck
        Me.Show_TotalClassic_1_WattsCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "Show_TotalClassic_1_WattsCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Show_TotalClassic_1_WattsCheck.ForeColor = System.Drawing.Color.Navy
        Me.Show_TotalClassic_1_WattsCheck.Location = New System.Drawing.Point(296, 15)
        Me.Show_TotalClassic_1_WattsCheck.Name = "Show_TotalClassic_1_WattsCheck"
        Me.Show_TotalClassic_1_WattsCheck.Size = New System.Drawing.Size(83, 17)
        Me.Show_TotalClassic_1_WattsCheck.TabIndex = 15
        Me.Show_TotalClassic_1_WattsCheck.Text = "C1  T Watts"
        Me.ToolTipMainSettings.SetToolTip(Me.Show_TotalClassic_1_WattsCheck, "Add Classic 1 To Total Watts")
        Me.Show_TotalClassic_1_WattsCheck.UseVisualStyleBackColor = False
        '
        'C1_UpDate_TimeComboBox
        '
        Me.C1_UpDate_TimeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "C1UpDateTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C1_UpDate_TimeComboBox.ForeColor = System.Drawing.Color.Navy
        Me.C1_UpDate_TimeComboBox.FormatString = "N2"
        Me.C1_UpDate_TimeComboBox.FormattingEnabled = True
        Me.C1_UpDate_TimeComboBox.Items.AddRange(New Object() {".2", ".3", ".5", ".7", "1", "1.5", "2", "2.5", "3", "4", "5", "10", "20", "30"})
        Me.C1_UpDate_TimeComboBox.Location = New System.Drawing.Point(316, 101)
        Me.C1_UpDate_TimeComboBox.Name = "C1_UpDate_TimeComboBox"
        Me.C1_UpDate_TimeComboBox.Size = New System.Drawing.Size(53, 21)
        Me.C1_UpDate_TimeComboBox.TabIndex = 21
        Me.C1_UpDate_TimeComboBox.Text = "1"
        '
        'AddOutbackAXSCheckBox
        '
        Me.AddOutbackAXSCheckBox.AutoSize = True
        Me.AddOutbackAXSCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.AddOutbackAXSCheckBox.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.AddOutbackAXSCheckBox
        Me.AddOutbackAXSCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "AddOutbackAXSCheckBox", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddOutbackAXSCheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.AddOutbackAXSCheckBox.Location = New System.Drawing.Point(15, 104)
        Me.AddOutbackAXSCheckBox.MinimumSize = New System.Drawing.Size(123, 0)
        Me.AddOutbackAXSCheckBox.Name = "AddOutbackAXSCheckBox"
        Me.AddOutbackAXSCheckBox.Size = New System.Drawing.Size(123, 17)
        Me.AddOutbackAXSCheckBox.TabIndex = 10
        Me.AddOutbackAXSCheckBox.Text = "Add Outback AXS"
        Me.AddOutbackAXSCheckBox.UseVisualStyleBackColor = False
        '
        'AddFourthClassic_CheckBox
        '
        Me.AddFourthClassic_CheckBox.AutoSize = True
        Me.AddFourthClassic_CheckBox.BackgroundImage = CType(resources.GetObject("AddFourthClassic_CheckBox.BackgroundImage"), System.Drawing.Image)
        Me.AddFourthClassic_CheckBox.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.AddFourthClassic_Check
        Me.AddFourthClassic_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "AddFourthClassic_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddFourthClassic_CheckBox.ForeColor = System.Drawing.Color.Navy
        Me.AddFourthClassic_CheckBox.Location = New System.Drawing.Point(15, 60)
        Me.AddFourthClassic_CheckBox.Name = "AddFourthClassic_CheckBox"
        Me.AddFourthClassic_CheckBox.Size = New System.Drawing.Size(114, 17)
        Me.AddFourthClassic_CheckBox.TabIndex = 10
        Me.AddFourthClassic_CheckBox.Text = "Add Fourth Classic"
        Me.AddFourthClassic_CheckBox.UseVisualStyleBackColor = True
        '
        'AddThirdClassic_CheckBox
        '
        Me.AddThirdClassic_CheckBox.AutoSize = True
        Me.AddThirdClassic_CheckBox.BackgroundImage = CType(resources.GetObject("AddThirdClassic_CheckBox.BackgroundImage"), System.Drawing.Image)
        Me.AddThirdClassic_CheckBox.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.AddThirdClassic_Check
        Me.AddThirdClassic_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "AddThirdClassic_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddThirdClassic_CheckBox.ForeColor = System.Drawing.Color.Navy
        Me.AddThirdClassic_CheckBox.Location = New System.Drawing.Point(15, 37)
        Me.AddThirdClassic_CheckBox.Name = "AddThirdClassic_CheckBox"
        Me.AddThirdClassic_CheckBox.Size = New System.Drawing.Size(108, 17)
        Me.AddThirdClassic_CheckBox.TabIndex = 10
        Me.AddThirdClassic_CheckBox.Text = "Add Third Classic"
        Me.AddThirdClassic_CheckBox.UseVisualStyleBackColor = True
        '
        'AddSecondClassic_CheckBox
        '
        Me.AddSecondClassic_CheckBox.AutoSize = True
        Me.AddSecondClassic_CheckBox.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.AddSecondClassic_Check
        Me.AddSecondClassic_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "AddSecondClassic_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddSecondClassic_CheckBox.Location = New System.Drawing.Point(15, 16)
        Me.AddSecondClassic_CheckBox.Name = "AddSecondClassic_CheckBox"
        Me.AddSecondClassic_CheckBox.Size = New System.Drawing.Size(121, 17)
        Me.AddSecondClassic_CheckBox.TabIndex = 24
        Me.AddSecondClassic_CheckBox.Text = "Add Second Classic"
        '
        'SettingsMainTableLayoutPanel
        '
        Me.SettingsMainTableLayoutPanel.AutoSize = True
        Me.SettingsMainTableLayoutPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SettingsMainTableLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.SettingsMainTableLayoutPanel.ColumnCount = 1
        Me.SettingsMainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SettingsMainTableLayoutPanel.Controls.Add(Me.Classic2_GroupBox, 0, 1)
        Me.SettingsMainTableLayoutPanel.Controls.Add(Me.Cl_CommonGroupBox1, 0, 11)
        Me.SettingsMainTableLayoutPanel.Controls.Add(Me.Classic3_GroupBox, 0, 2)
        Me.SettingsMainTableLayoutPanel.Controls.Add(Me.Classic1_GroupBox, 0, 0)
        Me.SettingsMainTableLayoutPanel.Controls.Add(Me.TableLayoutPanel1, 0, 13)
        Me.SettingsMainTableLayoutPanel.Controls.Add(Me.SchneiderGroupBox, 0, 10)
        Me.SettingsMainTableLayoutPanel.Controls.Add(Me.Classic4_GroupBox, 0, 4)
        Me.SettingsMainTableLayoutPanel.Controls.Add(Me.SaveWarningLabel, 0, 3)
        Me.SettingsMainTableLayoutPanel.Controls.Add(Me.AXS_GroupBox, 0, 9)
        Me.SettingsMainTableLayoutPanel.Controls.Add(Me.Classic5_GroupBox, 0, 5)
        Me.SettingsMainTableLayoutPanel.Controls.Add(Me.Classic6_GroupBox, 0, 6)
        Me.SettingsMainTableLayoutPanel.Controls.Add(Me.Classic7_GroupBox, 0, 7)
        Me.SettingsMainTableLayoutPanel.Controls.Add(Me.Label112, 0, 8)
        Me.SettingsMainTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.SettingsMainTableLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.SettingsMainTableLayoutPanel.MinimumSize = New System.Drawing.Size(700, 0)
        Me.SettingsMainTableLayoutPanel.Name = "SettingsMainTableLayoutPanel"
        Me.SettingsMainTableLayoutPanel.RowCount = 14
        Me.SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
    End Sub

End Class
