Partial Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DeviceControlDialog))
        Me.AutoChargeGroupBox.Controls.Add(Me.AutoChargeOnCheckBox)
        Me.AutoChargeGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.AutoChargeGroupBox.Location = New System.Drawing.Point(186, 128)
        Me.AutoChargeGroupBox.Name = "AutoChargeGroupBox"
        Me.AutoChargeGroupBox.Size = New System.Drawing.Size(350, 52)
        Me.AutoChargeGroupBox.TabIndex = 4
        Me.AutoChargeGroupBox.TabStop = False
        Me.AutoChargeGroupBox.Text = "Auto Charge Control"
        '
        'AutoChargeTimeNumericUpDown
        '
        Me.AutoChargeTimeNumericUpDown.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AutoChargeTimeNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoChargeTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoChargeTimeNumericUpDown.DecimalPlaces = 1
        Me.AutoChargeTimeNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoChargeTimeNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.AutoChargeTimeNumericUpDown.Location = New System.Drawing.Point(298, 32)
        Me.AutoChargeTimeNumericUpDown.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.AutoChargeTimeNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.AutoChargeTimeNumericUpDown.Name = "AutoChargeTimeNumericUpDown"
        Me.AutoChargeTimeNumericUpDown.Size = New System.Drawing.Size(46, 16)
        Me.AutoChargeTimeNumericUpDown.TabIndex = 115
        Me.AutoChargeTimeNumericUpDown.TabStop = False
        Me.AutoChargeTimeNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AutoChargeTimeNumericUpDown.Value = My.MySettings.Default.AutoChargeTime
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.LightGray
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label5.Location = New System.Drawing.Point(171, 34)
        Me.Label5.Margin = New System.Windows.Forms.Padding(1, 4, 1, 2)
        Me.Label5.MinimumSize = New System.Drawing.Size(40, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 13)
        Me.Label5.TabIndex = 114
        Me.Label5.Text = "And Hold For Min After V"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CharStopLabel6
        '
        Me.CharStopLabel6.AutoSize = True
        Me.CharStopLabel6.BackColor = System.Drawing.Color.LightGray
        Me.CharStopLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CharStopLabel6.ForeColor = System.Drawing.Color.DarkBlue
        Me.CharStopLabel6.Location = New System.Drawing.Point(62, 33)
        Me.CharStopLabel6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.CharStopLabel6.MinimumSize = New System.Drawing.Size(56, 0)
        Me.CharStopLabel6.Name = "CharStopLabel6"
        Me.CharStopLabel6.Size = New System.Drawing.Size(56, 13)
        Me.CharStopLabel6.TabIndex = 113
        Me.CharStopLabel6.Text = "Stop if V >"
        Me.CharStopLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoChrStopVoltNumericUpDown
        '
        Me.AutoChrStopVoltNumericUpDown.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AutoChrStopVoltNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoChargeStopVolts", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoChrStopVoltNumericUpDown.DecimalPlaces = 1
        Me.AutoChrStopVoltNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoChrStopVoltNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.AutoChrStopVoltNumericUpDown.Location = New System.Drawing.Point(120, 32)
        Me.AutoChrStopVoltNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.AutoChrStopVoltNumericUpDown.Minimum = New Decimal(New Integer() {125, 0, 0, 65536})
        Me.AutoChrStopVoltNumericUpDown.Name = "AutoChrStopVoltNumericUpDown"
        Me.AutoChrStopVoltNumericUpDown.Size = New System.Drawing.Size(46, 16)
        Me.AutoChrStopVoltNumericUpDown.TabIndex = 112
        Me.AutoChrStopVoltNumericUpDown.TabStop = False
        Me.AutoChrStopVoltNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AutoChrStopVoltNumericUpDown.Value = My.MySettings.Default.AutoChargeStopVolts
        '
        'ChargStartLabel5
        '
        Me.ChargStartLabel5.AutoSize = True
        Me.ChargStartLabel5.BackColor = System.Drawing.Color.LightGray
        Me.ChargStartLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargStartLabel5.ForeColor = System.Drawing.Color.DarkBlue
        Me.ChargStartLabel5.Location = New System.Drawing.Point(142, 14)
        Me.ChargStartLabel5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.ChargStartLabel5.MinimumSize = New System.Drawing.Size(56, 0)
        Me.ChargStartLabel5.Name = "ChargStartLabel5"
        Me.ChargStartLabel5.Size = New System.Drawing.Size(56, 13)
        Me.ChargStartLabel5.TabIndex = 111
        Me.ChargStartLabel5.Text = "Chrg if V <"
        Me.ChargStartLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoChrStartVoltNumericUpDown
        '
        Me.AutoChrStartVoltNumericUpDown.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AutoChrStartVoltNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoChargeStartVolts", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoChrStartVoltNumericUpDown.DecimalPlaces = 1
        Me.AutoChrStartVoltNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoChrStartVoltNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.AutoChrStartVoltNumericUpDown.Location = New System.Drawing.Point(202, 12)
        Me.AutoChrStartVoltNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.AutoChrStartVoltNumericUpDown.Minimum = New Decimal(New Integer() {11, 0, 0, 0})
        Me.AutoChrStartVoltNumericUpDown.Name = "AutoChrStartVoltNumericUpDown"
        Me.AutoChrStartVoltNumericUpDown.Size = New System.Drawing.Size(46, 16)
        Me.AutoChrStartVoltNumericUpDown.TabIndex = 110
        Me.AutoChrStartVoltNumericUpDown.TabStop = False
        Me.AutoChrStartVoltNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AutoChrStartVoltNumericUpDown.Value = My.MySettings.Default.AutoChargeStartVolts
        '
        'AutoOnLabel5
        '
        Me.AutoOnLabel5.AutoSize = True
        Me.AutoOnLabel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoOnLabel5.Location = New System.Drawing.Point(3, 18)
        Me.AutoOnLabel5.Name = "AutoOnLabel5"
        Me.AutoOnLabel5.Size = New System.Drawing.Size(80, 14)
        Me.AutoOnLabel5.TabIndex = 109
        Me.AutoOnLabel5.Text = "Use Auto Chr"
        '
        'AutoChargeOnCheckBox
        '
        Me.AutoChargeOnCheckBox.AutoSize = True
        Me.AutoChargeOnCheckBox.Checked = My.MySettings.Default.AutoChargeOnChec
        Me.AutoChargeOnCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoChargeOnChec", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoChargeOnCheckBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoChargeOnCheckBox.Location = New System.Drawing.Point(25, 33)
        Me.AutoChargeOnCheckBox.Name = "AutoChargeOnCheckBox"
        Me.AutoChargeOnCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AutoChargeOnCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.AutoChargeOnCheckBox.TabIndex = 108
        Me.AutoChargeOnCheckBox.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.AutoChargeOnCheckBox.UseVisualStyleBackColor = True
        '
        'ObManualControlsGroupBox
        '
        Me.ObManualControlsGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.ObManualControlsGroupBox.Controls.Add(Me.ObGroupBoxUseAc)
        Me.ObManualControlsGroupBox.Controls.Add(Me.testLabel1)
        Me.ObManualControlsGroupBox.Controls.Add(Me.ObGroupBoxCharge)
        Me.ObManualControlsGroupBox.Controls.Add(Me.ObGroupBoxInverter)
        Me.ObManualControlsGroupBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.ObManualControlsGroupBox.Location = New System.Drawing.Point(8, 22)
        Me.ObManualControlsGroupBox.Name = "ObManualControlsGroupBox"
        Me.ObManualControlsGroupBox.Size = New System.Drawing.Size(165, 174)
        Me.ObManualControlsGroupBox.TabIndex = 5
        Me.ObManualControlsGroupBox.TabStop = False
        Me.ObManualControlsGroupBox.Text = "Manual Control Only"
        '
        'ObGroupBoxUseAc
        '
        Me.ObGroupBoxUseAc.BackColor = System.Drawing.Color.DarkGray
        Me.ObGroupBoxUseAc.Controls.Add(Me.ObUseAcNoRadio)
        Me.ObGroupBoxUseAc.Controls.Add(Me.ObUseAcYesRadio)
        Me.ObGroupBoxUseAc.ForeColor = System.Drawing.Color.Navy
        Me.ObGroupBoxUseAc.Location = New System.Drawing.Point(6, 18)
        Me.ObGroupBoxUseAc.Name = "ObGroupBoxUseAc"
        Me.ObGroupBoxUseAc.Size = New System.Drawing.Size(88, 49)
        Me.ObGroupBoxUseAc.TabIndex = 0
        Me.ObGroupBoxUseAc.TabStop = False
        Me.ObGroupBoxUseAc.Text = "FX Use AC"
        '
        'ObUseAcNoRadio
        '
        Me.ObUseAcNoRadio.AutoSize = True
        Me.ObUseAcNoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObUseAcNoRadio.Location = New System.Drawing.Point(15, 30)
        Me.ObUseAcNoRadio.Name = "ObUseAcNoRadio"
        Me.ObUseAcNoRadio.Size = New System.Drawing.Size(39, 17)
        Me.ObUseAcNoRadio.TabIndex = 1
        Me.ObUseAcNoRadio.TabStop = True
        Me.ObUseAcNoRadio.Text = "No"
        Me.ObUseAcNoRadio.UseVisualStyleBackColor = True
        '
        'ObUseAcYesRadio
        '
        Me.ObUseAcYesRadio.AutoSize = True
        Me.ObUseAcYesRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObUseAcYesRadio.Location = New System.Drawing.Point(15, 13)
        Me.ObUseAcYesRadio.Name = "ObUseAcYesRadio"
        Me.ObUseAcYesRadio.Size = New System.Drawing.Size(43, 17)
        Me.ObUseAcYesRadio.TabIndex = 0
        Me.ObUseAcYesRadio.TabStop = True
        Me.ObUseAcYesRadio.Text = "Yes"
        Me.ObUseAcYesRadio.UseVisualStyleBackColor = True
        '
        'testLabel1
        '
        Me.testLabel1.AutoSize = True
        Me.testLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testLabel1.ForeColor = System.Drawing.Color.Yellow
        Me.testLabel1.Location = New System.Drawing.Point(11, 76)
        Me.testLabel1.Name = "testLabel1"
        Me.testLabel1.Size = New System.Drawing.Size(0, 13)
        Me.testLabel1.TabIndex = 2
        '
        'ObGroupBoxCharge
        '
        Me.ObGroupBoxCharge.Controls.Add(Me.ObChargeAutoRadio)
        Me.ObGroupBoxCharge.Controls.Add(Me.ObChargeOnRadio)
        Me.ObGroupBoxCharge.Controls.Add(Me.ObChargeOffRadio)
        Me.ObGroupBoxCharge.ForeColor = System.Drawing.Color.Navy
        Me.ObGroupBoxCharge.Location = New System.Drawing.Point(6, 93)
        Me.ObGroupBoxCharge.Name = "ObGroupBoxCharge"
        Me.ObGroupBoxCharge.Size = New System.Drawing.Size(153, 33)
        Me.ObGroupBoxCharge.TabIndex = 1
        Me.ObGroupBoxCharge.TabStop = False
        Me.ObGroupBoxCharge.Text = "FX Charger Mode"
        '
        'ObChargeAutoRadio
        '
        Me.ObChargeAutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ObChargeAutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObChargeAutoRadio.Location = New System.Drawing.Point(57, 14)
        Me.ObChargeAutoRadio.Name = "ObChargeAutoRadio"
        Me.ObChargeAutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.ObChargeAutoRadio.TabIndex = 3
        Me.ObChargeAutoRadio.TabStop = True
        Me.ObChargeAutoRadio.Text = "Auto"
        Me.ObChargeAutoRadio.UseVisualStyleBackColor = True
        '
        'ObChargeOnRadio
        '
        Me.ObChargeOnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObChargeOnRadio.Location = New System.Drawing.Point(108, 14)
        Me.ObChargeOnRadio.Name = "ObChargeOnRadio"
        Me.ObChargeOnRadio.Size = New System.Drawing.Size(39, 17)
        Me.ObChargeOnRadio.TabIndex = 2
        Me.ObChargeOnRadio.TabStop = True
        Me.ObChargeOnRadio.Text = "On"
        Me.ObChargeOnRadio.UseVisualStyleBackColor = True
        '
        'ObChargeOffRadio
        '
        Me.ObChargeOffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObChargeOffRadio.Location = New System.Drawing.Point(6, 14)
        Me.ObChargeOffRadio.Name = "ObChargeOffRadio"
        Me.ObChargeOffRadio.Size = New System.Drawing.Size(45, 17)
        Me.ObChargeOffRadio.TabIndex = 1
        Me.ObChargeOffRadio.TabStop = True
        Me.ObChargeOffRadio.Text = "OFF"
        Me.ObChargeOffRadio.UseVisualStyleBackColor = True
        '
        'ObGroupBoxInverter
        '
        Me.ObGroupBoxInverter.Controls.Add(Me.ObInverterSearchRadio)
        Me.ObGroupBoxInverter.Controls.Add(Me.ObInverterOnRadio)
        Me.ObGroupBoxInverter.Controls.Add(Me.ObInverterOffRadio)
        Me.ObGroupBoxInverter.ForeColor = System.Drawing.Color.Navy
        Me.ObGroupBoxInverter.Location = New System.Drawing.Point(5, 132)
        Me.ObGroupBoxInverter.Name = "ObGroupBoxInverter"
        Me.ObGroupBoxInverter.Size = New System.Drawing.Size(154, 36)
        Me.ObGroupBoxInverter.TabIndex = 2
        Me.ObGroupBoxInverter.TabStop = False
        Me.ObGroupBoxInverter.Text = "FX Inverter Mode"
        '
        'ObInverterSearchRadio
        '
        Me.ObInverterSearchRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ObInverterSearchRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObInverterSearchRadio.Location = New System.Drawing.Point(88, 14)
        Me.ObInverterSearchRadio.Name = "ObInverterSearchRadio"
        Me.ObInverterSearchRadio.Size = New System.Drawing.Size(59, 17)
        Me.ObInverterSearchRadio.TabIndex = 3
        Me.ObInverterSearchRadio.TabStop = True
        Me.ObInverterSearchRadio.Text = "Search"
        Me.ObInverterSearchRadio.UseVisualStyleBackColor = True
        '
        'ObInverterOnRadio
        '
        Me.ObInverterOnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObInverterOnRadio.Location = New System.Drawing.Point(49, 14)
        Me.ObInverterOnRadio.Name = "ObInverterOnRadio"
        Me.ObInverterOnRadio.Size = New System.Drawing.Size(39, 17)
        Me.ObInverterOnRadio.TabIndex = 2
        Me.ObInverterOnRadio.TabStop = True
        Me.ObInverterOnRadio.Text = "On"
        Me.ObInverterOnRadio.UseVisualStyleBackColor = True
        '
        'ObInverterOffRadio
        '
        Me.ObInverterOffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObInverterOffRadio.Location = New System.Drawing.Point(6, 14)
        Me.ObInverterOffRadio.Name = "ObInverterOffRadio"
        Me.ObInverterOffRadio.Size = New System.Drawing.Size(45, 17)
        Me.ObInverterOffRadio.TabIndex = 1
        Me.ObInverterOffRadio.TabStop = True
        Me.ObInverterOffRadio.Text = "OFF"
        Me.ObInverterOffRadio.UseVisualStyleBackColor = True
        '
        'ObAutoControlsGroupBox
        '
        Me.ObAutoControlsGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.ObAutoControlsGroupBox.Controls.Add(Me.AutoUseACGroupBox)
        Me.ObAutoControlsGroupBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.ObAutoControlsGroupBox.Location = New System.Drawing.Point(178, 22)
        Me.ObAutoControlsGroupBox.Name = "ObAutoControlsGroupBox"
        Me.ObAutoControlsGroupBox.Size = New System.Drawing.Size(522, 174)
        Me.ObAutoControlsGroupBox.TabIndex = 6
        Me.ObAutoControlsGroupBox.TabStop = False
        Me.ObAutoControlsGroupBox.Text = "Auto Control Only"
        '
        'AutoUseACGroupBox
        '
        Me.AutoUseACGroupBox.Controls.Add(Me.ObBatVLabel)
        Me.AutoUseACGroupBox.Controls.Add(Me.NotInFloatLabel)
        Me.AutoUseACGroupBox.Controls.Add(Me.ObUseAC_ACPresentCheck)
        Me.AutoUseACGroupBox.Controls.Add(Me.ObAcUseAutoCheckBox)
        Me.AutoUseACGroupBox.Controls.Add(Me.ObUseACInFloatCheck)
        Me.AutoUseACGroupBox.Controls.Add(Me.NumericUpDownUseDelay)
        Me.AutoUseACGroupBox.Controls.Add(Me.Label4)
        Me.AutoUseACGroupBox.Controls.Add(Me.NumericUpDownNoUseDelay)
        Me.AutoUseACGroupBox.Controls.Add(Me.Label3)
        Me.AutoUseACGroupBox.Controls.Add(Me.Label2)
        Me.AutoUseACGroupBox.Controls.Add(Me.Label1)
        Me.AutoUseACGroupBox.Controls.Add(Me.NumericUpDownOffVoltBat)
        Me.AutoUseACGroupBox.Controls.Add(Me.NumericUpDownOnVoltBat)
        Me.AutoUseACGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.AutoUseACGroupBox.Location = New System.Drawing.Point(6, 18)
        Me.AutoUseACGroupBox.Name = "AutoUseACGroupBox"
        Me.AutoUseACGroupBox.Size = New System.Drawing.Size(510, 82)
        Me.AutoUseACGroupBox.TabIndex = 3
        Me.AutoUseACGroupBox.TabStop = False
        Me.AutoUseACGroupBox.Text = "FX Auto Use AC Control"
        '
        'ObBatVLabel
        '
        Me.ObBatVLabel.AutoSize = True
        Me.ObBatVLabel.Location = New System.Drawing.Point(183, 13)
        Me.ObBatVLabel.Name = "ObBatVLabel"
        Me.ObBatVLabel.Size = New System.Drawing.Size(0, 13)
        Me.ObBatVLabel.TabIndex = 110
        '
        'NotInFloatLabel
        '
        Me.NotInFloatLabel.AutoSize = True
        Me.NotInFloatLabel.BackColor = System.Drawing.Color.LightGray
        Me.NotInFloatLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotInFloatLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.NotInFloatLabel.Location = New System.Drawing.Point(160, 58)
        Me.NotInFloatLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.NotInFloatLabel.MinimumSize = New System.Drawing.Size(56, 0)
        Me.NotInFloatLabel.Name = "NotInFloatLabel"
        Me.NotInFloatLabel.Size = New System.Drawing.Size(57, 13)
        Me.NotInFloatLabel.TabIndex = 109
        Me.NotInFloatLabel.Text = "Or Resting"
        Me.NotInFloatLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NotInFloatLabel.Visible = False
        '
        'ObUseAC_ACPresentCheck
        '
        Me.ObUseAC_ACPresentCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ObUseAC_ACPresentCheck.AutoSize = True
        Me.ObUseAC_ACPresentCheck.BackColor = System.Drawing.Color.LightGray
        Me.ObUseAC_ACPresentCheck.Checked = My.MySettings.Default.AutoUseAC_ACPresentCheck
        Me.ObUseAC_ACPresentCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ObUseAC_ACPresentCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoUseAC_ACPresentCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObUseAC_ACPresentCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObUseAC_ACPresentCheck.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObUseAC_ACPresentCheck.Location = New System.Drawing.Point(233, 56)
        Me.ObUseAC_ACPresentCheck.Name = "ObUseAC_ACPresentCheck"
        Me.ObUseAC_ACPresentCheck.Size = New System.Drawing.Size(109, 17)
        Me.ObUseAC_ACPresentCheck.TabIndex = 108
        Me.ObUseAC_ACPresentCheck.Text = "And AC IsPresent"
        Me.ObUseAC_ACPresentCheck.UseVisualStyleBackColor = False
        '
        'ObAcUseAutoCheckBox
        '
        Me.ObAcUseAutoCheckBox.AutoSize = True
        Me.ObAcUseAutoCheckBox.Checked = My.MySettings.Default.AutoAcUseAutoOnOffCheck
        Me.ObAcUseAutoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoAcUseAutoOnOffCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObAcUseAutoCheckBox.Location = New System.Drawing.Point(14, 15)
        Me.ObAcUseAutoCheckBox.Name = "ObAcUseAutoCheckBox"
        Me.ObAcUseAutoCheckBox.Size = New System.Drawing.Size(115, 17)
        Me.ObAcUseAutoCheckBox.TabIndex = 107
        Me.ObAcUseAutoCheckBox.Text = "UseAc Auto ON"
        Me.ObAcUseAutoCheckBox.UseVisualStyleBackColor = True
        '
        'ObUseACInFloatCheck
        '
        Me.ObUseACInFloatCheck.AutoSize = True
        Me.ObUseACInFloatCheck.BackColor = System.Drawing.Color.LightGray
        Me.ObUseACInFloatCheck.Checked = My.MySettings.Default.AutoAcUseIsInFloatCheck
        Me.ObUseACInFloatCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoAcUseIsInFloatCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObUseACInFloatCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObUseACInFloatCheck.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObUseACInFloatCheck.Location = New System.Drawing.Point(212, 33)
        Me.ObUseACInFloatCheck.Name = "ObUseACInFloatCheck"
        Me.ObUseACInFloatCheck.Size = New System.Drawing.Size(82, 17)
        Me.ObUseACInFloatCheck.TabIndex = 106
        Me.ObUseACInFloatCheck.Text = "And in Float"
        Me.ObUseACInFloatCheck.UseVisualStyleBackColor = False
        '
        'NumericUpDownUseDelay
        '
        Me.NumericUpDownUseDelay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownUseDelay.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoAcUseYesDelay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownUseDelay.DecimalPlaces = 1
        Me.NumericUpDownUseDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownUseDelay.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownUseDelay.Location = New System.Drawing.Point(443, 55)
        Me.NumericUpDownUseDelay.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDownUseDelay.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownUseDelay.Name = "NumericUpDownUseDelay"
        Me.NumericUpDownUseDelay.Size = New System.Drawing.Size(46, 16)
        Me.NumericUpDownUseDelay.TabIndex = 105
        Me.NumericUpDownUseDelay.TabStop = False
        Me.NumericUpDownUseDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownUseDelay.Value = My.MySettings.Default.AutoAcUseYesDelay
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.LightGray
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label4.Location = New System.Drawing.Point(348, 58)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.Label4.MinimumSize = New System.Drawing.Size(56, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 13)
        Me.Label4.TabIndex = 104
        Me.Label4.Text = "Yes if V < for Min"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownNoUseDelay
        '
        Me.NumericUpDownNoUseDelay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownNoUseDelay.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoAcUseNoDelay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownNoUseDelay.DecimalPlaces = 1
        Me.NumericUpDownNoUseDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownNoUseDelay.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownNoUseDelay.Location = New System.Drawing.Point(443, 33)
        Me.NumericUpDownNoUseDelay.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDownNoUseDelay.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownNoUseDelay.Name = "NumericUpDownNoUseDelay"
        Me.NumericUpDownNoUseDelay.Size = New System.Drawing.Size(46, 16)
        Me.NumericUpDownNoUseDelay.TabIndex = 103
        Me.NumericUpDownNoUseDelay.TabStop = False
        Me.NumericUpDownNoUseDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownNoUseDelay.Value = My.MySettings.Default.AutoAcUseNoDelay
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.LightGray
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label3.Location = New System.Drawing.Point(297, 35)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.Label3.MinimumSize = New System.Drawing.Size(56, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 13)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "And At  Volts For,  Delay Min"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(6, 58)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.Label2.MinimumSize = New System.Drawing.Size(56, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = " Use AC if BatV <"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(6, 36)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.Label1.MinimumSize = New System.Drawing.Size(56, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 13)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "Drop AC Use if FX  BatV is  >"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownOffVoltBat
        '
        Me.NumericUpDownOffVoltBat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownOffVoltBat.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoAcBatVLess", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownOffVoltBat.DecimalPlaces = 1
        Me.NumericUpDownOffVoltBat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownOffVoltBat.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownOffVoltBat.Location = New System.Drawing.Point(102, 56)
        Me.NumericUpDownOffVoltBat.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDownOffVoltBat.Name = "NumericUpDownOffVoltBat"
        Me.NumericUpDownOffVoltBat.Size = New System.Drawing.Size(46, 16)
        Me.NumericUpDownOffVoltBat.TabIndex = 6
        Me.NumericUpDownOffVoltBat.TabStop = False
        Me.NumericUpDownOffVoltBat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownOffVoltBat.Value = My.MySettings.Default.AutoAcBatVLess
        '
        'NumericUpDownOnVoltBat
        '
        Me.NumericUpDownOnVoltBat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownOnVoltBat.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoAcBatVMore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownOnVoltBat.DecimalPlaces = 1
        Me.NumericUpDownOnVoltBat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownOnVoltBat.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownOnVoltBat.Location = New System.Drawing.Point(158, 35)
        Me.NumericUpDownOnVoltBat.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDownOnVoltBat.Name = "NumericUpDownOnVoltBat"
        Me.NumericUpDownOnVoltBat.Size = New System.Drawing.Size(46, 16)
        Me.NumericUpDownOnVoltBat.TabIndex = 5
        Me.NumericUpDownOnVoltBat.TabStop = False
        Me.NumericUpDownOnVoltBat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownOnVoltBat.Value = My.MySettings.Default.AutoAcBatVMore
        '
        'TopOKTableLayoutPanel
        '
        Me.TopOKTableLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TopOKTableLayoutPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TopOKTableLayoutPanel.BackColor = System.Drawing.Color.DarkGray
        Me.TopOKTableLayoutPanel.ColumnCount = 1
        Me.TopOKTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 270.0!))
        Me.TopOKTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TopOKTableLayoutPanel.Controls.Add(Me.OKButtonTop, 0, 1)
        Me.TopOKTableLayoutPanel.Controls.Add(Me.Label33, 0, 0)
        Me.TopOKTableLayoutPanel.Location = New System.Drawing.Point(728, 3)
        Me.TopOKTableLayoutPanel.Name = "TopOKTableLayoutPanel"
        Me.TopOKTableLayoutPanel.RowCount = 2
        Me.TopOKTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TopOKTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TopOKTableLayoutPanel.Size = New System.Drawing.Size(270, 74)
        Me.TopOKTableLayoutPanel.TabIndex = 15
        '
        'OKButtonTop
        '
        Me.OKButtonTop.BackColor = System.Drawing.Color.AliceBlue
        Me.OKButtonTop.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OKButtonTop.FlatAppearance.BorderSize = 2
        Me.OKButtonTop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKButtonTop.ForeColor = System.Drawing.Color.Black
        Me.OKButtonTop.Location = New System.Drawing.Point(25, 47)
        Me.OKButtonTop.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.OKButtonTop.Name = "OKButtonTop"
        Me.OKButtonTop.Size = New System.Drawing.Size(102, 23)
        Me.OKButtonTop.TabIndex = 0
        Me.OKButtonTop.Text = "OK / Close"
        Me.OKButtonTop.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(15, 5)
        Me.Label33.Margin = New System.Windows.Forms.Padding(15, 5, 3, 5)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(183, 16)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Use Controls At Own Risk"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(192, 53)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(52, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Label27"
        '
        'DeviceControlDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(20, 20)
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BackgroundImage = My.Resources.Resources.Bluetool2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(1018, 582)
        Me.Controls.Add(Me.DeviceControlLayoutPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1024, 900)
        Me.MinimumSize = New System.Drawing.Size(1024, 600)
        Me.Name = "DeviceControlDialog"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Device Control"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.DeviceControlLayoutPanel.ResumeLayout(False)
        Me.DeviceControlLayoutPanel.PerformLayout()
        Me.C3ControlGroupBox.ResumeLayout(False)
        Me.C3ControlGroupBox.PerformLayout()
        Me.C3Aux1ContGroupBox.ResumeLayout(False)
        Me.C3Aux2ContGroupBox.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.C2ControlGroupBox.ResumeLayout(False)
        Me.C2ControlGroupBox.PerformLayout()
        Me.C2Aux1ContGroupBox.ResumeLayout(False)
        Me.C2Aux2ContGroupBox.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.C4ControlGroupBox.ResumeLayout(False)
        Me.C4ControlGroupBox.PerformLayout()
        Me.C4Aux1ContGroupBox.ResumeLayout(False)
        Me.C4Aux2ContGroupBox.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.C5ControlGroupBox.ResumeLayout(False)
        Me.C5ControlGroupBox.PerformLayout()
        Me.C5Aux1ContGroupBox.ResumeLayout(False)
        Me.C5Aux2ContGroupBox.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.C6ControlGroupBox.ResumeLayout(False)
        Me.C6ControlGroupBox.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.C6Auto1HiTempHiNumUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C6Auto1HiTempLowNumUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.C6Auto1LowTempHiNumUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C6Auto1LowTempLowNumUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.C6WavFetTemUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C6WavPcbTemUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C6RepetTimeNumUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C6WavBatTemUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.C6Aux2AutoTempNumUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C6Aux1ContGroupBox.ResumeLayout(False)
        Me.C6Aux2ContGroupBox.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.C7ControlGroupBox.ResumeLayout(False)
        Me.C7ControlGroupBox.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.C7Aux2AutoTempNumUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.C7WavFetTemUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C7WavPcbTemUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C7RepetTimeNumUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C7WavBatTemUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.C7Auto1HiTempHiNumUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C7Auto1HiTempLowNumUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.C7Auto1LowTempHiNumUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C7Auto1LowTempLowNumUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C7Aux1ContGroupBox.ResumeLayout(False)
        Me.C7Aux2ContGroupBox.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.XwControlGroupBox.ResumeLayout(False)
        Me.XwControlGroupBox.PerformLayout()
        Me.XWAutoSupControlGroupBox.ResumeLayout(False)
        Me.XWAutoSupControlGroupBox.PerformLayout()
        Me.XWAutoControlGroupBox.ResumeLayout(False)
        Me.XWAutoControlGroupBox.PerformLayout()
        CType(Me.XwAutoOffGridPVWattsUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XwAutoOnGridWattsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XwAutoOnTimerLowNBatUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XwAutoOnLowBatVNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XwAutoOffTimerNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XwAutoOffHighBatVNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XwAutoOnHighBatVNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XwAutoOnTimerNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XWUseAutoOffGridWattsUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XWManualGroupBox.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.C1ControlGroupBox.ResumeLayout(False)
        Me.C1ControlGroupBox.PerformLayout()
        Me.Aux1AutoControllGroupBox.ResumeLayout(False)
        Me.Aux1AutoControllGroupBox.PerformLayout()
        CType(Me.AutoAux1MinuOFFNumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoAux1AmpsOFFNumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoAux1AmpsONNumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Aux1ContGroupBox.ResumeLayout(False)
        Me.C1Aux2ContGroupBox.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ObControlGroupBox.ResumeLayout(False)
        Me.AutoChargeGroupBox.ResumeLayout(False)
        Me.AutoChargeGroupBox.PerformLayout()
        CType(Me.AutoChargeTimeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoChrStopVoltNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoChrStartVoltNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ObManualControlsGroupBox.ResumeLayout(False)
        Me.ObManualControlsGroupBox.PerformLayout()
        Me.ObGroupBoxUseAc.ResumeLayout(False)
        Me.ObGroupBoxUseAc.PerformLayout()
        Me.ObGroupBoxCharge.ResumeLayout(False)
        Me.ObGroupBoxInverter.ResumeLayout(False)
        Me.ObAutoControlsGroupBox.ResumeLayout(False)
        Me.AutoUseACGroupBox.ResumeLayout(False)
        Me.AutoUseACGroupBox.PerformLayout()
        CType(Me.NumericUpDownUseDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNoUseDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownOffVoltBat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownOnVoltBat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopOKTableLayoutPanel.ResumeLayout(False)
        Me.TopOKTableLayoutPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
