Partial Class ProgramMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgramMain))
        Me.Classic1GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanelC1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CL1AUG_TableLayoutPa = New System.Windows.Forms.TableLayoutPanel()
        Me.AUX2LedBox = New System.Windows.Forms.PictureBox()
        Me.AUG1LedBox = New System.Windows.Forms.PictureBox()
        Me.C1L5 = New System.Windows.Forms.Label()
        Me.C1L4 = New System.Windows.Forms.Label()
        Me.AUXLabel1 = New System.Windows.Forms.Label()
        Me.C1L3 = New System.Windows.Forms.Label()
        Me.C1L2 = New System.Windows.Forms.Label()
        Me.C1L1 = New System.Windows.Forms.Label()
        Me.C1Data1 = New System.Windows.Forms.Label()
        Me.C1Data5 = New System.Windows.Forms.Label()
        Me.C1Data3 = New System.Windows.Forms.Label()
        Me.C1Data4 = New System.Windows.Forms.Label()
        Me.C1Data2 = New System.Windows.Forms.Label()
        Me.C1L6 = New System.Windows.Forms.Label()
        Me.C1Data6 = New System.Windows.Forms.Label()
        Me.C1L8 = New System.Windows.Forms.Label()
        Me.C1Data8 = New System.Windows.Forms.Label()
        Me.C1WbJrAmpHourRemaingLabel = New System.Windows.Forms.Label()
        Me.C1DataWbAhRemaing = New System.Windows.Forms.Label()
        Me.ConectLedBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ConectToSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassicSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.UpdateTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ExceptionMessageTextLabel = New System.Windows.Forms.Label()
        Me.SettingsPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ClassicTempTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.ClassicAUX_Temp_Data = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.StatUsPicBox1 = New System.Windows.Forms.PictureBox()
        Me.ChargeStateLabel = New System.Windows.Forms.Label()
        Me.TotalClassic_WattsData = New System.Windows.Forms.Label()
        Me.BatVoltLabel = New System.Windows.Forms.Label()
        Me.C1Data7 = New System.Windows.Forms.Label()
        Me.TotWattsBox = New System.Windows.Forms.PictureBox()
        Me.AsxTempTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.ObDataAuxTemp = New System.Windows.Forms.Label()
        Me.PictureBoxAXSTemp = New System.Windows.Forms.PictureBox()
        Me.C1DataWbNet = New System.Windows.Forms.Label()
        Me.C1DataWbAmp = New System.Windows.Forms.Label()
        Me.C3Data0Wb = New System.Windows.Forms.Label()
        Me.C2Data0Wb = New System.Windows.Forms.Label()
        Me.ErrorPicture_Box1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.AUG1Label = New System.Windows.Forms.Label()
        Me.AUG1LedRedBox = New System.Windows.Forms.PictureBox()
        Me.Classic2GroupBox = New System.Windows.Forms.GroupBox()
        Me.ConectLedBox2 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanelC2 = New System.Windows.Forms.TableLayoutPanel()
        Me.C2L7 = New System.Windows.Forms.Label()
        Me.CL2AUG_TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.AUX2LedRedC2Box = New System.Windows.Forms.PictureBox()
        Me.AUX1LedRedC2Box = New System.Windows.Forms.PictureBox()
        Me.C2L5 = New System.Windows.Forms.Label()
        Me.C2L4 = New System.Windows.Forms.Label()
        Me.AUXC2Label = New System.Windows.Forms.Label()
        Me.C2L3 = New System.Windows.Forms.Label()
        Me.C2L2 = New System.Windows.Forms.Label()
        Me.C2L1 = New System.Windows.Forms.Label()
        Me.C2Data1 = New System.Windows.Forms.Label()
        Me.C2Data5 = New System.Windows.Forms.Label()
        Me.C2Data3 = New System.Windows.Forms.Label()
        Me.C2Data4 = New System.Windows.Forms.Label()
        Me.C2Data2 = New System.Windows.Forms.Label()
        Me.C2L6 = New System.Windows.Forms.Label()
        Me.C2Data6 = New System.Windows.Forms.Label()
        Me.C2Data7 = New System.Windows.Forms.Label()
        Me.C2LBatv = New System.Windows.Forms.Label()
        Me.C2LChrgStatLab = New System.Windows.Forms.Label()
        Me.C2DatBatVolt = New System.Windows.Forms.Label()
        Me.C2DataChrState = New System.Windows.Forms.Label()
        Me.C2L0 = New System.Windows.Forms.Label()
        Me.C2WbJrAmpHourRemaingLabel = New System.Windows.Forms.Label()
        Me.C2DataWbAhRemaing = New System.Windows.Forms.Label()
        Me.ErrorTableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Classic3GroupBox = New System.Windows.Forms.GroupBox()
        Me.ConectLedBox3 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanelC3 = New System.Windows.Forms.TableLayoutPanel()
        Me.C3L7 = New System.Windows.Forms.Label()
        Me.CL3AUG_TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.AUX2LedRedC3Box = New System.Windows.Forms.PictureBox()
        Me.AUX1LedRedC3Box = New System.Windows.Forms.PictureBox()
        Me.C3L5 = New System.Windows.Forms.Label()
        Me.C3L4 = New System.Windows.Forms.Label()
        Me.AUXC3Label = New System.Windows.Forms.Label()
        Me.C3L3 = New System.Windows.Forms.Label()
        Me.C3L2 = New System.Windows.Forms.Label()
        Me.C3L1 = New System.Windows.Forms.Label()
        Me.C3Data1 = New System.Windows.Forms.Label()
        Me.C3Data5 = New System.Windows.Forms.Label()
        Me.C3Data3 = New System.Windows.Forms.Label()
        Me.C3Data4 = New System.Windows.Forms.Label()
        Me.C3Data2 = New System.Windows.Forms.Label()
        Me.C3L6 = New System.Windows.Forms.Label()
        Me.C3Data6 = New System.Windows.Forms.Label()
        Me.C3Data7 = New System.Windows.Forms.Label()
        Me.C3LBatv = New System.Windows.Forms.Label()
        Me.C3LChrgStatLab = New System.Windows.Forms.Label()
        Me.C3DatBatVolt = New System.Windows.Forms.Label()
        Me.C3DataChrState = New System.Windows.Forms.Label()
        Me.C3L0 = New System.Windows.Forms.Label()
        Me.C3WbJrAmpHourRemaingLabel = New System.Windows.Forms.Label()
        Me.C3DataWbAhRemaing = New System.Windows.Forms.Label()
        Me.ToolTipConnect = New System.Windows.Forms.ToolTip(Me.components)
        Me.OutbackGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ConectLedBoxOb = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanelOb = New System.Windows.Forms.TableLayoutPanel()
        Me.ObBatVLabel = New System.Windows.Forms.Label()
        Me.AutoAcOnPictureBox = New System.Windows.Forms.PictureBox()
        Me.ObLabel7 = New System.Windows.Forms.Label()
        Me.ObLabel5 = New System.Windows.Forms.Label()
        Me.ObLabel4 = New System.Windows.Forms.Label()
        Me.ObLabel3 = New System.Windows.Forms.Label()
        Me.ObData5 = New System.Windows.Forms.Label()
        Me.ObData3 = New System.Windows.Forms.Label()
        Me.ObData4 = New System.Windows.Forms.Label()
        Me.ObLabel6 = New System.Windows.Forms.Label()
        Me.ObData6 = New System.Windows.Forms.Label()
        Me.ObData7 = New System.Windows.Forms.Label()
        Me.ObStateLabel = New System.Windows.Forms.Label()
        Me.ObDataState = New System.Windows.Forms.Label()
        Me.ObVACINLabel = New System.Windows.Forms.Label()
        Me.ObDataVACIN = New System.Windows.Forms.Label()
        Me.AutoAcStatePictureBox = New System.Windows.Forms.PictureBox()
        Me.ObLabel1 = New System.Windows.Forms.Label()
        Me.ObLabel2 = New System.Windows.Forms.Label()
        Me.ObData1 = New System.Windows.Forms.Label()
        Me.ObData2 = New System.Windows.Forms.Label()
        Me.AutoChargeOnCheckPictureBox = New System.Windows.Forms.PictureBox()
        Me.AutoChargeOnOffPictureBox = New System.Windows.Forms.PictureBox()
        Me.ObBatVData = New System.Windows.Forms.Label()
        Me.CountDownTimeLabel = New System.Windows.Forms.Label()
        Me.ConectLedBoxConext = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.ConextFaultsLedBox = New System.Windows.Forms.PictureBox()
        Me.ConextWarnLedBox = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ConextWarn_Faults_Label = New System.Windows.Forms.Label()
        Me.ConextWarn_Err_LayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.ConextDat7Label = New System.Windows.Forms.Label()
        Me.ConextDat6 = New System.Windows.Forms.Label()
        Me.ConextDat7 = New System.Windows.Forms.Label()
        Me.ConextDat6Label = New System.Windows.Forms.Label()
        Me.ConextDat5Label = New System.Windows.Forms.Label()
        Me.ConextDat5 = New System.Windows.Forms.Label()
        Me.ConextDat10GenLabel = New System.Windows.Forms.Label()
        Me.ConextDat10_Gen_LedBox = New System.Windows.Forms.PictureBox()
        Me.Classic4GroupBox = New System.Windows.Forms.GroupBox()
        Me.ConectLedBox4 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.C4L7 = New System.Windows.Forms.Label()
        Me.CL4AUG_TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.AUX2LedRedC4Box = New System.Windows.Forms.PictureBox()
        Me.AUX1LedRedC4Box = New System.Windows.Forms.PictureBox()
        Me.C4L5 = New System.Windows.Forms.Label()
        Me.C4L4 = New System.Windows.Forms.Label()
        Me.AUXC4Label = New System.Windows.Forms.Label()
        Me.C4L3 = New System.Windows.Forms.Label()
        Me.C4L2 = New System.Windows.Forms.Label()
        Me.C4L1 = New System.Windows.Forms.Label()
        Me.C4Data1 = New System.Windows.Forms.Label()
        Me.C4Data5 = New System.Windows.Forms.Label()
        Me.C4Data3 = New System.Windows.Forms.Label()
        Me.C4Data4 = New System.Windows.Forms.Label()
        Me.C4Data2 = New System.Windows.Forms.Label()
        Me.C4L6 = New System.Windows.Forms.Label()
        Me.C4Data6 = New System.Windows.Forms.Label()
        Me.C4Data7 = New System.Windows.Forms.Label()
        Me.C4LBatv = New System.Windows.Forms.Label()
        Me.C4LChrgStatLab = New System.Windows.Forms.Label()
        Me.C4DatBatVolt = New System.Windows.Forms.Label()
        Me.C4DataChrState = New System.Windows.Forms.Label()
        Me.C4L0 = New System.Windows.Forms.Label()
        Me.C4Data0Wb = New System.Windows.Forms.Label()
        Me.C4DataWbAhRemaing = New System.Windows.Forms.Label()
        Me.C4WbJrAmpHourRemaingLabel = New System.Windows.Forms.Label()
        Me.ConectLedBox5 = New System.Windows.Forms.PictureBox()
        Me.AUX2LedRedC5Box = New System.Windows.Forms.PictureBox()
        Me.AUX1LedRedC5Box = New System.Windows.Forms.PictureBox()
        Me.C5Data0Wb = New System.Windows.Forms.Label()
        Me.C5DataWbAhRemaing = New System.Windows.Forms.Label()
        Me.C5WbJrAmpHourRemaingLabel = New System.Windows.Forms.Label()
        Me.ConectLedBox6 = New System.Windows.Forms.PictureBox()
        Me.AUX2LedRedC6Box = New System.Windows.Forms.PictureBox()
        Me.AUX1LedRedC6Box = New System.Windows.Forms.PictureBox()
        Me.C6Data0Wb = New System.Windows.Forms.Label()
        Me.C6DataWbAhRemaing = New System.Windows.Forms.Label()
        Me.C6WbJrAmpHourRemaingLabel = New System.Windows.Forms.Label()
        Me.ConectLedBox7 = New System.Windows.Forms.PictureBox()
        Me.AUX2LedRedC7Box = New System.Windows.Forms.PictureBox()
        Me.AUX1LedRedC7Box = New System.Windows.Forms.PictureBox()
        Me.C7Data0Wb = New System.Windows.Forms.Label()
        Me.C7DataWbAhRemaing = New System.Windows.Forms.Label()
        Me.C7WbJrAmpHourRemaingLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanelMainDevices = New System.Windows.Forms.TableLayoutPanel()
        Me.ConextGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ConextTableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ConextDat4Label = New System.Windows.Forms.Label()
        Me.ConextDat9Label = New System.Windows.Forms.Label()
        Me.ConextDat9 = New System.Windows.Forms.Label()
        Me.ConextDat0Label = New System.Windows.Forms.Label()
        Me.ConextDat0 = New System.Windows.Forms.Label()
        Me.ConextDat2Label = New System.Windows.Forms.Label()
        Me.ConextDat2 = New System.Windows.Forms.Label()
        Me.ConextDat3Label = New System.Windows.Forms.Label()
        Me.ConextDat1Label = New System.Windows.Forms.Label()
        Me.ConextDat3 = New System.Windows.Forms.Label()
        Me.ConextDat1 = New System.Windows.Forms.Label()
        Me.ConextDat4 = New System.Windows.Forms.Label()
        Me.ConextDat8Label = New System.Windows.Forms.Label()
        Me.ConextDat8 = New System.Windows.Forms.Label()
        Me.Classic5GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.C5L7 = New System.Windows.Forms.Label()
        Me.CL5AUG_TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.C5L5 = New System.Windows.Forms.Label()
        Me.C5L4 = New System.Windows.Forms.Label()
        Me.AUXC5Label = New System.Windows.Forms.Label()
        Me.C5L3 = New System.Windows.Forms.Label()
        Me.C5L2 = New System.Windows.Forms.Label()
        Me.C5L1 = New System.Windows.Forms.Label()
        Me.C5Data1 = New System.Windows.Forms.Label()
        Me.C5Data5 = New System.Windows.Forms.Label()
        Me.C5Data3 = New System.Windows.Forms.Label()
        Me.C5Data4 = New System.Windows.Forms.Label()
        Me.C5Data2 = New System.Windows.Forms.Label()
        Me.C5L6 = New System.Windows.Forms.Label()
        Me.C5Data6 = New System.Windows.Forms.Label()
        Me.C5Data7 = New System.Windows.Forms.Label()
        Me.C5LBatv = New System.Windows.Forms.Label()
        Me.C5LChrgStatLab = New System.Windows.Forms.Label()
        Me.C5DatBatVolt = New System.Windows.Forms.Label()
        Me.C5DataChrState = New System.Windows.Forms.Label()
        Me.C5L0 = New System.Windows.Forms.Label()
        Me.Classic6GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.C6L7 = New System.Windows.Forms.Label()
        Me.CL6AUG_TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.C6L5 = New System.Windows.Forms.Label()
        Me.C6L4 = New System.Windows.Forms.Label()
        Me.AUXC6Label = New System.Windows.Forms.Label()
        Me.C6L3 = New System.Windows.Forms.Label()
        Me.C6L2 = New System.Windows.Forms.Label()
        Me.C6L1 = New System.Windows.Forms.Label()
        Me.C6Data1 = New System.Windows.Forms.Label()
        Me.C6Data5 = New System.Windows.Forms.Label()
        Me.C6Data3 = New System.Windows.Forms.Label()
        Me.C6Data4 = New System.Windows.Forms.Label()
        Me.C6Data2 = New System.Windows.Forms.Label()
        Me.C6L6 = New System.Windows.Forms.Label()
        Me.C6Data6 = New System.Windows.Forms.Label()
        Me.C6Data7 = New System.Windows.Forms.Label()
        Me.C6LBatv = New System.Windows.Forms.Label()
        Me.C6LChrgStatLab = New System.Windows.Forms.Label()
        Me.C6DatBatVolt = New System.Windows.Forms.Label()
        Me.C6DataChrState = New System.Windows.Forms.Label()
        Me.C6L0 = New System.Windows.Forms.Label()
        Me.Classic7GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.C7L7 = New System.Windows.Forms.Label()
        Me.CL7AUG_TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.C7L5 = New System.Windows.Forms.Label()
        Me.C7L4 = New System.Windows.Forms.Label()
        Me.AUXC7Label = New System.Windows.Forms.Label()
        Me.C7L3 = New System.Windows.Forms.Label()
        Me.C7L2 = New System.Windows.Forms.Label()
        Me.C7L1 = New System.Windows.Forms.Label()
        Me.C7Data1 = New System.Windows.Forms.Label()
        Me.C7Data5 = New System.Windows.Forms.Label()
        Me.C7Data3 = New System.Windows.Forms.Label()
        Me.C7Data4 = New System.Windows.Forms.Label()
        Me.C7Data2 = New System.Windows.Forms.Label()
        Me.C7L6 = New System.Windows.Forms.Label()
        Me.C7Data6 = New System.Windows.Forms.Label()
        Me.C7Data7 = New System.Windows.Forms.Label()
        Me.C7LBatv = New System.Windows.Forms.Label()
        Me.C7LChrgStatLab = New System.Windows.Forms.Label()
        Me.C7DatBatVolt = New System.Windows.Forms.Label()
        Me.C7DataChrState = New System.Windows.Forms.Label()
        Me.C7L0 = New System.Windows.Forms.Label()
        Me.UseAC_Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotUseAC_Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ChargeTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CountDownTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DelayAux1OffTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.XwAutoGridTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TestDebugTextBox = New System.Windows.Forms.TextBox()
        Me.GridOnPictureBox = New System.Windows.Forms.PictureBox()
        Me.InverterStatusPictureBox = New System.Windows.Forms.PictureBox()
        Me.Classic1GroupBox.SuspendLayout()
        Me.TableLayoutPanelC1.SuspendLayout()
        Me.CL1AUG_TableLayoutPa.SuspendLayout()
        CType(Me.AUX2LedBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUG1LedBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConectLedBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.ClassicTempTableLayoutPanel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatUsPicBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotWattsBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AsxTempTableLayoutPanel.SuspendLayout()
        CType(Me.PictureBoxAXSTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorPicture_Box1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.AUG1LedRedBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Classic2GroupBox.SuspendLayout()
        CType(Me.ConectLedBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelC2.SuspendLayout()
        Me.CL2AUG_TableLayoutPanel.SuspendLayout()
        CType(Me.AUX2LedRedC2Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUX1LedRedC2Box, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ErrorTableLayoutPanel4.SuspendLayout()
        Me.Classic3GroupBox.SuspendLayout()
        CType(Me.ConectLedBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelC3.SuspendLayout()
        Me.CL3AUG_TableLayoutPanel.SuspendLayout()
        CType(Me.AUX2LedRedC3Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUX1LedRedC3Box, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutbackGroupBox1.SuspendLayout()
        CType(Me.ConectLedBoxOb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelOb.SuspendLayout()
        CType(Me.AutoAcOnPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoAcStatePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoChargeOnCheckPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoChargeOnOffPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConectLedBoxConext, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConextFaultsLedBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConextWarnLedBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConextWarn_Err_LayoutPanel.SuspendLayout()
        CType(Me.ConextDat10_Gen_LedBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Classic4GroupBox.SuspendLayout()
        CType(Me.ConectLedBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.CL4AUG_TableLayoutPanel.SuspendLayout()
        CType(Me.AUX2LedRedC4Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUX1LedRedC4Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConectLedBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUX2LedRedC5Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUX1LedRedC5Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConectLedBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUX2LedRedC6Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUX1LedRedC6Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConectLedBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUX2LedRedC7Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUX1LedRedC7Box, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelMainDevices.SuspendLayout()
        Me.ConextGroupBox1.SuspendLayout()
        Me.ConextTableLayoutPanel1.SuspendLayout()
        Me.Classic5GroupBox.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.CL5AUG_TableLayoutPanel.SuspendLayout()
        Me.Classic6GroupBox.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.CL6AUG_TableLayoutPanel.SuspendLayout()
        Me.Classic7GroupBox.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.CL7AUG_TableLayoutPanel.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridOnPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InverterStatusPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Classic1GroupBox
        '
        Me.Classic1GroupBox.AutoSize = True
        Me.Classic1GroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Classic1GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.Classic1GroupBox.Controls.Add(Me.TableLayoutPanelC1)
        Me.Classic1GroupBox.Controls.Add(Me.ConectLedBox1)
        Me.Classic1GroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Classic1GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Classic1GroupBox.ForeColor = System.Drawing.Color.Lavender
        Me.Classic1GroupBox.Location = New System.Drawing.Point(3, 3)
        Me.Classic1GroupBox.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Classic1GroupBox.MinimumSize = New System.Drawing.Size(0, 67)
        Me.Classic1GroupBox.Name = "Classic1GroupBox"
        Me.Classic1GroupBox.Size = New System.Drawing.Size(509, 67)
        Me.Classic1GroupBox.TabIndex = 2
        Me.Classic1GroupBox.TabStop = False
        Me.Classic1GroupBox.Text = "Classic One"
        Me.ToolTipConnect.SetToolTip(Me.Classic1GroupBox, "Classic  Data")
        '
        'TableLayoutPanelC1
        '
        Me.TableLayoutPanelC1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelC1.AutoSize = True
        Me.TableLayoutPanelC1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelC1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelC1.ColumnCount = 11
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.Controls.Add(Me.CL1AUG_TableLayoutPa, 7, 1)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1L5, 6, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1L4, 5, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.AUXLabel1, 7, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1L3, 3, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1L2, 2, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1L1, 1, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1Data1, 1, 1)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1Data5, 6, 1)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1Data3, 3, 1)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1Data4, 5, 1)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1Data2, 2, 1)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1L6, 9, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1Data6, 9, 1)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1L8, 10, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1Data8, 10, 1)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1WbJrAmpHourRemaingLabel, 4, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1DataWbAhRemaing, 4, 1)
        Me.TableLayoutPanelC1.Location = New System.Drawing.Point(14, 29)
        Me.TableLayoutPanelC1.Name = "TableLayoutPanelC1"
        Me.TableLayoutPanelC1.RowCount = 2
        Me.TableLayoutPanelC1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC1.Size = New System.Drawing.Size(489, 30)
        Me.TableLayoutPanelC1.TabIndex = 4
        '
        'CL1AUG_TableLayoutPa
        '
        Me.CL1AUG_TableLayoutPa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CL1AUG_TableLayoutPa.BackColor = System.Drawing.Color.Transparent
        Me.CL1AUG_TableLayoutPa.ColumnCount = 2
        Me.CL1AUG_TableLayoutPa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL1AUG_TableLayoutPa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL1AUG_TableLayoutPa.Controls.Add(Me.AUX2LedBox, 1, 0)
        Me.CL1AUG_TableLayoutPa.Controls.Add(Me.AUG1LedBox, 0, 0)
        Me.CL1AUG_TableLayoutPa.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL1AUG_TableLayoutPa.Location = New System.Drawing.Point(336, 15)
        Me.CL1AUG_TableLayoutPa.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CL1AUG_TableLayoutPa.Name = "CL1AUG_TableLayoutPa"
        Me.CL1AUG_TableLayoutPa.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CL1AUG_TableLayoutPa.RowCount = 1
        Me.CL1AUG_TableLayoutPa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.CL1AUG_TableLayoutPa.Size = New System.Drawing.Size(64, 14)
        Me.CL1AUG_TableLayoutPa.TabIndex = 106
        '
        'AUX2LedBox
        '
        Me.AUX2LedBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUX2LedBox.Image = My.Resources.Resources.led_red
        Me.AUX2LedBox.Location = New System.Drawing.Point(47, 2)
        Me.AUX2LedBox.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX2LedBox.Name = "AUX2LedBox"
        Me.AUX2LedBox.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX2LedBox.Size = New System.Drawing.Size(12, 11)
        Me.AUX2LedBox.TabIndex = 101
        Me.AUX2LedBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX2LedBox, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "G" & _
                "reay =WbJr")
        '
        'AUG1LedBox
        '
        Me.AUG1LedBox.Image = My.Resources.Resources.led_red
        Me.AUG1LedBox.Location = New System.Drawing.Point(5, 2)
        Me.AUG1LedBox.Margin = New System.Windows.Forms.Padding(2)
        Me.AUG1LedBox.Name = "AUG1LedBox"
        Me.AUG1LedBox.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUG1LedBox.Size = New System.Drawing.Size(12, 11)
        Me.AUG1LedBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUG1LedBox.TabIndex = 101
        Me.AUG1LedBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUG1LedBox, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'C1L5
        '
        Me.C1L5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L5.AutoSize = True
        Me.C1L5.BackColor = System.Drawing.Color.DarkGray
        Me.C1L5.ForeColor = System.Drawing.Color.Black
        Me.C1L5.Location = New System.Drawing.Point(283, 0)
        Me.C1L5.Name = "C1L5"
        Me.C1L5.Size = New System.Drawing.Size(50, 13)
        Me.C1L5.TabIndex = 8
        Me.C1L5.Text = "Label5"
        Me.C1L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L4
        '
        Me.C1L4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L4.AutoSize = True
        Me.C1L4.BackColor = System.Drawing.Color.DarkGray
        Me.C1L4.ForeColor = System.Drawing.Color.Black
        Me.C1L4.Location = New System.Drawing.Point(227, 0)
        Me.C1L4.Name = "C1L4"
        Me.C1L4.Size = New System.Drawing.Size(50, 13)
        Me.C1L4.TabIndex = 7
        Me.C1L4.Text = "Label4"
        Me.C1L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUXLabel1
        '
        Me.AUXLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUXLabel1.BackColor = System.Drawing.Color.DarkGray
        Me.AUXLabel1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXLabel1.ForeColor = System.Drawing.Color.Black
        Me.AUXLabel1.Location = New System.Drawing.Point(339, 0)
        Me.AUXLabel1.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUXLabel1.Name = "AUXLabel1"
        Me.AUXLabel1.Size = New System.Drawing.Size(58, 13)
        Me.AUXLabel1.TabIndex = 101
        Me.AUXLabel1.Text = "1.AUX.2"
        Me.AUXLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L3
        '
        Me.C1L3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L3.AutoSize = True
        Me.C1L3.BackColor = System.Drawing.Color.DarkGray
        Me.C1L3.ForeColor = System.Drawing.Color.Black
        Me.C1L3.Location = New System.Drawing.Point(115, 0)
        Me.C1L3.Name = "C1L3"
        Me.C1L3.Size = New System.Drawing.Size(50, 13)
        Me.C1L3.TabIndex = 6
        Me.C1L3.Text = "Label3"
        Me.C1L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L2
        '
        Me.C1L2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L2.AutoSize = True
        Me.C1L2.BackColor = System.Drawing.Color.DarkGray
        Me.C1L2.ForeColor = System.Drawing.Color.Black
        Me.C1L2.Location = New System.Drawing.Point(59, 0)
        Me.C1L2.Name = "C1L2"
        Me.C1L2.Size = New System.Drawing.Size(50, 13)
        Me.C1L2.TabIndex = 5
        Me.C1L2.Text = "Label2"
        Me.C1L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L1
        '
        Me.C1L1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L1.AutoSize = True
        Me.C1L1.BackColor = System.Drawing.Color.DarkGray
        Me.C1L1.ForeColor = System.Drawing.Color.Black
        Me.C1L1.Location = New System.Drawing.Point(3, 0)
        Me.C1L1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C1L1.Name = "C1L1"
        Me.C1L1.Size = New System.Drawing.Size(50, 13)
        Me.C1L1.TabIndex = 4
        Me.C1L1.Text = "Label1"
        Me.C1L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data1
        '
        Me.C1Data1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data1.AutoSize = True
        Me.C1Data1.BackColor = System.Drawing.Color.LightGray
        Me.C1Data1.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data1.Location = New System.Drawing.Point(3, 16)
        Me.C1Data1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data1.Name = "C1Data1"
        Me.C1Data1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data1.Size = New System.Drawing.Size(50, 13)
        Me.C1Data1.TabIndex = 20
        Me.C1Data1.Text = "Dat1"
        Me.C1Data1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data5
        '
        Me.C1Data5.AutoSize = True
        Me.C1Data5.BackColor = System.Drawing.Color.LightGray
        Me.C1Data5.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data5.Location = New System.Drawing.Point(283, 16)
        Me.C1Data5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data5.Name = "C1Data5"
        Me.C1Data5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data5.Size = New System.Drawing.Size(50, 13)
        Me.C1Data5.TabIndex = 16
        Me.C1Data5.Text = "Dat5"
        Me.C1Data5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data3
        '
        Me.C1Data3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data3.AutoSize = True
        Me.C1Data3.BackColor = System.Drawing.Color.LightGray
        Me.C1Data3.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data3.Location = New System.Drawing.Point(115, 16)
        Me.C1Data3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data3.Name = "C1Data3"
        Me.C1Data3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data3.Size = New System.Drawing.Size(50, 13)
        Me.C1Data3.TabIndex = 15
        Me.C1Data3.Text = "Dat3"
        Me.C1Data3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data4
        '
        Me.C1Data4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data4.AutoSize = True
        Me.C1Data4.BackColor = System.Drawing.Color.LightGray
        Me.C1Data4.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data4.Location = New System.Drawing.Point(227, 16)
        Me.C1Data4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data4.Name = "C1Data4"
        Me.C1Data4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data4.Size = New System.Drawing.Size(50, 13)
        Me.C1Data4.TabIndex = 14
        Me.C1Data4.Text = "Dat4"
        Me.C1Data4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data2
        '
        Me.C1Data2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data2.AutoSize = True
        Me.C1Data2.BackColor = System.Drawing.Color.LightGray
        Me.C1Data2.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data2.Location = New System.Drawing.Point(59, 16)
        Me.C1Data2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data2.Name = "C1Data2"
        Me.C1Data2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data2.Size = New System.Drawing.Size(50, 13)
        Me.C1Data2.TabIndex = 19
        Me.C1Data2.Text = "Dat2"
        Me.C1Data2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L6
        '
        Me.C1L6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L6.AutoSize = True
        Me.C1L6.BackColor = System.Drawing.Color.DarkGray
        Me.C1L6.ForeColor = System.Drawing.Color.Black
        Me.C1L6.Location = New System.Drawing.Point(403, 0)
        Me.C1L6.Name = "C1L6"
        Me.C1L6.Size = New System.Drawing.Size(39, 13)
        Me.C1L6.TabIndex = 9
        Me.C1L6.Text = "Label6"
        Me.C1L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data6
        '
        Me.C1Data6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data6.AutoSize = True
        Me.C1Data6.BackColor = System.Drawing.Color.LightGray
        Me.C1Data6.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data6.Location = New System.Drawing.Point(401, 16)
        Me.C1Data6.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.C1Data6.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C1Data6.Name = "C1Data6"
        Me.C1Data6.Size = New System.Drawing.Size(43, 13)
        Me.C1Data6.TabIndex = 18
        Me.C1Data6.Text = "Dat6"
        Me.C1Data6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L8
        '
        Me.C1L8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L8.AutoSize = True
        Me.C1L8.BackColor = System.Drawing.Color.DarkGray
        Me.C1L8.ForeColor = System.Drawing.Color.Black
        Me.C1L8.Location = New System.Drawing.Point(446, 0)
        Me.C1L8.Margin = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Me.C1L8.MinimumSize = New System.Drawing.Size(40, 0)
        Me.C1L8.Name = "C1L8"
        Me.C1L8.Size = New System.Drawing.Size(40, 13)
        Me.C1L8.TabIndex = 107
        Me.C1L8.Text = "Label8"
        Me.C1L8.Visible = False
        '
        'C1Data8
        '
        Me.C1Data8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data8.AutoSize = True
        Me.C1Data8.BackColor = System.Drawing.Color.LightGray
        Me.C1Data8.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data8.Location = New System.Drawing.Point(446, 16)
        Me.C1Data8.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.C1Data8.MinimumSize = New System.Drawing.Size(40, 0)
        Me.C1Data8.Name = "C1Data8"
        Me.C1Data8.Size = New System.Drawing.Size(42, 13)
        Me.C1Data8.TabIndex = 108
        Me.C1Data8.Text = "Dat8"
        Me.C1Data8.Visible = False
        '
        'C1WbJrAmpHourRemaingLabel
        '
        Me.C1WbJrAmpHourRemaingLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1WbJrAmpHourRemaingLabel.AutoSize = True
        Me.C1WbJrAmpHourRemaingLabel.BackColor = System.Drawing.Color.DarkGray
        Me.C1WbJrAmpHourRemaingLabel.ForeColor = System.Drawing.Color.Black
        Me.C1WbJrAmpHourRemaingLabel.Location = New System.Drawing.Point(171, 0)
        Me.C1WbJrAmpHourRemaingLabel.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C1WbJrAmpHourRemaingLabel.Name = "C1WbJrAmpHourRemaingLabel"
        Me.C1WbJrAmpHourRemaingLabel.Size = New System.Drawing.Size(50, 13)
        Me.C1WbJrAmpHourRemaingLabel.TabIndex = 109
        Me.C1WbJrAmpHourRemaingLabel.Text = "Wb Rem"
        Me.C1WbJrAmpHourRemaingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C1WbJrAmpHourRemaingLabel, "WbJrAmpHourRemaing")
        '
        'C1DataWbAhRemaing
        '
        Me.C1DataWbAhRemaing.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1DataWbAhRemaing.AutoSize = True
        Me.C1DataWbAhRemaing.BackColor = System.Drawing.Color.LightGray
        Me.C1DataWbAhRemaing.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1DataWbAhRemaing.Location = New System.Drawing.Point(171, 16)
        Me.C1DataWbAhRemaing.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1DataWbAhRemaing.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1DataWbAhRemaing.Name = "C1DataWbAhRemaing"
        Me.C1DataWbAhRemaing.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1DataWbAhRemaing.Size = New System.Drawing.Size(50, 13)
        Me.C1DataWbAhRemaing.TabIndex = 110
        Me.C1DataWbAhRemaing.Text = "Ah Rem"
        Me.C1DataWbAhRemaing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C1DataWbAhRemaing, "WbJrAmpHourRemaing")
        '
        'ConectLedBox1
        '
        Me.ConectLedBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBox1.Image = CType(resources.GetObject("ConectLedBox1.Image"), System.Drawing.Image)
        Me.ConectLedBox1.Location = New System.Drawing.Point(0, 27)
        Me.ConectLedBox1.Name = "ConectLedBox1"
        Me.ConectLedBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBox1.Size = New System.Drawing.Size(15, 14)
        Me.ConectLedBox1.TabIndex = 104
        Me.ConectLedBox1.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConectLedBox1, "Device Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  = Update OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y" & _
                "ellow  = Update Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripLabel1.Text = "Settings"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConectToSetupToolStripMenuItem, Me.ClassicSetupToolStripMenuItem})
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(13, 22)
        Me.ToolStripDropDownButton1.Text = "ToolStripDropDownButton1"
        '
        'ConectToSetupToolStripMenuItem
        '
        Me.ConectToSetupToolStripMenuItem.Name = "ConectToSetupToolStripMenuItem"
        Me.ConectToSetupToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ConectToSetupToolStripMenuItem.Text = "Conect To Setup"
        '
        'ClassicSetupToolStripMenuItem
        '
        Me.ClassicSetupToolStripMenuItem.Name = "ClassicSetupToolStripMenuItem"
        Me.ClassicSetupToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ClassicSetupToolStripMenuItem.Text = "Classic Setup"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripLabel2.Text = "Settings"
        '
        'UpdateTimer1
        '
        Me.UpdateTimer1.Interval = 7000
        '
        'ExceptionMessageTextLabel
        '
        Me.ExceptionMessageTextLabel.AutoSize = True
        Me.ExceptionMessageTextLabel.BackColor = System.Drawing.Color.Transparent
        Me.ExceptionMessageTextLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExceptionMessageTextLabel.ForeColor = System.Drawing.Color.Yellow
        Me.ExceptionMessageTextLabel.Location = New System.Drawing.Point(34, 5)
        Me.ExceptionMessageTextLabel.MinimumSize = New System.Drawing.Size(10, 10)
        Me.ExceptionMessageTextLabel.Name = "ExceptionMessageTextLabel"
        Me.ExceptionMessageTextLabel.Size = New System.Drawing.Size(10, 13)
        Me.ExceptionMessageTextLabel.TabIndex = 7
        Me.ExceptionMessageTextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SettingsPictureBox1
        '
        Me.SettingsPictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.SettingsPictureBox1.Image = CType(resources.GetObject("SettingsPictureBox1.Image"), System.Drawing.Image)
        Me.SettingsPictureBox1.Location = New System.Drawing.Point(1, 4)
        Me.SettingsPictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.SettingsPictureBox1.Name = "SettingsPictureBox1"
        Me.SettingsPictureBox1.Padding = New System.Windows.Forms.Padding(3, 2, 4, 2)
        Me.SettingsPictureBox1.Size = New System.Drawing.Size(24, 104)
        Me.SettingsPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SettingsPictureBox1.TabIndex = 8
        Me.SettingsPictureBox1.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.ClassicTempTableLayoutPanel, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.StatUsPicBox1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ChargeStateLabel, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TotalClassic_WattsData, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.BatVoltLabel, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.C1Data7, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.TotWattsBox, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.AsxTempTableLayoutPanel, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.C1DataWbNet, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.C1DataWbAmp, 0, 3)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(26, 7)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 10
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(81, 221)
        Me.TableLayoutPanel2.TabIndex = 12
        '
        'ClassicTempTableLayoutPanel
        '
        Me.ClassicTempTableLayoutPanel.AutoSize = True
        Me.ClassicTempTableLayoutPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClassicTempTableLayoutPanel.ColumnCount = 1
        Me.ClassicTempTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ClassicTempTableLayoutPanel.Controls.Add(Me.ClassicAUX_Temp_Data, 0, 1)
        Me.ClassicTempTableLayoutPanel.Controls.Add(Me.PictureBox2, 0, 0)
        Me.ClassicTempTableLayoutPanel.Location = New System.Drawing.Point(3, 144)
        Me.ClassicTempTableLayoutPanel.Name = "ClassicTempTableLayoutPanel"
        Me.ClassicTempTableLayoutPanel.RowCount = 2
        Me.ClassicTempTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ClassicTempTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ClassicTempTableLayoutPanel.Size = New System.Drawing.Size(71, 35)
        Me.ClassicTempTableLayoutPanel.TabIndex = 110
        '
        'ClassicAUX_Temp_Data
        '
        Me.ClassicAUX_Temp_Data.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClassicAUX_Temp_Data.AutoSize = True
        Me.ClassicAUX_Temp_Data.BackColor = System.Drawing.Color.LightGray
        Me.ClassicAUX_Temp_Data.ForeColor = System.Drawing.Color.DarkBlue
        Me.ClassicAUX_Temp_Data.Location = New System.Drawing.Point(5, 20)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
