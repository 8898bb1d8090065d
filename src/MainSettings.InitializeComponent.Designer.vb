Partial Class MainSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.SettingErrorTxtLabel = New System.Windows.Forms.Label()
        Me.Show6_7PictureBox = New System.Windows.Forms.PictureBox()
        Me.AuxTempGroupBox = New System.Windows.Forms.GroupBox()
        Me.C7_Temp_RadioButton = New System.Windows.Forms.RadioButton()
        Me.C6_Temp_RadioButton = New System.Windows.Forms.RadioButton()
        Me.C5_Temp_RadioButton = New System.Windows.Forms.RadioButton()
        Me.C4_Temp_RadioButton = New System.Windows.Forms.RadioButton()
        Me.C3_Temp_RadioButton = New System.Windows.Forms.RadioButton()
        Me.C2_Temp_RadioButton = New System.Windows.Forms.RadioButton()
        Me.C1_Temp_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Show_AUX_TempCheck = New System.Windows.Forms.CheckBox()
        Me.Classic1_GroupBox = New System.Windows.Forms.GroupBox()
        Me.C1AhRemCheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CL1WbJrInstCheckBox = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.C1DevMACLabelTXT = New System.Windows.Forms.Label()
        Me.C1DevIPLabelTXT = New System.Windows.Forms.Label()
        Me.C1DeviNameLabText = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.C1DevIDLabelTXT = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CL1AUX_Check = New System.Windows.Forms.CheckBox()
        Me.TestIp1_Button = New System.Windows.Forms.Button()
        Me.CL1AmpHours_Day_Check = New System.Windows.Forms.CheckBox()
        Me.CL1Charge_Status_Check = New System.Windows.Forms.CheckBox()
        Me.CL1Float_Time_Check = New System.Windows.Forms.CheckBox()
        Me.CL1Show_KwhDay_Check = New System.Windows.Forms.CheckBox()
        Me.Cl1Show_A_out_Check = New System.Windows.Forms.CheckBox()
        Me.CL1Show_Watts_Check = New System.Windows.Forms.CheckBox()
        Me.CL1Show_V_In_Check = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Classic1SerTextBox = New System.Windows.Forms.TextBox()
        Me.Classic1IP_TextBox = New System.Windows.Forms.TextBox()
        Me.Clasic1Name_TextBox = New System.Windows.Forms.TextBox()
        Me.Classic1Port_TextBox = New System.Windows.Forms.TextBox()
        Me.IPAdd1_Label = New System.Windows.Forms.Label()
        Me.Name_Label = New System.Windows.Forms.Label()
        Me.Port1_Label = New System.Windows.Forms.Label()
        Me.UnitsTCP_IPLabel4 = New System.Windows.Forms.Label()
        Me.C1ConTimeOutComboBox = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.SerLabel1 = New System.Windows.Forms.Label()
        Me.Classic2_GroupBox = New System.Windows.Forms.GroupBox()
        Me.C2AhRemCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowC2onMainCheckBox = New System.Windows.Forms.CheckBox()
        Me.CL2WbJrInstCheckBox = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.C2DevMACLabelTXT = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.C2DevIDLabelTXT = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.C2DevIPLabelTXT = New System.Windows.Forms.Label()
        Me.C2DeviNameLabText = New System.Windows.Forms.Label()
        Me.CL2Show_V_Bat_Check = New System.Windows.Forms.CheckBox()
        Me.CL2AUX_Check = New System.Windows.Forms.CheckBox()
        Me.CL2AmpHours_Day_Check = New System.Windows.Forms.CheckBox()
        Me.CL2Charge_Status_Check = New System.Windows.Forms.CheckBox()
        Me.CL2Float_Time_Check = New System.Windows.Forms.CheckBox()
        Me.CL2_TempBat_Checked = New System.Windows.Forms.CheckBox()
        Me.CL2Show_KwhDay_Check = New System.Windows.Forms.CheckBox()
        Me.Cl2Show_A_out_Check = New System.Windows.Forms.CheckBox()
        Me.CL2Show_Watts_Check = New System.Windows.Forms.CheckBox()
        Me.CL2Show_V_In_Check = New System.Windows.Forms.CheckBox()
        Me.TestIp2_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Classic2IP_TextBox = New System.Windows.Forms.TextBox()
        Me.Clasic2Name_TextBox = New System.Windows.Forms.TextBox()
        Me.Classic2Port_TextBox = New System.Windows.Forms.TextBox()
        Me.IPAdd2_Label = New System.Windows.Forms.Label()
        Me.Port2_Label = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.C2ConTimeOutComboBox = New System.Windows.Forms.ComboBox()
        Me.Classic2SerTextBox = New System.Windows.Forms.TextBox()
        Me.Classic3_GroupBox = New System.Windows.Forms.GroupBox()
        Me.C3AhRemCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowC3onMainCheckBox = New System.Windows.Forms.CheckBox()
        Me.CL3WbJrInstCheckBox = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.C3DevMACLabelTXT = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.C3DevIDLabelTXT = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.C3DevIPLabelTXT = New System.Windows.Forms.Label()
        Me.C3DeviNameLabText = New System.Windows.Forms.Label()
        Me.CL3Show_V_Bat_Check = New System.Windows.Forms.CheckBox()
        Me.CL3AUX_Check = New System.Windows.Forms.CheckBox()
        Me.CL3AmpHours_Day_Check = New System.Windows.Forms.CheckBox()
        Me.CL3Charge_Status_Check = New System.Windows.Forms.CheckBox()
        Me.CL3Float_Time_Check = New System.Windows.Forms.CheckBox()
        Me.CL3_TempBat_Checked = New System.Windows.Forms.CheckBox()
        Me.CL3Show_KwhDay_Check = New System.Windows.Forms.CheckBox()
        Me.Cl3Show_A_out_Check = New System.Windows.Forms.CheckBox()
        Me.CL3Show_Watts_Check = New System.Windows.Forms.CheckBox()
        Me.CL3Show_V_In_Check = New System.Windows.Forms.CheckBox()
        Me.TestIp3_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Classic3IP_TextBox = New System.Windows.Forms.TextBox()
        Me.Clasic3Name_TextBox = New System.Windows.Forms.TextBox()
        Me.Classic3Port_TextBox = New System.Windows.Forms.TextBox()
        Me.IPAdd3_Label = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Port3_Label = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.C3ConTimeOutComboBox = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Classic3SerTextBox = New System.Windows.Forms.TextBox()
        Me.Cl_CommonGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.EmailSettingsButton = New System.Windows.Forms.Button()
        Me.Show_TotalClassic_7_WattsCheck = New System.Windows.Forms.CheckBox()
        Me.Show_TotalClassic_6_WattsCheck = New System.Windows.Forms.CheckBox()
        Me.Show_TotalClassic_5_WattsCheck = New System.Windows.Forms.CheckBox()
        Me.AddSixthClassic_CheckBox = New System.Windows.Forms.CheckBox()
        Me.AddSeventhClassic_CheckBox = New System.Windows.Forms.CheckBox()
        Me.AddFifthClassic_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Show_TotalClassic_4_WattsCheck = New System.Windows.Forms.CheckBox()
        Me.Show_TotalClassic_3_WattsCheck = New System.Windows.Forms.CheckBox()
        Me.WebPageHelpLink = New System.Windows.Forms.LinkLabel()
        Me.ClassicTempC_Check = New System.Windows.Forms.CheckBox()
        Me.Show_TotalClassic_2_WattsCheck = New System.Windows.Forms.CheckBox()
        Me.AddConextCheckBox = New System.Windows.Forms.CheckBox()
        Me.WebPageMakeCheck = New System.Windows.Forms.CheckBox()
        Me.Show_TotalClassic_1_WattsCheck = New System.Windows.Forms.CheckBox()
        Me.C1_UpDate_TimeComboBox = New System.Windows.Forms.ComboBox()
        Me.AddOutbackAXSCheckBox = New System.Windows.Forms.CheckBox()
        Me.AddFourthClassic_CheckBox = New System.Windows.Forms.CheckBox()
        Me.AddThirdClassic_CheckBox = New System.Windows.Forms.CheckBox()
        Me.AddSecondClassic_CheckBox = New System.Windows.Forms.CheckBox()
        Me.SettingsMainTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.SchneiderGroupBox = New System.Windows.Forms.GroupBox()
        Me.AddSecondXwInvCheck = New System.Windows.Forms.CheckBox()
        Me.XwLifeOffsetButton = New System.Windows.Forms.Button()
        Me.XW_GENCheck = New System.Windows.Forms.CheckBox()
        Me.XWKwh_GridOut_TodayCheck = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.ConextXW1_ModelLabText = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.ConextXWDeviIDLabText = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ConextXWFirmwareVersionLabText = New System.Windows.Forms.Label()
        Me.ConextXW1DeviNameLabText = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.ConextComBoxNameLabText = New System.Windows.Forms.Label()
        Me.ConextComBoxFirmwareVersionLabText = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.ConextXW2DeviNameLabText = New System.Windows.Forms.Label()
        Me.XWVA_OutCheck = New System.Windows.Forms.CheckBox()
        Me.XW_VA_InCheck = New System.Windows.Forms.CheckBox()
        Me.XWVA_LoadCheck = New System.Windows.Forms.CheckBox()
        Me.XWGridVCheck = New System.Windows.Forms.CheckBox()
        Me.XWWarningsFaultsCheck = New System.Windows.Forms.CheckBox()
        Me.XWKwhLoadOutCheck = New System.Windows.Forms.CheckBox()
        Me.XW_XXXCheck = New System.Windows.Forms.CheckBox()
        Me.XWShow_W_InCheck = New System.Windows.Forms.CheckBox()
        Me.XWShow_W_LoadCheck = New System.Windows.Forms.CheckBox()
        Me.XWKwh_GridIn_TodayCheck = New System.Windows.Forms.CheckBox()
        Me.ConextXWComboxTestButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.ConextIP_TextBox = New System.Windows.Forms.TextBox()
        Me.ConextName_TextBox = New System.Windows.Forms.TextBox()
        Me.ConextPort_TextBox = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.ConextXW1MbAddress = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ConextConTimeOutComboBox = New System.Windows.Forms.ComboBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.ConextXW2MbAddres = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Classic4_GroupBox = New System.Windows.Forms.GroupBox()
        Me.C4AhRemCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowC4onMainCheckBox = New System.Windows.Forms.CheckBox()
        Me.CL4WbJrInst = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.C4DevMACLabelTXT = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.C4DevIDLabelTXT = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.C4DevIPLabelTXT = New System.Windows.Forms.Label()
        Me.C4DeviNameLabText = New System.Windows.Forms.Label()
        Me.CL4Show_V_Bat_Check = New System.Windows.Forms.CheckBox()
        Me.CL4AUX_Check = New System.Windows.Forms.CheckBox()
        Me.CL4AmpHours_Day_Check = New System.Windows.Forms.CheckBox()
        Me.CL4Charge_Status_Check = New System.Windows.Forms.CheckBox()
        Me.CL4Float_Time_Check = New System.Windows.Forms.CheckBox()
        Me.CL4_TempBat_Checked = New System.Windows.Forms.CheckBox()
        Me.CL4Show_KwhDay_Check = New System.Windows.Forms.CheckBox()
        Me.Cl4Show_A_out_Check = New System.Windows.Forms.CheckBox()
        Me.CL4Show_Watts_Check = New System.Windows.Forms.CheckBox()
        Me.CL4Show_V_In_Check = New System.Windows.Forms.CheckBox()
        Me.TestIp4_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Classic4IP_TextBox = New System.Windows.Forms.TextBox()
        Me.Clasic4Name_TextBox = New System.Windows.Forms.TextBox()
        Me.Classic4Port_TextBox = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.C4ConTimeOutComboBox = New System.Windows.Forms.ComboBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Classic4SerTextBox = New System.Windows.Forms.TextBox()
        Me.SaveWarningLabel = New System.Windows.Forms.Label()
        Me.AXS_GroupBox = New System.Windows.Forms.GroupBox()
        Me.GroupBoxAxsFXGS = New System.Windows.Forms.GroupBox()
        Me.ObShowBatVCheck = New System.Windows.Forms.CheckBox()
        Me.ObCheck8 = New System.Windows.Forms.CheckBox()
        Me.ObCheck4 = New System.Windows.Forms.CheckBox()
        Me.ObCheck6 = New System.Windows.Forms.CheckBox()
        Me.ObCheck5 = New System.Windows.Forms.CheckBox()
        Me.ObCheck3 = New System.Windows.Forms.CheckBox()
        Me.ObCheck0 = New System.Windows.Forms.CheckBox()
        Me.ObCheck2 = New System.Windows.Forms.CheckBox()
        Me.ObCheck1 = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.OutbackAXSIPTextBox = New System.Windows.Forms.TextBox()
        Me.OutbackAXSNameTextBox = New System.Windows.Forms.TextBox()
        Me.ObCheck7 = New System.Windows.Forms.CheckBox()
        Me.OutbackAXSPortTextBox = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ObCheckFX = New System.Windows.Forms.CheckBox()
        Me.ObCheckAXSTemp = New System.Windows.Forms.CheckBox()
        Me.ObCheckGS = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.AxsFXText = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.AxsDeviIPText = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TestAXSMACADDText = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.AxsDeviNameText = New System.Windows.Forms.Label()
        Me.AxsDevVerText = New System.Windows.Forms.Label()
        Me.TestAXSIpButton = New System.Windows.Forms.Button()
        Me.Classic5_GroupBox = New System.Windows.Forms.GroupBox()
        Me.C5AhRemCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowC5onMainCheckBox = New System.Windows.Forms.CheckBox()
        Me.CL5WbJrInst = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.C5DevMACLabelTXT = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.C5DevIDLabelTXT = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.C5DevIPLabelTXT = New System.Windows.Forms.Label()
        Me.C5DeviNameLabText = New System.Windows.Forms.Label()
        Me.CL5Show_V_Bat_Check = New System.Windows.Forms.CheckBox()
        Me.CL5AUX_Check = New System.Windows.Forms.CheckBox()
        Me.CL5AmpHours_Day_Check = New System.Windows.Forms.CheckBox()
        Me.CL5Charge_Status_Check = New System.Windows.Forms.CheckBox()
        Me.CL5Float_Time_Check = New System.Windows.Forms.CheckBox()
        Me.CL5_TempBat_Checked = New System.Windows.Forms.CheckBox()
        Me.CL5Show_KwhDay_Check = New System.Windows.Forms.CheckBox()
        Me.Cl5Show_A_out_Check = New System.Windows.Forms.CheckBox()
        Me.CL5Show_Watts_Check = New System.Windows.Forms.CheckBox()
        Me.CL5Show_V_In_Check = New System.Windows.Forms.CheckBox()
        Me.TestIp5_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.Classic5IP_TextBox = New System.Windows.Forms.TextBox()
        Me.Clasic5Name_TextBox = New System.Windows.Forms.TextBox()
        Me.Classic5Port_TextBox = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.C5ConTimeOutComboBox = New System.Windows.Forms.ComboBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Classic5SerTextBox = New System.Windows.Forms.TextBox()
        Me.Classic6_GroupBox = New System.Windows.Forms.GroupBox()
        Me.C6AhRemCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowC6onMainCheckBox = New System.Windows.Forms.CheckBox()
        Me.CL6WbJrInst = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.C6DevMACLabelTXT = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.C6DevIDLabelTXT = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.C6DevIPLabelTXT = New System.Windows.Forms.Label()
        Me.C6DeviNameLabText = New System.Windows.Forms.Label()
        Me.CL6Show_V_Bat_Check = New System.Windows.Forms.CheckBox()
        Me.CL6AUX_Check = New System.Windows.Forms.CheckBox()
        Me.CL6AmpHours_Day_Check = New System.Windows.Forms.CheckBox()
        Me.CL6Charge_Status_Check = New System.Windows.Forms.CheckBox()
        Me.CL6Float_Time_Check = New System.Windows.Forms.CheckBox()
        Me.CL6_TempBat_Checked = New System.Windows.Forms.CheckBox()
        Me.CL6Show_KwhDay_Check = New System.Windows.Forms.CheckBox()
        Me.Cl6Show_A_out_Check = New System.Windows.Forms.CheckBox()
        Me.CL6Show_Watts_Check = New System.Windows.Forms.CheckBox()
        Me.CL6Show_V_In_Check = New System.Windows.Forms.CheckBox()
        Me.TestIp6_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.Classic6IP_TextBox = New System.Windows.Forms.TextBox()
        Me.Clasic6Name_TextBox = New System.Windows.Forms.TextBox()
        Me.Classic6Port_TextBox = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.C6ConTimeOutComboBox = New System.Windows.Forms.ComboBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Classic6SerTextBox = New System.Windows.Forms.TextBox()
        Me.Classic7_GroupBox = New System.Windows.Forms.GroupBox()
        Me.C7AhRemCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowC7onMainCheckBox = New System.Windows.Forms.CheckBox()
        Me.CL7WbJrInst = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.C7DevMACLabelTXT = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.C7DevIDLabelTXT = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.C7DevIPLabelTXT = New System.Windows.Forms.Label()
        Me.C7DeviNameLabText = New System.Windows.Forms.Label()
        Me.CL7Show_V_Bat_Check = New System.Windows.Forms.CheckBox()
        Me.CL7AUX_Check = New System.Windows.Forms.CheckBox()
        Me.CL7AmpHours_Day_Check = New System.Windows.Forms.CheckBox()
        Me.CL7Charge_Status_Check = New System.Windows.Forms.CheckBox()
        Me.CL7Float_Time_Check = New System.Windows.Forms.CheckBox()
        Me.CL7_TempBat_Checked = New System.Windows.Forms.CheckBox()
        Me.CL7Show_KwhDay_Check = New System.Windows.Forms.CheckBox()
        Me.Cl7Show_A_out_Check = New System.Windows.Forms.CheckBox()
        Me.CL7Show_Watts_Check = New System.Windows.Forms.CheckBox()
        Me.CL7Show_V_In_Check = New System.Windows.Forms.CheckBox()
        Me.TestIp7_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.Classic7IP_TextBox = New System.Windows.Forms.TextBox()
        Me.Clasic7Name_TextBox = New System.Windows.Forms.TextBox()
        Me.Classic7Port_TextBox = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.C7ConTimeOutComboBox = New System.Windows.Forms.ComboBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Classic7SerTextBox = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ToolTipMainSettings = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Show6_7PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AuxTempGroupBox.SuspendLayout()
        Me.Classic1_GroupBox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Classic2_GroupBox.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Classic3_GroupBox.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Cl_CommonGroupBox1.SuspendLayout()
        Me.SettingsMainTableLayoutPanel.SuspendLayout()
        Me.SchneiderGroupBox.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.Classic4_GroupBox.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.AXS_GroupBox.SuspendLayout()
        Me.GroupBoxAxsFXGS.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.Classic5_GroupBox.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.Classic6_GroupBox.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.Classic7_GroupBox.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.SettingsMainTableLayoutPanel.SetColumnSpan(Me.TableLayoutPanel1, 3)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.65839!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.34161!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SettingErrorTxtLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Show6_7PictureBox, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 1302)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(700, 92)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Cancel_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.ForeColor = System.Drawing.Color.Black
        Me.Cancel_Button.Location = New System.Drawing.Point(450, 19)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(63, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.OK_Button.ForeColor = System.Drawing.Color.Black
        Me.OK_Button.Location = New System.Drawing.Point(293, 19)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(95, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'SettingErrorTxtLabel
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.SettingErrorTxtLabel, 3)
        Me.SettingErrorTxtLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingErrorTxtLabel.ForeColor = System.Drawing.Color.Yellow
        Me.SettingErrorTxtLabel.Location = New System.Drawing.Point(3, 62)
        Me.SettingErrorTxtLabel.MinimumSize = New System.Drawing.Size(11, 27)
        Me.SettingErrorTxtLabel.Name = "SettingErrorTxtLabel"
        Me.SettingErrorTxtLabel.Size = New System.Drawing.Size(694, 27)
        Me.SettingErrorTxtLabel.TabIndex = 22
        Me.SettingErrorTxtLabel.Visible = False
        '
        'Show6_7PictureBox
        '
        Me.Show6_7PictureBox.Location = New System.Drawing.Point(3, 3)
        Me.Show6_7PictureBox.Name = "Show6_7PictureBox"
        Me.Show6_7PictureBox.Size = New System.Drawing.Size(51, 56)
        Me.Show6_7PictureBox.TabIndex = 23
        Me.Show6_7PictureBox.TabStop = False
        '
        'AuxTempGroupBox
        '
        Me.AuxTempGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.AuxTempGroupBox.Controls.Add(Me.C7_Temp_RadioButton)
        Me.AuxTempGroupBox.Controls.Add(Me.C6_Temp_RadioButton)
        Me.AuxTempGroupBox.Controls.Add(Me.C5_Temp_RadioButton)
        Me.AuxTempGroupBox.Controls.Add(Me.C4_Temp_RadioButton)
        Me.AuxTempGroupBox.Controls.Add(Me.C3_Temp_RadioButton)
        Me.AuxTempGroupBox.Controls.Add(Me.C2_Temp_RadioButton)
        Me.AuxTempGroupBox.Controls.Add(Me.C1_Temp_RadioButton)
        Me.AuxTempGroupBox.Controls.Add(Me.Show_AUX_TempCheck)
        Me.AuxTempGroupBox.Location = New System.Drawing.Point(669, 10)
        Me.AuxTempGroupBox.Name = "AuxTempGroupBox"
        Me.AuxTempGroupBox.Size = New System.Drawing.Size(214, 71)
        Me.AuxTempGroupBox.TabIndex = 23
        Me.AuxTempGroupBox.TabStop = False
        '
        'C7_Temp_RadioButton
        '
        Me.C7_Temp_RadioButton.AutoSize = True
        Me.C7_Temp_RadioButton.Location = New System.Drawing.Point(145, 48)
        Me.C7_Temp_RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.C7_Temp_RadioButton.Name = "C7_Temp_RadioButton"
        Me.C7_Temp_RadioButton.Size = New System.Drawing.Size(68, 17)
        Me.C7_Temp_RadioButton.TabIndex = 7
        Me.C7_Temp_RadioButton.Text = "C7 Temp"
        Me.C7_Temp_RadioButton.UseVisualStyleBackColor = True
        Me.C7_Temp_RadioButton.Visible = False
        '
        'C6_Temp_RadioButton
        '
        Me.C6_Temp_RadioButton.AutoSize = True
        Me.C6_Temp_RadioButton.Location = New System.Drawing.Point(77, 48)
        Me.C6_Temp_RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.C6_Temp_RadioButton.Name = "C6_Temp_RadioButton"
        Me.C6_Temp_RadioButton.Size = New System.Drawing.Size(68, 17)
        Me.C6_Temp_RadioButton.TabIndex = 6
        Me.C6_Temp_RadioButton.Text = "C6 Temp"
        Me.C6_Temp_RadioButton.UseVisualStyleBackColor = True
        Me.C6_Temp_RadioButton.Visible = False
        '
        'C5_Temp_RadioButton
        '
        Me.C5_Temp_RadioButton.AutoSize = True
        Me.C5_Temp_RadioButton.Location = New System.Drawing.Point(7, 48)
        Me.C5_Temp_RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.C5_Temp_RadioButton.Name = "C5_Temp_RadioButton"
        Me.C5_Temp_RadioButton.Size = New System.Drawing.Size(68, 17)
        Me.C5_Temp_RadioButton.TabIndex = 5
        Me.C5_Temp_RadioButton.Text = "C5 Temp"
        Me.C5_Temp_RadioButton.UseVisualStyleBackColor = True
        '
        'C4_Temp_RadioButton
        '
        Me.C4_Temp_RadioButton.AutoSize = True
        Me.C4_Temp_RadioButton.Location = New System.Drawing.Point(145, 32)
        Me.C4_Temp_RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.C4_Temp_RadioButton.Name = "C4_Temp_RadioButton"
        Me.C4_Temp_RadioButton.Size = New System.Drawing.Size(68, 17)
        Me.C4_Temp_RadioButton.TabIndex = 4
        Me.C4_Temp_RadioButton.Text = "C4 Temp"
        Me.C4_Temp_RadioButton.UseVisualStyleBackColor = True
        '
        'C3_Temp_RadioButton
        '
        Me.C3_Temp_RadioButton.AutoSize = True
        Me.C3_Temp_RadioButton.Location = New System.Drawing.Point(77, 32)
        Me.C3_Temp_RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.C3_Temp_RadioButton.Name = "C3_Temp_RadioButton"
        Me.C3_Temp_RadioButton.Size = New System.Drawing.Size(68, 17)
        Me.C3_Temp_RadioButton.TabIndex = 3
        Me.C3_Temp_RadioButton.Text = "C3 Temp"
        Me.C3_Temp_RadioButton.UseVisualStyleBackColor = True
        '
        'C2_Temp_RadioButton
        '
        Me.C2_Temp_RadioButton.AutoSize = True
        Me.C2_Temp_RadioButton.Location = New System.Drawing.Point(7, 32)
        Me.C2_Temp_RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.C2_Temp_RadioButton.Name = "C2_Temp_RadioButton"
        Me.C2_Temp_RadioButton.Size = New System.Drawing.Size(68, 17)
        Me.C2_Temp_RadioButton.TabIndex = 2
        Me.C2_Temp_RadioButton.Text = "C2 Temp"
        Me.C2_Temp_RadioButton.UseVisualStyleBackColor = True
        '
        'C1_Temp_RadioButton
        '
        Me.C1_Temp_RadioButton.AutoSize = True
        Me.C1_Temp_RadioButton.Checked = My.MySettings.Default.C1_Temp_Select
        Me.C1_Temp_RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C1_Temp_Select", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C1_Temp_RadioButton.Location = New System.Drawing.Point(7, 32)
        Me.C1_Temp_RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.C1_Temp_RadioButton.Name = "C1_Temp_RadioButton"
        Me.C1_Temp_RadioButton.Size = New System.Drawing.Size(68, 17)
        Me.C1_Temp_RadioButton.TabIndex = 1
        Me.C1_Temp_RadioButton.Text = "C1 Temp"
        Me.C1_Temp_RadioButton.UseVisualStyleBackColor = True
        Me.C1_Temp_RadioButton.Visible = False
        '
        'Show_AUX_TempCheck
        '
        Me.Show_AUX_TempCheck.AutoSize = True
        Me.Show_AUX_TempCheck.Checked = My.MySettings.Default.Show_AUX_TempCheck
        Me.Show_AUX_TempCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Show_AUX_TempCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Show_AUX_TempCheck.Location = New System.Drawing.Point(7, 12)
        Me.Show_AUX_TempCheck.Name = "Show_AUX_TempCheck"
        Me.Show_AUX_TempCheck.Size = New System.Drawing.Size(138, 17)
        Me.Show_AUX_TempCheck.TabIndex = 0
        Me.Show_AUX_TempCheck.Text = "Show AUX Temp F deg"
        Me.ToolTipMainSettings.SetToolTip(Me.Show_AUX_TempCheck, "Add Second tempture Item " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To Left Column of main Window" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For Classic 2 or" & _
                " 3, Deg F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Show_AUX_TempCheck.UseVisualStyleBackColor = True
        '
        'Classic1_GroupBox
        '
        Me.Classic1_GroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.Classic1_GroupBox.Controls.Add(Me.C1AhRemCheckBox)
        Me.Classic1_GroupBox.Controls.Add(Me.PictureBox1)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1WbJrInstCheckBox)
        Me.Classic1_GroupBox.Controls.Add(Me.TableLayoutPanel6)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1AUX_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.TestIp1_Button)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1AmpHours_Day_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Charge_Status_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Float_Time_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Show_KwhDay_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.Cl1Show_A_out_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Show_Watts_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Show_V_In_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.TableLayoutPanel2)
        Me.Classic1_GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Classic1_GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.Classic1_GroupBox.Location = New System.Drawing.Point(3, 3)
        Me.Classic1_GroupBox.Name = "Classic1_GroupBox"
        Me.Classic1_GroupBox.Size = New System.Drawing.Size(900, 110)
        Me.Classic1_GroupBox.TabIndex = 1
        Me.Classic1_GroupBox.TabStop = False
        Me.Classic1_GroupBox.Text = "Classic 1 Settings"
        '
        'C1AhRemCheckBox
        '
        Me.C1AhRemCheckBox.AutoSize = True
        Me.C1AhRemCheckBox.Checked = My.MySettings.Default.C1AhRemCheck
        Me.C1AhRemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "C1AhRemCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C1AhRemCheckBox.Location = New System.Drawing.Point(120, 86)
        Me.C1AhRemCheckBox.Name = "C1AhRemCheckBox"
        Me.C1AhRemCheckBox.Size = New System.Drawing.Size(109, 17)
        Me.C1AhRemCheckBox.TabIndex = 26
        Me.C1AhRemCheckBox.Text = "Wb Jr Ah Remain"
        Me.C1AhRemCheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(614, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(22, 20)
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'CL1WbJrInstCheckBox
        '
        Me.CL1WbJrInstCheckBox.AutoSize = True
        Me.CL1WbJrInstCheckBox.Checked = My.MySettings.Default.CL1WbJrInst
        Me.CL1WbJrInstCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL1WbJrInst", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1WbJrInstCheckBox.Location = New System.Drawing.Point(17, 86)
        Me.CL1WbJrInstCheckBox.Name = "CL1WbJrInstCheckBox"
        Me.CL1WbJrInstCheckBox.Size = New System.Drawing.Size(102, 17)
        Me.CL1WbJrInstCheckBox.TabIndex = 23
        Me.CL1WbJrInstCheckBox.Text = "WB JR Installed"
        Me.ToolTipMainSettings.SetToolTip(Me.CL1WbJrInstCheckBox, "lassic Has Whizbang Jr  Installed ")
        Me.CL1WbJrInstCheckBox.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.79245!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.20755!))
        Me.TableLayoutPanel6.Controls.Add(Me.C1DevMACLabelTXT, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.C1DevIPLabelTXT, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.C1DeviNameLabText, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label8, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label11, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.C1DevIDLabelTXT, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(669, 15)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 5
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(212, 79)
        Me.TableLayoutPanel6.TabIndex = 22
        '
        'C1DevMACLabelTXT
        '
        Me.C1DevMACLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C1DevMACLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DevMACLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1DevMACLabelTXT.Location = New System.Drawing.Point(80, 62)
        Me.C1DevMACLabelTXT.Name = "C1DevMACLabelTXT"
        Me.C1DevMACLabelTXT.Size = New System.Drawing.Size(129, 15)
        Me.C1DevMACLabelTXT.TabIndex = 26
        Me.C1DevMACLabelTXT.Text = "Device MAC ADD"
        Me.C1DevMACLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1DevIPLabelTXT
        '
        Me.C1DevIPLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C1DevIPLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DevIPLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1DevIPLabelTXT.Location = New System.Drawing.Point(80, 22)
        Me.C1DevIPLabelTXT.Name = "C1DevIPLabelTXT"
        Me.C1DevIPLabelTXT.Size = New System.Drawing.Size(129, 16)
        Me.C1DevIPLabelTXT.TabIndex = 21
        Me.C1DevIPLabelTXT.Text = "Device IP"
        Me.C1DevIPLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1DeviNameLabText
        '
        Me.C1DeviNameLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C1DeviNameLabText.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DeviNameLabText.Cursor = System.Windows.Forms.Cursors.Default
        Me.C1DeviNameLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.C1DeviNameLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1DeviNameLabText.Location = New System.Drawing.Point(80, 2)
        Me.C1DeviNameLabText.Name = "C1DeviNameLabText"
        Me.C1DeviNameLabText.Size = New System.Drawing.Size(129, 15)
        Me.C1DeviNameLabText.TabIndex = 12
        Me.C1DeviNameLabText.Text = "Dev Name"
        Me.C1DeviNameLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(3, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 15)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Dev Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.Location = New System.Drawing.Point(3, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 15)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Device IP"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.BackColor = System.Drawing.Color.Silver
        Me.Label11.Location = New System.Drawing.Point(3, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 15)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Device MAC"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1DevIDLabelTXT
        '
        Me.C1DevIDLabelTXT.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.C1DevIDLabelTXT.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DevIDLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1DevIDLabelTXT.Location = New System.Drawing.Point(80, 42)
        Me.C1DevIDLabelTXT.Name = "C1DevIDLabelTXT"
        Me.C1DevIDLabelTXT.Size = New System.Drawing.Size(129, 16)
        Me.C1DevIDLabelTXT.TabIndex = 25
        Me.C1DevIDLabelTXT.Text = "Device ID"
        Me.C1DevIDLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Location = New System.Drawing.Point(3, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 15)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Device ID"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL1AUX_Check
        '
        Me.CL1AUX_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL1AUX_Check.AutoSize = True
        Me.CL1AUX_Check.Checked = My.MySettings.Default.CL1AUX_Check
        Me.CL1AUX_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1AUX_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL1AUX_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1AUX_Check.Location = New System.Drawing.Point(258, 86)
        Me.CL1AUX_Check.Name = "CL1AUX_Check"
        Me.CL1AUX_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL1AUX_Check.TabIndex = 19
        Me.CL1AUX_Check.Text = "Show_AUX"
        Me.ToolTipMainSettings.SetToolTip(Me.CL1AUX_Check, "Show AUX 1 and 2 Status")
        Me.CL1AUX_Check.UseVisualStyleBackColor = True
        '
        'TestIp1_Button
        '
        Me.TestIp1_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.TestIp1_Button.Location = New System.Drawing.Point(486, 20)
        Me.TestIp1_Button.Name = "TestIp1_Button"
        Me.TestIp1_Button.Size = New System.Drawing.Size(128, 23)
        Me.TestIp1_Button.TabIndex = 9
        Me.TestIp1_Button.Text = "Test Classic 1 Tcp / Ip"
        Me.TestIp1_Button.UseVisualStyleBackColor = False
        '
        'CL1AmpHours_Day_Check
        '
        Me.CL1AmpHours_Day_Check.AutoSize = True
        Me.CL1AmpHours_Day_Check.Checked = My.MySettings.Default.CL1AmpHours_Day_Check
        Me.CL1AmpHours_Day_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL1AmpHours_Day_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1AmpHours_Day_Check.Location = New System.Drawing.Point(539, 68)
        Me.CL1AmpHours_Day_Check.Name = "CL1AmpHours_Day_Check"
        Me.CL1AmpHours_Day_Check.Size = New System.Drawing.Size(100, 17)
        Me.CL1AmpHours_Day_Check.TabIndex = 18
        Me.CL1AmpHours_Day_Check.Text = "AmpHours_Day"
        Me.CL1AmpHours_Day_Check.UseVisualStyleBackColor = True
        '
        'CL1Charge_Status_Check
        '
        Me.CL1Charge_Status_Check.AutoSize = True
        Me.CL1Charge_Status_Check.Checked = My.MySettings.Default.CL1Charge_Status_Check
        Me.CL1Charge_Status_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Charge_Status_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL1Charge_Status_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1Charge_Status_Check.Location = New System.Drawing.Point(404, 68)
        Me.CL1Charge_Status_Check.Name = "CL1Charge_Status_Check"
        Me.CL1Charge_Status_Check.Size = New System.Drawing.Size(129, 17)
        Me.CL1Charge_Status_Check.TabIndex = 17
        Me.CL1Charge_Status_Check.Text = "Show_Charge_Status"
        Me.CL1Charge_Status_Check.UseVisualStyleBackColor = True
        '
        'CL1Float_Time_Check
        '
        Me.CL1Float_Time_Check.AutoSize = True
        Me.CL1Float_Time_Check.Checked = True
        Me.CL1Float_Time_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Float_Time_Check.Location = New System.Drawing.Point(343, 86)
        Me.CL1Float_Time_Check.Name = "CL1Float_Time_Check"
        Me.CL1Float_Time_Check.Size = New System.Drawing.Size(111, 17)
        Me.CL1Float_Time_Check.TabIndex = 16
        Me.CL1Float_Time_Check.Text = "Show_Float_Time"
        Me.ToolTipMainSettings.SetToolTip(Me.CL1Float_Time_Check, "Show Min In Float Today")
        Me.CL1Float_Time_Check.UseVisualStyleBackColor = True
        '
        'CL1Show_KwhDay_Check
        '
        Me.CL1Show_KwhDay_Check.AutoSize = True
        Me.CL1Show_KwhDay_Check.Checked = My.MySettings.Default.CL1Show_KwhDay_Check
        Me.CL1Show_KwhDay_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Show_KwhDay_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL1Show_KwhDay_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1Show_KwhDay_Check.Location = New System.Drawing.Point(299, 68)
        Me.CL1Show_KwhDay_Check.Name = "CL1Show_KwhDay_Check"
        Me.CL1Show_KwhDay_Check.Size = New System.Drawing.Size(99, 17)
        Me.CL1Show_KwhDay_Check.TabIndex = 14
        Me.CL1Show_KwhDay_Check.Text = "Show_KwhDay"
        Me.CL1Show_KwhDay_Check.UseVisualStyleBackColor = True
        '
        'Cl1Show_A_out_Check
        '
        Me.Cl1Show_A_out_Check.AutoSize = True
        Me.Cl1Show_A_out_Check.Checked = My.MySettings.Default.Cl1Show_A_out_Check
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub
End Class
