Partial Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'C4Aux2ContGroupBox
        '
        Me.C4Aux2ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C4Aux2ContGroupBox.Location = New System.Drawing.Point(192, 19)
        Me.C4Aux2ContGroupBox.Name = "C4Aux2ContGroupBox"
        Me.C4Aux2ContGroupBox.Size = New System.Drawing.Size(153, 54)
        Me.C4Aux2ContGroupBox.TabIndex = 13
        Me.C4Aux2ContGroupBox.TabStop = False
        Me.C4Aux2ContGroupBox.Text = " Aux  2 Manual On Off"
        '
        'C4ControlAux2AutoRadio
        '
        Me.C4ControlAux2AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C4ControlAux2AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C4ControlAux2AutoRadio.Location = New System.Drawing.Point(56, 20)
        Me.C4ControlAux2AutoRadio.Name = "C4ControlAux2AutoRadio"
        Me.C4ControlAux2AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C4ControlAux2AutoRadio.TabIndex = 6
        Me.C4ControlAux2AutoRadio.TabStop = True
        Me.C4ControlAux2AutoRadio.Text = "Auto"
        Me.C4ControlAux2AutoRadio.UseVisualStyleBackColor = True
        '
        'C4ControlAux2OnRadio
        '
        Me.C4ControlAux2OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C4ControlAux2OnRadio.Location = New System.Drawing.Point(107, 20)
        Me.C4ControlAux2OnRadio.Name = "C4ControlAux2OnRadio"
        Me.C4ControlAux2OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C4ControlAux2OnRadio.TabIndex = 5
        Me.C4ControlAux2OnRadio.TabStop = True
        Me.C4ControlAux2OnRadio.Text = "On"
        Me.C4ControlAux2OnRadio.UseVisualStyleBackColor = True
        '
        'C4ControlAux2OffRadio
        '
        Me.C4ControlAux2OffRadio.AllowDrop = True
        Me.C4ControlAux2OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C4ControlAux2OffRadio.Location = New System.Drawing.Point(5, 20)
        Me.C4ControlAux2OffRadio.Name = "C4ControlAux2OffRadio"
        Me.C4ControlAux2OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C4ControlAux2OffRadio.TabIndex = 4
        Me.C4ControlAux2OffRadio.TabStop = True
        Me.C4ControlAux2OffRadio.Text = "OFF"
        Me.C4ControlAux2OffRadio.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox6.Controls.Add(Me.C4ClearLog4354Button)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox6.Location = New System.Drawing.Point(379, 18)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(137, 54)
        Me.GroupBox6.TabIndex = 12
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Classic Reset Flags"
        '
        'C4ClearLog4354Button
        '
        Me.C4ClearLog4354Button.BackColor = System.Drawing.Color.AliceBlue
        Me.C4ClearLog4354Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C4ClearLog4354Button.Location = New System.Drawing.Point(22, 20)
        Me.C4ClearLog4354Button.Name = "C4ClearLog4354Button"
        Me.C4ClearLog4354Button.Size = New System.Drawing.Size(92, 23)
        Me.C4ClearLog4354Button.TabIndex = 0
        Me.C4ClearLog4354Button.Text = "Clear Logs 4354"
        Me.C4ClearLog4354Button.UseVisualStyleBackColor = False
        '
        'C5ControlGroupBox
        '
        Me.C5ControlGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.C5ControlGroupBox.Controls.Add(Me.C5ControlErrLabel)
        Me.C5ControlGroupBox.Controls.Add(Me.C5Aux1ContGroupBox)
        Me.C5ControlGroupBox.Controls.Add(Me.C5Aux2ContGroupBox)
        Me.C5ControlGroupBox.Controls.Add(Me.GroupBox8)
        Me.C5ControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C5ControlGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C5ControlGroupBox.Location = New System.Drawing.Point(3, 1021)
        Me.C5ControlGroupBox.Name = "C5ControlGroupBox"
        Me.C5ControlGroupBox.Size = New System.Drawing.Size(706, 105)
        Me.C5ControlGroupBox.TabIndex = 12
        Me.C5ControlGroupBox.TabStop = False
        Me.C5ControlGroupBox.Text = "Classic 5 Controls"
        Me.C5ControlGroupBox.Visible = False
        '
        'C5ControlErrLabel
        '
        Me.C5ControlErrLabel.AutoSize = True
        Me.C5ControlErrLabel.ForeColor = System.Drawing.Color.Yellow
        Me.C5ControlErrLabel.Location = New System.Drawing.Point(19, 77)
        Me.C5ControlErrLabel.MinimumSize = New System.Drawing.Size(50, 14)
        Me.C5ControlErrLabel.Name = "C5ControlErrLabel"
        Me.C5ControlErrLabel.Size = New System.Drawing.Size(50, 14)
        Me.C5ControlErrLabel.TabIndex = 19
        '
        'C5Aux1ContGroupBox
        '
        Me.C5Aux1ContGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.C5Aux1ContGroupBox.Controls.Add(Me.C5ControlAux1AutoRadio)
        Me.C5Aux1ContGroupBox.Controls.Add(Me.C5ControlAux1OnRadio)
        Me.C5Aux1ContGroupBox.Controls.Add(Me.C5ControlAux1OffRadio)
        Me.C5Aux1ContGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C5Aux1ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C5Aux1ContGroupBox.Location = New System.Drawing.Point(20, 19)
        Me.C5Aux1ContGroupBox.Name = "C5Aux1ContGroupBox"
        Me.C5Aux1ContGroupBox.Size = New System.Drawing.Size(153, 54)
        Me.C5Aux1ContGroupBox.TabIndex = 18
        Me.C5Aux1ContGroupBox.TabStop = False
        Me.C5Aux1ContGroupBox.Text = " Aux 1 Manual On Off"
        '
        'C5ControlAux1AutoRadio
        '
        Me.C5ControlAux1AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C5ControlAux1AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C5ControlAux1AutoRadio.Location = New System.Drawing.Point(57, 19)
        Me.C5ControlAux1AutoRadio.Name = "C5ControlAux1AutoRadio"
        Me.C5ControlAux1AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C5ControlAux1AutoRadio.TabIndex = 6
        Me.C5ControlAux1AutoRadio.TabStop = True
        Me.C5ControlAux1AutoRadio.Text = "Auto"
        Me.C5ControlAux1AutoRadio.UseVisualStyleBackColor = True
        '
        'C5ControlAux1OnRadio
        '
        Me.C5ControlAux1OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C5ControlAux1OnRadio.Location = New System.Drawing.Point(108, 19)
        Me.C5ControlAux1OnRadio.Name = "C5ControlAux1OnRadio"
        Me.C5ControlAux1OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C5ControlAux1OnRadio.TabIndex = 5
        Me.C5ControlAux1OnRadio.TabStop = True
        Me.C5ControlAux1OnRadio.Text = "On"
        Me.C5ControlAux1OnRadio.UseVisualStyleBackColor = True
        '
        'C5ControlAux1OffRadio
        '
        Me.C5ControlAux1OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C5ControlAux1OffRadio.Location = New System.Drawing.Point(6, 19)
        Me.C5ControlAux1OffRadio.Name = "C5ControlAux1OffRadio"
        Me.C5ControlAux1OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C5ControlAux1OffRadio.TabIndex = 4
        Me.C5ControlAux1OffRadio.TabStop = True
        Me.C5ControlAux1OffRadio.Text = "OFF"
        Me.C5ControlAux1OffRadio.UseVisualStyleBackColor = True
        '
        'C5Aux2ContGroupBox
        '
        Me.C5Aux2ContGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.C5Aux2ContGroupBox.Controls.Add(Me.C5ControlAux2AutoRadio)
        Me.C5Aux2ContGroupBox.Controls.Add(Me.C5ControlAux2OnRadio)
        Me.C5Aux2ContGroupBox.Controls.Add(Me.C5ControlAux2OffRadio)
        Me.C5Aux2ContGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C5Aux2ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C5Aux2ContGroupBox.Location = New System.Drawing.Point(193, 19)
        Me.C5Aux2ContGroupBox.Name = "C5Aux2ContGroupBox"
        Me.C5Aux2ContGroupBox.Size = New System.Drawing.Size(153, 54)
        Me.C5Aux2ContGroupBox.TabIndex = 17
        Me.C5Aux2ContGroupBox.TabStop = False
        Me.C5Aux2ContGroupBox.Text = " Aux  2 Manual On Off"
        '
        'C5ControlAux2AutoRadio
        '
        Me.C5ControlAux2AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C5ControlAux2AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C5ControlAux2AutoRadio.Location = New System.Drawing.Point(56, 20)
        Me.C5ControlAux2AutoRadio.Name = "C5ControlAux2AutoRadio"
        Me.C5ControlAux2AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C5ControlAux2AutoRadio.TabIndex = 6
        Me.C5ControlAux2AutoRadio.TabStop = True
        Me.C5ControlAux2AutoRadio.Text = "Auto"
        Me.C5ControlAux2AutoRadio.UseVisualStyleBackColor = True
        '
        'C5ControlAux2OnRadio
        '
        Me.C5ControlAux2OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C5ControlAux2OnRadio.Location = New System.Drawing.Point(107, 20)
        Me.C5ControlAux2OnRadio.Name = "C5ControlAux2OnRadio"
        Me.C5ControlAux2OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C5ControlAux2OnRadio.TabIndex = 5
        Me.C5ControlAux2OnRadio.TabStop = True
        Me.C5ControlAux2OnRadio.Text = "On"
        Me.C5ControlAux2OnRadio.UseVisualStyleBackColor = True
        '
        'C5ControlAux2OffRadio
        '
        Me.C5ControlAux2OffRadio.AllowDrop = True
        Me.C5ControlAux2OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C5ControlAux2OffRadio.Location = New System.Drawing.Point(5, 20)
        Me.C5ControlAux2OffRadio.Name = "C5ControlAux2OffRadio"
        Me.C5ControlAux2OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C5ControlAux2OffRadio.TabIndex = 4
        Me.C5ControlAux2OffRadio.TabStop = True
        Me.C5ControlAux2OffRadio.Text = "OFF"
        Me.C5ControlAux2OffRadio.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox8.Controls.Add(Me.C5ClearLog4354Button)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox8.Location = New System.Drawing.Point(380, 18)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(137, 54)
        Me.GroupBox8.TabIndex = 16
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Classic Reset Flags"
        '
        'C5ClearLog4354Button
        '
        Me.C5ClearLog4354Button.BackColor = System.Drawing.Color.AliceBlue
        Me.C5ClearLog4354Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C5ClearLog4354Button.Location = New System.Drawing.Point(22, 20)
        Me.C5ClearLog4354Button.Name = "C5ClearLog4354Button"
        Me.C5ClearLog4354Button.Size = New System.Drawing.Size(92, 23)
        Me.C5ClearLog4354Button.TabIndex = 0
        Me.C5ClearLog4354Button.Text = "Clear Logs 4354"
        Me.C5ClearLog4354Button.UseVisualStyleBackColor = False
        '
        'C6ControlGroupBox
        '
        Me.C6ControlGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.DeviceControlLayoutPanel.SetColumnSpan(Me.C6ControlGroupBox, 2)
        Me.C6ControlGroupBox.Controls.Add(Me.GroupBox15)
        Me.C6ControlGroupBox.Controls.Add(Me.GroupBox16)
        Me.C6ControlGroupBox.Controls.Add(Me.GroupBox13)
        Me.C6ControlGroupBox.Controls.Add(Me.GroupBox12)
        Me.C6ControlGroupBox.Controls.Add(Me.C6ControlErrLabel)
        Me.C6ControlGroupBox.Controls.Add(Me.C6Aux1ContGroupBox)
        Me.C6ControlGroupBox.Controls.Add(Me.C6Aux2ContGroupBox)
        Me.C6ControlGroupBox.Controls.Add(Me.GroupBox11)
        Me.C6ControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C6ControlGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C6ControlGroupBox.Location = New System.Drawing.Point(3, 1132)
        Me.C6ControlGroupBox.Name = "C6ControlGroupBox"
        Me.C6ControlGroupBox.Size = New System.Drawing.Size(995, 140)
        Me.C6ControlGroupBox.TabIndex = 13
        Me.C6ControlGroupBox.TabStop = False
        Me.C6ControlGroupBox.Text = "Classic 6 Controls"
        Me.C6ControlGroupBox.Visible = False
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox15.Controls.Add(Me.AutoUseC6Aux1HiTempCheck)
        Me.GroupBox15.Controls.Add(Me.C6Auto1HiTempHiNumUpDn)
        Me.GroupBox15.Controls.Add(Me.Label15)
        Me.GroupBox15.Controls.Add(Me.C6Auto1HiTempLowNumUpDn)
        Me.GroupBox15.Controls.Add(Me.Label16)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox15.Location = New System.Drawing.Point(350, 68)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.GroupBox15.Size = New System.Drawing.Size(335, 37)
        Me.GroupBox15.TabIndex = 27
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Aux1 High Temperature  Auto Control"
        '
        'AutoUseC6Aux1HiTempCheck
        '
        Me.AutoUseC6Aux1HiTempCheck.AutoSize = True
        Me.AutoUseC6Aux1HiTempCheck.Checked = My.MySettings.Default.AutoUseC6Aux1HiTempCheck
        Me.AutoUseC6Aux1HiTempCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoUseC6Aux1HiTempCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoUseC6Aux1HiTempCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoUseC6Aux1HiTempCheck.ForeColor = System.Drawing.Color.Navy
        Me.AutoUseC6Aux1HiTempCheck.Location = New System.Drawing.Point(7, 16)
        Me.AutoUseC6Aux1HiTempCheck.Name = "AutoUseC6Aux1HiTempCheck"
        Me.AutoUseC6Aux1HiTempCheck.Size = New System.Drawing.Size(48, 17)
        Me.AutoUseC6Aux1HiTempCheck.TabIndex = 107
        Me.AutoUseC6Aux1HiTempCheck.Text = "Use"
        Me.AutoUseC6Aux1HiTempCheck.UseVisualStyleBackColor = True
        '
        'C6Auto1HiTempHiNumUpDn
        '
        Me.C6Auto1HiTempHiNumUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C6Auto1HiTempHiNumUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C6Auto1HiTempHiNumUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6Auto1HiTempHiNumUpDn.DecimalPlaces = 1
        Me.C6Auto1HiTempHiNumUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6Auto1HiTempHiNumUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C6Auto1HiTempHiNumUpDn.Location = New System.Drawing.Point(156, 16)
        Me.C6Auto1HiTempHiNumUpDn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.C6Auto1HiTempHiNumUpDn.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.C6Auto1HiTempHiNumUpDn.Name = "C6Auto1HiTempHiNumUpDn"
        Me.C6Auto1HiTempHiNumUpDn.Size = New System.Drawing.Size(46, 16)
        Me.C6Auto1HiTempHiNumUpDn.TabIndex = 8
        Me.C6Auto1HiTempHiNumUpDn.TabStop = False
        Me.C6Auto1HiTempHiNumUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C6Auto1HiTempHiNumUpDn.Value = My.MySettings.Default.C6Auto1HiTempHiNumUpDn
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(206, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(74, 13)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Off if temp < C"
        '
        'C6Auto1HiTempLowNumUpDn
        '
        Me.C6Auto1HiTempLowNumUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C6Auto1HiTempLowNumUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C6Auto1HiTempLowNumUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6Auto1HiTempLowNumUpDn.DecimalPlaces = 1
        Me.C6Auto1HiTempLowNumUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6Auto1HiTempLowNumUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C6Auto1HiTempLowNumUpDn.Location = New System.Drawing.Point(281, 16)
        Me.C6Auto1HiTempLowNumUpDn.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.C6Auto1HiTempLowNumUpDn.Name = "C6Auto1HiTempLowNumUpDn"
        Me.C6Auto1HiTempLowNumUpDn.Size = New System.Drawing.Size(46, 16)
        Me.C6Auto1HiTempLowNumUpDn.TabIndex = 6
        Me.C6Auto1HiTempLowNumUpDn.TabStop = False
        Me.C6Auto1HiTempLowNumUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C6Auto1HiTempLowNumUpDn.Value = My.MySettings.Default.C6Auto1HiTempLowNumUpDn
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Navy
        Me.Label16.Location = New System.Drawing.Point(61, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(94, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "On If Bat temp > C"
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox16.Controls.Add(Me.AutoUseC6Aux1LoTempCheck)
        Me.GroupBox16.Controls.Add(Me.C6Auto1LowTempHiNumUpDn)
        Me.GroupBox16.Controls.Add(Me.Label17)
        Me.GroupBox16.Controls.Add(Me.C6Auto1LowTempLowNumUpDn)
        Me.GroupBox16.Controls.Add(Me.Label18)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox16.Location = New System.Drawing.Point(5, 69)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.GroupBox16.Size = New System.Drawing.Size(335, 37)
        Me.GroupBox16.TabIndex = 26
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Auto Aux1 Low Temperature  Auto Control"
        '
        'AutoUseC6Aux1LoTempCheck
        '
        Me.AutoUseC6Aux1LoTempCheck.AutoSize = True
        Me.AutoUseC6Aux1LoTempCheck.Checked = My.MySettings.Default.AutoUseC6Aux1LoTempCheck
        Me.AutoUseC6Aux1LoTempCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoUseC6Aux1LoTempCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoUseC6Aux1LoTempCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoUseC6Aux1LoTempCheck.ForeColor = System.Drawing.Color.Navy
        Me.AutoUseC6Aux1LoTempCheck.Location = New System.Drawing.Point(7, 16)
        Me.AutoUseC6Aux1LoTempCheck.Name = "AutoUseC6Aux1LoTempCheck"
        Me.AutoUseC6Aux1LoTempCheck.Size = New System.Drawing.Size(48, 17)
        Me.AutoUseC6Aux1LoTempCheck.TabIndex = 107
        Me.AutoUseC6Aux1LoTempCheck.Text = "Use"
        Me.AutoUseC6Aux1LoTempCheck.UseVisualStyleBackColor = True
        '
        'C6Auto1LowTempHiNumUpDn
        '
        Me.C6Auto1LowTempHiNumUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C6Auto1LowTempHiNumUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C6Auto1LowTempHiNumUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6Auto1LowTempHiNumUpDn.DecimalPlaces = 1
        Me.C6Auto1LowTempHiNumUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6Auto1LowTempHiNumUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C6Auto1LowTempHiNumUpDn.Location = New System.Drawing.Point(281, 16)
        Me.C6Auto1LowTempHiNumUpDn.Minimum = New Decimal(New Integer() {25, 0, 0, -2147483648})
        Me.C6Auto1LowTempHiNumUpDn.Name = "C6Auto1LowTempHiNumUpDn"
        Me.C6Auto1LowTempHiNumUpDn.Size = New System.Drawing.Size(46, 16)
        Me.C6Auto1LowTempHiNumUpDn.TabIndex = 8
        Me.C6Auto1LowTempHiNumUpDn.TabStop = False
        Me.C6Auto1LowTempHiNumUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C6Auto1LowTempHiNumUpDn.Value = My.MySettings.Default.C6Auto1LowTempHiNumUpDn
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(206, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(74, 13)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Off if temp > C"
        '
        'C6Auto1LowTempLowNumUpDn
        '
        Me.C6Auto1LowTempLowNumUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C6Auto1LowTempLowNumUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C6Auto1LowTempLowNumUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6Auto1LowTempLowNumUpDn.DecimalPlaces = 1
        Me.C6Auto1LowTempLowNumUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6Auto1LowTempLowNumUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C6Auto1LowTempLowNumUpDn.Location = New System.Drawing.Point(155, 16)
        Me.C6Auto1LowTempLowNumUpDn.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.C6Auto1LowTempLowNumUpDn.Name = "C6Auto1LowTempLowNumUpDn"
        Me.C6Auto1LowTempLowNumUpDn.Size = New System.Drawing.Size(46, 16)
        Me.C6Auto1LowTempLowNumUpDn.TabIndex = 6
        Me.C6Auto1LowTempLowNumUpDn.TabStop = False
        Me.C6Auto1LowTempLowNumUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C6Auto1LowTempLowNumUpDn.Value = My.MySettings.Default.C6Auto1LowTempLowNumUpDn
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Navy
        Me.Label18.Location = New System.Drawing.Point(61, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(94, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "On If Bat temp < C"
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox13.Controls.Add(Me.C6WavFetTemUpDn)
        Me.GroupBox13.Controls.Add(Me.C6UseFetWavCheck)
        Me.GroupBox13.Controls.Add(Me.C6FetWavFileTex)
        Me.GroupBox13.Controls.Add(Me.C6WavPcbTemUpDn)
        Me.GroupBox13.Controls.Add(Me.C6UsePcbWavCheck)
        Me.GroupBox13.Controls.Add(Me.C6PcbWavFileTex)
        Me.GroupBox13.Controls.Add(Me.C6RepetTimeNumUpDn)
        Me.GroupBox13.Controls.Add(Me.C6WavBatTemUpDn)
        Me.GroupBox13.Controls.Add(Me.C6UseBatWavCheck)
        Me.GroupBox13.Controls.Add(Me.C6BatWavFileTex)
        Me.GroupBox13.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox13.Location = New System.Drawing.Point(690, 9)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(300, 81)
        Me.GroupBox13.TabIndex = 25
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Play Wave if temp >< C"
        '
        'C6WavFetTemUpDn
        '
        Me.C6WavFetTemUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C6WavFetTemUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C6WavFetTemUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6WavFetTemUpDn.DecimalPlaces = 1
        Me.C6WavFetTemUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6WavFetTemUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C6WavFetTemUpDn.Location = New System.Drawing.Point(95, 56)
        Me.C6WavFetTemUpDn.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.C6WavFetTemUpDn.Name = "C6WavFetTemUpDn"
        Me.C6WavFetTemUpDn.Size = New System.Drawing.Size(40, 16)
        Me.C6WavFetTemUpDn.TabIndex = 117
        Me.C6WavFetTemUpDn.TabStop = False
        Me.C6WavFetTemUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C6WavFetTemUpDn.Value = My.MySettings.Default.C6WavFetTemUpDn
        '
        'C6UseFetWavCheck
        '
        Me.C6UseFetWavCheck.AutoSize = True
        Me.C6UseFetWavCheck.Checked = My.MySettings.Default.C6UseFetWavCheck
        Me.C6UseFetWavCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C6UseFetWavCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6UseFetWavCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6UseFetWavCheck.ForeColor = System.Drawing.Color.Navy
        Me.C6UseFetWavCheck.Location = New System.Drawing.Point(6, 56)
        Me.C6UseFetWavCheck.Name = "C6UseFetWavCheck"
        Me.C6UseFetWavCheck.Size = New System.Drawing.Size(89, 17)
        Me.C6UseFetWavCheck.TabIndex = 116
        Me.C6UseFetWavCheck.Text = "Use Fet >C"
        Me.C6UseFetWavCheck.UseVisualStyleBackColor = True
        '
        'C6FetWavFileTex
        '
        Me.C6FetWavFileTex.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "C6FetWavFileTex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6FetWavFileTex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6FetWavFileTex.ForeColor = System.Drawing.Color.OrangeRed
        Me.C6FetWavFileTex.Location = New System.Drawing.Point(137, 54)
        Me.C6FetWavFileTex.Name = "C6FetWavFileTex"
        Me.C6FetWavFileTex.Size = New System.Drawing.Size(115, 20)
        Me.C6FetWavFileTex.TabIndex = 115
        Me.C6FetWavFileTex.Text = My.MySettings.Default.C6FetWavFileTex
        '
        'C6WavPcbTemUpDn
        '
        Me.C6WavPcbTemUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C6WavPcbTemUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C6WavPcbTemUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6WavPcbTemUpDn.DecimalPlaces = 1
        Me.C6WavPcbTemUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6WavPcbTemUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C6WavPcbTemUpDn.Location = New System.Drawing.Point(95, 36)
        Me.C6WavPcbTemUpDn.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.C6WavPcbTemUpDn.Name = "C6WavPcbTemUpDn"
        Me.C6WavPcbTemUpDn.Size = New System.Drawing.Size(40, 16)
        Me.C6WavPcbTemUpDn.TabIndex = 113
        Me.C6WavPcbTemUpDn.TabStop = False
        Me.C6WavPcbTemUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C6WavPcbTemUpDn.Value = My.MySettings.Default.C6WavPcbTemUpDn
        '
        'C6UsePcbWavCheck
        '
        Me.C6UsePcbWavCheck.AutoSize = True
        Me.C6UsePcbWavCheck.Checked = My.MySettings.Default.C6UsePcbWavCheck
        Me.C6UsePcbWavCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C6UsePcbWavCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6UsePcbWavCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6UsePcbWavCheck.ForeColor = System.Drawing.Color.Navy
        Me.C6UsePcbWavCheck.Location = New System.Drawing.Point(6, 36)
        Me.C6UsePcbWavCheck.Name = "C6UsePcbWavCheck"
        Me.C6UsePcbWavCheck.Size = New System.Drawing.Size(93, 17)
        Me.C6UsePcbWavCheck.TabIndex = 112
        Me.C6UsePcbWavCheck.Text = "Use Pcb <C"
        Me.C6UsePcbWavCheck.UseVisualStyleBackColor = True
        '
        'C6PcbWavFileTex
        '
        Me.C6PcbWavFileTex.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "C6PcbWavFileTex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6PcbWavFileTex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6PcbWavFileTex.ForeColor = System.Drawing.Color.OrangeRed
        Me.C6PcbWavFileTex.Location = New System.Drawing.Point(137, 34)
        Me.C6PcbWavFileTex.Name = "C6PcbWavFileTex"
        Me.C6PcbWavFileTex.Size = New System.Drawing.Size(115, 20)
        Me.C6PcbWavFileTex.TabIndex = 111
        Me.C6PcbWavFileTex.Text = My.MySettings.Default.C6PcbWavFileTex
        '
        'C6RepetTimeNumUpDn
        '
        Me.C6RepetTimeNumUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C6RepetTimeNumUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C6RepetTimeNumUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6RepetTimeNumUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6RepetTimeNumUpDn.Location = New System.Drawing.Point(255, 36)
        Me.C6RepetTimeNumUpDn.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.C6RepetTimeNumUpDn.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.C6RepetTimeNumUpDn.Name = "C6RepetTimeNumUpDn"
        Me.C6RepetTimeNumUpDn.Size = New System.Drawing.Size(40, 16)
        Me.C6RepetTimeNumUpDn.TabIndex = 110
        Me.C6RepetTimeNumUpDn.TabStop = False
        Me.C6RepetTimeNumUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C6RepetTimeNumUpDn.Value = My.MySettings.Default.C6RepetTimeNumUpDn
        '
        'C6WavBatTemUpDn
        '
        Me.C6WavBatTemUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C6WavBatTemUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C6WavBatTemUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6WavBatTemUpDn.DecimalPlaces = 1
        Me.C6WavBatTemUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6WavBatTemUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C6WavBatTemUpDn.Location = New System.Drawing.Point(95, 17)
        Me.C6WavBatTemUpDn.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.C6WavBatTemUpDn.Name = "C6WavBatTemUpDn"
        Me.C6WavBatTemUpDn.Size = New System.Drawing.Size(40, 16)
        Me.C6WavBatTemUpDn.TabIndex = 109
        Me.C6WavBatTemUpDn.TabStop = False
        Me.C6WavBatTemUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C6WavBatTemUpDn.Value = My.MySettings.Default.C6WavBatTemUpDn
        '
        'C6UseBatWavCheck
        '
        Me.C6UseBatWavCheck.AutoSize = True
        Me.C6UseBatWavCheck.Checked = My.MySettings.Default.C6UseBatWavCheck
        Me.C6UseBatWavCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C6UseBatWavCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6UseBatWavCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6UseBatWavCheck.ForeColor = System.Drawing.Color.Navy
        Me.C6UseBatWavCheck.Location = New System.Drawing.Point(6, 17)
        Me.C6UseBatWavCheck.Name = "C6UseBatWavCheck"
        Me.C6UseBatWavCheck.Size = New System.Drawing.Size(90, 17)
        Me.C6UseBatWavCheck.TabIndex = 108
        Me.C6UseBatWavCheck.Text = "Use Bat >C"
        Me.C6UseBatWavCheck.UseVisualStyleBackColor = True
        '
        'C6BatWavFileTex
        '
        Me.C6BatWavFileTex.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "C6BatWavFileTex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6BatWavFileTex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6BatWavFileTex.ForeColor = System.Drawing.Color.OrangeRed
        Me.C6BatWavFileTex.Location = New System.Drawing.Point(137, 15)
        Me.C6BatWavFileTex.Name = "C6BatWavFileTex"
        Me.C6BatWavFileTex.Size = New System.Drawing.Size(115, 20)
        Me.C6BatWavFileTex.TabIndex = 0
        Me.C6BatWavFileTex.Text = My.MySettings.Default.C6BatWavFileTex
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox12.Controls.Add(Me.C6Aux2AutoBeloTempCheck)
        Me.GroupBox12.Controls.Add(Me.C6Aux2AutoAbovTempCheck)
        Me.GroupBox12.Controls.Add(Me.C6Aux2AutoFetRadioCheck)
        Me.GroupBox12.Controls.Add(Me.C6Aux2AutoPcbRadioCheck)
        Me.GroupBox12.Controls.Add(Me.Label14)
        Me.GroupBox12.Controls.Add(Me.C6Aux2AutoBatRadioCheck)
        Me.GroupBox12.Controls.Add(Me.C6Aux2AutoTempNumUpDn)
        Me.GroupBox12.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox12.Location = New System.Drawing.Point(347, 19)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(217, 43)
        Me.GroupBox12.TabIndex = 24
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Auto Aux2  On < > C"
        '
        'C6Aux2AutoBeloTempCheck
        '
        Me.C6Aux2AutoBeloTempCheck.AutoSize = True
        Me.C6Aux2AutoBeloTempCheck.Checked = My.MySettings.Default.C6Aux2AutoBeloTempCheck
        Me.C6Aux2AutoBeloTempCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C6Aux2AutoBeloTempCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6Aux2AutoBeloTempCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6Aux2AutoBeloTempCheck.Location = New System.Drawing.Point(137, 25)
        Me.C6Aux2AutoBeloTempCheck.Margin = New System.Windows.Forms.Padding(0)
        Me.C6Aux2AutoBeloTempCheck.Name = "C6Aux2AutoBeloTempCheck"
        Me.C6Aux2AutoBeloTempCheck.Size = New System.Drawing.Size(68, 17)
        Me.C6Aux2AutoBeloTempCheck.TabIndex = 15
        Me.C6Aux2AutoBeloTempCheck.Text = "Below  C"
        Me.C6Aux2AutoBeloTempCheck.UseVisualStyleBackColor = True
        '
        'C6Aux2AutoAbovTempCheck
        '
        Me.C6Aux2AutoAbovTempCheck.Checked = My.MySettings.Default.C6Aux2AutoAbovTempCheck
        Me.C6Aux2AutoAbovTempCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C6Aux2AutoAbovTempCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6Aux2AutoAbovTempCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6Aux2AutoAbovTempCheck.Location = New System.Drawing.Point(137, 9)
        Me.C6Aux2AutoAbovTempCheck.Name = "C6Aux2AutoAbovTempCheck"
        Me.C6Aux2AutoAbovTempCheck.Size = New System.Drawing.Size(70, 17)
        Me.C6Aux2AutoAbovTempCheck.TabIndex = 14
        Me.C6Aux2AutoAbovTempCheck.Text = "Above  C"
        Me.C6Aux2AutoAbovTempCheck.UseVisualStyleBackColor = True
        '
        'C6Aux2AutoFetRadioCheck
        '
        Me.C6Aux2AutoFetRadioCheck.AutoSize = True
        Me.C6Aux2AutoFetRadioCheck.Checked = My.MySettings.Default.C6Aux2AutoFetRadioCheck
        Me.C6Aux2AutoFetRadioCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C6Aux2AutoFetRadioCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6Aux2AutoFetRadioCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6Aux2AutoFetRadioCheck.Location = New System.Drawing.Point(64, 24)
        Me.C6Aux2AutoFetRadioCheck.Name = "C6Aux2AutoFetRadioCheck"
        Me.C6Aux2AutoFetRadioCheck.Size = New System.Drawing.Size(14, 13)
        Me.C6Aux2AutoFetRadioCheck.TabIndex = 13
        Me.C6Aux2AutoFetRadioCheck.TabStop = True
        Me.C6Aux2AutoFetRadioCheck.UseVisualStyleBackColor = True
        '
        'C6Aux2AutoPcbRadioCheck
        '
        Me.C6Aux2AutoPcbRadioCheck.AutoSize = True
        Me.C6Aux2AutoPcbRadioCheck.Checked = My.MySettings.Default.C6Aux2AutoPcbRadioCheck
        Me.C6Aux2AutoPcbRadioCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C6Aux2AutoPcbRadioCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6Aux2AutoPcbRadioCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6Aux2AutoPcbRadioCheck.Location = New System.Drawing.Point(37, 24)
        Me.C6Aux2AutoPcbRadioCheck.Name = "C6Aux2AutoPcbRadioCheck"
        Me.C6Aux2AutoPcbRadioCheck.Size = New System.Drawing.Size(14, 13)
        Me.C6Aux2AutoPcbRadioCheck.TabIndex = 12
        Me.C6Aux2AutoPcbRadioCheck.TabStop = True
        Me.C6Aux2AutoPcbRadioCheck.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(7, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(75, 13)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Bat   Pcb   Fet"
        '
        'C6Aux2AutoBatRadioCheck
        '
        Me.C6Aux2AutoBatRadioCheck.AutoSize = True
        Me.C6Aux2AutoBatRadioCheck.Checked = My.MySettings.Default.C6Aux2AutoBatRadioCheck
        Me.C6Aux2AutoBatRadioCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C6Aux2AutoBatRadioCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6Aux2AutoBatRadioCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6Aux2AutoBatRadioCheck.Location = New System.Drawing.Point(11, 24)
        Me.C6Aux2AutoBatRadioCheck.Name = "C6Aux2AutoBatRadioCheck"
        Me.C6Aux2AutoBatRadioCheck.Size = New System.Drawing.Size(14, 13)
        Me.C6Aux2AutoBatRadioCheck.TabIndex = 10
        Me.C6Aux2AutoBatRadioCheck.TabStop = True
        Me.C6Aux2AutoBatRadioCheck.UseVisualStyleBackColor = True
        '
        'C6Aux2AutoTempNumUpDn
        '
        Me.C6Aux2AutoTempNumUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C6Aux2AutoTempNumUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C6Aux2AutoTempNumUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C6Aux2AutoTempNumUpDn.DecimalPlaces = 1
        Me.C6Aux2AutoTempNumUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6Aux2AutoTempNumUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C6Aux2AutoTempNumUpDn.Location = New System.Drawing.Point(85, 19)
        Me.C6Aux2AutoTempNumUpDn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.C6Aux2AutoTempNumUpDn.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.C6Aux2AutoTempNumUpDn.Name = "C6Aux2AutoTempNumUpDn"
        Me.C6Aux2AutoTempNumUpDn.Size = New System.Drawing.Size(46, 16)
        Me.C6Aux2AutoTempNumUpDn.TabIndex = 9
        Me.C6Aux2AutoTempNumUpDn.TabStop = False
        Me.C6Aux2AutoTempNumUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C6Aux2AutoTempNumUpDn.Value = My.MySettings.Default.C6Aux2AutoTempNumUpDn
        '
        'C6ControlErrLabel
        '
        Me.C6ControlErrLabel.AutoSize = True
        Me.C6ControlErrLabel.ForeColor = System.Drawing.Color.Yellow
        Me.C6ControlErrLabel.Location = New System.Drawing.Point(21, 114)
        Me.C6ControlErrLabel.MinimumSize = New System.Drawing.Size(50, 14)
        Me.C6ControlErrLabel.Name = "C6ControlErrLabel"
        Me.C6ControlErrLabel.Size = New System.Drawing.Size(50, 14)
        Me.C6ControlErrLabel.TabIndex = 19
        '
        'C6Aux1ContGroupBox
        '
        Me.C6Aux1ContGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.C6Aux1ContGroupBox.Controls.Add(Me.C6ControlAux1AutoRadio)
        Me.C6Aux1ContGroupBox.Controls.Add(Me.C6ControlAux1OnRadio)
        Me.C6Aux1ContGroupBox.Controls.Add(Me.C6ControlAux1OffRadio)
        Me.C6Aux1ContGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C6Aux1ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C6Aux1ContGroupBox.Location = New System.Drawing.Point(5, 19)
        Me.C6Aux1ContGroupBox.Name = "C6Aux1ContGroupBox"
        Me.C6Aux1ContGroupBox.Size = New System.Drawing.Size(153, 43)
        Me.C6Aux1ContGroupBox.TabIndex = 18
        Me.C6Aux1ContGroupBox.TabStop = False
        Me.C6Aux1ContGroupBox.Text = " Aux 1 Manual On Off"
        '
        'C6ControlAux1AutoRadio
        '
        Me.C6ControlAux1AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C6ControlAux1AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6ControlAux1AutoRadio.Location = New System.Drawing.Point(57, 19)
        Me.C6ControlAux1AutoRadio.Name = "C6ControlAux1AutoRadio"
        Me.C6ControlAux1AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C6ControlAux1AutoRadio.TabIndex = 6
        Me.C6ControlAux1AutoRadio.TabStop = True
        Me.C6ControlAux1AutoRadio.Text = "Auto"
        Me.C6ControlAux1AutoRadio.UseVisualStyleBackColor = True
        '
        'C6ControlAux1OnRadio
        '
        Me.C6ControlAux1OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6ControlAux1OnRadio.Location = New System.Drawing.Point(108, 19)
        Me.C6ControlAux1OnRadio.Name = "C6ControlAux1OnRadio"
        Me.C6ControlAux1OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C6ControlAux1OnRadio.TabIndex = 5
        Me.C6ControlAux1OnRadio.TabStop = True
        Me.C6ControlAux1OnRadio.Text = "On"
        Me.C6ControlAux1OnRadio.UseVisualStyleBackColor = True
        '
        'C6ControlAux1OffRadio
        '
        Me.C6ControlAux1OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6ControlAux1OffRadio.Location = New System.Drawing.Point(6, 19)
        Me.C6ControlAux1OffRadio.Name = "C6ControlAux1OffRadio"
    End Sub

End Class
