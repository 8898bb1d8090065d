Partial Class MainSettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainSettings))
        '
        'SettingsMainTableLayoutPanel
        '
        SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        SettingsMainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))

        Me.SettingsMainTableLayoutPanel.Size = New System.Drawing.Size(947, 1397)
        Me.SettingsMainTableLayoutPanel.TabIndex = 24
        '
        'SchneiderGroupBox
        '
        Me.SchneiderGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.SchneiderGroupBox.Controls.Add(Me.AddSecondXwInvCheck)
        Me.SchneiderGroupBox.Controls.Add(Me.XwLifeOffsetButton)
        Me.SchneiderGroupBox.Controls.Add(Me.XW_GENCheck)
        Me.SchneiderGroupBox.Controls.Add(Me.XWKwh_GridOut_TodayCheck)
        Me.SchneiderGroupBox.Controls.Add(Me.TableLayoutPanel14)
        Me.SchneiderGroupBox.Controls.Add(Me.XWVA_OutCheck)
        Me.SchneiderGroupBox.Controls.Add(Me.XW_VA_InCheck)
        Me.SchneiderGroupBox.Controls.Add(Me.XWVA_LoadCheck)
        Me.SchneiderGroupBox.Controls.Add(Me.XWGridVCheck)
        Me.SchneiderGroupBox.Controls.Add(Me.XWWarningsFaultsCheck)
        Me.SchneiderGroupBox.Controls.Add(Me.XWKwhLoadOutCheck)
        Me.SchneiderGroupBox.Controls.Add(Me.XW_XXXCheck)
        Me.SchneiderGroupBox.Controls.Add(Me.XWShow_W_InCheck)
        Me.SchneiderGroupBox.Controls.Add(Me.XWShow_W_LoadCheck)
        Me.SchneiderGroupBox.Controls.Add(Me.XWKwh_GridIn_TodayCheck)
        Me.SchneiderGroupBox.Controls.Add(Me.ConextXWComboxTestButton)
        Me.SchneiderGroupBox.Controls.Add(Me.TableLayoutPanel15)
        Me.SchneiderGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.SchneiderGroupBox.Location = New System.Drawing.Point(3, 996)
        Me.SchneiderGroupBox.Name = "SchneiderGroupBox"
        Me.SchneiderGroupBox.Size = New System.Drawing.Size(900, 164)
        Me.SchneiderGroupBox.TabIndex = 26
        Me.SchneiderGroupBox.TabStop = False
        Me.SchneiderGroupBox.Text = "Schneider Conext XW on ComBox Settings"
        '
        'AddSecondXwInvCheck
        '
        Me.AddSecondXwInvCheck.AutoSize = True
        Me.AddSecondXwInvCheck.BackColor = System.Drawing.Color.Transparent
        Me.AddSecondXwInvCheck.Checked = My.MySettings.Default.AddSecondXwInvCheck
        Me.AddSecondXwInvCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AddSecondXwInvCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddSecondXwInvCheck.ForeColor = System.Drawing.Color.DarkBlue
        Me.AddSecondXwInvCheck.Location = New System.Drawing.Point(15, 141)
        Me.AddSecondXwInvCheck.Name = "AddSecondXwInvCheck"
        Me.AddSecondXwInvCheck.Size = New System.Drawing.Size(194, 17)
        Me.AddSecondXwInvCheck.TabIndex = 50
        Me.AddSecondXwInvCheck.Text = "Add Second XwInv Web Data Only"
        Me.AddSecondXwInvCheck.UseVisualStyleBackColor = False
        '
        'XwLifeOffsetButton
        '
        Me.XwLifeOffsetButton.BackColor = System.Drawing.Color.AliceBlue
        Me.XwLifeOffsetButton.ForeColor = System.Drawing.Color.Navy
        Me.XwLifeOffsetButton.Location = New System.Drawing.Point(508, 42)
        Me.XwLifeOffsetButton.Margin = New System.Windows.Forms.Padding(0)
        Me.XwLifeOffsetButton.Name = "XwLifeOffsetButton"
        Me.XwLifeOffsetButton.Size = New System.Drawing.Size(133, 23)
        Me.XwLifeOffsetButton.TabIndex = 42
        Me.XwLifeOffsetButton.Text = "XW Life Kwh Offset"
        Me.ToolTipMainSettings.SetToolTip(Me.XwLifeOffsetButton, "Use to Offset XW LifeTime Kwh On " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Modifies Kwh Web Data Only" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Can Be Used To Match Life Time Kwh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To Power Company V" &
                "alues When Selling To Grid")
        Me.XwLifeOffsetButton.UseVisualStyleBackColor = False
        '
        'XW_GENCheck
        '
        Me.XW_GENCheck.AutoSize = True
        Me.XW_GENCheck.Checked = My.MySettings.Default.XW_GENCheck
        Me.XW_GENCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XW_GENCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XW_GENCheck.Location = New System.Drawing.Point(581, 123)
        Me.XW_GENCheck.Name = "XW_GENCheck"
        Me.XW_GENCheck.Size = New System.Drawing.Size(79, 17)
        Me.XW_GENCheck.TabIndex = 41
        Me.XW_GENCheck.Text = "Show_Gen"
        Me.XW_GENCheck.UseVisualStyleBackColor = True
        '
        'XWKwh_GridOut_TodayCheck
        '
        Me.XWKwh_GridOut_TodayCheck.AutoSize = True
        Me.XWKwh_GridOut_TodayCheck.Checked = My.MySettings.Default.XWKwh_GridOut_Check
        Me.XWKwh_GridOut_TodayCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XWKwh_GridOut_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XWKwh_GridOut_TodayCheck.Location = New System.Drawing.Point(310, 124)
        Me.XWKwh_GridOut_TodayCheck.Name = "XWKwh_GridOut_TodayCheck"
        Me.XWKwh_GridOut_TodayCheck.Size = New System.Drawing.Size(128, 17)
        Me.XWKwh_GridOut_TodayCheck.TabIndex = 40
        Me.XWKwh_GridOut_TodayCheck.Text = "Kwh_Grid Out_Today"
        Me.ToolTipMainSettings.SetToolTip(Me.XWKwh_GridOut_TodayCheck, "lassic Has Whizbang Jr  Installed ")
        Me.XWKwh_GridOut_TodayCheck.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 2
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel14.Controls.Add(Me.Label77, 0, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.ConextXW1_ModelLabText, 1, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.Label43, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label44, 0, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Label45, 0, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.ConextXWDeviIDLabText, 1, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.Label47, 0, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.ConextXWFirmwareVersionLabText, 1, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.ConextXW1DeviNameLabText, 1, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label76, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.ConextComBoxNameLabText, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.ConextComBoxFirmwareVersionLabText, 1, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label84, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.ConextXW2DeviNameLabText, 1, 6)
        Me.TableLayoutPanel14.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(669, 17)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 7
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(212, 141)
        Me.TableLayoutPanel14.TabIndex = 39
        '
        'Label77
        '
        Me.Label77.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label77.BackColor = System.Drawing.Color.Silver
        Me.Label77.Location = New System.Drawing.Point(3, 123)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(71, 15)
        Me.Label77.TabIndex = 31
        Me.Label77.Text = " Xw2 Name"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextXW1_ModelLabText
        '
        Me.ConextXW1_ModelLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ConextXW1_ModelLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.ConextXW1_ModelLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextXW1_ModelLabText.Location = New System.Drawing.Point(80, 102)
        Me.ConextXW1_ModelLabText.Name = "ConextXW1_ModelLabText"
        Me.ConextXW1_ModelLabText.Size = New System.Drawing.Size(129, 15)
        Me.ConextXW1_ModelLabText.TabIndex = 26
        Me.ConextXW1_ModelLabText.Text = "Device Model"
        Me.ConextXW1_ModelLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label43.BackColor = System.Drawing.Color.Silver
        Me.Label43.Location = New System.Drawing.Point(3, 42)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(71, 15)
        Me.Label43.TabIndex = 9
        Me.Label43.Text = " Xw1 Name"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label44.BackColor = System.Drawing.Color.Silver
        Me.Label44.Location = New System.Drawing.Point(3, 62)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(71, 15)
        Me.Label44.TabIndex = 23
        Me.Label44.Text = "Firmware Ver"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label45.BackColor = System.Drawing.Color.Silver
        Me.Label45.Location = New System.Drawing.Point(3, 102)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(71, 15)
        Me.Label45.TabIndex = 24
        Me.Label45.Text = "XW1 Model"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextXWDeviIDLabText
        '
        Me.ConextXWDeviIDLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ConextXWDeviIDLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.ConextXWDeviIDLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextXWDeviIDLabText.Location = New System.Drawing.Point(80, 82)
        Me.ConextXWDeviIDLabText.Name = "ConextXWDeviIDLabText"
        Me.ConextXWDeviIDLabText.Size = New System.Drawing.Size(129, 15)
        Me.ConextXWDeviIDLabText.TabIndex = 25
        Me.ConextXWDeviIDLabText.Text = "Device ID"
        Me.ConextXWDeviIDLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label47.BackColor = System.Drawing.Color.Silver
        Me.Label47.Location = New System.Drawing.Point(3, 82)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(71, 15)
        Me.Label47.TabIndex = 22
        Me.Label47.Text = "Device ID"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextXWFirmwareVersionLabText
        '
        Me.ConextXWFirmwareVersionLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ConextXWFirmwareVersionLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.ConextXWFirmwareVersionLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextXWFirmwareVersionLabText.Location = New System.Drawing.Point(80, 62)
        Me.ConextXWFirmwareVersionLabText.Name = "ConextXWFirmwareVersionLabText"
        Me.ConextXWFirmwareVersionLabText.Size = New System.Drawing.Size(129, 15)
        Me.ConextXWFirmwareVersionLabText.TabIndex = 6
        Me.ConextXWFirmwareVersionLabText.Text = "Firmware Version"
        Me.ConextXWFirmwareVersionLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextXW1DeviNameLabText
        '
        Me.ConextXW1DeviNameLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ConextXW1DeviNameLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.ConextXW1DeviNameLabText.Cursor = System.Windows.Forms.Cursors.Default
        Me.ConextXW1DeviNameLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConextXW1DeviNameLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConextXW1DeviNameLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextXW1DeviNameLabText.Location = New System.Drawing.Point(80, 42)
        Me.ConextXW1DeviNameLabText.Name = "ConextXW1DeviNameLabText"
        Me.ConextXW1DeviNameLabText.Size = New System.Drawing.Size(129, 15)
        Me.ConextXW1DeviNameLabText.TabIndex = 12
        Me.ConextXW1DeviNameLabText.Text = "Dev Name"
        Me.ConextXW1DeviNameLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label76.BackColor = System.Drawing.Color.Silver
        Me.Label76.Location = New System.Drawing.Point(3, 2)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(71, 15)
        Me.Label76.TabIndex = 27
        Me.Label76.Text = " ComBox Name"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextComBoxNameLabText
        '
        Me.ConextComBoxNameLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ConextComBoxNameLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.ConextComBoxNameLabText.Cursor = System.Windows.Forms.Cursors.Default
        Me.ConextComBoxNameLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConextComBoxNameLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConextComBoxNameLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextComBoxNameLabText.Location = New System.Drawing.Point(80, 2)
        Me.ConextComBoxNameLabText.Name = "ConextComBoxNameLabText"
        Me.ConextComBoxNameLabText.Size = New System.Drawing.Size(129, 15)
        Me.ConextComBoxNameLabText.TabIndex = 28
        Me.ConextComBoxNameLabText.Text = "Dev Name"
        Me.ConextComBoxNameLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextComBoxFirmwareVersionLabText
        '
        Me.ConextComBoxFirmwareVersionLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ConextComBoxFirmwareVersionLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.ConextComBoxFirmwareVersionLabText.Cursor = System.Windows.Forms.Cursors.Default
        Me.ConextComBoxFirmwareVersionLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConextComBoxFirmwareVersionLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConextComBoxFirmwareVersionLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextComBoxFirmwareVersionLabText.Location = New System.Drawing.Point(80, 22)
        Me.ConextComBoxFirmwareVersionLabText.Name = "ConextComBoxFirmwareVersionLabText"
        Me.ConextComBoxFirmwareVersionLabText.Size = New System.Drawing.Size(129, 15)
        Me.ConextComBoxFirmwareVersionLabText.TabIndex = 29
        Me.ConextComBoxFirmwareVersionLabText.Text = "Firmware Version"
        Me.ConextComBoxFirmwareVersionLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label84.BackColor = System.Drawing.Color.Silver
        Me.Label84.Location = New System.Drawing.Point(3, 22)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(71, 15)
        Me.Label84.TabIndex = 30
        Me.Label84.Text = "Firmware Ver"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextXW2DeviNameLabText
        '
        Me.ConextXW2DeviNameLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ConextXW2DeviNameLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.ConextXW2DeviNameLabText.Cursor = System.Windows.Forms.Cursors.Default
        Me.ConextXW2DeviNameLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConextXW2DeviNameLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConextXW2DeviNameLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.ConextXW2DeviNameLabText.Location = New System.Drawing.Point(80, 123)
        Me.ConextXW2DeviNameLabText.Name = "ConextXW2DeviNameLabText"
        Me.ConextXW2DeviNameLabText.Size = New System.Drawing.Size(129, 15)
        Me.ConextXW2DeviNameLabText.TabIndex = 32
        Me.ConextXW2DeviNameLabText.Text = "Dev Name"
        Me.ConextXW2DeviNameLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XWVA_OutCheck
        '
        Me.XWVA_OutCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.XWVA_OutCheck.AutoSize = True
        Me.XWVA_OutCheck.BackgroundImage = CType(resources.GetObject("XWVA_OutCheck.BackgroundImage"), System.Drawing.Image)
        Me.XWVA_OutCheck.Checked = My.MySettings.Default.XWVA_OutCheck
        Me.XWVA_OutCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XWVA_OutCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XWVA_OutCheck.ForeColor = System.Drawing.Color.Navy
        Me.XWVA_OutCheck.Location = New System.Drawing.Point(212, 124)
        Me.XWVA_OutCheck.Name = "XWVA_OutCheck"
        Me.XWVA_OutCheck.Size = New System.Drawing.Size(96, 17)
        Me.XWVA_OutCheck.TabIndex = 37
        Me.XWVA_OutCheck.Text = "Show_VA_Out"
        Me.XWVA_OutCheck.UseVisualStyleBackColor = True
        '
        'XW_VA_InCheck
        '
        Me.XW_VA_InCheck.AutoSize = True
        Me.XW_VA_InCheck.BackgroundImage = CType(resources.GetObject("XW_VA_InCheck.BackgroundImage"), System.Drawing.Image)
        Me.XW_VA_InCheck.Checked = My.MySettings.Default.XWVA_InCheck
        Me.XW_VA_InCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XWVA_InCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XW_VA_InCheck.ForeColor = System.Drawing.Color.Navy
        Me.XW_VA_InCheck.Location = New System.Drawing.Point(122, 124)
        Me.XW_VA_InCheck.Name = "XW_VA_InCheck"
        Me.XW_VA_InCheck.Size = New System.Drawing.Size(88, 17)
        Me.XW_VA_InCheck.TabIndex = 36
        Me.XW_VA_InCheck.Text = "Show_VA_In"
        Me.XW_VA_InCheck.UseVisualStyleBackColor = True
        '
        'XWVA_LoadCheck
        '
        Me.XWVA_LoadCheck.AutoSize = True
        Me.XWVA_LoadCheck.BackgroundImage = CType(resources.GetObject("XWVA_LoadCheck.BackgroundImage"), System.Drawing.Image)
        Me.XWVA_LoadCheck.Checked = My.MySettings.Default.XWVA_LoadCheck
        Me.XWVA_LoadCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XWVA_LoadCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XWVA_LoadCheck.ForeColor = System.Drawing.Color.Navy
        Me.XWVA_LoadCheck.Location = New System.Drawing.Point(15, 124)
        Me.XWVA_LoadCheck.Name = "XWVA_LoadCheck"
        Me.XWVA_LoadCheck.Size = New System.Drawing.Size(103, 17)
        Me.XWVA_LoadCheck.TabIndex = 35
        Me.XWVA_LoadCheck.Tag = " "
        Me.XWVA_LoadCheck.Text = "Show_VA_Load"
        Me.XWVA_LoadCheck.UseVisualStyleBackColor = True
        '
        'XWGridVCheck
        '
        Me.XWGridVCheck.AutoSize = True
        Me.XWGridVCheck.BackgroundImage = CType(resources.GetObject("XWGridVCheck.BackgroundImage"), System.Drawing.Image)
        Me.XWGridVCheck.Checked = My.MySettings.Default.XWGridVCheck
        Me.XWGridVCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.XWGridVCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XWGridVCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XWGridVCheck.ForeColor = System.Drawing.Color.Navy
        Me.XWGridVCheck.Location = New System.Drawing.Point(230, 104)
        Me.XWGridVCheck.Name = "XWGridVCheck"
        Me.XWGridVCheck.Size = New System.Drawing.Size(94, 17)
        Me.XWGridVCheck.TabIndex = 34
        Me.XWGridVCheck.Text = "Show_Grid_ V"
        Me.XWGridVCheck.UseVisualStyleBackColor = True
        '
        'XWWarningsFaultsCheck
        '
        Me.XWWarningsFaultsCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.XWWarningsFaultsCheck.AutoSize = True
        Me.XWWarningsFaultsCheck.BackgroundImage = CType(resources.GetObject("XWWarningsFaultsCheck.BackgroundImage"), System.Drawing.Image)
        Me.XWWarningsFaultsCheck.Checked = My.MySettings.Default.XWWarningsFaultsCheck
        Me.XWWarningsFaultsCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.XWWarningsFaultsCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XWWarningsFaultsCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XWWarningsFaultsCheck.ForeColor = System.Drawing.Color.Navy
        Me.XWWarningsFaultsCheck.Location = New System.Drawing.Point(446, 104)
        Me.XWWarningsFaultsCheck.Name = "XWWarningsFaultsCheck"
        Me.XWWarningsFaultsCheck.Size = New System.Drawing.Size(114, 17)
        Me.XWWarningsFaultsCheck.TabIndex = 33
        Me.XWWarningsFaultsCheck.Text = "Warnings +  Faults"
        Me.XWWarningsFaultsCheck.UseVisualStyleBackColor = True
        '
        'XWKwhLoadOutCheck
        '
        Me.XWKwhLoadOutCheck.AutoSize = True
        Me.XWKwhLoadOutCheck.BackgroundImage = CType(resources.GetObject("XWKwhLoadOutCheck.BackgroundImage"), System.Drawing.Image)
        Me.XWKwhLoadOutCheck.Checked = My.MySettings.Default.XWKwh_LoadOut_Check
        Me.XWKwhLoadOutCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.XWKwhLoadOutCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XWKwh_LoadOut_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XWKwhLoadOutCheck.ForeColor = System.Drawing.Color.Navy
        Me.XWKwhLoadOutCheck.Location = New System.Drawing.Point(444, 124)
        Me.XWKwhLoadOutCheck.Name = "XWKwhLoadOutCheck"
        Me.XWKwhLoadOutCheck.Size = New System.Drawing.Size(133, 17)
        Me.XWKwhLoadOutCheck.TabIndex = 32
        Me.XWKwhLoadOutCheck.Text = "Kwh_Load Out_Today"
        Me.XWKwhLoadOutCheck.UseVisualStyleBackColor = True
        '
        'XW_XXXCheck
        '
        Me.XW_XXXCheck.AutoSize = True
        Me.XW_XXXCheck.BackgroundImage = CType(resources.GetObject("XW_XXXCheck.BackgroundImage"), System.Drawing.Image)
        Me.XW_XXXCheck.Checked = My.MySettings.Default.XWShow_BatTempCheck
        Me.XW_XXXCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XWShow_BatTempCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XW_XXXCheck.ForeColor = System.Drawing.Color.Navy
        Me.XW_XXXCheck.Location = New System.Drawing.Point(558, 104)
        Me.XW_XXXCheck.Name = "XW_XXXCheck"
        Me.XW_XXXCheck.Size = New System.Drawing.Size(105, 17)
        Me.XW_XXXCheck.TabIndex = 31
        Me.XW_XXXCheck.Text = "Show_Bat Temp"
        Me.XW_XXXCheck.UseVisualStyleBackColor = True
        '
        'XWShow_W_InCheck
        '
        Me.XWShow_W_InCheck.AutoSize = True
        Me.XWShow_W_InCheck.BackgroundImage = CType(resources.GetObject("XWShow_W_InCheck.BackgroundImage"), System.Drawing.Image)
        Me.XWShow_W_InCheck.Checked = My.MySettings.Default.XWShow_W_InOutCheck
        Me.XWShow_W_InCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.XWShow_W_InCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XWShow_W_InOutCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XWShow_W_InCheck.ForeColor = System.Drawing.Color.Navy
        Me.XWShow_W_InCheck.Location = New System.Drawing.Point(122, 104)
        Me.XWShow_W_InCheck.Name = "XWShow_W_InCheck"
        Me.XWShow_W_InCheck.Size = New System.Drawing.Size(108, 17)
        Me.XWShow_W_InCheck.TabIndex = 30
        Me.XWShow_W_InCheck.Text = "Show_W_In_Out"
        Me.ToolTipMainSettings.SetToolTip(Me.XWShow_W_InCheck, "Watts To and From Grid " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Plus = Power To the Grid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minus = Power From the Grid")
        Me.XWShow_W_InCheck.UseVisualStyleBackColor = True
        '
        'XWShow_W_LoadCheck
        '
        Me.XWShow_W_LoadCheck.AutoSize = True
        Me.XWShow_W_LoadCheck.BackgroundImage = CType(resources.GetObject("XWShow_W_LoadCheck.BackgroundImage"), System.Drawing.Image)
        Me.XWShow_W_LoadCheck.Checked = My.MySettings.Default.XWShow_W_LoadCheck
        Me.XWShow_W_LoadCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.XWShow_W_LoadCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XWShow_W_LoadCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XWShow_W_LoadCheck.ForeColor = System.Drawing.Color.Navy
        Me.XWShow_W_LoadCheck.Location = New System.Drawing.Point(15, 104)
        Me.XWShow_W_LoadCheck.Name = "XWShow_W_LoadCheck"
        Me.XWShow_W_LoadCheck.Size = New System.Drawing.Size(100, 17)
        Me.XWShow_W_LoadCheck.TabIndex = 29
        Me.XWShow_W_LoadCheck.Text = "Show_W_Load"
        Me.ToolTipMainSettings.SetToolTip(Me.XWShow_W_LoadCheck, "Power in Watts Inverter Loads Useing")
        Me.XWShow_W_LoadCheck.UseVisualStyleBackColor = True
        '
        'XWKwh_GridIn_TodayCheck
        '
        Me.XWKwh_GridIn_TodayCheck.AutoSize = True
        Me.XWKwh_GridIn_TodayCheck.BackgroundImage = CType(resources.GetObject("XWKwh_GridIn_TodayCheck.BackgroundImage"), System.Drawing.Image)
        Me.XWKwh_GridIn_TodayCheck.Checked = My.MySettings.Default.XWKwh_GridIn_Check
        Me.XWKwh_GridIn_TodayCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XWKwh_GridIn_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XWKwh_GridIn_TodayCheck.ForeColor = System.Drawing.Color.Navy
        Me.XWKwh_GridIn_TodayCheck.Location = New System.Drawing.Point(327, 104)
        Me.XWKwh_GridIn_TodayCheck.Name = "XWKwh_GridIn_TodayCheck"
        Me.XWKwh_GridIn_TodayCheck.Size = New System.Drawing.Size(120, 17)
        Me.XWKwh_GridIn_TodayCheck.TabIndex = 28
        Me.XWKwh_GridIn_TodayCheck.Text = "Kwh_Grid In_Today"
        Me.XWKwh_GridIn_TodayCheck.UseVisualStyleBackColor = True
        '
        'ConextXWComboxTestButton
        '
        Me.ConextXWComboxTestButton.BackColor = System.Drawing.Color.AliceBlue
        Me.ConextXWComboxTestButton.ForeColor = System.Drawing.Color.Navy
        Me.ConextXWComboxTestButton.Location = New System.Drawing.Point(508, 17)
        Me.ConextXWComboxTestButton.Margin = New System.Windows.Forms.Padding(0)
        Me.ConextXWComboxTestButton.Name = "ConextXWComboxTestButton"
        Me.ConextXWComboxTestButton.Size = New System.Drawing.Size(133, 23)
        Me.ConextXWComboxTestButton.TabIndex = 27
        Me.ConextXWComboxTestButton.Text = "Test ComBox  Tcp / Ip"
        Me.ConextXWComboxTestButton.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.AutoSize = True
        Me.TableLayoutPanel15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel15.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel15.ColumnCount = 7
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.ConextIP_TextBox, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.ConextName_TextBox, 2, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.ConextPort_TextBox, 1, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label50, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label51, 2, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label52, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label55, 5, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.ConextXW1MbAddress, 5, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label53, 3, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.ConextConTimeOutComboBox, 4, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Label60, 3, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.TextBox8, 3, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label74, 2, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.ConextXW2MbAddres, 2, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Label54, 3, 3)
        Me.TableLayoutPanel15.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(10, 20)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 4
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(482, 82)
        Me.TableLayoutPanel15.TabIndex = 26
        '
        'ConextIP_TextBox
        '
        Me.ConextIP_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ConextIP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ConextIP_TextBox.Location = New System.Drawing.Point(3, 16)
        Me.ConextIP_TextBox.Name = "ConextIP_TextBox"
        Me.ConextIP_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.ConextIP_TextBox.TabIndex = 1
        Me.ConextIP_TextBox.Text = My.MySettings.Default.ConextIP
        Me.ConextIP_TextBox.WordWrap = False
        '
        'ConextName_TextBox
        '
        Me.ConextName_TextBox.AcceptsTab = True
        Me.ConextName_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ConextXw1Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ConextName_TextBox.Location = New System.Drawing.Point(153, 16)
        Me.ConextName_TextBox.Name = "ConextName_TextBox"
        Me.ConextName_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.ConextName_TextBox.TabIndex = 5
        Me.ConextName_TextBox.Text = My.MySettings.Default.ConextXw1Name
        Me.ConextName_TextBox.WordWrap = False
        '
        'ConextPort_TextBox
        '
        Me.ConextPort_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ConextPort", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ConextPort_TextBox.Location = New System.Drawing.Point(109, 16)
        Me.ConextPort_TextBox.Name = "ConextPort_TextBox"
        Me.ConextPort_TextBox.Size = New System.Drawing.Size(38, 20)
        Me.ConextPort_TextBox.TabIndex = 3
        Me.ConextPort_TextBox.Text = "502"
        Me.ConextPort_TextBox.WordWrap = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Silver
        Me.Label50.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label50.Location = New System.Drawing.Point(3, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(20, 13)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "IP "
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Silver
        Me.Label51.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label51.Location = New System.Drawing.Point(153, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(59, 13)
        Me.Label51.TabIndex = 4
        Me.Label51.Text = "Xw1 Name"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Silver
        Me.Label52.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label52.Location = New System.Drawing.Point(109, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(36, 13)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "Port #"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Silver
        Me.Label55.Location = New System.Drawing.Point(380, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(94, 13)
        Me.Label55.TabIndex = 28
        Me.Label55.Text = "XW1 Modbus Add"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolTipMainSettings.SetToolTip(Me.Label55, "XW1 Modbus Address")
        '
        'ConextXW1MbAddress
        '
        Me.ConextXW1MbAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ConextXW1MbAddress", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ConextXW1MbAddress.Location = New System.Drawing.Point(396, 16)
        Me.ConextXW1MbAddress.Margin = New System.Windows.Forms.Padding(19, 3, 3, 3)
        Me.ConextXW1MbAddress.Name = "ConextXW1MbAddress"
        Me.ConextXW1MbAddress.Size = New System.Drawing.Size(39, 20)
        Me.ConextXW1MbAddress.TabIndex = 29
        Me.ConextXW1MbAddress.Text = My.MySettings.Default.ConextXW1MbAddress
        Me.ToolTipMainSettings.SetToolTip(Me.ConextXW1MbAddress, "XW Modbus Address")
        Me.ConextXW1MbAddress.WordWrap = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel15.SetColumnSpan(Me.Label53, 2)
        Me.Label53.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label53.Location = New System.Drawing.Point(253, 39)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(101, 13)
        Me.Label53.TabIndex = 10
        Me.Label53.Text = "Conection Time Out"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConextConTimeOutComboBox
        '
        Me.ConextConTimeOutComboBox.Anchor = (CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles))
        Me.ConextConTimeOutComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ConextCon_TimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ConextConTimeOutComboBox.FormattingEnabled = True
        Me.ConextConTimeOutComboBox.Items.AddRange(New Object(8) {"8", "10", "12", "14", "16", "18", "20", "30", "60"})
        Me.ConextConTimeOutComboBox.Location = New System.Drawing.Point(331, 55)
        Me.ConextConTimeOutComboBox.Name = "ConextConTimeOutComboBox"
        Me.ConextConTimeOutComboBox.Size = New System.Drawing.Size(43, 21)
        Me.ConextConTimeOutComboBox.TabIndex = 14
        Me.ConextConTimeOutComboBox.Text = My.MySettings.Default.ConextCon_TimeOut
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel15.SetColumnSpan(Me.Label60, 2)
        Me.Label60.Location = New System.Drawing.Point(253, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(109, 13)
        Me.Label60.TabIndex = 30
        Me.Label60.Text = "ComBox Modbus Add"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolTipMainSettings.SetToolTip(Me.Label60, "XW1 Modbus Address")
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ConextComBxMbAddress", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox8.Location = New System.Drawing.Point(269, 16)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(19, 3, 3, 3)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(39, 20)
        Me.TextBox8.TabIndex = 33
        Me.TextBox8.Text = My.MySettings.Default.ConextComBxMbAddress
        Me.ToolTipMainSettings.SetToolTip(Me.TextBox8, "XW Modbus Address")
        Me.TextBox8.WordWrap = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Silver
        Me.Label74.Location = New System.Drawing.Point(153, 39)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(94, 13)
        Me.Label74.TabIndex = 31
        Me.Label74.Text = "XW2 Modbus Add"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolTipMainSettings.SetToolTip(Me.Label74, "XW1 Modbus Address")
        '
        'ConextXW2MbAddres
        '
        Me.ConextXW2MbAddres.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ConextXw2MbAddress", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ConextXW2MbAddres.Location = New System.Drawing.Point(169, 55)
        Me.ConextXW2MbAddres.Margin = New System.Windows.Forms.Padding(19, 3, 3, 3)
        Me.ConextXW2MbAddres.Name = "ConextXW2MbAddres"
        Me.ConextXW2MbAddres.Size = New System.Drawing.Size(39, 20)
        Me.ConextXW2MbAddres.TabIndex = 32
        Me.ConextXW2MbAddres.Text = My.MySettings.Default.ConextXw2MbAddress
        Me.ToolTipMainSettings.SetToolTip(Me.ConextXW2MbAddres, "XW Modbus Address")
        Me.ConextXW2MbAddres.WordWrap = False
        '
        'Label54
        '
        Me.Label54.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(253, 60)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(72, 13)
        Me.Label54.TabIndex = 21
        Me.Label54.Text = "Time Out Sec"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Classic4_GroupBox
        '
        Me.Classic4_GroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.Classic4_GroupBox.Controls.Add(Me.C4AhRemCheckBox)
        Me.Classic4_GroupBox.Controls.Add(Me.ShowC4onMainCheckBox)
        Me.Classic4_GroupBox.Controls.Add(Me.CL4WbJrInst)
        Me.Classic4_GroupBox.Controls.Add(Me.TableLayoutPanel18)
        Me.Classic4_GroupBox.Controls.Add(Me.CL4Show_V_Bat_Check)
        Me.Classic4_GroupBox.Controls.Add(Me.CL4AUX_Check)
        Me.Classic4_GroupBox.Controls.Add(Me.CL4AmpHours_Day_Check)
        Me.Classic4_GroupBox.Controls.Add(Me.CL4Charge_Status_Check)
        Me.Classic4_GroupBox.Controls.Add(Me.CL4Float_Time_Check)
        Me.Classic4_GroupBox.Controls.Add(Me.CL4_TempBat_Checked)
        Me.Classic4_GroupBox.Controls.Add(Me.CL4Show_KwhDay_Check)
        Me.Classic4_GroupBox.Controls.Add(Me.Cl4Show_A_out_Check)
        Me.Classic4_GroupBox.Controls.Add(Me.CL4Show_Watts_Check)
        Me.Classic4_GroupBox.Controls.Add(Me.CL4Show_V_In_Check)
        Me.Classic4_GroupBox.Controls.Add(Me.TestIp4_Button)
        Me.Classic4_GroupBox.Controls.Add(Me.TableLayoutPanel19)
        Me.Classic4_GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.Classic4_GroupBox.Location = New System.Drawing.Point(3, 371)
        Me.Classic4_GroupBox.Name = "Classic4_GroupBox"
        Me.Classic4_GroupBox.Size = New System.Drawing.Size(900, 110)
        Me.Classic4_GroupBox.TabIndex = 27
        Me.Classic4_GroupBox.TabStop = False
        Me.Classic4_GroupBox.Text = "Classic 4 Settings"
        Me.Classic4_GroupBox.Visible = False
        '
        'C4AhRemCheckBox
        '
        Me.C4AhRemCheckBox.AutoSize = True
        Me.C4AhRemCheckBox.Checked = My.MySettings.Default.C4AhRemCheck
        Me.C4AhRemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C4AhRemCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C4AhRemCheckBox.Location = New System.Drawing.Point(122, 87)
        Me.C4AhRemCheckBox.Name = "C4AhRemCheckBox"
        Me.C4AhRemCheckBox.Size = New System.Drawing.Size(109, 17)
        Me.C4AhRemCheckBox.TabIndex = 47
        Me.C4AhRemCheckBox.Text = "Wb Jr Ah Remain"
        Me.C4AhRemCheckBox.UseVisualStyleBackColor = True
        '
        'ShowC4onMainCheckBox
        '
        Me.ShowC4onMainCheckBox.AutoSize = True
        Me.ShowC4onMainCheckBox.BackgroundImage = CType(resources.GetObject("ShowC4onMainCheckBox.BackgroundImage"), System.Drawing.Image)
        Me.ShowC4onMainCheckBox.Checked = My.MySettings.Default.ShowC4onMainCheck
        Me.ShowC4onMainCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowC4onMainCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShowC4onMainCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowC4onMainCheckBox.ForeColor = System.Drawing.Color.Chartreuse
        Me.ShowC4onMainCheckBox.Location = New System.Drawing.Point(474, 44)
        Me.ShowC4onMainCheckBox.Name = "ShowC4onMainCheckBox"
        Me.ShowC4onMainCheckBox.Size = New System.Drawing.Size(167, 17)
        Me.ShowC4onMainCheckBox.TabIndex = 46
        Me.ShowC4onMainCheckBox.Text = "Show Classic 4 on Main Page"
        Me.ToolTipMainSettings.SetToolTip(Me.ShowC4onMainCheckBox, "Checked = Show on Main Page and get web Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UnChecked =Just get Web Data")
        Me.ShowC4onMainCheckBox.UseVisualStyleBackColor = True
        '
        'CL4WbJrInst
        '
        Me.CL4WbJrInst.AutoSize = True
        Me.CL4WbJrInst.Checked = My.MySettings.Default.CL4WbJrInst
        Me.CL4WbJrInst.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL4WbJrInst", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL4WbJrInst.Location = New System.Drawing.Point(16, 86)
        Me.CL4WbJrInst.Name = "CL4WbJrInst"
        Me.CL4WbJrInst.Size = New System.Drawing.Size(102, 17)
        Me.CL4WbJrInst.TabIndex = 39
        Me.CL4WbJrInst.Text = "WB JR Installed"
        Me.ToolTipMainSettings.SetToolTip(Me.CL4WbJrInst, "lassic Has Whizbang Jr  Installed ")
        Me.CL4WbJrInst.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 2
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel18.Controls.Add(Me.C4DevMACLabelTXT, 1, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Label61, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Label62, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label63, 0, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.C4DevIDLabelTXT, 1, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Label65, 0, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.C4DevIPLabelTXT, 1, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.C4DeviNameLabText, 1, 0)
        Me.TableLayoutPanel18.ForeColor = System.Drawing.Color.Navy
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(669, 16)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 5
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(212, 79)
        Me.TableLayoutPanel18.TabIndex = 38
        '
        'C4DevMACLabelTXT
        '
        Me.C4DevMACLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C4DevMACLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C4DevMACLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4DevMACLabelTXT.Location = New System.Drawing.Point(80, 62)
        Me.C4DevMACLabelTXT.Name = "C4DevMACLabelTXT"
        Me.C4DevMACLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C4DevMACLabelTXT.TabIndex = 26
        Me.C4DevMACLabelTXT.Text = "Device MAC ADD"
        Me.C4DevMACLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label61.BackColor = System.Drawing.Color.Silver
        Me.Label61.Location = New System.Drawing.Point(3, 2)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(71, 15)
        Me.Label61.TabIndex = 9
        Me.Label61.Text = "Dev Name"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label62.BackColor = System.Drawing.Color.Silver
        Me.Label62.Location = New System.Drawing.Point(3, 22)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(71, 15)
        Me.Label62.TabIndex = 23
        Me.Label62.Text = "Device IP"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label63.BackColor = System.Drawing.Color.Silver
        Me.Label63.Location = New System.Drawing.Point(3, 62)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(71, 15)
        Me.Label63.TabIndex = 24
        Me.Label63.Text = "Device MAC"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C4DevIDLabelTXT
        '
        Me.C4DevIDLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C4DevIDLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C4DevIDLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C4DevIDLabelTXT.Location = New System.Drawing.Point(80, 42)
        Me.C4DevIDLabelTXT.Name = "C4DevIDLabelTXT"
        Me.C4DevIDLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C4DevIDLabelTXT.TabIndex = 25
        Me.C4DevIDLabelTXT.Text = "Device ID"
        Me.C4DevIDLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label65.BackColor = System.Drawing.Color.Silver
        Me.Label65.Location = New System.Drawing.Point(3, 42)
        Me.Label65.Name = "Label65"

    End Sub
End Class
