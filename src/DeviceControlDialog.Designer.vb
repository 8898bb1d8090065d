Partial Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.DeviceControlLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.C3ControlGroupBox = New System.Windows.Forms.GroupBox
        Me.C3ControlErrLabel = New System.Windows.Forms.Label
        Me.C3Aux1ContGroupBox = New System.Windows.Forms.GroupBox
        Me.C3ControlAux1AutoRadio = New System.Windows.Forms.RadioButton
        Me.C3ControlAux1OnRadio = New System.Windows.Forms.RadioButton
        Me.C3ControlAux1OffRadio = New System.Windows.Forms.RadioButton
        Me.C3Aux2ContGroupBox = New System.Windows.Forms.GroupBox
        Me.C3ControlAux2AutoRadio = New System.Windows.Forms.RadioButton
        Me.C3ControlAux2OnRadio = New System.Windows.Forms.RadioButton
        Me.C3ControlAux2OffRadio = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.C3ClearLog4354Button = New System.Windows.Forms.Button
        Me.C2ControlGroupBox = New System.Windows.Forms.GroupBox
        Me.C2ControlErrLabel = New System.Windows.Forms.Label
        Me.C2Aux1ContGroupBox = New System.Windows.Forms.GroupBox
        Me.C2ControlAux1AutoRadio = New System.Windows.Forms.RadioButton
        Me.C2ControlAux1OnRadio = New System.Windows.Forms.RadioButton
        Me.C2ControlAux1OffRadio = New System.Windows.Forms.RadioButton
        Me.C2Aux2ContGroupBox = New System.Windows.Forms.GroupBox
        Me.C2ControlAux2AutoRadio = New System.Windows.Forms.RadioButton
        Me.C2ControlAux2OnRadio = New System.Windows.Forms.RadioButton
        Me.C2ControlAux2OffRadio = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.C2ClearLog4354Button = New System.Windows.Forms.Button
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.MessageTextLabel = New System.Windows.Forms.Label
        Me.C4ControlGroupBox = New System.Windows.Forms.GroupBox
        Me.C4ControlErrLabel = New System.Windows.Forms.Label
        Me.C4Aux1ContGroupBox = New System.Windows.Forms.GroupBox
        Me.C4ControlAux1AutoRadio = New System.Windows.Forms.RadioButton
        Me.C4ControlAux1OnRadio = New System.Windows.Forms.RadioButton
        Me.C4ControlAux1OffRadio = New System.Windows.Forms.RadioButton
        Me.C4Aux2ContGroupBox = New System.Windows.Forms.GroupBox
        Me.C4ControlAux2AutoRadio = New System.Windows.Forms.RadioButton
        Me.C4ControlAux2OnRadio = New System.Windows.Forms.RadioButton
        Me.C4ControlAux2OffRadio = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.C4ClearLog4354Button = New System.Windows.Forms.Button
        Me.C5ControlGroupBox = New System.Windows.Forms.GroupBox
        Me.C5ControlErrLabel = New System.Windows.Forms.Label
        Me.C5Aux1ContGroupBox = New System.Windows.Forms.GroupBox
        Me.C5ControlAux1AutoRadio = New System.Windows.Forms.RadioButton
        Me.C5ControlAux1OnRadio = New System.Windows.Forms.RadioButton
        Me.C5ControlAux1OffRadio = New System.Windows.Forms.RadioButton
        Me.C5Aux2ContGroupBox = New System.Windows.Forms.GroupBox
        Me.C5ControlAux2AutoRadio = New System.Windows.Forms.RadioButton
        Me.C5ControlAux2OnRadio = New System.Windows.Forms.RadioButton
        Me.C5ControlAux2OffRadio = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.C5ClearLog4354Button = New System.Windows.Forms.Button
        Me.C6ControlGroupBox = New System.Windows.Forms.GroupBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.AutoUseC6Aux1HiTempCheck = New System.Windows.Forms.CheckBox
        Me.C6Auto1HiTempHiNumUpDn = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.C6Auto1HiTempLowNumUpDn = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.AutoUseC6Aux1LoTempCheck = New System.Windows.Forms.CheckBox
        Me.C6Auto1LowTempHiNumUpDn = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.C6Auto1LowTempLowNumUpDn = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.C6WavFetTemUpDn = New System.Windows.Forms.NumericUpDown
        Me.C6UseFetWavCheck = New System.Windows.Forms.CheckBox
        Me.C6FetWavFileTex = New System.Windows.Forms.TextBox
        Me.C6WavPcbTemUpDn = New System.Windows.Forms.NumericUpDown
        Me.C6UsePcbWavCheck = New System.Windows.Forms.CheckBox
        Me.C6PcbWavFileTex = New System.Windows.Forms.TextBox
        Me.C6RepetTimeNumUpDn = New System.Windows.Forms.NumericUpDown
        Me.C6WavBatTemUpDn = New System.Windows.Forms.NumericUpDown
        Me.C6UseBatWavCheck = New System.Windows.Forms.CheckBox
        Me.C6BatWavFileTex = New System.Windows.Forms.TextBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.C6Aux2AutoBeloTempCheck = New System.Windows.Forms.CheckBox
        Me.C6Aux2AutoAbovTempCheck = New System.Windows.Forms.CheckBox
        Me.C6Aux2AutoFetRadioCheck = New System.Windows.Forms.RadioButton
        Me.C6Aux2AutoPcbRadioCheck = New System.Windows.Forms.RadioButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.C6Aux2AutoBatRadioCheck = New System.Windows.Forms.RadioButton
        Me.C6Aux2AutoTempNumUpDn = New System.Windows.Forms.NumericUpDown
        Me.C6ControlErrLabel = New System.Windows.Forms.Label
        Me.C6Aux1ContGroupBox = New System.Windows.Forms.GroupBox
        Me.C6ControlAux1AutoRadio = New System.Windows.Forms.RadioButton
        Me.C6ControlAux1OnRadio = New System.Windows.Forms.RadioButton
        Me.C6ControlAux1OffRadio = New System.Windows.Forms.RadioButton
        Me.C6Aux2ContGroupBox = New System.Windows.Forms.GroupBox
        Me.C6ControlAux2AutoRadio = New System.Windows.Forms.RadioButton
        Me.C6ControlAux2OnRadio = New System.Windows.Forms.RadioButton
        Me.C6ControlAux2OffRadio = New System.Windows.Forms.RadioButton
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.C6ClearLog4354Button = New System.Windows.Forms.Button
        Me.C7ControlGroupBox = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.C7Aux2AutoBeloTempCheck = New System.Windows.Forms.CheckBox
        Me.C7Aux2AutoAbovTempCheck = New System.Windows.Forms.CheckBox
        Me.C7Aux2AutoFetRadioCheck = New System.Windows.Forms.RadioButton
        Me.C7Aux2AutoPcbRadioCheck = New System.Windows.Forms.RadioButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.C7Aux2AutoBatRadioCheck = New System.Windows.Forms.RadioButton
        Me.C7Aux2AutoTempNumUpDn = New System.Windows.Forms.NumericUpDown
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.C7WavFetTemUpDn = New System.Windows.Forms.NumericUpDown
        Me.C7UseFetWavCheck = New System.Windows.Forms.CheckBox
        Me.C7FetWavFileTextBox = New System.Windows.Forms.TextBox
        Me.C7WavPcbTemUpDn = New System.Windows.Forms.NumericUpDown
        Me.C7UsePcbWavCheck = New System.Windows.Forms.CheckBox
        Me.C7PcbWavFileTextBox = New System.Windows.Forms.TextBox
        Me.C7RepetTimeNumUpDn = New System.Windows.Forms.NumericUpDown
        Me.C7WavBatTemUpDn = New System.Windows.Forms.NumericUpDown
        Me.C7UseBatWavCheck = New System.Windows.Forms.CheckBox
        Me.C7BatWavFileTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.AutoUseC7Aux1HiTempCheck = New System.Windows.Forms.CheckBox
        Me.C7Auto1HiTempHiNumUpDn = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.C7Auto1HiTempLowNumUpDn = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.AutoUseC7Aux1LoTempCheck = New System.Windows.Forms.CheckBox
        Me.C7Auto1LowTempHiNumUpDn = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.C7Auto1LowTempLowNumUpDn = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.C7ControlErrLabel = New System.Windows.Forms.Label
        Me.C7Aux1ContGroupBox = New System.Windows.Forms.GroupBox
        Me.C7ControlAux1AutoRadio = New System.Windows.Forms.RadioButton
        Me.C7ControlAux1OnRadio = New System.Windows.Forms.RadioButton
        Me.C7ControlAux1OffRadio = New System.Windows.Forms.RadioButton
        Me.C7Aux2ContGroupBox = New System.Windows.Forms.GroupBox
        Me.C7ControlAux2AutoRadio = New System.Windows.Forms.RadioButton
        Me.C7ControlAux2OnRadio = New System.Windows.Forms.RadioButton
        Me.C7ControlAux2OffRadio = New System.Windows.Forms.RadioButton
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.C7ClearLog4354Button = New System.Windows.Forms.Button
        Me.XwControlGroupBox = New System.Windows.Forms.GroupBox
        Me.XWAutoSupControlGroupBox = New System.Windows.Forms.GroupBox
        Me.XWAutoControlGroupBox = New System.Windows.Forms.GroupBox
        Me.XwAutoOffGridPVWattsUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label32 = New System.Windows.Forms.Label
        Me.XwUseAux1C2GridSellCheckBox = New System.Windows.Forms.CheckBox
        Me.XwUseAux1C1GridSellCheckBox = New System.Windows.Forms.CheckBox
        Me.XWUseDisqualifySellCheckBox = New System.Windows.Forms.CheckBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.XwAutoOnGridWattsNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.XwAutoOnTimerLowNBatUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.XwAutoOnLowBatVNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.XwAutoOffTimerNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.XwAutoOffHighBatVNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.XwAutoOnHighBatVNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.XwAutoOnTimerNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.XWUseAutoOffGridWattsUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.XWUseAutoOffGridCheck = New System.Windows.Forms.CheckBox
        Me.XWControlErrLabel = New System.Windows.Forms.Label
        Me.XWManualGroupBox = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.XwContCharDisablRadio = New System.Windows.Forms.RadioButton
        Me.XwContCharEnablRadio = New System.Windows.Forms.RadioButton
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.XwContACPriorityGenRadio = New System.Windows.Forms.RadioButton
        Me.XwContACPriorityGridRadio = New System.Windows.Forms.RadioButton
        Me.XwContACPriorityDisQualRadio = New System.Windows.Forms.RadioButton
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.XwContGridSupDisablRadio = New System.Windows.Forms.RadioButton
        Me.XwContGridSupEnablRadio = New System.Windows.Forms.RadioButton
        Me.C1ControlGroupBox = New System.Windows.Forms.GroupBox
        Me.Aux1AutoControllGroupBox = New System.Windows.Forms.GroupBox
        Me.AutoUseC1Aux1Chec = New System.Windows.Forms.CheckBox
        Me.AutoAux1AutoRadioRadioButton2 = New System.Windows.Forms.RadioButton
        Me.AutoAux1OFFRadioButton1 = New System.Windows.Forms.RadioButton
        Me.AutoAux1MinuOFFNumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.AutoAux1AmpsOFFNumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.AutoAux1AmpsONNumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.C1ControlErrLabel = New System.Windows.Forms.Label
        Me.C1Aux1ContGroupBox = New System.Windows.Forms.GroupBox
        Me.C1ControlAux1AutoRadio = New System.Windows.Forms.RadioButton
        Me.C1ControlAux1OnRadio = New System.Windows.Forms.RadioButton
        Me.C1ControlAux1OffRadio = New System.Windows.Forms.RadioButton
        Me.C1Aux2ContGroupBox = New System.Windows.Forms.GroupBox
        Me.C1ControlAux2AutoRadio = New System.Windows.Forms.RadioButton
        Me.C1ControlAux2OnRadio = New System.Windows.Forms.RadioButton
        Me.C1ControlAux2OffRadio = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.C1ClearLog4354Button = New System.Windows.Forms.Button
        Me.ObControlGroupBox = New System.Windows.Forms.GroupBox
        Me.AutoChargeGroupBox = New System.Windows.Forms.GroupBox
        Me.AutoChargeTimeNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.CharStopLabel6 = New System.Windows.Forms.Label
        Me.AutoChrStopVoltNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ChargStartLabel5 = New System.Windows.Forms.Label
        Me.AutoChrStartVoltNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.AutoOnLabel5 = New System.Windows.Forms.Label
        Me.AutoChargeOnCheckBox = New System.Windows.Forms.CheckBox
        Me.ObManualControlsGroupBox = New System.Windows.Forms.GroupBox
        Me.ObGroupBoxUseAc = New System.Windows.Forms.GroupBox
        Me.ObUseAcNoRadio = New System.Windows.Forms.RadioButton
        Me.ObUseAcYesRadio = New System.Windows.Forms.RadioButton
        Me.testLabel1 = New System.Windows.Forms.Label
        Me.ObGroupBoxCharge = New System.Windows.Forms.GroupBox
        Me.ObChargeAutoRadio = New System.Windows.Forms.RadioButton
        Me.ObChargeOnRadio = New System.Windows.Forms.RadioButton
        Me.ObChargeOffRadio = New System.Windows.Forms.RadioButton
        Me.ObGroupBoxInverter = New System.Windows.Forms.GroupBox
        Me.ObInverterSearchRadio = New System.Windows.Forms.RadioButton
        Me.ObInverterOnRadio = New System.Windows.Forms.RadioButton
        Me.ObInverterOffRadio = New System.Windows.Forms.RadioButton
        Me.ObAutoControlsGroupBox = New System.Windows.Forms.GroupBox
        Me.AutoUseACGroupBox = New System.Windows.Forms.GroupBox
        Me.ObBatVLabel = New System.Windows.Forms.Label
        Me.NotInFloatLabel = New System.Windows.Forms.Label
        Me.ObUseAC_ACPresentCheck = New System.Windows.Forms.CheckBox
        Me.ObAcUseAutoCheckBox = New System.Windows.Forms.CheckBox
        Me.ObUseACInFloatCheck = New System.Windows.Forms.CheckBox
        Me.NumericUpDownUseDelay = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.NumericUpDownNoUseDelay = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.NumericUpDownOffVoltBat = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownOnVoltBat = New System.Windows.Forms.NumericUpDown
        Me.TopOKTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.OKButtonTop = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.ToolTipConnect = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label27 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.DeviceControlLayoutPanel.SuspendLayout()
        Me.C3ControlGroupBox.SuspendLayout()
        Me.C3Aux1ContGroupBox.SuspendLayout()
        Me.C3Aux2ContGroupBox.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.C2ControlGroupBox.SuspendLayout()
        Me.C2Aux1ContGroupBox.SuspendLayout()
        Me.C2Aux2ContGroupBox.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.C4ControlGroupBox.SuspendLayout()
        Me.C4Aux1ContGroupBox.SuspendLayout()
        Me.C4Aux2ContGroupBox.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.C5ControlGroupBox.SuspendLayout()
        Me.C5Aux1ContGroupBox.SuspendLayout()
        Me.C5Aux2ContGroupBox.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.C6ControlGroupBox.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.C6Auto1HiTempHiNumUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C6Auto1HiTempLowNumUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.C6Auto1LowTempHiNumUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C6Auto1LowTempLowNumUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.C6WavFetTemUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C6WavPcbTemUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C6RepetTimeNumUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C6WavBatTemUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.C6Aux2AutoTempNumUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C6Aux1ContGroupBox.SuspendLayout()
        Me.C6Aux2ContGroupBox.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.C7ControlGroupBox.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.C7Aux2AutoTempNumUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.C7WavFetTemUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C7WavPcbTemUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C7RepetTimeNumUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C7WavBatTemUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.C7Auto1HiTempHiNumUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C7Auto1HiTempLowNumUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.C7Auto1LowTempHiNumUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C7Auto1LowTempLowNumUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C7Aux1ContGroupBox.SuspendLayout()
        Me.C7Aux2ContGroupBox.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.XwControlGroupBox.SuspendLayout()
        Me.XWAutoSupControlGroupBox.SuspendLayout()
        Me.XWAutoControlGroupBox.SuspendLayout()
        CType(Me.XwAutoOffGridPVWattsUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XwAutoOnGridWattsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XwAutoOnTimerLowNBatUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XwAutoOnLowBatVNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XwAutoOffTimerNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XwAutoOffHighBatVNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XwAutoOnHighBatVNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XwAutoOnTimerNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XWUseAutoOffGridWattsUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XWManualGroupBox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.C1ControlGroupBox.SuspendLayout()
        Me.Aux1AutoControllGroupBox.SuspendLayout()
        CType(Me.AutoAux1MinuOFFNumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoAux1AmpsOFFNumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoAux1AmpsONNumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Aux1ContGroupBox.SuspendLayout()
        Me.C1Aux2ContGroupBox.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ObControlGroupBox.SuspendLayout()
        Me.AutoChargeGroupBox.SuspendLayout()
        CType(Me.AutoChargeTimeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoChrStopVoltNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoChrStartVoltNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ObManualControlsGroupBox.SuspendLayout()
        Me.ObGroupBoxUseAc.SuspendLayout()
        Me.ObGroupBoxCharge.SuspendLayout()
        Me.ObGroupBoxInverter.SuspendLayout()
        Me.ObAutoControlsGroupBox.SuspendLayout()
        Me.AutoUseACGroupBox.SuspendLayout()
        CType(Me.NumericUpDownUseDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownNoUseDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownOffVoltBat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownOnVoltBat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopOKTableLayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(279, 6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 28)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.OK_Button.ForeColor = System.Drawing.Color.Black
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 22)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.ForeColor = System.Drawing.Color.Black
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 22)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'DeviceControlLayoutPanel
        '
        Me.DeviceControlLayoutPanel.AutoScrollMargin = New System.Drawing.Size(20, 20)
        Me.DeviceControlLayoutPanel.AutoSize = True
        Me.DeviceControlLayoutPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DeviceControlLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.DeviceControlLayoutPanel.ColumnCount = 2
        Me.DeviceControlLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 725.0!))
        Me.DeviceControlLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 276.0!))
        Me.DeviceControlLayoutPanel.Controls.Add(Me.C3ControlGroupBox, 0, 4)
        Me.DeviceControlLayoutPanel.Controls.Add(Me.C2ControlGroupBox, 0, 3)
        Me.DeviceControlLayoutPanel.Controls.Add(Me.TableLayoutPanel3, 0, 11)
        Me.DeviceControlLayoutPanel.Controls.Add(Me.MessageTextLabel, 0, 12)
        Me.DeviceControlLayoutPanel.Controls.Add(Me.C4ControlGroupBox, 0, 6)
        Me.DeviceControlLayoutPanel.Controls.Add(Me.C5ControlGroupBox, 0, 8)
        Me.DeviceControlLayoutPanel.Controls.Add(Me.C6ControlGroupBox, 0, 9)
        Me.DeviceControlLayoutPanel.Controls.Add(Me.C7ControlGroupBox, 0, 10)
        Me.DeviceControlLayoutPanel.Controls.Add(Me.XwControlGroupBox, 0, 1)
        Me.DeviceControlLayoutPanel.Controls.Add(Me.C1ControlGroupBox, 0, 0)
        Me.DeviceControlLayoutPanel.Controls.Add(Me.ObControlGroupBox, 0, 2)
        Me.DeviceControlLayoutPanel.Controls.Add(Me.TopOKTableLayoutPanel, 1, 0)
        Me.DeviceControlLayoutPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DeviceControlLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.DeviceControlLayoutPanel.Margin = New System.Windows.Forms.Padding(6)
        Me.DeviceControlLayoutPanel.MaximumSize = New System.Drawing.Size(1001, 1520)
        Me.DeviceControlLayoutPanel.MinimumSize = New System.Drawing.Size(750, 500)
        Me.DeviceControlLayoutPanel.Name = "DeviceControlLayoutPanel"
        Me.DeviceControlLayoutPanel.RowCount = 13
        Me.DeviceControlLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.DeviceControlLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.DeviceControlLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.DeviceControlLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.DeviceControlLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.DeviceControlLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.DeviceControlLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.DeviceControlLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.DeviceControlLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.DeviceControlLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.DeviceControlLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.DeviceControlLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.DeviceControlLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.DeviceControlLayoutPanel.Size = New System.Drawing.Size(1001, 1494)
        Me.DeviceControlLayoutPanel.TabIndex = 1
        '
        'C3ControlGroupBox
        '
        Me.C3ControlGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.C3ControlGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.C3ControlGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.C3ControlGroupBox.Controls.Add(Me.C3ControlErrLabel)
        Me.C3ControlGroupBox.Controls.Add(Me.C3Aux1ContGroupBox)
        Me.C3ControlGroupBox.Controls.Add(Me.C3Aux2ContGroupBox)
        Me.C3ControlGroupBox.Controls.Add(Me.GroupBox4)
        Me.C3ControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ControlGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C3ControlGroupBox.Location = New System.Drawing.Point(3, 799)
        Me.C3ControlGroupBox.MinimumSize = New System.Drawing.Size(706, 0)
        Me.C3ControlGroupBox.Name = "C3ControlGroupBox"
        Me.C3ControlGroupBox.Size = New System.Drawing.Size(706, 105)
        Me.C3ControlGroupBox.TabIndex = 3
        Me.C3ControlGroupBox.TabStop = False
        Me.C3ControlGroupBox.Text = "Classic 3 Controls"
        Me.C3ControlGroupBox.Visible = False
        '
        'C3ControlErrLabel
        '
        Me.C3ControlErrLabel.AutoSize = True
        Me.C3ControlErrLabel.ForeColor = System.Drawing.Color.Yellow
        Me.C3ControlErrLabel.Location = New System.Drawing.Point(18, 75)
        Me.C3ControlErrLabel.MinimumSize = New System.Drawing.Size(50, 14)
        Me.C3ControlErrLabel.Name = "C3ControlErrLabel"
        Me.C3ControlErrLabel.Size = New System.Drawing.Size(50, 14)
        Me.C3ControlErrLabel.TabIndex = 11
        '
        'C3Aux1ContGroupBox
        '
        Me.C3Aux1ContGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.C3Aux1ContGroupBox.Controls.Add(Me.C3ControlAux1AutoRadio)
        Me.C3Aux1ContGroupBox.Controls.Add(Me.C3ControlAux1OnRadio)
        Me.C3Aux1ContGroupBox.Controls.Add(Me.C3ControlAux1OffRadio)
        Me.C3Aux1ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C3Aux1ContGroupBox.Location = New System.Drawing.Point(19, 17)
        Me.C3Aux1ContGroupBox.Name = "C3Aux1ContGroupBox"
        Me.C3Aux1ContGroupBox.Size = New System.Drawing.Size(153, 54)
        Me.C3Aux1ContGroupBox.TabIndex = 10
        Me.C3Aux1ContGroupBox.TabStop = False
        Me.C3Aux1ContGroupBox.Text = " Aux 1 Manual On Off"
        '
        'C3ControlAux1AutoRadio
        '
        Me.C3ControlAux1AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C3ControlAux1AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ControlAux1AutoRadio.Location = New System.Drawing.Point(57, 19)
        Me.C3ControlAux1AutoRadio.Name = "C3ControlAux1AutoRadio"
        Me.C3ControlAux1AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C3ControlAux1AutoRadio.TabIndex = 6
        Me.C3ControlAux1AutoRadio.TabStop = True
        Me.C3ControlAux1AutoRadio.Text = "Auto"
        Me.C3ControlAux1AutoRadio.UseVisualStyleBackColor = True
        '
        'C3ControlAux1OnRadio
        '
        Me.C3ControlAux1OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ControlAux1OnRadio.Location = New System.Drawing.Point(108, 19)
        Me.C3ControlAux1OnRadio.Name = "C3ControlAux1OnRadio"
        Me.C3ControlAux1OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C3ControlAux1OnRadio.TabIndex = 5
        Me.C3ControlAux1OnRadio.TabStop = True
        Me.C3ControlAux1OnRadio.Text = "On"
        Me.C3ControlAux1OnRadio.UseVisualStyleBackColor = True
        '
        'C3ControlAux1OffRadio
        '
        Me.C3ControlAux1OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ControlAux1OffRadio.Location = New System.Drawing.Point(6, 19)
        Me.C3ControlAux1OffRadio.Name = "C3ControlAux1OffRadio"
        Me.C3ControlAux1OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C3ControlAux1OffRadio.TabIndex = 4
        Me.C3ControlAux1OffRadio.TabStop = True
        Me.C3ControlAux1OffRadio.Text = "OFF"
        Me.C3ControlAux1OffRadio.UseVisualStyleBackColor = True
        '
        'C3Aux2ContGroupBox
        '
        Me.C3Aux2ContGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.C3Aux2ContGroupBox.Controls.Add(Me.C3ControlAux2AutoRadio)
        Me.C3Aux2ContGroupBox.Controls.Add(Me.C3ControlAux2OnRadio)
        Me.C3Aux2ContGroupBox.Controls.Add(Me.C3ControlAux2OffRadio)
        Me.C3Aux2ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C3Aux2ContGroupBox.Location = New System.Drawing.Point(192, 17)
        Me.C3Aux2ContGroupBox.Name = "C3Aux2ContGroupBox"
        Me.C3Aux2ContGroupBox.Size = New System.Drawing.Size(153, 54)
        Me.C3Aux2ContGroupBox.TabIndex = 9
        Me.C3Aux2ContGroupBox.TabStop = False
        Me.C3Aux2ContGroupBox.Text = " Aux  2 Manual On Off"
        '
        'C3ControlAux2AutoRadio
        '
        Me.C3ControlAux2AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C3ControlAux2AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ControlAux2AutoRadio.Location = New System.Drawing.Point(56, 20)
        Me.C3ControlAux2AutoRadio.Name = "C3ControlAux2AutoRadio"
        Me.C3ControlAux2AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C3ControlAux2AutoRadio.TabIndex = 6
        Me.C3ControlAux2AutoRadio.TabStop = True
        Me.C3ControlAux2AutoRadio.Text = "Auto"
        Me.C3ControlAux2AutoRadio.UseVisualStyleBackColor = True
        '
        'C3ControlAux2OnRadio
        '
        Me.C3ControlAux2OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ControlAux2OnRadio.Location = New System.Drawing.Point(107, 20)
        Me.C3ControlAux2OnRadio.Name = "C3ControlAux2OnRadio"
        Me.C3ControlAux2OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C3ControlAux2OnRadio.TabIndex = 5
        Me.C3ControlAux2OnRadio.TabStop = True
        Me.C3ControlAux2OnRadio.Text = "On"
        Me.C3ControlAux2OnRadio.UseVisualStyleBackColor = True
        '
        'C3ControlAux2OffRadio
        '
        Me.C3ControlAux2OffRadio.AllowDrop = True
        Me.C3ControlAux2OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ControlAux2OffRadio.Location = New System.Drawing.Point(5, 20)
        Me.C3ControlAux2OffRadio.Name = "C3ControlAux2OffRadio"
        Me.C3ControlAux2OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C3ControlAux2OffRadio.TabIndex = 4
        Me.C3ControlAux2OffRadio.TabStop = True
        Me.C3ControlAux2OffRadio.Text = "OFF"
        Me.C3ControlAux2OffRadio.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox4.Controls.Add(Me.C3ClearLog4354Button)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox4.Location = New System.Drawing.Point(379, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(137, 54)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Classic Reset Flags"
        '
        'C3ClearLog4354Button
        '
        Me.C3ClearLog4354Button.BackColor = System.Drawing.Color.AliceBlue
        Me.C3ClearLog4354Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ClearLog4354Button.Location = New System.Drawing.Point(22, 20)
        Me.C3ClearLog4354Button.Name = "C3ClearLog4354Button"
        Me.C3ClearLog4354Button.Size = New System.Drawing.Size(92, 23)
        Me.C3ClearLog4354Button.TabIndex = 0
        Me.C3ClearLog4354Button.Text = "Clear Logs 4354"
        Me.C3ClearLog4354Button.UseVisualStyleBackColor = False
        '
        'C2ControlGroupBox
        '
        Me.C2ControlGroupBox.AutoSize = True
        Me.C2ControlGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.C2ControlGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.C2ControlGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.C2ControlGroupBox.Controls.Add(Me.C2ControlErrLabel)
        Me.C2ControlGroupBox.Controls.Add(Me.C2Aux1ContGroupBox)
        Me.C2ControlGroupBox.Controls.Add(Me.C2Aux2ContGroupBox)
        Me.C2ControlGroupBox.Controls.Add(Me.GroupBox3)
        Me.C2ControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ControlGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C2ControlGroupBox.Location = New System.Drawing.Point(3, 688)
        Me.C2ControlGroupBox.MinimumSize = New System.Drawing.Size(706, 0)
        Me.C2ControlGroupBox.Name = "C2ControlGroupBox"
        Me.C2ControlGroupBox.Size = New System.Drawing.Size(706, 105)
        Me.C2ControlGroupBox.TabIndex = 2
        Me.C2ControlGroupBox.TabStop = False
        Me.C2ControlGroupBox.Text = "Classic 2 Controls"
        Me.C2ControlGroupBox.Visible = False
        '
        'C2ControlErrLabel
        '
        Me.C2ControlErrLabel.AutoSize = True
        Me.C2ControlErrLabel.ForeColor = System.Drawing.Color.Yellow
        Me.C2ControlErrLabel.Location = New System.Drawing.Point(19, 75)
        Me.C2ControlErrLabel.MinimumSize = New System.Drawing.Size(50, 14)
        Me.C2ControlErrLabel.Name = "C2ControlErrLabel"
        Me.C2ControlErrLabel.Size = New System.Drawing.Size(50, 14)
        Me.C2ControlErrLabel.TabIndex = 9
        '
        'C2Aux1ContGroupBox
        '
        Me.C2Aux1ContGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.C2Aux1ContGroupBox.Controls.Add(Me.C2ControlAux1AutoRadio)
        Me.C2Aux1ContGroupBox.Controls.Add(Me.C2ControlAux1OnRadio)
        Me.C2Aux1ContGroupBox.Controls.Add(Me.C2ControlAux1OffRadio)
        Me.C2Aux1ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C2Aux1ContGroupBox.Location = New System.Drawing.Point(21, 18)
        Me.C2Aux1ContGroupBox.Name = "C2Aux1ContGroupBox"
        Me.C2Aux1ContGroupBox.Size = New System.Drawing.Size(153, 54)
        Me.C2Aux1ContGroupBox.TabIndex = 8
        Me.C2Aux1ContGroupBox.TabStop = False
        Me.C2Aux1ContGroupBox.Text = " Aux 1 Manual On Off"
        '
        'C2ControlAux1AutoRadio
        '
        Me.C2ControlAux1AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C2ControlAux1AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ControlAux1AutoRadio.Location = New System.Drawing.Point(57, 19)
        Me.C2ControlAux1AutoRadio.Name = "C2ControlAux1AutoRadio"
        Me.C2ControlAux1AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C2ControlAux1AutoRadio.TabIndex = 6
        Me.C2ControlAux1AutoRadio.TabStop = True
        Me.C2ControlAux1AutoRadio.Text = "Auto"
        Me.C2ControlAux1AutoRadio.UseVisualStyleBackColor = True
        '
        'C2ControlAux1OnRadio
        '
        Me.C2ControlAux1OnRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C2ControlAux1OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ControlAux1OnRadio.Location = New System.Drawing.Point(108, 19)
        Me.C2ControlAux1OnRadio.Name = "C2ControlAux1OnRadio"
        Me.C2ControlAux1OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C2ControlAux1OnRadio.TabIndex = 5
        Me.C2ControlAux1OnRadio.TabStop = True
        Me.C2ControlAux1OnRadio.Text = "On"
        Me.C2ControlAux1OnRadio.UseVisualStyleBackColor = True
        '
        'C2ControlAux1OffRadio
        '
        Me.C2ControlAux1OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ControlAux1OffRadio.Location = New System.Drawing.Point(6, 19)
        Me.C2ControlAux1OffRadio.Name = "C2ControlAux1OffRadio"
        Me.C2ControlAux1OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C2ControlAux1OffRadio.TabIndex = 4
        Me.C2ControlAux1OffRadio.TabStop = True
        Me.C2ControlAux1OffRadio.Text = "OFF"
        Me.C2ControlAux1OffRadio.UseVisualStyleBackColor = True
        '
        'C2Aux2ContGroupBox
        '
        Me.C2Aux2ContGroupBox.AutoSize = True
        Me.C2Aux2ContGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.C2Aux2ContGroupBox.Controls.Add(Me.C2ControlAux2AutoRadio)
        Me.C2Aux2ContGroupBox.Controls.Add(Me.C2ControlAux2OnRadio)
        Me.C2Aux2ContGroupBox.Controls.Add(Me.C2ControlAux2OffRadio)
        Me.C2Aux2ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C2Aux2ContGroupBox.Location = New System.Drawing.Point(194, 18)
        Me.C2Aux2ContGroupBox.Name = "C2Aux2ContGroupBox"
        Me.C2Aux2ContGroupBox.Size = New System.Drawing.Size(153, 56)
        Me.C2Aux2ContGroupBox.TabIndex = 7
        Me.C2Aux2ContGroupBox.TabStop = False
        Me.C2Aux2ContGroupBox.Text = " Aux  2 Manual On Off"
        '
        'C2ControlAux2AutoRadio
        '
        Me.C2ControlAux2AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C2ControlAux2AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ControlAux2AutoRadio.Location = New System.Drawing.Point(56, 20)
        Me.C2ControlAux2AutoRadio.Name = "C2ControlAux2AutoRadio"
        Me.C2ControlAux2AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C2ControlAux2AutoRadio.TabIndex = 6
        Me.C2ControlAux2AutoRadio.TabStop = True
        Me.C2ControlAux2AutoRadio.Text = "Auto"
        Me.C2ControlAux2AutoRadio.UseVisualStyleBackColor = True
        '
        'C2ControlAux2OnRadio
        '
        Me.C2ControlAux2OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ControlAux2OnRadio.Location = New System.Drawing.Point(107, 20)
        Me.C2ControlAux2OnRadio.Name = "C2ControlAux2OnRadio"
        Me.C2ControlAux2OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C2ControlAux2OnRadio.TabIndex = 5
        Me.C2ControlAux2OnRadio.TabStop = True
        Me.C2ControlAux2OnRadio.Text = "On"
        Me.C2ControlAux2OnRadio.UseVisualStyleBackColor = True
        '
        'C2ControlAux2OffRadio
        '
        Me.C2ControlAux2OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ControlAux2OffRadio.Location = New System.Drawing.Point(5, 20)
        Me.C2ControlAux2OffRadio.Name = "C2ControlAux2OffRadio"
        Me.C2ControlAux2OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C2ControlAux2OffRadio.TabIndex = 4
        Me.C2ControlAux2OffRadio.TabStop = True
        Me.C2ControlAux2OffRadio.Text = "OFF"
        Me.C2ControlAux2OffRadio.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox3.Controls.Add(Me.C2ClearLog4354Button)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(381, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(137, 54)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Classic Reset Flags"
        '
        'C2ClearLog4354Button
        '
        Me.C2ClearLog4354Button.BackColor = System.Drawing.Color.AliceBlue
        Me.C2ClearLog4354Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ClearLog4354Button.Location = New System.Drawing.Point(22, 20)
        Me.C2ClearLog4354Button.Name = "C2ClearLog4354Button"
        Me.C2ClearLog4354Button.Size = New System.Drawing.Size(92, 23)
        Me.C2ClearLog4354Button.TabIndex = 0
        Me.C2ClearLog4354Button.Text = "Clear Logs 4354"
        Me.C2ClearLog4354Button.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.DeviceControlLayoutPanel.SetColumnSpan(Me.TableLayoutPanel3, 2)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.99999!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel1, 1, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 1424)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(706, 37)
        Me.TableLayoutPanel3.TabIndex = 4
        '
        'MessageTextLabel
        '
        Me.MessageTextLabel.AutoSize = True
        Me.MessageTextLabel.BackColor = System.Drawing.Color.Transparent
        Me.MessageTextLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageTextLabel.ForeColor = System.Drawing.Color.Red
        Me.MessageTextLabel.Location = New System.Drawing.Point(3, 1464)
        Me.MessageTextLabel.MinimumSize = New System.Drawing.Size(31, 30)
        Me.MessageTextLabel.Name = "MessageTextLabel"
        Me.MessageTextLabel.Size = New System.Drawing.Size(31, 30)
        Me.MessageTextLabel.TabIndex = 9
        Me.MessageTextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'C4ControlGroupBox
        '
        Me.C4ControlGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.C4ControlGroupBox.Controls.Add(Me.C4ControlErrLabel)
        Me.C4ControlGroupBox.Controls.Add(Me.C4Aux1ContGroupBox)
        Me.C4ControlGroupBox.Controls.Add(Me.C4Aux2ContGroupBox)
        Me.C4ControlGroupBox.Controls.Add(Me.GroupBox6)
        Me.C4ControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C4ControlGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C4ControlGroupBox.Location = New System.Drawing.Point(3, 910)
        Me.C4ControlGroupBox.Name = "C4ControlGroupBox"
        Me.C4ControlGroupBox.Size = New System.Drawing.Size(706, 105)
        Me.C4ControlGroupBox.TabIndex = 10
        Me.C4ControlGroupBox.TabStop = False
        Me.C4ControlGroupBox.Text = "Classic 4 Controls"
        Me.C4ControlGroupBox.Visible = False
        '
        'C4ControlErrLabel
        '
        Me.C4ControlErrLabel.AutoSize = True
        Me.C4ControlErrLabel.ForeColor = System.Drawing.Color.Yellow
        Me.C4ControlErrLabel.Location = New System.Drawing.Point(18, 77)
        Me.C4ControlErrLabel.MinimumSize = New System.Drawing.Size(50, 14)
        Me.C4ControlErrLabel.Name = "C4ControlErrLabel"
        Me.C4ControlErrLabel.Size = New System.Drawing.Size(50, 14)
        Me.C4ControlErrLabel.TabIndex = 15
        '
        'C4Aux1ContGroupBox
        '
        Me.C4Aux1ContGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.C4Aux1ContGroupBox.Controls.Add(Me.C4ControlAux1AutoRadio)
        Me.C4Aux1ContGroupBox.Controls.Add(Me.C4ControlAux1OnRadio)
        Me.C4Aux1ContGroupBox.Controls.Add(Me.C4ControlAux1OffRadio)
        Me.C4Aux1ContGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C4Aux1ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C4Aux1ContGroupBox.Location = New System.Drawing.Point(19, 19)
        Me.C4Aux1ContGroupBox.Name = "C4Aux1ContGroupBox"
        Me.C4Aux1ContGroupBox.Size = New System.Drawing.Size(153, 54)
        Me.C4Aux1ContGroupBox.TabIndex = 14
        Me.C4Aux1ContGroupBox.TabStop = False
        Me.C4Aux1ContGroupBox.Text = " Aux 1 Manual On Off"
        '
        'C4ControlAux1AutoRadio
        '
        Me.C4ControlAux1AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C4ControlAux1AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C4ControlAux1AutoRadio.Location = New System.Drawing.Point(57, 19)
        Me.C4ControlAux1AutoRadio.Name = "C4ControlAux1AutoRadio"
        Me.C4ControlAux1AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C4ControlAux1AutoRadio.TabIndex = 6
        Me.C4ControlAux1AutoRadio.TabStop = True
        Me.C4ControlAux1AutoRadio.Text = "Auto"
        Me.C4ControlAux1AutoRadio.UseVisualStyleBackColor = True
        '
        'C4ControlAux1OnRadio
        '
        Me.C4ControlAux1OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C4ControlAux1OnRadio.Location = New System.Drawing.Point(108, 19)
        Me.C4ControlAux1OnRadio.Name = "C4ControlAux1OnRadio"
        Me.C4ControlAux1OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C4ControlAux1OnRadio.TabIndex = 5
        Me.C4ControlAux1OnRadio.TabStop = True
        Me.C4ControlAux1OnRadio.Text = "On"
        Me.C4ControlAux1OnRadio.UseVisualStyleBackColor = True
        '
        'C4ControlAux1OffRadio
        '
        Me.C4ControlAux1OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C4ControlAux1OffRadio.Location = New System.Drawing.Point(6, 19)
        Me.C4ControlAux1OffRadio.Name = "C4ControlAux1OffRadio"
        Me.C4ControlAux1OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C4ControlAux1OffRadio.TabIndex = 4
        Me.C4ControlAux1OffRadio.TabStop = True
        Me.C4ControlAux1OffRadio.Text = "OFF"
        Me.C4ControlAux1OffRadio.UseVisualStyleBackColor = True
        '
        'C4Aux2ContGroupBox
        '
        Me.C4Aux2ContGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.C4Aux2ContGroupBox.Controls.Add(Me.C4ControlAux2AutoRadio)
        Me.C4Aux2ContGroupBox.Controls.Add(Me.C4ControlAux2OnRadio)
        Me.C4Aux2ContGroupBox.Controls.Add(Me.C4ControlAux2OffRadio)
        Me.C4Aux2ContGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
    End Sub
End Class
