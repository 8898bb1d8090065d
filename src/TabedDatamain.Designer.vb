<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TabedDatamain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TabedDatamain))
        Me.Block8TabPage = New System.Windows.Forms.TabPage
        Me.Block8DataGridView = New System.Windows.Forms.DataGridView
        Me.Block8fieldIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block8fieldNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block8ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block8WriteColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Block8AXSFieldColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block8MbusFAdd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block8RawDataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block8BlockNumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ButtonGetActiveAxsTabfields = New System.Windows.Forms.Button
        Me.ButtonUpdateAllAxsfields = New System.Windows.Forms.Button
        Me.ButtonGetAxsBlockInfo = New System.Windows.Forms.Button
        Me.AxsIpSettingsButton = New System.Windows.Forms.Button
        Me.MainTabControl1 = New System.Windows.Forms.TabControl
        Me.ClassicMainTabPage1 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanelClassicHeader3 = New System.Windows.Forms.TableLayoutPanel
        Me.ClassicTabIpSetButton = New System.Windows.Forms.Button
        Me.GetClassicDataButton2 = New System.Windows.Forms.Button
        Me.ClassicFeildTabControl1 = New System.Windows.Forms.TabControl
        Me.ClassicBasiclInfoTab = New System.Windows.Forms.TabPage
        Me.Classic1DataGridView = New System.Windows.Forms.DataGridView
        Me.CT1IDDataGridViewColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT1FeildDataGridViewColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT1ValueDataGridViewColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT1WriteDataGridViewColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT1MFieldDataGridViewColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT1MbusDataGridViewColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT1RawDatDataGridViewColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClassicStatusTab = New System.Windows.Forms.TabPage
        Me.Classic2DataGridView = New System.Windows.Forms.DataGridView
        Me.CT2IDDataGridViewColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT2FeildDataGridViewColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT2ValueDataGridViewColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT2WriteDataGridViewButtonColumn4 = New System.Windows.Forms.DataGridViewButtonColumn
        Me.CT2MFieldDataGridViewColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT2MbusDataGridViewColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT2RawDatDataGridViewColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClassicSettingsTab = New System.Windows.Forms.TabPage
        Me.Classic3DataGridView = New System.Windows.Forms.DataGridView
        Me.CT3IDDataGridViewColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT3FeildDataGridViewColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT3ValueDataGridViewColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT3WriteDataGridViewButtonColumn4 = New System.Windows.Forms.DataGridViewButtonColumn
        Me.CT3MFieldDataGridViewColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT3MbusDataGridViewColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CT3RawDatDataGridViewCollumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OutbackMainTabPage2 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.outbackTopPanel1 = New System.Windows.Forms.Panel
        Me.AxsDataTabControl1 = New System.Windows.Forms.TabControl
        Me.BlockListTabPage = New System.Windows.Forms.TabPage
        Me.DevBlockTableDataGridView = New System.Windows.Forms.DataGridView
        Me.BlockNumbColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeviceIdNumbColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeviceNameColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StartAddressColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AxsEndAddColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FieldsInBlockColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block1TabPage = New System.Windows.Forms.TabPage
        Me.Block1DataGridView = New System.Windows.Forms.DataGridView
        Me.Block1FieldIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block1FieldNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block1ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block1WriteColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Block1AXSFieldColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block1MbusFAdd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block1RawDataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block1BlockNumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block2TabPage = New System.Windows.Forms.TabPage
        Me.Block2DataGridView = New System.Windows.Forms.DataGridView
        Me.Block2FieldIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block2FieldNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block2ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block2WriteColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Block2AXSFieldColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block2MbusFAdd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block2RawDataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block2BlockNumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block3TabPage = New System.Windows.Forms.TabPage
        Me.Block3DataGridView = New System.Windows.Forms.DataGridView
        Me.Block3FieldIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block3FieldNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block3ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block3WriteColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Block3AXSFieldColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block3MbusFAdd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block3RawDataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block3BlockNumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block4TabPage = New System.Windows.Forms.TabPage
        Me.Block4DataGridView = New System.Windows.Forms.DataGridView
        Me.Block4FieldIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block4FieldNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block4ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block4WriteColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Block4AXSFieldColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block4MbusFAdd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block4RawDataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block4BlockNumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block5TabPage = New System.Windows.Forms.TabPage
        Me.Block5DataGridView = New System.Windows.Forms.DataGridView
        Me.Block5FieldIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block5FieldNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block5ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block5WriteColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Block5AXSFieldColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block5MbusFAdd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block5RawDataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block5BlockNumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block6TabPage = New System.Windows.Forms.TabPage
        Me.Block6DataGridView = New System.Windows.Forms.DataGridView
        Me.Block6fieldIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block6fieldNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block6ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block6WriteColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Block6AXSFieldColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block6MbusFAdd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block6RawDataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block6BlockNumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block7TabPage = New System.Windows.Forms.TabPage
        Me.Block7DataGridView = New System.Windows.Forms.DataGridView
        Me.Block7fieldIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block7FieldNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block7ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block7WriteColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Block7AXSfieldColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block7MbusFAdd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block7RawDataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block7BlockNumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block9TabPage = New System.Windows.Forms.TabPage
        Me.Block9DataGridView = New System.Windows.Forms.DataGridView
        Me.Block9FieldIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block9fieldNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block9ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block9WriteColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Block9AXSFieldColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block9MbusFAdd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block9RawDataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block9BlockNumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block10TabPage = New System.Windows.Forms.TabPage
        Me.Block10DataGridView = New System.Windows.Forms.DataGridView
        Me.Block10IDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block10FieldIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block10ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block10WriteColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Block10AXSFieldColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block10MbusFAdd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block10RawDataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Block10BlockNumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AxsErrorLabel1 = New System.Windows.Forms.Label
        Me.TableLayoutPanelerror2 = New System.Windows.Forms.TableLayoutPanel
        Me.ToolTipConnect = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainTableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label1FormTitle = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Dim TableLayoutPanelAxsButtons1 As System.Windows.Forms.TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.Block8TabPage.SuspendLayout()
        CType(Me.Block8DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        TableLayoutPanelAxsButtons1.SuspendLayout()
        Me.MainTabControl1.SuspendLayout()
        Me.ClassicMainTabPage1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanelClassicHeader3.SuspendLayout()
        Me.ClassicFeildTabControl1.SuspendLayout()
        Me.ClassicBasiclInfoTab.SuspendLayout()
        CType(Me.Classic1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClassicStatusTab.SuspendLayout()
        CType(Me.Classic2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClassicSettingsTab.SuspendLayout()
        CType(Me.Classic3DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutbackMainTabPage2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.outbackTopPanel1.SuspendLayout()
        Me.AxsDataTabControl1.SuspendLayout()
        Me.BlockListTabPage.SuspendLayout()
        CType(Me.DevBlockTableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Block1TabPage.SuspendLayout()
        CType(Me.Block1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Block2TabPage.SuspendLayout()
        CType(Me.Block2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Block3TabPage.SuspendLayout()
        CType(Me.Block3DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Block4TabPage.SuspendLayout()
        CType(Me.Block4DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Block5TabPage.SuspendLayout()
        CType(Me.Block5DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Block6TabPage.SuspendLayout()
        CType(Me.Block6DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Block7TabPage.SuspendLayout()
        CType(Me.Block7DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Block9TabPage.SuspendLayout()
        CType(Me.Block9DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Block10TabPage.SuspendLayout()
        CType(Me.Block10DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelerror2.SuspendLayout()
        Me.MainTableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Block8TabPage
        '
        Me.Block8TabPage.Controls.Add(Me.Block8DataGridView)
        Me.Block8TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Block8TabPage.Name = "Block8TabPage"
        Me.Block8TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Block8TabPage.Size = New System.Drawing.Size(608, 376)
        Me.Block8TabPage.TabIndex = 8
        Me.Block8TabPage.Text = "Block 8"
        Me.Block8TabPage.UseVisualStyleBackColor = True
        '
        'Block8DataGridView
        '
        Me.Block8DataGridView.AllowUserToAddRows = False
        Me.Block8DataGridView.AllowUserToDeleteRows = False
        Me.Block8DataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Block8DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Block8DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Block8DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Block8fieldIDColumn, Me.Block8fieldNameColumn, Me.Block8ValueColumn, Me.Block8WriteColumn, Me.Block8AXSFieldColumn, Me.Block8MbusFAdd, Me.Block8RawDataColumn, Me.Block8BlockNumColumn})
        Me.Block8DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block8DataGridView.Location = New System.Drawing.Point(3, 3)
        Me.Block8DataGridView.Name = "Block8DataGridView"
        Me.Block8DataGridView.Size = New System.Drawing.Size(602, 370)
        Me.Block8DataGridView.TabIndex = 8
        '
        'Block8fieldIDColumn
        '
        Me.Block8fieldIDColumn.HeaderText = "ID"
        Me.Block8fieldIDColumn.Name = "Block8fieldIDColumn"
        Me.Block8fieldIDColumn.ReadOnly = True
        Me.Block8fieldIDColumn.Width = 50
        '
        'Block8fieldNameColumn
        '
        Me.Block8fieldNameColumn.HeaderText = "Field"
        Me.Block8fieldNameColumn.MinimumWidth = 250
        Me.Block8fieldNameColumn.Name = "Block8fieldNameColumn"
        Me.Block8fieldNameColumn.ReadOnly = True
        Me.Block8fieldNameColumn.Width = 250
        '
        'Block8ValueColumn
        '
        Me.Block8ValueColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.Block8ValueColumn.HeaderText = "Value"
        Me.Block8ValueColumn.MinimumWidth = 100
        Me.Block8ValueColumn.Name = "Block8ValueColumn"
        Me.Block8ValueColumn.ReadOnly = True
        '
        'Block8WriteColumn
        '
        Me.Block8WriteColumn.HeaderText = "WriteNewValue"
        Me.Block8WriteColumn.Name = "Block8WriteColumn"
        Me.Block8WriteColumn.ReadOnly = True
        Me.Block8WriteColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Block8WriteColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Block8AXSFieldColumn
        '
        Me.Block8AXSFieldColumn.HeaderText = "AXS Field #"
        Me.Block8AXSFieldColumn.Name = "Block8AXSFieldColumn"
        Me.Block8AXSFieldColumn.ReadOnly = True
        Me.Block8AXSFieldColumn.Width = 87
        '
        'Block8MbusFAdd
        '
        Me.Block8MbusFAdd.HeaderText = "MbusStartAdd"
        Me.Block8MbusFAdd.Name = "Block8MbusFAdd"
        '
        'Block8RawDataColumn
        '
        Me.Block8RawDataColumn.HeaderText = "RawData"
        Me.Block8RawDataColumn.Name = "Block8RawDataColumn"
        Me.Block8RawDataColumn.ReadOnly = True
        '
        'Block8BlockNumColumn
        '
        Me.Block8BlockNumColumn.HeaderText = "BlockNumb"
        Me.Block8BlockNumColumn.Name = "Block8BlockNumColumn"
        Me.Block8BlockNumColumn.ReadOnly = True
        '
        'TableLayoutPanelAxsButtons1
        '
        TableLayoutPanelAxsButtons1.BackColor = System.Drawing.Color.Transparent
        TableLayoutPanelAxsButtons1.ColumnCount = 4
        TableLayoutPanelAxsButtons1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        TableLayoutPanelAxsButtons1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        TableLayoutPanelAxsButtons1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        TableLayoutPanelAxsButtons1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        TableLayoutPanelAxsButtons1.Controls.Add(Me.ButtonGetActiveAxsTabfields, 3, 0)
        TableLayoutPanelAxsButtons1.Controls.Add(Me.ButtonUpdateAllAxsfields, 2, 0)
        TableLayoutPanelAxsButtons1.Controls.Add(Me.ButtonGetAxsBlockInfo, 1, 0)
        TableLayoutPanelAxsButtons1.Controls.Add(Me.AxsIpSettingsButton, 0, 0)
        TableLayoutPanelAxsButtons1.Location = New System.Drawing.Point(7, 10)
        TableLayoutPanelAxsButtons1.Margin = New System.Windows.Forms.Padding(5)
        TableLayoutPanelAxsButtons1.Name = "TableLayoutPanelAxsButtons1"
        TableLayoutPanelAxsButtons1.RowCount = 1
        TableLayoutPanelAxsButtons1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanelAxsButtons1.Size = New System.Drawing.Size(587, 25)
        TableLayoutPanelAxsButtons1.TabIndex = 0
        '
        'ButtonGetActiveAxsTabfields
        '
        Me.ButtonGetActiveAxsTabfields.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGetActiveAxsTabfields.BackColor = System.Drawing.Color.AliceBlue
        Me.ButtonGetActiveAxsTabfields.Location = New System.Drawing.Point(408, 3)
        Me.ButtonGetActiveAxsTabfields.Name = "ButtonGetActiveAxsTabfields"
        Me.ButtonGetActiveAxsTabfields.Size = New System.Drawing.Size(176, 19)
        Me.ButtonGetActiveAxsTabfields.TabIndex = 1
        Me.ButtonGetActiveAxsTabfields.Text = "Get/Update Active Tab fields"
        Me.ToolTipConnect.SetToolTip(Me.ButtonGetActiveAxsTabfields, "Get Data For Active Tab")
        Me.ButtonGetActiveAxsTabfields.UseVisualStyleBackColor = False
        '
        'ButtonUpdateAllAxsfields
        '
        Me.ButtonUpdateAllAxsfields.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonUpdateAllAxsfields.BackColor = System.Drawing.Color.AliceBlue
        Me.ButtonUpdateAllAxsfields.Location = New System.Drawing.Point(231, 3)
        Me.ButtonUpdateAllAxsfields.Name = "ButtonUpdateAllAxsfields"
        Me.ButtonUpdateAllAxsfields.Size = New System.Drawing.Size(171, 19)
        Me.ButtonUpdateAllAxsfields.TabIndex = 0
        Me.ButtonUpdateAllAxsfields.Text = "Get/Update All Block fields"
        Me.ToolTipConnect.SetToolTip(Me.ButtonUpdateAllAxsfields, "Get Data For All Tab")
        Me.ButtonUpdateAllAxsfields.UseVisualStyleBackColor = False
        '
        'ButtonGetAxsBlockInfo
        '
        Me.ButtonGetAxsBlockInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonGetAxsBlockInfo.BackColor = System.Drawing.Color.AliceBlue
        Me.ButtonGetAxsBlockInfo.Location = New System.Drawing.Point(98, 3)
        Me.ButtonGetAxsBlockInfo.Name = "ButtonGetAxsBlockInfo"
        Me.ButtonGetAxsBlockInfo.Size = New System.Drawing.Size(127, 19)
        Me.ButtonGetAxsBlockInfo.TabIndex = 2
        Me.ButtonGetAxsBlockInfo.Text = "Get AXS Block Info"
        Me.ToolTipConnect.SetToolTip(Me.ButtonGetAxsBlockInfo, "Get Devices")
        Me.ButtonGetAxsBlockInfo.UseCompatibleTextRendering = True
        Me.ButtonGetAxsBlockInfo.UseVisualStyleBackColor = False
        '
        'AxsIpSettingsButton
        '
        Me.AxsIpSettingsButton.BackColor = System.Drawing.Color.AliceBlue
        Me.AxsIpSettingsButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AxsIpSettingsButton.Location = New System.Drawing.Point(3, 3)
        Me.AxsIpSettingsButton.Name = "AxsIpSettingsButton"
        Me.AxsIpSettingsButton.Size = New System.Drawing.Size(89, 19)
        Me.AxsIpSettingsButton.TabIndex = 3
        Me.AxsIpSettingsButton.Text = "Set  IP + Port"
        Me.ToolTipConnect.SetToolTip(Me.AxsIpSettingsButton, "Set AXS IP + Port Address")
        Me.AxsIpSettingsButton.UseVisualStyleBackColor = False
        '
        'MainTabControl1
        '
        Me.MainTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MainTabControl1.Controls.Add(Me.ClassicMainTabPage1)
        Me.MainTabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.MainTabControl1.Controls.Add(Me.OutbackMainTabPage2)
        Me.MainTabControl1.ItemSize = New System.Drawing.Size(127, 19)
        Me.MainTabControl1.Location = New System.Drawing.Point(0, 46)
        Me.MainTabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.MainTabControl1.Name = "MainTabControl1"
        Me.MainTabControl1.Padding = New System.Drawing.Point(6, 0)
        Me.MainTabControl1.SelectedIndex = 0
        Me.MainTabControl1.Size = New System.Drawing.Size(630, 482)
        Me.MainTabControl1.TabIndex = 3
        '
        'ClassicMainTabPage1
        '
        Me.ClassicMainTabPage1.Controls.Add(Me.TableLayoutPanel3)
        Me.ClassicMainTabPage1.Location = New System.Drawing.Point(4, 23)
        Me.ClassicMainTabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.ClassicMainTabPage1.Name = "ClassicMainTabPage1"
        Me.ClassicMainTabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.ClassicMainTabPage1.Size = New System.Drawing.Size(622, 455)
        Me.ClassicMainTabPage1.TabIndex = 0
        Me.ClassicMainTabPage1.Text = "Midnite Classic Charge Controler            "
        Me.ClassicMainTabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel3.BackgroundImage = My.Resources.Resources.Bluetool1
        Me.TableLayoutPanel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanelClassicHeader3, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.ClassicFeildTabControl1, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(616, 449)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'TableLayoutPanelClassicHeader3
        '
        Me.TableLayoutPanelClassicHeader3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelClassicHeader3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelClassicHeader3.BackgroundImage = My.Resources.Resources.Bluetool
        Me.TableLayoutPanelClassicHeader3.ColumnCount = 3
        Me.TableLayoutPanelClassicHeader3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelClassicHeader3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelClassicHeader3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelClassicHeader3.Controls.Add(Me.ClassicTabIpSetButton, 0, 0)
        Me.TableLayoutPanelClassicHeader3.Controls.Add(Me.GetClassicDataButton2, 1, 0)
        Me.TableLayoutPanelClassicHeader3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanelClassicHeader3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelClassicHeader3.Name = "TableLayoutPanelClassicHeader3"
        Me.TableLayoutPanelClassicHeader3.RowCount = 1
        Me.TableLayoutPanelClassicHeader3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelClassicHeader3.Size = New System.Drawing.Size(616, 41)
        Me.TableLayoutPanelClassicHeader3.TabIndex = 1
        '
        'ClassicTabIpSetButton
        '
        Me.ClassicTabIpSetButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ClassicTabIpSetButton.BackColor = System.Drawing.Color.AliceBlue
        Me.ClassicTabIpSetButton.ForeColor = System.Drawing.Color.Black
        Me.ClassicTabIpSetButton.Location = New System.Drawing.Point(10, 10)
        Me.ClassicTabIpSetButton.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.ClassicTabIpSetButton.Name = "ClassicTabIpSetButton"
        Me.ClassicTabIpSetButton.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ClassicTabIpSetButton.Size = New System.Drawing.Size(125, 20)
        Me.ClassicTabIpSetButton.TabIndex = 0
        Me.ClassicTabIpSetButton.Text = "Set IP and Port"
        Me.ToolTipConnect.SetToolTip(Me.ClassicTabIpSetButton, "Set Classic  IP and Port")
        Me.ClassicTabIpSetButton.UseVisualStyleBackColor = False
        '
        'GetClassicDataButton2
        '
        Me.GetClassicDataButton2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.GetClassicDataButton2.BackColor = System.Drawing.Color.AliceBlue
        Me.GetClassicDataButton2.ForeColor = System.Drawing.Color.Black
        Me.GetClassicDataButton2.Location = New System.Drawing.Point(158, 10)
        Me.GetClassicDataButton2.Margin = New System.Windows.Forms.Padding(20, 3, 3, 3)
        Me.GetClassicDataButton2.Name = "GetClassicDataButton2"
        Me.GetClassicDataButton2.Size = New System.Drawing.Size(137, 20)
        Me.GetClassicDataButton2.TabIndex = 1
        Me.GetClassicDataButton2.Text = "Get Classic Data"
        Me.ToolTipConnect.SetToolTip(Me.GetClassicDataButton2, "Get/Update All Fields")
        Me.GetClassicDataButton2.UseVisualStyleBackColor = False
        '
        'ClassicFeildTabControl1
        '
        Me.ClassicFeildTabControl1.Controls.Add(Me.ClassicBasiclInfoTab)
        Me.ClassicFeildTabControl1.Controls.Add(Me.ClassicStatusTab)
        Me.ClassicFeildTabControl1.Controls.Add(Me.ClassicSettingsTab)
        Me.ClassicFeildTabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.ClassicFeildTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClassicFeildTabControl1.Location = New System.Drawing.Point(0, 44)
        Me.ClassicFeildTabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.ClassicFeildTabControl1.Name = "ClassicFeildTabControl1"
        Me.ClassicFeildTabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.ClassicFeildTabControl1.SelectedIndex = 0
        Me.ClassicFeildTabControl1.Size = New System.Drawing.Size(616, 405)
        Me.ClassicFeildTabControl1.TabIndex = 0
        '
        'ClassicBasiclInfoTab
        '
        Me.ClassicBasiclInfoTab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClassicBasiclInfoTab.Controls.Add(Me.Classic1DataGridView)
        Me.ClassicBasiclInfoTab.Location = New System.Drawing.Point(4, 22)
        Me.ClassicBasiclInfoTab.Name = "ClassicBasiclInfoTab"
        Me.ClassicBasiclInfoTab.Size = New System.Drawing.Size(608, 379)
        Me.ClassicBasiclInfoTab.TabIndex = 0
        Me.ClassicBasiclInfoTab.Text = "   Classic Basic Info  "
        Me.ClassicBasiclInfoTab.UseVisualStyleBackColor = True
        '
        'Classic1DataGridView
        '
        Me.Classic1DataGridView.AllowUserToAddRows = False
        Me.Classic1DataGridView.AllowUserToDeleteRows = False
        Me.Classic1DataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Classic1DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Classic1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Classic1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CT1IDDataGridViewColumn1, Me.CT1FeildDataGridViewColumn2, Me.CT1ValueDataGridViewColumn3, Me.CT1WriteDataGridViewColumn4, Me.CT1MFieldDataGridViewColumn5, Me.CT1MbusDataGridViewColumn6, Me.CT1RawDatDataGridViewColumn7})
        Me.Classic1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Classic1DataGridView.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Classic1DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Classic1DataGridView.Name = "Classic1DataGridView"
        Me.Classic1DataGridView.ReadOnly = True
        Me.Classic1DataGridView.Size = New System.Drawing.Size(608, 379)
        Me.Classic1DataGridView.TabIndex = 4
        '
        'CT1IDDataGridViewColumn1
        '
        Me.CT1IDDataGridViewColumn1.HeaderText = "ID"
        Me.CT1IDDataGridViewColumn1.Name = "CT1IDDataGridViewColumn1"
        Me.CT1IDDataGridViewColumn1.ReadOnly = True
        Me.CT1IDDataGridViewColumn1.Width = 25
        '
        'CT1FeildDataGridViewColumn2
        '
        Me.CT1FeildDataGridViewColumn2.HeaderText = "Field"
        Me.CT1FeildDataGridViewColumn2.MinimumWidth = 150
        Me.CT1FeildDataGridViewColumn2.Name = "CT1FeildDataGridViewColumn2"
        Me.CT1FeildDataGridViewColumn2.ReadOnly = True
        Me.CT1FeildDataGridViewColumn2.Width = 150
        '
        'CT1ValueDataGridViewColumn3
        '
        Me.CT1ValueDataGridViewColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.CT1ValueDataGridViewColumn3.HeaderText = "Value"
        Me.CT1ValueDataGridViewColumn3.MinimumWidth = 250
        Me.CT1ValueDataGridViewColumn3.Name = "CT1ValueDataGridViewColumn3"
        Me.CT1ValueDataGridViewColumn3.ReadOnly = True
        Me.CT1ValueDataGridViewColumn3.Width = 250
        '
        'CT1WriteDataGridViewColumn4
        '
        Me.CT1WriteDataGridViewColumn4.HeaderText = "WriteNewValue"
        Me.CT1WriteDataGridViewColumn4.Name = "CT1WriteDataGridViewColumn4"
        Me.CT1WriteDataGridViewColumn4.ReadOnly = True
        Me.CT1WriteDataGridViewColumn4.Visible = False
        '
        'CT1MFieldDataGridViewColumn5
        '
        Me.CT1MFieldDataGridViewColumn5.HeaderText = "MasterField"
        Me.CT1MFieldDataGridViewColumn5.Name = "CT1MFieldDataGridViewColumn5"
        Me.CT1MFieldDataGridViewColumn5.ReadOnly = True
        Me.CT1MFieldDataGridViewColumn5.Visible = False
        Me.CT1MFieldDataGridViewColumn5.Width = 10
        '
        'CT1MbusDataGridViewColumn6
        '
        Me.CT1MbusDataGridViewColumn6.HeaderText = "MbusStartAdd"
        Me.CT1MbusDataGridViewColumn6.Name = "CT1MbusDataGridViewColumn6"
        Me.CT1MbusDataGridViewColumn6.ReadOnly = True
        Me.CT1MbusDataGridViewColumn6.Visible = False
        Me.CT1MbusDataGridViewColumn6.Width = 10
        '
        'CT1RawDatDataGridViewColumn7
        '
        Me.CT1RawDatDataGridViewColumn7.HeaderText = "RawData"
        Me.CT1RawDatDataGridViewColumn7.Name = "CT1RawDatDataGridViewColumn7"
        Me.CT1RawDatDataGridViewColumn7.ReadOnly = True
        Me.CT1RawDatDataGridViewColumn7.Visible = False
        '
        'ClassicStatusTab
        '
        Me.ClassicStatusTab.Controls.Add(Me.Classic2DataGridView)
        Me.ClassicStatusTab.Location = New System.Drawing.Point(4, 22)
        Me.ClassicStatusTab.Name = "ClassicStatusTab"
        Me.ClassicStatusTab.Size = New System.Drawing.Size(608, 379)
        Me.ClassicStatusTab.TabIndex = 1
        Me.ClassicStatusTab.Text = "   Classic Status   "
        Me.ClassicStatusTab.UseVisualStyleBackColor = True
        '
        'Classic2DataGridView
        '
        Me.Classic2DataGridView.AllowUserToAddRows = False
        Me.Classic2DataGridView.AllowUserToDeleteRows = False
        Me.Classic2DataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Classic2DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Classic2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Classic2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CT2IDDataGridViewColumn1, Me.CT2FeildDataGridViewColumn2, Me.CT2ValueDataGridViewColumn3, Me.CT2WriteDataGridViewButtonColumn4, Me.CT2MFieldDataGridViewColumn5, Me.CT2MbusDataGridViewColumn6, Me.CT2RawDatDataGridViewColumn7})
        Me.Classic2DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Classic2DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Classic2DataGridView.Name = "Classic2DataGridView"
        Me.Classic2DataGridView.ReadOnly = True
        Me.Classic2DataGridView.Size = New System.Drawing.Size(608, 379)
        Me.Classic2DataGridView.TabIndex = 4
        '
        'CT2IDDataGridViewColumn1
        '
        Me.CT2IDDataGridViewColumn1.HeaderText = "ID"
        Me.CT2IDDataGridViewColumn1.Name = "CT2IDDataGridViewColumn1"
        Me.CT2IDDataGridViewColumn1.ReadOnly = True
        Me.CT2IDDataGridViewColumn1.Width = 25
        '
        'CT2FeildDataGridViewColumn2
        '
        Me.CT2FeildDataGridViewColumn2.HeaderText = "Field"
        Me.CT2FeildDataGridViewColumn2.MinimumWidth = 150
        Me.CT2FeildDataGridViewColumn2.Name = "CT2FeildDataGridViewColumn2"
        Me.CT2FeildDataGridViewColumn2.ReadOnly = True
        Me.CT2FeildDataGridViewColumn2.Width = 150
        '
        'CT2ValueDataGridViewColumn3
        '
        Me.CT2ValueDataGridViewColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.CT2ValueDataGridViewColumn3.HeaderText = "Value"
        Me.CT2ValueDataGridViewColumn3.MinimumWidth = 250
        Me.CT2ValueDataGridViewColumn3.Name = "CT2ValueDataGridViewColumn3"
        Me.CT2ValueDataGridViewColumn3.ReadOnly = True
        Me.CT2ValueDataGridViewColumn3.Width = 250
        '
        'CT2WriteDataGridViewButtonColumn4
        '
        Me.CT2WriteDataGridViewButtonColumn4.HeaderText = "WriteNewValue"
        Me.CT2WriteDataGridViewButtonColumn4.Name = "CT2WriteDataGridViewButtonColumn4"
        Me.CT2WriteDataGridViewButtonColumn4.ReadOnly = True
        Me.CT2WriteDataGridViewButtonColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CT2WriteDataGridViewButtonColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CT2WriteDataGridViewButtonColumn4.Visible = False
        '
        'CT2MFieldDataGridViewColumn5
        '
        Me.CT2MFieldDataGridViewColumn5.HeaderText = "MasterField"
        Me.CT2MFieldDataGridViewColumn5.Name = "CT2MFieldDataGridViewColumn5"
        Me.CT2MFieldDataGridViewColumn5.ReadOnly = True
        Me.CT2MFieldDataGridViewColumn5.Visible = False
        Me.CT2MFieldDataGridViewColumn5.Width = 87
        '
        'CT2MbusDataGridViewColumn6
        '
        Me.CT2MbusDataGridViewColumn6.HeaderText = "MbusStartAdd"
        Me.CT2MbusDataGridViewColumn6.Name = "CT2MbusDataGridViewColumn6"
        Me.CT2MbusDataGridViewColumn6.ReadOnly = True
        Me.CT2MbusDataGridViewColumn6.Visible = False
        '
        'CT2RawDatDataGridViewColumn7
        '
        Me.CT2RawDatDataGridViewColumn7.HeaderText = "RawData"
        Me.CT2RawDatDataGridViewColumn7.Name = "CT2RawDatDataGridViewColumn7"
        Me.CT2RawDatDataGridViewColumn7.ReadOnly = True
        Me.CT2RawDatDataGridViewColumn7.Visible = False
        '
        'ClassicSettingsTab
        '
        Me.ClassicSettingsTab.Controls.Add(Me.Classic3DataGridView)
        Me.ClassicSettingsTab.Location = New System.Drawing.Point(4, 22)
        Me.ClassicSettingsTab.Name = "ClassicSettingsTab"
        Me.ClassicSettingsTab.Size = New System.Drawing.Size(608, 379)
        Me.ClassicSettingsTab.TabIndex = 2
        Me.ClassicSettingsTab.Text = "   Classic Settings   "
        Me.ClassicSettingsTab.UseVisualStyleBackColor = True
        '
        'Classic3DataGridView
        '
        Me.Classic3DataGridView.AllowUserToAddRows = False
        Me.Classic3DataGridView.AllowUserToDeleteRows = False
        Me.Classic3DataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Classic3DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Classic3DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Classic3DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CT3IDDataGridViewColumn1, Me.CT3FeildDataGridViewColumn2, Me.CT3ValueDataGridViewColumn3, Me.CT3WriteDataGridViewButtonColumn4, Me.CT3MFieldDataGridViewColumn5, Me.CT3MbusDataGridViewColumn6, Me.CT3RawDatDataGridViewCollumn7})
        Me.Classic3DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Classic3DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Classic3DataGridView.Name = "Classic3DataGridView"
        Me.Classic3DataGridView.ReadOnly = True
        Me.Classic3DataGridView.Size = New System.Drawing.Size(608, 379)
        Me.Classic3DataGridView.TabIndex = 4
        '
        'CT3IDDataGridViewColumn1
        '
        Me.CT3IDDataGridViewColumn1.HeaderText = "ID"
        Me.CT3IDDataGridViewColumn1.Name = "CT3IDDataGridViewColumn1"
        Me.CT3IDDataGridViewColumn1.ReadOnly = True
        Me.CT3IDDataGridViewColumn1.Width = 25
        '
        'CT3FeildDataGridViewColumn2
        '
        Me.CT3FeildDataGridViewColumn2.HeaderText = "Field"
        Me.CT3FeildDataGridViewColumn2.MinimumWidth = 150
        Me.CT3FeildDataGridViewColumn2.Name = "CT3FeildDataGridViewColumn2"
        Me.CT3FeildDataGridViewColumn2.ReadOnly = True
        Me.CT3FeildDataGridViewColumn2.Width = 150
        '
        'CT3ValueDataGridViewColumn3
        '
        Me.CT3ValueDataGridViewColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.CT3ValueDataGridViewColumn3.HeaderText = "Value"
        Me.CT3ValueDataGridViewColumn3.MinimumWidth = 100
        Me.CT3ValueDataGridViewColumn3.Name = "CT3ValueDataGridViewColumn3"
        Me.CT3ValueDataGridViewColumn3.ReadOnly = True
        '
        'CT3WriteDataGridViewButtonColumn4
        '
        Me.CT3WriteDataGridViewButtonColumn4.HeaderText = "WriteNewValue"
        Me.CT3WriteDataGridViewButtonColumn4.Name = "CT3WriteDataGridViewButtonColumn4"
        Me.CT3WriteDataGridViewButtonColumn4.ReadOnly = True
        Me.CT3WriteDataGridViewButtonColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CT3WriteDataGridViewButtonColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'CT3MFieldDataGridViewColumn5
        '
        Me.CT3MFieldDataGridViewColumn5.HeaderText = "MasterField"
        Me.CT3MFieldDataGridViewColumn5.Name = "CT3MFieldDataGridViewColumn5"
        Me.CT3MFieldDataGridViewColumn5.ReadOnly = True
        Me.CT3MFieldDataGridViewColumn5.Width = 87
        '
        'CT3MbusDataGridViewColumn6
        '
        Me.CT3MbusDataGridViewColumn6.HeaderText = "MbusStartAdd"
        Me.CT3MbusDataGridViewColumn6.Name = "CT3MbusDataGridViewColumn6"
        Me.CT3MbusDataGridViewColumn6.ReadOnly = True
        '
        'CT3RawDatDataGridViewCollumn7
        '
        Me.CT3RawDatDataGridViewCollumn7.HeaderText = "RawData"
        Me.CT3RawDatDataGridViewCollumn7.Name = "CT3RawDatDataGridViewCollumn7"
        Me.CT3RawDatDataGridViewCollumn7.ReadOnly = True
        '
        'OutbackMainTabPage2
        '
        Me.OutbackMainTabPage2.Controls.Add(Me.TableLayoutPanel2)
        Me.OutbackMainTabPage2.Location = New System.Drawing.Point(4, 23)
        Me.OutbackMainTabPage2.Name = "OutbackMainTabPage2"
        Me.OutbackMainTabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.OutbackMainTabPage2.Size = New System.Drawing.Size(622, 455)
        Me.OutbackMainTabPage2.TabIndex = 1
        Me.OutbackMainTabPage2.Text = "      OutBack AXS     "
        Me.OutbackMainTabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackgroundImage = My.Resources.Resources.Bluetool1
        Me.TableLayoutPanel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.outbackTopPanel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.AxsDataTabControl1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(616, 449)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'outbackTopPanel1
        '
        Me.outbackTopPanel1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.outbackTopPanel1.BackgroundImage = My.Resources.Resources.Bluetool
        Me.outbackTopPanel1.Controls.Add(TableLayoutPanelAxsButtons1)
        Me.outbackTopPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.outbackTopPanel1.Location = New System.Drawing.Point(0, 0)
        Me.outbackTopPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.outbackTopPanel1.Name = "outbackTopPanel1"
        Me.outbackTopPanel1.Size = New System.Drawing.Size(616, 44)
        Me.outbackTopPanel1.TabIndex = 3
        '
        'AxsDataTabControl1
        '
        Me.AxsDataTabControl1.Controls.Add(Me.BlockListTabPage)
        Me.AxsDataTabControl1.Controls.Add(Me.Block1TabPage)
        Me.AxsDataTabControl1.Controls.Add(Me.Block2TabPage)
        Me.AxsDataTabControl1.Controls.Add(Me.Block3TabPage)
        Me.AxsDataTabControl1.Controls.Add(Me.Block4TabPage)
        Me.AxsDataTabControl1.Controls.Add(Me.Block5TabPage)
        Me.AxsDataTabControl1.Controls.Add(Me.Block6TabPage)
        Me.AxsDataTabControl1.Controls.Add(Me.Block7TabPage)
        Me.AxsDataTabControl1.Controls.Add(Me.Block8TabPage)
        Me.AxsDataTabControl1.Controls.Add(Me.Block9TabPage)
        Me.AxsDataTabControl1.Controls.Add(Me.Block10TabPage)
        Me.AxsDataTabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.AxsDataTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxsDataTabControl1.Location = New System.Drawing.Point(0, 44)
        Me.AxsDataTabControl1.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.AxsDataTabControl1.Multiline = True
        Me.AxsDataTabControl1.Name = "AxsDataTabControl1"
        Me.AxsDataTabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.AxsDataTabControl1.SelectedIndex = 0
        Me.AxsDataTabControl1.Size = New System.Drawing.Size(616, 402)
        Me.AxsDataTabControl1.TabIndex = 6
        '
        'BlockListTabPage
        '
        Me.BlockListTabPage.BackColor = System.Drawing.SystemColors.Control
        Me.BlockListTabPage.Controls.Add(Me.DevBlockTableDataGridView)
        Me.BlockListTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BlockListTabPage.Name = "BlockListTabPage"
        Me.BlockListTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.BlockListTabPage.Size = New System.Drawing.Size(608, 376)
        Me.BlockListTabPage.TabIndex = 0
        Me.BlockListTabPage.Text = " Device  Block List "
        Me.BlockListTabPage.UseVisualStyleBackColor = True
        '
        'DevBlockTableDataGridView
        '
        Me.DevBlockTableDataGridView.AllowUserToAddRows = False
        Me.DevBlockTableDataGridView.AllowUserToDeleteRows = False
        Me.DevBlockTableDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DevBlockTableDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DevBlockTableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DevBlockTableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BlockNumbColumn1, Me.DeviceIdNumbColumn2, Me.DeviceNameColumn3, Me.StartAddressColumn4, Me.AxsEndAddColumn5, Me.FieldsInBlockColumn6})
        Me.DevBlockTableDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DevBlockTableDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.DevBlockTableDataGridView.Name = "DevBlockTableDataGridView"
        Me.DevBlockTableDataGridView.Size = New System.Drawing.Size(602, 370)
        Me.DevBlockTableDataGridView.TabIndex = 0
        '
        'BlockNumbColumn1
        '
        Me.BlockNumbColumn1.HeaderText = "Block"
        Me.BlockNumbColumn1.Name = "BlockNumbColumn1"
        Me.BlockNumbColumn1.ReadOnly = True
        Me.BlockNumbColumn1.Width = 50
        '
        'DeviceIdNumbColumn2
        '
        Me.DeviceIdNumbColumn2.HeaderText = "Device ID #"
        Me.DeviceIdNumbColumn2.Name = "DeviceIdNumbColumn2"
        Me.DeviceIdNumbColumn2.ReadOnly = True
        Me.DeviceIdNumbColumn2.Width = 75
        '
        'DeviceNameColumn3
        '
        Me.DeviceNameColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DeviceNameColumn3.HeaderText = "Device Name"
        Me.DeviceNameColumn3.MinimumWidth = 225
        Me.DeviceNameColumn3.Name = "DeviceNameColumn3"
        Me.DeviceNameColumn3.ReadOnly = True
        Me.DeviceNameColumn3.Width = 225
        '
        'StartAddressColumn4
        '
        Me.StartAddressColumn4.HeaderText = "Axs Start Address"
        Me.StartAddressColumn4.Name = "StartAddressColumn4"
        Me.StartAddressColumn4.ReadOnly = True
        Me.StartAddressColumn4.Width = 50
        '
        'AxsEndAddColumn5
        '
        Me.AxsEndAddColumn5.HeaderText = "Axs End Address"
        Me.AxsEndAddColumn5.Name = "AxsEndAddColumn5"
        Me.AxsEndAddColumn5.ReadOnly = True
        Me.AxsEndAddColumn5.Width = 50
        '
        'FieldsInBlockColumn6
        '
        Me.FieldsInBlockColumn6.HeaderText = "Fields In Block"
        Me.FieldsInBlockColumn6.Name = "FieldsInBlockColumn6"
        Me.FieldsInBlockColumn6.ReadOnly = True
        Me.FieldsInBlockColumn6.Width = 50
        '
        'Block1TabPage
        '
        Me.Block1TabPage.Controls.Add(Me.Block1DataGridView)
        Me.Block1TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Block1TabPage.Name = "Block1TabPage"
        Me.Block1TabPage.Size = New System.Drawing.Size(608, 376)
        Me.Block1TabPage.TabIndex = 1
        Me.Block1TabPage.Text = "Block 1"
        Me.Block1TabPage.UseVisualStyleBackColor = True
        '
        'Block1DataGridView
        '
        Me.Block1DataGridView.AllowUserToAddRows = False
        Me.Block1DataGridView.AllowUserToDeleteRows = False
        Me.Block1DataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Block1DataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Block1DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Block1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Block1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Block1FieldIDColumn, Me.Block1FieldNameColumn, Me.Block1ValueColumn, Me.Block1WriteColumn, Me.Block1AXSFieldColumn, Me.Block1MbusFAdd, Me.Block1RawDataColumn, Me.Block1BlockNumColumn})
        Me.Block1DataGridView.Location = New System.Drawing.Point(3, 3)
        Me.Block1DataGridView.Name = "Block1DataGridView"
        Me.Block1DataGridView.Size = New System.Drawing.Size(602, 370)
        Me.Block1DataGridView.TabIndex = 1
        '
        'Block1FieldIDColumn
        '
        Me.Block1FieldIDColumn.HeaderText = "ID"
        Me.Block1FieldIDColumn.Name = "Block1FieldIDColumn"
        Me.Block1FieldIDColumn.ReadOnly = True
        Me.Block1FieldIDColumn.Width = 50
        '
        'Block1FieldNameColumn
        '
        Me.Block1FieldNameColumn.HeaderText = "Field"
        Me.Block1FieldNameColumn.MinimumWidth = 250
        Me.Block1FieldNameColumn.Name = "Block1FieldNameColumn"
        Me.Block1FieldNameColumn.ReadOnly = True
        Me.Block1FieldNameColumn.Width = 250
        '
        'Block1ValueColumn
        '
        Me.Block1ValueColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.Block1ValueColumn.HeaderText = "Value"
        Me.Block1ValueColumn.MinimumWidth = 100
        Me.Block1ValueColumn.Name = "Block1ValueColumn"
        Me.Block1ValueColumn.ReadOnly = True
        '
        'Block1WriteColumn
        '
        Me.Block1WriteColumn.HeaderText = "WriteNewValue"
        Me.Block1WriteColumn.Name = "Block1WriteColumn"
        Me.Block1WriteColumn.ReadOnly = True
        Me.Block1WriteColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Block1WriteColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Block1AXSFieldColumn
        '
        Me.Block1AXSFieldColumn.HeaderText = "AXS Field #"
        Me.Block1AXSFieldColumn.Name = "Block1AXSFieldColumn"
        Me.Block1AXSFieldColumn.ReadOnly = True
        Me.Block1AXSFieldColumn.Width = 87
        '
        'Block1MbusFAdd
        '
        Me.Block1MbusFAdd.HeaderText = "MbusStartAdd"
        Me.Block1MbusFAdd.Name = "Block1MbusFAdd"
        '
        'Block1RawDataColumn
        '
        Me.Block1RawDataColumn.HeaderText = "RawData"
        Me.Block1RawDataColumn.Name = "Block1RawDataColumn"
        '
        'Block1BlockNumColumn
        '
        Me.Block1BlockNumColumn.HeaderText = "BlockNum"
        Me.Block1BlockNumColumn.Name = "Block1BlockNumColumn"
        Me.Block1BlockNumColumn.ReadOnly = True
        '
        'Block2TabPage
        '
        Me.Block2TabPage.Controls.Add(Me.Block2DataGridView)
        Me.Block2TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Block2TabPage.Name = "Block2TabPage"
        Me.Block2TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Block2TabPage.Size = New System.Drawing.Size(608, 376)
        Me.Block2TabPage.TabIndex = 2
        Me.Block2TabPage.Text = "Block 2"
        Me.Block2TabPage.UseVisualStyleBackColor = True
        '
        'Block2DataGridView
        '
        Me.Block2DataGridView.AllowUserToAddRows = False
        Me.Block2DataGridView.AllowUserToDeleteRows = False
        Me.Block2DataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Block2DataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Block2DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Block2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Block2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Block2FieldIDColumn, Me.Block2FieldNameColumn, Me.Block2ValueColumn, Me.Block2WriteColumn, Me.Block2AXSFieldColumn, Me.Block2MbusFAdd, Me.Block2RawDataColumn, Me.Block2BlockNumColumn})
        Me.Block2DataGridView.Location = New System.Drawing.Point(3, 3)
        Me.Block2DataGridView.Margin = New System.Windows.Forms.Padding(0)
        Me.Block2DataGridView.Name = "Block2DataGridView"
        Me.Block2DataGridView.Size = New System.Drawing.Size(602, 370)
        Me.Block2DataGridView.TabIndex = 2
        '
        'Block2FieldIDColumn
        '
        Me.Block2FieldIDColumn.HeaderText = "ID"
        Me.Block2FieldIDColumn.Name = "Block2FieldIDColumn"
        Me.Block2FieldIDColumn.ReadOnly = True
        Me.Block2FieldIDColumn.Width = 50
        '
        'Block2FieldNameColumn
        '
        Me.Block2FieldNameColumn.HeaderText = "Field"
        Me.Block2FieldNameColumn.MinimumWidth = 250
        Me.Block2FieldNameColumn.Name = "Block2FieldNameColumn"
        Me.Block2FieldNameColumn.ReadOnly = True
        Me.Block2FieldNameColumn.Width = 250
        '
        'Block2ValueColumn
        '
        Me.Block2ValueColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.Block2ValueColumn.HeaderText = "Value"
        Me.Block2ValueColumn.MinimumWidth = 100
        Me.Block2ValueColumn.Name = "Block2ValueColumn"
        Me.Block2ValueColumn.ReadOnly = True
        '
        'Block2WriteColumn
        '
        Me.Block2WriteColumn.HeaderText = "WriteNewValue"
        Me.Block2WriteColumn.Name = "Block2WriteColumn"
        Me.Block2WriteColumn.ReadOnly = True
        Me.Block2WriteColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Block2WriteColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Block2AXSFieldColumn
        '
        Me.Block2AXSFieldColumn.HeaderText = "AXS Field #"
        Me.Block2AXSFieldColumn.Name = "Block2AXSFieldColumn"
        Me.Block2AXSFieldColumn.ReadOnly = True
        Me.Block2AXSFieldColumn.Width = 87
        '
        'Block2MbusFAdd
        '
        Me.Block2MbusFAdd.HeaderText = "MbusStartAdd"
        Me.Block2MbusFAdd.Name = "Block2MbusFAdd"
        '
        'Block2RawDataColumn
        '
        Me.Block2RawDataColumn.HeaderText = "RawData"
        Me.Block2RawDataColumn.Name = "Block2RawDataColumn"
        Me.Block2RawDataColumn.ReadOnly = True
        '
        'Block2BlockNumColumn
        '
        Me.Block2BlockNumColumn.HeaderText = "BlockNum"
        Me.Block2BlockNumColumn.Name = "Block2BlockNumColumn"
        Me.Block2BlockNumColumn.ReadOnly = True
        '
        'Block3TabPage
        '
        Me.Block3TabPage.Controls.Add(Me.Block3DataGridView)
        Me.Block3TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Block3TabPage.Name = "Block3TabPage"
        Me.Block3TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Block3TabPage.Size = New System.Drawing.Size(608, 376)
        Me.Block3TabPage.TabIndex = 3
        Me.Block3TabPage.Text = "Block 3"
        Me.Block3TabPage.UseVisualStyleBackColor = True
        '
        'Block3DataGridView
        '
        Me.Block3DataGridView.AllowUserToAddRows = False
        Me.Block3DataGridView.AllowUserToDeleteRows = False
        Me.Block3DataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Block3DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Block3DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Block3DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Block3FieldIDColumn, Me.Block3FieldNameColumn, Me.Block3ValueColumn, Me.Block3WriteColumn, Me.Block3AXSFieldColumn, Me.Block3MbusFAdd, Me.Block3RawDataColumn, Me.Block3BlockNumColumn})
        Me.Block3DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block3DataGridView.Location = New System.Drawing.Point(3, 3)
        Me.Block3DataGridView.Name = "Block3DataGridView"
        Me.Block3DataGridView.ReadOnly = True
        Me.Block3DataGridView.Size = New System.Drawing.Size(602, 370)
        Me.Block3DataGridView.TabIndex = 3
        '
        'Block3FieldIDColumn
        '
        Me.Block3FieldIDColumn.HeaderText = "ID"
        Me.Block3FieldIDColumn.Name = "Block3FieldIDColumn"
        Me.Block3FieldIDColumn.ReadOnly = True
        Me.Block3FieldIDColumn.Width = 50
        '
        'Block3FieldNameColumn
        '
        Me.Block3FieldNameColumn.HeaderText = "Field"
        Me.Block3FieldNameColumn.MinimumWidth = 250
        Me.Block3FieldNameColumn.Name = "Block3FieldNameColumn"
        Me.Block3FieldNameColumn.ReadOnly = True
        Me.Block3FieldNameColumn.Width = 250
        '
        'Block3ValueColumn
        '
        Me.Block3ValueColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.Block3ValueColumn.HeaderText = "Value"
        Me.Block3ValueColumn.MinimumWidth = 100
        Me.Block3ValueColumn.Name = "Block3ValueColumn"
        Me.Block3ValueColumn.ReadOnly = True
        '
        'Block3WriteColumn
        '
        Me.Block3WriteColumn.HeaderText = "WriteNewValue"
        Me.Block3WriteColumn.Name = "Block3WriteColumn"
        Me.Block3WriteColumn.ReadOnly = True
        Me.Block3WriteColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Block3WriteColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Block3AXSFieldColumn
        '
        Me.Block3AXSFieldColumn.HeaderText = "AXS Field #"
        Me.Block3AXSFieldColumn.Name = "Block3AXSFieldColumn"
        Me.Block3AXSFieldColumn.ReadOnly = True
        Me.Block3AXSFieldColumn.Width = 87
        '
        'Block3MbusFAdd
        '
        Me.Block3MbusFAdd.HeaderText = "MbusStartAdd"
        Me.Block3MbusFAdd.Name = "Block3MbusFAdd"
        Me.Block3MbusFAdd.ReadOnly = True
        '
        'Block3RawDataColumn
        '
        Me.Block3RawDataColumn.HeaderText = "RawData"
        Me.Block3RawDataColumn.Name = "Block3RawDataColumn"
        Me.Block3RawDataColumn.ReadOnly = True
        '
        'Block3BlockNumColumn
        '
        Me.Block3BlockNumColumn.HeaderText = "Block#"
        Me.Block3BlockNumColumn.Name = "Block3BlockNumColumn"
        Me.Block3BlockNumColumn.ReadOnly = True
        '
        'Block4TabPage
        '
        Me.Block4TabPage.Controls.Add(Me.Block4DataGridView)
        Me.Block4TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Block4TabPage.Name = "Block4TabPage"
        Me.Block4TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Block4TabPage.Size = New System.Drawing.Size(608, 376)
        Me.Block4TabPage.TabIndex = 4
        Me.Block4TabPage.Text = "Block 4"
        Me.Block4TabPage.UseVisualStyleBackColor = True
        '
        'Block4DataGridView
        '
        Me.Block4DataGridView.AllowUserToAddRows = False
        Me.Block4DataGridView.AllowUserToDeleteRows = False
        Me.Block4DataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Block4DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Block4DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Block4DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Block4FieldIDColumn, Me.Block4FieldNameColumn, Me.Block4ValueColumn, Me.Block4WriteColumn, Me.Block4AXSFieldColumn, Me.Block4MbusFAdd, Me.Block4RawDataColumn, Me.Block4BlockNumColumn})
        Me.Block4DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block4DataGridView.Location = New System.Drawing.Point(3, 3)
        Me.Block4DataGridView.Name = "Block4DataGridView"
        Me.Block4DataGridView.Size = New System.Drawing.Size(602, 370)
        Me.Block4DataGridView.TabIndex = 4
        '
        'Block4FieldIDColumn
        '
        Me.Block4FieldIDColumn.HeaderText = "ID"
        Me.Block4FieldIDColumn.Name = "Block4FieldIDColumn"
        Me.Block4FieldIDColumn.ReadOnly = True
        Me.Block4FieldIDColumn.Width = 50
        '
        'Block4FieldNameColumn
        '
        Me.Block4FieldNameColumn.HeaderText = "Field"
        Me.Block4FieldNameColumn.MinimumWidth = 250
        Me.Block4FieldNameColumn.Name = "Block4FieldNameColumn"
        Me.Block4FieldNameColumn.ReadOnly = True
        Me.Block4FieldNameColumn.Width = 250
        '
        'Block4ValueColumn
        '
        Me.Block4ValueColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.Block4ValueColumn.HeaderText = "Value"
        Me.Block4ValueColumn.MinimumWidth = 100
        Me.Block4ValueColumn.Name = "Block4ValueColumn"
        Me.Block4ValueColumn.ReadOnly = True
        '
        'Block4WriteColumn
        '
        Me.Block4WriteColumn.HeaderText = "WriteNewValue"
        Me.Block4WriteColumn.Name = "Block4WriteColumn"
        Me.Block4WriteColumn.ReadOnly = True
        Me.Block4WriteColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Block4WriteColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Block4AXSFieldColumn
        '
        Me.Block4AXSFieldColumn.HeaderText = "AXS Field #"
        Me.Block4AXSFieldColumn.Name = "Block4AXSFieldColumn"
        Me.Block4AXSFieldColumn.ReadOnly = True
        Me.Block4AXSFieldColumn.Width = 87
        '
        'Block4MbusFAdd
        '
        Me.Block4MbusFAdd.HeaderText = "MbusStartAdd"
        Me.Block4MbusFAdd.Name = "Block4MbusFAdd"
        '
        'Block4RawDataColumn
        '
        Me.Block4RawDataColumn.HeaderText = "RawData"
        Me.Block4RawDataColumn.Name = "Block4RawDataColumn"
        Me.Block4RawDataColumn.ReadOnly = True
        '
        'Block4BlockNumColumn
        '
        Me.Block4BlockNumColumn.HeaderText = "BlockNum"
        Me.Block4BlockNumColumn.Name = "Block4BlockNumColumn"
        Me.Block4BlockNumColumn.ReadOnly = True
        '
        'Block5TabPage
        '
        Me.Block5TabPage.Controls.Add(Me.Block5DataGridView)
        Me.Block5TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Block5TabPage.Name = "Block5TabPage"
        Me.Block5TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Block5TabPage.Size = New System.Drawing.Size(608, 376)
        Me.Block5TabPage.TabIndex = 5
        Me.Block5TabPage.Text = "Block 5"
        Me.Block5TabPage.UseVisualStyleBackColor = True
        '
        'Block5DataGridView
        '
        Me.Block5DataGridView.AllowUserToAddRows = False
        Me.Block5DataGridView.AllowUserToDeleteRows = False
        Me.Block5DataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Block5DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Block5DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Block5DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Block5FieldIDColumn, Me.Block5FieldNameColumn, Me.Block5ValueColumn, Me.Block5WriteColumn, Me.Block5AXSFieldColumn, Me.Block5MbusFAdd, Me.Block5RawDataColumn, Me.Block5BlockNumColumn})
        Me.Block5DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block5DataGridView.Location = New System.Drawing.Point(3, 3)
        Me.Block5DataGridView.Name = "Block5DataGridView"
        Me.Block5DataGridView.Size = New System.Drawing.Size(602, 370)
        Me.Block5DataGridView.TabIndex = 5
        '
        'Block5FieldIDColumn
        '
        Me.Block5FieldIDColumn.HeaderText = "ID"
        Me.Block5FieldIDColumn.Name = "Block5FieldIDColumn"
        Me.Block5FieldIDColumn.ReadOnly = True
        Me.Block5FieldIDColumn.Width = 50
        '
        'Block5FieldNameColumn
        '
        Me.Block5FieldNameColumn.HeaderText = "Field"
        Me.Block5FieldNameColumn.MinimumWidth = 250
        Me.Block5FieldNameColumn.Name = "Block5FieldNameColumn"
        Me.Block5FieldNameColumn.ReadOnly = True
        Me.Block5FieldNameColumn.Width = 250
        '
        'Block5ValueColumn
        '
        Me.Block5ValueColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.Block5ValueColumn.HeaderText = "Value"
        Me.Block5ValueColumn.MinimumWidth = 100
        Me.Block5ValueColumn.Name = "Block5ValueColumn"
        Me.Block5ValueColumn.ReadOnly = True
        '
        'Block5WriteColumn
        '
        Me.Block5WriteColumn.HeaderText = "WriteNewValue"
        Me.Block5WriteColumn.Name = "Block5WriteColumn"
        Me.Block5WriteColumn.ReadOnly = True
        Me.Block5WriteColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Block5WriteColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Block5AXSFieldColumn
        '
        Me.Block5AXSFieldColumn.HeaderText = "AXS Field #"
        Me.Block5AXSFieldColumn.Name = "Block5AXSFieldColumn"
        Me.Block5AXSFieldColumn.ReadOnly = True
        Me.Block5AXSFieldColumn.Width = 87
        '
        'Block5MbusFAdd
        '
        Me.Block5MbusFAdd.HeaderText = "MbusStartAdd"
        Me.Block5MbusFAdd.Name = "Block5MbusFAdd"
        '
        'Block5RawDataColumn
        '
        Me.Block5RawDataColumn.HeaderText = "RawData"
        Me.Block5RawDataColumn.Name = "Block5RawDataColumn"
        '
        'Block5BlockNumColumn
        '
        Me.Block5BlockNumColumn.HeaderText = "BlockNum"
        Me.Block5BlockNumColumn.Name = "Block5BlockNumColumn"
        '
        'Block6TabPage
        '
        Me.Block6TabPage.Controls.Add(Me.Block6DataGridView)
        Me.Block6TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Block6TabPage.Name = "Block6TabPage"
        Me.Block6TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Block6TabPage.Size = New System.Drawing.Size(608, 376)
        Me.Block6TabPage.TabIndex = 6
        Me.Block6TabPage.Text = "Block 6"
        Me.Block6TabPage.UseVisualStyleBackColor = True
        '
        'Block6DataGridView
        '
        Me.Block6DataGridView.AllowUserToAddRows = False
        Me.Block6DataGridView.AllowUserToDeleteRows = False
        Me.Block6DataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Block6DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Block6DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Block6DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Block6fieldIDColumn, Me.Block6fieldNameColumn, Me.Block6ValueColumn, Me.Block6WriteColumn, Me.Block6AXSFieldColumn, Me.Block6MbusFAdd, Me.Block6RawDataColumn, Me.Block6BlockNumColumn})
        Me.Block6DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block6DataGridView.Location = New System.Drawing.Point(3, 3)
        Me.Block6DataGridView.Name = "Block6DataGridView"
        Me.Block6DataGridView.Size = New System.Drawing.Size(602, 370)
        Me.Block6DataGridView.TabIndex = 6
        '
        'Block6fieldIDColumn
        '
        Me.Block6fieldIDColumn.HeaderText = "ID"
        Me.Block6fieldIDColumn.Name = "Block6fieldIDColumn"
        Me.Block6fieldIDColumn.ReadOnly = True
        Me.Block6fieldIDColumn.Width = 50
        '
        'Block6fieldNameColumn
        '
        Me.Block6fieldNameColumn.HeaderText = "Field"
        Me.Block6fieldNameColumn.MinimumWidth = 250
        Me.Block6fieldNameColumn.Name = "Block6fieldNameColumn"
        Me.Block6fieldNameColumn.ReadOnly = True
        Me.Block6fieldNameColumn.Width = 250
        '
        'Block6ValueColumn
        '
        Me.Block6ValueColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.Block6ValueColumn.HeaderText = "Value"
        Me.Block6ValueColumn.MinimumWidth = 100
        Me.Block6ValueColumn.Name = "Block6ValueColumn"
        Me.Block6ValueColumn.ReadOnly = True
        '
        'Block6WriteColumn
        '
        Me.Block6WriteColumn.HeaderText = "WriteNewValue"
        Me.Block6WriteColumn.Name = "Block6WriteColumn"
        Me.Block6WriteColumn.ReadOnly = True
        Me.Block6WriteColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Block6WriteColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Block6AXSFieldColumn
        '
        Me.Block6AXSFieldColumn.HeaderText = "AXS Field #"
        Me.Block6AXSFieldColumn.Name = "Block6AXSFieldColumn"
        Me.Block6AXSFieldColumn.ReadOnly = True
        Me.Block6AXSFieldColumn.Width = 87
        '
        'Block6MbusFAdd
        '
        Me.Block6MbusFAdd.HeaderText = "MbusStartAdd"
        Me.Block6MbusFAdd.Name = "Block6MbusFAdd"
        '
        'Block6RawDataColumn
        '
        Me.Block6RawDataColumn.HeaderText = "RawData"
        Me.Block6RawDataColumn.Name = "Block6RawDataColumn"
        '
        'Block6BlockNumColumn
        '
        Me.Block6BlockNumColumn.HeaderText = "BlockNum"
        Me.Block6BlockNumColumn.Name = "Block6BlockNumColumn"
        Me.Block6BlockNumColumn.ReadOnly = True
        '
        'Block7TabPage
        '
        Me.Block7TabPage.Controls.Add(Me.Block7DataGridView)
        Me.Block7TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Block7TabPage.Name = "Block7TabPage"
        Me.Block7TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Block7TabPage.Size = New System.Drawing.Size(608, 376)
        Me.Block7TabPage.TabIndex = 7
        Me.Block7TabPage.Text = "Block 7"
        Me.Block7TabPage.UseVisualStyleBackColor = True
        '
        'Block7DataGridView
        '
        Me.Block7DataGridView.AllowUserToAddRows = False
        Me.Block7DataGridView.AllowUserToDeleteRows = False
        Me.Block7DataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Block7DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Block7DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Block7DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Block7fieldIDColumn, Me.Block7FieldNameColumn, Me.Block7ValueColumn, Me.Block7WriteColumn, Me.Block7AXSfieldColumn, Me.Block7MbusFAdd, Me.Block7RawDataColumn, Me.Block7BlockNumColumn})
        Me.Block7DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block7DataGridView.Location = New System.Drawing.Point(3, 3)
        Me.Block7DataGridView.Name = "Block7DataGridView"
        Me.Block7DataGridView.Size = New System.Drawing.Size(602, 370)
        Me.Block7DataGridView.TabIndex = 7
        '
        'Block7fieldIDColumn
        '
        Me.Block7fieldIDColumn.HeaderText = "ID"
        Me.Block7fieldIDColumn.Name = "Block7fieldIDColumn"
        Me.Block7fieldIDColumn.ReadOnly = True
        Me.Block7fieldIDColumn.Width = 50
        '
        'Block7FieldNameColumn
        '
        Me.Block7FieldNameColumn.HeaderText = "Field"
        Me.Block7FieldNameColumn.MinimumWidth = 250
        Me.Block7FieldNameColumn.Name = "Block7FieldNameColumn"
        Me.Block7FieldNameColumn.ReadOnly = True
        Me.Block7FieldNameColumn.Width = 250
        '
        'Block7ValueColumn
        '
        Me.Block7ValueColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.Block7ValueColumn.HeaderText = "Value"
        Me.Block7ValueColumn.MinimumWidth = 100
        Me.Block7ValueColumn.Name = "Block7ValueColumn"
        Me.Block7ValueColumn.ReadOnly = True
        '
        'Block7WriteColumn
        '
        Me.Block7WriteColumn.HeaderText = "WriteNewValue"
        Me.Block7WriteColumn.Name = "Block7WriteColumn"
        Me.Block7WriteColumn.ReadOnly = True
        Me.Block7WriteColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Block7WriteColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Block7AXSfieldColumn
        '
        Me.Block7AXSfieldColumn.HeaderText = "AXS Field #"
        Me.Block7AXSfieldColumn.Name = "Block7AXSfieldColumn"
        Me.Block7AXSfieldColumn.ReadOnly = True
        Me.Block7AXSfieldColumn.Width = 87
        '
        'Block7MbusFAdd
        '
        Me.Block7MbusFAdd.HeaderText = "MbusStartAdd"
        Me.Block7MbusFAdd.Name = "Block7MbusFAdd"
        '
        'Block7RawDataColumn
        '
        Me.Block7RawDataColumn.HeaderText = "RawData"
        Me.Block7RawDataColumn.Name = "Block7RawDataColumn"
        '
        'Block7BlockNumColumn
        '
        Me.Block7BlockNumColumn.HeaderText = "BlockNum"
        Me.Block7BlockNumColumn.Name = "Block7BlockNumColumn"
        Me.Block7BlockNumColumn.ReadOnly = True
        '
        'Block9TabPage
        '
        Me.Block9TabPage.BackColor = System.Drawing.SystemColors.Control
        Me.Block9TabPage.Controls.Add(Me.Block9DataGridView)
        Me.Block9TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Block9TabPage.Name = "Block9TabPage"
        Me.Block9TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Block9TabPage.Size = New System.Drawing.Size(608, 376)
        Me.Block9TabPage.TabIndex = 9
        Me.Block9TabPage.Text = "Block 9"
        Me.Block9TabPage.UseVisualStyleBackColor = True
        '
        'Block9DataGridView
        '
        Me.Block9DataGridView.AllowUserToAddRows = False
        Me.Block9DataGridView.AllowUserToDeleteRows = False
        Me.Block9DataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Block9DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Block9DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Block9DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Block9FieldIDColumn, Me.Block9fieldNameColumn, Me.Block9ValueColumn, Me.Block9WriteColumn, Me.Block9AXSFieldColumn, Me.Block9MbusFAdd, Me.Block9RawDataColumn, Me.Block9BlockNumColumn})
        Me.Block9DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block9DataGridView.Location = New System.Drawing.Point(3, 3)
        Me.Block9DataGridView.Name = "Block9DataGridView"
        Me.Block9DataGridView.Size = New System.Drawing.Size(602, 370)
        Me.Block9DataGridView.TabIndex = 9
        '
        'Block9FieldIDColumn
        '
        Me.Block9FieldIDColumn.HeaderText = "ID"
        Me.Block9FieldIDColumn.Name = "Block9FieldIDColumn"
        Me.Block9FieldIDColumn.ReadOnly = True
        Me.Block9FieldIDColumn.Width = 50
        '
        'Block9fieldNameColumn
        '
        Me.Block9fieldNameColumn.HeaderText = "Field"
        Me.Block9fieldNameColumn.MinimumWidth = 250
        Me.Block9fieldNameColumn.Name = "Block9fieldNameColumn"
        Me.Block9fieldNameColumn.ReadOnly = True
        Me.Block9fieldNameColumn.Width = 250
        '
        'Block9ValueColumn
        '
        Me.Block9ValueColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.Block9ValueColumn.HeaderText = "Value"
        Me.Block9ValueColumn.MinimumWidth = 100
        Me.Block9ValueColumn.Name = "Block9ValueColumn"
        Me.Block9ValueColumn.ReadOnly = True
        '
        'Block9WriteColumn
        '
        Me.Block9WriteColumn.HeaderText = "WriteNewValue"
        Me.Block9WriteColumn.Name = "Block9WriteColumn"
        Me.Block9WriteColumn.ReadOnly = True
        Me.Block9WriteColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Block9WriteColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Block9AXSFieldColumn
        '
        Me.Block9AXSFieldColumn.HeaderText = "AXS Field #"
        Me.Block9AXSFieldColumn.Name = "Block9AXSFieldColumn"
        Me.Block9AXSFieldColumn.ReadOnly = True
        Me.Block9AXSFieldColumn.Width = 87
        '
        'Block9MbusFAdd
        '
        Me.Block9MbusFAdd.HeaderText = "MbusStartAdd"
        Me.Block9MbusFAdd.Name = "Block9MbusFAdd"
        '
        'Block9RawDataColumn
        '
        Me.Block9RawDataColumn.HeaderText = "RawData"
        Me.Block9RawDataColumn.Name = "Block9RawDataColumn"
        '
        'Block9BlockNumColumn
        '
        Me.Block9BlockNumColumn.HeaderText = "BlockNunb"
        Me.Block9BlockNumColumn.Name = "Block9BlockNumColumn"
        Me.Block9BlockNumColumn.ReadOnly = True
        '
        'Block10TabPage
        '
        Me.Block10TabPage.Controls.Add(Me.Block10DataGridView)
        Me.Block10TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Block10TabPage.Name = "Block10TabPage"
        Me.Block10TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Block10TabPage.Size = New System.Drawing.Size(608, 376)
        Me.Block10TabPage.TabIndex = 10
        Me.Block10TabPage.Text = "Block 10"
        Me.Block10TabPage.UseVisualStyleBackColor = True
        '
        'Block10DataGridView
        '
        Me.Block10DataGridView.AllowUserToAddRows = False
        Me.Block10DataGridView.AllowUserToDeleteRows = False
        Me.Block10DataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Block10DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Block10DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Block10DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Block10IDColumn, Me.Block10FieldIDColumn, Me.Block10ValueColumn, Me.Block10WriteColumn, Me.Block10AXSFieldColumn, Me.Block10MbusFAdd, Me.Block10RawDataColumn, Me.Block10BlockNumColumn})
        Me.Block10DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Block10DataGridView.Location = New System.Drawing.Point(3, 3)
        Me.Block10DataGridView.Name = "Block10DataGridView"
        Me.Block10DataGridView.Size = New System.Drawing.Size(602, 370)
        Me.Block10DataGridView.TabIndex = 10
        '
        'Block10IDColumn
        '
        Me.Block10IDColumn.HeaderText = "ID"
        Me.Block10IDColumn.Name = "Block10IDColumn"
        Me.Block10IDColumn.ReadOnly = True
        Me.Block10IDColumn.Width = 50
        '
        'Block10FieldIDColumn
        '
        Me.Block10FieldIDColumn.HeaderText = "Field"
        Me.Block10FieldIDColumn.MinimumWidth = 250
        Me.Block10FieldIDColumn.Name = "Block10FieldIDColumn"
        Me.Block10FieldIDColumn.ReadOnly = True
        Me.Block10FieldIDColumn.Width = 250
        '
        'Block10ValueColumn
        '
        Me.Block10ValueColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.Block10ValueColumn.HeaderText = "Value"
        Me.Block10ValueColumn.MinimumWidth = 100
        Me.Block10ValueColumn.Name = "Block10ValueColumn"
        Me.Block10ValueColumn.ReadOnly = True
        '
        'Block10WriteColumn
        '
        Me.Block10WriteColumn.HeaderText = "WriteNewValue"
        Me.Block10WriteColumn.Name = "Block10WriteColumn"
        Me.Block10WriteColumn.ReadOnly = True
        Me.Block10WriteColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Block10WriteColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Block10AXSFieldColumn
        '
        Me.Block10AXSFieldColumn.HeaderText = "AXS Field #"
        Me.Block10AXSFieldColumn.Name = "Block10AXSFieldColumn"
        Me.Block10AXSFieldColumn.ReadOnly = True
        Me.Block10AXSFieldColumn.Width = 87
        '
        'Block10MbusFAdd
        '
        Me.Block10MbusFAdd.HeaderText = "MbusStartAdd"
        Me.Block10MbusFAdd.Name = "Block10MbusFAdd"
        '
        'Block10RawDataColumn
        '
        Me.Block10RawDataColumn.HeaderText = "RawData"
        Me.Block10RawDataColumn.Name = "Block10RawDataColumn"
        '
        'Block10BlockNumColumn
        '
        Me.Block10BlockNumColumn.HeaderText = "BlockNunb"
        Me.Block10BlockNumColumn.Name = "Block10BlockNumColumn"
        Me.Block10BlockNumColumn.ReadOnly = True
        '
        'AxsErrorLabel1
        '
        Me.AxsErrorLabel1.AutoSize = True
        Me.AxsErrorLabel1.BackColor = System.Drawing.Color.Transparent
        Me.AxsErrorLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxsErrorLabel1.ForeColor = System.Drawing.Color.OrangeRed
        Me.AxsErrorLabel1.Location = New System.Drawing.Point(3, 3)
        Me.AxsErrorLabel1.Margin = New System.Windows.Forms.Padding(3)
        Me.AxsErrorLabel1.Name = "AxsErrorLabel1"
        Me.AxsErrorLabel1.Size = New System.Drawing.Size(11, 13)
        Me.AxsErrorLabel1.TabIndex = 3
        Me.AxsErrorLabel1.Text = "-"
        '
        'TableLayoutPanelerror2
        '
        Me.TableLayoutPanelerror2.AutoSize = True
        Me.TableLayoutPanelerror2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelerror2.ColumnCount = 1
        Me.TableLayoutPanelerror2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1028.0!))
        Me.TableLayoutPanelerror2.Controls.Add(Me.AxsErrorLabel1, 0, 0)
        Me.TableLayoutPanelerror2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelerror2.Location = New System.Drawing.Point(0, 528)
        Me.TableLayoutPanelerror2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelerror2.Name = "TableLayoutPanelerror2"
        Me.TableLayoutPanelerror2.RowCount = 1
        Me.TableLayoutPanelerror2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelerror2.Size = New System.Drawing.Size(630, 44)
        Me.TableLayoutPanelerror2.TabIndex = 4
        '
        'ToolTipConnect
        '
        Me.ToolTipConnect.AutomaticDelay = 1
        Me.ToolTipConnect.AutoPopDelay = 2000
        Me.ToolTipConnect.InitialDelay = 1
        Me.ToolTipConnect.IsBalloon = True
        Me.ToolTipConnect.ReshowDelay = 0
        Me.ToolTipConnect.ShowAlways = True
        '
        'MainTableLayoutPanel1
        '
        Me.MainTableLayoutPanel1.AutoSize = True
        Me.MainTableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MainTableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.MainTableLayoutPanel1.BackgroundImage = My.Resources.Resources.Bluetool2
        Me.MainTableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainTableLayoutPanel1.ColumnCount = 1
        Me.MainTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainTableLayoutPanel1.Controls.Add(Me.TableLayoutPanelerror2, 0, 2)
        Me.MainTableLayoutPanel1.Controls.Add(Me.MainTabControl1, 0, 1)
        Me.MainTableLayoutPanel1.Controls.Add(Me.TableLayoutPanel1, 0, 0)
        Me.MainTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.MainTableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.MainTableLayoutPanel1.Name = "MainTableLayoutPanel1"
        Me.MainTableLayoutPanel1.RowCount = 3
        Me.MainTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.MainTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.MainTableLayoutPanel1.Size = New System.Drawing.Size(630, 572)
        Me.MainTableLayoutPanel1.TabIndex = 5
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1FormTitle, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 47.5!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(624, 40)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'Label1FormTitle
        '
        Me.Label1FormTitle.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1FormTitle.AutoSize = True
        Me.Label1FormTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1FormTitle.ForeColor = System.Drawing.Color.White
        Me.Label1FormTitle.Location = New System.Drawing.Point(176, 2)
        Me.Label1FormTitle.Name = "Label1FormTitle"
        Me.Label1FormTitle.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label1FormTitle.Size = New System.Drawing.Size(445, 16)
        Me.Label1FormTitle.TabIndex = 0
        Me.Label1FormTitle.Text = "This Program is for use with ""Midnite Solar's Classic Charge Controller""         "
        Me.Label1FormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(152, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label1.Size = New System.Drawing.Size(469, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "      Or Classic And ""Outback's AXS Port SunSpec Modbus Interface""  ONLY       "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabedDatamain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(630, 572)
        Me.Controls.Add(Me.MainTableLayoutPanel1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TabedDatamain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.[Show]
        Me.Text = "Classic Charge Controller and AXS  Data"
        Me.Block8TabPage.ResumeLayout(False)
        CType(Me.Block8DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        TableLayoutPanelAxsButtons1.ResumeLayout(False)
        Me.MainTabControl1.ResumeLayout(False)
        Me.ClassicMainTabPage1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanelClassicHeader3.ResumeLayout(False)
        Me.ClassicFeildTabControl1.ResumeLayout(False)
        Me.ClassicBasiclInfoTab.ResumeLayout(False)
        CType(Me.Classic1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClassicStatusTab.ResumeLayout(False)
        CType(Me.Classic2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClassicSettingsTab.ResumeLayout(False)
        CType(Me.Classic3DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutbackMainTabPage2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.outbackTopPanel1.ResumeLayout(False)
        Me.AxsDataTabControl1.ResumeLayout(False)
        Me.BlockListTabPage.ResumeLayout(False)
        CType(Me.DevBlockTableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Block1TabPage.ResumeLayout(False)
        CType(Me.Block1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Block2TabPage.ResumeLayout(False)
        CType(Me.Block2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Block3TabPage.ResumeLayout(False)
        CType(Me.Block3DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Block4TabPage.ResumeLayout(False)
        CType(Me.Block4DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Block5TabPage.ResumeLayout(False)
        CType(Me.Block5DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Block6TabPage.ResumeLayout(False)
        CType(Me.Block6DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Block7TabPage.ResumeLayout(False)
        CType(Me.Block7DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Block9TabPage.ResumeLayout(False)
        CType(Me.Block9DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Block10TabPage.ResumeLayout(False)
        CType(Me.Block10DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelerror2.ResumeLayout(False)
        Me.TableLayoutPanelerror2.PerformLayout()
        Me.MainTableLayoutPanel1.ResumeLayout(False)
        Me.MainTableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Block6TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Block8TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Block9TabPage As System.Windows.Forms.TabPage
    Friend WithEvents CT1FeildDataGridViewColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT1IDDataGridViewColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT1MFieldDataGridViewColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT1MbusDataGridViewColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT1RawDatDataGridViewColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT1ValueDataGridViewColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT1WriteDataGridViewColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT2FeildDataGridViewColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT2IDDataGridViewColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT2MFieldDataGridViewColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT2MbusDataGridViewColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT2RawDatDataGridViewColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT2ValueDataGridViewColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT2WriteDataGridViewButtonColumn4 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents CT3FeildDataGridViewColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT3IDDataGridViewColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT3MFieldDataGridViewColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT3MbusDataGridViewColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT3RawDatDataGridViewCollumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT3ValueDataGridViewColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT3WriteDataGridViewButtonColumn4 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Classic1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Classic2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Classic3DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ClassicSettingsTab As System.Windows.Forms.TabPage
    Friend WithEvents ClassicTabIpSetButton As System.Windows.Forms.Button
    Friend WithEvents GetClassicDataButton2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanelClassicHeader3 As System.Windows.Forms.TableLayoutPanel
End Class
