Imports JalsaLia.GlobalVar
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmDO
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
        Dim TRAN_CODELabel As System.Windows.Forms.Label
        Dim ACC_YEARLabel As System.Windows.Forms.Label
        Dim ACC_MONTHLabel As System.Windows.Forms.Label
        Dim TRAN_DATELabel As System.Windows.Forms.Label
        Dim WHNOLabel As System.Windows.Forms.Label
        Dim CUSTOMER_CODELabel As System.Windows.Forms.Label
        Dim PHONELabel As System.Windows.Forms.Label
        Dim DO_AMTLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim TOTAL_PRICELabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TRN_DOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarvoZaDODataset = New ZalnoTia.GarvoZaDODataset
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.TRANCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WHCombobox = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTWAREHOUSEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MEMODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRANDATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DO_AMT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRN_DODBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRN_DODDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ItemButtonColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.ITEMNAMEColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MST_ITEMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SubtotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WarehouseCombobox = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTWAREHOUSEBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRAN_CODETextBox = New System.Windows.Forms.TextBox
        Me.ACC_YEARNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ACC_MONTHNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.TRAN_DATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.WHNOComboBox = New System.Windows.Forms.ComboBox
        Me.CUSTOMER_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.MSTCUSTOMERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SHIPADDR1TextBox = New System.Windows.Forms.TextBox
        Me.SHIPADDR2TextBox = New System.Windows.Forms.TextBox
        Me.SHIPADDR3TextBox = New System.Windows.Forms.TextBox
        Me.SHIPADDR4TextBox = New System.Windows.Forms.TextBox
        Me.DO_AMTTextBox = New System.Windows.Forms.TextBox
        Me.gbShipAdd = New System.Windows.Forms.GroupBox
        Me.FAXMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.PHONEMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.btnCustomer = New System.Windows.Forms.Button
        Me.btnWarehous = New System.Windows.Forms.Button
        Me.MEMOTextBox = New System.Windows.Forms.TextBox
        Me.TOTAL_PRICETextBox = New System.Windows.Forms.TextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DOPrintingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DOListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label2 = New System.Windows.Forms.Label
        TRAN_CODELabel = New System.Windows.Forms.Label
        ACC_YEARLabel = New System.Windows.Forms.Label
        ACC_MONTHLabel = New System.Windows.Forms.Label
        TRAN_DATELabel = New System.Windows.Forms.Label
        WHNOLabel = New System.Windows.Forms.Label
        CUSTOMER_CODELabel = New System.Windows.Forms.Label
        PHONELabel = New System.Windows.Forms.Label
        DO_AMTLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        TOTAL_PRICELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_DOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarvoZaDODataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTWAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_DODBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_DODDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTWAREHOUSEBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_MONTHNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTCUSTOMERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbShipAdd.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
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
        Me.EditPage.Controls.Add(Me.Label2)
        Me.EditPage.Controls.Add(TOTAL_PRICELabel)
        Me.EditPage.Controls.Add(Me.TOTAL_PRICETextBox)
        Me.EditPage.Controls.Add(Me.MEMOTextBox)
        Me.EditPage.Controls.Add(Me.btnWarehous)
        Me.EditPage.Controls.Add(Me.btnCustomer)
        Me.EditPage.Controls.Add(Me.gbShipAdd)
        Me.EditPage.Controls.Add(DO_AMTLabel)
        Me.EditPage.Controls.Add(Me.DO_AMTTextBox)
        Me.EditPage.Controls.Add(CUSTOMER_CODELabel)
        Me.EditPage.Controls.Add(Me.CUSTOMER_CODEComboBox)
        Me.EditPage.Controls.Add(WHNOLabel)
        Me.EditPage.Controls.Add(Me.WHNOComboBox)
        Me.EditPage.Controls.Add(TRAN_DATELabel)
        Me.EditPage.Controls.Add(Me.TRAN_DATEDateTimePicker)
        Me.EditPage.Controls.Add(ACC_MONTHLabel)
        Me.EditPage.Controls.Add(Me.ACC_MONTHNumericUpDown)
        Me.EditPage.Controls.Add(ACC_YEARLabel)
        Me.EditPage.Controls.Add(Me.ACC_YEARNumericUpDown)
        Me.EditPage.Controls.Add(TRAN_CODELabel)
        Me.EditPage.Controls.Add(Me.TRAN_CODETextBox)
        Me.EditPage.Controls.Add(Me.TRN_DODDataGridView)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'TRAN_CODELabel
        '
        TRAN_CODELabel.AutoSize = True
        TRAN_CODELabel.Location = New System.Drawing.Point(38, 14)
        TRAN_CODELabel.Name = "TRAN_CODELabel"
        TRAN_CODELabel.Size = New System.Drawing.Size(39, 13)
        TRAN_CODELabel.TabIndex = 1
        TRAN_CODELabel.Text = "DO# : "
        '
        'ACC_YEARLabel
        '
        ACC_YEARLabel.AutoSize = True
        ACC_YEARLabel.Location = New System.Drawing.Point(410, 39)
        ACC_YEARLabel.Name = "ACC_YEARLabel"
        ACC_YEARLabel.Size = New System.Drawing.Size(60, 13)
        ACC_YEARLabel.TabIndex = 3
        ACC_YEARLabel.Text = "Acc Year : "
        '
        'ACC_MONTHLabel
        '
        ACC_MONTHLabel.AutoSize = True
        ACC_MONTHLabel.Location = New System.Drawing.Point(402, 62)
        ACC_MONTHLabel.Name = "ACC_MONTHLabel"
        ACC_MONTHLabel.Size = New System.Drawing.Size(68, 13)
        ACC_MONTHLabel.TabIndex = 5
        ACC_MONTHLabel.Text = "Acc Month : "
        '
        'TRAN_DATELabel
        '
        TRAN_DATELabel.AutoSize = True
        TRAN_DATELabel.Location = New System.Drawing.Point(403, 17)
        TRAN_DATELabel.Name = "TRAN_DATELabel"
        TRAN_DATELabel.Size = New System.Drawing.Size(64, 13)
        TRAN_DATELabel.TabIndex = 7
        TRAN_DATELabel.Text = "Tran Date : "
        '
        'WHNOLabel
        '
        WHNOLabel.AutoSize = True
        WHNOLabel.Location = New System.Drawing.Point(6, 35)
        WHNOLabel.Name = "WHNOLabel"
        WHNOLabel.Size = New System.Drawing.Size(71, 13)
        WHNOLabel.TabIndex = 9
        WHNOLabel.Text = "Warehouse : "
        '
        'CUSTOMER_CODELabel
        '
        CUSTOMER_CODELabel.AutoSize = True
        CUSTOMER_CODELabel.Location = New System.Drawing.Point(17, 60)
        CUSTOMER_CODELabel.Name = "CUSTOMER_CODELabel"
        CUSTOMER_CODELabel.Size = New System.Drawing.Size(60, 13)
        CUSTOMER_CODELabel.TabIndex = 11
        CUSTOMER_CODELabel.Text = "Customer : "
        '
        'PHONELabel
        '
        PHONELabel.AutoSize = True
        PHONELabel.Location = New System.Drawing.Point(8, 108)
        PHONELabel.Name = "PHONELabel"
        PHONELabel.Size = New System.Drawing.Size(75, 13)
        PHONELabel.TabIndex = 21
        PHONELabel.Text = "Phone / Fax : "
        '
        'DO_AMTLabel
        '
        DO_AMTLabel.AutoSize = True
        DO_AMTLabel.Location = New System.Drawing.Point(380, 209)
        DO_AMTLabel.Name = "DO_AMTLabel"
        DO_AMTLabel.Size = New System.Drawing.Size(79, 13)
        DO_AMTLabel.TabIndex = 25
        DO_AMTLabel.Text = "Total Amount : "
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(208, 108)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(15, 13)
        Label1.TabIndex = 25
        Label1.Text = "/ "
        '
        'TRN_DOBindingSource
        '
        Me.TRN_DOBindingSource.DataMember = "TRN_DO"
        Me.TRN_DOBindingSource.DataSource = Me.GarvoZaDODataset
        '
        'GarvoZaDODataset
        '
        Me.GarvoZaDODataset.DataSetName = "GarvoZaDODataset"
        Me.GarvoZaDODataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TOTAL_PRICELabel
        '
        TOTAL_PRICELabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        TOTAL_PRICELabel.AutoSize = True
        TOTAL_PRICELabel.Location = New System.Drawing.Point(254, 425)
        TOTAL_PRICELabel.Name = "TOTAL_PRICELabel"
        TOTAL_PRICELabel.Size = New System.Drawing.Size(72, 13)
        TOTAL_PRICELabel.TabIndex = 27
        TOTAL_PRICELabel.Text = "Grand Total : "
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TRANCODEDataGridViewTextBoxColumn, Me.WHCombobox, Me.MEMODataGridViewTextBoxColumn, Me.TRANDATEDataGridViewTextBoxColumn, Me.DO_AMT})
        Me.BrowseGrid.DataSource = Me.TRN_DOBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.RowHeadersWidth = 10
        Me.BrowseGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 415)
        Me.BrowseGrid.TabIndex = 0
        '
        'TRANCODEDataGridViewTextBoxColumn
        '
        Me.TRANCODEDataGridViewTextBoxColumn.DataPropertyName = "TRAN_CODE"
        Me.TRANCODEDataGridViewTextBoxColumn.HeaderText = "DO#"
        Me.TRANCODEDataGridViewTextBoxColumn.Name = "TRANCODEDataGridViewTextBoxColumn"
        Me.TRANCODEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WHCombobox
        '
        Me.WHCombobox.DataPropertyName = "WHNO"
        Me.WHCombobox.DataSource = Me.MSTWAREHOUSEBindingSource
        Me.WHCombobox.DisplayMember = "WH_NAME"
        Me.WHCombobox.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.WHCombobox.HeaderText = "Warehouse"
        Me.WHCombobox.Name = "WHCombobox"
        Me.WHCombobox.ReadOnly = True
        Me.WHCombobox.ValueMember = "WHNO"
        Me.WHCombobox.Width = 150
        '
        'MSTWAREHOUSEBindingSource
        '
        Me.MSTWAREHOUSEBindingSource.DataMember = "MST_WAREHOUSE"
        Me.MSTWAREHOUSEBindingSource.DataSource = Me.GarvoZaDODataset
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
        'DO_AMT
        '
        Me.DO_AMT.DataPropertyName = "DO_AMT"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DO_AMT.DefaultCellStyle = DataGridViewCellStyle2
        Me.DO_AMT.HeaderText = "Total Amount"
        Me.DO_AMT.Name = "DO_AMT"
        Me.DO_AMT.ReadOnly = True
        '
        'TRN_DODBindingSource
        '
        Me.TRN_DODBindingSource.DataSource = Me.TRN_DOBindingSource
        Me.TRN_DODBindingSource.DataMember = "FK_TRN_DOD_TRN_DO"
        '
        'TRN_DODDataGridView
        '
        Me.TRN_DODDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TRN_DODDataGridView.AutoGenerateColumns = False
        Me.TRN_DODDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.ItemButtonColumn, Me.ITEMNAMEColumn, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.SubtotalColumn, Me.WarehouseCombobox})
        Me.TRN_DODDataGridView.DataSource = Me.TRN_DODBindingSource
        Me.TRN_DODDataGridView.Location = New System.Drawing.Point(9, 244)
        Me.TRN_DODDataGridView.Name = "TRN_DODDataGridView"
        Me.TRN_DODDataGridView.RowHeadersWidth = 10
        Me.TRN_DODDataGridView.Size = New System.Drawing.Size(562, 172)
        Me.TRN_DODDataGridView.TabIndex = 10
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ITEM_CODE"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Item#"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 70
        '
        'ItemButtonColumn
        '
        Me.ItemButtonColumn.HeaderText = ""
        Me.ItemButtonColumn.Name = "ItemButtonColumn"
        Me.ItemButtonColumn.Width = 20
        '
        'ITEMNAMEColumn
        '
        Me.ITEMNAMEColumn.DataPropertyName = "ITEM_NO"
        Me.ITEMNAMEColumn.DataSource = Me.MST_ITEMSBindingSource
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ITEMNAMEColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.ITEMNAMEColumn.DisplayMember = "ITEM_NAME"
        Me.ITEMNAMEColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.ITEMNAMEColumn.HeaderText = "Item Name"
        Me.ITEMNAMEColumn.Name = "ITEMNAMEColumn"
        Me.ITEMNAMEColumn.ReadOnly = True
        Me.ITEMNAMEColumn.ValueMember = "ITEM_NO"
        '
        'MST_ITEMSBindingSource
        '
        Me.MST_ITEMSBindingSource.DataMember = "MST_ITEMS"
        Me.MST_ITEMSBindingSource.DataSource = Me.GarvoZaDODataset
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "QTY"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn6.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "UNIT_PRICE"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn7.HeaderText = "Unit Price"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'SubtotalColumn
        '
        Me.SubtotalColumn.DataPropertyName = "TOTAL_PRICE"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.ActiveBorder
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.SubtotalColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.SubtotalColumn.HeaderText = "Subtotal"
        Me.SubtotalColumn.Name = "SubtotalColumn"
        Me.SubtotalColumn.ReadOnly = True
        Me.SubtotalColumn.Width = 80
        '
        'WarehouseCombobox
        '
        Me.WarehouseCombobox.DataPropertyName = "WHNO"
        Me.WarehouseCombobox.DataSource = Me.MSTWAREHOUSEBindingSource1
        Me.WarehouseCombobox.DisplayMember = "WH_NAME"
        Me.WarehouseCombobox.HeaderText = "Warehouse"
        Me.WarehouseCombobox.Name = "WarehouseCombobox"
        Me.WarehouseCombobox.ValueMember = "WHNO"
        Me.WarehouseCombobox.Width = 130
        '
        'MSTWAREHOUSEBindingSource1
        '
        Me.MSTWAREHOUSEBindingSource1.DataMember = "MST_WAREHOUSE"
        Me.MSTWAREHOUSEBindingSource1.DataSource = Me.GarvoZaDODataset
        '
        'TRAN_CODETextBox
        '
        Me.TRAN_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_DOBindingSource, "TRAN_CODE", True))
        Me.TRAN_CODETextBox.Location = New System.Drawing.Point(78, 11)
        Me.TRAN_CODETextBox.Name = "TRAN_CODETextBox"
        Me.TRAN_CODETextBox.Size = New System.Drawing.Size(73, 20)
        Me.TRAN_CODETextBox.TabIndex = 0
        '
        'ACC_YEARNumericUpDown
        '
        Me.ACC_YEARNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_DOBindingSource, "ACC_YEAR", True))
        Me.ACC_YEARNumericUpDown.Enabled = False
        Me.ACC_YEARNumericUpDown.Location = New System.Drawing.Point(470, 37)
        Me.ACC_YEARNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Name = "ACC_YEARNumericUpDown"
        Me.ACC_YEARNumericUpDown.Size = New System.Drawing.Size(101, 20)
        Me.ACC_YEARNumericUpDown.TabIndex = 6
        Me.ACC_YEARNumericUpDown.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'ACC_MONTHNumericUpDown
        '
        Me.ACC_MONTHNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_DOBindingSource, "ACC_MONTH", True))
        Me.ACC_MONTHNumericUpDown.Location = New System.Drawing.Point(470, 59)
        Me.ACC_MONTHNumericUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.ACC_MONTHNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ACC_MONTHNumericUpDown.Name = "ACC_MONTHNumericUpDown"
        Me.ACC_MONTHNumericUpDown.Size = New System.Drawing.Size(101, 20)
        Me.ACC_MONTHNumericUpDown.TabIndex = 7
        Me.ACC_MONTHNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TRAN_DATEDateTimePicker
        '
        Me.TRAN_DATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_DOBindingSource, "TRAN_DATE", True))
        Me.TRAN_DATEDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TRAN_DATEDateTimePicker.Location = New System.Drawing.Point(470, 14)
        Me.TRAN_DATEDateTimePicker.Name = "TRAN_DATEDateTimePicker"
        Me.TRAN_DATEDateTimePicker.Size = New System.Drawing.Size(101, 20)
        Me.TRAN_DATEDateTimePicker.TabIndex = 5
        '
        'WHNOComboBox
        '
        Me.WHNOComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_DOBindingSource, "WHNO", True))
        Me.WHNOComboBox.DataSource = Me.MSTWAREHOUSEBindingSource
        Me.WHNOComboBox.DisplayMember = "WH_NAME"
        Me.WHNOComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WHNOComboBox.FormattingEnabled = True
        Me.WHNOComboBox.Location = New System.Drawing.Point(78, 33)
        Me.WHNOComboBox.Name = "WHNOComboBox"
        Me.WHNOComboBox.Size = New System.Drawing.Size(201, 21)
        Me.WHNOComboBox.TabIndex = 1
        Me.WHNOComboBox.ValueMember = "WHNO"
        '
        'CUSTOMER_CODEComboBox
        '
        Me.CUSTOMER_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_DOBindingSource, "CUSTOMER_CODE", True))
        Me.CUSTOMER_CODEComboBox.DataSource = Me.MSTCUSTOMERBindingSource
        Me.CUSTOMER_CODEComboBox.DisplayMember = "CUSTOMER_NAME"
        Me.CUSTOMER_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CUSTOMER_CODEComboBox.FormattingEnabled = True
        Me.CUSTOMER_CODEComboBox.Location = New System.Drawing.Point(78, 56)
        Me.CUSTOMER_CODEComboBox.Name = "CUSTOMER_CODEComboBox"
        Me.CUSTOMER_CODEComboBox.Size = New System.Drawing.Size(201, 21)
        Me.CUSTOMER_CODEComboBox.TabIndex = 3
        Me.CUSTOMER_CODEComboBox.ValueMember = "CUSTOMER_CODE"
        '
        'MSTCUSTOMERBindingSource
        '
        Me.MSTCUSTOMERBindingSource.DataMember = "MST_CUSTOMER"
        Me.MSTCUSTOMERBindingSource.DataSource = Me.GarvoZaDODataset
        '
        'SHIPADDR1TextBox
        '
        Me.SHIPADDR1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_DOBindingSource, "SHIPADDR1", True))
        Me.SHIPADDR1TextBox.Location = New System.Drawing.Point(9, 20)
        Me.SHIPADDR1TextBox.Name = "SHIPADDR1TextBox"
        Me.SHIPADDR1TextBox.Size = New System.Drawing.Size(348, 20)
        Me.SHIPADDR1TextBox.TabIndex = 0
        '
        'SHIPADDR2TextBox
        '
        Me.SHIPADDR2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_DOBindingSource, "SHIPADDR2", True))
        Me.SHIPADDR2TextBox.Location = New System.Drawing.Point(9, 40)
        Me.SHIPADDR2TextBox.Name = "SHIPADDR2TextBox"
        Me.SHIPADDR2TextBox.Size = New System.Drawing.Size(348, 20)
        Me.SHIPADDR2TextBox.TabIndex = 1
        '
        'SHIPADDR3TextBox
        '
        Me.SHIPADDR3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_DOBindingSource, "SHIPADDR3", True))
        Me.SHIPADDR3TextBox.Location = New System.Drawing.Point(9, 60)
        Me.SHIPADDR3TextBox.Name = "SHIPADDR3TextBox"
        Me.SHIPADDR3TextBox.Size = New System.Drawing.Size(348, 20)
        Me.SHIPADDR3TextBox.TabIndex = 2
        '
        'SHIPADDR4TextBox
        '
        Me.SHIPADDR4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_DOBindingSource, "SHIPADDR4", True))
        Me.SHIPADDR4TextBox.Location = New System.Drawing.Point(9, 80)
        Me.SHIPADDR4TextBox.Name = "SHIPADDR4TextBox"
        Me.SHIPADDR4TextBox.Size = New System.Drawing.Size(348, 20)
        Me.SHIPADDR4TextBox.TabIndex = 3
        '
        'DO_AMTTextBox
        '
        Me.DO_AMTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DO_AMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_DOBindingSource, "DO_AMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DO_AMTTextBox.Enabled = False
        Me.DO_AMTTextBox.Location = New System.Drawing.Point(460, 206)
        Me.DO_AMTTextBox.Name = "DO_AMTTextBox"
        Me.DO_AMTTextBox.Size = New System.Drawing.Size(111, 20)
        Me.DO_AMTTextBox.TabIndex = 9
        Me.DO_AMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbShipAdd
        '
        Me.gbShipAdd.Controls.Add(Me.FAXMaskedTextBox)
        Me.gbShipAdd.Controls.Add(Me.PHONEMaskedTextBox)
        Me.gbShipAdd.Controls.Add(Label1)
        Me.gbShipAdd.Controls.Add(Me.SHIPADDR1TextBox)
        Me.gbShipAdd.Controls.Add(Me.SHIPADDR2TextBox)
        Me.gbShipAdd.Controls.Add(Me.SHIPADDR3TextBox)
        Me.gbShipAdd.Controls.Add(Me.SHIPADDR4TextBox)
        Me.gbShipAdd.Controls.Add(PHONELabel)
        Me.gbShipAdd.Location = New System.Drawing.Point(9, 86)
        Me.gbShipAdd.Name = "gbShipAdd"
        Me.gbShipAdd.Size = New System.Drawing.Size(368, 140)
        Me.gbShipAdd.TabIndex = 27
        Me.gbShipAdd.TabStop = False
        Me.gbShipAdd.Text = "Shipping Address"
        '
        'FAXMaskedTextBox
        '
        Me.FAXMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_DOBindingSource, "FAX", True))
        Me.FAXMaskedTextBox.Location = New System.Drawing.Point(235, 104)
        Me.FAXMaskedTextBox.Mask = "(999) 0000-0000"
        Me.FAXMaskedTextBox.Name = "FAXMaskedTextBox"
        Me.FAXMaskedTextBox.Size = New System.Drawing.Size(122, 20)
        Me.FAXMaskedTextBox.TabIndex = 27
        '
        'PHONEMaskedTextBox
        '
        Me.PHONEMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_DOBindingSource, "PHONE", True))
        Me.PHONEMaskedTextBox.Location = New System.Drawing.Point(80, 104)
        Me.PHONEMaskedTextBox.Mask = "(999) 0000-0000"
        Me.PHONEMaskedTextBox.Name = "PHONEMaskedTextBox"
        Me.PHONEMaskedTextBox.Size = New System.Drawing.Size(122, 20)
        Me.PHONEMaskedTextBox.TabIndex = 26
        '
        'btnCustomer
        '
        Me.btnCustomer.Location = New System.Drawing.Point(282, 56)
        Me.btnCustomer.Name = "btnCustomer"
        Me.btnCustomer.Size = New System.Drawing.Size(25, 20)
        Me.btnCustomer.TabIndex = 4
        Me.btnCustomer.Text = "..."
        Me.btnCustomer.UseVisualStyleBackColor = True
        '
        'btnWarehous
        '
        Me.btnWarehous.Location = New System.Drawing.Point(282, 34)
        Me.btnWarehous.Name = "btnWarehous"
        Me.btnWarehous.Size = New System.Drawing.Size(25, 20)
        Me.btnWarehous.TabIndex = 2
        Me.btnWarehous.Text = "..."
        Me.btnWarehous.UseVisualStyleBackColor = True
        '
        'MEMOTextBox
        '
        Me.MEMOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_DOBindingSource, "MEMO", True))
        Me.MEMOTextBox.Location = New System.Drawing.Point(383, 91)
        Me.MEMOTextBox.Multiline = True
        Me.MEMOTextBox.Name = "MEMOTextBox"
        Me.MEMOTextBox.Size = New System.Drawing.Size(188, 109)
        Me.MEMOTextBox.TabIndex = 8
        '
        'TOTAL_PRICETextBox
        '
        Me.TOTAL_PRICETextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TOTAL_PRICETextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTAL_PRICETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_DOBindingSource, "TOTAL_PRICE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTAL_PRICETextBox.Enabled = False
        Me.TOTAL_PRICETextBox.Location = New System.Drawing.Point(331, 422)
        Me.TOTAL_PRICETextBox.Name = "TOTAL_PRICETextBox"
        Me.TOTAL_PRICETextBox.ReadOnly = True
        Me.TOTAL_PRICETextBox.Size = New System.Drawing.Size(100, 20)
        Me.TOTAL_PRICETextBox.TabIndex = 28
        Me.TOTAL_PRICETextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DOPrintingToolStripMenuItem, Me.DOListingToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(129, 48)
        '
        'DOPrintingToolStripMenuItem
        '
        Me.DOPrintingToolStripMenuItem.Name = "DOPrintingToolStripMenuItem"
        Me.DOPrintingToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.DOPrintingToolStripMenuItem.Text = "DO Printing"
        '
        'DOListingToolStripMenuItem
        '
        Me.DOListingToolStripMenuItem.Name = "DOListingToolStripMenuItem"
        Me.DOListingToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.DOListingToolStripMenuItem.Text = "DO Listing"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(8, 229)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(470, 12)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Please position to Item# column and use keyboard <Space> key to activate select i" & _
            "tem dialog, use +/- to adjust Qty"
        '
        'FmDO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "80500")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmDO"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Delivery Order"
        Me.Controls.SetChildIndex(Me.TabControl, 0)
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_DOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarvoZaDODataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTWAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_DODBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_DODDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTWAREHOUSEBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_MONTHNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTCUSTOMERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbShipAdd.ResumeLayout(False)
        Me.gbShipAdd.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents RCAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TRN_DOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GarvoZaDODataset As ZalnoTia.GarvoZaDODataset
    Friend WithEvents gbShipAdd As System.Windows.Forms.GroupBox
    Friend WithEvents SHIPADDR1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SHIPADDR2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SHIPADDR3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SHIPADDR4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DO_AMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMER_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents WHNOComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TRAN_DATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ACC_MONTHNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ACC_YEARNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TRAN_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents TRN_DODDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_DODBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnWarehous As System.Windows.Forms.Button
    Friend WithEvents btnCustomer As System.Windows.Forms.Button
    Friend WithEvents MSTCUSTOMERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTWAREHOUSEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTWAREHOUSEBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MEMOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FAXMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents PHONEMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TOTAL_PRICETextBox As System.Windows.Forms.TextBox
    Friend WithEvents MST_ITEMSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DOListingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DOPrintingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TRANCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WHCombobox As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents MEMODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TRANDATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DO_AMT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemButtonColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ITEMNAMEColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubtotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WarehouseCombobox As System.Windows.Forms.DataGridViewComboBoxColumn

End Class
