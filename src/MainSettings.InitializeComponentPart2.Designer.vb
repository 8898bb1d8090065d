Partial Class MainSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainSettings))
        '
        'Cl1Show_A_out_Check
        '
        Me.Cl1Show_A_out_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "Cl1Show_A_out_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Cl1Show_A_out_Check.Location = New System.Drawing.Point(204, 68)
        Me.Cl1Show_A_out_Check.Name = "Cl1Show_A_out_Check"
        Me.Cl1Show_A_out_Check.Size = New System.Drawing.Size(87, 17)
        Me.Cl1Show_A_out_Check.TabIndex = 13
        Me.Cl1Show_A_out_Check.Text = "Show_A_out"
        Me.Cl1Show_A_out_Check.UseVisualStyleBackColor = True
        '
        'CL1Show_Watts_Check
        '
        Me.CL1Show_Watts_Check.AutoSize = True
        Me.CL1Show_Watts_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL1Show_Watts_Check
        Me.CL1Show_Watts_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Show_Watts_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL1Show_Watts_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1Show_Watts_Check.Location = New System.Drawing.Point(107, 68)
        Me.CL1Show_Watts_Check.Name = "CL1Show_Watts_Check"
        Me.CL1Show_Watts_Check.Size = New System.Drawing.Size(87, 17)
        Me.CL1Show_Watts_Check.TabIndex = 12
        Me.CL1Show_Watts_Check.Text = "Show_Watts"
        Me.CL1Show_Watts_Check.UseVisualStyleBackColor = True
        '
        'CL1Show_V_In_Check
        '
        Me.CL1Show_V_In_Check.AutoSize = True
        Me.CL1Show_V_In_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL1Show_V_In_Check
        Me.CL1Show_V_In_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Show_V_In_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL1Show_V_In_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1Show_V_In_Check.Location = New System.Drawing.Point(17, 68)
        Me.CL1Show_V_In_Check.Name = "CL1Show_V_In_Check"
        Me.CL1Show_V_In_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL1Show_V_In_Check.TabIndex = 11
        Me.CL1Show_V_In_Check.Text = "Show_V_In"
        Me.CL1Show_V_In_Check.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Classic1SerTextBox, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Classic1IP_TextBox, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Clasic1Name_TextBox, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Classic1Port_TextBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.IPAdd1_Label, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Name_Label, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Port1_Label, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.UnitsTCP_IPLabel4, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.C1ConTimeOutComboBox, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label35, 6, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(11, 20)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.69276!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.30724!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(456, 42)
        Me.TableLayoutPanel2.TabIndex = 8
        '
        'Classic1SerTextBox
        '
        Me.Classic1SerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "Classic1Ser", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic1SerTextBox.Location = New System.Drawing.Point(367, 18)
        Me.Classic1SerTextBox.Name = "Classic1SerTextBox"
        Me.Classic1SerTextBox.Size = New System.Drawing.Size(62, 20)
        Me.Classic1SerTextBox.TabIndex = 29
        Me.Classic1SerTextBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.Classic1Ser
        '
        'Classic1IP_TextBox
        '
        Me.Classic1IP_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "Classic1IP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic1IP_TextBox.Location = New System.Drawing.Point(3, 18)
        Me.Classic1IP_TextBox.Name = "Classic1IP_TextBox"
        Me.Classic1IP_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Classic1IP_TextBox.TabIndex = 1
        Me.Classic1IP_TextBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.Classic1IP
        Me.Classic1IP_TextBox.WordWrap = False
        '
        'Clasic1Name_TextBox
        '
        Me.Clasic1Name_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "Classic1Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Clasic1Name_TextBox.Location = New System.Drawing.Point(153, 18)
        Me.Clasic1Name_TextBox.Name = "Clasic1Name_TextBox"
        Me.Clasic1Name_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Clasic1Name_TextBox.TabIndex = 5
        Me.Clasic1Name_TextBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.Classic1Name
        Me.Clasic1Name_TextBox.WordWrap = False
        '
        'Classic1Port_TextBox
        '
        Me.Classic1Port_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "Classic1Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic1Port_TextBox.Location = New System.Drawing.Point(109, 18)
        Me.Classic1Port_TextBox.Name = "Classic1Port_TextBox"
        Me.Classic1Port_TextBox.Size = New System.Drawing.Size(38, 20)
        Me.Classic1Port_TextBox.TabIndex = 3
        Me.Classic1Port_TextBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.Classic1Port
        Me.Classic1Port_TextBox.WordWrap = False
        '
        'IPAdd1_Label
        '
        Me.IPAdd1_Label.AutoSize = True
        Me.IPAdd1_Label.BackColor = System.Drawing.Color.Silver
        Me.IPAdd1_Label.Location = New System.Drawing.Point(3, 0)
        Me.IPAdd1_Label.Name = "IPAdd1_Label"
        Me.IPAdd1_Label.Size = New System.Drawing.Size(20, 13)
        Me.IPAdd1_Label.TabIndex = 0
        Me.IPAdd1_Label.Text = "IP "
        Me.IPAdd1_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Name_Label
        '
        Me.Name_Label.AutoSize = True
        Me.Name_Label.BackColor = System.Drawing.Color.Silver
        Me.Name_Label.Location = New System.Drawing.Point(153, 0)
        Me.Name_Label.Name = "Name_Label"
        Me.Name_Label.Size = New System.Drawing.Size(35, 13)
        Me.Name_Label.TabIndex = 4
        Me.Name_Label.Text = "Name"
        Me.Name_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Port1_Label
        '
        Me.Port1_Label.AutoSize = True
        Me.Port1_Label.BackColor = System.Drawing.Color.Silver
        Me.Port1_Label.Location = New System.Drawing.Point(109, 0)
        Me.Port1_Label.Name = "Port1_Label"
        Me.Port1_Label.Size = New System.Drawing.Size(36, 13)
        Me.Port1_Label.TabIndex = 2
        Me.Port1_Label.Text = "Port #"
        Me.Port1_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'UnitsTCP_IPLabel4
        '
        Me.UnitsTCP_IPLabel4.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel2.SetColumnSpan(Me.UnitsTCP_IPLabel4, 2)
        Me.UnitsTCP_IPLabel4.Location = New System.Drawing.Point(232, 0)
        Me.UnitsTCP_IPLabel4.Name = "UnitsTCP_IPLabel4"
        Me.UnitsTCP_IPLabel4.Size = New System.Drawing.Size(129, 13)
        Me.UnitsTCP_IPLabel4.TabIndex = 10
        Me.UnitsTCP_IPLabel4.Text = "Conection Time Out"
        Me.UnitsTCP_IPLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1ConTimeOutComboBox
        '
        Me.C1ConTimeOutComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.C1ConTimeOutComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "C1ConTimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C1ConTimeOutComboBox.FormatString = "N0"
        Me.C1ConTimeOutComboBox.FormattingEnabled = True
        Me.C1ConTimeOutComboBox.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "20", "30", "60"})
        Me.C1ConTimeOutComboBox.Location = New System.Drawing.Point(310, 18)
        Me.C1ConTimeOutComboBox.Name = "C1ConTimeOutComboBox"
        Me.C1ConTimeOutComboBox.Size = New System.Drawing.Size(42, 21)
        Me.C1ConTimeOutComboBox.TabIndex = 13
        Me.C1ConTimeOutComboBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.C1ConTimeOut
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(232, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 27)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Time Out Sec"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Silver
        Me.Label35.Location = New System.Drawing.Point(367, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(79, 13)
        Me.Label35.TabIndex = 21
        Me.Label35.Text = "Ser# Write PW"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SerLabel1
        '
        Me.SerLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SerLabel1.ForeColor = System.Drawing.Color.Navy
        Me.SerLabel1.Location = New System.Drawing.Point(188, 103)
        Me.SerLabel1.Name = "SerLabel1"
        Me.SerLabel1.Size = New System.Drawing.Size(119, 17)
        Me.SerLabel1.TabIndex = 6
        Me.SerLabel1.Text = "UpDate Time In Min"
        Me.SerLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipMainSettings.SetToolTip(Me.SerLabel1, "Amount of Time between Data Updates" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For All Devices")
        '
        'Classic2_GroupBox
        '
        Me.Classic2_GroupBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Classic2_GroupBox.BackgroundImage = CType(resources.GetObject("Classic2_GroupBox.BackgroundImage"), System.Drawing.Image)
        Me.Classic2_GroupBox.Controls.Add(Me.C2AhRemCheckBox)
        Me.Classic2_GroupBox.Controls.Add(Me.ShowC2onMainCheckBox)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2WbJrInstCheckBox)
        Me.Classic2_GroupBox.Controls.Add(Me.TableLayoutPanel8)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Show_V_Bat_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2AUX_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2AmpHours_Day_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Charge_Status_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Float_Time_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2_TempBat_Checked)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Show_KwhDay_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.Cl2Show_A_out_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Show_Watts_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Show_V_In_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.TestIp2_Button)
        Me.Classic2_GroupBox.Controls.Add(Me.TableLayoutPanel3)
        Me.Classic2_GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.Classic2_GroupBox.Location = New System.Drawing.Point(3, 119)
        Me.Classic2_GroupBox.Name = "Classic2_GroupBox"
        Me.Classic2_GroupBox.Size = New System.Drawing.Size(900, 110)
        Me.Classic2_GroupBox.TabIndex = 3
        Me.Classic2_GroupBox.TabStop = False
        Me.Classic2_GroupBox.Text = "Classic 2 Settings"
        '
        'C2AhRemCheckBox
        '
        Me.C2AhRemCheckBox.AutoSize = True
        Me.C2AhRemCheckBox.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.C2AhRemCheck
        Me.C2AhRemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "C2AhRemCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C2AhRemCheckBox.Location = New System.Drawing.Point(120, 85)
        Me.C2AhRemCheckBox.Name = "C2AhRemCheckBox"
        Me.C2AhRemCheckBox.Size = New System.Drawing.Size(109, 17)
        Me.C2AhRemCheckBox.TabIndex = 46
        Me.C2AhRemCheckBox.Text = "Wb Jr Ah Remain"
        Me.C2AhRemCheckBox.UseVisualStyleBackColor = True
        '
        'ShowC2onMainCheckBox
        '
        Me.ShowC2onMainCheckBox.AutoSize = True
        Me.ShowC2onMainCheckBox.BackgroundImage = CType(resources.GetObject("ShowC2onMainCheckBox.BackgroundImage"), System.Drawing.Image)
        Me.ShowC2onMainCheckBox.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.ShowC2onMainCheck
        Me.ShowC2onMainCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowC2onMainCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "ShowC2onMainCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShowC2onMainCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowC2onMainCheckBox.ForeColor = System.Drawing.Color.Chartreuse
        Me.ShowC2onMainCheckBox.Location = New System.Drawing.Point(474, 46)
        Me.ShowC2onMainCheckBox.Name = "ShowC2onMainCheckBox"
        Me.ShowC2onMainCheckBox.Size = New System.Drawing.Size(167, 17)
        Me.ShowC2onMainCheckBox.TabIndex = 45
        Me.ShowC2onMainCheckBox.Text = "Show Classic 2 on Main Page"
        Me.ToolTipMainSettings.SetToolTip(Me.ShowC2onMainCheckBox, "Checked = Show on Main Page and get web Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UnChecked =Just get Web Data")
        Me.ShowC2onMainCheckBox.UseVisualStyleBackColor = True
        '
        'CL2WbJrInstCheckBox
        '
        Me.CL2WbJrInstCheckBox.AutoSize = True
        Me.CL2WbJrInstCheckBox.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL2WbJrInst
        Me.CL2WbJrInstCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL2WbJrInst", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2WbJrInstCheckBox.Location = New System.Drawing.Point(17, 85)
        Me.CL2WbJrInstCheckBox.Name = "CL2WbJrInstCheckBox"
        Me.CL2WbJrInstCheckBox.Size = New System.Drawing.Size(102, 17)
        Me.CL2WbJrInstCheckBox.TabIndex = 24
        Me.CL2WbJrInstCheckBox.Text = "WB JR Installed"
        Me.ToolTipMainSettings.SetToolTip(Me.CL2WbJrInstCheckBox, "lassic Has Whizbang Jr  Installed ")
        Me.CL2WbJrInstCheckBox.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel8.Controls.Add(Me.C2DevMACLabelTXT, 1, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label22, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label23, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label24, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.C2DevIDLabelTXT, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label26, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.C2DevIPLabelTXT, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.C2DeviNameLabText, 1, 0)
        Me.TableLayoutPanel8.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(669, 15)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 5
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(212, 79)
        Me.TableLayoutPanel8.TabIndex = 23
        '
        'C2DevMACLabelTXT
        '
        Me.C2DevMACLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C2DevMACLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C2DevMACLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2DevMACLabelTXT.Location = New System.Drawing.Point(80, 62)
        Me.C2DevMACLabelTXT.Name = "C2DevMACLabelTXT"
        Me.C2DevMACLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C2DevMACLabelTXT.TabIndex = 26
        Me.C2DevMACLabelTXT.Text = "Device MAC ADD"
        Me.C2DevMACLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label22.BackColor = System.Drawing.Color.Silver
        Me.Label22.Location = New System.Drawing.Point(3, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(71, 15)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Dev Name"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label23.BackColor = System.Drawing.Color.Silver
        Me.Label23.Location = New System.Drawing.Point(3, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(71, 15)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "Device IP"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label24.BackColor = System.Drawing.Color.Silver
        Me.Label24.Location = New System.Drawing.Point(3, 62)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 15)
        Me.Label24.TabIndex = 24
        Me.Label24.Text = "Device MAC"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2DevIDLabelTXT
        '
        Me.C2DevIDLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C2DevIDLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C2DevIDLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2DevIDLabelTXT.Location = New System.Drawing.Point(80, 42)
        Me.C2DevIDLabelTXT.Name = "C2DevIDLabelTXT"
        Me.C2DevIDLabelTXT.Size = New System.Drawing.Size(129, 16)
        Me.C2DevIDLabelTXT.TabIndex = 25
        Me.C2DevIDLabelTXT.Text = "Device ID"
        Me.C2DevIDLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label26.BackColor = System.Drawing.Color.Silver
        Me.Label26.Location = New System.Drawing.Point(3, 42)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(71, 15)
        Me.Label26.TabIndex = 22
        Me.Label26.Text = "Device ID"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2DevIPLabelTXT
        '
        Me.C2DevIPLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C2DevIPLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C2DevIPLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2DevIPLabelTXT.Location = New System.Drawing.Point(80, 22)
        Me.C2DevIPLabelTXT.Name = "C2DevIPLabelTXT"
        Me.C2DevIPLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C2DevIPLabelTXT.TabIndex = 6
        Me.C2DevIPLabelTXT.Text = "Device IP"
        Me.C2DevIPLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2DeviNameLabText
        '
        Me.C2DeviNameLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C2DeviNameLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.C2DeviNameLabText.Cursor = System.Windows.Forms.Cursors.Default
        Me.C2DeviNameLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.C2DeviNameLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2DeviNameLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2DeviNameLabText.Location = New System.Drawing.Point(80, 2)
        Me.C2DeviNameLabText.Name = "C2DeviNameLabText"
        Me.C2DeviNameLabText.Size = New System.Drawing.Size(129, 15)
        Me.C2DeviNameLabText.TabIndex = 12
        Me.C2DeviNameLabText.Text = "Dev Name"
        Me.C2DeviNameLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL2Show_V_Bat_Check
        '
        Me.CL2Show_V_Bat_Check.AutoSize = True
        Me.CL2Show_V_Bat_Check.BackgroundImage = CType(resources.GetObject("CL2Show_V_Bat_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Show_V_Bat_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL2Show_V_Bat_Check
        Me.CL2Show_V_Bat_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL2Show_V_Bat_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Show_V_Bat_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL2Show_V_Bat_Check.Location = New System.Drawing.Point(471, 85)
        Me.CL2Show_V_Bat_Check.Name = "CL2Show_V_Bat_Check"
        Me.CL2Show_V_Bat_Check.Size = New System.Drawing.Size(52, 17)
        Me.CL2Show_V_Bat_Check.TabIndex = 20
        Me.CL2Show_V_Bat_Check.Text = "Bat V"
        Me.CL2Show_V_Bat_Check.UseVisualStyleBackColor = True
        '
        'CL2AUX_Check
        '
        Me.CL2AUX_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL2AUX_Check.AutoSize = True
        Me.CL2AUX_Check.BackgroundImage = CType(resources.GetObject("CL2AUX_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2AUX_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL2AUX_Check
        Me.CL2AUX_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2AUX_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL2AUX_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2AUX_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL2AUX_Check.Location = New System.Drawing.Point(262, 85)
        Me.CL2AUX_Check.Name = "CL2AUX_Check"
        Me.CL2AUX_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL2AUX_Check.TabIndex = 19
        Me.CL2AUX_Check.Text = "Show_AUX"
        Me.ToolTipMainSettings.SetToolTip(Me.CL2AUX_Check, "Show AUX 1 and 2 Status")
        Me.CL2AUX_Check.UseVisualStyleBackColor = True
        '
        'CL2AmpHours_Day_Check
        '
        Me.CL2AmpHours_Day_Check.AutoSize = True
        Me.CL2AmpHours_Day_Check.BackgroundImage = CType(resources.GetObject("CL2AmpHours_Day_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2AmpHours_Day_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL2AmpHours_Day_Check
        Me.CL2AmpHours_Day_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL2AmpHours_Day_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2AmpHours_Day_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL2AmpHours_Day_Check.Location = New System.Drawing.Point(539, 65)
        Me.CL2AmpHours_Day_Check.Name = "CL2AmpHours_Day_Check"
        Me.CL2AmpHours_Day_Check.Size = New System.Drawing.Size(100, 17)
        Me.CL2AmpHours_Day_Check.TabIndex = 18
        Me.CL2AmpHours_Day_Check.Text = "AmpHours_Day"
        Me.CL2AmpHours_Day_Check.UseVisualStyleBackColor = True
        '
        'CL2Charge_Status_Check
        '
        Me.CL2Charge_Status_Check.AutoSize = True
        Me.CL2Charge_Status_Check.BackgroundImage = CType(resources.GetObject("CL2Charge_Status_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Charge_Status_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL2Charge_Status_Check
        Me.CL2Charge_Status_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL2Charge_Status_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Charge_Status_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL2Charge_Status_Check.Location = New System.Drawing.Point(404, 65)
        Me.CL2Charge_Status_Check.Name = "CL2Charge_Status_Check"
        Me.CL2Charge_Status_Check.Size = New System.Drawing.Size(129, 17)
        Me.CL2Charge_Status_Check.TabIndex = 17
        Me.CL2Charge_Status_Check.Tag = " "
        Me.CL2Charge_Status_Check.Text = "Show_Charge_Status"
        Me.CL2Charge_Status_Check.UseVisualStyleBackColor = True
        '
        'CL2Float_Time_Check
        '
        Me.CL2Float_Time_Check.AutoSize = True
        Me.CL2Float_Time_Check.BackgroundImage = CType(resources.GetObject("CL2Float_Time_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Float_Time_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL2Float_Time_Check
        Me.CL2Float_Time_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2Float_Time_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL2Float_Time_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Float_Time_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL2Float_Time_Check.Location = New System.Drawing.Point(352, 85)
        Me.CL2Float_Time_Check.Name = "CL2Float_Time_Check"
        Me.CL2Float_Time_Check.Size = New System.Drawing.Size(111, 17)
        Me.CL2Float_Time_Check.TabIndex = 16
        Me.CL2Float_Time_Check.Text = "Show_Float_Time"
        Me.ToolTipMainSettings.SetToolTip(Me.CL2Float_Time_Check, "Show Min In Float Today")
        Me.CL2Float_Time_Check.UseVisualStyleBackColor = True
        '
        'CL2_TempBat_Checked
        '
        Me.CL2_TempBat_Checked.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL2_TempBat_Checked.AutoSize = True
        Me.CL2_TempBat_Checked.BackgroundImage = CType(resources.GetObject("CL2_TempBat_Checked.BackgroundImage"), System.Drawing.Image)
        Me.CL2_TempBat_Checked.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL2_TempBat_Checked
        Me.CL2_TempBat_Checked.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL2_TempBat_Checked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2_TempBat_Checked.ForeColor = System.Drawing.Color.Navy
        Me.CL2_TempBat_Checked.Location = New System.Drawing.Point(540, 85)
        Me.CL2_TempBat_Checked.Name = "CL2_TempBat_Checked"
        Me.CL2_TempBat_Checked.Size = New System.Drawing.Size(105, 17)
        Me.CL2_TempBat_Checked.TabIndex = 15
        Me.CL2_TempBat_Checked.Text = "Show_Temp Bat"
        Me.CL2_TempBat_Checked.UseVisualStyleBackColor = True
        '
        'CL2Show_KwhDay_Check
        '
        Me.CL2Show_KwhDay_Check.AutoSize = True
        Me.CL2Show_KwhDay_Check.BackgroundImage = CType(resources.GetObject("CL2Show_KwhDay_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Show_KwhDay_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL2Show_KwhDay_Check
        Me.CL2Show_KwhDay_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2Show_KwhDay_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL2Show_KwhDay_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Show_KwhDay_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL2Show_KwhDay_Check.Location = New System.Drawing.Point(306, 65)
        Me.CL2Show_KwhDay_Check.Name = "CL2Show_KwhDay_Check"
        Me.CL2Show_KwhDay_Check.Size = New System.Drawing.Size(99, 17)
        Me.CL2Show_KwhDay_Check.TabIndex = 14
        Me.CL2Show_KwhDay_Check.Text = "Show_KwhDay"
        Me.CL2Show_KwhDay_Check.UseVisualStyleBackColor = True
        '
        'Cl2Show_A_out_Check
        '
        Me.Cl2Show_A_out_Check.AutoSize = True
        Me.Cl2Show_A_out_Check.BackgroundImage = CType(resources.GetObject("Cl2Show_A_out_Check.BackgroundImage"), System.Drawing.Image)
        Me.Cl2Show_A_out_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.Cl2Show_A_out_Check
        Me.Cl2Show_A_out_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "Cl2Show_A_out_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Cl2Show_A_out_Check.ForeColor = System.Drawing.Color.Navy
        Me.Cl2Show_A_out_Check.Location = New System.Drawing.Point(206, 67)
        Me.Cl2Show_A_out_Check.Name = "Cl2Show_A_out_Check"
        Me.Cl2Show_A_out_Check.Size = New System.Drawing.Size(87, 17)
        Me.Cl2Show_A_out_Check.TabIndex = 13
        Me.Cl2Show_A_out_Check.Text = "Show_A_out"
        Me.Cl2Show_A_out_Check.UseVisualStyleBackColor = True
        '
        'CL2Show_Watts_Check
        '
        Me.CL2Show_Watts_Check.AutoSize = True
        Me.CL2Show_Watts_Check.BackgroundImage = CType(resources.GetObject("CL2Show_Watts_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Show_Watts_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL2Show_Watts_Check
        Me.CL2Show_Watts_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2Show_Watts_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL2Show_Watts_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Show_Watts_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL2Show_Watts_Check.Location = New System.Drawing.Point(109, 67)
        Me.CL2Show_Watts_Check.Name = "CL2Show_Watts_Check"
        Me.CL2Show_Watts_Check.Size = New System.Drawing.Size(87, 17)
        Me.CL2Show_Watts_Check.TabIndex = 12
        Me.CL2Show_Watts_Check.Text = "Show_Watts"
        Me.CL2Show_Watts_Check.UseVisualStyleBackColor = True
        '
        'CL2Show_V_In_Check
        '
        Me.CL2Show_V_In_Check.AutoSize = True
        Me.CL2Show_V_In_Check.BackgroundImage = CType(resources.GetObject("CL2Show_V_In_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Show_V_In_Check.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL2Show_V_In_Check
        Me.CL2Show_V_In_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2Show_V_In_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL2Show_V_In_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Show_V_In_Check.ForeColor = System.Drawing.Color.Navy
        Me.CL2Show_V_In_Check.Location = New System.Drawing.Point(17, 67)
        Me.CL2Show_V_In_Check.Name = "CL2Show_V_In_Check"
        Me.CL2Show_V_In_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL2Show_V_In_Check.TabIndex = 11
        Me.CL2Show_V_In_Check.Text = "Show_V_In"
        Me.CL2Show_V_In_Check.UseVisualStyleBackColor = True
        '
        'TestIp2_Button
        '
        Me.TestIp2_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.TestIp2_Button.ForeColor = System.Drawing.Color.Navy
        Me.TestIp2_Button.Location = New System.Drawing.Point(486, 20)
        Me.TestIp2_Button.Name = "TestIp2_Button"
        Me.TestIp2_Button.Size = New System.Drawing.Size(128, 23)
        Me.TestIp2_Button.TabIndex = 9
        Me.TestIp2_Button.Text = "Test Classic 2 Tcp / Ip"
        Me.TestIp2_Button.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel3.ColumnCount = 6
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.Classic2IP_TextBox, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Clasic2Name_TextBox, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Classic2Port_TextBox, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.IPAdd2_Label, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Port2_Label, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label37, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.C2ConTimeOutComboBox, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Classic2SerTextBox, 5, 1)
        Me.TableLayoutPanel3.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(11, 20)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.69276!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.30724!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(444, 42)
        Me.TableLayoutPanel3.TabIndex = 8
        '
        'Classic2IP_TextBox
        '
        Me.Classic2IP_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "Classic2IP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic2IP_TextBox.Location = New System.Drawing.Point(3, 18)
        Me.Classic2IP_TextBox.Name = "Classic2IP_TextBox"
        Me.Classic2IP_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Classic2IP_TextBox.TabIndex = 1
        Me.Classic2IP_TextBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.Classic2IP
        Me.Classic2IP_TextBox.WordWrap = False
        '
        'Clasic2Name_TextBox
        '
        Me.Clasic2Name_TextBox.AcceptsTab = True
        Me.Clasic2Name_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "Classic2Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Clasic2Name_TextBox.Location = New System.Drawing.Point(153, 18)
        Me.Clasic2Name_TextBox.Name = "Clasic2Name_TextBox"
        Me.Clasic2Name_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Clasic2Name_TextBox.TabIndex = 5
        Me.Clasic2Name_TextBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.Classic2Name
        Me.Clasic2Name_TextBox.WordWrap = False
        '
        'Classic2Port_TextBox
        '
        Me.Classic2Port_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "Classic2Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic2Port_TextBox.Location = New System.Drawing.Point(109, 18)
        Me.Classic2Port_TextBox.Name = "Classic2Port_TextBox"
        Me.Classic2Port_TextBox.Size = New System.Drawing.Size(38, 20)
        Me.Classic2Port_TextBox.TabIndex = 3
        Me.Classic2Port_TextBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.Classic2Port
        Me.Classic2Port_TextBox.WordWrap = False
        '
        'IPAdd2_Label
        '
        Me.IPAdd2_Label.AutoSize = True
        Me.IPAdd2_Label.BackColor = System.Drawing.Color.Silver
        Me.IPAdd2_Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.IPAdd2_Label.Location = New System.Drawing.Point(3, 0)
        Me.IPAdd2_Label.Name = "IPAdd2_Label"
        Me.IPAdd2_Label.Size = New System.Drawing.Size(20, 13)
        Me.IPAdd2_Label.TabIndex = 0
        Me.IPAdd2_Label.Text = "IP "
        Me.IPAdd2_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Port2_Label
        '
        Me.Port2_Label.AutoSize = True
        Me.Port2_Label.BackColor = System.Drawing.Color.Silver
        Me.Port2_Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.Port2_Label.Location = New System.Drawing.Point(153, 0)
        Me.Port2_Label.Name = "Port2_Label"
        Me.Port2_Label.Size = New System.Drawing.Size(35, 13)
        Me.Port2_Label.TabIndex = 4
        Me.Port2_Label.Text = "Name"
        Me.Port2_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label7.Location = New System.Drawing.Point(109, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Port #"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label1, 2)
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(232, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Conection Time Out"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(232, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 27)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Time Out Sec"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Silver
        Me.Label37.Location = New System.Drawing.Point(367, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(79, 13)
        Me.Label37.TabIndex = 27
        Me.Label37.Text = "Ser# Write PW"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'C2ConTimeOutComboBox
        '
        Me.C2ConTimeOutComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.C2ConTimeOutComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "C2ConTimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C2ConTimeOutComboBox.FormattingEnabled = True
        Me.C2ConTimeOutComboBox.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "20", "30", "60"})
        Me.C2ConTimeOutComboBox.Location = New System.Drawing.Point(310, 18)
        Me.C2ConTimeOutComboBox.Name = "C2ConTimeOutComboBox"
        Me.C2ConTimeOutComboBox.Size = New System.Drawing.Size(43, 21)
        Me.C2ConTimeOutComboBox.TabIndex = 14
        Me.C2ConTimeOutComboBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.C2ConTimeOut
        '
        'Classic2SerTextBox
        '
        Me.Classic2SerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.ClassicStatus4_Plus.My.MySettings.Default, "Classic2Ser", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic2SerTextBox.Location = New System.Drawing.Point(367, 18)
        Me.Classic2SerTextBox.Name = "Classic2SerTextBox"
        Me.Classic2SerTextBox.Size = New System.Drawing.Size(62, 20)
        Me.Classic2SerTextBox.TabIndex = 28
        Me.Classic2SerTextBox.Text = Global.ClassicStatus4_Plus.My.MySettings.Default.Classic2Ser
        '
        'Classic3_GroupBox
        '
        Me.Classic3_GroupBox.BackgroundImage = CType(resources.GetObject("Classic3_GroupBox.BackgroundImage"), System.Drawing.Image)
        Me.Classic3_GroupBox.Controls.Add(Me.C3AhRemCheckBox)
        Me.Classic3_GroupBox.Controls.Add(Me.ShowC3onMainCheckBox)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3WbJrInstCheckBox)
        Me.Classic3_GroupBox.Controls.Add(Me.TableLayoutPanel9)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3Show_V_Bat_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3AUX_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3AmpHours_Day_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3Charge_Status_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3Float_Time_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3_TempBat_Checked)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3Show_KwhDay_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.Cl3Show_A_out_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3Show_Watts_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.CL3Show_V_In_Check)
        Me.Classic3_GroupBox.Controls.Add(Me.TestIp3_Button)
        Me.Classic3_GroupBox.Controls.Add(Me.TableLayoutPanel4)
        Me.Classic3_GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.Classic3_GroupBox.Location = New System.Drawing.Point(3, 235)
        Me.Classic3_GroupBox.Name = "Classic3_GroupBox"
        Me.Classic3_GroupBox.Size = New System.Drawing.Size(900, 110)
        Me.Classic3_GroupBox.TabIndex = 22
        Me.Classic3_GroupBox.TabStop = False
        Me.Classic3_GroupBox.Text = "Classic 3 Settings"
        Me.Classic3_GroupBox.Visible = False
        '
        'C3AhRemCheckBox
        '
        Me.C3AhRemCheckBox.AutoSize = True
        Me.C3AhRemCheckBox.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.C3AhRemCheck
        Me.C3AhRemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "C3AhRemCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C3AhRemCheckBox.Location = New System.Drawing.Point(122, 87)
        Me.C3AhRemCheckBox.Name = "C3AhRemCheckBox"
        Me.C3AhRemCheckBox.Size = New System.Drawing.Size(109, 17)
        Me.C3AhRemCheckBox.TabIndex = 47
        Me.C3AhRemCheckBox.Text = "Wb Jr Ah Remain"
        Me.C3AhRemCheckBox.UseVisualStyleBackColor = True
        '
        'ShowC3onMainCheckBox
        '
        Me.ShowC3onMainCheckBox.AutoSize = True
        Me.ShowC3onMainCheckBox.BackgroundImage = CType(resources.GetObject("ShowC3onMainCheckBox.BackgroundImage"), System.Drawing.Image)
        Me.ShowC3onMainCheckBox.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.ShowC3onMainCheck
        Me.ShowC3onMainCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowC3onMainCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "ShowC3onMainCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShowC3onMainCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowC3onMainCheckBox.ForeColor = System.Drawing.Color.Chartreuse
        Me.ShowC3onMainCheckBox.Location = New System.Drawing.Point(474, 49)
        Me.ShowC3onMainCheckBox.Name = "ShowC3onMainCheckBox"
        Me.ShowC3onMainCheckBox.Size = New System.Drawing.Size(167, 17)
        Me.ShowC3onMainCheckBox.TabIndex = 46
        Me.ShowC3onMainCheckBox.Text = "Show Classic 3 on Main Page"
        Me.ToolTipMainSettings.SetToolTip(Me.ShowC3onMainCheckBox, "Checked = Show on Main Page and get web Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UnChecked =Just get Web Data")
        Me.ShowC3onMainCheckBox.UseVisualStyleBackColor = True
        '
        'CL3WbJrInstCheckBox
        '
        Me.CL3WbJrInstCheckBox.AutoSize = True
        Me.CL3WbJrInstCheckBox.Checked = Global.ClassicStatus4_Plus.My.MySettings.Default.CL3WbJrInst
        Me.CL3WbJrInstCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.ClassicStatus4_Plus.My.MySettings.Default, "CL3WbJrInst", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL3WbJrInstCheckBox.Location = New System.Drawing.Point(17, 88)
        Me.CL3WbJrInstCheckBox.Name = "CL3WbJrInstCheckBox"
        Me.CL3WbJrInstCheckBox.Size = New System.Drawing.Size(102, 17)
        Me.CL3WbJrInstCheckBox.TabIndex = 25
        Me.CL3WbJrInstCheckBox.Text = "WB JR Installed"
        Me.ToolTipMainSettings.SetToolTip(Me.CL3WbJrInstCheckBox, "lassic Has Whizbang Jr  Installed ")
        Me.CL3WbJrInstCheckBox.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel9.Controls.Add(Me.C3DevMACLabelTXT, 1, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Label12, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label15, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Label19, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.C3DevIDLabelTXT, 1, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Label21, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.C3DevIPLabelTXT, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.C3DeviNameLabText, 1, 0)
        Me.TableLayoutPanel9.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(669, 15)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 5
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(212, 79)
        Me.TableLayoutPanel9.TabIndex = 24
        '
        'C3DevMACLabelTXT
        '
        Me.C3DevMACLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C3DevMACLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C3DevMACLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3DevMACLabelTXT.Location = New System.Drawing.Point(80, 62)
        Me.C3DevMACLabelTXT.Name = "C3DevMACLabelTXT"
        Me.C3DevMACLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C3DevMACLabelTXT.TabIndex = 26
        Me.C3DevMACLabelTXT.Text = "Device MAC ADD"
        Me.C3DevMACLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label12.BackColor = System.Drawing.Color.Silver
        Me.Label12.Location = New System.Drawing.Point(3, 2)
        Me.Label12.Name = "Label12"
    End Sub

End Class
