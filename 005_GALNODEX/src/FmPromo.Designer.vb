<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmPromo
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
        Dim PRM_CODELabel As System.Windows.Forms.Label
        Dim PRM_NAMELabel As System.Windows.Forms.Label
        Dim MEMOLabel As System.Windows.Forms.Label
        Dim STARTDATELabel As System.Windows.Forms.Label
        Dim ENDDATELabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GALNODEXPromoDataset = New ZalnoTia.GALNODEXPromoDataset
        Me.TRN_PROMOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRN_PROMOITMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MSTITEMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PRM_CODETextBox = New System.Windows.Forms.TextBox
        Me.PRM_NAMETextBox = New System.Windows.Forms.TextBox
        Me.MEMOTextBox = New System.Windows.Forms.TextBox
        Me.STARTDATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.ENDDATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TRN_PRMRULESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RulesGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RepurchaseGridView = New System.Windows.Forms.DataGridView
        Me.FRQTYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TOQTYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DISCOUNTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRICEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRN_PROMORPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ItemsGridView = New System.Windows.Forms.DataGridView
        Me.ITEMCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ItemButton = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Label1 = New System.Windows.Forms.Label
        PRM_CODELabel = New System.Windows.Forms.Label
        PRM_NAMELabel = New System.Windows.Forms.Label
        MEMOLabel = New System.Windows.Forms.Label
        STARTDATELabel = New System.Windows.Forms.Label
        ENDDATELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GALNODEXPromoDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_PROMOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_PROMOITMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTITEMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_PRMRULESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RulesGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepurchaseGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_PROMORPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BrowsePage
        '
        Me.BrowsePage.Controls.Add(Me.BrowseGrid)
        Me.BrowsePage.Controls.SetChildIndex(Me.btnOKCancelPanel, 0)
        Me.BrowsePage.Controls.SetChildIndex(Me.BrowseGrid, 0)
        '
        'EditPage
        '
        Me.EditPage.AutoScroll = True
        Me.EditPage.Controls.Add(Me.Label1)
        Me.EditPage.Controls.Add(Me.GroupBox1)
        Me.EditPage.Controls.Add(Me.RepurchaseGridView)
        Me.EditPage.Controls.Add(Me.RulesGridView)
        Me.EditPage.Controls.Add(ENDDATELabel)
        Me.EditPage.Controls.Add(Me.ENDDATEDateTimePicker)
        Me.EditPage.Controls.Add(STARTDATELabel)
        Me.EditPage.Controls.Add(Me.STARTDATEDateTimePicker)
        Me.EditPage.Controls.Add(MEMOLabel)
        Me.EditPage.Controls.Add(Me.MEMOTextBox)
        Me.EditPage.Controls.Add(PRM_NAMELabel)
        Me.EditPage.Controls.Add(Me.PRM_NAMETextBox)
        Me.EditPage.Controls.Add(PRM_CODELabel)
        Me.EditPage.Controls.Add(Me.PRM_CODETextBox)
        Me.EditPage.Controls.Add(Me.ItemsGridView)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'PRM_CODELabel
        '
        PRM_CODELabel.AutoSize = True
        PRM_CODELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        PRM_CODELabel.Location = New System.Drawing.Point(22, 9)
        PRM_CODELabel.Name = "PRM_CODELabel"
        PRM_CODELabel.Size = New System.Drawing.Size(52, 13)
        PRM_CODELabel.TabIndex = 1
        PRM_CODELabel.Text = "Promo# : "
        '
        'PRM_NAMELabel
        '
        PRM_NAMELabel.AutoSize = True
        PRM_NAMELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        PRM_NAMELabel.Location = New System.Drawing.Point(206, 9)
        PRM_NAMELabel.Name = "PRM_NAMELabel"
        PRM_NAMELabel.Size = New System.Drawing.Size(68, 13)
        PRM_NAMELabel.TabIndex = 3
        PRM_NAMELabel.Text = "Description : "
        '
        'MEMOLabel
        '
        MEMOLabel.AutoSize = True
        MEMOLabel.Location = New System.Drawing.Point(226, 28)
        MEMOLabel.Name = "MEMOLabel"
        MEMOLabel.Size = New System.Drawing.Size(45, 13)
        MEMOLabel.TabIndex = 5
        MEMOLabel.Text = "Memo : "
        '
        'STARTDATELabel
        '
        STARTDATELabel.AutoSize = True
        STARTDATELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        STARTDATELabel.Location = New System.Drawing.Point(10, 29)
        STARTDATELabel.Name = "STARTDATELabel"
        STARTDATELabel.Size = New System.Drawing.Size(64, 13)
        STARTDATELabel.TabIndex = 7
        STARTDATELabel.Text = "Start Date : "
        '
        'ENDDATELabel
        '
        ENDDATELabel.AutoSize = True
        ENDDATELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        ENDDATELabel.Location = New System.Drawing.Point(13, 49)
        ENDDATELabel.Name = "ENDDATELabel"
        ENDDATELabel.Size = New System.Drawing.Size(61, 13)
        ENDDATELabel.TabIndex = 9
        ENDDATELabel.Text = "End Date : "
        '
        'GALNODEXPromoDataset
        '
        Me.GALNODEXPromoDataset.DataSetName = "GALNODEXPromoDataset"
        Me.GALNODEXPromoDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TRN_PROMOBindingSource
        '
        Me.TRN_PROMOBindingSource.DataMember = "TRN_PROMO"
        Me.TRN_PROMOBindingSource.DataSource = Me.GALNODEXPromoDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.BrowseGrid.DataSource = Me.TRN_PROMOBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.MultiSelect = False
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.RowHeadersWidth = 20
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 415)
        Me.BrowseGrid.TabIndex = 4
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "PRM_CODE"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Promo#"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 85
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PRM_NAME"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MEMO"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Memo"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "STARTDATE"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Start Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ENDDATE"
        Me.DataGridViewTextBoxColumn6.HeaderText = "End Date"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'TRN_PROMOITMBindingSource
        '
        Me.TRN_PROMOITMBindingSource.DataSource = Me.TRN_PROMOBindingSource
        Me.TRN_PROMOITMBindingSource.DataMember = "FK_TRN_PROMOITM_TRN_PROMO"
        '
        'MSTITEMSBindingSource
        '
        Me.MSTITEMSBindingSource.DataMember = "MST_ITEMS"
        Me.MSTITEMSBindingSource.DataSource = Me.GALNODEXPromoDataset
        '
        'PRM_CODETextBox
        '
        Me.PRM_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_PROMOBindingSource, "PRM_CODE", True))
        Me.PRM_CODETextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.PRM_CODETextBox.Location = New System.Drawing.Point(74, 6)
        Me.PRM_CODETextBox.Name = "PRM_CODETextBox"
        Me.PRM_CODETextBox.Size = New System.Drawing.Size(126, 18)
        Me.PRM_CODETextBox.TabIndex = 0
        '
        'PRM_NAMETextBox
        '
        Me.PRM_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_PROMOBindingSource, "PRM_NAME", True))
        Me.PRM_NAMETextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.PRM_NAMETextBox.Location = New System.Drawing.Point(277, 6)
        Me.PRM_NAMETextBox.Name = "PRM_NAMETextBox"
        Me.PRM_NAMETextBox.Size = New System.Drawing.Size(294, 18)
        Me.PRM_NAMETextBox.TabIndex = 1
        '
        'MEMOTextBox
        '
        Me.MEMOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_PROMOBindingSource, "MEMO", True))
        Me.MEMOTextBox.Location = New System.Drawing.Point(277, 26)
        Me.MEMOTextBox.Multiline = True
        Me.MEMOTextBox.Name = "MEMOTextBox"
        Me.MEMOTextBox.Size = New System.Drawing.Size(294, 37)
        Me.MEMOTextBox.TabIndex = 4
        '
        'STARTDATEDateTimePicker
        '
        Me.STARTDATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_PROMOBindingSource, "STARTDATE", True))
        Me.STARTDATEDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.STARTDATEDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.STARTDATEDateTimePicker.Location = New System.Drawing.Point(74, 26)
        Me.STARTDATEDateTimePicker.Name = "STARTDATEDateTimePicker"
        Me.STARTDATEDateTimePicker.Size = New System.Drawing.Size(126, 18)
        Me.STARTDATEDateTimePicker.TabIndex = 2
        '
        'ENDDATEDateTimePicker
        '
        Me.ENDDATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_PROMOBindingSource, "ENDDATE", True))
        Me.ENDDATEDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.ENDDATEDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ENDDATEDateTimePicker.Location = New System.Drawing.Point(74, 45)
        Me.ENDDATEDateTimePicker.Name = "ENDDATEDateTimePicker"
        Me.ENDDATEDateTimePicker.Size = New System.Drawing.Size(126, 18)
        Me.ENDDATEDateTimePicker.TabIndex = 3
        '
        'TRN_PRMRULESBindingSource
        '
        Me.TRN_PRMRULESBindingSource.DataSource = Me.TRN_PROMOBindingSource
        Me.TRN_PRMRULESBindingSource.DataMember = "FK_TRN_PRMRULES_TRN_PROMO"
        '
        'RulesGridView
        '
        Me.RulesGridView.AllowUserToAddRows = False
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.RulesGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.RulesGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RulesGridView.AutoGenerateColumns = False
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RulesGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.RulesGridView.ColumnHeadersHeight = 18
        Me.RulesGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.RulesGridView.DataSource = Me.TRN_PRMRULESBindingSource
        Me.RulesGridView.Location = New System.Drawing.Point(203, 88)
        Me.RulesGridView.MultiSelect = False
        Me.RulesGridView.Name = "RulesGridView"
        Me.RulesGridView.RowHeadersWidth = 10
        Me.RulesGridView.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.RulesGridView.RowTemplate.Height = 18
        Me.RulesGridView.Size = New System.Drawing.Size(376, 190)
        Me.RulesGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "FRQTY"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle24.Format = "N0"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn8.HeaderText = "Qty From"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "TOQTY"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn9.HeaderText = "Qty To"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "DISCOUNT"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn10.HeaderText = "Discount (%)"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PRICE"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn11.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'RepurchaseGridView
        '
        Me.RepurchaseGridView.AllowUserToAddRows = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.RepurchaseGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.RepurchaseGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RepurchaseGridView.AutoGenerateColumns = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RepurchaseGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.RepurchaseGridView.ColumnHeadersHeight = 18
        Me.RepurchaseGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FRQTYDataGridViewTextBoxColumn, Me.TOQTYDataGridViewTextBoxColumn, Me.DISCOUNTDataGridViewTextBoxColumn, Me.PRICEDataGridViewTextBoxColumn})
        Me.RepurchaseGridView.DataSource = Me.TRN_PROMORPBindingSource
        Me.RepurchaseGridView.Location = New System.Drawing.Point(203, 284)
        Me.RepurchaseGridView.MultiSelect = False
        Me.RepurchaseGridView.Name = "RepurchaseGridView"
        Me.RepurchaseGridView.RowHeadersWidth = 10
        Me.RepurchaseGridView.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.RepurchaseGridView.RowTemplate.Height = 18
        Me.RepurchaseGridView.Size = New System.Drawing.Size(376, 165)
        Me.RepurchaseGridView.TabIndex = 7
        '
        'FRQTYDataGridViewTextBoxColumn
        '
        Me.FRQTYDataGridViewTextBoxColumn.DataPropertyName = "FRQTY"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.FRQTYDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.FRQTYDataGridViewTextBoxColumn.HeaderText = "Qty From"
        Me.FRQTYDataGridViewTextBoxColumn.Name = "FRQTYDataGridViewTextBoxColumn"
        Me.FRQTYDataGridViewTextBoxColumn.Width = 80
        '
        'TOQTYDataGridViewTextBoxColumn
        '
        Me.TOQTYDataGridViewTextBoxColumn.DataPropertyName = "TOQTY"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.TOQTYDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.TOQTYDataGridViewTextBoxColumn.HeaderText = "Qty To"
        Me.TOQTYDataGridViewTextBoxColumn.Name = "TOQTYDataGridViewTextBoxColumn"
        Me.TOQTYDataGridViewTextBoxColumn.Width = 80
        '
        'DISCOUNTDataGridViewTextBoxColumn
        '
        Me.DISCOUNTDataGridViewTextBoxColumn.DataPropertyName = "DISCOUNT"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DISCOUNTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.DISCOUNTDataGridViewTextBoxColumn.HeaderText = "Discount(%)"
        Me.DISCOUNTDataGridViewTextBoxColumn.Name = "DISCOUNTDataGridViewTextBoxColumn"
        '
        'PRICEDataGridViewTextBoxColumn
        '
        Me.PRICEDataGridViewTextBoxColumn.DataPropertyName = "PRICE"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.PRICEDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.PRICEDataGridViewTextBoxColumn.HeaderText = "Price"
        Me.PRICEDataGridViewTextBoxColumn.Name = "PRICEDataGridViewTextBoxColumn"
        '
        'TRN_PROMORPBindingSource
        '
        Me.TRN_PROMORPBindingSource.DataSource = Me.TRN_PRMRULESBindingSource
        Me.TRN_PROMORPBindingSource.DataMember = "FK_TRN_PROMORP_TRN_PROMORULE"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(13, 69)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(565, 3)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        '
        'ItemsGridView
        '
        Me.ItemsGridView.AllowUserToAddRows = False
        Me.ItemsGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ItemsGridView.AutoGenerateColumns = False
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ItemsGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.ItemsGridView.ColumnHeadersHeight = 18
        Me.ItemsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ITEMCODEDataGridViewTextBoxColumn, Me.ItemButton})
        Me.ItemsGridView.DataSource = Me.TRN_PROMOITMBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemsGridView.DefaultCellStyle = DataGridViewCellStyle19
        Me.ItemsGridView.Location = New System.Drawing.Point(3, 88)
        Me.ItemsGridView.MultiSelect = False
        Me.ItemsGridView.Name = "ItemsGridView"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ItemsGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.ItemsGridView.RowHeadersWidth = 10
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.ItemsGridView.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.ItemsGridView.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.ItemsGridView.RowTemplate.Height = 18
        Me.ItemsGridView.Size = New System.Drawing.Size(196, 362)
        Me.ItemsGridView.TabIndex = 5
        '
        'ITEMCODEDataGridViewTextBoxColumn
        '
        Me.ITEMCODEDataGridViewTextBoxColumn.DataPropertyName = "ITEM_CODE"
        Me.ITEMCODEDataGridViewTextBoxColumn.HeaderText = "Item#"
        Me.ITEMCODEDataGridViewTextBoxColumn.Name = "ITEMCODEDataGridViewTextBoxColumn"
        Me.ITEMCODEDataGridViewTextBoxColumn.Width = 160
        '
        'ItemButton
        '
        Me.ItemButton.HeaderText = ""
        Me.ItemButton.Name = "ItemButton"
        Me.ItemButton.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ItemButton.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ItemButton.Width = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.Label1.Location = New System.Drawing.Point(2, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(255, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Press <Down> key to create new records for all grids "
        '
        'FmPromo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmPromo"
        Me.HelpProvider1.SetShowHelp(Me, False)
        Me.Text = "Promotion"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GALNODEXPromoDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_PROMOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_PROMOITMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTITEMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_PRMRULESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RulesGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepurchaseGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_PROMORPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TRN_PROMOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GALNODEXPromoDataset As ZalnoTia.GALNODEXPromoDataset
    Friend WithEvents TRN_PROMOITMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTITEMSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ENDDATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents STARTDATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MEMOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PRM_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents PRM_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents RulesGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_PRMRULESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepurchaseGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_PROMORPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FRQTYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOQTYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISCOUNTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ITEMCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemButton As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
