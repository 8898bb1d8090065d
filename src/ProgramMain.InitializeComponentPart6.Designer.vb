Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'C5Data7
        '
        Me.C5Data7.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C5Data7.Size = New System.Drawing.Size(43, 13)
        Me.C5Data7.TabIndex = 107
        Me.C5Data7.Text = "Dat7"
        Me.C5Data7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5LBatv
        '
        Me.C5LBatv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5LBatv.AutoSize = True
        Me.C5LBatv.BackColor = System.Drawing.Color.DarkGray
        Me.C5LBatv.ForeColor = System.Drawing.Color.Black
        Me.C5LBatv.Location = New System.Drawing.Point(3, 0)
        Me.C5LBatv.Name = "C5LBatv"
        Me.C5LBatv.Size = New System.Drawing.Size(50, 13)
        Me.C5LBatv.TabIndex = 108
        Me.C5LBatv.Text = "Bat V"
        Me.C5LBatv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5LChrgStatLab
        '
        Me.C5LChrgStatLab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5LChrgStatLab.AutoSize = True
        Me.C5LChrgStatLab.BackColor = System.Drawing.Color.DarkGray
        Me.C5LChrgStatLab.ForeColor = System.Drawing.Color.Black
        Me.C5LChrgStatLab.Location = New System.Drawing.Point(121, 0)
        Me.C5LChrgStatLab.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C5LChrgStatLab.Name = "C5LChrgStatLab"
        Me.C5LChrgStatLab.Size = New System.Drawing.Size(69, 13)
        Me.C5LChrgStatLab.TabIndex = 110
        Me.C5LChrgStatLab.Text = "Charge State"
        Me.C5LChrgStatLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5DatBatVolt
        '
        Me.C5DatBatVolt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5DatBatVolt.AutoSize = True
        Me.C5DatBatVolt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C5DatBatVolt.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5DatBatVolt.Location = New System.Drawing.Point(3, 16)
        Me.C5DatBatVolt.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C5DatBatVolt.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C5DatBatVolt.Name = "C5DatBatVolt"
        Me.C5DatBatVolt.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C5DatBatVolt.Size = New System.Drawing.Size(50, 13)
        Me.C5DatBatVolt.TabIndex = 109
        Me.C5DatBatVolt.Text = "BatV"
        Me.C5DatBatVolt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5DataChrState
        '
        Me.C5DataChrState.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5DataChrState.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C5DataChrState.ForeColor = System.Drawing.Color.DarkBlue
        Me.C5DataChrState.Location = New System.Drawing.Point(121, 16)
        Me.C5DataChrState.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C5DataChrState.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C5DataChrState.Name = "C5DataChrState"
        Me.C5DataChrState.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C5DataChrState.Size = New System.Drawing.Size(69, 13)
        Me.C5DataChrState.TabIndex = 104
        Me.C5DataChrState.Text = "ChrState"
        Me.C5DataChrState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C5L0
        '
        Me.C5L0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C5L0.AutoSize = True
        Me.C5L0.BackColor = System.Drawing.Color.DarkGray
        Me.C5L0.ForeColor = System.Drawing.Color.Black
        Me.C5L0.Location = New System.Drawing.Point(59, 0)
        Me.C5L0.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C5L0.Name = "C5L0"
        Me.C5L0.Size = New System.Drawing.Size(56, 13)
        Me.C5L0.TabIndex = 112
        Me.C5L0.Text = "Wb Amps"
        Me.C5L0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Classic6GroupBox
        '
        Me.Classic6GroupBox.AutoSize = True
        Me.Classic6GroupBox.Controls.Add(Me.ConectLedBox6)
        Me.Classic6GroupBox.Controls.Add(Me.TableLayoutPanel9)
        Me.Classic6GroupBox.ForeColor = System.Drawing.Color.Lavender
        Me.Classic6GroupBox.Location = New System.Drawing.Point(3, 514)
        Me.Classic6GroupBox.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Classic6GroupBox.MinimumSize = New System.Drawing.Size(0, 67)
        Me.Classic6GroupBox.Name = "Classic6GroupBox"
        Me.Classic6GroupBox.Size = New System.Drawing.Size(714, 67)
        Me.Classic6GroupBox.TabIndex = 110
        Me.Classic6GroupBox.TabStop = False
        Me.Classic6GroupBox.Text = "Classic Six"
        Me.Classic6GroupBox.Visible = False
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.AutoSize = True
        Me.TableLayoutPanel9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel9.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel9.ColumnCount = 13
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.Controls.Add(Me.C6L7, 12, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.CL6AUG_TableLayoutPanel, 9, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.C6L5, 8, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.C6L4, 7, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.AUXC6Label, 9, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.C6L3, 6, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.C6L2, 5, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.C6L1, 4, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.C6Data1, 4, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.C6Data5, 8, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.C6Data3, 6, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.C6Data4, 7, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.C6Data2, 5, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.C6L6, 11, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.C6Data6, 11, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.C6Data7, 12, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.C6LBatv, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.C6LChrgStatLab, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.C6DatBatVolt, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.C6DataChrState, 2, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.C6L0, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.C6Data0Wb, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.C6DataWbAhRemaing, 3, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.C6WbJrAmpHourRemaingLabel, 3, 0)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(13, 27)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(695, 30)
        Me.TableLayoutPanel9.TabIndex = 106
        '
        'C6L7
        '
        Me.C6L7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6L7.AutoSize = True
        Me.C6L7.BackColor = System.Drawing.Color.DarkGray
        Me.C6L7.ForeColor = System.Drawing.Color.Black
        Me.C6L7.Location = New System.Drawing.Point(649, 0)
        Me.C6L7.Name = "C6L7"
        Me.C6L7.Size = New System.Drawing.Size(43, 13)
        Me.C6L7.TabIndex = 104
        Me.C6L7.Text = "Label7"
        Me.C6L7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL6AUG_TableLayoutPanel
        '
        Me.CL6AUG_TableLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CL6AUG_TableLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.CL6AUG_TableLayoutPanel.ColumnCount = 2
        Me.CL6AUG_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL6AUG_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL6AUG_TableLayoutPanel.Controls.Add(Me.AUX2LedRedC6Box, 1, 0)
        Me.CL6AUG_TableLayoutPanel.Controls.Add(Me.AUX1LedRedC6Box, 0, 0)
        Me.CL6AUG_TableLayoutPanel.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL6AUG_TableLayoutPanel.Location = New System.Drawing.Point(529, 15)
        Me.CL6AUG_TableLayoutPanel.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CL6AUG_TableLayoutPanel.Name = "CL6AUG_TableLayoutPanel"
        Me.CL6AUG_TableLayoutPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CL6AUG_TableLayoutPanel.RowCount = 1
        Me.CL6AUG_TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.CL6AUG_TableLayoutPanel.Size = New System.Drawing.Size(64, 14)
        Me.CL6AUG_TableLayoutPanel.TabIndex = 106
        '
        'C6L5
        '
        Me.C6L5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6L5.AutoSize = True
        Me.C6L5.BackColor = System.Drawing.Color.DarkGray
        Me.C6L5.ForeColor = System.Drawing.Color.Black
        Me.C6L5.Location = New System.Drawing.Point(476, 0)
        Me.C6L5.Name = "C6L5"
        Me.C6L5.Size = New System.Drawing.Size(50, 13)
        Me.C6L5.TabIndex = 8
        Me.C6L5.Text = "Label5"
        Me.C6L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6L4
        '
        Me.C6L4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6L4.AutoSize = True
        Me.C6L4.BackColor = System.Drawing.Color.DarkGray
        Me.C6L4.ForeColor = System.Drawing.Color.Black
        Me.C6L4.Location = New System.Drawing.Point(420, 0)
        Me.C6L4.Name = "C6L4"
        Me.C6L4.Size = New System.Drawing.Size(50, 13)
        Me.C6L4.TabIndex = 7
        Me.C6L4.Text = "Label4"
        Me.C6L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUXC6Label
        '
        Me.AUXC6Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUXC6Label.BackColor = System.Drawing.Color.DarkGray
        Me.AUXC6Label.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXC6Label.ForeColor = System.Drawing.Color.Black
        Me.AUXC6Label.Location = New System.Drawing.Point(532, 0)
        Me.AUXC6Label.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUXC6Label.Name = "AUXC6Label"
        Me.AUXC6Label.Size = New System.Drawing.Size(58, 13)
        Me.AUXC6Label.TabIndex = 101
        Me.AUXC6Label.Text = "1.AUX.2"
        Me.AUXC6Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6L3
        '
        Me.C6L3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6L3.AutoSize = True
        Me.C6L3.BackColor = System.Drawing.Color.DarkGray
        Me.C6L3.ForeColor = System.Drawing.Color.Black
        Me.C6L3.Location = New System.Drawing.Point(364, 0)
        Me.C6L3.Name = "C6L3"
        Me.C6L3.Size = New System.Drawing.Size(50, 13)
        Me.C6L3.TabIndex = 6
        Me.C6L3.Text = "Label3"
        Me.C6L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6L2
        '
        Me.C6L2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6L2.AutoSize = True
        Me.C6L2.BackColor = System.Drawing.Color.DarkGray
        Me.C6L2.ForeColor = System.Drawing.Color.Black
        Me.C6L2.Location = New System.Drawing.Point(308, 0)
        Me.C6L2.Name = "C6L2"
        Me.C6L2.Size = New System.Drawing.Size(50, 13)
        Me.C6L2.TabIndex = 5
        Me.C6L2.Text = "Label2"
        Me.C6L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6L1
        '
        Me.C6L1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6L1.AutoSize = True
        Me.C6L1.BackColor = System.Drawing.Color.DarkGray
        Me.C6L1.ForeColor = System.Drawing.Color.Black
        Me.C6L1.Location = New System.Drawing.Point(252, 0)
        Me.C6L1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C6L1.Name = "C6L1"
        Me.C6L1.Size = New System.Drawing.Size(50, 13)
        Me.C6L1.TabIndex = 4
        Me.C6L1.Text = "Label1"
        Me.C6L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6Data1
        '
        Me.C6Data1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6Data1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C6Data1.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6Data1.Location = New System.Drawing.Point(252, 16)
        Me.C6Data1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C6Data1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C6Data1.Name = "C6Data1"
        Me.C6Data1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C6Data1.Size = New System.Drawing.Size(50, 13)
        Me.C6Data1.TabIndex = 20
        Me.C6Data1.Text = "Dat1"
        Me.C6Data1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6Data5
        '
        Me.C6Data5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6Data5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C6Data5.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6Data5.Location = New System.Drawing.Point(476, 16)
        Me.C6Data5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C6Data5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C6Data5.Name = "C6Data5"
        Me.C6Data5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C6Data5.Size = New System.Drawing.Size(50, 13)
        Me.C6Data5.TabIndex = 16
        Me.C6Data5.Text = "Dat5"
        Me.C6Data5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6Data3
        '
        Me.C6Data3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6Data3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C6Data3.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6Data3.Location = New System.Drawing.Point(364, 16)
        Me.C6Data3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C6Data3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C6Data3.Name = "C6Data3"
        Me.C6Data3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C6Data3.Size = New System.Drawing.Size(50, 13)
        Me.C6Data3.TabIndex = 15
        Me.C6Data3.Text = "Dat3"
        Me.C6Data3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6Data4
        '
        Me.C6Data4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6Data4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C6Data4.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6Data4.Location = New System.Drawing.Point(420, 16)
        Me.C6Data4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C6Data4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C6Data4.Name = "C6Data4"
        Me.C6Data4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C6Data4.Size = New System.Drawing.Size(50, 13)
        Me.C6Data4.TabIndex = 14
        Me.C6Data4.Text = "Dat4"
        Me.C6Data4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6Data2
        '
        Me.C6Data2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6Data2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C6Data2.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6Data2.Location = New System.Drawing.Point(308, 16)
        Me.C6Data2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C6Data2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C6Data2.Name = "C6Data2"
        Me.C6Data2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C6Data2.Size = New System.Drawing.Size(50, 13)
        Me.C6Data2.TabIndex = 19
        Me.C6Data2.Text = "Dat2"
        Me.C6Data2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6L6
        '
        Me.C6L6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6L6.AutoSize = True
        Me.C6L6.BackColor = System.Drawing.Color.DarkGray
        Me.C6L6.ForeColor = System.Drawing.Color.Black
        Me.C6L6.Location = New System.Drawing.Point(596, 0)
        Me.C6L6.Name = "C6L6"
        Me.C6L6.Size = New System.Drawing.Size(47, 13)
        Me.C6L6.TabIndex = 9
        Me.C6L6.Text = "Label6"
        Me.C6L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6Data6
        '
        Me.C6Data6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6Data6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C6Data6.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6Data6.Location = New System.Drawing.Point(596, 16)
        Me.C6Data6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C6Data6.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C6Data6.Name = "C6Data6"
        Me.C6Data6.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C6Data6.Size = New System.Drawing.Size(47, 13)
        Me.C6Data6.TabIndex = 18
        Me.C6Data6.Text = "Dat6"
        Me.C6Data6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6Data7
        '
        Me.C6Data7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C6Data7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6Data7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C6Data7.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6Data7.Location = New System.Drawing.Point(649, 16)
        Me.C6Data7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C6Data7.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C6Data7.Name = "C6Data7"
        Me.C6Data7.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C6Data7.Size = New System.Drawing.Size(43, 13)
        Me.C6Data7.TabIndex = 107
        Me.C6Data7.Text = "Dat7"
        Me.C6Data7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6LBatv
        '
        Me.C6LBatv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6LBatv.AutoSize = True
        Me.C6LBatv.BackColor = System.Drawing.Color.DarkGray
        Me.C6LBatv.ForeColor = System.Drawing.Color.Black
        Me.C6LBatv.Location = New System.Drawing.Point(3, 0)
        Me.C6LBatv.Name = "C6LBatv"
        Me.C6LBatv.Size = New System.Drawing.Size(50, 13)
        Me.C6LBatv.TabIndex = 108
        Me.C6LBatv.Text = "Bat V"
        Me.C6LBatv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6LChrgStatLab
        '
        Me.C6LChrgStatLab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6LChrgStatLab.AutoSize = True
        Me.C6LChrgStatLab.BackColor = System.Drawing.Color.DarkGray
        Me.C6LChrgStatLab.ForeColor = System.Drawing.Color.Black
        Me.C6LChrgStatLab.Location = New System.Drawing.Point(121, 0)
        Me.C6LChrgStatLab.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C6LChrgStatLab.Name = "C6LChrgStatLab"
        Me.C6LChrgStatLab.Size = New System.Drawing.Size(69, 13)
        Me.C6LChrgStatLab.TabIndex = 110
        Me.C6LChrgStatLab.Text = "Charge State"
        Me.C6LChrgStatLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6DatBatVolt
        '
        Me.C6DatBatVolt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6DatBatVolt.AutoSize = True
        Me.C6DatBatVolt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C6DatBatVolt.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6DatBatVolt.Location = New System.Drawing.Point(3, 16)
        Me.C6DatBatVolt.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C6DatBatVolt.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C6DatBatVolt.Name = "C6DatBatVolt"
        Me.C6DatBatVolt.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C6DatBatVolt.Size = New System.Drawing.Size(50, 13)
        Me.C6DatBatVolt.TabIndex = 109
        Me.C6DatBatVolt.Text = "BatV"
        Me.C6DatBatVolt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6DataChrState
        '
        Me.C6DataChrState.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6DataChrState.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C6DataChrState.ForeColor = System.Drawing.Color.DarkBlue
        Me.C6DataChrState.Location = New System.Drawing.Point(121, 16)
        Me.C6DataChrState.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C6DataChrState.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C6DataChrState.Name = "C6DataChrState"
        Me.C6DataChrState.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C6DataChrState.Size = New System.Drawing.Size(69, 13)
        Me.C6DataChrState.TabIndex = 104
        Me.C6DataChrState.Text = "ChrState"
        Me.C6DataChrState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C6L0
        '
        Me.C6L0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C6L0.AutoSize = True
        Me.C6L0.BackColor = System.Drawing.Color.DarkGray
        Me.C6L0.ForeColor = System.Drawing.Color.Black
        Me.C6L0.Location = New System.Drawing.Point(59, 0)
        Me.C6L0.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C6L0.Name = "C6L0"
        Me.C6L0.Size = New System.Drawing.Size(56, 13)
        Me.C6L0.TabIndex = 112
        Me.C6L0.Text = "Wb Amps"
        Me.C6L0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Classic7GroupBox
        '
        Me.Classic7GroupBox.AutoSize = True
        Me.Classic7GroupBox.Controls.Add(Me.ConectLedBox7)
        Me.Classic7GroupBox.Controls.Add(Me.TableLayoutPanel11)
        Me.Classic7GroupBox.ForeColor = System.Drawing.Color.Lavender
        Me.Classic7GroupBox.Location = New System.Drawing.Point(3, 587)
        Me.Classic7GroupBox.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Classic7GroupBox.MinimumSize = New System.Drawing.Size(0, 67)
        Me.Classic7GroupBox.Name = "Classic7GroupBox"
        Me.Classic7GroupBox.Size = New System.Drawing.Size(714, 67)
        Me.Classic7GroupBox.TabIndex = 111
        Me.Classic7GroupBox.TabStop = False
        Me.Classic7GroupBox.Text = "Classic Seven"
        Me.Classic7GroupBox.Visible = False
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.AutoSize = True
        Me.TableLayoutPanel11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel11.ColumnCount = 13
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.Controls.Add(Me.C7L7, 12, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.CL7AUG_TableLayoutPanel, 9, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.C7L5, 8, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.C7L4, 7, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.AUXC7Label, 9, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.C7L3, 6, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.C7L2, 5, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.C7L1, 4, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.C7Data1, 4, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.C7Data5, 8, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.C7Data3, 6, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.C7Data4, 7, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.C7Data2, 5, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.C7L6, 11, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.C7Data6, 11, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.C7Data7, 12, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.C7LBatv, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.C7LChrgStatLab, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.C7DatBatVolt, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.C7DataChrState, 2, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.C7L0, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.C7Data0Wb, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.C7DataWbAhRemaing, 3, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.C7WbJrAmpHourRemaingLabel, 3, 0)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(13, 26)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(695, 30)
        Me.TableLayoutPanel11.TabIndex = 106
        '
        'C7L7
        '
        Me.C7L7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7L7.AutoSize = True
        Me.C7L7.BackColor = System.Drawing.Color.DarkGray
        Me.C7L7.ForeColor = System.Drawing.Color.Black
        Me.C7L7.Location = New System.Drawing.Point(649, 0)
        Me.C7L7.Name = "C7L7"
        Me.C7L7.Size = New System.Drawing.Size(43, 13)
        Me.C7L7.TabIndex = 104
        Me.C7L7.Text = "Label7"
        Me.C7L7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL7AUG_TableLayoutPanel
        '
        Me.CL7AUG_TableLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CL7AUG_TableLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.CL7AUG_TableLayoutPanel.ColumnCount = 2
        Me.CL7AUG_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL7AUG_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL7AUG_TableLayoutPanel.Controls.Add(Me.AUX2LedRedC7Box, 1, 0)
        Me.CL7AUG_TableLayoutPanel.Controls.Add(Me.AUX1LedRedC7Box, 0, 0)
        Me.CL7AUG_TableLayoutPanel.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL7AUG_TableLayoutPanel.Location = New System.Drawing.Point(529, 15)
        Me.CL7AUG_TableLayoutPanel.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CL7AUG_TableLayoutPanel.Name = "CL7AUG_TableLayoutPanel"
        Me.CL7AUG_TableLayoutPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CL7AUG_TableLayoutPanel.RowCount = 1
        Me.CL7AUG_TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.CL7AUG_TableLayoutPanel.Size = New System.Drawing.Size(64, 14)
        Me.CL7AUG_TableLayoutPanel.TabIndex = 106
        '
        'C7L5
        '
        Me.C7L5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7L5.AutoSize = True
        Me.C7L5.BackColor = System.Drawing.Color.DarkGray
        Me.C7L5.ForeColor = System.Drawing.Color.Black
        Me.C7L5.Location = New System.Drawing.Point(476, 0)
        Me.C7L5.Name = "C7L5"
        Me.C7L5.Size = New System.Drawing.Size(50, 13)
        Me.C7L5.TabIndex = 8
        Me.C7L5.Text = "Label5"
        Me.C7L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7L4
        '
        Me.C7L4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7L4.AutoSize = True
        Me.C7L4.BackColor = System.Drawing.Color.DarkGray
        Me.C7L4.ForeColor = System.Drawing.Color.Black
        Me.C7L4.Location = New System.Drawing.Point(420, 0)
        Me.C7L4.Name = "C7L4"
        Me.C7L4.Size = New System.Drawing.Size(50, 13)
        Me.C7L4.TabIndex = 7
        Me.C7L4.Text = "Label4"
        Me.C7L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUXC7Label
        '
        Me.AUXC7Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUXC7Label.BackColor = System.Drawing.Color.DarkGray
        Me.AUXC7Label.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXC7Label.ForeColor = System.Drawing.Color.Black
        Me.AUXC7Label.Location = New System.Drawing.Point(532, 0)
        Me.AUXC7Label.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUXC7Label.Name = "AUXC7Label"
        Me.AUXC7Label.Size = New System.Drawing.Size(58, 13)
        Me.AUXC7Label.TabIndex = 101
        Me.AUXC7Label.Text = "1.AUX.2"
        Me.AUXC7Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7L3
        '
        Me.C7L3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7L3.AutoSize = True
        Me.C7L3.BackColor = System.Drawing.Color.DarkGray
        Me.C7L3.ForeColor = System.Drawing.Color.Black
        Me.C7L3.Location = New System.Drawing.Point(364, 0)
        Me.C7L3.Name = "C7L3"
        Me.C7L3.Size = New System.Drawing.Size(50, 13)
        Me.C7L3.TabIndex = 6
        Me.C7L3.Text = "Label3"
        Me.C7L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7L2
        '
        Me.C7L2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7L2.AutoSize = True
        Me.C7L2.BackColor = System.Drawing.Color.DarkGray
        Me.C7L2.ForeColor = System.Drawing.Color.Black
        Me.C7L2.Location = New System.Drawing.Point(308, 0)
        Me.C7L2.Name = "C7L2"
        Me.C7L2.Size = New System.Drawing.Size(50, 13)
        Me.C7L2.TabIndex = 5
        Me.C7L2.Text = "Label2"
        Me.C7L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7L1
        '
        Me.C7L1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7L1.AutoSize = True
        Me.C7L1.BackColor = System.Drawing.Color.DarkGray
        Me.C7L1.ForeColor = System.Drawing.Color.Black
        Me.C7L1.Location = New System.Drawing.Point(252, 0)
        Me.C7L1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C7L1.Name = "C7L1"
        Me.C7L1.Size = New System.Drawing.Size(50, 13)
        Me.C7L1.TabIndex = 4
        Me.C7L1.Text = "Label1"
        Me.C7L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7Data1
        '
        Me.C7Data1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7Data1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C7Data1.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7Data1.Location = New System.Drawing.Point(252, 16)
        Me.C7Data1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C7Data1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C7Data1.Name = "C7Data1"
        Me.C7Data1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C7Data1.Size = New System.Drawing.Size(50, 13)
        Me.C7Data1.TabIndex = 20
        Me.C7Data1.Text = "Dat1"
        Me.C7Data1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7Data5
        '
        Me.C7Data5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7Data5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C7Data5.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7Data5.Location = New System.Drawing.Point(476, 16)
        Me.C7Data5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C7Data5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C7Data5.Name = "C7Data5"
        Me.C7Data5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C7Data5.Size = New System.Drawing.Size(50, 13)
        Me.C7Data5.TabIndex = 16
        Me.C7Data5.Text = "Dat5"
        Me.C7Data5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7Data3
        '
        Me.C7Data3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7Data3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C7Data3.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7Data3.Location = New System.Drawing.Point(364, 16)
        Me.C7Data3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C7Data3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C7Data3.Name = "C7Data3"
        Me.C7Data3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C7Data3.Size = New System.Drawing.Size(50, 13)
        Me.C7Data3.TabIndex = 15
        Me.C7Data3.Text = "Dat3"
        Me.C7Data3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7Data4
        '
        Me.C7Data4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7Data4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C7Data4.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7Data4.Location = New System.Drawing.Point(420, 16)
        Me.C7Data4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C7Data4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C7Data4.Name = "C7Data4"
        Me.C7Data4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C7Data4.Size = New System.Drawing.Size(50, 13)
        Me.C7Data4.TabIndex = 14
        Me.C7Data4.Text = "Dat4"
        Me.C7Data4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7Data2
        '
        Me.C7Data2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7Data2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C7Data2.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7Data2.Location = New System.Drawing.Point(308, 16)
        Me.C7Data2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C7Data2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C7Data2.Name = "C7Data2"
        Me.C7Data2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C7Data2.Size = New System.Drawing.Size(50, 13)
        Me.C7Data2.TabIndex = 19
        Me.C7Data2.Text = "Dat2"
        Me.C7Data2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7L6
        '
        Me.C7L6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7L6.AutoSize = True
        Me.C7L6.BackColor = System.Drawing.Color.DarkGray
        Me.C7L6.ForeColor = System.Drawing.Color.Black
        Me.C7L6.Location = New System.Drawing.Point(596, 0)
        Me.C7L6.Name = "C7L6"
        Me.C7L6.Size = New System.Drawing.Size(47, 13)
        Me.C7L6.TabIndex = 9
        Me.C7L6.Text = "Label6"
        Me.C7L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7Data6
        '
        Me.C7Data6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7Data6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C7Data6.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7Data6.Location = New System.Drawing.Point(596, 16)
        Me.C7Data6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C7Data6.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C7Data6.Name = "C7Data6"
        Me.C7Data6.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C7Data6.Size = New System.Drawing.Size(47, 13)
        Me.C7Data6.TabIndex = 18
        Me.C7Data6.Text = "Dat6"
        Me.C7Data6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7Data7
        '
        Me.C7Data7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C7Data7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7Data7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C7Data7.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7Data7.Location = New System.Drawing.Point(649, 16)
        Me.C7Data7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C7Data7.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C7Data7.Name = "C7Data7"
        Me.C7Data7.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C7Data7.Size = New System.Drawing.Size(43, 13)
        Me.C7Data7.TabIndex = 107
        Me.C7Data7.Text = "Dat7"
        Me.C7Data7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7LBatv
        '
        Me.C7LBatv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7LBatv.AutoSize = True
        Me.C7LBatv.BackColor = System.Drawing.Color.DarkGray
        Me.C7LBatv.ForeColor = System.Drawing.Color.Black
        Me.C7LBatv.Location = New System.Drawing.Point(3, 0)
        Me.C7LBatv.Name = "C7LBatv"
        Me.C7LBatv.Size = New System.Drawing.Size(50, 13)
        Me.C7LBatv.TabIndex = 108
        Me.C7LBatv.Text = "Bat V"
        Me.C7LBatv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7LChrgStatLab
        '
        Me.C7LChrgStatLab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7LChrgStatLab.AutoSize = True
        Me.C7LChrgStatLab.BackColor = System.Drawing.Color.DarkGray
        Me.C7LChrgStatLab.ForeColor = System.Drawing.Color.Black
        Me.C7LChrgStatLab.Location = New System.Drawing.Point(121, 0)
        Me.C7LChrgStatLab.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C7LChrgStatLab.Name = "C7LChrgStatLab"
        Me.C7LChrgStatLab.Size = New System.Drawing.Size(69, 13)
        Me.C7LChrgStatLab.TabIndex = 110
        Me.C7LChrgStatLab.Text = "Charge State"
        Me.C7LChrgStatLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7DatBatVolt
        '
        Me.C7DatBatVolt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7DatBatVolt.AutoSize = True
        Me.C7DatBatVolt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C7DatBatVolt.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7DatBatVolt.Location = New System.Drawing.Point(3, 16)
        Me.C7DatBatVolt.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C7DatBatVolt.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C7DatBatVolt.Name = "C7DatBatVolt"
        Me.C7DatBatVolt.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C7DatBatVolt.Size = New System.Drawing.Size(50, 13)
        Me.C7DatBatVolt.TabIndex = 109
        Me.C7DatBatVolt.Text = "BatV"
        Me.C7DatBatVolt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7DataChrState
        '
        Me.C7DataChrState.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7DataChrState.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C7DataChrState.ForeColor = System.Drawing.Color.DarkBlue
        Me.C7DataChrState.Location = New System.Drawing.Point(121, 16)
        Me.C7DataChrState.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C7DataChrState.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C7DataChrState.Name = "C7DataChrState"
        Me.C7DataChrState.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C7DataChrState.Size = New System.Drawing.Size(69, 13)
        Me.C7DataChrState.TabIndex = 104
        Me.C7DataChrState.Text = "ChrState"
        Me.C7DataChrState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C7L0
        '
        Me.C7L0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C7L0.AutoSize = True
        Me.C7L0.BackColor = System.Drawing.Color.DarkGray
        Me.C7L0.ForeColor = System.Drawing.Color.Black
        Me.C7L0.Location = New System.Drawing.Point(59, 0)
        Me.C7L0.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C7L0.Name = "C7L0"
        Me.C7L0.Size = New System.Drawing.Size(56, 13)
        Me.C7L0.TabIndex = 112
    End Sub

End Class
