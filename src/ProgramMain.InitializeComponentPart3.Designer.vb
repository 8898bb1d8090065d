Partial Class ProgramMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgramMain))
        Me.TableLayoutPanelC3.Controls.Add(Me.C3LBatv, 0, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3LChrgStatLab, 2, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3DatBatVolt, 0, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3DataChrState, 2, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L0, 1, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data0Wb, 1, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3WbJrAmpHourRemaingLabel, 3, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3DataWbAhRemaing, 3, 1)
        Me.TableLayoutPanelC3.Location = New System.Drawing.Point(12, 26)
        Me.TableLayoutPanelC3.Name = "TableLayoutPanelC3"
        Me.TableLayoutPanelC3.RowCount = 2
        Me.TableLayoutPanelC3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC3.Size = New System.Drawing.Size(695, 30)
        Me.TableLayoutPanelC3.TabIndex = 4
        '
        'C3L7
        '
        Me.C3L7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L7.AutoSize = True
        Me.C3L7.BackColor = System.Drawing.Color.DarkGray
        Me.C3L7.ForeColor = System.Drawing.Color.Black
        Me.C3L7.Location = New System.Drawing.Point(649, 0)
        Me.C3L7.Name = "C3L7"
        Me.C3L7.Size = New System.Drawing.Size(43, 13)
        Me.C3L7.TabIndex = 104
        Me.C3L7.Text = "Label7"
        Me.C3L7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL3AUG_TableLayoutPanel
        '
        Me.CL3AUG_TableLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CL3AUG_TableLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.CL3AUG_TableLayoutPanel.ColumnCount = 2
        Me.CL3AUG_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL3AUG_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL3AUG_TableLayoutPanel.Controls.Add(Me.AUX2LedRedC3Box, 1, 0)
        Me.CL3AUG_TableLayoutPanel.Controls.Add(Me.AUX1LedRedC3Box, 0, 0)
        Me.CL3AUG_TableLayoutPanel.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL3AUG_TableLayoutPanel.Location = New System.Drawing.Point(529, 15)
        Me.CL3AUG_TableLayoutPanel.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CL3AUG_TableLayoutPanel.Name = "CL3AUG_TableLayoutPanel"
        Me.CL3AUG_TableLayoutPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CL3AUG_TableLayoutPanel.RowCount = 1
        Me.CL3AUG_TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.CL3AUG_TableLayoutPanel.Size = New System.Drawing.Size(64, 14)
        Me.CL3AUG_TableLayoutPanel.TabIndex = 106
        '
        'AUX2LedRedC3Box
        '
        Me.AUX2LedRedC3Box.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUX2LedRedC3Box.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_red
        Me.AUX2LedRedC3Box.Location = New System.Drawing.Point(47, 2)
        Me.AUX2LedRedC3Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX2LedRedC3Box.Name = "AUX2LedRedC3Box"
        Me.AUX2LedRedC3Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX2LedRedC3Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX2LedRedC3Box.TabIndex = 101
        Me.AUX2LedRedC3Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX2LedRedC3Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Greay =WbJr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'AUX1LedRedC3Box
        '
        Me.AUX1LedRedC3Box.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_red
        Me.AUX1LedRedC3Box.Location = New System.Drawing.Point(5, 2)
        Me.AUX1LedRedC3Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX1LedRedC3Box.Name = "AUX1LedRedC3Box"
        Me.AUX1LedRedC3Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX1LedRedC3Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX1LedRedC3Box.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUX1LedRedC3Box.TabIndex = 101
        Me.AUX1LedRedC3Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX1LedRedC3Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active")
        '
        'C3L5
        '
        Me.C3L5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L5.AutoSize = True
        Me.C3L5.BackColor = System.Drawing.Color.DarkGray
        Me.C3L5.ForeColor = System.Drawing.Color.Black
        Me.C3L5.Location = New System.Drawing.Point(476, 0)
        Me.C3L5.Name = "C3L5"
        Me.C3L5.Size = New System.Drawing.Size(50, 13)
        Me.C3L5.TabIndex = 8
        Me.C3L5.Text = "Label5"
        Me.C3L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L4
        '
        Me.C3L4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L4.AutoSize = True
        Me.C3L4.BackColor = System.Drawing.Color.DarkGray
        Me.C3L4.ForeColor = System.Drawing.Color.Black
        Me.C3L4.Location = New System.Drawing.Point(420, 0)
        Me.C3L4.Name = "C3L4"
        Me.C3L4.Size = New System.Drawing.Size(50, 13)
        Me.C3L4.TabIndex = 7
        Me.C3L4.Text = "Label4"
        Me.C3L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUXC3Label
        '
        Me.AUXC3Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUXC3Label.BackColor = System.Drawing.Color.DarkGray
        Me.AUXC3Label.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXC3Label.ForeColor = System.Drawing.Color.Black
        Me.AUXC3Label.Location = New System.Drawing.Point(532, 0)
        Me.AUXC3Label.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUXC3Label.Name = "AUXC3Label"
        Me.AUXC3Label.Size = New System.Drawing.Size(58, 13)
        Me.AUXC3Label.TabIndex = 101
        Me.AUXC3Label.Text = "1.AUX.2"
        Me.AUXC3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L3
        '
        Me.C3L3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L3.AutoSize = True
        Me.C3L3.BackColor = System.Drawing.Color.DarkGray
        Me.C3L3.ForeColor = System.Drawing.Color.Black
        Me.C3L3.Location = New System.Drawing.Point(364, 0)
        Me.C3L3.Name = "C3L3"
        Me.C3L3.Size = New System.Drawing.Size(50, 13)
        Me.C3L3.TabIndex = 6
        Me.C3L3.Text = "Label3"
        Me.C3L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L2
        '
        Me.C3L2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L2.AutoSize = True
        Me.C3L2.BackColor = System.Drawing.Color.DarkGray
        Me.C3L2.ForeColor = System.Drawing.Color.Black
        Me.C3L2.Location = New System.Drawing.Point(308, 0)
        Me.C3L2.Name = "C3L2"
        Me.C3L2.Size = New System.Drawing.Size(50, 13)
        Me.C3L2.TabIndex = 5
        Me.C3L2.Text = "Label2"
        Me.C3L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L1
        '
        Me.C3L1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L1.AutoSize = True
        Me.C3L1.BackColor = System.Drawing.Color.DarkGray
        Me.C3L1.ForeColor = System.Drawing.Color.Black
        Me.C3L1.Location = New System.Drawing.Point(252, 0)
        Me.C3L1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C3L1.Name = "C3L1"
        Me.C3L1.Size = New System.Drawing.Size(50, 13)
        Me.C3L1.TabIndex = 4
        Me.C3L1.Text = "Label1"
        Me.C3L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data1
        '
        Me.C3Data1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data1.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data1.Location = New System.Drawing.Point(252, 16)
        Me.C3Data1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data1.Name = "C3Data1"
        Me.C3Data1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data1.Size = New System.Drawing.Size(50, 13)
        Me.C3Data1.TabIndex = 20
        Me.C3Data1.Text = "Dat1"
        Me.C3Data1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data5
        '
        Me.C3Data5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data5.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data5.Location = New System.Drawing.Point(476, 16)
        Me.C3Data5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data5.Name = "C3Data5"
        Me.C3Data5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data5.Size = New System.Drawing.Size(50, 13)
        Me.C3Data5.TabIndex = 16
        Me.C3Data5.Text = "Dat5"
        Me.C3Data5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data3
        '
        Me.C3Data3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data3.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data3.Location = New System.Drawing.Point(364, 16)
        Me.C3Data3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data3.Name = "C3Data3"
        Me.C3Data3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data3.Size = New System.Drawing.Size(50, 13)
        Me.C3Data3.TabIndex = 15
        Me.C3Data3.Text = "Dat3"
        Me.C3Data3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data4
        '
        Me.C3Data4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data4.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data4.Location = New System.Drawing.Point(420, 16)
        Me.C3Data4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data4.Name = "C3Data4"
        Me.C3Data4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data4.Size = New System.Drawing.Size(50, 13)
        Me.C3Data4.TabIndex = 14
        Me.C3Data4.Text = "Dat4"
        Me.C3Data4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data2
        '
        Me.C3Data2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data2.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data2.Location = New System.Drawing.Point(308, 16)
        Me.C3Data2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data2.Name = "C3Data2"
        Me.C3Data2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data2.Size = New System.Drawing.Size(50, 13)
        Me.C3Data2.TabIndex = 19
        Me.C3Data2.Text = "Dat2"
        Me.C3Data2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L6
        '
        Me.C3L6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L6.AutoSize = True
        Me.C3L6.BackColor = System.Drawing.Color.DarkGray
        Me.C3L6.ForeColor = System.Drawing.Color.Black
        Me.C3L6.Location = New System.Drawing.Point(596, 0)
        Me.C3L6.Name = "C3L6"
        Me.C3L6.Size = New System.Drawing.Size(47, 13)
        Me.C3L6.TabIndex = 9
        Me.C3L6.Text = "Label6"
        Me.C3L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data6
        '
        Me.C3Data6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data6.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data6.Location = New System.Drawing.Point(596, 16)
        Me.C3Data6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data6.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C3Data6.Name = "C3Data6"
        Me.C3Data6.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data6.Size = New System.Drawing.Size(47, 13)
        Me.C3Data6.TabIndex = 18
        Me.C3Data6.Text = "Dat6"
        Me.C3Data6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data7
        '
        Me.C3Data7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C3Data7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data7.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data7.Location = New System.Drawing.Point(649, 16)
        Me.C3Data7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data7.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C3Data7.Name = "C3Data7"
        Me.C3Data7.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data7.Size = New System.Drawing.Size(43, 13)
        Me.C3Data7.TabIndex = 107
        Me.C3Data7.Text = "Dat7"
        Me.C3Data7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3LBatv
        '
        Me.C3LBatv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3LBatv.AutoSize = True
        Me.C3LBatv.BackColor = System.Drawing.Color.DarkGray
        Me.C3LBatv.ForeColor = System.Drawing.Color.Black
        Me.C3LBatv.Location = New System.Drawing.Point(3, 0)
        Me.C3LBatv.Name = "C3LBatv"
        Me.C3LBatv.Size = New System.Drawing.Size(50, 13)
        Me.C3LBatv.TabIndex = 108
        Me.C3LBatv.Text = "Bat V"
        Me.C3LBatv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3LChrgStatLab
        '
        Me.C3LChrgStatLab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3LChrgStatLab.AutoSize = True
        Me.C3LChrgStatLab.BackColor = System.Drawing.Color.DarkGray
        Me.C3LChrgStatLab.ForeColor = System.Drawing.Color.Black
        Me.C3LChrgStatLab.Location = New System.Drawing.Point(121, 0)
        Me.C3LChrgStatLab.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C3LChrgStatLab.Name = "C3LChrgStatLab"
        Me.C3LChrgStatLab.Size = New System.Drawing.Size(69, 13)
        Me.C3LChrgStatLab.TabIndex = 110
        Me.C3LChrgStatLab.Text = "Charge State"
        Me.C3LChrgStatLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3DatBatVolt
        '
        Me.C3DatBatVolt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3DatBatVolt.AutoSize = True
        Me.C3DatBatVolt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3DatBatVolt.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3DatBatVolt.Location = New System.Drawing.Point(3, 16)
        Me.C3DatBatVolt.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3DatBatVolt.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3DatBatVolt.Name = "C3DatBatVolt"
        Me.C3DatBatVolt.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3DatBatVolt.Size = New System.Drawing.Size(50, 13)
        Me.C3DatBatVolt.TabIndex = 109
        Me.C3DatBatVolt.Text = "BatV"
        Me.C3DatBatVolt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3DataChrState
        '
        Me.C3DataChrState.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3DataChrState.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3DataChrState.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3DataChrState.Location = New System.Drawing.Point(121, 16)
        Me.C3DataChrState.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3DataChrState.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C3DataChrState.Name = "C3DataChrState"
        Me.C3DataChrState.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3DataChrState.Size = New System.Drawing.Size(69, 13)
        Me.C3DataChrState.TabIndex = 104
        Me.C3DataChrState.Text = "ChrState"
        Me.C3DataChrState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L0
        '
        Me.C3L0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L0.AutoSize = True
        Me.C3L0.BackColor = System.Drawing.Color.DarkGray
        Me.C3L0.ForeColor = System.Drawing.Color.Black
        Me.C3L0.Location = New System.Drawing.Point(59, 0)
        Me.C3L0.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C3L0.Name = "C3L0"
        Me.C3L0.Size = New System.Drawing.Size(56, 13)
        Me.C3L0.TabIndex = 112
        Me.C3L0.Text = "Wb Amps"
        Me.C3L0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3WbJrAmpHourRemaingLabel
        '
        Me.C3WbJrAmpHourRemaingLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3WbJrAmpHourRemaingLabel.AutoSize = True
        Me.C3WbJrAmpHourRemaingLabel.BackColor = System.Drawing.Color.DarkGray
        Me.C3WbJrAmpHourRemaingLabel.ForeColor = System.Drawing.Color.Black
        Me.C3WbJrAmpHourRemaingLabel.Location = New System.Drawing.Point(196, 0)
        Me.C3WbJrAmpHourRemaingLabel.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C3WbJrAmpHourRemaingLabel.Name = "C3WbJrAmpHourRemaingLabel"
        Me.C3WbJrAmpHourRemaingLabel.Size = New System.Drawing.Size(50, 13)
        Me.C3WbJrAmpHourRemaingLabel.TabIndex = 113
        Me.C3WbJrAmpHourRemaingLabel.Text = "Wb Rem"
        Me.C3WbJrAmpHourRemaingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C3WbJrAmpHourRemaingLabel, "WbJrAmpHourRemaing")
        '
        'C3DataWbAhRemaing
        '
        Me.C3DataWbAhRemaing.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3DataWbAhRemaing.AutoSize = True
        Me.C3DataWbAhRemaing.BackColor = System.Drawing.Color.LightGray
        Me.C3DataWbAhRemaing.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3DataWbAhRemaing.Location = New System.Drawing.Point(196, 16)
        Me.C3DataWbAhRemaing.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3DataWbAhRemaing.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3DataWbAhRemaing.Name = "C3DataWbAhRemaing"
        Me.C3DataWbAhRemaing.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3DataWbAhRemaing.Size = New System.Drawing.Size(50, 13)
        Me.C3DataWbAhRemaing.TabIndex = 114
        Me.C3DataWbAhRemaing.Text = "Ah Rem"
        Me.C3DataWbAhRemaing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C3DataWbAhRemaing, "WbJrAmpHourRemaing")
        '
        'ToolTipConnect
        '
        Me.ToolTipConnect.AutomaticDelay = 0
        Me.ToolTipConnect.AutoPopDelay = 5000
        Me.ToolTipConnect.InitialDelay = 450
        Me.ToolTipConnect.IsBalloon = True
        Me.ToolTipConnect.ReshowDelay = 1
        Me.ToolTipConnect.ShowAlways = True
        '
        'OutbackGroupBox1
        '
        Me.OutbackGroupBox1.AutoSize = True
        Me.OutbackGroupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OutbackGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.OutbackGroupBox1.Controls.Add(Me.ConectLedBoxOb)
        Me.OutbackGroupBox1.Controls.Add(Me.TableLayoutPanelOb)
        Me.OutbackGroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OutbackGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutbackGroupBox1.ForeColor = System.Drawing.Color.Lavender
        Me.OutbackGroupBox1.Location = New System.Drawing.Point(3, 149)
        Me.OutbackGroupBox1.MaximumSize = New System.Drawing.Size(0, 67)
        Me.OutbackGroupBox1.MinimumSize = New System.Drawing.Size(0, 67)
        Me.OutbackGroupBox1.Name = "OutbackGroupBox1"
        Me.OutbackGroupBox1.Size = New System.Drawing.Size(663, 67)
        Me.OutbackGroupBox1.TabIndex = 106
        Me.OutbackGroupBox1.TabStop = False
        Me.OutbackGroupBox1.Text = "Outback"
        Me.ToolTipConnect.SetToolTip(Me.OutbackGroupBox1, "Outback Data")
        Me.OutbackGroupBox1.Visible = False
        '
        'ConectLedBoxOb
        '
        Me.ConectLedBoxOb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBoxOb.Image = CType(resources.GetObject("ConectLedBoxOb.Image"), System.Drawing.Image)
        Me.ConectLedBoxOb.Location = New System.Drawing.Point(0, 25)
        Me.ConectLedBoxOb.Name = "ConectLedBoxOb"
        Me.ConectLedBoxOb.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBoxOb.Size = New System.Drawing.Size(15, 15)
        Me.ConectLedBoxOb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConectLedBoxOb.TabIndex = 105
        Me.ConectLedBoxOb.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConectLedBoxOb, "Device Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  = Update OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yellow  = Update" & _
                " Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TableLayoutPanelOb
        '
        Me.TableLayoutPanelOb.AutoSize = True
        Me.TableLayoutPanelOb.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelOb.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelOb.ColumnCount = 15
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelOb.Controls.Add(Me.ObBatVLabel, 6, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.AutoAcOnPictureBox, 3, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObLabel7, 13, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObLabel5, 9, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObLabel4, 8, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObLabel3, 7, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObData5, 9, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObData3, 7, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObData4, 8, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObLabel6, 12, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObData6, 12, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObData7, 13, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObStateLabel, 0, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObDataState, 0, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObVACINLabel, 4, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObDataVACIN, 4, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.AutoAcStatePictureBox, 3, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObLabel1, 5, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObLabel2, 2, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObData1, 5, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObData2, 2, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.AutoChargeOnCheckPictureBox, 1, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.AutoChargeOnOffPictureBox, 1, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObBatVData, 6, 1)
        Me.TableLayoutPanelOb.Location = New System.Drawing.Point(12, 26)
        Me.TableLayoutPanelOb.Name = "TableLayoutPanelOb"
        Me.TableLayoutPanelOb.RowCount = 2
        Me.TableLayoutPanelOb.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelOb.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelOb.Size = New System.Drawing.Size(645, 30)
        Me.TableLayoutPanelOb.TabIndex = 4
        '
        'ObBatVLabel
        '
        Me.ObBatVLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObBatVLabel.AutoSize = True
        Me.ObBatVLabel.BackColor = System.Drawing.Color.DarkGray
        Me.ObBatVLabel.ForeColor = System.Drawing.Color.Black
        Me.ObBatVLabel.Location = New System.Drawing.Point(272, 0)
        Me.ObBatVLabel.Name = "ObBatVLabel"
        Me.ObBatVLabel.Size = New System.Drawing.Size(44, 13)
        Me.ObBatVLabel.TabIndex = 115
        Me.ObBatVLabel.Text = "Bat V"
        Me.ObBatVLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoAcOnPictureBox
        '
        Me.AutoAcOnPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AutoAcOnPictureBox.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_none
        Me.AutoAcOnPictureBox.Location = New System.Drawing.Point(145, 1)
        Me.AutoAcOnPictureBox.Margin = New System.Windows.Forms.Padding(1)
        Me.AutoAcOnPictureBox.Name = "AutoAcOnPictureBox"
        Me.AutoAcOnPictureBox.Size = New System.Drawing.Size(11, 11)
        Me.AutoAcOnPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AutoAcOnPictureBox.TabIndex = 112
        Me.AutoAcOnPictureBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AutoAcOnPictureBox, "Auto Use AC Mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red = Auto Mode Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Auto" & _
                " Mode On")
        '
        'ObLabel7
        '
        Me.ObLabel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObLabel7.AutoSize = True
        Me.ObLabel7.BackColor = System.Drawing.Color.DarkGray
        Me.ObLabel7.ForeColor = System.Drawing.Color.Black
        Me.ObLabel7.Location = New System.Drawing.Point(570, 0)
        Me.ObLabel7.Name = "ObLabel7"
        Me.ObLabel7.Size = New System.Drawing.Size(52, 13)
        Me.ObLabel7.TabIndex = 104
        Me.ObLabel7.Text = "AuxTemp"
        Me.ObLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObLabel5
        '
        Me.ObLabel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObLabel5.AutoSize = True
        Me.ObLabel5.BackColor = System.Drawing.Color.DarkGray
        Me.ObLabel5.ForeColor = System.Drawing.Color.Black
        Me.ObLabel5.Location = New System.Drawing.Point(446, 0)
        Me.ObLabel5.Name = "ObLabel5"
        Me.ObLabel5.Size = New System.Drawing.Size(50, 13)
        Me.ObLabel5.TabIndex = 8
        Me.ObLabel5.Text = "Error"
        Me.ObLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ObLabel5, "0   None" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1   Low AC output voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2   Stacking error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4  " & _
                " Over temperature error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8   Low battery voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "16  Phase loss" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & _
                "2  High battery voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "64  AC output shorted" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "128 AC backfeed")
        '
        'ObLabel4
        '
        Me.ObLabel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObLabel4.AutoSize = True
        Me.ObLabel4.BackColor = System.Drawing.Color.DarkGray
        Me.ObLabel4.ForeColor = System.Drawing.Color.Black
        Me.ObLabel4.Location = New System.Drawing.Point(390, 0)
        Me.ObLabel4.Name = "ObLabel4"
        Me.ObLabel4.Size = New System.Drawing.Size(50, 13)
        Me.ObLabel4.TabIndex = 7
        Me.ObLabel4.Text = "Warning"
        Me.ObLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObLabel3
        '
        Me.ObLabel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObLabel3.AutoSize = True
        Me.ObLabel3.BackColor = System.Drawing.Color.DarkGray
        Me.ObLabel3.ForeColor = System.Drawing.Color.Black
        Me.ObLabel3.Location = New System.Drawing.Point(322, 0)
        Me.ObLabel3.MinimumSize = New System.Drawing.Size(62, 0)
        Me.ObLabel3.Name = "ObLabel3"
        Me.ObLabel3.Size = New System.Drawing.Size(62, 13)
        Me.ObLabel3.TabIndex = 6
        Me.ObLabel3.Text = "Charg A AC"
        Me.ObLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObData5
        '
        Me.ObData5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObData5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObData5.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObData5.Location = New System.Drawing.Point(446, 16)
        Me.ObData5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObData5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ObData5.Name = "ObData5"
        Me.ObData5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObData5.Size = New System.Drawing.Size(50, 13)
        Me.ObData5.TabIndex = 16
        Me.ObData5.Text = "Dat5"
        Me.ObData5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ObData5, resources.GetString("ObData5.ToolTip"))
        '
        'ObData3
        '
        Me.ObData3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObData3.AutoSize = True
        Me.ObData3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObData3.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObData3.Location = New System.Drawing.Point(322, 16)
        Me.ObData3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObData3.MinimumSize = New System.Drawing.Size(62, 0)
        Me.ObData3.Name = "ObData3"
        Me.ObData3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObData3.Size = New System.Drawing.Size(62, 13)
        Me.ObData3.TabIndex = 15
        Me.ObData3.Text = "Dat3"
        Me.ObData3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObData4
        '
        Me.ObData4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObData4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObData4.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObData4.Location = New System.Drawing.Point(390, 16)
        Me.ObData4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObData4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ObData4.Name = "ObData4"
        Me.ObData4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObData4.Size = New System.Drawing.Size(50, 13)
        Me.ObData4.TabIndex = 14
        Me.ObData4.Text = "Dat4"
        Me.ObData4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ObData4, resources.GetString("ObData4.ToolTip"))
        '
        'ObLabel6
        '
        Me.ObLabel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObLabel6.AutoSize = True
        Me.ObLabel6.BackColor = System.Drawing.Color.DarkGray
        Me.ObLabel6.ForeColor = System.Drawing.Color.Black
        Me.ObLabel6.Location = New System.Drawing.Point(502, 0)
        Me.ObLabel6.Name = "ObLabel6"
        Me.ObLabel6.Size = New System.Drawing.Size(62, 13)
        Me.ObLabel6.TabIndex = 9
        Me.ObLabel6.Text = "TranTemp"
        Me.ObLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObData6
        '
        Me.ObData6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObData6.AutoSize = True
        Me.ObData6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObData6.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObData6.Location = New System.Drawing.Point(502, 16)
        Me.ObData6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObData6.MinimumSize = New System.Drawing.Size(62, 0)
        Me.ObData6.Name = "ObData6"
        Me.ObData6.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObData6.Size = New System.Drawing.Size(62, 13)
        Me.ObData6.TabIndex = 18
        Me.ObData6.Text = "Dat6"
        Me.ObData6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObData7
        '
        Me.ObData7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ObData7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObData7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObData7.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObData7.Location = New System.Drawing.Point(570, 16)
        Me.ObData7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObData7.MinimumSize = New System.Drawing.Size(38, 0)
        Me.ObData7.Name = "ObData7"
        Me.ObData7.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObData7.Size = New System.Drawing.Size(52, 13)
        Me.ObData7.TabIndex = 107
        Me.ObData7.Text = "Dat7"
        Me.ObData7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObStateLabel
        '
        Me.ObStateLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObStateLabel.AutoSize = True
        Me.ObStateLabel.BackColor = System.Drawing.Color.DarkGray
        Me.ObStateLabel.ForeColor = System.Drawing.Color.Black
        Me.ObStateLabel.Location = New System.Drawing.Point(3, 0)
        Me.ObStateLabel.MaximumSize = New System.Drawing.Size(0, 44)
        Me.ObStateLabel.Name = "ObStateLabel"
        Me.ObStateLabel.Size = New System.Drawing.Size(69, 13)
        Me.ObStateLabel.TabIndex = 110
        Me.ObStateLabel.Text = "State"
        Me.ObStateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObDataState
        '
        Me.ObDataState.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObDataState.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObDataState.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObDataState.Location = New System.Drawing.Point(3, 16)
        Me.ObDataState.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObDataState.MinimumSize = New System.Drawing.Size(38, 0)
        Me.ObDataState.Name = "ObDataState"
        Me.ObDataState.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObDataState.Size = New System.Drawing.Size(69, 13)
        Me.ObDataState.TabIndex = 104
        Me.ObDataState.Text = "Ob State"
        Me.ObDataState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObVACINLabel
        '
        Me.ObVACINLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObVACINLabel.AutoSize = True
        Me.ObVACINLabel.BackColor = System.Drawing.Color.DarkGray
        Me.ObVACINLabel.ForeColor = System.Drawing.Color.Black
        Me.ObVACINLabel.Location = New System.Drawing.Point(160, 0)
        Me.ObVACINLabel.Name = "ObVACINLabel"
        Me.ObVACINLabel.Size = New System.Drawing.Size(50, 13)
        Me.ObVACINLabel.TabIndex = 108
        Me.ObVACINLabel.Text = "AC In V"
        Me.ObVACINLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObDataVACIN
        '
        Me.ObDataVACIN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObDataVACIN.AutoSize = True
        Me.ObDataVACIN.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObDataVACIN.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObDataVACIN.Location = New System.Drawing.Point(160, 16)
        Me.ObDataVACIN.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObDataVACIN.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ObDataVACIN.Name = "ObDataVACIN"
        Me.ObDataVACIN.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObDataVACIN.Size = New System.Drawing.Size(50, 13)
        Me.ObDataVACIN.TabIndex = 109
        Me.ObDataVACIN.Text = "VAC"
        Me.ObDataVACIN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoAcStatePictureBox
        '
        Me.AutoAcStatePictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AutoAcStatePictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AutoAcStatePictureBox.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_none
        Me.AutoAcStatePictureBox.Location = New System.Drawing.Point(145, 18)
        Me.AutoAcStatePictureBox.Margin = New System.Windows.Forms.Padding(1)
        Me.AutoAcStatePictureBox.Name = "AutoAcStatePictureBox"
        Me.AutoAcStatePictureBox.Size = New System.Drawing.Size(11, 11)
        Me.AutoAcStatePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AutoAcStatePictureBox.TabIndex = 111
        Me.AutoAcStatePictureBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AutoAcStatePictureBox, "Auto Use AC State" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yellow = Changing, " & _
                "Conditions met waiting on Delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red = Inverting Not useing AC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Us" & _
                "eing AC")
        '
        'ObLabel1
        '
        Me.ObLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObLabel1.AutoSize = True
        Me.ObLabel1.BackColor = System.Drawing.Color.DarkGray
        Me.ObLabel1.ForeColor = System.Drawing.Color.Black
        Me.ObLabel1.Location = New System.Drawing.Point(216, 0)
        Me.ObLabel1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.ObLabel1.Name = "ObLabel1"
        Me.ObLabel1.Size = New System.Drawing.Size(50, 13)
        Me.ObLabel1.TabIndex = 4
        Me.ObLabel1.Text = "Out Amp"
        Me.ObLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObLabel2
        '
        Me.ObLabel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObLabel2.AutoSize = True
        Me.ObLabel2.BackColor = System.Drawing.Color.DarkGray
        Me.ObLabel2.ForeColor = System.Drawing.Color.Black
        Me.ObLabel2.Location = New System.Drawing.Point(91, 0)
        Me.ObLabel2.Name = "ObLabel2"
        Me.ObLabel2.Size = New System.Drawing.Size(50, 13)
        Me.ObLabel2.TabIndex = 5
        Me.ObLabel2.Text = "Use AC"
        Me.ObLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObData1
        '
        Me.ObData1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObData1.AutoSize = True
        Me.ObData1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObData1.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObData1.Location = New System.Drawing.Point(216, 16)
        Me.ObData1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObData1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ObData1.Name = "ObData1"
        Me.ObData1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObData1.Size = New System.Drawing.Size(50, 13)
        Me.ObData1.TabIndex = 20
        Me.ObData1.Text = "Dat1"
        Me.ObData1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObData2
        '
        Me.ObData2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObData2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObData2.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObData2.Location = New System.Drawing.Point(91, 16)
        Me.ObData2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObData2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ObData2.Name = "ObData2"
        Me.ObData2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObData2.Size = New System.Drawing.Size(50, 13)
        Me.ObData2.TabIndex = 19
        Me.ObData2.Text = "Dat2"
        Me.ObData2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoChargeOnCheckPictureBox
        '
        Me.AutoChargeOnCheckPictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AutoChargeOnCheckPictureBox.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_none
        Me.AutoChargeOnCheckPictureBox.Location = New System.Drawing.Point(76, 1)
        Me.AutoChargeOnCheckPictureBox.Margin = New System.Windows.Forms.Padding(1)
        Me.AutoChargeOnCheckPictureBox.Name = "AutoChargeOnCheckPictureBox"
        Me.AutoChargeOnCheckPictureBox.Size = New System.Drawing.Size(11, 11)
        Me.AutoChargeOnCheckPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AutoChargeOnCheckPictureBox.TabIndex = 113
        Me.AutoChargeOnCheckPictureBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AutoChargeOnCheckPictureBox, "Program Auto Charge On/Use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red = Auto Charge Mode Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gree" & _
                "n = Auto Charge  Mode On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'AutoChargeOnOffPictureBox
        '
        Me.AutoChargeOnOffPictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AutoChargeOnOffPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AutoChargeOnOffPictureBox.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_none
        Me.AutoChargeOnOffPictureBox.Location = New System.Drawing.Point(76, 18)
        Me.AutoChargeOnOffPictureBox.Margin = New System.Windows.Forms.Padding(1)
        Me.AutoChargeOnOffPictureBox.Name = "AutoChargeOnOffPictureBox"
        Me.AutoChargeOnOffPictureBox.Size = New System.Drawing.Size(11, 11)
        Me.AutoChargeOnOffPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AutoChargeOnOffPictureBox.TabIndex = 114
        Me.AutoChargeOnOffPictureBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AutoChargeOnOffPictureBox, "Auto Use Charger State" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red = Not Chargeing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Charg" & _
                "eing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  =  Charging @ V, Count Down Timer Running")
        '
        'ObBatVData
        '
        Me.ObBatVData.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ObBatVData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObBatVData.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObBatVData.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObBatVData.Location = New System.Drawing.Point(272, 16)
        Me.ObBatVData.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObBatVData.MinimumSize = New System.Drawing.Size(38, 0)
        Me.ObBatVData.Name = "ObBatVData"
        Me.ObBatVData.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
    End Sub

End Class
