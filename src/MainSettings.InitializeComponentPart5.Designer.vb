Partial Class MainSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainSettings))
        '
        'Label65
        '
        Me.Label65.Size = New System.Drawing.Size(71, 15)
        Me.Label65.TabIndex = 22
        Me.Label65.Text = "Device ID"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4DevIPLabelTXT
        '
        Me.C4DevIPLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C4DevIPLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C4DevIPLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4DevIPLabelTXT.Location = New System.Drawing.Point(80, 22)
        Me.C4DevIPLabelTXT.Name = "C4DevIPLabelTXT"
        Me.C4DevIPLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C4DevIPLabelTXT.TabIndex = 6
        Me.C4DevIPLabelTXT.Text = "Device IP"
        Me.C4DevIPLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4DeviNameLabText
        '
        Me.C4DeviNameLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C4DeviNameLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.C4DeviNameLabText.Cursor = System.Windows.Forms.Cursors.Default
        Me.C4DeviNameLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.C4DeviNameLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C4DeviNameLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4DeviNameLabText.Location = New System.Drawing.Point(80, 2)
        Me.C4DeviNameLabText.Name = "C4DeviNameLabText"
        Me.C4DeviNameLabText.Size = New System.Drawing.Size(129, 15)
        Me.C4DeviNameLabText.TabIndex = 12
        Me.C4DeviNameLabText.Text = "Dev Name"
        Me.C4DeviNameLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL4Show_V_Bat_Check
        '
        Me.CL4Show_V_Bat_Check.AutoSize = True
        Me.CL4Show_V_Bat_Check.BackgroundImage = CType(resources.GetObject("CL4Show_V_Bat_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL4Show_V_Bat_Check.Checked = My.MySettings.Default.CL4Show_V_Bat_Check
        Me.CL4Show_V_Bat_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL4Show_V_Bat_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL4Show_V_Bat_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL4Show_V_Bat_Check.Location = New System.Drawing.Point(474, 87)
        Me.CL4Show_V_Bat_Check.Name = "CL4Show_V_Bat_Check"
        Me.CL4Show_V_Bat_Check.Size = New System.Drawing.Size(52, 17)
        Me.CL4Show_V_Bat_Check.TabIndex = 37
        Me.CL4Show_V_Bat_Check.Text = "Bat V"
        Me.CL4Show_V_Bat_Check.UseVisualStyleBackColor = True
        '
        'CL4AUX_Check
        '
        Me.CL4AUX_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL4AUX_Check.AutoSize = True
        Me.CL4AUX_Check.BackgroundImage = CType(resources.GetObject("CL4AUX_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL4AUX_Check.Checked = My.MySettings.Default.CL4AUX_Check
        Me.CL4AUX_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL4AUX_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL4AUX_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL4AUX_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL4AUX_Check.Location = New System.Drawing.Point(253, 87)
        Me.CL4AUX_Check.Name = "CL4AUX_Check"
        Me.CL4AUX_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL4AUX_Check.TabIndex = 36
        Me.CL4AUX_Check.Text = "Show_AUX"
        Me.ToolTipMainSettings.SetToolTip(Me.CL4AUX_Check, "Show AUX 1 and 2 Status")
        Me.CL4AUX_Check.UseVisualStyleBackColor = True
        '
        'CL4AmpHours_Day_Check
        '
        Me.CL4AmpHours_Day_Check.AutoSize = True
        Me.CL4AmpHours_Day_Check.BackgroundImage = CType(resources.GetObject("CL4AmpHours_Day_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL4AmpHours_Day_Check.Checked = My.MySettings.Default.CL4AmpHours_Day_Check
        Me.CL4AmpHours_Day_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL4AmpHours_Day_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL4AmpHours_Day_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL4AmpHours_Day_Check.Location = New System.Drawing.Point(537, 67)
        Me.CL4AmpHours_Day_Check.Name = "CL4AmpHours_Day_Check"
        Me.CL4AmpHours_Day_Check.Size = New System.Drawing.Size(100, 17)
        Me.CL4AmpHours_Day_Check.TabIndex = 35
        Me.CL4AmpHours_Day_Check.Text = "AmpHours_Day"
        Me.CL4AmpHours_Day_Check.UseVisualStyleBackColor = True
        '
        'CL4Charge_Status_Check
        '
        Me.CL4Charge_Status_Check.AutoSize = True
        Me.CL4Charge_Status_Check.BackgroundImage = CType(resources.GetObject("CL4Charge_Status_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL4Charge_Status_Check.Checked = My.MySettings.Default.CL4Charge_Status_Check
        Me.CL4Charge_Status_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL4Charge_Status_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL4Charge_Status_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL4Charge_Status_Check.Location = New System.Drawing.Point(404, 67)
        Me.CL4Charge_Status_Check.Name = "CL4Charge_Status_Check"
        Me.CL4Charge_Status_Check.Size = New System.Drawing.Size(129, 17)
        Me.CL4Charge_Status_Check.TabIndex = 34
        Me.CL4Charge_Status_Check.Tag = " "
        Me.CL4Charge_Status_Check.Text = "Show_Charge_Status"
        Me.CL4Charge_Status_Check.UseVisualStyleBackColor = True
        '
        'CL4Float_Time_Check
        '
        Me.CL4Float_Time_Check.AutoSize = True
        Me.CL4Float_Time_Check.BackgroundImage = CType(resources.GetObject("CL4Float_Time_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL4Float_Time_Check.Checked = My.MySettings.Default.CL4Float_Time_Check
        Me.CL4Float_Time_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL4Float_Time_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL4Float_Time_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL4Float_Time_Check.Location = New System.Drawing.Point(343, 87)
        Me.CL4Float_Time_Check.Name = "CL4Float_Time_Check"
        Me.CL4Float_Time_Check.Size = New System.Drawing.Size(111, 17)
        Me.CL4Float_Time_Check.TabIndex = 33
        Me.CL4Float_Time_Check.Text = "Show_Float_Time"
        Me.ToolTipMainSettings.SetToolTip(Me.CL4Float_Time_Check, "Show Min In Float Today")
        Me.CL4Float_Time_Check.UseVisualStyleBackColor = True
        '
        'CL4_TempBat_Checked
        '
        Me.CL4_TempBat_Checked.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL4_TempBat_Checked.AutoSize = True
        Me.CL4_TempBat_Checked.BackgroundImage = CType(resources.GetObject("CL4_TempBat_Checked.BackgroundImage"), System.Drawing.Image)
        Me.CL4_TempBat_Checked.Checked = My.MySettings.Default.CL4_TempBat_Checked
        Me.CL4_TempBat_Checked.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL4_TempBat_Checked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL4_TempBat_Checked.ForeColor = System.Drawing.Color.Navy
        Me.CL4_TempBat_Checked.Location = New System.Drawing.Point(538, 86)
        Me.CL4_TempBat_Checked.Name = "CL4_TempBat_Checked"
        Me.CL4_TempBat_Checked.Size = New System.Drawing.Size(105, 17)
        Me.CL4_TempBat_Checked.TabIndex = 32
        Me.CL4_TempBat_Checked.Text = "Show_Temp Bat"
        Me.CL4_TempBat_Checked.UseVisualStyleBackColor = True
        '
        'CL4Show_KwhDay_Check
        '
        Me.CL4Show_KwhDay_Check.AutoSize = True
        Me.CL4Show_KwhDay_Check.BackgroundImage = CType(resources.GetObject("CL4Show_KwhDay_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL4Show_KwhDay_Check.Checked = My.MySettings.Default.CL4Show_KwhDay_Check
        Me.CL4Show_KwhDay_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL4Show_KwhDay_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL4Show_KwhDay_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL4Show_KwhDay_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL4Show_KwhDay_Check.Location = New System.Drawing.Point(302, 67)
        Me.CL4Show_KwhDay_Check.Name = "CL4Show_KwhDay_Check"
        Me.CL4Show_KwhDay_Check.Size = New System.Drawing.Size(99, 17)
        Me.CL4Show_KwhDay_Check.TabIndex = 31
        Me.CL4Show_KwhDay_Check.Text = "Show_KwhDay"
        Me.CL4Show_KwhDay_Check.UseVisualStyleBackColor = True
        '
        'Cl4Show_A_out_Check
        '
        Me.Cl4Show_A_out_Check.AutoSize = True
        Me.Cl4Show_A_out_Check.BackgroundImage = CType(resources.GetObject("Cl4Show_A_out_Check.BackgroundImage"), System.Drawing.Image)
        Me.Cl4Show_A_out_Check.Checked = My.MySettings.Default.Cl4Show_A_out_Check
        Me.Cl4Show_A_out_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Cl4Show_A_out_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Cl4Show_A_out_Check.ForeColor = System.Drawing.Color.Navy
        Me.Cl4Show_A_out_Check.Location = New System.Drawing.Point(205, 67)
        Me.Cl4Show_A_out_Check.Name = "Cl4Show_A_out_Check"
        Me.Cl4Show_A_out_Check.Size = New System.Drawing.Size(87, 17)
        Me.Cl4Show_A_out_Check.TabIndex = 30
        Me.Cl4Show_A_out_Check.Text = "Show_A_out"
        Me.Cl4Show_A_out_Check.UseVisualStyleBackColor = True
        '
        'CL4Show_Watts_Check
        '
        Me.CL4Show_Watts_Check.AutoSize = True
        Me.CL4Show_Watts_Check.BackgroundImage = CType(resources.GetObject("CL4Show_Watts_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL4Show_Watts_Check.Checked = My.MySettings.Default.CL4Show_Watts_Check
        Me.CL4Show_Watts_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL4Show_Watts_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL4Show_Watts_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL4Show_Watts_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL4Show_Watts_Check.Location = New System.Drawing.Point(108, 67)
        Me.CL4Show_Watts_Check.Name = "CL4Show_Watts_Check"
        Me.CL4Show_Watts_Check.Size = New System.Drawing.Size(87, 17)
        Me.CL4Show_Watts_Check.TabIndex = 29
        Me.CL4Show_Watts_Check.Text = "Show_Watts"
        Me.CL4Show_Watts_Check.UseVisualStyleBackColor = True
        '
        'CL4Show_V_In_Check
        '
        Me.CL4Show_V_In_Check.AutoSize = True
        Me.CL4Show_V_In_Check.BackgroundImage = CType(resources.GetObject("CL4Show_V_In_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL4Show_V_In_Check.Checked = My.MySettings.Default.CL4Show_V_In_Check
        Me.CL4Show_V_In_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL4Show_V_In_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL4Show_V_In_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL4Show_V_In_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL4Show_V_In_Check.Location = New System.Drawing.Point(16, 67)
        Me.CL4Show_V_In_Check.Name = "CL4Show_V_In_Check"
        Me.CL4Show_V_In_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL4Show_V_In_Check.TabIndex = 28
        Me.CL4Show_V_In_Check.Text = "Show_V_In"
        Me.CL4Show_V_In_Check.UseVisualStyleBackColor = True
        '
        'TestIp4_Button
        '
        Me.TestIp4_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.TestIp4_Button.ForeColor = System.Drawing.Color.Navy
        Me.TestIp4_Button.Location = New System.Drawing.Point(486, 19)
        Me.TestIp4_Button.Name = "TestIp4_Button"
        Me.TestIp4_Button.Size = New System.Drawing.Size(128, 23)
        Me.TestIp4_Button.TabIndex = 27
        Me.TestIp4_Button.Text = "Test Classic 4 Tcp / Ip"
        Me.TestIp4_Button.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel19.ColumnCount = 6
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel19.Controls.Add(Me.Classic4IP_TextBox, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Clasic4Name_TextBox, 2, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Classic4Port_TextBox, 1, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label68, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label69, 2, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label70, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label71, 3, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label72, 3, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.C4ConTimeOutComboBox, 4, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label73, 5, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Classic4SerTextBox, 5, 1)
        Me.TableLayoutPanel19.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(10, 19)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 2
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.69276!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.30724!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(444, 42)
        Me.TableLayoutPanel19.TabIndex = 26
        '
        'Classic4IP_TextBox
        '
        Me.Classic4IP_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic4_Ip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic4IP_TextBox.Location = New System.Drawing.Point(3, 18)
        Me.Classic4IP_TextBox.Name = "Classic4IP_TextBox"
        Me.Classic4IP_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Classic4IP_TextBox.TabIndex = 1
        Me.Classic4IP_TextBox.Text = My.MySettings.Default.Classic4_Ip
        Me.Classic4IP_TextBox.WordWrap = False
        '
        'Clasic4Name_TextBox
        '
        Me.Clasic4Name_TextBox.AcceptsTab = True
        Me.Clasic4Name_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic4_Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Clasic4Name_TextBox.Location = New System.Drawing.Point(153, 18)
        Me.Clasic4Name_TextBox.Name = "Clasic4Name_TextBox"
        Me.Clasic4Name_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Clasic4Name_TextBox.TabIndex = 5
        Me.Clasic4Name_TextBox.Text = My.MySettings.Default.Classic4_Name
        Me.Clasic4Name_TextBox.WordWrap = False
        '
        'Classic4Port_TextBox
        '
        Me.Classic4Port_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic4_Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic4Port_TextBox.Location = New System.Drawing.Point(109, 18)
        Me.Classic4Port_TextBox.Name = "Classic4Port_TextBox"
        Me.Classic4Port_TextBox.Size = New System.Drawing.Size(38, 20)
        Me.Classic4Port_TextBox.TabIndex = 3
        Me.Classic4Port_TextBox.Text = My.MySettings.Default.Classic4_Port
        Me.Classic4Port_TextBox.WordWrap = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Silver
        Me.Label68.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label68.Location = New System.Drawing.Point(3, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(20, 13)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "IP "
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Silver
        Me.Label69.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label69.Location = New System.Drawing.Point(153, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(35, 13)
        Me.Label69.TabIndex = 4
        Me.Label69.Text = "Name"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Silver
        Me.Label70.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label70.Location = New System.Drawing.Point(109, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(36, 13)
        Me.Label70.TabIndex = 2
        Me.Label70.Text = "Port #"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel19.SetColumnSpan(Me.Label71, 2)
        Me.Label71.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label71.Location = New System.Drawing.Point(232, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(129, 13)
        Me.Label71.TabIndex = 10
        Me.Label71.Text = "Conection Time Out"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(232, 15)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(72, 27)
        Me.Label72.TabIndex = 21
        Me.Label72.Text = "Time Out Sec"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4ConTimeOutComboBox
        '
        Me.C4ConTimeOutComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.C4ConTimeOutComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "C4Con_TimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C4ConTimeOutComboBox.FormattingEnabled = True
        Me.C4ConTimeOutComboBox.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "20", "30", "60"})
        Me.C4ConTimeOutComboBox.Location = New System.Drawing.Point(310, 18)
        Me.C4ConTimeOutComboBox.Name = "C4ConTimeOutComboBox"
        Me.C4ConTimeOutComboBox.Size = New System.Drawing.Size(43, 21)
        Me.C4ConTimeOutComboBox.TabIndex = 14
        Me.C4ConTimeOutComboBox.Text = My.MySettings.Default.C4Con_TimeOut
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Silver
        Me.Label73.Location = New System.Drawing.Point(367, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(79, 13)
        Me.Label73.TabIndex = 28
        Me.Label73.Text = "Ser# Write PW"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Classic4SerTextBox
        '
        Me.Classic4SerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic4_Serial", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic4SerTextBox.Location = New System.Drawing.Point(367, 18)
        Me.Classic4SerTextBox.Name = "Classic4SerTextBox"
        Me.Classic4SerTextBox.Size = New System.Drawing.Size(62, 20)
        Me.Classic4SerTextBox.TabIndex = 29
        Me.Classic4SerTextBox.Text = My.MySettings.Default.Classic4_Serial
        Me.Classic4SerTextBox.WordWrap = False
        '
        'SaveWarningLabel
        '
        Me.SaveWarningLabel.BackColor = System.Drawing.Color.Silver
        Me.SaveWarningLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveWarningLabel.ForeColor = System.Drawing.Color.OrangeRed
        Me.SaveWarningLabel.Location = New System.Drawing.Point(3, 348)
        Me.SaveWarningLabel.Name = "SaveWarningLabel"
        Me.SaveWarningLabel.Size = New System.Drawing.Size(900, 20)
        Me.SaveWarningLabel.TabIndex = 28
        Me.SaveWarningLabel.Text = "Scroll To Bottom, Click OK To  Save Changes !"
        Me.SaveWarningLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'AXS_GroupBox
        '
        Me.AXS_GroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.AXS_GroupBox.Controls.Add(Me.GroupBoxAxsFXGS)
        Me.AXS_GroupBox.Controls.Add(Me.TableLayoutPanel13)
        Me.AXS_GroupBox.Controls.Add(Me.TableLayoutPanel12)
        Me.AXS_GroupBox.Controls.Add(Me.TestAXSIpButton)
        Me.AXS_GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.AXS_GroupBox.Location = New System.Drawing.Point(3, 855)
        Me.AXS_GroupBox.Name = "AXS_GroupBox"
        Me.AXS_GroupBox.Size = New System.Drawing.Size(900, 135)
        Me.AXS_GroupBox.TabIndex = 29
        Me.AXS_GroupBox.TabStop = False
        Me.AXS_GroupBox.Text = "Outback AXS  Settings"
        '
        'GroupBoxAxsFXGS
        '
        Me.GroupBoxAxsFXGS.Controls.Add(Me.ObShowBatVCheck)
        Me.GroupBoxAxsFXGS.Controls.Add(Me.ObCheck8)
        Me.GroupBoxAxsFXGS.Controls.Add(Me.ObCheck4)
        Me.GroupBoxAxsFXGS.Controls.Add(Me.ObCheck6)
        Me.GroupBoxAxsFXGS.Controls.Add(Me.ObCheck5)
        Me.GroupBoxAxsFXGS.Controls.Add(Me.ObCheck3)
        Me.GroupBoxAxsFXGS.Controls.Add(Me.ObCheck0)
        Me.GroupBoxAxsFXGS.Controls.Add(Me.ObCheck2)
        Me.GroupBoxAxsFXGS.Controls.Add(Me.ObCheck1)
        Me.GroupBoxAxsFXGS.ForeColor = System.Drawing.Color.Navy
        Me.GroupBoxAxsFXGS.Location = New System.Drawing.Point(12, 71)
        Me.GroupBoxAxsFXGS.Name = "GroupBoxAxsFXGS"
        Me.GroupBoxAxsFXGS.Size = New System.Drawing.Size(643, 62)
        Me.GroupBoxAxsFXGS.TabIndex = 24
        Me.GroupBoxAxsFXGS.TabStop = False
        Me.GroupBoxAxsFXGS.Text = " FX Inverter  # 1   Show"
        '
        'ObShowBatVCheck
        '
        Me.ObShowBatVCheck.AutoSize = True
        Me.ObShowBatVCheck.Checked = My.MySettings.Default.ObCheckedBatVShow
        Me.ObShowBatVCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ObCheckedBatVShow", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObShowBatVCheck.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObShowBatVCheck.Location = New System.Drawing.Point(10, 37)
        Me.ObShowBatVCheck.Name = "ObShowBatVCheck"
        Me.ObShowBatVCheck.Size = New System.Drawing.Size(63, 17)
        Me.ObShowBatVCheck.TabIndex = 36
        Me.ObShowBatVCheck.Text = "ObBatV"
        Me.ObShowBatVCheck.UseMnemonic = False
        Me.ObShowBatVCheck.UseVisualStyleBackColor = True
        '
        'ObCheck8
        '
        Me.ObCheck8.AutoSize = True
        Me.ObCheck8.Checked = My.MySettings.Default.ObChecked8Show
        Me.ObCheck8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ObCheck8.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ObChecked8Show", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObCheck8.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObCheck8.Location = New System.Drawing.Point(84, 16)
        Me.ObCheck8.Name = "ObCheck8"
        Me.ObCheck8.Size = New System.Drawing.Size(90, 17)
        Me.ObCheck8.TabIndex = 35
        Me.ObCheck8.Text = "FX/ GS State"
        Me.ObCheck8.UseMnemonic = False
        Me.ObCheck8.UseVisualStyleBackColor = True
        '
        'ObCheck4
        '
        Me.ObCheck4.AutoSize = True
        Me.ObCheck4.Checked = My.MySettings.Default.ObChecked4Show
        Me.ObCheck4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ObCheck4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ObChecked4Show", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObCheck4.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObCheck4.Location = New System.Drawing.Point(459, 16)
        Me.ObCheck4.Name = "ObCheck4"
        Me.ObCheck4.Size = New System.Drawing.Size(110, 17)
        Me.ObCheck4.TabIndex = 33
        Me.ObCheck4.Text = "FX/ GS Warnings"
        Me.ObCheck4.UseMnemonic = False
        Me.ObCheck4.UseVisualStyleBackColor = True
        '
        'ObCheck6
        '
        Me.ObCheck6.AllowDrop = True
        Me.ObCheck6.AutoSize = True
        Me.ObCheck6.Checked = My.MySettings.Default.ObChecked6Show
        Me.ObCheck6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ObChecked6Show", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObCheck6.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObCheck6.Location = New System.Drawing.Point(358, 16)
        Me.ObCheck6.Name = "ObCheck6"
        Me.ObCheck6.Size = New System.Drawing.Size(95, 17)
        Me.ObCheck6.TabIndex = 32
        Me.ObCheck6.Text = "TranformTemp"
        Me.ObCheck6.UseMnemonic = False
        Me.ObCheck6.UseVisualStyleBackColor = True
        '
        'ObCheck5
        '
        Me.ObCheck5.AutoSize = True
        Me.ObCheck5.Checked = My.MySettings.Default.ObChecked5Show
        Me.ObCheck5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ObCheck5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ObChecked5Show", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObCheck5.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObCheck5.Location = New System.Drawing.Point(84, 37)
        Me.ObCheck5.Name = "ObCheck5"
        Me.ObCheck5.Size = New System.Drawing.Size(95, 17)
        Me.ObCheck5.TabIndex = 31
        Me.ObCheck5.Text = "FX/ GS  Errors"
        Me.ObCheck5.UseMnemonic = False
        Me.ObCheck5.UseVisualStyleBackColor = True
        '
        'ObCheck3
        '
        Me.ObCheck3.AutoSize = True
        Me.ObCheck3.Checked = My.MySettings.Default.ObChecked3Show
        Me.ObCheck3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ObChecked3Show", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObCheck3.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObCheck3.Location = New System.Drawing.Point(179, 37)
        Me.ObCheck3.Name = "ObCheck3"
        Me.ObCheck3.Size = New System.Drawing.Size(86, 17)
        Me.ObCheck3.TabIndex = 30
        Me.ObCheck3.Text = "ChargeAmps"
        Me.ObCheck3.UseMnemonic = False
        Me.ObCheck3.UseVisualStyleBackColor = True
        '
        'ObCheck0
        '
        Me.ObCheck0.AutoSize = True
        Me.ObCheck0.Checked = My.MySettings.Default.ObChecked0Show
        Me.ObCheck0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ObCheck0.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ObChecked0Show", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObCheck0.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObCheck0.Location = New System.Drawing.Point(10, 16)
        Me.ObCheck0.Name = "ObCheck0"
        Me.ObCheck0.Size = New System.Drawing.Size(68, 17)
        Me.ObCheck0.TabIndex = 29
        Me.ObCheck0.Text = "AC_In_V"
        Me.ObCheck0.UseMnemonic = False
        Me.ObCheck0.UseVisualStyleBackColor = True
        '
        'ObCheck2
        '
        Me.ObCheck2.AutoSize = True
        Me.ObCheck2.Checked = My.MySettings.Default.ObChecked2Show
        Me.ObCheck2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ObCheck2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ObChecked2Show", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObCheck2.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObCheck2.Location = New System.Drawing.Point(254, 16)
        Me.ObCheck2.Name = "ObCheck2"
        Me.ObCheck2.Size = New System.Drawing.Size(104, 17)
        Me.ObCheck2.TabIndex = 28
        Me.ObCheck2.Text = "FX/ GS Use_AC"
        Me.ObCheck2.UseMnemonic = False
        Me.ObCheck2.UseVisualStyleBackColor = True
        '
        'ObCheck1
        '
        Me.ObCheck1.AutoSize = True
        Me.ObCheck1.Checked = My.MySettings.Default.ObChecked1Show
        Me.ObCheck1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ObChecked1Show", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObCheck1.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObCheck1.Location = New System.Drawing.Point(180, 16)
        Me.ObCheck1.Name = "ObCheck1"
        Me.ObCheck1.Size = New System.Drawing.Size(75, 17)
        Me.ObCheck1.TabIndex = 27
        Me.ObCheck1.Text = "Out_Amps"
        Me.ObCheck1.UseMnemonic = False
        Me.ObCheck1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel13.ColumnCount = 6
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel13.Controls.Add(Me.OutbackAXSIPTextBox, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.OutbackAXSNameTextBox, 2, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.ObCheck7, 5, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.OutbackAXSPortTextBox, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Label39, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label40, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label41, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.ObCheckFX, 4, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.ObCheckAXSTemp, 4, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.ObCheckGS, 5, 0)
        Me.TableLayoutPanel13.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(11, 19)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 2
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(452, 46)
        Me.TableLayoutPanel13.TabIndex = 8
        '
        'OutbackAXSIPTextBox
        '
        Me.OutbackAXSIPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "OutbackAXSIP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OutbackAXSIPTextBox.Location = New System.Drawing.Point(3, 26)
        Me.OutbackAXSIPTextBox.Name = "OutbackAXSIPTextBox"
        Me.OutbackAXSIPTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OutbackAXSIPTextBox.TabIndex = 1
        Me.OutbackAXSIPTextBox.Text = My.MySettings.Default.OutbackAXSIP
        Me.OutbackAXSIPTextBox.WordWrap = False
        '
        'OutbackAXSNameTextBox
        '
        Me.OutbackAXSNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "OutbackAXSName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OutbackAXSNameTextBox.Location = New System.Drawing.Point(153, 26)
        Me.OutbackAXSNameTextBox.Name = "OutbackAXSNameTextBox"
        Me.OutbackAXSNameTextBox.Size = New System.Drawing.Size(73, 20)
        Me.OutbackAXSNameTextBox.TabIndex = 5
        Me.OutbackAXSNameTextBox.Text = My.MySettings.Default.OutbackAXSName
        Me.ToolTipMainSettings.SetToolTip(Me.OutbackAXSNameTextBox, "Display Name Shown In Program")
        Me.OutbackAXSNameTextBox.WordWrap = False
        '
        'ObCheck7
        '
        Me.ObCheck7.AutoSize = True
        Me.ObCheck7.Checked = My.MySettings.Default.ObChecked7Show
        Me.ObCheck7.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ObChecked7Show", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObCheck7.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObCheck7.Location = New System.Drawing.Point(356, 26)
        Me.ObCheck7.Name = "ObCheck7"
        Me.ObCheck7.Size = New System.Drawing.Size(87, 17)
        Me.ObCheck7.TabIndex = 34
        Me.ObCheck7.Text = "AXS Temp C"
        Me.ToolTipMainSettings.SetToolTip(Me.ObCheck7, "AXS AUX Temp Probe in C If  Installed")
        Me.ObCheck7.UseMnemonic = False
        Me.ObCheck7.UseVisualStyleBackColor = True
        '
        'OutbackAXSPortTextBox
        '
        Me.OutbackAXSPortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "OutbackAXSPort", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OutbackAXSPortTextBox.Location = New System.Drawing.Point(109, 26)
        Me.OutbackAXSPortTextBox.Name = "OutbackAXSPortTextBox"
        Me.OutbackAXSPortTextBox.Size = New System.Drawing.Size(38, 20)
        Me.OutbackAXSPortTextBox.TabIndex = 3
        Me.OutbackAXSPortTextBox.Text = My.MySettings.Default.OutbackAXSPort
        Me.OutbackAXSPortTextBox.WordWrap = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Silver
        Me.Label39.ForeColor = System.Drawing.Color.Navy
        Me.Label39.Location = New System.Drawing.Point(3, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(20, 13)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "IP "
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Silver
        Me.Label40.ForeColor = System.Drawing.Color.Navy
        Me.Label40.Location = New System.Drawing.Point(153, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 13)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "Name"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Silver
        Me.Label41.ForeColor = System.Drawing.Color.Navy
        Me.Label41.Location = New System.Drawing.Point(109, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(36, 13)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "Port #"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ObCheckFX
        '
        Me.ObCheckFX.AutoSize = True
        Me.ObCheckFX.Checked = My.MySettings.Default.AddOutbackAXSFXCheck
        Me.ObCheckFX.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AddOutbackAXSFXCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObCheckFX.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObCheckFX.Location = New System.Drawing.Point(252, 3)
        Me.ObCheckFX.Name = "ObCheckFX"
        Me.ObCheckFX.Size = New System.Drawing.Size(95, 17)
        Me.ObCheckFX.TabIndex = 25
        Me.ObCheckFX.Text = "Show FX Data"
        Me.ToolTipMainSettings.SetToolTip(Me.ObCheckFX, "Have FX Inverter Connected")
        Me.ObCheckFX.UseVisualStyleBackColor = True
        '
        'ObCheckAXSTemp
        '
        Me.ObCheckAXSTemp.AutoSize = True
        Me.ObCheckAXSTemp.Checked = My.MySettings.Default.ObCheckAxsTempShow
        Me.ObCheckAXSTemp.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ObCheckAxsTempShow", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObCheckAXSTemp.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObCheckAXSTemp.Location = New System.Drawing.Point(252, 26)
        Me.ObCheckAXSTemp.Name = "ObCheckAXSTemp"
        Me.ObCheckAXSTemp.Size = New System.Drawing.Size(98, 17)
        Me.ObCheckAXSTemp.TabIndex = 26
        Me.ObCheckAXSTemp.Text = "AXS Aux Temp"
        Me.ToolTipMainSettings.SetToolTip(Me.ObCheckAXSTemp, "AXS AUX Temp Probe Installed")
        Me.ObCheckAXSTemp.UseMnemonic = False
        Me.ObCheckAXSTemp.UseVisualStyleBackColor = True
        '
        'ObCheckGS
        '
        Me.ObCheckGS.AutoSize = True
        Me.ObCheckGS.Checked = My.MySettings.Default.AddOutbackAXSGSCheck
        Me.ObCheckGS.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AddOutbackAXSGSCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObCheckGS.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObCheckGS.Location = New System.Drawing.Point(356, 3)
        Me.ObCheckGS.Name = "ObCheckGS"
        Me.ObCheckGS.Size = New System.Drawing.Size(97, 17)
        Me.ObCheckGS.TabIndex = 27
        Me.ObCheckGS.Text = "Show GS Data"
        Me.ToolTipMainSettings.SetToolTip(Me.ObCheckGS, "Have Radian Inverter Connected")
        Me.ObCheckGS.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 2
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel12.Controls.Add(Me.AxsFXText, 1, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.Label31, 0, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.Label33, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.AxsDeviIPText, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label34, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.TestAXSMACADDText, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label32, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.Label36, 0, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.AxsDeviNameText, 1, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.AxsDevVerText, 1, 3)
        Me.TableLayoutPanel12.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(669, 16)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 5
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(212, 104)
        Me.TableLayoutPanel12.TabIndex = 23
        '
        'AxsFXText
        '
        Me.AxsFXText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AxsFXText.BackColor = System.Drawing.Color.Gainsboro
        Me.AxsFXText.Cursor = System.Windows.Forms.Cursors.Default
        Me.AxsFXText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AxsFXText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxsFXText.ForeColor = System.Drawing.Color.DarkBlue
        Me.AxsFXText.Location = New System.Drawing.Point(80, 84)
        Me.AxsFXText.Name = "AxsFXText"
        Me.AxsFXText.Size = New System.Drawing.Size(129, 15)
        Me.AxsFXText.TabIndex = 28
        Me.AxsFXText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label31.BackColor = System.Drawing.Color.Silver
        Me.Label31.Location = New System.Drawing.Point(3, 84)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(71, 15)
        Me.Label31.TabIndex = 27
        Me.Label31.Text = "FX Inverter"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label33.BackColor = System.Drawing.Color.Silver
        Me.Label33.Location = New System.Drawing.Point(3, 2)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(71, 15)
        Me.Label33.TabIndex = 23
        Me.Label33.Text = "Device IP"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AxsDeviIPText
        '
        Me.AxsDeviIPText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AxsDeviIPText.BackColor = System.Drawing.Color.Gainsboro
        Me.AxsDeviIPText.ForeColor = System.Drawing.Color.DarkBlue
        Me.AxsDeviIPText.Location = New System.Drawing.Point(80, 2)
        Me.AxsDeviIPText.Name = "AxsDeviIPText"
        Me.AxsDeviIPText.Size = New System.Drawing.Size(129, 15)
        Me.AxsDeviIPText.TabIndex = 6
        Me.AxsDeviIPText.Text = "Device IP"
        Me.AxsDeviIPText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label34.BackColor = System.Drawing.Color.Silver
        Me.Label34.Location = New System.Drawing.Point(3, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(71, 15)
        Me.Label34.TabIndex = 24
        Me.Label34.Text = "AXS MAC"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestAXSMACADDText
        '
        Me.TestAXSMACADDText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TestAXSMACADDText.BackColor = System.Drawing.Color.Gainsboro
        Me.TestAXSMACADDText.ForeColor = System.Drawing.Color.DarkBlue
        Me.TestAXSMACADDText.Location = New System.Drawing.Point(80, 22)
        Me.TestAXSMACADDText.Name = "TestAXSMACADDText"
        Me.TestAXSMACADDText.Size = New System.Drawing.Size(129, 15)
        Me.TestAXSMACADDText.TabIndex = 26
        Me.TestAXSMACADDText.Text = "Device MAC ADD"
        Me.TestAXSMACADDText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label32.BackColor = System.Drawing.Color.Silver
        Me.Label32.Location = New System.Drawing.Point(3, 42)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(71, 15)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "Dev Name"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label36.BackColor = System.Drawing.Color.Silver
        Me.Label36.Location = New System.Drawing.Point(3, 62)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(71, 15)
        Me.Label36.TabIndex = 22
        Me.Label36.Text = "AXS ver"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AxsDeviNameText
        '
        Me.AxsDeviNameText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AxsDeviNameText.BackColor = System.Drawing.Color.Gainsboro
        Me.AxsDeviNameText.Cursor = System.Windows.Forms.Cursors.Default
        Me.AxsDeviNameText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AxsDeviNameText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxsDeviNameText.ForeColor = System.Drawing.Color.DarkBlue
        Me.AxsDeviNameText.Location = New System.Drawing.Point(80, 42)
        Me.AxsDeviNameText.Name = "AxsDeviNameText"
        Me.AxsDeviNameText.Size = New System.Drawing.Size(129, 15)
        Me.AxsDeviNameText.TabIndex = 12
        Me.AxsDeviNameText.Text = "Dev Name"
        Me.AxsDeviNameText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AxsDevVerText
        '
        Me.AxsDevVerText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AxsDevVerText.BackColor = System.Drawing.Color.Gainsboro
        Me.AxsDevVerText.ForeColor = System.Drawing.Color.DarkBlue
        Me.AxsDevVerText.Location = New System.Drawing.Point(80, 62)
        Me.AxsDevVerText.Name = "AxsDevVerText"
        Me.AxsDevVerText.Size = New System.Drawing.Size(129, 16)
        Me.AxsDevVerText.TabIndex = 25
        Me.AxsDevVerText.Text = "Device Ver"
        Me.AxsDevVerText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestAXSIpButton
        '
        Me.TestAXSIpButton.BackColor = System.Drawing.Color.AliceBlue
        Me.TestAXSIpButton.ForeColor = System.Drawing.Color.Navy
        Me.TestAXSIpButton.Location = New System.Drawing.Point(491, 19)
        Me.TestAXSIpButton.Name = "TestAXSIpButton"
        Me.TestAXSIpButton.Size = New System.Drawing.Size(128, 23)
        Me.TestAXSIpButton.TabIndex = 9
        Me.TestAXSIpButton.Text = "Test  AXS Tcp / Ip"
        Me.TestAXSIpButton.UseVisualStyleBackColor = False
        '
        'Classic5_GroupBox
        '
        Me.Classic5_GroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.Classic5_GroupBox.Controls.Add(Me.C5AhRemCheckBox)
        Me.Classic5_GroupBox.Controls.Add(Me.ShowC5onMainCheckBox)
        Me.Classic5_GroupBox.Controls.Add(Me.CL5WbJrInst)
        Me.Classic5_GroupBox.Controls.Add(Me.TableLayoutPanel5)
        Me.Classic5_GroupBox.Controls.Add(Me.CL5Show_V_Bat_Check)
        Me.Classic5_GroupBox.Controls.Add(Me.CL5AUX_Check)
        Me.Classic5_GroupBox.Controls.Add(Me.CL5AmpHours_Day_Check)
        Me.Classic5_GroupBox.Controls.Add(Me.CL5Charge_Status_Check)
        Me.Classic5_GroupBox.Controls.Add(Me.CL5Float_Time_Check)
        Me.Classic5_GroupBox.Controls.Add(Me.CL5_TempBat_Checked)
        Me.Classic5_GroupBox.Controls.Add(Me.CL5Show_KwhDay_Check)
        Me.Classic5_GroupBox.Controls.Add(Me.Cl5Show_A_out_Check)
        Me.Classic5_GroupBox.Controls.Add(Me.CL5Show_Watts_Check)
        Me.Classic5_GroupBox.Controls.Add(Me.CL5Show_V_In_Check)
        Me.Classic5_GroupBox.Controls.Add(Me.TestIp5_Button)
        Me.Classic5_GroupBox.Controls.Add(Me.TableLayoutPanel20)
        Me.Classic5_GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.Classic5_GroupBox.Location = New System.Drawing.Point(3, 487)
        Me.Classic5_GroupBox.Name = "Classic5_GroupBox"
        Me.Classic5_GroupBox.Size = New System.Drawing.Size(900, 110)
        Me.Classic5_GroupBox.TabIndex = 30
        Me.Classic5_GroupBox.TabStop = False
        Me.Classic5_GroupBox.Text = "Classic 5 Settings"
        Me.Classic5_GroupBox.Visible = False
        '
        'C5AhRemCheckBox
        '
        Me.C5AhRemCheckBox.AutoSize = True
        Me.C5AhRemCheckBox.Checked = My.MySettings.Default.C5AhRemCheck
    End Sub

End Class
