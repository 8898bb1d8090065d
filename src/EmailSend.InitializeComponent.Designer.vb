Partial Class EmailSend
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.mainEmailTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.e_C6SettingsGroupBox = New System.Windows.Forms.GroupBox()
        Me.C6FetFLabel = New System.Windows.Forms.Label()
        Me.C6PcbFLabel = New System.Windows.Forms.Label()
        Me.C6BatFLabel = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.e_XWSettingsGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EmailServerGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.e_C1SettingsGroupBox = New System.Windows.Forms.GroupBox()
        Me.e_C7SettingsGroupBox = New System.Windows.Forms.GroupBox()
        Me.C7FetFLabel = New System.Windows.Forms.Label()
        Me.C7PcbFLabel = New System.Windows.Forms.Label()
        Me.C7BatFLabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.e_ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.e_C6FetNameText = New System.Windows.Forms.TextBox()
        Me.e_C6PcbNameText = New System.Windows.Forms.TextBox()
        Me.e_C6BatNameText = New System.Windows.Forms.TextBox()
        Me.e_C6FetAboveCheck = New System.Windows.Forms.CheckBox()
        Me.e_C6PcbAboveCheck = New System.Windows.Forms.CheckBox()
        Me.e_C6FetTmpCheck = New System.Windows.Forms.CheckBox()
        Me.e_C6FetTmpUpDn = New System.Windows.Forms.NumericUpDown()
        Me.e_C6PcbTmpCheck = New System.Windows.Forms.CheckBox()
        Me.e_C6PcbTmpUpDn = New System.Windows.Forms.NumericUpDown()
        Me.e_C6BatTmpCheck = New System.Windows.Forms.CheckBox()
        Me.e_C6BatTmpUpDn = New System.Windows.Forms.NumericUpDown()
        Me.e_C6BatAboveCheck = New System.Windows.Forms.CheckBox()
        Me.e_C6NetUpErrorCheck = New System.Windows.Forms.CheckBox()
        Me.e_C6LowBatteryCheck = New System.Windows.Forms.CheckBox()
        Me.e_C6LowBatteryVoltUpDn = New System.Windows.Forms.NumericUpDown()
        Me.e_C6batUpCheck = New System.Windows.Forms.CheckBox()
        Me.XwNetUpErrorCheck = New System.Windows.Forms.CheckBox()
        Me.e_XwbatUpCheck = New System.Windows.Forms.CheckBox()
        Me.e_XwErrorsCheck = New System.Windows.Forms.CheckBox()
        Me.e_GridOutDelayUpDn = New System.Windows.Forms.NumericUpDown()
        Me.e_XwLowBatteryVoltUpDn = New System.Windows.Forms.NumericUpDown()
        Me.e_XwLowBatteryCheck = New System.Windows.Forms.CheckBox()
        Me.e_gridUpCheck = New System.Windows.Forms.CheckBox()
        Me.e_gridOutCheck = New System.Windows.Forms.CheckBox()
        Me.e_EmSendCtUpDn = New System.Windows.Forms.NumericUpDown()
        Me.e_mailTo2Text = New System.Windows.Forms.TextBox()
        Me.e_mailFromAddText = New System.Windows.Forms.TextBox()
        Me.e_mailToText = New System.Windows.Forms.TextBox()
        Me.e_mailEnableSslCheck = New System.Windows.Forms.CheckBox()
        Me.e_testmodeCheck = New System.Windows.Forms.CheckBox()
        Me.e_mailFromText = New System.Windows.Forms.TextBox()
        Me.e_mailpasswordText = New System.Windows.Forms.TextBox()
        Me.e_mailusernameText = New System.Windows.Forms.TextBox()
        Me.e_mailSmtpPortText = New System.Windows.Forms.TextBox()
        Me.e_mailSmtpHostText = New System.Windows.Forms.TextBox()
        Me.C1NetUpErrorCheck = New System.Windows.Forms.CheckBox()
        Me.e_C1LowBatteryCheck = New System.Windows.Forms.CheckBox()
        Me.e_C1LowBatteryVoltUpDn = New System.Windows.Forms.NumericUpDown()
        Me.e_C1batUpCheck = New System.Windows.Forms.CheckBox()
        Me.e_C7LowBatteryCheck = New System.Windows.Forms.CheckBox()
        Me.e_76batUpCheck = New System.Windows.Forms.CheckBox()
        Me.e_C7LowBatteryVoltUpDn = New System.Windows.Forms.NumericUpDown()
        Me.e_C7NetUpErrorCheck = New System.Windows.Forms.CheckBox()
        Me.e_C7BatAboveCheck = New System.Windows.Forms.CheckBox()
        Me.e_C7BatTmpUpDn = New System.Windows.Forms.NumericUpDown()
        Me.e_C7BatTmpCheck = New System.Windows.Forms.CheckBox()
        Me.e_C7PcbTmpUpDn = New System.Windows.Forms.NumericUpDown()
        Me.e_C7PcbTmpCheck = New System.Windows.Forms.CheckBox()
        Me.e_C7FetTmpUpDn = New System.Windows.Forms.NumericUpDown()
        Me.e_C7FetTmpCheck = New System.Windows.Forms.CheckBox()
        Me.e_C7PcbAboveCheck = New System.Windows.Forms.CheckBox()
        Me.e_C7FetNameText = New System.Windows.Forms.TextBox()
        Me.e_C7FetAboveCheck = New System.Windows.Forms.CheckBox()
        Me.e_C7PcbNameText = New System.Windows.Forms.TextBox()
        Me.e_C7BatNameText = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.mainEmailTableLayoutPanel.SuspendLayout()
        Me.e_C6SettingsGroupBox.SuspendLayout()
        Me.e_XWSettingsGroupBox.SuspendLayout()
        Me.EmailServerGroupBox.SuspendLayout()
        Me.e_C1SettingsGroupBox.SuspendLayout()
        Me.e_C7SettingsGroupBox.SuspendLayout()
        CType(Me.e_C6FetTmpUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e_C6PcbTmpUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e_C6BatTmpUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e_C6LowBatteryVoltUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e_GridOutDelayUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e_XwLowBatteryVoltUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e_EmSendCtUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e_C1LowBatteryVoltUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e_C7LowBatteryVoltUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e_C7BatTmpUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e_C7PcbTmpUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.e_C7FetTmpUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.AliceBlue
        Me.TableLayoutPanel1.BackgroundImage = My.Resources.Resources.Bluetool1
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(294, 530)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 28)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 22)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 22)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'mainEmailTableLayoutPanel
        '
        Me.mainEmailTableLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.mainEmailTableLayoutPanel.ColumnCount = 2
        Me.mainEmailTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.mainEmailTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 280.0!))
        Me.mainEmailTableLayoutPanel.Controls.Add(Me.e_C6SettingsGroupBox, 0, 2)
        Me.mainEmailTableLayoutPanel.Controls.Add(Me.e_XWSettingsGroupBox, 0, 1)
        Me.mainEmailTableLayoutPanel.Controls.Add(Me.EmailServerGroupBox, 1, 0)
        Me.mainEmailTableLayoutPanel.Controls.Add(Me.TableLayoutPanel1, 0, 4)
        Me.mainEmailTableLayoutPanel.Controls.Add(Me.e_C1SettingsGroupBox, 0, 0)
        Me.mainEmailTableLayoutPanel.Controls.Add(Me.e_C7SettingsGroupBox, 0, 3)
        Me.mainEmailTableLayoutPanel.Location = New System.Drawing.Point(3, 3)
        Me.mainEmailTableLayoutPanel.Name = "mainEmailTableLayoutPanel"
        Me.mainEmailTableLayoutPanel.RowCount = 5
        Me.mainEmailTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.mainEmailTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.mainEmailTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.mainEmailTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.mainEmailTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.mainEmailTableLayoutPanel.Size = New System.Drawing.Size(723, 561)
        Me.mainEmailTableLayoutPanel.TabIndex = 1
        '
        'e_C6SettingsGroupBox
        '
        Me.e_C6SettingsGroupBox.BackColor = System.Drawing.Color.LightGray
        Me.e_C6SettingsGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.e_C6SettingsGroupBox.Controls.Add(Me.C6FetFLabel)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.C6PcbFLabel)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.C6BatFLabel)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6FetNameText)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6PcbNameText)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6BatNameText)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6FetAboveCheck)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6PcbAboveCheck)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6FetTmpCheck)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6FetTmpUpDn)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6PcbTmpCheck)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6PcbTmpUpDn)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6BatTmpCheck)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6BatTmpUpDn)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6BatAboveCheck)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.Label11)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6NetUpErrorCheck)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6LowBatteryCheck)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6LowBatteryVoltUpDn)
        Me.e_C6SettingsGroupBox.Controls.Add(Me.e_C6batUpCheck)
        Me.e_C6SettingsGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.e_C6SettingsGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6SettingsGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.e_C6SettingsGroupBox.Location = New System.Drawing.Point(3, 173)
        Me.e_C6SettingsGroupBox.Name = "e_C6SettingsGroupBox"
        Me.e_C6SettingsGroupBox.Size = New System.Drawing.Size(437, 154)
        Me.e_C6SettingsGroupBox.TabIndex = 2
        Me.e_C6SettingsGroupBox.TabStop = False
        Me.e_C6SettingsGroupBox.Text = "Classic 6  Email Settings      Send Email For"
        '
        'C6FetFLabel
        '
        Me.C6FetFLabel.BackColor = System.Drawing.Color.Transparent
        Me.C6FetFLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6FetFLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.C6FetFLabel.Location = New System.Drawing.Point(167, 124)
        Me.C6FetFLabel.Name = "C6FetFLabel"
        Me.C6FetFLabel.Size = New System.Drawing.Size(46, 13)
        Me.C6FetFLabel.TabIndex = 48
        Me.C6FetFLabel.Text = "23.3 F"
        '
        'C6PcbFLabel
        '
        Me.C6PcbFLabel.BackColor = System.Drawing.Color.Transparent
        Me.C6PcbFLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6PcbFLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.C6PcbFLabel.Location = New System.Drawing.Point(167, 98)
        Me.C6PcbFLabel.Name = "C6PcbFLabel"
        Me.C6PcbFLabel.Size = New System.Drawing.Size(46, 13)
        Me.C6PcbFLabel.TabIndex = 47
        Me.C6PcbFLabel.Text = "23.3 F"
        '
        'C6BatFLabel
        '
        Me.C6BatFLabel.BackColor = System.Drawing.Color.Transparent
        Me.C6BatFLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6BatFLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.C6BatFLabel.Location = New System.Drawing.Point(167, 72)
        Me.C6BatFLabel.Name = "C6BatFLabel"
        Me.C6BatFLabel.Size = New System.Drawing.Size(46, 13)
        Me.C6BatFLabel.TabIndex = 46
        Me.C6BatFLabel.Text = "23.3 F"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkRed
        Me.Label11.Location = New System.Drawing.Point(302, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(87, 13)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Friendly Name"
        '
        'e_XWSettingsGroupBox
        '
        Me.e_XWSettingsGroupBox.BackColor = System.Drawing.Color.LightGray
        Me.e_XWSettingsGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.e_XWSettingsGroupBox.Controls.Add(Me.XwNetUpErrorCheck)
        Me.e_XWSettingsGroupBox.Controls.Add(Me.e_XwbatUpCheck)
        Me.e_XWSettingsGroupBox.Controls.Add(Me.e_XwErrorsCheck)
        Me.e_XWSettingsGroupBox.Controls.Add(Me.e_GridOutDelayUpDn)
        Me.e_XWSettingsGroupBox.Controls.Add(Me.e_XwLowBatteryVoltUpDn)
        Me.e_XWSettingsGroupBox.Controls.Add(Me.e_XwLowBatteryCheck)
        Me.e_XWSettingsGroupBox.Controls.Add(Me.e_gridUpCheck)
        Me.e_XWSettingsGroupBox.Controls.Add(Me.Label1)
        Me.e_XWSettingsGroupBox.Controls.Add(Me.e_gridOutCheck)
        Me.e_XWSettingsGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.e_XWSettingsGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_XWSettingsGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.e_XWSettingsGroupBox.Location = New System.Drawing.Point(3, 83)
        Me.e_XWSettingsGroupBox.Name = "e_XWSettingsGroupBox"
        Me.e_XWSettingsGroupBox.Size = New System.Drawing.Size(437, 84)
        Me.e_XWSettingsGroupBox.TabIndex = 1
        Me.e_XWSettingsGroupBox.TabStop = False
        Me.e_XWSettingsGroupBox.Text = "XW Email Settings      Send Email For"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(181, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Out Delay min"
        '
        'EmailServerGroupBox
        '
        Me.EmailServerGroupBox.BackColor = System.Drawing.Color.LightGray
        Me.EmailServerGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.EmailServerGroupBox.Controls.Add(Me.Label12)
        Me.EmailServerGroupBox.Controls.Add(Me.e_EmSendCtUpDn)
        Me.EmailServerGroupBox.Controls.Add(Me.Label8)
        Me.EmailServerGroupBox.Controls.Add(Me.e_mailTo2Text)
        Me.EmailServerGroupBox.Controls.Add(Me.Label10)
        Me.EmailServerGroupBox.Controls.Add(Me.e_mailFromAddText)
        Me.EmailServerGroupBox.Controls.Add(Me.Label7)
        Me.EmailServerGroupBox.Controls.Add(Me.e_mailToText)
        Me.EmailServerGroupBox.Controls.Add(Me.Label6)
        Me.EmailServerGroupBox.Controls.Add(Me.Label5)
        Me.EmailServerGroupBox.Controls.Add(Me.Label4)
        Me.EmailServerGroupBox.Controls.Add(Me.Label3)
        Me.EmailServerGroupBox.Controls.Add(Me.Label2)
        Me.EmailServerGroupBox.Controls.Add(Me.e_mailEnableSslCheck)
        Me.EmailServerGroupBox.Controls.Add(Me.e_testmodeCheck)
        Me.EmailServerGroupBox.Controls.Add(Me.e_mailFromText)
        Me.EmailServerGroupBox.Controls.Add(Me.e_mailpasswordText)
        Me.EmailServerGroupBox.Controls.Add(Me.e_mailusernameText)
        Me.EmailServerGroupBox.Controls.Add(Me.e_mailSmtpPortText)
        Me.EmailServerGroupBox.Controls.Add(Me.e_mailSmtpHostText)
        Me.EmailServerGroupBox.Controls.Add(Me.Button1)
        Me.EmailServerGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EmailServerGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailServerGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.EmailServerGroupBox.Location = New System.Drawing.Point(446, 3)
        Me.EmailServerGroupBox.Name = "EmailServerGroupBox"
        Me.mainEmailTableLayoutPanel.SetRowSpan(Me.EmailServerGroupBox, 4)
        Me.EmailServerGroupBox.Size = New System.Drawing.Size(274, 484)
        Me.EmailServerGroupBox.TabIndex = 0
        Me.EmailServerGroupBox.TabStop = False
        Me.EmailServerGroupBox.Text = "Email Server Settings"
        Me.e_ToolTip.SetToolTip(Me.EmailServerGroupBox, "If Unchecked Email Sent When Device Below, Set Deg C/F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " When Checked Email Sent When Device Above, Set" & _
                " Deg C/F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 276)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Mail To #2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(20, 181)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "From Add"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(20, 249)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Mail To"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(20, 215)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "From Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Smtp Port"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Password"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "User Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Smtp Host "
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(84, 330)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Send Test Mail"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'e_C1SettingsGroupBox
        '
        Me.e_C1SettingsGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.e_C1SettingsGroupBox.Controls.Add(Me.C1NetUpErrorCheck)
        Me.e_C1SettingsGroupBox.Controls.Add(Me.e_C1LowBatteryCheck)
        Me.e_C1SettingsGroupBox.Controls.Add(Me.e_C1LowBatteryVoltUpDn)
        Me.e_C1SettingsGroupBox.Controls.Add(Me.e_C1batUpCheck)
        Me.e_C1SettingsGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C1SettingsGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.e_C1SettingsGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.e_C1SettingsGroupBox.Name = "e_C1SettingsGroupBox"
        Me.e_C1SettingsGroupBox.Size = New System.Drawing.Size(437, 74)
        Me.e_C1SettingsGroupBox.TabIndex = 3
        Me.e_C1SettingsGroupBox.TabStop = False
        Me.e_C1SettingsGroupBox.Text = "Classic 1 Email Settings       Send Email For"
        '
        'e_C7SettingsGroupBox
        '
        Me.e_C7SettingsGroupBox.BackColor = System.Drawing.Color.LightGray
        Me.e_C7SettingsGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.e_C7SettingsGroupBox.Controls.Add(Me.C7FetFLabel)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.C7PcbFLabel)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.C7BatFLabel)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7LowBatteryCheck)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.Label9)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_76batUpCheck)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7LowBatteryVoltUpDn)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7NetUpErrorCheck)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7BatAboveCheck)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7BatTmpUpDn)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7BatTmpCheck)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7PcbTmpUpDn)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7PcbTmpCheck)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7FetTmpUpDn)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7FetTmpCheck)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7PcbAboveCheck)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7FetNameText)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7FetAboveCheck)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7PcbNameText)
        Me.e_C7SettingsGroupBox.Controls.Add(Me.e_C7BatNameText)
        Me.e_C7SettingsGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.e_C7SettingsGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7SettingsGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.e_C7SettingsGroupBox.Location = New System.Drawing.Point(3, 333)
        Me.e_C7SettingsGroupBox.Name = "e_C7SettingsGroupBox"
        Me.e_C7SettingsGroupBox.Size = New System.Drawing.Size(437, 154)
        Me.e_C7SettingsGroupBox.TabIndex = 4
        Me.e_C7SettingsGroupBox.TabStop = False
        Me.e_C7SettingsGroupBox.Text = "Classic 7 Email Settings      Send Email For"
        '
        'C7FetFLabel
        '
        Me.C7FetFLabel.BackColor = System.Drawing.Color.Transparent
        Me.C7FetFLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7FetFLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.C7FetFLabel.Location = New System.Drawing.Point(164, 124)
        Me.C7FetFLabel.Name = "C7FetFLabel"
        Me.C7FetFLabel.Size = New System.Drawing.Size(46, 13)
        Me.C7FetFLabel.TabIndex = 49
        Me.C7FetFLabel.Text = "23.3 F"
        '
        'C7PcbFLabel
        '
        Me.C7PcbFLabel.BackColor = System.Drawing.Color.Transparent
        Me.C7PcbFLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7PcbFLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.C7PcbFLabel.Location = New System.Drawing.Point(165, 98)
        Me.C7PcbFLabel.Name = "C7PcbFLabel"
        Me.C7PcbFLabel.Size = New System.Drawing.Size(46, 13)
        Me.C7PcbFLabel.TabIndex = 48
        Me.C7PcbFLabel.Text = "23.3 F"
        '
        'C7BatFLabel
        '
        Me.C7BatFLabel.BackColor = System.Drawing.Color.Transparent
        Me.C7BatFLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7BatFLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.C7BatFLabel.Location = New System.Drawing.Point(165, 71)
        Me.C7BatFLabel.Name = "C7BatFLabel"
        Me.C7BatFLabel.Size = New System.Drawing.Size(46, 13)
        Me.C7BatFLabel.TabIndex = 47
        Me.C7BatFLabel.Text = "23.3 F"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkRed
        Me.Label9.Location = New System.Drawing.Point(300, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Friendly Name"
        '
        'e_ToolTip
        '
        Me.e_ToolTip.AutomaticDelay = 0
        Me.e_ToolTip.AutoPopDelay = 5000
        Me.e_ToolTip.InitialDelay = 450
        Me.e_ToolTip.ReshowDelay = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(20, 300)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 13)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "# of  Emails "
        Me.e_ToolTip.SetToolTip(Me.Label12, "Number of Emails To Send For Each Event.")
        '
        'e_C6FetNameText
        '
        Me.e_C6FetNameText.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "e_C6FetNameText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6FetNameText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6FetNameText.Location = New System.Drawing.Point(281, 121)
        Me.e_C6FetNameText.Name = "e_C6FetNameText"
        Me.e_C6FetNameText.Size = New System.Drawing.Size(150, 20)
        Me.e_C6FetNameText.TabIndex = 45
        Me.e_C6FetNameText.Text = My.MySettings.Default.e_C6FetNameText
        '
        'e_C6PcbNameText
        '
        Me.e_C6PcbNameText.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "e_C6PcbNameText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6PcbNameText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6PcbNameText.Location = New System.Drawing.Point(281, 95)
        Me.e_C6PcbNameText.Name = "e_C6PcbNameText"
        Me.e_C6PcbNameText.Size = New System.Drawing.Size(150, 20)
        Me.e_C6PcbNameText.TabIndex = 44
        Me.e_C6PcbNameText.Text = My.MySettings.Default.e_C6PcbNameText
        '
        'e_C6BatNameText
        '
        Me.e_C6BatNameText.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "e_C6BatNameText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6BatNameText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6BatNameText.Location = New System.Drawing.Point(281, 69)
        Me.e_C6BatNameText.Name = "e_C6BatNameText"
        Me.e_C6BatNameText.Size = New System.Drawing.Size(150, 20)
        Me.e_C6BatNameText.TabIndex = 43
        Me.e_C6BatNameText.Text = My.MySettings.Default.e_C6BatNameText
        '
        'e_C6FetAboveCheck
        '
        Me.e_C6FetAboveCheck.AutoSize = True
        Me.e_C6FetAboveCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C6FetAboveCheck.Checked = My.MySettings.Default.e_C6FetAboveCheck
        Me.e_C6FetAboveCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C6FetAboveCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6FetAboveCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6FetAboveCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C6FetAboveCheck.Location = New System.Drawing.Point(218, 123)
        Me.e_C6FetAboveCheck.Name = "e_C6FetAboveCheck"
        Me.e_C6FetAboveCheck.Size = New System.Drawing.Size(57, 17)
        Me.e_C6FetAboveCheck.TabIndex = 42
        Me.e_C6FetAboveCheck.Text = "Above"
        Me.e_ToolTip.SetToolTip(Me.e_C6FetAboveCheck, "If Unchecked Email Sent When Device Below, Set Deg C/F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " When Checked Email Sent When Device Above, Set" & _
                " Deg C/F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ")
        Me.e_C6FetAboveCheck.UseVisualStyleBackColor = False
        '
        'e_C6PcbAboveCheck
        '
        Me.e_C6PcbAboveCheck.AutoSize = True
        Me.e_C6PcbAboveCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C6PcbAboveCheck.Checked = My.MySettings.Default.e_C6PcbAboveCheck
        Me.e_C6PcbAboveCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C6PcbAboveCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6PcbAboveCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6PcbAboveCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C6PcbAboveCheck.Location = New System.Drawing.Point(218, 97)
        Me.e_C6PcbAboveCheck.Name = "e_C6PcbAboveCheck"
        Me.e_C6PcbAboveCheck.Size = New System.Drawing.Size(57, 17)
        Me.e_C6PcbAboveCheck.TabIndex = 41
        Me.e_C6PcbAboveCheck.Text = "Above"
        Me.e_ToolTip.SetToolTip(Me.e_C6PcbAboveCheck, "If Unchecked Email Sent When Device Below, Set Deg C/F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " When Checked Email Sent When Device Above, Set" & _
                " Deg C/F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ")
        Me.e_C6PcbAboveCheck.UseVisualStyleBackColor = False
        '
        'e_C6FetTmpCheck
        '
        Me.e_C6FetTmpCheck.AutoSize = True
        Me.e_C6FetTmpCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C6FetTmpCheck.Checked = My.MySettings.Default.e_C6FetTmpCheck
        Me.e_C6FetTmpCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C6FetTmpCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6FetTmpCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6FetTmpCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C6FetTmpCheck.Location = New System.Drawing.Point(6, 123)
        Me.e_C6FetTmpCheck.Name = "e_C6FetTmpCheck"
        Me.e_C6FetTmpCheck.Size = New System.Drawing.Size(102, 17)
        Me.e_C6FetTmpCheck.TabIndex = 39
        Me.e_C6FetTmpCheck.Text = "C6 Fet  Temp"
        Me.e_ToolTip.SetToolTip(Me.e_C6FetTmpCheck, " C6 Fet Temperature")
        Me.e_C6FetTmpCheck.UseVisualStyleBackColor = False
        '
        'e_C6FetTmpUpDn
        '
        Me.e_C6FetTmpUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "e_C6FetTmpUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6FetTmpUpDn.DecimalPlaces = 1
        Me.e_C6FetTmpUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6FetTmpUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.e_C6FetTmpUpDn.Location = New System.Drawing.Point(108, 121)
        Me.e_C6FetTmpUpDn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.e_C6FetTmpUpDn.Minimum = New Decimal(New Integer() {75, 0, 0, -2147483648})
        Me.e_C6FetTmpUpDn.Name = "e_C6FetTmpUpDn"
        Me.e_C6FetTmpUpDn.Size = New System.Drawing.Size(55, 20)
        Me.e_C6FetTmpUpDn.TabIndex = 40
        Me.e_C6FetTmpUpDn.Value = My.MySettings.Default.e_C6FetTmpUpDn
        '
        'e_C6PcbTmpCheck
        '
        Me.e_C6PcbTmpCheck.AutoSize = True
        Me.e_C6PcbTmpCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C6PcbTmpCheck.Checked = My.MySettings.Default.e_C6PcbTmpCheck
        Me.e_C6PcbTmpCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C6PcbTmpCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6PcbTmpCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6PcbTmpCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C6PcbTmpCheck.Location = New System.Drawing.Point(6, 97)
        Me.e_C6PcbTmpCheck.Name = "e_C6PcbTmpCheck"
        Me.e_C6PcbTmpCheck.Size = New System.Drawing.Size(102, 17)
        Me.e_C6PcbTmpCheck.TabIndex = 37
        Me.e_C6PcbTmpCheck.Text = "C6 Pcb Temp"
        Me.e_ToolTip.SetToolTip(Me.e_C6PcbTmpCheck, " C6 Pcb Temperature")
        Me.e_C6PcbTmpCheck.UseVisualStyleBackColor = False
        '
        'e_C6PcbTmpUpDn
        '
        Me.e_C6PcbTmpUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "e_C6PcbTmpUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6PcbTmpUpDn.DecimalPlaces = 1
        Me.e_C6PcbTmpUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6PcbTmpUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.e_C6PcbTmpUpDn.Location = New System.Drawing.Point(108, 95)
        Me.e_C6PcbTmpUpDn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.e_C6PcbTmpUpDn.Minimum = New Decimal(New Integer() {75, 0, 0, -2147483648})
        Me.e_C6PcbTmpUpDn.Name = "e_C6PcbTmpUpDn"
        Me.e_C6PcbTmpUpDn.Size = New System.Drawing.Size(55, 20)
        Me.e_C6PcbTmpUpDn.TabIndex = 38
        Me.e_C6PcbTmpUpDn.Value = My.MySettings.Default.e_C6PcbTmpUpDn
        '
        'e_C6BatTmpCheck
        '
        Me.e_C6BatTmpCheck.AutoSize = True
        Me.e_C6BatTmpCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C6BatTmpCheck.Checked = My.MySettings.Default.e_C6BatTmpCheck
        Me.e_C6BatTmpCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C6BatTmpCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6BatTmpCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6BatTmpCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C6BatTmpCheck.Location = New System.Drawing.Point(6, 70)
        Me.e_C6BatTmpCheck.Name = "e_C6BatTmpCheck"
        Me.e_C6BatTmpCheck.Size = New System.Drawing.Size(99, 17)
        Me.e_C6BatTmpCheck.TabIndex = 34
        Me.e_C6BatTmpCheck.Text = "C6 Bat Temp"
        Me.e_ToolTip.SetToolTip(Me.e_C6BatTmpCheck, "C6 Bat Temperature")
        Me.e_C6BatTmpCheck.UseVisualStyleBackColor = False
        '
        'e_C6BatTmpUpDn
        '
        Me.e_C6BatTmpUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "e_C6BatTmpUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6BatTmpUpDn.DecimalPlaces = 1
        Me.e_C6BatTmpUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6BatTmpUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.e_C6BatTmpUpDn.Location = New System.Drawing.Point(108, 68)
        Me.e_C6BatTmpUpDn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.e_C6BatTmpUpDn.Minimum = New Decimal(New Integer() {75, 0, 0, -2147483648})
        Me.e_C6BatTmpUpDn.Name = "e_C6BatTmpUpDn"
        Me.e_C6BatTmpUpDn.Size = New System.Drawing.Size(55, 20)
        Me.e_C6BatTmpUpDn.TabIndex = 35
        Me.e_C6BatTmpUpDn.Value = My.MySettings.Default.e_C6BatTmpUpDn
        '
        'e_C6BatAboveCheck
        '
        Me.e_C6BatAboveCheck.AutoSize = True
        Me.e_C6BatAboveCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C6BatAboveCheck.Checked = My.MySettings.Default.e_C6BatAboveCheck
        Me.e_C6BatAboveCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C6BatAboveCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6BatAboveCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6BatAboveCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C6BatAboveCheck.Location = New System.Drawing.Point(218, 71)
        Me.e_C6BatAboveCheck.Name = "e_C6BatAboveCheck"
        Me.e_C6BatAboveCheck.Size = New System.Drawing.Size(57, 17)
        Me.e_C6BatAboveCheck.TabIndex = 36
        Me.e_C6BatAboveCheck.Text = "Above"
        Me.e_ToolTip.SetToolTip(Me.e_C6BatAboveCheck, "If Unchecked Email Sent When Device Below, Set Deg C/F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " When Checked Email Sent When Device Above, Set" & _
                " Deg C/F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ")
        Me.e_C6BatAboveCheck.UseVisualStyleBackColor = False
        '
        'e_C6NetUpErrorCheck
        '
        Me.e_C6NetUpErrorCheck.AutoSize = True
        Me.e_C6NetUpErrorCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C6NetUpErrorCheck.Checked = My.MySettings.Default.e_C6NetUpErrorCheck
        Me.e_C6NetUpErrorCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C6NetUpErrorCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6NetUpErrorCheck.Location = New System.Drawing.Point(6, 42)
        Me.e_C6NetUpErrorCheck.Name = "e_C6NetUpErrorCheck"
        Me.e_C6NetUpErrorCheck.Size = New System.Drawing.Size(197, 17)
        Me.e_C6NetUpErrorCheck.TabIndex = 15
        Me.e_C6NetUpErrorCheck.Text = "Network Communication Error "
        Me.e_ToolTip.SetToolTip(Me.e_C6NetUpErrorCheck, "Network Communication Error " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If Missed 10 Updates In A Row" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Send Email" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.e_C6NetUpErrorCheck.UseVisualStyleBackColor = False
        '
        'e_C6LowBatteryCheck
        '
        Me.e_C6LowBatteryCheck.AutoSize = True
        Me.e_C6LowBatteryCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C6LowBatteryCheck.Checked = My.MySettings.Default.e_C6LowBatteryCheck
        Me.e_C6LowBatteryCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C6LowBatteryCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6LowBatteryCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6LowBatteryCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C6LowBatteryCheck.Location = New System.Drawing.Point(6, 19)
        Me.e_C6LowBatteryCheck.Name = "e_C6LowBatteryCheck"
        Me.e_C6LowBatteryCheck.Size = New System.Drawing.Size(112, 17)
        Me.e_C6LowBatteryCheck.TabIndex = 12
        Me.e_C6LowBatteryCheck.Text = "C6 Low Battery"
        Me.e_C6LowBatteryCheck.UseVisualStyleBackColor = False
        '
        'e_C6LowBatteryVoltUpDn
        '
        Me.e_C6LowBatteryVoltUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "e_C6LowBatteryVoltUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6LowBatteryVoltUpDn.DecimalPlaces = 1
        Me.e_C6LowBatteryVoltUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6LowBatteryVoltUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.e_C6LowBatteryVoltUpDn.Location = New System.Drawing.Point(122, 17)
        Me.e_C6LowBatteryVoltUpDn.Name = "e_C6LowBatteryVoltUpDn"
        Me.e_C6LowBatteryVoltUpDn.Size = New System.Drawing.Size(52, 20)
        Me.e_C6LowBatteryVoltUpDn.TabIndex = 13
        Me.e_C6LowBatteryVoltUpDn.Value = My.MySettings.Default.e_C6LowBatteryVoltUpDn
        '
        'e_C6batUpCheck
        '
        Me.e_C6batUpCheck.AutoSize = True
        Me.e_C6batUpCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C6batUpCheck.Checked = My.MySettings.Default.e_C6batUpCheck
        Me.e_C6batUpCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C6batUpCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C6batUpCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C6batUpCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C6batUpCheck.Location = New System.Drawing.Point(202, 19)
        Me.e_C6batUpCheck.Name = "e_C6batUpCheck"
        Me.e_C6batUpCheck.Size = New System.Drawing.Size(153, 17)
        Me.e_C6batUpCheck.TabIndex = 14
        Me.e_C6batUpCheck.Text = "Battery back Up , 10%"
        Me.e_ToolTip.SetToolTip(Me.e_C6batUpCheck, "If email was sent for Low Battery," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Send email when Battery Volts is back" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To 10%" & _
                " Above Low battery Volts. ")
        Me.e_C6batUpCheck.UseVisualStyleBackColor = False
        '
        'XwNetUpErrorCheck
        '
        Me.XwNetUpErrorCheck.AutoSize = True
        Me.XwNetUpErrorCheck.BackColor = System.Drawing.Color.Transparent
        Me.XwNetUpErrorCheck.Checked = My.MySettings.Default.e_XwNetUpErrorCheck
        Me.XwNetUpErrorCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_XwNetUpErrorCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XwNetUpErrorCheck.Location = New System.Drawing.Point(202, 58)
        Me.XwNetUpErrorCheck.Name = "XwNetUpErrorCheck"
        Me.XwNetUpErrorCheck.Size = New System.Drawing.Size(197, 17)
        Me.XwNetUpErrorCheck.TabIndex = 8
        Me.XwNetUpErrorCheck.Text = "Network Communication Error "
        Me.e_ToolTip.SetToolTip(Me.XwNetUpErrorCheck, "Network Communication Error " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If Missed 10 Updates In A Row" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Send Email" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.XwNetUpErrorCheck.UseVisualStyleBackColor = False
        '
        'e_XwbatUpCheck
        '
        Me.e_XwbatUpCheck.AutoSize = True
        Me.e_XwbatUpCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_XwbatUpCheck.Checked = My.MySettings.Default.e_XwbatUpCheck
        Me.e_XwbatUpCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_XwbatUpCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_XwbatUpCheck.Location = New System.Drawing.Point(201, 39)
        Me.e_XwbatUpCheck.Name = "e_XwbatUpCheck"
        Me.e_XwbatUpCheck.Size = New System.Drawing.Size(153, 17)
        Me.e_XwbatUpCheck.TabIndex = 7
        Me.e_XwbatUpCheck.Text = "Battery back Up , 10%"
        Me.e_ToolTip.SetToolTip(Me.e_XwbatUpCheck, "If email was sent for Low Battery," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Send email when Battery Volts is back" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To 10%" & _
                " Above Low battery Volts. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.e_XwbatUpCheck.UseVisualStyleBackColor = False
        '
        'e_XwErrorsCheck
        '
        Me.e_XwErrorsCheck.AutoSize = True
        Me.e_XwErrorsCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_XwErrorsCheck.Checked = My.MySettings.Default.e_XwErrorsCheck
        Me.e_XwErrorsCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_XwErrorsCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_XwErrorsCheck.Location = New System.Drawing.Point(6, 58)
        Me.e_XwErrorsCheck.Name = "e_XwErrorsCheck"
        Me.e_XwErrorsCheck.Size = New System.Drawing.Size(81, 17)
        Me.e_XwErrorsCheck.TabIndex = 6
        Me.e_XwErrorsCheck.Text = "Xw Faults"
        Me.e_XwErrorsCheck.UseVisualStyleBackColor = False
        '
        'e_GridOutDelayUpDn
        '
        Me.e_GridOutDelayUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "e_GridOutDelayUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_GridOutDelayUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_GridOutDelayUpDn.Location = New System.Drawing.Point(121, 16)
        Me.e_GridOutDelayUpDn.Name = "e_GridOutDelayUpDn"
        Me.e_GridOutDelayUpDn.Size = New System.Drawing.Size(52, 20)
        Me.e_GridOutDelayUpDn.TabIndex = 5
        Me.e_ToolTip.SetToolTip(Me.e_GridOutDelayUpDn, "Time In Minutes Power must be out befor email is sent.")
        Me.e_GridOutDelayUpDn.Value = My.MySettings.Default.e_GridOutDelayUpDn
        '
        'e_XwLowBatteryVoltUpDn
        '
        Me.e_XwLowBatteryVoltUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "e_XwLowBatteryVoltUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_XwLowBatteryVoltUpDn.DecimalPlaces = 1
        Me.e_XwLowBatteryVoltUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_XwLowBatteryVoltUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.e_XwLowBatteryVoltUpDn.Location = New System.Drawing.Point(121, 37)
        Me.e_XwLowBatteryVoltUpDn.Maximum = New Decimal(New Integer() {260, 0, 0, 0})
        Me.e_XwLowBatteryVoltUpDn.Name = "e_XwLowBatteryVoltUpDn"
        Me.e_XwLowBatteryVoltUpDn.Size = New System.Drawing.Size(52, 20)
        Me.e_XwLowBatteryVoltUpDn.TabIndex = 4
        Me.e_XwLowBatteryVoltUpDn.Value = My.MySettings.Default.e_XwLowBatteryVoltUpDn
        '
        'e_XwLowBatteryCheck
        '
        Me.e_XwLowBatteryCheck.AutoSize = True
        Me.e_XwLowBatteryCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_XwLowBatteryCheck.Checked = My.MySettings.Default.e_XwLowBatteryCheck
        Me.e_XwLowBatteryCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_XwLowBatteryCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_XwLowBatteryCheck.Location = New System.Drawing.Point(6, 39)
        Me.e_XwLowBatteryCheck.Name = "e_XwLowBatteryCheck"
        Me.e_XwLowBatteryCheck.Size = New System.Drawing.Size(93, 17)
        Me.e_XwLowBatteryCheck.TabIndex = 3
        Me.e_XwLowBatteryCheck.Text = "Low Battery"
        Me.e_ToolTip.SetToolTip(Me.e_XwLowBatteryCheck, "Outage Must Last Min of 20 sec Before Detected")
        Me.e_XwLowBatteryCheck.UseVisualStyleBackColor = False
        '
        'e_gridUpCheck
        '
        Me.e_gridUpCheck.AutoSize = True
        Me.e_gridUpCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_gridUpCheck.Checked = My.MySettings.Default.e_gridUpCheck
        Me.e_gridUpCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_gridUpCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_gridUpCheck.Location = New System.Drawing.Point(291, 19)
        Me.e_gridUpCheck.Name = "e_gridUpCheck"
        Me.e_gridUpCheck.Size = New System.Drawing.Size(132, 17)
        Me.e_gridUpCheck.TabIndex = 2
        Me.e_gridUpCheck.Text = "Grid Back Up , ON"
        Me.e_ToolTip.SetToolTip(Me.e_gridUpCheck, "If email was sent for Grid power out," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Send email when power is back. ")
        Me.e_gridUpCheck.UseVisualStyleBackColor = False
        '
        'e_gridOutCheck
        '
        Me.e_gridOutCheck.AutoSize = True
        Me.e_gridOutCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_gridOutCheck.Checked = My.MySettings.Default.e_gridOutCheck
        Me.e_gridOutCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_gridOutCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_gridOutCheck.Location = New System.Drawing.Point(6, 19)
        Me.e_gridOutCheck.Name = "e_gridOutCheck"
        Me.e_gridOutCheck.Size = New System.Drawing.Size(112, 17)
        Me.e_gridOutCheck.TabIndex = 0
        Me.e_gridOutCheck.Text = "Grid Power Out"
        Me.e_gridOutCheck.UseVisualStyleBackColor = False
        '
        'e_EmSendCtUpDn
        '
        Me.e_EmSendCtUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "e_EmSendCtUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_EmSendCtUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_EmSendCtUpDn.Location = New System.Drawing.Point(84, 298)
        Me.e_EmSendCtUpDn.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.e_EmSendCtUpDn.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.e_EmSendCtUpDn.Name = "e_EmSendCtUpDn"
        Me.e_EmSendCtUpDn.Size = New System.Drawing.Size(44, 20)
        Me.e_EmSendCtUpDn.TabIndex = 18
        Me.e_ToolTip.SetToolTip(Me.e_EmSendCtUpDn, " Number of  Emails To Send For Each Event." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Emails are sent One Update Cycle Apart.")
        Me.e_EmSendCtUpDn.Value = My.MySettings.Default.e_EmSendCtUpDn
        '
        'e_mailTo2Text
        '
        Me.e_mailTo2Text.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "e_mailTo2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_mailTo2Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_mailTo2Text.Location = New System.Drawing.Point(84, 271)
        Me.e_mailTo2Text.Name = "e_mailTo2Text"
        Me.e_mailTo2Text.Size = New System.Drawing.Size(143, 21)
        Me.e_mailTo2Text.TabIndex = 16
        Me.e_mailTo2Text.Text = My.MySettings.Default.e_mailTo2
        Me.e_ToolTip.SetToolTip(Me.e_mailTo2Text, "Leave Blank If Not Used")
        '
        'e_mailFromAddText
        '
        Me.e_mailFromAddText.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "e_mailFromAdd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_mailFromAddText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_mailFromAddText.Location = New System.Drawing.Point(84, 176)
        Me.e_mailFromAddText.Name = "e_mailFromAddText"
        Me.e_mailFromAddText.Size = New System.Drawing.Size(143, 21)
        Me.e_mailFromAddText.TabIndex = 14
        Me.e_mailFromAddText.Text = My.MySettings.Default.e_mailFromAdd
        '
        'e_mailToText
        '
        Me.e_mailToText.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "e_mailTo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_mailToText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_mailToText.Location = New System.Drawing.Point(84, 244)
        Me.e_mailToText.Name = "e_mailToText"
        Me.e_mailToText.Size = New System.Drawing.Size(143, 21)
        Me.e_mailToText.TabIndex = 12
        Me.e_mailToText.Text = My.MySettings.Default.e_mailTo
        '
        'e_mailEnableSslCheck
        '
        Me.e_mailEnableSslCheck.AutoSize = True
        Me.e_mailEnableSslCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_mailEnableSslCheck.Checked = My.MySettings.Default.e_mailEnableSsl
        Me.e_mailEnableSslCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_mailEnableSsl", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_mailEnableSslCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_mailEnableSslCheck.Location = New System.Drawing.Point(20, 86)
        Me.e_mailEnableSslCheck.Name = "e_mailEnableSslCheck"
        Me.e_mailEnableSslCheck.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.e_mailEnableSslCheck.Size = New System.Drawing.Size(76, 17)
        Me.e_mailEnableSslCheck.TabIndex = 6
        Me.e_mailEnableSslCheck.Text = "Enable Ssl"
        Me.e_mailEnableSslCheck.UseVisualStyleBackColor = False
        '
        'e_testmodeCheck
        '
        Me.e_testmodeCheck.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.e_testmodeCheck.AutoSize = True
        Me.e_testmodeCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_testmodeCheck.Checked = My.MySettings.Default.e_testmodeCheck
        Me.e_testmodeCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.e_testmodeCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_testmodeCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_testmodeCheck.ForeColor = System.Drawing.Color.Crimson
        Me.e_testmodeCheck.Location = New System.Drawing.Point(75, 451)
        Me.e_testmodeCheck.Name = "e_testmodeCheck"
        Me.e_testmodeCheck.Size = New System.Drawing.Size(120, 17)
        Me.e_testmodeCheck.TabIndex = 2
        Me.e_testmodeCheck.Text = "Email Test Mode"
        Me.e_ToolTip.SetToolTip(Me.e_testmodeCheck, "Email Test Mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " When Checked No Emails Are Sent!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " A PopUp Me" & _
                "ssage Box Is Displayed Instead" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Used For Test Purposes.")
        Me.e_testmodeCheck.UseVisualStyleBackColor = False
        '
        'e_mailFromText
        '
        Me.e_mailFromText.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "e_mailFromText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_mailFromText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_mailFromText.Location = New System.Drawing.Point(84, 210)
        Me.e_mailFromText.Name = "e_mailFromText"
        Me.e_mailFromText.Size = New System.Drawing.Size(143, 21)
        Me.e_mailFromText.TabIndex = 5
        Me.e_mailFromText.Text = My.MySettings.Default.e_mailFromText
        '
        'e_mailpasswordText
        '
        Me.e_mailpasswordText.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "e_mailpassword", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_mailpasswordText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_mailpasswordText.Location = New System.Drawing.Point(84, 142)
        Me.e_mailpasswordText.Name = "e_mailpasswordText"
        Me.e_mailpasswordText.Size = New System.Drawing.Size(143, 21)
        Me.e_mailpasswordText.TabIndex = 4
        Me.e_mailpasswordText.Text = My.MySettings.Default.e_mailpassword
        '
        'e_mailusernameText
        '
        Me.e_mailusernameText.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "e_mailusername", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_mailusernameText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_mailusernameText.Location = New System.Drawing.Point(84, 108)
        Me.e_mailusernameText.Name = "e_mailusernameText"
        Me.e_mailusernameText.Size = New System.Drawing.Size(143, 21)
        Me.e_mailusernameText.TabIndex = 3
        Me.e_mailusernameText.Text = My.MySettings.Default.e_mailusername
        '
        'e_mailSmtpPortText
        '
        Me.e_mailSmtpPortText.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "e_mailSmtpPort", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_mailSmtpPortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_mailSmtpPortText.Location = New System.Drawing.Point(84, 57)
        Me.e_mailSmtpPortText.Name = "e_mailSmtpPortText"
        Me.e_mailSmtpPortText.Size = New System.Drawing.Size(44, 21)
        Me.e_mailSmtpPortText.TabIndex = 2
        Me.e_mailSmtpPortText.Text = My.MySettings.Default.e_mailSmtpPort
        '
        'e_mailSmtpHostText
        '
        Me.e_mailSmtpHostText.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "e_mailSmtpHost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_mailSmtpHostText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_mailSmtpHostText.Location = New System.Drawing.Point(84, 24)
        Me.e_mailSmtpHostText.Name = "e_mailSmtpHostText"
        Me.e_mailSmtpHostText.Size = New System.Drawing.Size(143, 21)
        Me.e_mailSmtpHostText.TabIndex = 1
        Me.e_mailSmtpHostText.Text = My.MySettings.Default.e_mailSmtpHost
        '
        'C1NetUpErrorCheck
        '
        Me.C1NetUpErrorCheck.AutoSize = True
        Me.C1NetUpErrorCheck.BackColor = System.Drawing.Color.Transparent
        Me.C1NetUpErrorCheck.Checked = My.MySettings.Default.e_C1NetUpErrorCheck
        Me.C1NetUpErrorCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C1NetUpErrorCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C1NetUpErrorCheck.Location = New System.Drawing.Point(6, 39)
        Me.C1NetUpErrorCheck.Name = "C1NetUpErrorCheck"
        Me.C1NetUpErrorCheck.Size = New System.Drawing.Size(197, 17)
        Me.C1NetUpErrorCheck.TabIndex = 11
        Me.C1NetUpErrorCheck.Text = "Network Communication Error "
        Me.e_ToolTip.SetToolTip(Me.C1NetUpErrorCheck, "Network Communication Error " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If Missed 10 Updates In A Row" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Send Email" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.C1NetUpErrorCheck.UseVisualStyleBackColor = False
        '
        'e_C1LowBatteryCheck
        '
        Me.e_C1LowBatteryCheck.AutoSize = True
        Me.e_C1LowBatteryCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C1LowBatteryCheck.Checked = My.MySettings.Default.e_C1LowBatteryCheck
        Me.e_C1LowBatteryCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C1LowBatteryCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C1LowBatteryCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C1LowBatteryCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C1LowBatteryCheck.Location = New System.Drawing.Point(7, 16)
        Me.e_C1LowBatteryCheck.Name = "e_C1LowBatteryCheck"
        Me.e_C1LowBatteryCheck.Size = New System.Drawing.Size(112, 17)
        Me.e_C1LowBatteryCheck.TabIndex = 8
        Me.e_C1LowBatteryCheck.Text = "C1 Low Battery"
        Me.e_C1LowBatteryCheck.UseVisualStyleBackColor = False
        '
        'e_C1LowBatteryVoltUpDn
        '
        Me.e_C1LowBatteryVoltUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "e_C1LowBatteryVoltUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C1LowBatteryVoltUpDn.DecimalPlaces = 1
        Me.e_C1LowBatteryVoltUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C1LowBatteryVoltUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.e_C1LowBatteryVoltUpDn.Location = New System.Drawing.Point(122, 14)
        Me.e_C1LowBatteryVoltUpDn.Name = "e_C1LowBatteryVoltUpDn"
        Me.e_C1LowBatteryVoltUpDn.Size = New System.Drawing.Size(52, 20)
        Me.e_C1LowBatteryVoltUpDn.TabIndex = 9
        Me.e_C1LowBatteryVoltUpDn.Value = My.MySettings.Default.e_C1LowBatteryVoltUpDn
        '
        'e_C1batUpCheck
        '
        Me.e_C1batUpCheck.AutoSize = True
        Me.e_C1batUpCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C1batUpCheck.Checked = My.MySettings.Default.e_C1batUpCheck
        Me.e_C1batUpCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C1batUpCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C1batUpCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C1batUpCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C1batUpCheck.Location = New System.Drawing.Point(202, 16)
        Me.e_C1batUpCheck.Name = "e_C1batUpCheck"
        Me.e_C1batUpCheck.Size = New System.Drawing.Size(153, 17)
        Me.e_C1batUpCheck.TabIndex = 10
        Me.e_C1batUpCheck.Text = "Battery back Up , 10%"
        Me.e_ToolTip.SetToolTip(Me.e_C1batUpCheck, "If email was sent for Low Battery," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Send email when Battery Volts is back" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To 10%" & _
                " Above Low battery Volts. ")
        Me.e_C1batUpCheck.UseVisualStyleBackColor = False
        '
        'e_C7LowBatteryCheck
        '
        Me.e_C7LowBatteryCheck.AutoSize = True
        Me.e_C7LowBatteryCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C7LowBatteryCheck.Checked = My.MySettings.Default.e_C7LowBatteryCheck
        Me.e_C7LowBatteryCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C7LowBatteryCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7LowBatteryCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7LowBatteryCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C7LowBatteryCheck.Location = New System.Drawing.Point(4, 21)
        Me.e_C7LowBatteryCheck.Name = "e_C7LowBatteryCheck"
        Me.e_C7LowBatteryCheck.Size = New System.Drawing.Size(112, 17)
        Me.e_C7LowBatteryCheck.TabIndex = 16
        Me.e_C7LowBatteryCheck.Text = "C7 Low Battery"
        Me.e_C7LowBatteryCheck.UseVisualStyleBackColor = False
        '
        'e_76batUpCheck
        '
        Me.e_76batUpCheck.AutoSize = True
        Me.e_76batUpCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_76batUpCheck.Checked = My.MySettings.Default.e_C7batUpCheck
        Me.e_76batUpCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C7batUpCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_76batUpCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_76batUpCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_76batUpCheck.Location = New System.Drawing.Point(200, 21)
        Me.e_76batUpCheck.Name = "e_76batUpCheck"
        Me.e_76batUpCheck.Size = New System.Drawing.Size(153, 17)
        Me.e_76batUpCheck.TabIndex = 18
        Me.e_76batUpCheck.Text = "Battery back Up , 10%"
        Me.e_ToolTip.SetToolTip(Me.e_76batUpCheck, "If email was sent for Low Battery," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Send email when Battery Volts is back" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To 10% " & _
                " Above Low battery Volts. ")
        Me.e_76batUpCheck.UseVisualStyleBackColor = False
        '
        'e_C7LowBatteryVoltUpDn
        '
        Me.e_C7LowBatteryVoltUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "e_C7LowBatteryVoltUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7LowBatteryVoltUpDn.DecimalPlaces = 1
        Me.e_C7LowBatteryVoltUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7LowBatteryVoltUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.e_C7LowBatteryVoltUpDn.Location = New System.Drawing.Point(120, 19)
        Me.e_C7LowBatteryVoltUpDn.Name = "e_C7LowBatteryVoltUpDn"
        Me.e_C7LowBatteryVoltUpDn.Size = New System.Drawing.Size(52, 20)
        Me.e_C7LowBatteryVoltUpDn.TabIndex = 17
        Me.e_C7LowBatteryVoltUpDn.Value = My.MySettings.Default.e_C7LowBatteryVoltUpDn
        '
        'e_C7NetUpErrorCheck
        '
        Me.e_C7NetUpErrorCheck.AutoSize = True
        Me.e_C7NetUpErrorCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C7NetUpErrorCheck.Checked = My.MySettings.Default.e_C7NetUpErrorCheck
        Me.e_C7NetUpErrorCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C7NetUpErrorCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7NetUpErrorCheck.Location = New System.Drawing.Point(4, 44)
        Me.e_C7NetUpErrorCheck.Name = "e_C7NetUpErrorCheck"
        Me.e_C7NetUpErrorCheck.Size = New System.Drawing.Size(197, 17)
        Me.e_C7NetUpErrorCheck.TabIndex = 19
        Me.e_C7NetUpErrorCheck.Text = "Network Communication Error "
        Me.e_ToolTip.SetToolTip(Me.e_C7NetUpErrorCheck, "Network Communication Error " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If Missed 10 Updates In A Row" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Send Email" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.e_C7NetUpErrorCheck.UseVisualStyleBackColor = False
        '
        'e_C7BatAboveCheck
        '
        Me.e_C7BatAboveCheck.AutoSize = True
        Me.e_C7BatAboveCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C7BatAboveCheck.Checked = My.MySettings.Default.e_C7BatAboveCheck
        Me.e_C7BatAboveCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C7BatAboveCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7BatAboveCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7BatAboveCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C7BatAboveCheck.Location = New System.Drawing.Point(216, 71)
        Me.e_C7BatAboveCheck.Name = "e_C7BatAboveCheck"
        Me.e_C7BatAboveCheck.Size = New System.Drawing.Size(57, 17)
        Me.e_C7BatAboveCheck.TabIndex = 22
        Me.e_C7BatAboveCheck.Text = "Above"
        Me.e_ToolTip.SetToolTip(Me.e_C7BatAboveCheck, "If Unchecked Email Sent When Device Below, Set Deg C/F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " When Checked Email Sent When Device Above, Set" & _
                " Deg C/F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ")
        Me.e_C7BatAboveCheck.UseVisualStyleBackColor = False
        '
        'e_C7BatTmpUpDn
        '
        Me.e_C7BatTmpUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "e_C7BatTmpUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7BatTmpUpDn.DecimalPlaces = 1
        Me.e_C7BatTmpUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7BatTmpUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.e_C7BatTmpUpDn.Location = New System.Drawing.Point(108, 69)
        Me.e_C7BatTmpUpDn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.e_C7BatTmpUpDn.Minimum = New Decimal(New Integer() {75, 0, 0, -2147483648})
        Me.e_C7BatTmpUpDn.Name = "e_C7BatTmpUpDn"
        Me.e_C7BatTmpUpDn.Size = New System.Drawing.Size(55, 20)
        Me.e_C7BatTmpUpDn.TabIndex = 21
        Me.e_C7BatTmpUpDn.Value = My.MySettings.Default.e_C7BatTmpUpDn
        '
        'e_C7BatTmpCheck
        '
        Me.e_C7BatTmpCheck.AutoSize = True
        Me.e_C7BatTmpCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C7BatTmpCheck.Checked = My.MySettings.Default.e_C7BatTmpCheck
        Me.e_C7BatTmpCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C7BatTmpCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7BatTmpCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7BatTmpCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C7BatTmpCheck.Location = New System.Drawing.Point(4, 71)
        Me.e_C7BatTmpCheck.Name = "e_C7BatTmpCheck"
        Me.e_C7BatTmpCheck.Size = New System.Drawing.Size(99, 17)
        Me.e_C7BatTmpCheck.TabIndex = 20
        Me.e_C7BatTmpCheck.Text = "C7 Bat Temp"
        Me.e_ToolTip.SetToolTip(Me.e_C7BatTmpCheck, "C7 Bat Temperature")
        Me.e_C7BatTmpCheck.UseVisualStyleBackColor = False
        '
        'e_C7PcbTmpUpDn
        '
        Me.e_C7PcbTmpUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "e_C7PcbTmpUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7PcbTmpUpDn.DecimalPlaces = 1
        Me.e_C7PcbTmpUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7PcbTmpUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.e_C7PcbTmpUpDn.Location = New System.Drawing.Point(108, 95)
        Me.e_C7PcbTmpUpDn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.e_C7PcbTmpUpDn.Minimum = New Decimal(New Integer() {75, 0, 0, -2147483648})
        Me.e_C7PcbTmpUpDn.Name = "e_C7PcbTmpUpDn"
        Me.e_C7PcbTmpUpDn.Size = New System.Drawing.Size(55, 20)
        Me.e_C7PcbTmpUpDn.TabIndex = 24
        Me.e_C7PcbTmpUpDn.Value = My.MySettings.Default.e_C7PcbTmpUpDn
        '
        'e_C7PcbTmpCheck
        '
        Me.e_C7PcbTmpCheck.AutoSize = True
        Me.e_C7PcbTmpCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C7PcbTmpCheck.Checked = My.MySettings.Default.e_C7PcbTmpCheck
        Me.e_C7PcbTmpCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C7PcbTmpCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7PcbTmpCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7PcbTmpCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C7PcbTmpCheck.Location = New System.Drawing.Point(4, 97)
        Me.e_C7PcbTmpCheck.Name = "e_C7PcbTmpCheck"
        Me.e_C7PcbTmpCheck.Size = New System.Drawing.Size(102, 17)
        Me.e_C7PcbTmpCheck.TabIndex = 23
        Me.e_C7PcbTmpCheck.Text = "C7 Pcb Temp"
        Me.e_ToolTip.SetToolTip(Me.e_C7PcbTmpCheck, " C7 Pcb Temperature")
        Me.e_C7PcbTmpCheck.UseVisualStyleBackColor = False
        '
        'e_C7FetTmpUpDn
        '
        Me.e_C7FetTmpUpDn.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "e_C7FetTmpUpDn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7FetTmpUpDn.DecimalPlaces = 1
        Me.e_C7FetTmpUpDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7FetTmpUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.e_C7FetTmpUpDn.Location = New System.Drawing.Point(108, 121)
        Me.e_C7FetTmpUpDn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.e_C7FetTmpUpDn.Minimum = New Decimal(New Integer() {75, 0, 0, -2147483648})
        Me.e_C7FetTmpUpDn.Name = "e_C7FetTmpUpDn"
        Me.e_C7FetTmpUpDn.Size = New System.Drawing.Size(55, 20)
        Me.e_C7FetTmpUpDn.TabIndex = 27
        Me.e_C7FetTmpUpDn.Value = My.MySettings.Default.e_C7FetTmpUpDn
        '
        'e_C7FetTmpCheck
        '
        Me.e_C7FetTmpCheck.AutoSize = True
        Me.e_C7FetTmpCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C7FetTmpCheck.Checked = My.MySettings.Default.e_C7FetTmpCheck
        Me.e_C7FetTmpCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C7FetTmpCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7FetTmpCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7FetTmpCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C7FetTmpCheck.Location = New System.Drawing.Point(4, 123)
        Me.e_C7FetTmpCheck.Name = "e_C7FetTmpCheck"
        Me.e_C7FetTmpCheck.Size = New System.Drawing.Size(102, 17)
        Me.e_C7FetTmpCheck.TabIndex = 26
        Me.e_C7FetTmpCheck.Text = "C7 Fet  Temp"
        Me.e_ToolTip.SetToolTip(Me.e_C7FetTmpCheck, " C7 Fet Temperature")
        Me.e_C7FetTmpCheck.UseVisualStyleBackColor = False
        '
        'e_C7PcbAboveCheck
        '
        Me.e_C7PcbAboveCheck.AutoSize = True
        Me.e_C7PcbAboveCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C7PcbAboveCheck.Checked = My.MySettings.Default.e_C7PcbAboveCheck
        Me.e_C7PcbAboveCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C7PcbAboveCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7PcbAboveCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7PcbAboveCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C7PcbAboveCheck.Location = New System.Drawing.Point(216, 97)
        Me.e_C7PcbAboveCheck.Name = "e_C7PcbAboveCheck"
        Me.e_C7PcbAboveCheck.Size = New System.Drawing.Size(57, 17)
        Me.e_C7PcbAboveCheck.TabIndex = 28
        Me.e_C7PcbAboveCheck.Text = "Above"
        Me.e_ToolTip.SetToolTip(Me.e_C7PcbAboveCheck, "If Unchecked Email Sent When Device Below, Set Deg C/F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " When Checked Email Sent When Device Above, Set" & _
                " Deg C/F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ")
        Me.e_C7PcbAboveCheck.UseVisualStyleBackColor = False
        '
        'e_C7FetNameText
        '
        Me.e_C7FetNameText.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "e_C7FetNameText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7FetNameText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7FetNameText.Location = New System.Drawing.Point(279, 121)
        Me.e_C7FetNameText.Name = "e_C7FetNameText"
        Me.e_C7FetNameText.Size = New System.Drawing.Size(150, 20)
        Me.e_C7FetNameText.TabIndex = 32
        Me.e_C7FetNameText.Text = My.MySettings.Default.e_C7FetNameText
        '
        'e_C7FetAboveCheck
        '
        Me.e_C7FetAboveCheck.AutoSize = True
        Me.e_C7FetAboveCheck.BackColor = System.Drawing.Color.Transparent
        Me.e_C7FetAboveCheck.Checked = My.MySettings.Default.e_C7FetAboveCheck
        Me.e_C7FetAboveCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "e_C7FetAboveCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7FetAboveCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7FetAboveCheck.ForeColor = System.Drawing.Color.Navy
        Me.e_C7FetAboveCheck.Location = New System.Drawing.Point(215, 123)
        Me.e_C7FetAboveCheck.Name = "e_C7FetAboveCheck"
        Me.e_C7FetAboveCheck.Size = New System.Drawing.Size(57, 17)
        Me.e_C7FetAboveCheck.TabIndex = 29
        Me.e_C7FetAboveCheck.Text = "Above"
        Me.e_ToolTip.SetToolTip(Me.e_C7FetAboveCheck, "If Unchecked Email Sent When Device Below, Set Deg C/F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " When Checked Email Sent When Device Above, Set" & _
                " Deg C/F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ")
        Me.e_C7FetAboveCheck.UseVisualStyleBackColor = False
        '
        'e_C7PcbNameText
        '
        Me.e_C7PcbNameText.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "e_C7PcbNameText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7PcbNameText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7PcbNameText.Location = New System.Drawing.Point(279, 95)
        Me.e_C7PcbNameText.Name = "e_C7PcbNameText"
        Me.e_C7PcbNameText.Size = New System.Drawing.Size(150, 20)
        Me.e_C7PcbNameText.TabIndex = 31
        Me.e_C7PcbNameText.Text = My.MySettings.Default.e_C7PcbNameText
        '
        'e_C7BatNameText
        '
        Me.e_C7BatNameText.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "e_C7BatNameText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.e_C7BatNameText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_C7BatNameText.Location = New System.Drawing.Point(279, 69)
        Me.e_C7BatNameText.Name = "e_C7BatNameText"
        Me.e_C7BatNameText.Size = New System.Drawing.Size(150, 20)
        Me.e_C7BatNameText.TabIndex = 30
        Me.e_C7BatNameText.Text = My.MySettings.Default.e_C7BatNameText
        '
        'EmailSend
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Bluetool2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(726, 587)
        Me.Controls.Add(Me.mainEmailTableLayoutPanel)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EmailSend"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Send Email Alert"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.mainEmailTableLayoutPanel.ResumeLayout(False)
        Me.e_C6SettingsGroupBox.ResumeLayout(False)
        Me.e_C6SettingsGroupBox.PerformLayout()
        Me.e_XWSettingsGroupBox.ResumeLayout(False)
        Me.e_XWSettingsGroupBox.PerformLayout()
        Me.EmailServerGroupBox.ResumeLayout(False)
        Me.EmailServerGroupBox.PerformLayout()
        Me.e_C1SettingsGroupBox.ResumeLayout(False)
        Me.e_C1SettingsGroupBox.PerformLayout()
        Me.e_C7SettingsGroupBox.ResumeLayout(False)
        Me.e_C7SettingsGroupBox.PerformLayout()
        CType(Me.e_C6FetTmpUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.e_C6PcbTmpUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.e_C6BatTmpUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.e_C6LowBatteryVoltUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.e_GridOutDelayUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.e_XwLowBatteryVoltUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.e_EmSendCtUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.e_C1LowBatteryVoltUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.e_C7LowBatteryVoltUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.e_C7BatTmpUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.e_C7PcbTmpUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.e_C7FetTmpUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
