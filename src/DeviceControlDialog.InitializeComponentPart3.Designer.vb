Partial Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()


        '
        'C6ControlAux1OffRadio
        '
        Me.C6ControlAux1OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C6ControlAux1OffRadio.TabIndex = 4
        Me.C6ControlAux1OffRadio.TabStop = True
        Me.C6ControlAux1OffRadio.Text = "OFF"
        Me.C6ControlAux1OffRadio.UseVisualStyleBackColor = True
        '
        'C6Aux2ContGroupBox
        '
        Me.C6Aux2ContGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.C6Aux2ContGroupBox.Controls.Add(Me.C6ControlAux2AutoRadio)
        Me.C6Aux2ContGroupBox.Controls.Add(Me.C6ControlAux2OnRadio)
        Me.C6Aux2ContGroupBox.Controls.Add(Me.C6ControlAux2OffRadio)
        Me.C6Aux2ContGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C6Aux2ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C6Aux2ContGroupBox.Location = New System.Drawing.Point(179, 19)
        Me.C6Aux2ContGroupBox.Name = "C6Aux2ContGroupBox"
        Me.C6Aux2ContGroupBox.Size = New System.Drawing.Size(153, 43)
        Me.C6Aux2ContGroupBox.TabIndex = 17
        Me.C6Aux2ContGroupBox.TabStop = False
        Me.C6Aux2ContGroupBox.Text = " Aux  2 Manual On Off"
        '
        'C6ControlAux2AutoRadio
        '
        Me.C6ControlAux2AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C6ControlAux2AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6ControlAux2AutoRadio.Location = New System.Drawing.Point(56, 20)
        Me.C6ControlAux2AutoRadio.Name = "C6ControlAux2AutoRadio"
        Me.C6ControlAux2AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C6ControlAux2AutoRadio.TabIndex = 6
        Me.C6ControlAux2AutoRadio.TabStop = True
        Me.C6ControlAux2AutoRadio.Text = "Auto"
        Me.C6ControlAux2AutoRadio.UseVisualStyleBackColor = True
        '
        'C6ControlAux2OnRadio
        '
        Me.C6ControlAux2OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6ControlAux2OnRadio.Location = New System.Drawing.Point(107, 20)
        Me.C6ControlAux2OnRadio.Name = "C6ControlAux2OnRadio"
        Me.C6ControlAux2OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C6ControlAux2OnRadio.TabIndex = 5
        Me.C6ControlAux2OnRadio.TabStop = True
        Me.C6ControlAux2OnRadio.Text = "On"
        Me.C6ControlAux2OnRadio.UseVisualStyleBackColor = True
        '
        'C6ControlAux2OffRadio
        '
        Me.C6ControlAux2OffRadio.AllowDrop = True
        Me.C6ControlAux2OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6ControlAux2OffRadio.Location = New System.Drawing.Point(5, 20)
        Me.C6ControlAux2OffRadio.Name = "C6ControlAux2OffRadio"
        Me.C6ControlAux2OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C6ControlAux2OffRadio.TabIndex = 4
        Me.C6ControlAux2OffRadio.TabStop = True
        Me.C6ControlAux2OffRadio.Text = "OFF"
        Me.C6ControlAux2OffRadio.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox11.Controls.Add(Me.C6ClearLog4354Button)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox11.Location = New System.Drawing.Point(779, 92)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(137, 43)
        Me.GroupBox11.TabIndex = 16
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Classic Reset Flags"
        '
        'C6ClearLog4354Button
        '
        Me.C6ClearLog4354Button.BackColor = System.Drawing.Color.AliceBlue
        Me.C6ClearLog4354Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6ClearLog4354Button.Location = New System.Drawing.Point(22, 15)
        Me.C6ClearLog4354Button.Name = "C6ClearLog4354Button"
        Me.C6ClearLog4354Button.Size = New System.Drawing.Size(92, 23)
        Me.C6ClearLog4354Button.TabIndex = 0
        Me.C6ClearLog4354Button.Text = "Clear Logs 4354"
        Me.C6ClearLog4354Button.UseVisualStyleBackColor = False
        '
        'C7ControlGroupBox
        '
        Me.C7ControlGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.DeviceControlLayoutPanel.SetColumnSpan(Me.C7ControlGroupBox, 2)
        Me.C7ControlGroupBox.Controls.Add(Me.GroupBox10)
        Me.C7ControlGroupBox.Controls.Add(Me.GroupBox9)
        Me.C7ControlGroupBox.Controls.Add(Me.GroupBox7)
        Me.C7ControlGroupBox.Controls.Add(Me.GroupBox5)
        Me.C7ControlGroupBox.Controls.Add(Me.C7ControlErrLabel)
        Me.C7ControlGroupBox.Controls.Add(Me.C7Aux1ContGroupBox)
        Me.C7ControlGroupBox.Controls.Add(Me.C7Aux2ContGroupBox)
        Me.C7ControlGroupBox.Controls.Add(Me.GroupBox14)
        Me.C7ControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C7ControlGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C7ControlGroupBox.Location = New System.Drawing.Point(3, 1278)
        Me.C7ControlGroupBox.Name = "C7ControlGroupBox"
        Me.C7ControlGroupBox.Size = New System.Drawing.Size(995, 140)
        Me.C7ControlGroupBox.TabIndex = 14
        Me.C7ControlGroupBox.TabStop = False
        Me.C7ControlGroupBox.Text = "Classic 7 Controls"
        Me.C7ControlGroupBox.Visible = False
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox10.Controls.Add(Me.C7Aux2AutoBeloTempCheck)
        Me.GroupBox10.Controls.Add(Me.C7Aux2AutoAbovTempCheck)
        Me.GroupBox10.Controls.Add(Me.C7Aux2AutoFetRadioCheck)
        Me.GroupBox10.Controls.Add(Me.C7Aux2AutoPcbRadioCheck)
        Me.GroupBox10.Controls.Add(Me.Label13)
        Me.GroupBox10.Controls.Add(Me.C7Aux2AutoBatRadioCheck)
        Me.GroupBox10.Controls.Add(Me.C7Aux2AutoTempNumUpDn)
        Me.GroupBox10.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox10.Location = New System.Drawing.Point(347, 17)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(217, 43)
        Me.GroupBox10.TabIndex = 23
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Auto Aux2  On < > C"
        '
        'C7Aux2AutoBeloTempCheck
        '
        Me.C7Aux2AutoBeloTempCheck.AutoSize = True
        Me.C7Aux2AutoBeloTempCheck.Checked = My.MySettings.Default.C7Aux2AutoBeloTempCheck
        Me.C7Aux2AutoBeloTempCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C7Aux2AutoBeloTempCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7Aux2AutoBeloTempCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7Aux2AutoBeloTempCheck.Location = New System.Drawing.Point(137, 25)
        Me.C7Aux2AutoBeloTempCheck.Margin = New System.Windows.Forms.Padding(0)
        Me.C7Aux2AutoBeloTempCheck.Name = "C7Aux2AutoBeloTempCheck"
        Me.C7Aux2AutoBeloTempCheck.Size = New System.Drawing.Size(68, 17)
        Me.C7Aux2AutoBeloTempCheck.TabIndex = 15
        Me.C7Aux2AutoBeloTempCheck.Text = "Below  C"
        Me.C7Aux2AutoBeloTempCheck.UseVisualStyleBackColor = True
        '
        'C7Aux2AutoAbovTempCheck
        '
        Me.C7Aux2AutoAbovTempCheck.Checked = My.MySettings.Default.C7Aux2AutoAbovTempCheck
        Me.C7Aux2AutoAbovTempCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C7Aux2AutoAbovTempCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7Aux2AutoAbovTempCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7Aux2AutoAbovTempCheck.Location = New System.Drawing.Point(137, 9)
        Me.C7Aux2AutoAbovTempCheck.Name = "C7Aux2AutoAbovTempCheck"
        Me.C7Aux2AutoAbovTempCheck.Size = New System.Drawing.Size(70, 17)
        Me.C7Aux2AutoAbovTempCheck.TabIndex = 14
        Me.C7Aux2AutoAbovTempCheck.Text = "Above  C"
        Me.C7Aux2AutoAbovTempCheck.UseVisualStyleBackColor = True
        '
        'C7Aux2AutoFetRadioCheck
        '
        Me.C7Aux2AutoFetRadioCheck.AutoSize = True
        Me.C7Aux2AutoFetRadioCheck.Checked = My.MySettings.Default.C7Aux2AutoFetRadioCheck
        Me.C7Aux2AutoFetRadioCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C7Aux2AutoFetRadioCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7Aux2AutoFetRadioCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7Aux2AutoFetRadioCheck.Location = New System.Drawing.Point(64, 24)
        Me.C7Aux2AutoFetRadioCheck.Name = "C7Aux2AutoFetRadioCheck"
        Me.C7Aux2AutoFetRadioCheck.Size = New System.Drawing.Size(14, 13)
        Me.C7Aux2AutoFetRadioCheck.TabIndex = 13
        Me.C7Aux2AutoFetRadioCheck.TabStop = True
        Me.C7Aux2AutoFetRadioCheck.UseVisualStyleBackColor = True
        '
        'C7Aux2AutoPcbRadioCheck
        '
        Me.C7Aux2AutoPcbRadioCheck.AutoSize = True
        Me.C7Aux2AutoPcbRadioCheck.Checked = My.MySettings.Default.C7Aux2AutoPcbRadioCheck
        Me.C7Aux2AutoPcbRadioCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C7Aux2AutoPcbRadioCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7Aux2AutoPcbRadioCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7Aux2AutoPcbRadioCheck.Location = New System.Drawing.Point(37, 24)
        Me.C7Aux2AutoPcbRadioCheck.Name = "C7Aux2AutoPcbRadioCheck"
        Me.C7Aux2AutoPcbRadioCheck.Size = New System.Drawing.Size(14, 13)
        Me.C7Aux2AutoPcbRadioCheck.TabIndex = 12
        Me.C7Aux2AutoPcbRadioCheck.TabStop = True
        Me.C7Aux2AutoPcbRadioCheck.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 13)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Bat   Pcb   Fet"
        '
        'C7Aux2AutoBatRadioCheck
        '
        Me.C7Aux2AutoBatRadioCheck.AutoSize = True
        Me.C7Aux2AutoBatRadioCheck.Checked = My.MySettings.Default.C7Aux2AutoBatRadioCheck
        Me.C7Aux2AutoBatRadioCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C7Aux2AutoBatRadioCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7Aux2AutoBatRadioCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7Aux2AutoBatRadioCheck.Location = New System.Drawing.Point(11, 24)
        Me.C7Aux2AutoBatRadioCheck.Name = "C7Aux2AutoBatRadioCheck"
        Me.C7Aux2AutoBatRadioCheck.Size = New System.Drawing.Size(14, 13)
        Me.C7Aux2AutoBatRadioCheck.TabIndex = 10
        Me.C7Aux2AutoBatRadioCheck.TabStop = True
        Me.C7Aux2AutoBatRadioCheck.UseVisualStyleBackColor = True
        '
        'C7Aux2AutoTempNumUpDn
        '
        Me.C7Aux2AutoTempNumUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C7Aux2AutoTempNumUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C7Aux2AutoTempNumUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7Aux2AutoTempNumUpDn.DecimalPlaces = 1
        Me.C7Aux2AutoTempNumUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7Aux2AutoTempNumUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C7Aux2AutoTempNumUpDn.Location = New System.Drawing.Point(85, 19)
        Me.C7Aux2AutoTempNumUpDn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.C7Aux2AutoTempNumUpDn.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.C7Aux2AutoTempNumUpDn.Name = "C7Aux2AutoTempNumUpDn"
        Me.C7Aux2AutoTempNumUpDn.Size = New System.Drawing.Size(46, 16)
        Me.C7Aux2AutoTempNumUpDn.TabIndex = 9
        Me.C7Aux2AutoTempNumUpDn.TabStop = False
        Me.C7Aux2AutoTempNumUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C7Aux2AutoTempNumUpDn.Value = My.MySettings.Default.C7Aux2AutoTempNumUpDn
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox9.Controls.Add(Me.C7WavFetTemUpDn)
        Me.GroupBox9.Controls.Add(Me.C7UseFetWavCheck)
        Me.GroupBox9.Controls.Add(Me.C7FetWavFileTextBox)
        Me.GroupBox9.Controls.Add(Me.C7WavPcbTemUpDn)
        Me.GroupBox9.Controls.Add(Me.C7UsePcbWavCheck)
        Me.GroupBox9.Controls.Add(Me.C7PcbWavFileTextBox)
        Me.GroupBox9.Controls.Add(Me.C7RepetTimeNumUpDn)
        Me.GroupBox9.Controls.Add(Me.C7WavBatTemUpDn)
        Me.GroupBox9.Controls.Add(Me.C7UseBatWavCheck)
        Me.GroupBox9.Controls.Add(Me.C7BatWavFileTextBox)
        Me.GroupBox9.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox9.Location = New System.Drawing.Point(690, 9)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(300, 81)
        Me.GroupBox9.TabIndex = 22
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Play Wave if temp >< C"
        '
        'C7WavFetTemUpDn
        '
        Me.C7WavFetTemUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C7WavFetTemUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C7WavFetTemUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7WavFetTemUpDn.DecimalPlaces = 1
        Me.C7WavFetTemUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7WavFetTemUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C7WavFetTemUpDn.Location = New System.Drawing.Point(95, 56)
        Me.C7WavFetTemUpDn.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.C7WavFetTemUpDn.Name = "C7WavFetTemUpDn"
        Me.C7WavFetTemUpDn.Size = New System.Drawing.Size(40, 16)
        Me.C7WavFetTemUpDn.TabIndex = 117
        Me.C7WavFetTemUpDn.TabStop = False
        Me.C7WavFetTemUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C7WavFetTemUpDn.Value = My.MySettings.Default.C7WavFetTemUpDn
        '
        'C7UseFetWavCheck
        '
        Me.C7UseFetWavCheck.AutoSize = True
        Me.C7UseFetWavCheck.Checked = My.MySettings.Default.C7UseFetWavCheck
        Me.C7UseFetWavCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C7UseFetWavCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7UseFetWavCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7UseFetWavCheck.ForeColor = System.Drawing.Color.Navy
        Me.C7UseFetWavCheck.Location = New System.Drawing.Point(6, 56)
        Me.C7UseFetWavCheck.Name = "C7UseFetWavCheck"
        Me.C7UseFetWavCheck.Size = New System.Drawing.Size(89, 17)
        Me.C7UseFetWavCheck.TabIndex = 116
        Me.C7UseFetWavCheck.Text = "Use Fet >C"
        Me.C7UseFetWavCheck.UseVisualStyleBackColor = True
        '
        'C7FetWavFileTextBox
        '
        Me.C7FetWavFileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "C7FetWavFileTex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7FetWavFileTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7FetWavFileTextBox.ForeColor = System.Drawing.Color.OrangeRed
        Me.C7FetWavFileTextBox.Location = New System.Drawing.Point(137, 54)
        Me.C7FetWavFileTextBox.Name = "C7FetWavFileTextBox"
        Me.C7FetWavFileTextBox.Size = New System.Drawing.Size(115, 20)
        Me.C7FetWavFileTextBox.TabIndex = 115
        Me.C7FetWavFileTextBox.Text = My.MySettings.Default.C7FetWavFileTex
        '
        'C7WavPcbTemUpDn
        '
        Me.C7WavPcbTemUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C7WavPcbTemUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C7WavPcbTemUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7WavPcbTemUpDn.DecimalPlaces = 1
        Me.C7WavPcbTemUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7WavPcbTemUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C7WavPcbTemUpDn.Location = New System.Drawing.Point(95, 36)
        Me.C7WavPcbTemUpDn.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.C7WavPcbTemUpDn.Name = "C7WavPcbTemUpDn"
        Me.C7WavPcbTemUpDn.Size = New System.Drawing.Size(40, 16)
        Me.C7WavPcbTemUpDn.TabIndex = 113
        Me.C7WavPcbTemUpDn.TabStop = False
        Me.C7WavPcbTemUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C7WavPcbTemUpDn.Value = My.MySettings.Default.C7WavPcbTemUpDn
        '
        'C7UsePcbWavCheck
        '
        Me.C7UsePcbWavCheck.AutoSize = True
        Me.C7UsePcbWavCheck.Checked = My.MySettings.Default.C7UsePcbWavCheck
        Me.C7UsePcbWavCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C7UsePcbWavCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7UsePcbWavCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7UsePcbWavCheck.ForeColor = System.Drawing.Color.Navy
        Me.C7UsePcbWavCheck.Location = New System.Drawing.Point(6, 36)
        Me.C7UsePcbWavCheck.Name = "C7UsePcbWavCheck"
        Me.C7UsePcbWavCheck.Size = New System.Drawing.Size(93, 17)
        Me.C7UsePcbWavCheck.TabIndex = 112
        Me.C7UsePcbWavCheck.Text = "Use Pcb <C"
        Me.C7UsePcbWavCheck.UseVisualStyleBackColor = True
        '
        'C7PcbWavFileTextBox
        '
        Me.C7PcbWavFileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "C7PcbWavFileTex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7PcbWavFileTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7PcbWavFileTextBox.ForeColor = System.Drawing.Color.OrangeRed
        Me.C7PcbWavFileTextBox.Location = New System.Drawing.Point(137, 34)
        Me.C7PcbWavFileTextBox.Name = "C7PcbWavFileTextBox"
        Me.C7PcbWavFileTextBox.Size = New System.Drawing.Size(115, 20)
        Me.C7PcbWavFileTextBox.TabIndex = 111
        Me.C7PcbWavFileTextBox.Text = My.MySettings.Default.C7PcbWavFileTex
        '
        'C7RepetTimeNumUpDn
        '
        Me.C7RepetTimeNumUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C7RepetTimeNumUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C7RepetTimeNumUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7RepetTimeNumUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7RepetTimeNumUpDn.Location = New System.Drawing.Point(255, 36)
        Me.C7RepetTimeNumUpDn.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.C7RepetTimeNumUpDn.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.C7RepetTimeNumUpDn.Name = "C7RepetTimeNumUpDn"
        Me.C7RepetTimeNumUpDn.Size = New System.Drawing.Size(40, 16)
        Me.C7RepetTimeNumUpDn.TabIndex = 110
        Me.C7RepetTimeNumUpDn.TabStop = False
        Me.C7RepetTimeNumUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C7RepetTimeNumUpDn.Value = My.MySettings.Default.C7RepetTimeNumUpDn
        '
        'C7WavBatTemUpDn
        '
        Me.C7WavBatTemUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C7WavBatTemUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C7WavBatTemUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7WavBatTemUpDn.DecimalPlaces = 1
        Me.C7WavBatTemUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7WavBatTemUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C7WavBatTemUpDn.Location = New System.Drawing.Point(95, 17)
        Me.C7WavBatTemUpDn.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.C7WavBatTemUpDn.Name = "C7WavBatTemUpDn"
        Me.C7WavBatTemUpDn.Size = New System.Drawing.Size(40, 16)
        Me.C7WavBatTemUpDn.TabIndex = 109
        Me.C7WavBatTemUpDn.TabStop = False
        Me.C7WavBatTemUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C7WavBatTemUpDn.Value = My.MySettings.Default.C7WavBatTemUpDn
        '
        'C7UseBatWavCheck
        '
        Me.C7UseBatWavCheck.AutoSize = True
        Me.C7UseBatWavCheck.Checked = My.MySettings.Default.C7UseBatWavCheck
        Me.C7UseBatWavCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C7UseBatWavCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7UseBatWavCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7UseBatWavCheck.ForeColor = System.Drawing.Color.Navy
        Me.C7UseBatWavCheck.Location = New System.Drawing.Point(6, 17)
        Me.C7UseBatWavCheck.Name = "C7UseBatWavCheck"
        Me.C7UseBatWavCheck.Size = New System.Drawing.Size(90, 17)
        Me.C7UseBatWavCheck.TabIndex = 108
        Me.C7UseBatWavCheck.Text = "Use Bat >C"
        Me.C7UseBatWavCheck.UseVisualStyleBackColor = True
        '
        'C7BatWavFileTextBox
        '
        Me.C7BatWavFileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "C7BatWavFileTex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7BatWavFileTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7BatWavFileTextBox.ForeColor = System.Drawing.Color.OrangeRed
        Me.C7BatWavFileTextBox.Location = New System.Drawing.Point(137, 15)
        Me.C7BatWavFileTextBox.Name = "C7BatWavFileTextBox"
        Me.C7BatWavFileTextBox.Size = New System.Drawing.Size(115, 20)
        Me.C7BatWavFileTextBox.TabIndex = 0
        Me.C7BatWavFileTextBox.Text = My.MySettings.Default.C7BatWavFileTex
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox7.Controls.Add(Me.AutoUseC7Aux1HiTempCheck)
        Me.GroupBox7.Controls.Add(Me.C7Auto1HiTempHiNumUpDn)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.C7Auto1HiTempLowNumUpDn)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox7.Location = New System.Drawing.Point(350, 65)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.GroupBox7.Size = New System.Drawing.Size(335, 37)
        Me.GroupBox7.TabIndex = 21
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Aux1 High Temperature  Auto Control"
        '
        'AutoUseC7Aux1HiTempCheck
        '
        Me.AutoUseC7Aux1HiTempCheck.AutoSize = True
        Me.AutoUseC7Aux1HiTempCheck.Checked = My.MySettings.Default.AutoUseC7Aux1HiTempCheck
        Me.AutoUseC7Aux1HiTempCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoUseC7Aux1HiTempCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoUseC7Aux1HiTempCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoUseC7Aux1HiTempCheck.ForeColor = System.Drawing.Color.Navy
        Me.AutoUseC7Aux1HiTempCheck.Location = New System.Drawing.Point(7, 16)
        Me.AutoUseC7Aux1HiTempCheck.Name = "AutoUseC7Aux1HiTempCheck"
        Me.AutoUseC7Aux1HiTempCheck.Size = New System.Drawing.Size(48, 17)
        Me.AutoUseC7Aux1HiTempCheck.TabIndex = 107
        Me.AutoUseC7Aux1HiTempCheck.Text = "Use"
        Me.AutoUseC7Aux1HiTempCheck.UseVisualStyleBackColor = True
        '
        'C7Auto1HiTempHiNumUpDn
        '
        Me.C7Auto1HiTempHiNumUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C7Auto1HiTempHiNumUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C7Auto1HiTempHiNumUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7Auto1HiTempHiNumUpDn.DecimalPlaces = 1
        Me.C7Auto1HiTempHiNumUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7Auto1HiTempHiNumUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C7Auto1HiTempHiNumUpDn.Location = New System.Drawing.Point(156, 16)
        Me.C7Auto1HiTempHiNumUpDn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.C7Auto1HiTempHiNumUpDn.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.C7Auto1HiTempHiNumUpDn.Name = "C7Auto1HiTempHiNumUpDn"
        Me.C7Auto1HiTempHiNumUpDn.Size = New System.Drawing.Size(46, 16)
        Me.C7Auto1HiTempHiNumUpDn.TabIndex = 8
        Me.C7Auto1HiTempHiNumUpDn.TabStop = False
        Me.C7Auto1HiTempHiNumUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C7Auto1HiTempHiNumUpDn.Value = My.MySettings.Default.C7Auto1HiTempHiNumUpDn
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(206, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 13)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Off if temp < C"
        '
        'C7Auto1HiTempLowNumUpDn
        '
        Me.C7Auto1HiTempLowNumUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C7Auto1HiTempLowNumUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C7Auto1HiTempLowNumUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7Auto1HiTempLowNumUpDn.DecimalPlaces = 1
        Me.C7Auto1HiTempLowNumUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7Auto1HiTempLowNumUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C7Auto1HiTempLowNumUpDn.Location = New System.Drawing.Point(281, 16)
        Me.C7Auto1HiTempLowNumUpDn.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.C7Auto1HiTempLowNumUpDn.Name = "C7Auto1HiTempLowNumUpDn"
        Me.C7Auto1HiTempLowNumUpDn.Size = New System.Drawing.Size(46, 16)
        Me.C7Auto1HiTempLowNumUpDn.TabIndex = 6
        Me.C7Auto1HiTempLowNumUpDn.TabStop = False
        Me.C7Auto1HiTempLowNumUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C7Auto1HiTempLowNumUpDn.Value = My.MySettings.Default.C7Auto1HiTempLowNumUpDn
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(61, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "On If Bat temp > C"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox5.Controls.Add(Me.AutoUseC7Aux1LoTempCheck)
        Me.GroupBox5.Controls.Add(Me.C7Auto1LowTempHiNumUpDn)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.C7Auto1LowTempLowNumUpDn)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox5.Location = New System.Drawing.Point(5, 66)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.GroupBox5.Size = New System.Drawing.Size(335, 37)
        Me.GroupBox5.TabIndex = 20
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Auto Aux1 Low Temperature  Auto Control"
        '
        'AutoUseC7Aux1LoTempCheck
        '
        Me.AutoUseC7Aux1LoTempCheck.AutoSize = True
        Me.AutoUseC7Aux1LoTempCheck.Checked = My.MySettings.Default.AutoUseC7Aux1LoTempCheck
        Me.AutoUseC7Aux1LoTempCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoUseC7Aux1LoTempCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoUseC7Aux1LoTempCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoUseC7Aux1LoTempCheck.ForeColor = System.Drawing.Color.Navy
        Me.AutoUseC7Aux1LoTempCheck.Location = New System.Drawing.Point(7, 16)
        Me.AutoUseC7Aux1LoTempCheck.Name = "AutoUseC7Aux1LoTempCheck"
        Me.AutoUseC7Aux1LoTempCheck.Size = New System.Drawing.Size(48, 17)
        Me.AutoUseC7Aux1LoTempCheck.TabIndex = 107
        Me.AutoUseC7Aux1LoTempCheck.Text = "Use"
        Me.AutoUseC7Aux1LoTempCheck.UseVisualStyleBackColor = True
        '
        'C7Auto1LowTempHiNumUpDn
        '
        Me.C7Auto1LowTempHiNumUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C7Auto1LowTempHiNumUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C7Auto1LowTempHiNumUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7Auto1LowTempHiNumUpDn.DecimalPlaces = 1
        Me.C7Auto1LowTempHiNumUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7Auto1LowTempHiNumUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C7Auto1LowTempHiNumUpDn.Location = New System.Drawing.Point(281, 16)
        Me.C7Auto1LowTempHiNumUpDn.Minimum = New Decimal(New Integer() {25, 0, 0, -2147483648})
        Me.C7Auto1LowTempHiNumUpDn.Name = "C7Auto1LowTempHiNumUpDn"
        Me.C7Auto1LowTempHiNumUpDn.Size = New System.Drawing.Size(46, 16)
        Me.C7Auto1LowTempHiNumUpDn.TabIndex = 8
        Me.C7Auto1LowTempHiNumUpDn.TabStop = False
        Me.C7Auto1LowTempHiNumUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C7Auto1LowTempHiNumUpDn.Value = My.MySettings.Default.C7Auto1LowTempHiNumUpDn
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(206, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Off if temp > C"
        '
        'C7Auto1LowTempLowNumUpDn
        '
        Me.C7Auto1LowTempLowNumUpDn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C7Auto1LowTempLowNumUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "C7Auto1LowTempLowNumUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C7Auto1LowTempLowNumUpDn.DecimalPlaces = 1
        Me.C7Auto1LowTempLowNumUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7Auto1LowTempLowNumUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.C7Auto1LowTempLowNumUpDn.Location = New System.Drawing.Point(155, 16)
        Me.C7Auto1LowTempLowNumUpDn.Minimum = New Decimal(New Integer() {40, 0, 0, -2147483648})
        Me.C7Auto1LowTempLowNumUpDn.Name = "C7Auto1LowTempLowNumUpDn"
        Me.C7Auto1LowTempLowNumUpDn.Size = New System.Drawing.Size(46, 16)
        Me.C7Auto1LowTempLowNumUpDn.TabIndex = 6
        Me.C7Auto1LowTempLowNumUpDn.TabStop = False
        Me.C7Auto1LowTempLowNumUpDn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C7Auto1LowTempLowNumUpDn.Value = My.MySettings.Default.C7Auto1LowTempLowNumUpDn
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(61, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(94, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "On If Bat temp < C"
        '
        'C7ControlErrLabel
        '
        Me.C7ControlErrLabel.AutoSize = True
        Me.C7ControlErrLabel.ForeColor = System.Drawing.Color.Yellow
        Me.C7ControlErrLabel.Location = New System.Drawing.Point(16, 115)
        Me.C7ControlErrLabel.MinimumSize = New System.Drawing.Size(50, 14)
        Me.C7ControlErrLabel.Name = "C7ControlErrLabel"
        Me.C7ControlErrLabel.Size = New System.Drawing.Size(50, 14)
        Me.C7ControlErrLabel.TabIndex = 19
        '
        'C7Aux1ContGroupBox
        '
        Me.C7Aux1ContGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.C7Aux1ContGroupBox.Controls.Add(Me.C7ControlAux1AutoRadio)
        Me.C7Aux1ContGroupBox.Controls.Add(Me.C7ControlAux1OnRadio)
        Me.C7Aux1ContGroupBox.Controls.Add(Me.C7ControlAux1OffRadio)
        Me.C7Aux1ContGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C7Aux1ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C7Aux1ContGroupBox.Location = New System.Drawing.Point(6, 18)
        Me.C7Aux1ContGroupBox.Name = "C7Aux1ContGroupBox"
        Me.C7Aux1ContGroupBox.Size = New System.Drawing.Size(153, 43)
        Me.C7Aux1ContGroupBox.TabIndex = 18
        Me.C7Aux1ContGroupBox.TabStop = False
        Me.C7Aux1ContGroupBox.Text = " Aux 1 Manual On Off"
        '
        'C7ControlAux1AutoRadio
        '
        Me.C7ControlAux1AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C7ControlAux1AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7ControlAux1AutoRadio.Location = New System.Drawing.Point(57, 19)
        Me.C7ControlAux1AutoRadio.Name = "C7ControlAux1AutoRadio"
        Me.C7ControlAux1AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C7ControlAux1AutoRadio.TabIndex = 6
        Me.C7ControlAux1AutoRadio.TabStop = True
        Me.C7ControlAux1AutoRadio.Text = "Auto"
        Me.C7ControlAux1AutoRadio.UseVisualStyleBackColor = True
        '
        'C7ControlAux1OnRadio
        '
        Me.C7ControlAux1OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7ControlAux1OnRadio.Location = New System.Drawing.Point(108, 19)
        Me.C7ControlAux1OnRadio.Name = "C7ControlAux1OnRadio"
        Me.C7ControlAux1OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C7ControlAux1OnRadio.TabIndex = 5
        Me.C7ControlAux1OnRadio.TabStop = True
        Me.C7ControlAux1OnRadio.Text = "On"
        Me.C7ControlAux1OnRadio.UseVisualStyleBackColor = True
        '
        'C7ControlAux1OffRadio
        '
        Me.C7ControlAux1OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7ControlAux1OffRadio.Location = New System.Drawing.Point(6, 19)
        Me.C7ControlAux1OffRadio.Name = "C7ControlAux1OffRadio"
        Me.C7ControlAux1OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C7ControlAux1OffRadio.TabIndex = 4
        Me.C7ControlAux1OffRadio.TabStop = True
        Me.C7ControlAux1OffRadio.Text = "OFF"
        Me.C7ControlAux1OffRadio.UseVisualStyleBackColor = True
        '
        'C7Aux2ContGroupBox
        '
        Me.C7Aux2ContGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.C7Aux2ContGroupBox.Controls.Add(Me.C7ControlAux2AutoRadio)
        Me.C7Aux2ContGroupBox.Controls.Add(Me.C7ControlAux2OnRadio)
        Me.C7Aux2ContGroupBox.Controls.Add(Me.C7ControlAux2OffRadio)
        Me.C7Aux2ContGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C7Aux2ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C7Aux2ContGroupBox.Location = New System.Drawing.Point(179, 18)
        Me.C7Aux2ContGroupBox.Name = "C7Aux2ContGroupBox"
        Me.C7Aux2ContGroupBox.Size = New System.Drawing.Size(153, 43)
        Me.C7Aux2ContGroupBox.TabIndex = 17
        Me.C7Aux2ContGroupBox.TabStop = False
        Me.C7Aux2ContGroupBox.Text = " Aux  2 Manual On Off"
        '
        'C7ControlAux2AutoRadio
        '
        Me.C7ControlAux2AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C7ControlAux2AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7ControlAux2AutoRadio.Location = New System.Drawing.Point(56, 20)
        Me.C7ControlAux2AutoRadio.Name = "C7ControlAux2AutoRadio"
        Me.C7ControlAux2AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C7ControlAux2AutoRadio.TabIndex = 6
        Me.C7ControlAux2AutoRadio.TabStop = True
        Me.C7ControlAux2AutoRadio.Text = "Auto"
        Me.C7ControlAux2AutoRadio.UseVisualStyleBackColor = True
        '
        'C7ControlAux2OnRadio
        '
        Me.C7ControlAux2OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7ControlAux2OnRadio.Location = New System.Drawing.Point(107, 20)
        Me.C7ControlAux2OnRadio.Name = "C7ControlAux2OnRadio"
        Me.C7ControlAux2OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C7ControlAux2OnRadio.TabIndex = 5
        Me.C7ControlAux2OnRadio.TabStop = True
        Me.C7ControlAux2OnRadio.Text = "On"
        Me.C7ControlAux2OnRadio.UseVisualStyleBackColor = True
        '
        'C7ControlAux2OffRadio
        '
        Me.C7ControlAux2OffRadio.AllowDrop = True
        Me.C7ControlAux2OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7ControlAux2OffRadio.Location = New System.Drawing.Point(5, 20)
        Me.C7ControlAux2OffRadio.Name = "C7ControlAux2OffRadio"
        Me.C7ControlAux2OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C7ControlAux2OffRadio.TabIndex = 4
        Me.C7ControlAux2OffRadio.TabStop = True
        Me.C7ControlAux2OffRadio.Text = "OFF"
        Me.C7ControlAux2OffRadio.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox14.Controls.Add(Me.C7ClearLog4354Button)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox14.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox14.Location = New System.Drawing.Point(779, 92)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(137, 43)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Classic Reset Flags"
        '
        'C7ClearLog4354Button
        '
        Me.C7ClearLog4354Button.BackColor = System.Drawing.Color.AliceBlue
        Me.C7ClearLog4354Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7ClearLog4354Button.Location = New System.Drawing.Point(22, 13)
        Me.C7ClearLog4354Button.Margin = New System.Windows.Forms.Padding(0)
        Me.C7ClearLog4354Button.Name = "C7ClearLog4354Button"
        Me.C7ClearLog4354Button.Size = New System.Drawing.Size(92, 23)
        Me.C7ClearLog4354Button.TabIndex = 0
        Me.C7ClearLog4354Button.Text = "Clear Logs 4354"
        Me.C7ClearLog4354Button.UseVisualStyleBackColor = False
        '
        'XwControlGroupBox
        '
        Me.XwControlGroupBox.AutoSize = True
        Me.XwControlGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.XwControlGroupBox.Controls.Add(Me.XWAutoSupControlGroupBox)
        Me.XwControlGroupBox.Controls.Add(Me.XWAutoControlGroupBox)
        Me.XwControlGroupBox.Controls.Add(Me.XWControlErrLabel)
        Me.XwControlGroupBox.Controls.Add(Me.XWManualGroupBox)
        Me.XwControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XwControlGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.XwControlGroupBox.Location = New System.Drawing.Point(3, 159)
        Me.XwControlGroupBox.MinimumSize = New System.Drawing.Size(706, 0)
        Me.XwControlGroupBox.Name = "XwControlGroupBox"
        Me.XwControlGroupBox.Size = New System.Drawing.Size(706, 313)
        Me.XwControlGroupBox.TabIndex = 11
        Me.XwControlGroupBox.TabStop = False
        Me.XwControlGroupBox.Text = "XW Inverter "
        '
        'XWAutoSupControlGroupBox
        '
        Me.XWAutoSupControlGroupBox.Controls.Add(Me.Label27)
        Me.XWAutoSupControlGroupBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.XWAutoSupControlGroupBox.Location = New System.Drawing.Point(9, 197)
        Me.XWAutoSupControlGroupBox.MinimumSize = New System.Drawing.Size(691, 0)
        Me.XWAutoSupControlGroupBox.Name = "XWAutoSupControlGroupBox"
        Me.XWAutoSupControlGroupBox.Size = New System.Drawing.Size(691, 97)
        Me.XWAutoSupControlGroupBox.TabIndex = 6
        Me.XWAutoSupControlGroupBox.TabStop = False
        Me.XWAutoSupControlGroupBox.Text = "XW Max Suport Auto Off Grid Control / Use Battery at Night"
        '
        'XWAutoControlGroupBox
        '
        Me.XWAutoControlGroupBox.Controls.Add(Me.XwAutoOffGridPVWattsUpDown)
        Me.XWAutoControlGroupBox.Controls.Add(Me.Label32)
        Me.XWAutoControlGroupBox.Controls.Add(Me.XwUseAux1C2GridSellCheckBox)
        Me.XWAutoControlGroupBox.Controls.Add(Me.XwUseAux1C1GridSellCheckBox)
        Me.XWAutoControlGroupBox.Controls.Add(Me.XWUseDisqualifySellCheckBox)
        Me.XWAutoControlGroupBox.Controls.Add(Me.Label31)
        Me.XWAutoControlGroupBox.Controls.Add(Me.XwAutoOnGridWattsNumericUpDown)
        Me.XWAutoControlGroupBox.Controls.Add(Me.Label26)
        Me.XWAutoControlGroupBox.Controls.Add(Me.XwAutoOnTimerLowNBatUpDown)
        Me.XWAutoControlGroupBox.Controls.Add(Me.Label30)
        Me.XWAutoControlGroupBox.Controls.Add(Me.Label29)
        Me.XWAutoControlGroupBox.Controls.Add(Me.Label28)
        Me.XWAutoControlGroupBox.Controls.Add(Me.XwAutoOnLowBatVNumericUpDown)
        Me.XWAutoControlGroupBox.Controls.Add(Me.XwAutoOffTimerNumericUpDown)
        Me.XWAutoControlGroupBox.Controls.Add(Me.Label25)
        Me.XWAutoControlGroupBox.Controls.Add(Me.Label24)
    End Sub

End Class
