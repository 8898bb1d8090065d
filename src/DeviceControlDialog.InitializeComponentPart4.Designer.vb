Partial Public Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'XWAutoControlGroupBox
        '
        Me.XWAutoControlGroupBox.Controls.Add(Me.XwAutoOffHighBatVNumericUpDown)
        Me.XWAutoControlGroupBox.Controls.Add(Me.XwAutoOnHighBatVNumericUpDown)
        Me.XWAutoControlGroupBox.Controls.Add(Me.Label23)
        Me.XWAutoControlGroupBox.Controls.Add(Me.XwAutoOnTimerNumericUpDown)
        Me.XWAutoControlGroupBox.Controls.Add(Me.Label22)
        Me.XWAutoControlGroupBox.Controls.Add(Me.XWUseAutoOffGridWattsUpDown)
        Me.XWAutoControlGroupBox.Controls.Add(Me.Label21)
        Me.XWAutoControlGroupBox.Controls.Add(Me.Label20)
        Me.XWAutoControlGroupBox.Controls.Add(Me.Label19)
        Me.XWAutoControlGroupBox.Controls.Add(Me.XWUseAutoOffGridCheck)
        Me.XWAutoControlGroupBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.XWAutoControlGroupBox.Location = New System.Drawing.Point(9, 76)
        Me.XWAutoControlGroupBox.Name = "XWAutoControlGroupBox"
        Me.XWAutoControlGroupBox.Size = New System.Drawing.Size(691, 114)
        Me.XWAutoControlGroupBox.TabIndex = 5
        Me.XWAutoControlGroupBox.TabStop = False
        Me.XWAutoControlGroupBox.Text = "XW Max Sell  Auto Off Grid Control / Use Battery at Night"
        '
        'XwAutoOffGridPVWattsUpDown
        '
        Me.XwAutoOffGridPVWattsUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "XwAutoOffGridPVWattsUpDown", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XwAutoOffGridPVWattsUpDown.Location = New System.Drawing.Point(89, 64)
        Me.XwAutoOffGridPVWattsUpDown.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.XwAutoOffGridPVWattsUpDown.Name = "XwAutoOffGridPVWattsUpDown"
        Me.XwAutoOffGridPVWattsUpDown.Size = New System.Drawing.Size(55, 20)
        Me.XwAutoOffGridPVWattsUpDown.TabIndex = 28
        Me.XwAutoOffGridPVWattsUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.XwAutoOffGridPVWattsUpDown.Value = My.MySettings.Default.XwAutoOffGridPVWattsUpDown
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.LightGray
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Navy
        Me.Label32.Location = New System.Drawing.Point(6, 68)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(84, 13)
        Me.Label32.TabIndex = 27
        Me.Label32.Text = " Grid Off If PV < "
        '
        'XwUseAux1C2GridSellCheckBox
        '
        Me.XwUseAux1C2GridSellCheckBox.AutoSize = True
        Me.XwUseAux1C2GridSellCheckBox.Checked = My.MySettings.Default.XwUseAux1C2GridSellCheckBox
        Me.XwUseAux1C2GridSellCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XwUseAux1C2GridSellCheckBox", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XwUseAux1C2GridSellCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XwUseAux1C2GridSellCheckBox.Location = New System.Drawing.Point(445, 90)
        Me.XwUseAux1C2GridSellCheckBox.Name = "XwUseAux1C2GridSellCheckBox"
        Me.XwUseAux1C2GridSellCheckBox.Size = New System.Drawing.Size(195, 17)
        Me.XwUseAux1C2GridSellCheckBox.TabIndex = 26
        Me.XwUseAux1C2GridSellCheckBox.Text = "Use Classic 2 - Aux1 as Grid Control"
        Me.XwUseAux1C2GridSellCheckBox.UseVisualStyleBackColor = True
        '
        'XwUseAux1C1GridSellCheckBox
        '
        Me.XwUseAux1C1GridSellCheckBox.AutoSize = True
        Me.XwUseAux1C1GridSellCheckBox.Checked = My.MySettings.Default.XwUseAux1C1GridSellCheckBox
        Me.XwUseAux1C1GridSellCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XwUseAux1C1GridSellCheckBox", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XwUseAux1C1GridSellCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XwUseAux1C1GridSellCheckBox.Location = New System.Drawing.Point(239, 90)
        Me.XwUseAux1C1GridSellCheckBox.Name = "XwUseAux1C1GridSellCheckBox"
        Me.XwUseAux1C1GridSellCheckBox.Size = New System.Drawing.Size(195, 17)
        Me.XwUseAux1C1GridSellCheckBox.TabIndex = 25
        Me.XwUseAux1C1GridSellCheckBox.Text = "Use Classic 1 - Aux1 as Grid Control"
        Me.XwUseAux1C1GridSellCheckBox.UseVisualStyleBackColor = True
        '
        'XWUseDisqualifySellCheckBox
        '
        Me.XWUseDisqualifySellCheckBox.AutoSize = True
        Me.XWUseDisqualifySellCheckBox.Checked = My.MySettings.Default.XWUseDisqualifySellCheckBox
        Me.XWUseDisqualifySellCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XWUseDisqualifySellCheckBox", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XWUseDisqualifySellCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XWUseDisqualifySellCheckBox.Location = New System.Drawing.Point(39, 90)
        Me.XWUseDisqualifySellCheckBox.Name = "XWUseDisqualifySellCheckBox"
        Me.XWUseDisqualifySellCheckBox.Size = New System.Drawing.Size(178, 17)
        Me.XWUseDisqualifySellCheckBox.TabIndex = 24
        Me.XWUseDisqualifySellCheckBox.Text = "Use XW Plus, To Disqualify Grid"
        Me.XWUseDisqualifySellCheckBox.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.LightGray
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Navy
        Me.Label31.Location = New System.Drawing.Point(144, 68)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(137, 13)
        Me.Label31.TabIndex = 23
        Me.Label31.Text = "Watts And If PV <  Load By"
        '
        'XwAutoOnGridWattsNumericUpDown
        '
        Me.XwAutoOnGridWattsNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "XwAutoOnGridWattsUpDown", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XwAutoOnGridWattsNumericUpDown.Location = New System.Drawing.Point(211, 14)
        Me.XwAutoOnGridWattsNumericUpDown.Maximum = New Decimal(New Integer() {15000, 0, 0, 0})
        Me.XwAutoOnGridWattsNumericUpDown.Name = "XwAutoOnGridWattsNumericUpDown"
        Me.XwAutoOnGridWattsNumericUpDown.Size = New System.Drawing.Size(55, 20)
        Me.XwAutoOnGridWattsNumericUpDown.TabIndex = 22
        Me.XwAutoOnGridWattsNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.XwAutoOnGridWattsNumericUpDown.Value = My.MySettings.Default.XwAutoOnGridWattsUpDown
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.LightGray
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Navy
        Me.Label26.Location = New System.Drawing.Point(437, 42)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(44, 13)
        Me.Label26.TabIndex = 20
        Me.Label26.Text = "Minutes"
        '
        'XwAutoOnTimerLowNBatUpDown
        '
        Me.XwAutoOnTimerLowNBatUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "XwAutoOnTimerLowBatUpDown", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XwAutoOnTimerLowNBatUpDown.Location = New System.Drawing.Point(384, 38)
        Me.XwAutoOnTimerLowNBatUpDown.Name = "XwAutoOnTimerLowNBatUpDown"
        Me.XwAutoOnTimerLowNBatUpDown.Size = New System.Drawing.Size(50, 20)
        Me.XwAutoOnTimerLowNBatUpDown.TabIndex = 19
        Me.XwAutoOnTimerLowNBatUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.XwAutoOnTimerLowNBatUpDown.Value = My.MySettings.Default.XwAutoOnTimerLowBatUpDown
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.LightGray
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Navy
        Me.Label30.Location = New System.Drawing.Point(316, 42)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(65, 13)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = " And true for"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.LightGray
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Navy
        Me.Label29.Location = New System.Drawing.Point(620, 68)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 13)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "Minutes"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.LightGray
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Navy
        Me.Label28.Location = New System.Drawing.Point(342, 68)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(97, 13)
        Me.Label28.TabIndex = 16
        Me.Label28.Text = "Watts and Bat V > "
        '
        'XwAutoOnLowBatVNumericUpDown
        '
        Me.XwAutoOnLowBatVNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "XwAutoOnLowBatVUpDown", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XwAutoOnLowBatVNumericUpDown.DecimalPlaces = 1
        Me.XwAutoOnLowBatVNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.XwAutoOnLowBatVNumericUpDown.Location = New System.Drawing.Point(255, 38)
        Me.XwAutoOnLowBatVNumericUpDown.Name = "XwAutoOnLowBatVNumericUpDown"
        Me.XwAutoOnLowBatVNumericUpDown.Size = New System.Drawing.Size(52, 20)
        Me.XwAutoOnLowBatVNumericUpDown.TabIndex = 14
        Me.XwAutoOnLowBatVNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.XwAutoOnLowBatVNumericUpDown.Value = My.MySettings.Default.XwAutoOnLowBatVUpDown
        '
        'XwAutoOffTimerNumericUpDown
        '
        Me.XwAutoOffTimerNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "XwAutoOffGridTimerUpDown", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XwAutoOffTimerNumericUpDown.Location = New System.Drawing.Point(567, 64)
        Me.XwAutoOffTimerNumericUpDown.Name = "XwAutoOffTimerNumericUpDown"
        Me.XwAutoOffTimerNumericUpDown.Size = New System.Drawing.Size(50, 20)
        Me.XwAutoOffTimerNumericUpDown.TabIndex = 12
        Me.XwAutoOffTimerNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.XwAutoOffTimerNumericUpDown.Value = My.MySettings.Default.XwAutoOffGridTimerUpDown
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.LightGray
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Navy
        Me.Label25.Location = New System.Drawing.Point(499, 68)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 13)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = " And true for"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.LightGray
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Navy
        Me.Label24.Location = New System.Drawing.Point(77, 42)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(173, 13)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "Grid On if Grid present and Bat V < "
        '
        'XwAutoOffHighBatVNumericUpDown
        '
        Me.XwAutoOffHighBatVNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "XwAutoGridOffHighBatVUpDown", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XwAutoOffHighBatVNumericUpDown.DecimalPlaces = 1
        Me.XwAutoOffHighBatVNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.XwAutoOffHighBatVNumericUpDown.Location = New System.Drawing.Point(441, 64)
        Me.XwAutoOffHighBatVNumericUpDown.Name = "XwAutoOffHighBatVNumericUpDown"
        Me.XwAutoOffHighBatVNumericUpDown.Size = New System.Drawing.Size(55, 20)
        Me.XwAutoOffHighBatVNumericUpDown.TabIndex = 10
        Me.XwAutoOffHighBatVNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.XwAutoOffHighBatVNumericUpDown.Value = My.MySettings.Default.XwAutoGridOffHighBatVUpDown
        '
        'XwAutoOnHighBatVNumericUpDown
        '
        Me.XwAutoOnHighBatVNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "XwAutoOnHighBatVUpDown", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XwAutoOnHighBatVNumericUpDown.DecimalPlaces = 1
        Me.XwAutoOnHighBatVNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.XwAutoOnHighBatVNumericUpDown.Location = New System.Drawing.Point(534, 14)
        Me.XwAutoOnHighBatVNumericUpDown.Name = "XwAutoOnHighBatVNumericUpDown"
        Me.XwAutoOnHighBatVNumericUpDown.Size = New System.Drawing.Size(52, 20)
        Me.XwAutoOnHighBatVNumericUpDown.TabIndex = 8
        Me.XwAutoOnHighBatVNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.XwAutoOnHighBatVNumericUpDown.Value = My.MySettings.Default.XwAutoOnHighBatVUpDown
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.LightGray
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Navy
        Me.Label23.Location = New System.Drawing.Point(411, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(122, 13)
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "Minutes and Bat Volts > "
        '
        'XwAutoOnTimerNumericUpDown
        '
        Me.XwAutoOnTimerNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "XwAutoOnGridTimerUpDown", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XwAutoOnTimerNumericUpDown.Location = New System.Drawing.Point(360, 14)
        Me.XwAutoOnTimerNumericUpDown.Name = "XwAutoOnTimerNumericUpDown"
        Me.XwAutoOnTimerNumericUpDown.Size = New System.Drawing.Size(50, 20)
        Me.XwAutoOnTimerNumericUpDown.TabIndex = 6
        Me.XwAutoOnTimerNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.XwAutoOnTimerNumericUpDown.Value = My.MySettings.Default.XwAutoOnGridTimerUpDown
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.LightGray
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Navy
        Me.Label22.Location = New System.Drawing.Point(266, 18)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(92, 13)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Watts and true for"
        '
        'XWUseAutoOffGridWattsUpDown
        '
        Me.XWUseAutoOffGridWattsUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "XwAutoOffGridWattsUpDown", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XWUseAutoOffGridWattsUpDown.Location = New System.Drawing.Point(283, 64)
        Me.XWUseAutoOffGridWattsUpDown.Maximum = New Decimal(New Integer() {12000, 0, 0, 0})
        Me.XWUseAutoOffGridWattsUpDown.Name = "XWUseAutoOffGridWattsUpDown"
        Me.XWUseAutoOffGridWattsUpDown.Size = New System.Drawing.Size(55, 20)
        Me.XWUseAutoOffGridWattsUpDown.TabIndex = 4
        Me.XWUseAutoOffGridWattsUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.XWUseAutoOffGridWattsUpDown.Value = My.MySettings.Default.XwAutoOffGridWattsUpDown
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.LightGray
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Navy
        Me.Label21.Location = New System.Drawing.Point(77, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(132, 13)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Grid On if PV W > Load by"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Navy
        Me.Label20.Location = New System.Drawing.Point(4, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = " Off Grid"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Navy
        Me.Label19.Location = New System.Drawing.Point(7, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Use Auto"
        '
        'XWUseAutoOffGridCheck
        '
        Me.XWUseAutoOffGridCheck.AutoSize = True
        Me.XWUseAutoOffGridCheck.Checked = My.MySettings.Default.XWUseAutoOffGridCheck
        Me.XWUseAutoOffGridCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "XWUseAutoOffGridCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XWUseAutoOffGridCheck.ForeColor = System.Drawing.Color.Navy
        Me.XWUseAutoOffGridCheck.Location = New System.Drawing.Point(26, 33)
        Me.XWUseAutoOffGridCheck.Name = "XWUseAutoOffGridCheck"
        Me.XWUseAutoOffGridCheck.Size = New System.Drawing.Size(15, 14)
        Me.XWUseAutoOffGridCheck.TabIndex = 0
        Me.XWUseAutoOffGridCheck.UseVisualStyleBackColor = True
        '
        'XWControlErrLabel
        '
        Me.XWControlErrLabel.AutoSize = True
        Me.XWControlErrLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XWControlErrLabel.ForeColor = System.Drawing.Color.Yellow
        Me.XWControlErrLabel.Location = New System.Drawing.Point(17, 75)
        Me.XWControlErrLabel.MinimumSize = New System.Drawing.Size(50, 14)
        Me.XWControlErrLabel.Name = "XWControlErrLabel"
        Me.XWControlErrLabel.Size = New System.Drawing.Size(50, 14)
        Me.XWControlErrLabel.TabIndex = 4
        '
        'XWManualGroupBox
        '
        Me.XWManualGroupBox.Controls.Add(Me.GroupBox1)
        Me.XWManualGroupBox.Controls.Add(Me.GroupBox18)
        Me.XWManualGroupBox.Controls.Add(Me.GroupBox17)
        Me.XWManualGroupBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.XWManualGroupBox.Location = New System.Drawing.Point(9, 15)
        Me.XWManualGroupBox.Name = "XWManualGroupBox"
        Me.XWManualGroupBox.Size = New System.Drawing.Size(496, 57)
        Me.XWManualGroupBox.TabIndex = 3
        Me.XWManualGroupBox.TabStop = False
        Me.XWManualGroupBox.Text = "XW Inverter Manual Controls"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox1.Controls.Add(Me.XwContCharDisablRadio)
        Me.GroupBox1.Controls.Add(Me.XwContCharEnablRadio)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(351, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(138, 35)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Charger"
        '
        'XwContCharDisablRadio
        '
        Me.XwContCharDisablRadio.AutoSize = True
        Me.XwContCharDisablRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XwContCharDisablRadio.Location = New System.Drawing.Point(67, 15)
        Me.XwContCharDisablRadio.Name = "XwContCharDisablRadio"
        Me.XwContCharDisablRadio.Size = New System.Drawing.Size(60, 17)
        Me.XwContCharDisablRadio.TabIndex = 1
        Me.XwContCharDisablRadio.TabStop = True
        Me.XwContCharDisablRadio.Text = "Disable"
        Me.XwContCharDisablRadio.UseVisualStyleBackColor = True
        '
        'XwContCharEnablRadio
        '
        Me.XwContCharEnablRadio.AutoSize = True
        Me.XwContCharEnablRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XwContCharEnablRadio.Location = New System.Drawing.Point(8, 15)
        Me.XwContCharEnablRadio.Name = "XwContCharEnablRadio"
        Me.XwContCharEnablRadio.Size = New System.Drawing.Size(58, 17)
        Me.XwContCharEnablRadio.TabIndex = 0
        Me.XwContCharEnablRadio.TabStop = True
        Me.XwContCharEnablRadio.Text = "Enable"
        Me.XwContCharEnablRadio.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox18.Controls.Add(Me.XwContACPriorityGenRadio)
        Me.GroupBox18.Controls.Add(Me.XwContACPriorityGridRadio)
        Me.GroupBox18.Controls.Add(Me.XwContACPriorityDisQualRadio)
        Me.GroupBox18.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox18.Location = New System.Drawing.Point(156, 15)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(180, 35)
        Me.GroupBox18.TabIndex = 2
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "AC Priority"
        '
        'XwContACPriorityGenRadio
        '
        Me.XwContACPriorityGenRadio.AutoSize = True
        Me.XwContACPriorityGenRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XwContACPriorityGenRadio.Location = New System.Drawing.Point(129, 15)
        Me.XwContACPriorityGenRadio.Name = "XwContACPriorityGenRadio"
        Me.XwContACPriorityGenRadio.Size = New System.Drawing.Size(45, 17)
        Me.XwContACPriorityGenRadio.TabIndex = 2
        Me.XwContACPriorityGenRadio.TabStop = True
        Me.XwContACPriorityGenRadio.Text = "Gen"
        Me.XwContACPriorityGenRadio.UseVisualStyleBackColor = True
        '
        'XwContACPriorityGridRadio
        '
        Me.XwContACPriorityGridRadio.AutoSize = True
        Me.XwContACPriorityGridRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XwContACPriorityGridRadio.Location = New System.Drawing.Point(81, 15)
        Me.XwContACPriorityGridRadio.Name = "XwContACPriorityGridRadio"
        Me.XwContACPriorityGridRadio.Size = New System.Drawing.Size(44, 17)
        Me.XwContACPriorityGridRadio.TabIndex = 1
        Me.XwContACPriorityGridRadio.TabStop = True
        Me.XwContACPriorityGridRadio.Text = "Grid"
        Me.XwContACPriorityGridRadio.UseVisualStyleBackColor = True
        '
        'XwContACPriorityDisQualRadio
        '
        Me.XwContACPriorityDisQualRadio.AutoSize = True
        Me.XwContACPriorityDisQualRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XwContACPriorityDisQualRadio.Location = New System.Drawing.Point(11, 15)
        Me.XwContACPriorityDisQualRadio.Name = "XwContACPriorityDisQualRadio"
        Me.XwContACPriorityDisQualRadio.Size = New System.Drawing.Size(70, 17)
        Me.XwContACPriorityDisQualRadio.TabIndex = 0
        Me.XwContACPriorityDisQualRadio.TabStop = True
        Me.XwContACPriorityDisQualRadio.Text = "Disqualify"
        Me.XwContACPriorityDisQualRadio.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox17.Controls.Add(Me.XwContGridSupDisablRadio)
        Me.GroupBox17.Controls.Add(Me.XwContGridSupEnablRadio)
        Me.GroupBox17.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox17.Location = New System.Drawing.Point(6, 15)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(138, 35)
        Me.GroupBox17.TabIndex = 1
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Grid Support"
        '
        'XwContGridSupDisablRadio
        '
        Me.XwContGridSupDisablRadio.AutoSize = True
        Me.XwContGridSupDisablRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XwContGridSupDisablRadio.Location = New System.Drawing.Point(72, 15)
        Me.XwContGridSupDisablRadio.Name = "XwContGridSupDisablRadio"
        Me.XwContGridSupDisablRadio.Size = New System.Drawing.Size(60, 17)
        Me.XwContGridSupDisablRadio.TabIndex = 1
        Me.XwContGridSupDisablRadio.TabStop = True
        Me.XwContGridSupDisablRadio.Text = "Disable"
        Me.XwContGridSupDisablRadio.UseVisualStyleBackColor = True
        '
        'XwContGridSupEnablRadio
        '
        Me.XwContGridSupEnablRadio.AutoSize = True
        Me.XwContGridSupEnablRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XwContGridSupEnablRadio.Location = New System.Drawing.Point(8, 15)
        Me.XwContGridSupEnablRadio.Name = "XwContGridSupEnablRadio"
        Me.XwContGridSupEnablRadio.Size = New System.Drawing.Size(58, 17)
        Me.XwContGridSupEnablRadio.TabIndex = 0
        Me.XwContGridSupEnablRadio.TabStop = True
        Me.XwContGridSupEnablRadio.Text = "Enable"
        Me.XwContGridSupEnablRadio.UseVisualStyleBackColor = True
        '
        'C1ControlGroupBox
        '
        Me.C1ControlGroupBox.AutoSize = True
        Me.C1ControlGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.C1ControlGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.C1ControlGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.C1ControlGroupBox.Controls.Add(Me.Aux1AutoControllGroupBox)
        Me.C1ControlGroupBox.Controls.Add(Me.C1ControlErrLabel)
        Me.C1ControlGroupBox.Controls.Add(Me.C1Aux1ContGroupBox)
        Me.C1ControlGroupBox.Controls.Add(Me.C1Aux2ContGroupBox)
        Me.C1ControlGroupBox.Controls.Add(Me.GroupBox2)
        Me.C1ControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ControlGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C1ControlGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.C1ControlGroupBox.MinimumSize = New System.Drawing.Size(706, 0)
        Me.C1ControlGroupBox.Name = "C1ControlGroupBox"
        Me.C1ControlGroupBox.Padding = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.C1ControlGroupBox.Size = New System.Drawing.Size(706, 150)
        Me.C1ControlGroupBox.TabIndex = 0
        Me.C1ControlGroupBox.TabStop = False
        Me.C1ControlGroupBox.Text = "Classic 1 Controls"
        '
        'Aux1AutoControllGroupBox
        '
        Me.Aux1AutoControllGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.AutoUseC1Aux1Chec)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.AutoAux1AutoRadioRadioButton2)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.AutoAux1OFFRadioButton1)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.AutoAux1MinuOFFNumericUpDown3)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.Label8)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.AutoAux1AmpsOFFNumericUpDown2)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.Label7)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.AutoAux1AmpsONNumericUpDown1)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.Label6)
        Me.Aux1AutoControllGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aux1AutoControllGroupBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.Aux1AutoControllGroupBox.Location = New System.Drawing.Point(20, 96)
        Me.Aux1AutoControllGroupBox.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.Aux1AutoControllGroupBox.Name = "Aux1AutoControllGroupBox"
        Me.Aux1AutoControllGroupBox.Padding = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.Aux1AutoControllGroupBox.Size = New System.Drawing.Size(661, 40)
        Me.Aux1AutoControllGroupBox.TabIndex = 8
        Me.Aux1AutoControllGroupBox.TabStop = False
        Me.Aux1AutoControllGroupBox.Text = "Aux1  Auto Control"
        '
        'AutoUseC1Aux1Chec
        '
        Me.AutoUseC1Aux1Chec.AutoSize = True
        Me.AutoUseC1Aux1Chec.Checked = My.MySettings.Default.AutoUseC1Aux1RadioCheck
        Me.AutoUseC1Aux1Chec.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoUseC1Aux1RadioCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoUseC1Aux1Chec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoUseC1Aux1Chec.ForeColor = System.Drawing.Color.Navy
        Me.AutoUseC1Aux1Chec.Location = New System.Drawing.Point(7, 16)
        Me.AutoUseC1Aux1Chec.Name = "AutoUseC1Aux1Chec"
        Me.AutoUseC1Aux1Chec.Size = New System.Drawing.Size(110, 17)
        Me.AutoUseC1Aux1Chec.TabIndex = 107
        Me.AutoUseC1Aux1Chec.Text = "Use Auto Aux1"
        Me.AutoUseC1Aux1Chec.UseVisualStyleBackColor = True
        '
        'AutoAux1AutoRadioRadioButton2
        '
        Me.AutoAux1AutoRadioRadioButton2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoAux1AutoRadioRadioButton2.Checked = My.MySettings.Default.AutoAux1AutoRadioCheck
        Me.AutoAux1AutoRadioRadioButton2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoAux1AutoRadioCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoAux1AutoRadioRadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoAux1AutoRadioRadioButton2.Location = New System.Drawing.Point(337, 15)
        Me.AutoAux1AutoRadioRadioButton2.Name = "AutoAux1AutoRadioRadioButton2"
        Me.AutoAux1AutoRadioRadioButton2.Size = New System.Drawing.Size(47, 17)
        Me.AutoAux1AutoRadioRadioButton2.TabIndex = 106
        Me.AutoAux1AutoRadioRadioButton2.Text = "Auto"
        Me.AutoAux1AutoRadioRadioButton2.UseVisualStyleBackColor = True
        '
        'AutoAux1OFFRadioButton1
        '
        Me.AutoAux1OFFRadioButton1.Checked = My.MySettings.Default.AutoAux1OFFRadioCheck
        Me.AutoAux1OFFRadioButton1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoAux1OFFRadioCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoAux1OFFRadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoAux1OFFRadioButton1.Location = New System.Drawing.Point(293, 15)
        Me.AutoAux1OFFRadioButton1.Name = "AutoAux1OFFRadioButton1"
        Me.AutoAux1OFFRadioButton1.Size = New System.Drawing.Size(45, 17)
        Me.AutoAux1OFFRadioButton1.TabIndex = 105
        Me.AutoAux1OFFRadioButton1.TabStop = True
        Me.AutoAux1OFFRadioButton1.Text = "OFF"
        Me.AutoAux1OFFRadioButton1.UseVisualStyleBackColor = True
        '
        'AutoAux1MinuOFFNumericUpDown3
        '
        Me.AutoAux1MinuOFFNumericUpDown3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AutoAux1MinuOFFNumericUpDown3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoAux1AmpsOFFTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoAux1MinuOFFNumericUpDown3.DecimalPlaces = 1
        Me.AutoAux1MinuOFFNumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoAux1MinuOFFNumericUpDown3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.AutoAux1MinuOFFNumericUpDown3.Location = New System.Drawing.Point(600, 15)
        Me.AutoAux1MinuOFFNumericUpDown3.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.AutoAux1MinuOFFNumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.AutoAux1MinuOFFNumericUpDown3.Name = "AutoAux1MinuOFFNumericUpDown3"
        Me.AutoAux1MinuOFFNumericUpDown3.Size = New System.Drawing.Size(46, 16)
        Me.AutoAux1MinuOFFNumericUpDown3.TabIndex = 104
        Me.AutoAux1MinuOFFNumericUpDown3.TabStop = False
        Me.AutoAux1MinuOFFNumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AutoAux1MinuOFFNumericUpDown3.Value = My.MySettings.Default.AutoAux1AmpsOFFTime
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(510, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Wait For Minutes"
        '
        'AutoAux1AmpsOFFNumericUpDown2
        '
        Me.AutoAux1AmpsOFFNumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AutoAux1AmpsOFFNumericUpDown2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoAux1AmpsValueOFF", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoAux1AmpsOFFNumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoAux1AmpsOFFNumericUpDown2.Location = New System.Drawing.Point(458, 15)
        Me.AutoAux1AmpsOFFNumericUpDown2.Name = "AutoAux1AmpsOFFNumericUpDown2"
        Me.AutoAux1AmpsOFFNumericUpDown2.Size = New System.Drawing.Size(46, 16)
        Me.AutoAux1AmpsOFFNumericUpDown2.TabIndex = 8
        Me.AutoAux1AmpsOFFNumericUpDown2.TabStop = False
        Me.AutoAux1AmpsOFFNumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AutoAux1AmpsOFFNumericUpDown2.Value = My.MySettings.Default.AutoAux1AmpsValueOFF
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(390, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "If Amps  <  "
        '
        'AutoAux1AmpsONNumericUpDown1
        '
        Me.AutoAux1AmpsONNumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AutoAux1AmpsONNumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoAux1AmpsValueON", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoAux1AmpsONNumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoAux1AmpsONNumericUpDown1.Location = New System.Drawing.Point(228, 15)
        Me.AutoAux1AmpsONNumericUpDown1.Name = "AutoAux1AmpsONNumericUpDown1"
        Me.AutoAux1AmpsONNumericUpDown1.Size = New System.Drawing.Size(46, 16)
        Me.AutoAux1AmpsONNumericUpDown1.TabIndex = 6
        Me.AutoAux1AmpsONNumericUpDown1.TabStop = False
        Me.AutoAux1AmpsONNumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AutoAux1AmpsONNumericUpDown1.Value = My.MySettings.Default.AutoAux1AmpsValueON
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(130, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "On If  WBjr Amps >"
        '
        'C1ControlErrLabel
        '
        Me.C1ControlErrLabel.AutoSize = True
        Me.C1ControlErrLabel.ForeColor = System.Drawing.Color.Yellow
        Me.C1ControlErrLabel.Location = New System.Drawing.Point(19, 77)
        Me.C1ControlErrLabel.MinimumSize = New System.Drawing.Size(50, 14)
        Me.C1ControlErrLabel.Name = "C1ControlErrLabel"
        Me.C1ControlErrLabel.Size = New System.Drawing.Size(50, 14)
        Me.C1ControlErrLabel.TabIndex = 7
        '
        'C1Aux1ContGroupBox
        '
        Me.C1Aux1ContGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.C1Aux1ContGroupBox.Controls.Add(Me.C1ControlAux1AutoRadio)
        Me.C1Aux1ContGroupBox.Controls.Add(Me.C1ControlAux1OnRadio)
        Me.C1Aux1ContGroupBox.Controls.Add(Me.C1ControlAux1OffRadio)
        Me.C1Aux1ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C1Aux1ContGroupBox.Location = New System.Drawing.Point(20, 17)
        Me.C1Aux1ContGroupBox.Name = "C1Aux1ContGroupBox"
        Me.C1Aux1ContGroupBox.Size = New System.Drawing.Size(153, 54)
        Me.C1Aux1ContGroupBox.TabIndex = 6
        Me.C1Aux1ContGroupBox.TabStop = False
        Me.C1Aux1ContGroupBox.Text = " Aux 1 Manual On Off"
        '
        'C1ControlAux1AutoRadio
        '
        Me.C1ControlAux1AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C1ControlAux1AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ControlAux1AutoRadio.Location = New System.Drawing.Point(57, 19)
        Me.C1ControlAux1AutoRadio.Name = "C1ControlAux1AutoRadio"
        Me.C1ControlAux1AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C1ControlAux1AutoRadio.TabIndex = 6
        Me.C1ControlAux1AutoRadio.TabStop = True
        Me.C1ControlAux1AutoRadio.Text = "Auto"
        Me.C1ControlAux1AutoRadio.UseVisualStyleBackColor = True
        '
        'C1ControlAux1OnRadio
        '
        Me.C1ControlAux1OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ControlAux1OnRadio.Location = New System.Drawing.Point(108, 19)
        Me.C1ControlAux1OnRadio.Name = "C1ControlAux1OnRadio"
        Me.C1ControlAux1OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C1ControlAux1OnRadio.TabIndex = 5
        Me.C1ControlAux1OnRadio.TabStop = True
        Me.C1ControlAux1OnRadio.Text = "On"
        Me.C1ControlAux1OnRadio.UseVisualStyleBackColor = True
        '
        'C1ControlAux1OffRadio
        '
        Me.C1ControlAux1OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ControlAux1OffRadio.Location = New System.Drawing.Point(6, 19)
        Me.C1ControlAux1OffRadio.Name = "C1ControlAux1OffRadio"
        Me.C1ControlAux1OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C1ControlAux1OffRadio.TabIndex = 4
        Me.C1ControlAux1OffRadio.TabStop = True
        Me.C1ControlAux1OffRadio.Text = "OFF"
        Me.C1ControlAux1OffRadio.UseVisualStyleBackColor = True
        '
        'C1Aux2ContGroupBox
        '
        Me.C1Aux2ContGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.C1Aux2ContGroupBox.Controls.Add(Me.C1ControlAux2AutoRadio)
        Me.C1Aux2ContGroupBox.Controls.Add(Me.C1ControlAux2OnRadio)
        Me.C1Aux2ContGroupBox.Controls.Add(Me.C1ControlAux2OffRadio)
        Me.C1Aux2ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C1Aux2ContGroupBox.Location = New System.Drawing.Point(193, 17)
        Me.C1Aux2ContGroupBox.Name = "C1Aux2ContGroupBox"
        Me.C1Aux2ContGroupBox.Size = New System.Drawing.Size(153, 54)
        Me.C1Aux2ContGroupBox.TabIndex = 5
        Me.C1Aux2ContGroupBox.TabStop = False
        Me.C1Aux2ContGroupBox.Text = " Aux  2 Manual On Off"
        '
        'C1ControlAux2AutoRadio
        '
        Me.C1ControlAux2AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C1ControlAux2AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ControlAux2AutoRadio.Location = New System.Drawing.Point(56, 20)
        Me.C1ControlAux2AutoRadio.Name = "C1ControlAux2AutoRadio"
        Me.C1ControlAux2AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C1ControlAux2AutoRadio.TabIndex = 6
        Me.C1ControlAux2AutoRadio.TabStop = True
        Me.C1ControlAux2AutoRadio.Text = "Auto"
        Me.C1ControlAux2AutoRadio.UseVisualStyleBackColor = True
        '
        'C1ControlAux2OnRadio
        '
        Me.C1ControlAux2OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ControlAux2OnRadio.Location = New System.Drawing.Point(107, 20)
        Me.C1ControlAux2OnRadio.Name = "C1ControlAux2OnRadio"
        Me.C1ControlAux2OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C1ControlAux2OnRadio.TabIndex = 5
        Me.C1ControlAux2OnRadio.TabStop = True
        Me.C1ControlAux2OnRadio.Text = "On"
        Me.C1ControlAux2OnRadio.UseVisualStyleBackColor = True
        '
        'C1ControlAux2OffRadio
        '
        Me.C1ControlAux2OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ControlAux2OffRadio.Location = New System.Drawing.Point(5, 20)
        Me.C1ControlAux2OffRadio.Name = "C1ControlAux2OffRadio"
        Me.C1ControlAux2OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C1ControlAux2OffRadio.TabIndex = 4
        Me.C1ControlAux2OffRadio.TabStop = True
        Me.C1ControlAux2OffRadio.Text = "OFF"
        Me.C1ControlAux2OffRadio.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox2.Controls.Add(Me.C1ClearLog4354Button)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox2.Location = New System.Drawing.Point(380, 17)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(137, 54)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Classic Reset Flags"
        '
        'C1ClearLog4354Button
        '
        Me.C1ClearLog4354Button.BackColor = System.Drawing.Color.AliceBlue
        Me.C1ClearLog4354Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ClearLog4354Button.Location = New System.Drawing.Point(22, 20)
        Me.C1ClearLog4354Button.Name = "C1ClearLog4354Button"
        Me.C1ClearLog4354Button.Size = New System.Drawing.Size(92, 23)
        Me.C1ClearLog4354Button.TabIndex = 0
        Me.C1ClearLog4354Button.Text = "Clear Logs 4354"
        Me.C1ClearLog4354Button.UseVisualStyleBackColor = False
        '
        'ObControlGroupBox
        '
        Me.ObControlGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ObControlGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.ObControlGroupBox.Controls.Add(Me.AutoChargeGroupBox)
        Me.ObControlGroupBox.Controls.Add(Me.ObManualControlsGroupBox)
        Me.ObControlGroupBox.Controls.Add(Me.ObAutoControlsGroupBox)
        Me.ObControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObControlGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.ObControlGroupBox.Location = New System.Drawing.Point(3, 478)
        Me.ObControlGroupBox.Name = "ObControlGroupBox"
        Me.ObControlGroupBox.Size = New System.Drawing.Size(706, 204)
        Me.ObControlGroupBox.TabIndex = 1
        Me.ObControlGroupBox.TabStop = False
        Me.ObControlGroupBox.Text = "Outback Controls  For  FX Inverter Only"
        '
        'AutoChargeGroupBox
        '
        Me.AutoChargeGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.AutoChargeGroupBox.Controls.Add(Me.AutoChargeTimeNumericUpDown)
        Me.AutoChargeGroupBox.Controls.Add(Me.Label5)
        Me.AutoChargeGroupBox.Controls.Add(Me.CharStopLabel6)
        Me.AutoChargeGroupBox.Controls.Add(Me.AutoChrStopVoltNumericUpDown)
        Me.AutoChargeGroupBox.Controls.Add(Me.ChargStartLabel5)
        Me.AutoChargeGroupBox.Controls.Add(Me.AutoChrStartVoltNumericUpDown)
        Me.AutoChargeGroupBox.Controls.Add(Me.AutoOnLabel5)
    End Sub

End Class
