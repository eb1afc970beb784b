<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmReceiving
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
        Dim Label1 As System.Windows.Forms.Label
        Dim TOTAL_PRICELabel As System.Windows.Forms.Label
        Dim MEMOLabel As System.Windows.Forms.Label
        Dim ACC_YEARLabel As System.Windows.Forms.Label
        Dim ACC_MONTHLabel As System.Windows.Forms.Label
        Dim AmountLabel As System.Windows.Forms.Label
        Dim QtyLabel As System.Windows.Forms.Label
        Dim WHNOLabel As System.Windows.Forms.Label
        Dim TRAN_DATELabel As System.Windows.Forms.Label
        Dim TRAN_CODELabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.TRANCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WAREHOUSEGridViewCombobox = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTWAREHOUSEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MEMODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRANDATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RCAMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRN_RCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarvoZaRcvDataset = New ZalnoTia.GarvoZaRcvDataset
        Me.TRAN_CODETextBox = New System.Windows.Forms.TextBox
        Me.TRAN_DATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.WHNOComboBox = New System.Windows.Forms.ComboBox
        Me.MEMOTextBox = New System.Windows.Forms.TextBox
        Me.RC_AMTTextBox = New System.Windows.Forms.TextBox
        Me.TRN_RCDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRN_RCDDataGridView = New System.Windows.Forms.DataGridView
        Me.ItemColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ItemButtonColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.ItemNameComboboxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MST_ITEMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SubtotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTWAREHOUSEBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TOTAL_PRICETextBox = New System.Windows.Forms.TextBox
        Me.btnWarehouse = New System.Windows.Forms.Button
        Me.ACC_YEARNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ACC_MONTHNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.btnVendor = New System.Windows.Forms.Button
        Me.VendorCombobox = New System.Windows.Forms.ComboBox
        Me.MSTVENDORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RCListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        TOTAL_PRICELabel = New System.Windows.Forms.Label
        MEMOLabel = New System.Windows.Forms.Label
        ACC_YEARLabel = New System.Windows.Forms.Label
        ACC_MONTHLabel = New System.Windows.Forms.Label
        AmountLabel = New System.Windows.Forms.Label
        QtyLabel = New System.Windows.Forms.Label
        WHNOLabel = New System.Windows.Forms.Label
        TRAN_DATELabel = New System.Windows.Forms.Label
        TRAN_CODELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTWAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_RCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarvoZaRcvDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_RCDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_RCDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTWAREHOUSEBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_MONTHNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTVENDORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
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
        Me.EditPage.Controls.Add(Me.Label2)
        Me.EditPage.Controls.Add(Me.btnVendor)
        Me.EditPage.Controls.Add(Label1)
        Me.EditPage.Controls.Add(Me.VendorCombobox)
        Me.EditPage.Controls.Add(ACC_MONTHLabel)
        Me.EditPage.Controls.Add(Me.ACC_MONTHNumericUpDown)
        Me.EditPage.Controls.Add(ACC_YEARLabel)
        Me.EditPage.Controls.Add(Me.ACC_YEARNumericUpDown)
        Me.EditPage.Controls.Add(Me.btnWarehouse)
        Me.EditPage.Controls.Add(TOTAL_PRICELabel)
        Me.EditPage.Controls.Add(Me.TOTAL_PRICETextBox)
        Me.EditPage.Controls.Add(Me.TRN_RCDDataGridView)
        Me.EditPage.Controls.Add(AmountLabel)
        Me.EditPage.Controls.Add(Me.RC_AMTTextBox)
        Me.EditPage.Controls.Add(MEMOLabel)
        Me.EditPage.Controls.Add(Me.MEMOTextBox)
        Me.EditPage.Controls.Add(WHNOLabel)
        Me.EditPage.Controls.Add(Me.WHNOComboBox)
        Me.EditPage.Controls.Add(TRAN_DATELabel)
        Me.EditPage.Controls.Add(Me.TRAN_DATEDateTimePicker)
        Me.EditPage.Controls.Add(TRAN_CODELabel)
        Me.EditPage.Controls.Add(Me.TRAN_CODETextBox)
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'TRAN_CODELabel
        '
        TRAN_CODELabel.AutoSize = True
        TRAN_CODELabel.Location = New System.Drawing.Point(36, 12)
        TRAN_CODELabel.Name = "TRAN_CODELabel"
        TRAN_CODELabel.Size = New System.Drawing.Size(43, 13)
        TRAN_CODELabel.TabIndex = 2
        TRAN_CODELabel.Text = "Rcv# : "
        '
        'TRAN_DATELabel
        '
        TRAN_DATELabel.AutoSize = True
        TRAN_DATELabel.Location = New System.Drawing.Point(323, 12)
        TRAN_DATELabel.Name = "TRAN_DATELabel"
        TRAN_DATELabel.Size = New System.Drawing.Size(64, 13)
        TRAN_DATELabel.TabIndex = 3
        TRAN_DATELabel.Text = "Tran Date : "
        '
        'WHNOLabel
        '
        WHNOLabel.AutoSize = True
        WHNOLabel.Location = New System.Drawing.Point(8, 40)
        WHNOLabel.Name = "WHNOLabel"
        WHNOLabel.Size = New System.Drawing.Size(71, 13)
        WHNOLabel.TabIndex = 4
        WHNOLabel.Text = "Warehouse : "
        '
        'MEMOLabel
        '
        MEMOLabel.AutoSize = True
        MEMOLabel.Location = New System.Drawing.Point(33, 101)
        MEMOLabel.Name = "MEMOLabel"
        MEMOLabel.Size = New System.Drawing.Size(45, 13)
        MEMOLabel.TabIndex = 6
        MEMOLabel.Text = "Memo : "
        '
        'AmountLabel
        '
        AmountLabel.AutoSize = True
        AmountLabel.Location = New System.Drawing.Point(308, 43)
        AmountLabel.Name = "RC_AMTLabel"
        AmountLabel.Size = New System.Drawing.Size(79, 13)
        AmountLabel.TabIndex = 8
        AmountLabel.Text = "Total Amount : "
        '
        'TOTAL_PRICELabel
        '
        TOTAL_PRICELabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TOTAL_PRICELabel.AutoSize = True
        TOTAL_PRICELabel.Location = New System.Drawing.Point(223, 423)
        TOTAL_PRICELabel.Name = "TOTAL_PRICELabel"
        TOTAL_PRICELabel.Size = New System.Drawing.Size(72, 13)
        TOTAL_PRICELabel.TabIndex = 11
        TOTAL_PRICELabel.Text = "Grand Total : "
        '
        'ACC_YEARLabel
        '
        ACC_YEARLabel.AutoSize = True
        ACC_YEARLabel.Location = New System.Drawing.Point(327, 73)
        ACC_YEARLabel.Name = "ACC_YEARLabel"
        ACC_YEARLabel.Size = New System.Drawing.Size(60, 13)
        ACC_YEARLabel.TabIndex = 14
        ACC_YEARLabel.Text = "Acc Year : "
        '
        'ACC_MONTHLabel
        '
        ACC_MONTHLabel.AutoSize = True
        ACC_MONTHLabel.Location = New System.Drawing.Point(319, 101)
        ACC_MONTHLabel.Name = "ACC_MONTHLabel"
        ACC_MONTHLabel.Size = New System.Drawing.Size(68, 13)
        ACC_MONTHLabel.TabIndex = 16
        ACC_MONTHLabel.Text = "Acc Month : "
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(29, 72)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(50, 13)
        Label1.TabIndex = 19
        Label1.Text = "Vendor : "
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TRANCODEDataGridViewTextBoxColumn, Me.WAREHOUSEGridViewCombobox, Me.MEMODataGridViewTextBoxColumn, Me.TRANDATEDataGridViewTextBoxColumn, Me.RCAMTDataGridViewTextBoxColumn})
        Me.BrowseGrid.DataSource = Me.TRN_RCBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.RowHeadersWidth = 10
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'TRANCODEDataGridViewTextBoxColumn
        '
        Me.TRANCODEDataGridViewTextBoxColumn.DataPropertyName = "TRAN_CODE"
        Me.TRANCODEDataGridViewTextBoxColumn.HeaderText = "Rcv#"
        Me.TRANCODEDataGridViewTextBoxColumn.Name = "TRANCODEDataGridViewTextBoxColumn"
        Me.TRANCODEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WAREHOUSEGridViewCombobox
        '
        Me.WAREHOUSEGridViewCombobox.DataPropertyName = "WHNO"
        Me.WAREHOUSEGridViewCombobox.DataSource = Me.MSTWAREHOUSEBindingSource
        Me.WAREHOUSEGridViewCombobox.DisplayMember = "WH_NAME"
        Me.WAREHOUSEGridViewCombobox.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.WAREHOUSEGridViewCombobox.HeaderText = "Warehouse"
        Me.WAREHOUSEGridViewCombobox.Name = "WAREHOUSEGridViewCombobox"
        Me.WAREHOUSEGridViewCombobox.ReadOnly = True
        Me.WAREHOUSEGridViewCombobox.ValueMember = "WHNO"
        Me.WAREHOUSEGridViewCombobox.Width = 150
        '
        'MSTWAREHOUSEBindingSource
        '
        Me.MSTWAREHOUSEBindingSource.DataMember = "MST_WAREHOUSE"
        Me.MSTWAREHOUSEBindingSource.DataSource = Me.GarvoZaRcvDataset
        '
        'MEMODataGridViewTextBoxColumn
        '
        Me.MEMODataGridViewTextBoxColumn.DataPropertyName = "MEMO"
        Me.MEMODataGridViewTextBoxColumn.HeaderText = "Memo"
        Me.MEMODataGridViewTextBoxColumn.Name = "MEMODataGridViewTextBoxColumn"
        Me.MEMODataGridViewTextBoxColumn.ReadOnly = True
        Me.MEMODataGridViewTextBoxColumn.Width = 120
        '
        'TRANDATEDataGridViewTextBoxColumn
        '
        Me.TRANDATEDataGridViewTextBoxColumn.DataPropertyName = "TRAN_DATE"
        Me.TRANDATEDataGridViewTextBoxColumn.HeaderText = "Tran Date"
        Me.TRANDATEDataGridViewTextBoxColumn.Name = "TRANDATEDataGridViewTextBoxColumn"
        Me.TRANDATEDataGridViewTextBoxColumn.ReadOnly = True
        Me.TRANDATEDataGridViewTextBoxColumn.Width = 80
        '
        'RCAMTDataGridViewTextBoxColumn
        '
        Me.RCAMTDataGridViewTextBoxColumn.DataPropertyName = "RC_AMT"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.RCAMTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.RCAMTDataGridViewTextBoxColumn.HeaderText = "Total Amount"
        Me.RCAMTDataGridViewTextBoxColumn.Name = "RCAMTDataGridViewTextBoxColumn"
        Me.RCAMTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TRN_RCBindingSource
        '
        Me.TRN_RCBindingSource.DataMember = "TRN_RC"
        Me.TRN_RCBindingSource.DataSource = Me.GarvoZaRcvDataset
        '
        'GarvoZaRcvDataset
        '
        Me.GarvoZaRcvDataset.DataSetName = "GarvoZaRcvDataset"
        Me.GarvoZaRcvDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TRAN_CODETextBox
        '
        Me.TRAN_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_RCBindingSource, "TRAN_CODE", True))
        Me.TRAN_CODETextBox.Location = New System.Drawing.Point(79, 9)
        Me.TRAN_CODETextBox.Name = "TRAN_CODETextBox"
        Me.TRAN_CODETextBox.Size = New System.Drawing.Size(88, 20)
        Me.TRAN_CODETextBox.TabIndex = 0
        '
        'TRAN_DATEDateTimePicker
        '
        Me.TRAN_DATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_RCBindingSource, "TRAN_DATE", True))
        Me.TRAN_DATEDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TRAN_DATEDateTimePicker.Location = New System.Drawing.Point(390, 9)
        Me.TRAN_DATEDateTimePicker.Name = "TRAN_DATEDateTimePicker"
        Me.TRAN_DATEDateTimePicker.Size = New System.Drawing.Size(91, 20)
        Me.TRAN_DATEDateTimePicker.TabIndex = 7
        '
        'WHNOComboBox
        '
        Me.WHNOComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_RCBindingSource, "WHNO", True))
        Me.WHNOComboBox.DataSource = Me.MSTWAREHOUSEBindingSource
        Me.WHNOComboBox.DisplayMember = "WH_NAME"
        Me.WHNOComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WHNOComboBox.FormattingEnabled = True
        Me.WHNOComboBox.Location = New System.Drawing.Point(79, 37)
        Me.WHNOComboBox.Name = "WHNOComboBox"
        Me.WHNOComboBox.Size = New System.Drawing.Size(196, 21)
        Me.WHNOComboBox.TabIndex = 1
        Me.WHNOComboBox.ValueMember = "WHNO"
        '
        'MEMOTextBox
        '
        Me.MEMOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_RCBindingSource, "MEMO", True))
        Me.MEMOTextBox.Location = New System.Drawing.Point(78, 98)
        Me.MEMOTextBox.Multiline = True
        Me.MEMOTextBox.Name = "MEMOTextBox"
        Me.MEMOTextBox.Size = New System.Drawing.Size(225, 21)
        Me.MEMOTextBox.TabIndex = 6
        '
        'RC_AMTTextBox
        '
        Me.RC_AMTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RC_AMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_RCBindingSource, "RC_AMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.RC_AMTTextBox.Enabled = False
        Me.RC_AMTTextBox.Location = New System.Drawing.Point(390, 40)
        Me.RC_AMTTextBox.Name = "RC_AMTTextBox"
        Me.RC_AMTTextBox.Size = New System.Drawing.Size(91, 20)
        Me.RC_AMTTextBox.TabIndex = 8
        Me.RC_AMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TRN_RCDBindingSource
        '
        Me.TRN_RCDBindingSource.DataSource = Me.TRN_RCBindingSource
        Me.TRN_RCDBindingSource.DataMember = "FK_TRN_RCD_TRN_RC"
        '
        'TRN_RCDDataGridView
        '
        Me.TRN_RCDDataGridView.AllowUserToAddRows = False
        Me.TRN_RCDDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TRN_RCDDataGridView.AutoGenerateColumns = False
        Me.TRN_RCDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemColumn, Me.ItemButtonColumn, Me.ItemNameComboboxColumn, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.SubtotalColumn, Me.DataGridViewTextBoxColumn3})
        Me.TRN_RCDDataGridView.DataSource = Me.TRN_RCDBindingSource
        Me.TRN_RCDDataGridView.Location = New System.Drawing.Point(6, 143)
        Me.TRN_RCDDataGridView.Name = "TRN_RCDDataGridView"
        Me.TRN_RCDDataGridView.ReadOnly = True
        Me.TRN_RCDDataGridView.RowHeadersWidth = 15
        Me.TRN_RCDDataGridView.Size = New System.Drawing.Size(570, 271)
        Me.TRN_RCDDataGridView.TabIndex = 11
        '
        'ItemColumn
        '
        Me.ItemColumn.DataPropertyName = "ITEM_CODE"
        Me.ItemColumn.HeaderText = "Item#"
        Me.ItemColumn.Name = "ItemColumn"
        Me.ItemColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ItemColumn.Width = 70
        '
        'ItemButtonColumn
        '
        Me.ItemButtonColumn.HeaderText = ""
        Me.ItemButtonColumn.Name = "ItemButtonColumn"
        Me.ItemButtonColumn.ReadOnly = True
        Me.ItemButtonColumn.Width = 20
        '
        'ItemNameComboboxColumn
        '
        Me.ItemNameComboboxColumn.DataPropertyName = "ITEM_NO"
        Me.ItemNameComboboxColumn.DataSource = Me.MST_ITEMSBindingSource
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ItemNameComboboxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.ItemNameComboboxColumn.DisplayMember = "ITEM_NAME"
        Me.ItemNameComboboxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.ItemNameComboboxColumn.HeaderText = "Item Name"
        Me.ItemNameComboboxColumn.Name = "ItemNameComboboxColumn"
        Me.ItemNameComboboxColumn.ReadOnly = True
        Me.ItemNameComboboxColumn.ValueMember = "ITEM_NO"
        '
        'MST_ITEMSBindingSource
        '
        Me.MST_ITEMSBindingSource.DataMember = "MST_ITEMS"
        Me.MST_ITEMSBindingSource.DataSource = Me.GarvoZaRcvDataset
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "QTY"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn6.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "UNIT_PRICE"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn7.HeaderText = "Unit Cost"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'SubtotalColumn
        '
        Me.SubtotalColumn.DataPropertyName = "TOTAL_PRICE"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.SubtotalColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.SubtotalColumn.HeaderText = "SubTotal"
        Me.SubtotalColumn.Name = "SubtotalColumn"
        Me.SubtotalColumn.ReadOnly = True
        Me.SubtotalColumn.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "WHNO"
        Me.DataGridViewTextBoxColumn3.DataSource = Me.MSTWAREHOUSEBindingSource1
        Me.DataGridViewTextBoxColumn3.DisplayMember = "WH_NAME"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Warehouse"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn3.ValueMember = "WHNO"
        Me.DataGridViewTextBoxColumn3.Width = 130
        '
        'MSTWAREHOUSEBindingSource1
        '
        Me.MSTWAREHOUSEBindingSource1.DataMember = "MST_WAREHOUSE"
        Me.MSTWAREHOUSEBindingSource1.DataSource = Me.GarvoZaRcvDataset
        '
        'TOTAL_PRICETextBox
        '
        Me.TOTAL_PRICETextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TOTAL_PRICETextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTAL_PRICETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_RCBindingSource, "TOTAL_PRICE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTAL_PRICETextBox.Enabled = False
        Me.TOTAL_PRICETextBox.Location = New System.Drawing.Point(298, 420)
        Me.TOTAL_PRICETextBox.Name = "TOTAL_PRICETextBox"
        Me.TOTAL_PRICETextBox.Size = New System.Drawing.Size(100, 20)
        Me.TOTAL_PRICETextBox.TabIndex = 12
        Me.TOTAL_PRICETextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnWarehouse
        '
        Me.btnWarehouse.Location = New System.Drawing.Point(278, 38)
        Me.btnWarehouse.Name = "btnWarehouse"
        Me.btnWarehouse.Size = New System.Drawing.Size(25, 20)
        Me.btnWarehouse.TabIndex = 3
        Me.btnWarehouse.Text = "..."
        Me.btnWarehouse.UseVisualStyleBackColor = True
        '
        'ACC_YEARNumericUpDown
        '
        Me.ACC_YEARNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_RCBindingSource, "ACC_YEAR", True))
        Me.ACC_YEARNumericUpDown.Enabled = False
        Me.ACC_YEARNumericUpDown.Location = New System.Drawing.Point(390, 71)
        Me.ACC_YEARNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Name = "ACC_YEARNumericUpDown"
        Me.ACC_YEARNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ACC_YEARNumericUpDown.Size = New System.Drawing.Size(91, 20)
        Me.ACC_YEARNumericUpDown.TabIndex = 9
        Me.ACC_YEARNumericUpDown.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'ACC_MONTHNumericUpDown
        '
        Me.ACC_MONTHNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_RCBindingSource, "ACC_MONTH", True))
        Me.ACC_MONTHNumericUpDown.Location = New System.Drawing.Point(390, 99)
        Me.ACC_MONTHNumericUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.ACC_MONTHNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ACC_MONTHNumericUpDown.Name = "ACC_MONTHNumericUpDown"
        Me.ACC_MONTHNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ACC_MONTHNumericUpDown.Size = New System.Drawing.Size(91, 20)
        Me.ACC_MONTHNumericUpDown.TabIndex = 10
        Me.ACC_MONTHNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnVendor
        '
        Me.btnVendor.Location = New System.Drawing.Point(278, 70)
        Me.btnVendor.Name = "btnVendor"
        Me.btnVendor.Size = New System.Drawing.Size(25, 20)
        Me.btnVendor.TabIndex = 5
        Me.btnVendor.Text = "..."
        Me.btnVendor.UseVisualStyleBackColor = True
        '
        'VendorCombobox
        '
        Me.VendorCombobox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_RCBindingSource, "VENDOR_CODE", True))
        Me.VendorCombobox.DataSource = Me.MSTVENDORBindingSource
        Me.VendorCombobox.DisplayMember = "VENDOR_NAME"
        Me.VendorCombobox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VendorCombobox.FormattingEnabled = True
        Me.VendorCombobox.Location = New System.Drawing.Point(79, 69)
        Me.VendorCombobox.Name = "VendorCombobox"
        Me.VendorCombobox.Size = New System.Drawing.Size(196, 21)
        Me.VendorCombobox.TabIndex = 4
        Me.VendorCombobox.ValueMember = "VENDOR_CODE"
        '
        'MSTVENDORBindingSource
        '
        Me.MSTVENDORBindingSource.DataMember = "MST_VENDOR"
        Me.MSTVENDORBindingSource.DataSource = Me.GarvoZaRcvDataset
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RCListingToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(122, 26)
        '
        'RCListingToolStripMenuItem
        '
        Me.RCListingToolStripMenuItem.Name = "RCListingToolStripMenuItem"
        Me.RCListingToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.RCListingToolStripMenuItem.Text = "RC Listing"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(6, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(383, 12)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Please position to Item# column and use keyboard <Space> key to activate select " & _
            "item dialog"
        '
        'FmReceiving
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "80400")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmReceiving"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Receiving"
        Me.Controls.SetChildIndex(Me.TabControl, 0)
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTWAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_RCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarvoZaRcvDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_RCDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_RCDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTWAREHOUSEBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_MONTHNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTVENDORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_RCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GarvoZaRcvDataset As ZalnoTia.GarvoZaRcvDataset
    Friend WithEvents TRN_RCDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_RCDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RC_AMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MEMOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WHNOComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TRAN_DATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TRAN_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents TOTAL_PRICETextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnWarehouse As System.Windows.Forms.Button
    Friend WithEvents MSTWAREHOUSEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MST_ITEMSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ACC_YEARNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ACC_MONTHNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnVendor As System.Windows.Forms.Button
    Friend WithEvents VendorCombobox As System.Windows.Forms.ComboBox
    Friend WithEvents MSTVENDORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTWAREHOUSEBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RCListingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TRANCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WAREHOUSEGridViewCombobox As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents MEMODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TRANDATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RCAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ItemColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemButtonColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ItemNameComboboxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubtotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
