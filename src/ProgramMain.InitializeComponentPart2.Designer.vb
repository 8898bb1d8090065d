Partial Class ProgramMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgramMain))
        Me.ClassicAUX_Temp_Data.Margin = New System.Windows.Forms.Padding(5, 0, 5, 2)
        Me.ClassicAUX_Temp_Data.MinimumSize = New System.Drawing.Size(56, 0)
        Me.ClassicAUX_Temp_Data.Name = "ClassicAUX_Temp_Data"
        Me.ClassicAUX_Temp_Data.Size = New System.Drawing.Size(61, 13)
        Me.ClassicAUX_Temp_Data.TabIndex = 112
        Me.ClassicAUX_Temp_Data.Text = "Aux TempF"
        Me.ClassicAUX_Temp_Data.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ClassicAUX_Temp_Data, "C2, C3  or C4 Battery Tempture Probe  etc." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " See Settings")
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox2.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.auxtemp
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(1, 4)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0, 4, 0, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(69, 14)
        Me.PictureBox2.TabIndex = 113
        Me.PictureBox2.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.PictureBox2, "C2 , C3, C4  etc, Batt Tempture Probe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "See Settings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'StatUsPicBox1
        '
        Me.StatUsPicBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.StatUsPicBox1.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.batstatus
        Me.StatUsPicBox1.Location = New System.Drawing.Point(4, 5)
        Me.StatUsPicBox1.Margin = New System.Windows.Forms.Padding(4, 5, 3, 1)
        Me.StatUsPicBox1.Name = "StatUsPicBox1"
        Me.StatUsPicBox1.Size = New System.Drawing.Size(74, 12)
        Me.StatUsPicBox1.TabIndex = 13
        Me.StatUsPicBox1.TabStop = False
        '
        'ChargeStateLabel
        '
        Me.ChargeStateLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChargeStateLabel.BackColor = System.Drawing.Color.LightGray
        Me.ChargeStateLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.ChargeStateLabel.Location = New System.Drawing.Point(12, 20)
        Me.ChargeStateLabel.MinimumSize = New System.Drawing.Size(56, 0)
        Me.ChargeStateLabel.Name = "ChargeStateLabel"
        Me.ChargeStateLabel.Size = New System.Drawing.Size(56, 13)
        Me.ChargeStateLabel.TabIndex = 99
        Me.ChargeStateLabel.Text = "Chr State"
        Me.ChargeStateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ChargeStateLabel, "Classic 1 Charge State")
        '
        'TotalClassic_WattsData
        '
        Me.TotalClassic_WattsData.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalClassic_WattsData.AutoSize = True
        Me.TotalClassic_WattsData.BackColor = System.Drawing.Color.LightGray
        Me.TotalClassic_WattsData.ForeColor = System.Drawing.Color.DarkBlue
        Me.TotalClassic_WattsData.Location = New System.Drawing.Point(9, 124)
        Me.TotalClassic_WattsData.Margin = New System.Windows.Forms.Padding(5, 0, 5, 4)
        Me.TotalClassic_WattsData.MinimumSize = New System.Drawing.Size(56, 0)
        Me.TotalClassic_WattsData.Name = "TotalClassic_WattsData"
        Me.TotalClassic_WattsData.Size = New System.Drawing.Size(62, 13)
        Me.TotalClassic_WattsData.TabIndex = 107
        Me.TotalClassic_WattsData.Text = "Total Watts"
        Me.TotalClassic_WattsData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.TotalClassic_WattsData, "Classic 1 Watt + Classic 2 Watts + Classic 3 Watts,  etc." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "See Settings T" & _
                "otal Watts")
        '
        'BatVoltLabel
        '
        Me.BatVoltLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BatVoltLabel.BackColor = System.Drawing.Color.LightGray
        Me.BatVoltLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatVoltLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.BatVoltLabel.Location = New System.Drawing.Point(12, 37)
        Me.BatVoltLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.BatVoltLabel.MinimumSize = New System.Drawing.Size(56, 0)
        Me.BatVoltLabel.Name = "BatVoltLabel"
        Me.BatVoltLabel.Size = New System.Drawing.Size(56, 13)
        Me.BatVoltLabel.TabIndex = 98
        Me.BatVoltLabel.Text = "BatV"
        Me.BatVoltLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.BatVoltLabel, "Classic 1 Battery Volts")
        '
        'C1Data7
        '
        Me.C1Data7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C1Data7.BackColor = System.Drawing.Color.LightGray
        Me.C1Data7.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data7.Location = New System.Drawing.Point(12, 93)
        Me.C1Data7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 0)
        Me.C1Data7.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C1Data7.Name = "C1Data7"
        Me.C1Data7.Size = New System.Drawing.Size(56, 13)
        Me.C1Data7.TabIndex = 10
        Me.C1Data7.Text = "Dat7"
        Me.C1Data7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C1Data7, "Classic 1 Battery Tempture")
        '
        'TotWattsBox
        '
        Me.TotWattsBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotWattsBox.BackColor = System.Drawing.Color.Transparent
        Me.TotWattsBox.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.totalwatt
        Me.TotWattsBox.Location = New System.Drawing.Point(5, 110)
        Me.TotWattsBox.Margin = New System.Windows.Forms.Padding(0, 4, 0, 2)
        Me.TotWattsBox.Name = "TotWattsBox"
        Me.TotWattsBox.Size = New System.Drawing.Size(70, 12)
        Me.TotWattsBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TotWattsBox.TabIndex = 108
        Me.TotWattsBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.TotWattsBox, "Classic 1 Watt + Classic 2 Watts + Classic 3 Watts,  etc.")
        '
        'AsxTempTableLayoutPanel
        '
        Me.AsxTempTableLayoutPanel.AutoSize = True
        Me.AsxTempTableLayoutPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AsxTempTableLayoutPanel.ColumnCount = 1
        Me.AsxTempTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.AsxTempTableLayoutPanel.Controls.Add(Me.ObDataAuxTemp, 0, 1)
        Me.AsxTempTableLayoutPanel.Controls.Add(Me.PictureBoxAXSTemp, 0, 0)
        Me.AsxTempTableLayoutPanel.Location = New System.Drawing.Point(3, 185)
        Me.AsxTempTableLayoutPanel.Name = "AsxTempTableLayoutPanel"
        Me.AsxTempTableLayoutPanel.RowCount = 2
        Me.AsxTempTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.AsxTempTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.AsxTempTableLayoutPanel.Size = New System.Drawing.Size(69, 33)
        Me.AsxTempTableLayoutPanel.TabIndex = 109
        Me.ToolTipConnect.SetToolTip(Me.AsxTempTableLayoutPanel, "AXS AUX Tempture Probe")
        '
        'ObDataAuxTemp
        '
        Me.ObDataAuxTemp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ObDataAuxTemp.AutoSize = True
        Me.ObDataAuxTemp.BackColor = System.Drawing.Color.LightGray
        Me.ObDataAuxTemp.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObDataAuxTemp.Location = New System.Drawing.Point(6, 18)
        Me.ObDataAuxTemp.Margin = New System.Windows.Forms.Padding(5, 0, 5, 2)
        Me.ObDataAuxTemp.MinimumSize = New System.Drawing.Size(56, 0)
        Me.ObDataAuxTemp.Name = "ObDataAuxTemp"
        Me.ObDataAuxTemp.Size = New System.Drawing.Size(57, 13)
        Me.ObDataAuxTemp.TabIndex = 112
        Me.ObDataAuxTemp.Text = "AxsTempF"
        Me.ObDataAuxTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ObDataAuxTemp, "AXS AUX Tempture Probe")
        '
        'PictureBoxAXSTemp
        '
        Me.PictureBoxAXSTemp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBoxAXSTemp.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.axstemp
        Me.PictureBoxAXSTemp.InitialImage = Nothing
        Me.PictureBoxAXSTemp.Location = New System.Drawing.Point(0, 2)
        Me.PictureBoxAXSTemp.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.PictureBoxAXSTemp.Name = "PictureBoxAXSTemp"
        Me.PictureBoxAXSTemp.Size = New System.Drawing.Size(69, 14)
        Me.PictureBoxAXSTemp.TabIndex = 113
        Me.PictureBoxAXSTemp.TabStop = False
        '
        'C1DataWbNet
        '
        Me.C1DataWbNet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C1DataWbNet.AutoSize = True
        Me.C1DataWbNet.BackColor = System.Drawing.Color.LightGray
        Me.C1DataWbNet.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1DataWbNet.Location = New System.Drawing.Point(12, 75)
        Me.C1DataWbNet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.C1DataWbNet.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C1DataWbNet.Name = "C1DataWbNet"
        Me.C1DataWbNet.Size = New System.Drawing.Size(56, 13)
        Me.C1DataWbNet.TabIndex = 111
        Me.C1DataWbNet.Text = "Wb2"
        Me.C1DataWbNet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C1DataWbNet, "WbJr Net AmpHours")
        '
        'C1DataWbAmp
        '
        Me.C1DataWbAmp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C1DataWbAmp.AutoSize = True
        Me.C1DataWbAmp.BackColor = System.Drawing.Color.LightGray
        Me.C1DataWbAmp.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1DataWbAmp.Location = New System.Drawing.Point(12, 56)
        Me.C1DataWbAmp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.C1DataWbAmp.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C1DataWbAmp.Name = "C1DataWbAmp"
        Me.C1DataWbAmp.Size = New System.Drawing.Size(56, 13)
        Me.C1DataWbAmp.TabIndex = 110
        Me.C1DataWbAmp.Text = "Wb1"
        Me.C1DataWbAmp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C1DataWbAmp, " WbJr Shunt Amps" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   + Amps To Battery" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   - Amps From Ba" & _
                "ttery")
        '
        'C3Data0Wb
        '
        Me.C3Data0Wb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C3Data0Wb.AutoSize = True
        Me.C3Data0Wb.BackColor = System.Drawing.Color.LightGray
        Me.C3Data0Wb.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data0Wb.Location = New System.Drawing.Point(59, 16)
        Me.C3Data0Wb.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data0Wb.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C3Data0Wb.Name = "C3Data0Wb"
        Me.C3Data0Wb.Size = New System.Drawing.Size(56, 13)
        Me.C3Data0Wb.TabIndex = 111
        Me.C3Data0Wb.Text = "Wb3"
        Me.C3Data0Wb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C3Data0Wb, "WbJr Shunt Amps" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   + Amps To Battery" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   - Amps From Ba" & _
                "ttery")
        '
        'C2Data0Wb
        '
        Me.C2Data0Wb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data0Wb.AutoSize = True
        Me.C2Data0Wb.BackColor = System.Drawing.Color.LightGray
        Me.C2Data0Wb.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data0Wb.Location = New System.Drawing.Point(59, 16)
        Me.C2Data0Wb.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data0Wb.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C2Data0Wb.Name = "C2Data0Wb"
        Me.C2Data0Wb.Size = New System.Drawing.Size(56, 13)
        Me.C2Data0Wb.TabIndex = 109
        Me.C2Data0Wb.Text = "Wb2"
        Me.C2Data0Wb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C2Data0Wb, "WbJr Shunt Amps" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   + Amps To Battery" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   - Amps From Ba" & _
                "ttery")
        '
        'ErrorPicture_Box1
        '
        Me.ErrorPicture_Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ErrorPicture_Box1.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.expoint1
        Me.ErrorPicture_Box1.Location = New System.Drawing.Point(2, 7)
        Me.ErrorPicture_Box1.Margin = New System.Windows.Forms.Padding(2)
        Me.ErrorPicture_Box1.Name = "ErrorPicture_Box1"
        Me.ErrorPicture_Box1.Size = New System.Drawing.Size(16, 35)
        Me.ErrorPicture_Box1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ErrorPicture_Box1.TabIndex = 102
        Me.ErrorPicture_Box1.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.BackgroundImage = Global.ClassicStatus4_Plus.My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.33333!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.66667!))
        Me.TableLayoutPanel3.Controls.Add(Me.AUG1Label, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'AUG1Label
        '
        Me.AUG1Label.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AUG1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AUG1Label.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUG1Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.AUG1Label.Location = New System.Drawing.Point(3, 43)
        Me.AUG1Label.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUG1Label.Name = "AUG1Label"
        Me.AUG1Label.Size = New System.Drawing.Size(36, 13)
        Me.AUG1Label.TabIndex = 101
        Me.AUG1Label.Text = "AUG1"
        Me.AUG1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AUG1LedRedBox
        '
        Me.AUG1LedRedBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.AUG1LedRedBox.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_red
        Me.AUG1LedRedBox.Location = New System.Drawing.Point(58, 2)
        Me.AUG1LedRedBox.Margin = New System.Windows.Forms.Padding(2)
        Me.AUG1LedRedBox.Name = "AUG1LedRedBox"
        Me.AUG1LedRedBox.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUG1LedRedBox.Size = New System.Drawing.Size(12, 11)
        Me.AUG1LedRedBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUG1LedRedBox.TabIndex = 101
        Me.AUG1LedRedBox.TabStop = False
        '
        'Classic2GroupBox
        '
        Me.Classic2GroupBox.AutoSize = True
        Me.Classic2GroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Classic2GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.Classic2GroupBox.Controls.Add(Me.ConectLedBox2)
        Me.Classic2GroupBox.Controls.Add(Me.TableLayoutPanelC2)
        Me.Classic2GroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Classic2GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Classic2GroupBox.ForeColor = System.Drawing.Color.Lavender
        Me.Classic2GroupBox.Location = New System.Drawing.Point(3, 222)
        Me.Classic2GroupBox.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Classic2GroupBox.MinimumSize = New System.Drawing.Size(0, 67)
        Me.Classic2GroupBox.Name = "Classic2GroupBox"
        Me.Classic2GroupBox.Size = New System.Drawing.Size(711, 67)
        Me.Classic2GroupBox.TabIndex = 103
        Me.Classic2GroupBox.TabStop = False
        Me.Classic2GroupBox.Text = "Classic Two"
        Me.ToolTipConnect.SetToolTip(Me.Classic2GroupBox, "Classic  Data")
        Me.Classic2GroupBox.Visible = False
        '
        'ConectLedBox2
        '
        Me.ConectLedBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBox2.Image = CType(resources.GetObject("ConectLedBox2.Image"), System.Drawing.Image)
        Me.ConectLedBox2.Location = New System.Drawing.Point(0, 25)
        Me.ConectLedBox2.Name = "ConectLedBox2"
        Me.ConectLedBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBox2.Size = New System.Drawing.Size(15, 15)
        Me.ConectLedBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConectLedBox2.TabIndex = 105
        Me.ConectLedBox2.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConectLedBox2, "Device Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  = Update OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yellow  = Update Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TableLayoutPanelC2
        '
        Me.TableLayoutPanelC2.AutoSize = True
        Me.TableLayoutPanelC2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelC2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelC2.ColumnCount = 13
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L7, 12, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.CL2AUG_TableLayoutPanel, 9, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L5, 8, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L4, 7, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.AUXC2Label, 9, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L3, 6, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L2, 5, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L1, 4, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data1, 4, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data5, 8, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data3, 6, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data4, 7, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data2, 5, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L6, 11, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data6, 11, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data7, 12, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2LBatv, 0, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2LChrgStatLab, 2, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2DatBatVolt, 0, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2DataChrState, 2, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L0, 1, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data0Wb, 1, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2WbJrAmpHourRemaingLabel, 3, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2DataWbAhRemaing, 3, 1)
        Me.TableLayoutPanelC2.Location = New System.Drawing.Point(14, 27)
        Me.TableLayoutPanelC2.Name = "TableLayoutPanelC2"
        Me.TableLayoutPanelC2.RowCount = 2
        Me.TableLayoutPanelC2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC2.Size = New System.Drawing.Size(691, 30)
        Me.TableLayoutPanelC2.TabIndex = 4
        '
        'C2L7
        '
        Me.C2L7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L7.AutoSize = True
        Me.C2L7.BackColor = System.Drawing.Color.DarkGray
        Me.C2L7.ForeColor = System.Drawing.Color.Black
        Me.C2L7.Location = New System.Drawing.Point(649, 0)
        Me.C2L7.Name = "C2L7"
        Me.C2L7.Size = New System.Drawing.Size(39, 13)
        Me.C2L7.TabIndex = 104
        Me.C2L7.Text = "Label7"
        Me.C2L7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL2AUG_TableLayoutPanel
        '
        Me.CL2AUG_TableLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CL2AUG_TableLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.CL2AUG_TableLayoutPanel.ColumnCount = 2
        Me.CL2AUG_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL2AUG_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL2AUG_TableLayoutPanel.Controls.Add(Me.AUX2LedRedC2Box, 1, 0)
        Me.CL2AUG_TableLayoutPanel.Controls.Add(Me.AUX1LedRedC2Box, 0, 0)
        Me.CL2AUG_TableLayoutPanel.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2AUG_TableLayoutPanel.Location = New System.Drawing.Point(529, 15)
        Me.CL2AUG_TableLayoutPanel.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CL2AUG_TableLayoutPanel.Name = "CL2AUG_TableLayoutPanel"
        Me.CL2AUG_TableLayoutPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CL2AUG_TableLayoutPanel.RowCount = 1
        Me.CL2AUG_TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.CL2AUG_TableLayoutPanel.Size = New System.Drawing.Size(64, 14)
        Me.CL2AUG_TableLayoutPanel.TabIndex = 106
        '
        'AUX2LedRedC2Box
        '
        Me.AUX2LedRedC2Box.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUX2LedRedC2Box.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_red
        Me.AUX2LedRedC2Box.Location = New System.Drawing.Point(47, 2)
        Me.AUX2LedRedC2Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX2LedRedC2Box.Name = "AUX2LedRedC2Box"
        Me.AUX2LedRedC2Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX2LedRedC2Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX2LedRedC2Box.TabIndex = 101
        Me.AUX2LedRedC2Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX2LedRedC2Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Greay =WbJr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'AUX1LedRedC2Box
        '
        Me.AUX1LedRedC2Box.Image = Global.ClassicStatus4_Plus.My.Resources.Resources.led_red
        Me.AUX1LedRedC2Box.Location = New System.Drawing.Point(5, 2)
        Me.AUX1LedRedC2Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX1LedRedC2Box.Name = "AUX1LedRedC2Box"
        Me.AUX1LedRedC2Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX1LedRedC2Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX1LedRedC2Box.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUX1LedRedC2Box.TabIndex = 101
        Me.AUX1LedRedC2Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX1LedRedC2Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active")
        '
        'C2L5
        '
        Me.C2L5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L5.AutoSize = True
        Me.C2L5.BackColor = System.Drawing.Color.DarkGray
        Me.C2L5.ForeColor = System.Drawing.Color.Black
        Me.C2L5.Location = New System.Drawing.Point(476, 0)
        Me.C2L5.Name = "C2L5"
        Me.C2L5.Size = New System.Drawing.Size(50, 13)
        Me.C2L5.TabIndex = 8
        Me.C2L5.Text = "Label5"
        Me.C2L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L4
        '
        Me.C2L4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L4.AutoSize = True
        Me.C2L4.BackColor = System.Drawing.Color.DarkGray
        Me.C2L4.ForeColor = System.Drawing.Color.Black
        Me.C2L4.Location = New System.Drawing.Point(420, 0)
        Me.C2L4.Name = "C2L4"
        Me.C2L4.Size = New System.Drawing.Size(50, 13)
        Me.C2L4.TabIndex = 7
        Me.C2L4.Text = "Label4"
        Me.C2L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUXC2Label
        '
        Me.AUXC2Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUXC2Label.BackColor = System.Drawing.Color.DarkGray
        Me.AUXC2Label.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXC2Label.ForeColor = System.Drawing.Color.Black
        Me.AUXC2Label.Location = New System.Drawing.Point(532, 0)
        Me.AUXC2Label.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUXC2Label.Name = "AUXC2Label"
        Me.AUXC2Label.Size = New System.Drawing.Size(58, 13)
        Me.AUXC2Label.TabIndex = 101
        Me.AUXC2Label.Text = "1.AUX.2"
        Me.AUXC2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L3
        '
        Me.C2L3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L3.AutoSize = True
        Me.C2L3.BackColor = System.Drawing.Color.DarkGray
        Me.C2L3.ForeColor = System.Drawing.Color.Black
        Me.C2L3.Location = New System.Drawing.Point(364, 0)
        Me.C2L3.Name = "C2L3"
        Me.C2L3.Size = New System.Drawing.Size(50, 13)
        Me.C2L3.TabIndex = 6
        Me.C2L3.Text = "Label3"
        Me.C2L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L2
        '
        Me.C2L2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L2.AutoSize = True
        Me.C2L2.BackColor = System.Drawing.Color.DarkGray
        Me.C2L2.ForeColor = System.Drawing.Color.Black
        Me.C2L2.Location = New System.Drawing.Point(308, 0)
        Me.C2L2.Name = "C2L2"
        Me.C2L2.Size = New System.Drawing.Size(50, 13)
        Me.C2L2.TabIndex = 5
        Me.C2L2.Text = "Label2"
        Me.C2L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L1
        '
        Me.C2L1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L1.AutoSize = True
        Me.C2L1.BackColor = System.Drawing.Color.DarkGray
        Me.C2L1.ForeColor = System.Drawing.Color.Black
        Me.C2L1.Location = New System.Drawing.Point(252, 0)
        Me.C2L1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C2L1.Name = "C2L1"
        Me.C2L1.Size = New System.Drawing.Size(50, 13)
        Me.C2L1.TabIndex = 4
        Me.C2L1.Text = "Label1"
        Me.C2L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data1
        '
        Me.C2Data1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data1.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data1.Location = New System.Drawing.Point(252, 16)
        Me.C2Data1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data1.Name = "C2Data1"
        Me.C2Data1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data1.Size = New System.Drawing.Size(50, 13)
        Me.C2Data1.TabIndex = 20
        Me.C2Data1.Text = "Dat1"
        Me.C2Data1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data5
        '
        Me.C2Data5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data5.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data5.Location = New System.Drawing.Point(476, 16)
        Me.C2Data5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data5.Name = "C2Data5"
        Me.C2Data5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data5.Size = New System.Drawing.Size(50, 13)
        Me.C2Data5.TabIndex = 16
        Me.C2Data5.Text = "Dat5"
        Me.C2Data5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data3
        '
        Me.C2Data3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data3.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data3.Location = New System.Drawing.Point(364, 16)
        Me.C2Data3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data3.Name = "C2Data3"
        Me.C2Data3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data3.Size = New System.Drawing.Size(50, 13)
        Me.C2Data3.TabIndex = 15
        Me.C2Data3.Text = "Dat3"
        Me.C2Data3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data4
        '
        Me.C2Data4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data4.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data4.Location = New System.Drawing.Point(420, 16)
        Me.C2Data4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data4.Name = "C2Data4"
        Me.C2Data4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data4.Size = New System.Drawing.Size(50, 13)
        Me.C2Data4.TabIndex = 14
        Me.C2Data4.Text = "Dat4"
        Me.C2Data4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data2
        '
        Me.C2Data2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data2.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data2.Location = New System.Drawing.Point(308, 16)
        Me.C2Data2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data2.Name = "C2Data2"
        Me.C2Data2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data2.Size = New System.Drawing.Size(50, 13)
        Me.C2Data2.TabIndex = 19
        Me.C2Data2.Text = "Dat2"
        Me.C2Data2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L6
        '
        Me.C2L6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L6.AutoSize = True
        Me.C2L6.BackColor = System.Drawing.Color.DarkGray
        Me.C2L6.ForeColor = System.Drawing.Color.Black
        Me.C2L6.Location = New System.Drawing.Point(596, 0)
        Me.C2L6.Name = "C2L6"
        Me.C2L6.Size = New System.Drawing.Size(47, 13)
        Me.C2L6.TabIndex = 9
        Me.C2L6.Text = "Label6"
        Me.C2L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data6
        '
        Me.C2Data6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data6.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data6.Location = New System.Drawing.Point(596, 16)
        Me.C2Data6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data6.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C2Data6.Name = "C2Data6"
        Me.C2Data6.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data6.Size = New System.Drawing.Size(47, 13)
        Me.C2Data6.TabIndex = 18
        Me.C2Data6.Text = "Dat6"
        Me.C2Data6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data7
        '
        Me.C2Data7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C2Data7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data7.AutoSize = True
        Me.C2Data7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data7.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data7.Location = New System.Drawing.Point(649, 16)
        Me.C2Data7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data7.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C2Data7.Name = "C2Data7"
        Me.C2Data7.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data7.Size = New System.Drawing.Size(39, 13)
        Me.C2Data7.TabIndex = 107
        Me.C2Data7.Text = "Dat7"
        Me.C2Data7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2LBatv
        '
        Me.C2LBatv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2LBatv.AutoSize = True
        Me.C2LBatv.BackColor = System.Drawing.Color.DarkGray
        Me.C2LBatv.ForeColor = System.Drawing.Color.Black
        Me.C2LBatv.Location = New System.Drawing.Point(3, 0)
        Me.C2LBatv.Name = "C2LBatv"
        Me.C2LBatv.Size = New System.Drawing.Size(50, 13)
        Me.C2LBatv.TabIndex = 108
        Me.C2LBatv.Text = "Bat V"
        Me.C2LBatv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2LChrgStatLab
        '
        Me.C2LChrgStatLab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2LChrgStatLab.AutoSize = True
        Me.C2LChrgStatLab.BackColor = System.Drawing.Color.DarkGray
        Me.C2LChrgStatLab.ForeColor = System.Drawing.Color.Black
        Me.C2LChrgStatLab.Location = New System.Drawing.Point(121, 0)
        Me.C2LChrgStatLab.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C2LChrgStatLab.Name = "C2LChrgStatLab"
        Me.C2LChrgStatLab.Size = New System.Drawing.Size(69, 13)
        Me.C2LChrgStatLab.TabIndex = 110
        Me.C2LChrgStatLab.Text = "Charge State"
        Me.C2LChrgStatLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2DatBatVolt
        '
        Me.C2DatBatVolt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2DatBatVolt.AutoSize = True
        Me.C2DatBatVolt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2DatBatVolt.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2DatBatVolt.Location = New System.Drawing.Point(3, 16)
        Me.C2DatBatVolt.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2DatBatVolt.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2DatBatVolt.Name = "C2DatBatVolt"
        Me.C2DatBatVolt.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2DatBatVolt.Size = New System.Drawing.Size(50, 13)
        Me.C2DatBatVolt.TabIndex = 109
        Me.C2DatBatVolt.Text = "BatV"
        Me.C2DatBatVolt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2DataChrState
        '
        Me.C2DataChrState.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2DataChrState.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2DataChrState.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2DataChrState.Location = New System.Drawing.Point(121, 16)
        Me.C2DataChrState.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2DataChrState.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C2DataChrState.Name = "C2DataChrState"
        Me.C2DataChrState.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2DataChrState.Size = New System.Drawing.Size(69, 13)
        Me.C2DataChrState.TabIndex = 104
        Me.C2DataChrState.Text = "ChrState"
        Me.C2DataChrState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L0
        '
        Me.C2L0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L0.AutoSize = True
        Me.C2L0.BackColor = System.Drawing.Color.DarkGray
        Me.C2L0.ForeColor = System.Drawing.Color.Black
        Me.C2L0.Location = New System.Drawing.Point(59, 0)
        Me.C2L0.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C2L0.Name = "C2L0"
        Me.C2L0.Size = New System.Drawing.Size(56, 13)
        Me.C2L0.TabIndex = 111
        Me.C2L0.Text = "Wb Amps"
        Me.C2L0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2WbJrAmpHourRemaingLabel
        '
        Me.C2WbJrAmpHourRemaingLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2WbJrAmpHourRemaingLabel.AutoSize = True
        Me.C2WbJrAmpHourRemaingLabel.BackColor = System.Drawing.Color.DarkGray
        Me.C2WbJrAmpHourRemaingLabel.ForeColor = System.Drawing.Color.Black
        Me.C2WbJrAmpHourRemaingLabel.Location = New System.Drawing.Point(196, 0)
        Me.C2WbJrAmpHourRemaingLabel.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C2WbJrAmpHourRemaingLabel.Name = "C2WbJrAmpHourRemaingLabel"
        Me.C2WbJrAmpHourRemaingLabel.Size = New System.Drawing.Size(50, 13)
        Me.C2WbJrAmpHourRemaingLabel.TabIndex = 112
        Me.C2WbJrAmpHourRemaingLabel.Text = "Wb Rem"
        Me.C2WbJrAmpHourRemaingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C2WbJrAmpHourRemaingLabel, "WbJrAmpHourRemaing")
        '
        'C2DataWbAhRemaing
        '
        Me.C2DataWbAhRemaing.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2DataWbAhRemaing.AutoSize = True
        Me.C2DataWbAhRemaing.BackColor = System.Drawing.Color.LightGray
        Me.C2DataWbAhRemaing.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2DataWbAhRemaing.Location = New System.Drawing.Point(196, 16)
        Me.C2DataWbAhRemaing.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2DataWbAhRemaing.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2DataWbAhRemaing.Name = "C2DataWbAhRemaing"
        Me.C2DataWbAhRemaing.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2DataWbAhRemaing.Size = New System.Drawing.Size(50, 13)
        Me.C2DataWbAhRemaing.TabIndex = 113
        Me.C2DataWbAhRemaing.Text = "Ah Rem"
        Me.C2DataWbAhRemaing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C2DataWbAhRemaing, "WbJrAmpHourRemaing")
        '
        'ErrorTableLayoutPanel4
        '
        Me.ErrorTableLayoutPanel4.BackColor = System.Drawing.Color.Transparent
        Me.ErrorTableLayoutPanel4.ColumnCount = 2
        Me.ErrorTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.575685!))
        Me.ErrorTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 96.42432!))
        Me.ErrorTableLayoutPanel4.Controls.Add(Me.ExceptionMessageTextLabel, 1, 0)
        Me.ErrorTableLayoutPanel4.Controls.Add(Me.ErrorPicture_Box1, 0, 0)
        Me.ErrorTableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ErrorTableLayoutPanel4.ForeColor = System.Drawing.Color.Black
        Me.ErrorTableLayoutPanel4.Location = New System.Drawing.Point(4, 665)
        Me.ErrorTableLayoutPanel4.Name = "ErrorTableLayoutPanel4"
        Me.ErrorTableLayoutPanel4.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.ErrorTableLayoutPanel4.RowCount = 1
        Me.ErrorTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ErrorTableLayoutPanel4.Size = New System.Drawing.Size(873, 44)
        Me.ErrorTableLayoutPanel4.TabIndex = 104
        '
        'Classic3GroupBox
        '
        Me.Classic3GroupBox.AutoSize = True
        Me.Classic3GroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Classic3GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.Classic3GroupBox.Controls.Add(Me.ConectLedBox3)
        Me.Classic3GroupBox.Controls.Add(Me.TableLayoutPanelC3)
        Me.Classic3GroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Classic3GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Classic3GroupBox.ForeColor = System.Drawing.Color.Lavender
        Me.Classic3GroupBox.Location = New System.Drawing.Point(3, 295)
        Me.Classic3GroupBox.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Classic3GroupBox.MinimumSize = New System.Drawing.Size(0, 67)
        Me.Classic3GroupBox.Name = "Classic3GroupBox"
        Me.Classic3GroupBox.Size = New System.Drawing.Size(713, 67)
        Me.Classic3GroupBox.TabIndex = 105
        Me.Classic3GroupBox.TabStop = False
        Me.Classic3GroupBox.Text = "Classic Three"
        Me.ToolTipConnect.SetToolTip(Me.Classic3GroupBox, "Classic  Data")
        Me.Classic3GroupBox.Visible = False
        '
        'ConectLedBox3
        '
        Me.ConectLedBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBox3.Image = CType(resources.GetObject("ConectLedBox3.Image"), System.Drawing.Image)
        Me.ConectLedBox3.Location = New System.Drawing.Point(0, 25)
        Me.ConectLedBox3.Name = "ConectLedBox3"
        Me.ConectLedBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBox3.Size = New System.Drawing.Size(15, 15)
        Me.ConectLedBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConectLedBox3.TabIndex = 105
        Me.ConectLedBox3.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConectLedBox3, "Device Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  = Update OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yellow  = Update Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TableLayoutPanelC3
        '
        Me.TableLayoutPanelC3.AutoSize = True
        Me.TableLayoutPanelC3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelC3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelC3.ColumnCount = 13
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L7, 12, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.CL3AUG_TableLayoutPanel, 9, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L5, 8, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L4, 7, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.AUXC3Label, 9, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L3, 6, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L2, 5, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L1, 4, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data1, 4, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data5, 8, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data3, 6, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data4, 7, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data2, 5, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L6, 11, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data6, 11, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data7, 12, 1)
    End Sub

End Class
