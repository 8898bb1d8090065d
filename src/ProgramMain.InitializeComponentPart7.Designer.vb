Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

#Region "Windows Form-Designer generierter Code"

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist nur mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgramMain))
        Me.C7L0.Text = "Wb Amps"
        Me.C7L0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UseAC_Timer1
        '
        Me.UseAC_Timer1.Interval = 30000
        '
        'NotUseAC_Timer2
        '
        Me.NotUseAC_Timer2.Interval = 30000
        '
        'CountDownTimer
        '
        Me.CountDownTimer.Interval = 1000
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.PictureBox6, 1, 0)
        Me.TableLayoutPanel5.ForeColor = System.Drawing.Color.DarkBlue
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.Image = My.Resources.Resources.axstemp
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(3, 4)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0, 4, 0, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(69, 14)
        Me.PictureBox1.TabIndex = 113
        Me.PictureBox1.TabStop = False
        '
        'TestDebugTextBox
        '
        Me.TestDebugTextBox.Location = New System.Drawing.Point(1, 243)
        Me.TestDebugTextBox.Multiline = True
        Me.TestDebugTextBox.Name = "TestDebugTextBox"
        Me.TestDebugTextBox.Size = New System.Drawing.Size(106, 145)
        Me.TestDebugTextBox.TabIndex = 110
        Me.TestDebugTextBox.Visible = False
        '
        'GridOnPictureBox
        '
        Me.GridOnPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GridOnPictureBox.Image = My.Resources.Resources.led_none
        Me.GridOnPictureBox.Location = New System.Drawing.Point(1, 52)
        Me.GridOnPictureBox.Name = "GridOnPictureBox"
        Me.GridOnPictureBox.Padding = New System.Windows.Forms.Padding(2)
        Me.GridOnPictureBox.Size = New System.Drawing.Size(15, 15)
        Me.GridOnPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.GridOnPictureBox.TabIndex = 108
        Me.GridOnPictureBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.GridOnPictureBox, "Inverter Grid Status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green  = Grid ON &  Grid Voltage ON" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yellow  = Grid Off" & _
                " / Disqualified" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red = No  Grid Voltage " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Greay = ??")
        '
        'InverterStatusPictureBox
        '
        Me.InverterStatusPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InverterStatusPictureBox.Image = My.Resources.Resources.led_none
        Me.InverterStatusPictureBox.Location = New System.Drawing.Point(1, 36)
        Me.InverterStatusPictureBox.Name = "InverterStatusPictureBox"
        Me.InverterStatusPictureBox.Padding = New System.Windows.Forms.Padding(2)
        Me.InverterStatusPictureBox.Size = New System.Drawing.Size(15, 15)
        Me.InverterStatusPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.InverterStatusPictureBox.TabIndex = 109
        Me.InverterStatusPictureBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.InverterStatusPictureBox, "Inverter Grid Suport" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue = Grid Suport ON" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Grid Suport ON & Selling" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red" & _
                " = Inverting / On Battery" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yellow = AC Pass Through" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Greay = ??")
        '
        'ProgramMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.BackgroundImage = My.Resources.Resources.Bluetool2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(904, 545)
        Me.Controls.Add(Me.TestDebugTextBox)
        Me.Controls.Add(Me.CountDownTimeLabel)
        Me.Controls.Add(Me.TableLayoutPanelMainDevices)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.SettingsPictureBox1)
        Me.Controls.Add(Me.ErrorTableLayoutPanel4)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(300, 158)
        Me.Name = "ProgramMain"
        Me.Padding = New System.Windows.Forms.Padding(4, 0, 10, 0)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Classic /ComBox / AXS   -- Status Monitor"
        Me.Classic1GroupBox.ResumeLayout(False)
        Me.Classic1GroupBox.PerformLayout()
        Me.TableLayoutPanelC1.ResumeLayout(False)
        Me.TableLayoutPanelC1.PerformLayout()
        Me.CL1AUG_TableLayoutPa.ResumeLayout(False)
        Me.CL1AUG_TableLayoutPa.PerformLayout()
        CType(Me.AUX2LedBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUG1LedBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConectLedBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ClassicTempTableLayoutPanel.ResumeLayout(False)
        Me.ClassicTempTableLayoutPanel.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatUsPicBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotWattsBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AsxTempTableLayoutPanel.ResumeLayout(False)
        Me.AsxTempTableLayoutPanel.PerformLayout()
        CType(Me.PictureBoxAXSTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorPicture_Box1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.AUG1LedRedBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Classic2GroupBox.ResumeLayout(False)
        Me.Classic2GroupBox.PerformLayout()
        CType(Me.ConectLedBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelC2.ResumeLayout(False)
        Me.TableLayoutPanelC2.PerformLayout()
        Me.CL2AUG_TableLayoutPanel.ResumeLayout(False)
        Me.CL2AUG_TableLayoutPanel.PerformLayout()
        CType(Me.AUX2LedRedC2Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUX1LedRedC2Box, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ErrorTableLayoutPanel4.ResumeLayout(False)
        Me.ErrorTableLayoutPanel4.PerformLayout()
        Me.Classic3GroupBox.ResumeLayout(False)
        Me.Classic3GroupBox.PerformLayout()
        CType(Me.ConectLedBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelC3.ResumeLayout(False)
        Me.TableLayoutPanelC3.PerformLayout()
        Me.CL3AUG_TableLayoutPanel.ResumeLayout(False)
        Me.CL3AUG_TableLayoutPanel.PerformLayout()
        CType(Me.AUX2LedRedC3Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUX1LedRedC3Box, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutbackGroupBox1.ResumeLayout(False)
        Me.OutbackGroupBox1.PerformLayout()
        CType(Me.ConectLedBoxOb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelOb.ResumeLayout(False)
        Me.TableLayoutPanelOb.PerformLayout()
        CType(Me.AutoAcOnPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoAcStatePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoChargeOnCheckPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoChargeOnOffPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConectLedBoxConext, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConextFaultsLedBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConextWarnLedBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConextWarn_Err_LayoutPanel.ResumeLayout(False)
        Me.ConextWarn_Err_LayoutPanel.PerformLayout()
        CType(Me.ConextDat10_Gen_LedBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Classic4GroupBox.ResumeLayout(False)
        Me.Classic4GroupBox.PerformLayout()
        CType(Me.ConectLedBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.CL4AUG_TableLayoutPanel.ResumeLayout(False)
        Me.CL4AUG_TableLayoutPanel.PerformLayout()
        CType(Me.AUX2LedRedC4Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUX1LedRedC4Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConectLedBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUX2LedRedC5Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUX1LedRedC5Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConectLedBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUX2LedRedC6Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUX1LedRedC6Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConectLedBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUX2LedRedC7Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUX1LedRedC7Box, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelMainDevices.ResumeLayout(False)
        Me.TableLayoutPanelMainDevices.PerformLayout()
        Me.ConextGroupBox1.ResumeLayout(False)
        Me.ConextGroupBox1.PerformLayout()
        Me.ConextTableLayoutPanel1.ResumeLayout(False)
        Me.ConextTableLayoutPanel1.PerformLayout()
        Me.Classic5GroupBox.ResumeLayout(False)
        Me.Classic5GroupBox.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.CL5AUG_TableLayoutPanel.ResumeLayout(False)
        Me.CL5AUG_TableLayoutPanel.PerformLayout()
        Me.Classic6GroupBox.ResumeLayout(False)
        Me.Classic6GroupBox.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.CL6AUG_TableLayoutPanel.ResumeLayout(False)
        Me.CL6AUG_TableLayoutPanel.PerformLayout()
        Me.Classic7GroupBox.ResumeLayout(False)
        Me.Classic7GroupBox.PerformLayout()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.CL7AUG_TableLayoutPanel.ResumeLayout(False)
        Me.CL7AUG_TableLayoutPanel.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridOnPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InverterStatusPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
