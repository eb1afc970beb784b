<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmItemMaster
    Inherits ZalnoTia.StdDBTranForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ITEM_CODELabel As System.Windows.Forms.Label
        Dim ITEM_NAMELabel As System.Windows.Forms.Label
        Dim ITEM_TYPE_NOLabel As System.Windows.Forms.Label
        Dim UNIT_PRICELabel As System.Windows.Forms.Label
        Dim STD_COSTLabel As System.Windows.Forms.Label
        Dim COGS_ACCLabel As System.Windows.Forms.Label
        Dim INV_ACCLabel As System.Windows.Forms.Label
        Dim MEMOLabel As System.Windows.Forms.Label
        Dim COLOR_CODELabel As System.Windows.Forms.Label
        Dim SIZE_CODELabel As System.Windows.Forms.Label
        Dim ITMGRP_CODELabel As System.Windows.Forms.Label
        Dim ISACTIVELabel As System.Windows.Forms.Label
        Dim BARCODE1Label As System.Windows.Forms.Label
        Dim BARCODE2Label As System.Windows.Forms.Label
        Dim BARCODE3Label As System.Windows.Forms.Label
        Dim BARCODE4Label As System.Windows.Forms.Label
        Dim BARCODE5Label As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim CLASS1_CODELabel As System.Windows.Forms.Label
        Dim CLASS2_CODELabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.ITEMCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ITEMNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ItemType = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTITEMTYPEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UNITPRICEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STDCOSTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MEMODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MST_ITEMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CSAccInvDataset = New ZalnoTia.CSAccInvDataset
        Me.ITEM_CODETextBox = New System.Windows.Forms.TextBox
        Me.ITEM_NAMETextBox = New System.Windows.Forms.TextBox
        Me.ITEM_TYPE_NOComboBox = New System.Windows.Forms.ComboBox
        Me.UNIT_PRICETextBox = New System.Windows.Forms.TextBox
        Me.STD_COSTTextBox = New System.Windows.Forms.TextBox
        Me.COGS_ACCComboBox = New System.Windows.Forms.ComboBox
        Me.MSTACCOUNTBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.INV_ACCComboBox = New System.Windows.Forms.ComboBox
        Me.MSTACCOUNTBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MEMOTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnInvAcc = New System.Windows.Forms.Button
        Me.btnCOGSAcc = New System.Windows.Forms.Button
        Me.btnItemType = New System.Windows.Forms.Button
        Me.COLOR_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.MSTITMCOLORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SIZE_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.MSTITMSIZEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ITMGRP_CODETextBox = New System.Windows.Forms.TextBox
        Me.btnColor = New System.Windows.Forms.Button
        Me.btnSize = New System.Windows.Forms.Button
        Me.btnItemGrp = New System.Windows.Forms.Button
        Me.MST_ITMGRPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbItmGrpName = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ISACTIVECheckBox = New System.Windows.Forms.CheckBox
        Me.BARCODE1TextBox = New System.Windows.Forms.TextBox
        Me.BARCODE2TextBox = New System.Windows.Forms.TextBox
        Me.BARCODE3TextBox = New System.Windows.Forms.TextBox
        Me.BARCODE4TextBox = New System.Windows.Forms.TextBox
        Me.BARCODE5TextBox = New System.Windows.Forms.TextBox
        Me.GSTGrp = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CLASS1_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.MSTCLASS1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CLASS2_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.MSTCLASS2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        ITEM_CODELabel = New System.Windows.Forms.Label
        ITEM_NAMELabel = New System.Windows.Forms.Label
        ITEM_TYPE_NOLabel = New System.Windows.Forms.Label
        UNIT_PRICELabel = New System.Windows.Forms.Label
        STD_COSTLabel = New System.Windows.Forms.Label
        COGS_ACCLabel = New System.Windows.Forms.Label
        INV_ACCLabel = New System.Windows.Forms.Label
        MEMOLabel = New System.Windows.Forms.Label
        COLOR_CODELabel = New System.Windows.Forms.Label
        SIZE_CODELabel = New System.Windows.Forms.Label
        ITMGRP_CODELabel = New System.Windows.Forms.Label
        ISACTIVELabel = New System.Windows.Forms.Label
        BARCODE1Label = New System.Windows.Forms.Label
        BARCODE2Label = New System.Windows.Forms.Label
        BARCODE3Label = New System.Windows.Forms.Label
        BARCODE4Label = New System.Windows.Forms.Label
        BARCODE5Label = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        CLASS1_CODELabel = New System.Windows.Forms.Label
        CLASS2_CODELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTITEMTYPEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MSTITMCOLORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTITMSIZEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ITMGRPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GSTGrp.SuspendLayout()
        CType(Me.MSTCLASS1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTCLASS2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BrowsePage
        '
        Me.BrowsePage.Controls.Add(Me.BrowseGrid)
        Me.BrowsePage.Controls.SetChildIndex(Me.BrowseGrid, 0)
        Me.BrowsePage.Controls.SetChildIndex(Me.btnOKCancelPanel, 0)
        '
        'EditPage
        '
        Me.EditPage.AutoScroll = True
        Me.EditPage.Controls.Add(Me.Button2)
        Me.EditPage.Controls.Add(Me.Button1)
        Me.EditPage.Controls.Add(CLASS2_CODELabel)
        Me.EditPage.Controls.Add(Me.CLASS2_CODEComboBox)
        Me.EditPage.Controls.Add(CLASS1_CODELabel)
        Me.EditPage.Controls.Add(Me.CLASS1_CODEComboBox)
        Me.EditPage.Controls.Add(Me.GSTGrp)
        Me.EditPage.Controls.Add(Label1)
        Me.EditPage.Controls.Add(BARCODE5Label)
        Me.EditPage.Controls.Add(Me.BARCODE5TextBox)
        Me.EditPage.Controls.Add(BARCODE4Label)
        Me.EditPage.Controls.Add(Me.BARCODE4TextBox)
        Me.EditPage.Controls.Add(BARCODE3Label)
        Me.EditPage.Controls.Add(Me.BARCODE3TextBox)
        Me.EditPage.Controls.Add(BARCODE2Label)
        Me.EditPage.Controls.Add(Me.BARCODE2TextBox)
        Me.EditPage.Controls.Add(BARCODE1Label)
        Me.EditPage.Controls.Add(Me.BARCODE1TextBox)
        Me.EditPage.Controls.Add(ISACTIVELabel)
        Me.EditPage.Controls.Add(Me.ISACTIVECheckBox)
        Me.EditPage.Controls.Add(Me.lbItmGrpName)
        Me.EditPage.Controls.Add(Me.btnItemGrp)
        Me.EditPage.Controls.Add(Me.btnSize)
        Me.EditPage.Controls.Add(Me.btnColor)
        Me.EditPage.Controls.Add(ITMGRP_CODELabel)
        Me.EditPage.Controls.Add(Me.ITMGRP_CODETextBox)
        Me.EditPage.Controls.Add(SIZE_CODELabel)
        Me.EditPage.Controls.Add(Me.SIZE_CODEComboBox)
        Me.EditPage.Controls.Add(COLOR_CODELabel)
        Me.EditPage.Controls.Add(Me.COLOR_CODEComboBox)
        Me.EditPage.Controls.Add(Me.btnItemType)
        Me.EditPage.Controls.Add(Me.GroupBox1)
        Me.EditPage.Controls.Add(MEMOLabel)
        Me.EditPage.Controls.Add(Me.MEMOTextBox)
        Me.EditPage.Controls.Add(STD_COSTLabel)
        Me.EditPage.Controls.Add(Me.STD_COSTTextBox)
        Me.EditPage.Controls.Add(UNIT_PRICELabel)
        Me.EditPage.Controls.Add(Me.UNIT_PRICETextBox)
        Me.EditPage.Controls.Add(ITEM_TYPE_NOLabel)
        Me.EditPage.Controls.Add(Me.ITEM_TYPE_NOComboBox)
        Me.EditPage.Controls.Add(ITEM_NAMELabel)
        Me.EditPage.Controls.Add(Me.ITEM_NAMETextBox)
        Me.EditPage.Controls.Add(ITEM_CODELabel)
        Me.EditPage.Controls.Add(Me.ITEM_CODETextBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        Me.TabControl.TabIndex = 0
        '
        'ITEM_CODELabel
        '
        ITEM_CODELabel.AutoSize = True
        ITEM_CODELabel.Location = New System.Drawing.Point(44, 21)
        ITEM_CODELabel.Name = "ITEM_CODELabel"
        ITEM_CODELabel.Size = New System.Drawing.Size(43, 13)
        ITEM_CODELabel.TabIndex = 0
        ITEM_CODELabel.Text = "Item# : "
        '
        'ITEM_NAMELabel
        '
        ITEM_NAMELabel.AutoSize = True
        ITEM_NAMELabel.Location = New System.Drawing.Point(20, 51)
        ITEM_NAMELabel.Name = "ITEM_NAMELabel"
        ITEM_NAMELabel.Size = New System.Drawing.Size(67, 13)
        ITEM_NAMELabel.TabIndex = 2
        ITEM_NAMELabel.Text = "Item Name : "
        '
        'ITEM_TYPE_NOLabel
        '
        ITEM_TYPE_NOLabel.AutoSize = True
        ITEM_TYPE_NOLabel.Location = New System.Drawing.Point(17, 79)
        ITEM_TYPE_NOLabel.Name = "ITEM_TYPE_NOLabel"
        ITEM_TYPE_NOLabel.Size = New System.Drawing.Size(70, 13)
        ITEM_TYPE_NOLabel.TabIndex = 4
        ITEM_TYPE_NOLabel.Text = "Item Type# : "
        '
        'UNIT_PRICELabel
        '
        UNIT_PRICELabel.AutoSize = True
        UNIT_PRICELabel.Location = New System.Drawing.Point(290, 79)
        UNIT_PRICELabel.Name = "UNIT_PRICELabel"
        UNIT_PRICELabel.Size = New System.Drawing.Size(40, 13)
        UNIT_PRICELabel.TabIndex = 4
        UNIT_PRICELabel.Text = "Price : "
        '
        'STD_COSTLabel
        '
        STD_COSTLabel.AutoSize = True
        STD_COSTLabel.Location = New System.Drawing.Point(426, 81)
        STD_COSTLabel.Name = "STD_COSTLabel"
        STD_COSTLabel.Size = New System.Drawing.Size(56, 13)
        STD_COSTLabel.TabIndex = 8
        STD_COSTLabel.Text = "Std Cost : "
        '
        'COGS_ACCLabel
        '
        COGS_ACCLabel.AutoSize = True
        COGS_ACCLabel.Location = New System.Drawing.Point(24, 22)
        COGS_ACCLabel.Name = "COGS_ACCLabel"
        COGS_ACCLabel.Size = New System.Drawing.Size(89, 13)
        COGS_ACCLabel.TabIndex = 12
        COGS_ACCLabel.Text = "COGS Account : "
        '
        'INV_ACCLabel
        '
        INV_ACCLabel.AutoSize = True
        INV_ACCLabel.Location = New System.Drawing.Point(10, 48)
        INV_ACCLabel.Name = "INV_ACCLabel"
        INV_ACCLabel.Size = New System.Drawing.Size(103, 13)
        INV_ACCLabel.TabIndex = 14
        INV_ACCLabel.Text = "Inventory Account : "
        '
        'MEMOLabel
        '
        MEMOLabel.AutoSize = True
        MEMOLabel.Location = New System.Drawing.Point(42, 106)
        MEMOLabel.Name = "MEMOLabel"
        MEMOLabel.Size = New System.Drawing.Size(45, 13)
        MEMOLabel.TabIndex = 16
        MEMOLabel.Text = "Memo : "
        '
        'COLOR_CODELabel
        '
        COLOR_CODELabel.AutoSize = True
        COLOR_CODELabel.Location = New System.Drawing.Point(47, 247)
        COLOR_CODELabel.Name = "COLOR_CODELabel"
        COLOR_CODELabel.Size = New System.Drawing.Size(40, 13)
        COLOR_CODELabel.TabIndex = 16
        COLOR_CODELabel.Text = "Color : "
        '
        'SIZE_CODELabel
        '
        SIZE_CODELabel.AutoSize = True
        SIZE_CODELabel.Location = New System.Drawing.Point(51, 272)
        SIZE_CODELabel.Name = "SIZE_CODELabel"
        SIZE_CODELabel.Size = New System.Drawing.Size(36, 13)
        SIZE_CODELabel.TabIndex = 17
        SIZE_CODELabel.Text = "Size : "
        '
        'ITMGRP_CODELabel
        '
        ITMGRP_CODELabel.AutoSize = True
        ITMGRP_CODELabel.Location = New System.Drawing.Point(33, 296)
        ITMGRP_CODELabel.Name = "ITMGRP_CODELabel"
        ITMGRP_CODELabel.Size = New System.Drawing.Size(54, 13)
        ITMGRP_CODELabel.TabIndex = 18
        ITMGRP_CODELabel.Text = "ItmGrp# : "
        '
        'ISACTIVELabel
        '
        ISACTIVELabel.AutoSize = True
        ISACTIVELabel.Location = New System.Drawing.Point(221, 297)
        ISACTIVELabel.Name = "ISACTIVELabel"
        ISACTIVELabel.Size = New System.Drawing.Size(46, 13)
        ISACTIVELabel.TabIndex = 13
        ISACTIVELabel.Text = "Active : "
        '
        'BARCODE1Label
        '
        BARCODE1Label.AutoSize = True
        BARCODE1Label.Location = New System.Drawing.Point(296, 242)
        BARCODE1Label.Name = "BARCODE1Label"
        BARCODE1Label.Size = New System.Drawing.Size(65, 13)
        BARCODE1Label.TabIndex = 26
        BARCODE1Label.Text = "Barcode 1 : "
        '
        'BARCODE2Label
        '
        BARCODE2Label.AutoSize = True
        BARCODE2Label.Location = New System.Drawing.Point(296, 264)
        BARCODE2Label.Name = "BARCODE2Label"
        BARCODE2Label.Size = New System.Drawing.Size(65, 13)
        BARCODE2Label.TabIndex = 28
        BARCODE2Label.Text = "Barcode 2 : "
        '
        'BARCODE3Label
        '
        BARCODE3Label.AutoSize = True
        BARCODE3Label.Location = New System.Drawing.Point(296, 285)
        BARCODE3Label.Name = "BARCODE3Label"
        BARCODE3Label.Size = New System.Drawing.Size(65, 13)
        BARCODE3Label.TabIndex = 30
        BARCODE3Label.Text = "Barcode 3 : "
        '
        'BARCODE4Label
        '
        BARCODE4Label.AutoSize = True
        BARCODE4Label.Location = New System.Drawing.Point(296, 305)
        BARCODE4Label.Name = "BARCODE4Label"
        BARCODE4Label.Size = New System.Drawing.Size(65, 13)
        BARCODE4Label.TabIndex = 32
        BARCODE4Label.Text = "Barcode 4 : "
        '
        'BARCODE5Label
        '
        BARCODE5Label.AutoSize = True
        BARCODE5Label.Location = New System.Drawing.Point(296, 325)
        BARCODE5Label.Name = "BARCODE5Label"
        BARCODE5Label.Size = New System.Drawing.Size(65, 13)
        BARCODE5Label.TabIndex = 34
        BARCODE5Label.Text = "Barcode 5 : "
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(23, 319)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(64, 13)
        Label1.TabIndex = 36
        Label1.Text = "Grp Name : "
        '
        'CLASS1_CODELabel
        '
        CLASS1_CODELabel.AutoSize = True
        CLASS1_CODELabel.Location = New System.Drawing.Point(37, 344)
        CLASS1_CODELabel.Name = "CLASS1_CODELabel"
        CLASS1_CODELabel.Size = New System.Drawing.Size(50, 13)
        CLASS1_CODELabel.TabIndex = 38
        CLASS1_CODELabel.Text = "Class1  : "
        '
        'CLASS2_CODELabel
        '
        CLASS2_CODELabel.AutoSize = True
        CLASS2_CODELabel.Location = New System.Drawing.Point(37, 368)
        CLASS2_CODELabel.Name = "CLASS2_CODELabel"
        CLASS2_CODELabel.Size = New System.Drawing.Size(50, 13)
        CLASS2_CODELabel.TabIndex = 40
        CLASS2_CODELabel.Text = "Class 2 : "
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ITEMCODEDataGridViewTextBoxColumn, Me.ITEMNAMEDataGridViewTextBoxColumn, Me.ItemType, Me.UNITPRICEDataGridViewTextBoxColumn, Me.STDCOSTDataGridViewTextBoxColumn, Me.MEMODataGridViewTextBoxColumn})
        Me.BrowseGrid.DataSource = Me.MST_ITEMSBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.RowHeadersWidth = 10
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'ITEMCODEDataGridViewTextBoxColumn
        '
        Me.ITEMCODEDataGridViewTextBoxColumn.DataPropertyName = "ITEM_CODE"
        Me.ITEMCODEDataGridViewTextBoxColumn.HeaderText = "Item#"
        Me.ITEMCODEDataGridViewTextBoxColumn.Name = "ITEMCODEDataGridViewTextBoxColumn"
        Me.ITEMCODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ITEMCODEDataGridViewTextBoxColumn.Width = 70
        '
        'ITEMNAMEDataGridViewTextBoxColumn
        '
        Me.ITEMNAMEDataGridViewTextBoxColumn.DataPropertyName = "ITEM_NAME"
        Me.ITEMNAMEDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.ITEMNAMEDataGridViewTextBoxColumn.Name = "ITEMNAMEDataGridViewTextBoxColumn"
        Me.ITEMNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ITEMNAMEDataGridViewTextBoxColumn.Width = 120
        '
        'ItemType
        '
        Me.ItemType.DataPropertyName = "ITEM_TYPE_NO"
        Me.ItemType.DataSource = Me.MSTITEMTYPEBindingSource
        Me.ItemType.DisplayMember = "ITEM_TYPE_NAME"
        Me.ItemType.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.ItemType.HeaderText = "Item Type"
        Me.ItemType.Name = "ItemType"
        Me.ItemType.ReadOnly = True
        Me.ItemType.ValueMember = "ITEM_TYPE_NO"
        '
        'MSTITEMTYPEBindingSource
        '
        Me.MSTITEMTYPEBindingSource.DataMember = "MST_ITEM_TYPE"
        Me.MSTITEMTYPEBindingSource.DataSource = Me.CSAccInvDataset
        '
        'UNITPRICEDataGridViewTextBoxColumn
        '
        Me.UNITPRICEDataGridViewTextBoxColumn.DataPropertyName = "UNIT_PRICE"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.UNITPRICEDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.UNITPRICEDataGridViewTextBoxColumn.HeaderText = "U.Price"
        Me.UNITPRICEDataGridViewTextBoxColumn.Name = "UNITPRICEDataGridViewTextBoxColumn"
        Me.UNITPRICEDataGridViewTextBoxColumn.ReadOnly = True
        Me.UNITPRICEDataGridViewTextBoxColumn.Width = 70
        '
        'STDCOSTDataGridViewTextBoxColumn
        '
        Me.STDCOSTDataGridViewTextBoxColumn.DataPropertyName = "STD_COST"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.STDCOSTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.STDCOSTDataGridViewTextBoxColumn.HeaderText = "Cost"
        Me.STDCOSTDataGridViewTextBoxColumn.Name = "STDCOSTDataGridViewTextBoxColumn"
        Me.STDCOSTDataGridViewTextBoxColumn.ReadOnly = True
        Me.STDCOSTDataGridViewTextBoxColumn.Width = 70
        '
        'MEMODataGridViewTextBoxColumn
        '
        Me.MEMODataGridViewTextBoxColumn.DataPropertyName = "MEMO"
        Me.MEMODataGridViewTextBoxColumn.HeaderText = "Memo"
        Me.MEMODataGridViewTextBoxColumn.Name = "MEMODataGridViewTextBoxColumn"
        Me.MEMODataGridViewTextBoxColumn.ReadOnly = True
        Me.MEMODataGridViewTextBoxColumn.Width = 150
        '
        'MST_ITEMSBindingSource
        '
        Me.MST_ITEMSBindingSource.DataMember = "MST_ITEMS"
        Me.MST_ITEMSBindingSource.DataSource = Me.CSAccInvDataset
        '
        'CSAccInvDataset
        '
        Me.CSAccInvDataset.DataSetName = "CSAccInvDataset"
        Me.CSAccInvDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ITEM_CODETextBox
        '
        Me.ITEM_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITEMSBindingSource, "ITEM_CODE", True))
        Me.ITEM_CODETextBox.Location = New System.Drawing.Point(91, 18)
        Me.ITEM_CODETextBox.Name = "ITEM_CODETextBox"
        Me.ITEM_CODETextBox.Size = New System.Drawing.Size(124, 20)
        Me.ITEM_CODETextBox.TabIndex = 0
        '
        'ITEM_NAMETextBox
        '
        Me.ITEM_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITEMSBindingSource, "ITEM_NAME", True))
        Me.ITEM_NAMETextBox.Location = New System.Drawing.Point(91, 48)
        Me.ITEM_NAMETextBox.Name = "ITEM_NAMETextBox"
        Me.ITEM_NAMETextBox.Size = New System.Drawing.Size(170, 20)
        Me.ITEM_NAMETextBox.TabIndex = 1
        '
        'ITEM_TYPE_NOComboBox
        '
        Me.ITEM_TYPE_NOComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_ITEMSBindingSource, "ITEM_TYPE_NO", True))
        Me.ITEM_TYPE_NOComboBox.DataSource = Me.MSTITEMTYPEBindingSource
        Me.ITEM_TYPE_NOComboBox.DisplayMember = "ITEM_TYPE_NAME"
        Me.ITEM_TYPE_NOComboBox.FormattingEnabled = True
        Me.ITEM_TYPE_NOComboBox.Location = New System.Drawing.Point(91, 76)
        Me.ITEM_TYPE_NOComboBox.Name = "ITEM_TYPE_NOComboBox"
        Me.ITEM_TYPE_NOComboBox.Size = New System.Drawing.Size(170, 21)
        Me.ITEM_TYPE_NOComboBox.TabIndex = 2
        Me.ITEM_TYPE_NOComboBox.ValueMember = "ITEM_TYPE_NO"
        '
        'UNIT_PRICETextBox
        '
        Me.UNIT_PRICETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITEMSBindingSource, "UNIT_PRICE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.UNIT_PRICETextBox.Location = New System.Drawing.Point(333, 76)
        Me.UNIT_PRICETextBox.Name = "UNIT_PRICETextBox"
        Me.UNIT_PRICETextBox.Size = New System.Drawing.Size(85, 20)
        Me.UNIT_PRICETextBox.TabIndex = 4
        Me.UNIT_PRICETextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'STD_COSTTextBox
        '
        Me.STD_COSTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITEMSBindingSource, "STD_COST", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.STD_COSTTextBox.Location = New System.Drawing.Point(485, 77)
        Me.STD_COSTTextBox.Name = "STD_COSTTextBox"
        Me.STD_COSTTextBox.Size = New System.Drawing.Size(85, 20)
        Me.STD_COSTTextBox.TabIndex = 5
        Me.STD_COSTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'COGS_ACCComboBox
        '
        Me.COGS_ACCComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COGS_ACCComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_ITEMSBindingSource, "COGS_ACC", True))
        Me.COGS_ACCComboBox.DataSource = Me.MSTACCOUNTBindingSource1
        Me.COGS_ACCComboBox.DisplayMember = "ACC_NAME"
        Me.COGS_ACCComboBox.FormattingEnabled = True
        Me.COGS_ACCComboBox.Location = New System.Drawing.Point(119, 19)
        Me.COGS_ACCComboBox.Name = "COGS_ACCComboBox"
        Me.COGS_ACCComboBox.Size = New System.Drawing.Size(394, 21)
        Me.COGS_ACCComboBox.TabIndex = 0
        Me.COGS_ACCComboBox.ValueMember = "ACC_CODE"
        '
        'MSTACCOUNTBindingSource1
        '
        Me.MSTACCOUNTBindingSource1.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource1.DataSource = Me.CSAccInvDataset
        Me.MSTACCOUNTBindingSource1.Filter = "ACC_TYPE=7"
        '
        'INV_ACCComboBox
        '
        Me.INV_ACCComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.INV_ACCComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_ITEMSBindingSource, "INV_ACC", True))
        Me.INV_ACCComboBox.DataSource = Me.MSTACCOUNTBindingSource2
        Me.INV_ACCComboBox.DisplayMember = "ACC_NAME"
        Me.INV_ACCComboBox.FormattingEnabled = True
        Me.INV_ACCComboBox.Location = New System.Drawing.Point(119, 45)
        Me.INV_ACCComboBox.Name = "INV_ACCComboBox"
        Me.INV_ACCComboBox.Size = New System.Drawing.Size(394, 21)
        Me.INV_ACCComboBox.TabIndex = 2
        Me.INV_ACCComboBox.ValueMember = "ACC_CODE"
        '
        'MSTACCOUNTBindingSource2
        '
        Me.MSTACCOUNTBindingSource2.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource2.DataSource = Me.CSAccInvDataset
        Me.MSTACCOUNTBindingSource2.Filter = "ACC_TYPE=2"
        '
        'MEMOTextBox
        '
        Me.MEMOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITEMSBindingSource, "MEMO", True))
        Me.MEMOTextBox.Location = New System.Drawing.Point(91, 103)
        Me.MEMOTextBox.Multiline = True
        Me.MEMOTextBox.Name = "MEMOTextBox"
        Me.MEMOTextBox.Size = New System.Drawing.Size(479, 39)
        Me.MEMOTextBox.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnInvAcc)
        Me.GroupBox1.Controls.Add(Me.btnCOGSAcc)
        Me.GroupBox1.Controls.Add(Me.COGS_ACCComboBox)
        Me.GroupBox1.Controls.Add(INV_ACCLabel)
        Me.GroupBox1.Controls.Add(COGS_ACCLabel)
        Me.GroupBox1.Controls.Add(Me.INV_ACCComboBox)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 148)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(554, 85)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Accounts"
        '
        'btnInvAcc
        '
        Me.btnInvAcc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInvAcc.Location = New System.Drawing.Point(515, 45)
        Me.btnInvAcc.Name = "btnInvAcc"
        Me.btnInvAcc.Size = New System.Drawing.Size(25, 20)
        Me.btnInvAcc.TabIndex = 3
        Me.btnInvAcc.Text = "..."
        Me.btnInvAcc.UseVisualStyleBackColor = True
        '
        'btnCOGSAcc
        '
        Me.btnCOGSAcc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCOGSAcc.Location = New System.Drawing.Point(515, 19)
        Me.btnCOGSAcc.Name = "btnCOGSAcc"
        Me.btnCOGSAcc.Size = New System.Drawing.Size(25, 20)
        Me.btnCOGSAcc.TabIndex = 1
        Me.btnCOGSAcc.Text = "..."
        Me.btnCOGSAcc.UseVisualStyleBackColor = True
        '
        'btnItemType
        '
        Me.btnItemType.Location = New System.Drawing.Point(261, 77)
        Me.btnItemType.Name = "btnItemType"
        Me.btnItemType.Size = New System.Drawing.Size(25, 20)
        Me.btnItemType.TabIndex = 3
        Me.btnItemType.Text = "..."
        Me.btnItemType.UseVisualStyleBackColor = True
        '
        'COLOR_CODEComboBox
        '
        Me.COLOR_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_ITEMSBindingSource, "COLOR_CODE", True))
        Me.COLOR_CODEComboBox.DataSource = Me.MSTITMCOLORBindingSource
        Me.COLOR_CODEComboBox.DisplayMember = "COLOR_NAME"
        Me.COLOR_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COLOR_CODEComboBox.FormattingEnabled = True
        Me.COLOR_CODEComboBox.Location = New System.Drawing.Point(91, 244)
        Me.COLOR_CODEComboBox.Name = "COLOR_CODEComboBox"
        Me.COLOR_CODEComboBox.Size = New System.Drawing.Size(170, 21)
        Me.COLOR_CODEComboBox.TabIndex = 8
        Me.COLOR_CODEComboBox.ValueMember = "COLOR_CODE"
        '
        'MSTITMCOLORBindingSource
        '
        Me.MSTITMCOLORBindingSource.DataMember = "MST_ITMCOLOR"
        Me.MSTITMCOLORBindingSource.DataSource = Me.CSAccInvDataset
        '
        'SIZE_CODEComboBox
        '
        Me.SIZE_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_ITEMSBindingSource, "SIZE_CODE", True))
        Me.SIZE_CODEComboBox.DataSource = Me.MSTITMSIZEBindingSource
        Me.SIZE_CODEComboBox.DisplayMember = "SIZE_NAME"
        Me.SIZE_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SIZE_CODEComboBox.FormattingEnabled = True
        Me.SIZE_CODEComboBox.Location = New System.Drawing.Point(91, 269)
        Me.SIZE_CODEComboBox.Name = "SIZE_CODEComboBox"
        Me.SIZE_CODEComboBox.Size = New System.Drawing.Size(170, 21)
        Me.SIZE_CODEComboBox.TabIndex = 10
        Me.SIZE_CODEComboBox.ValueMember = "SIZE_CODE"
        '
        'MSTITMSIZEBindingSource
        '
        Me.MSTITMSIZEBindingSource.DataMember = "MST_ITMSIZE"
        Me.MSTITMSIZEBindingSource.DataSource = Me.CSAccInvDataset
        '
        'ITMGRP_CODETextBox
        '
        Me.ITMGRP_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITEMSBindingSource, "ITMGRP_CODE", True))
        Me.ITMGRP_CODETextBox.Location = New System.Drawing.Point(91, 293)
        Me.ITMGRP_CODETextBox.Name = "ITMGRP_CODETextBox"
        Me.ITMGRP_CODETextBox.Size = New System.Drawing.Size(124, 20)
        Me.ITMGRP_CODETextBox.TabIndex = 12
        '
        'btnColor
        '
        Me.btnColor.Location = New System.Drawing.Point(262, 245)
        Me.btnColor.Name = "btnColor"
        Me.btnColor.Size = New System.Drawing.Size(25, 20)
        Me.btnColor.TabIndex = 9
        Me.btnColor.Text = "..."
        Me.btnColor.UseVisualStyleBackColor = True
        '
        'btnSize
        '
        Me.btnSize.Location = New System.Drawing.Point(262, 265)
        Me.btnSize.Name = "btnSize"
        Me.btnSize.Size = New System.Drawing.Size(25, 20)
        Me.btnSize.TabIndex = 11
        Me.btnSize.Text = "..."
        Me.btnSize.UseVisualStyleBackColor = True
        '
        'btnItemGrp
        '
        Me.btnItemGrp.Location = New System.Drawing.Point(262, 316)
        Me.btnItemGrp.Name = "btnItemGrp"
        Me.btnItemGrp.Size = New System.Drawing.Size(25, 20)
        Me.btnItemGrp.TabIndex = 15
        Me.btnItemGrp.Text = "..."
        Me.btnItemGrp.UseVisualStyleBackColor = True
        '
        'MST_ITMGRPBindingSource
        '
        Me.MST_ITMGRPBindingSource.DataMember = "MST_ITMGRP"
        Me.MST_ITMGRPBindingSource.DataSource = Me.CSAccInvDataset
        '
        'lbItmGrpName
        '
        Me.lbItmGrpName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbItmGrpName.Location = New System.Drawing.Point(91, 316)
        Me.lbItmGrpName.Name = "lbItmGrpName"
        Me.lbItmGrpName.Size = New System.Drawing.Size(170, 20)
        Me.lbItmGrpName.TabIndex = 14
        '
        'Timer1
        '
        Me.Timer1.Interval = 250
        '
        'ISACTIVECheckBox
        '
        Me.ISACTIVECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MST_ITEMSBindingSource, "ISACTIVE", True))
        Me.ISACTIVECheckBox.Location = New System.Drawing.Point(272, 292)
        Me.ISACTIVECheckBox.Name = "ISACTIVECheckBox"
        Me.ISACTIVECheckBox.Size = New System.Drawing.Size(14, 24)
        Me.ISACTIVECheckBox.TabIndex = 25
        '
        'BARCODE1TextBox
        '
        Me.BARCODE1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITEMSBindingSource, "BARCODE1", True))
        Me.BARCODE1TextBox.Location = New System.Drawing.Point(362, 239)
        Me.BARCODE1TextBox.Name = "BARCODE1TextBox"
        Me.BARCODE1TextBox.Size = New System.Drawing.Size(208, 20)
        Me.BARCODE1TextBox.TabIndex = 20
        '
        'BARCODE2TextBox
        '
        Me.BARCODE2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITEMSBindingSource, "BARCODE2", True))
        Me.BARCODE2TextBox.Location = New System.Drawing.Point(362, 261)
        Me.BARCODE2TextBox.Name = "BARCODE2TextBox"
        Me.BARCODE2TextBox.Size = New System.Drawing.Size(208, 20)
        Me.BARCODE2TextBox.TabIndex = 21
        '
        'BARCODE3TextBox
        '
        Me.BARCODE3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITEMSBindingSource, "BARCODE3", True))
        Me.BARCODE3TextBox.Location = New System.Drawing.Point(362, 282)
        Me.BARCODE3TextBox.Name = "BARCODE3TextBox"
        Me.BARCODE3TextBox.Size = New System.Drawing.Size(208, 20)
        Me.BARCODE3TextBox.TabIndex = 22
        '
        'BARCODE4TextBox
        '
        Me.BARCODE4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITEMSBindingSource, "BARCODE4", True))
        Me.BARCODE4TextBox.Location = New System.Drawing.Point(362, 302)
        Me.BARCODE4TextBox.Name = "BARCODE4TextBox"
        Me.BARCODE4TextBox.Size = New System.Drawing.Size(208, 20)
        Me.BARCODE4TextBox.TabIndex = 23
        '
        'BARCODE5TextBox
        '
        Me.BARCODE5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITEMSBindingSource, "BARCODE5", True))
        Me.BARCODE5TextBox.Location = New System.Drawing.Point(362, 322)
        Me.BARCODE5TextBox.Name = "BARCODE5TextBox"
        Me.BARCODE5TextBox.Size = New System.Drawing.Size(208, 20)
        Me.BARCODE5TextBox.TabIndex = 24
        '
        'GSTGrp
        '
        Me.GSTGrp.Controls.Add(Me.Label4)
        Me.GSTGrp.Controls.Add(Me.Label3)
        Me.GSTGrp.Controls.Add(Me.TextBox2)
        Me.GSTGrp.Controls.Add(Me.TextBox1)
        Me.GSTGrp.Controls.Add(Me.Label2)
        Me.GSTGrp.Location = New System.Drawing.Point(286, 12)
        Me.GSTGrp.Name = "GSTGrp"
        Me.GSTGrp.Size = New System.Drawing.Size(284, 56)
        Me.GSTGrp.TabIndex = 37
        Me.GSTGrp.TabStop = False
        Me.GSTGrp.Text = "GST \ VAT Calculation"
        Me.GSTGrp.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.Label4.Location = New System.Drawing.Point(158, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "<enter> to update price"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(101, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Price After Tax : "
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(191, 17)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(79, 20)
        Me.TextBox2.TabIndex = 2
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(54, 17)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(39, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Rate : "
        '
        'CLASS1_CODEComboBox
        '
        Me.CLASS1_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_ITEMSBindingSource, "CLASS1_CODE", True))
        Me.CLASS1_CODEComboBox.DataSource = Me.MSTCLASS1BindingSource
        Me.CLASS1_CODEComboBox.DisplayMember = "CLASS1_NAME"
        Me.CLASS1_CODEComboBox.FormattingEnabled = True
        Me.CLASS1_CODEComboBox.Location = New System.Drawing.Point(91, 341)
        Me.CLASS1_CODEComboBox.Name = "CLASS1_CODEComboBox"
        Me.CLASS1_CODEComboBox.Size = New System.Drawing.Size(170, 21)
        Me.CLASS1_CODEComboBox.TabIndex = 16
        Me.CLASS1_CODEComboBox.ValueMember = "CLASS1_CODE"
        '
        'MSTCLASS1BindingSource
        '
        Me.MSTCLASS1BindingSource.DataMember = "MST_CLASS1"
        Me.MSTCLASS1BindingSource.DataSource = Me.CSAccInvDataset
        '
        'CLASS2_CODEComboBox
        '
        Me.CLASS2_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_ITEMSBindingSource, "CLASS2_CODE", True))
        Me.CLASS2_CODEComboBox.DataSource = Me.MSTCLASS2BindingSource
        Me.CLASS2_CODEComboBox.DisplayMember = "CLASS2_NAME"
        Me.CLASS2_CODEComboBox.FormattingEnabled = True
        Me.CLASS2_CODEComboBox.Location = New System.Drawing.Point(91, 365)
        Me.CLASS2_CODEComboBox.Name = "CLASS2_CODEComboBox"
        Me.CLASS2_CODEComboBox.Size = New System.Drawing.Size(170, 21)
        Me.CLASS2_CODEComboBox.TabIndex = 18
        Me.CLASS2_CODEComboBox.ValueMember = "CLASS2_CODE"
        '
        'MSTCLASS2BindingSource
        '
        Me.MSTCLASS2BindingSource.DataMember = "MST_CLASS2"
        Me.MSTCLASS2BindingSource.DataSource = Me.CSAccInvDataset
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(262, 341)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 20)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(262, 365)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(25, 20)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'fmItemMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "80300")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "fmItemMaster"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Item Master File"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTITEMTYPEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.MSTITMCOLORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTITMSIZEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ITMGRPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GSTGrp.ResumeLayout(False)
        Me.GSTGrp.PerformLayout()
        CType(Me.MSTCLASS1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTCLASS2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MSTITEMTYPEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MST_ITEMSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSAccInvDataset As ZalnoTia.CSAccInvDataset
    Friend WithEvents ITEMCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITEMNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemType As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents UNITPRICEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STDCOSTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MEMODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MEMOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents INV_ACCComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents COGS_ACCComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents STD_COSTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UNIT_PRICETextBox As System.Windows.Forms.TextBox
    Friend WithEvents ITEM_TYPE_NOComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ITEM_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents ITEM_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnItemType As System.Windows.Forms.Button
    Friend WithEvents btnInvAcc As System.Windows.Forms.Button
    Friend WithEvents btnCOGSAcc As System.Windows.Forms.Button
    Friend WithEvents MSTACCOUNTBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MSTACCOUNTBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents ITMGRP_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents SIZE_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents COLOR_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MSTITMSIZEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTITMCOLORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnColor As System.Windows.Forms.Button
    Friend WithEvents btnSize As System.Windows.Forms.Button
    Friend WithEvents btnItemGrp As System.Windows.Forms.Button
    Friend WithEvents MST_ITMGRPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lbItmGrpName As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ISACTIVECheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BARCODE4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BARCODE3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BARCODE2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BARCODE1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BARCODE5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GSTGrp As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CLASS2_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CLASS1_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MSTCLASS2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTCLASS1BindingSource As System.Windows.Forms.BindingSource
End Class
