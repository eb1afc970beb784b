<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmAJ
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim TOTAL_COSTLabel As System.Windows.Forms.Label
        Dim TRAN_CODELabel As System.Windows.Forms.Label
        Dim ACC_YEARLabel As System.Windows.Forms.Label
        Dim ACC_MONTHLabel As System.Windows.Forms.Label
        Dim TRAN_DATELabel As System.Windows.Forms.Label
        Dim WHNOLabel As System.Windows.Forms.Label
        Dim AJ_AMTLabel As System.Windows.Forms.Label
        Dim AJ_TYPELabel As System.Windows.Forms.Label
        Dim MEMOLabel As System.Windows.Forms.Label
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.TRANCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WarehouseComboboxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTWAREHOUSEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MEMODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRANDATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AJTYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRN_AJBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarvoZaAJDataset = New ZalnoTia.GarvoZaAJDataset
        Me.TRN_AJDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRN_AJDDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ItemButtonColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.ItemNameCoboboxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MST_ITEMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SubtotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTWAREHOUSEBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TOTAL_COSTTextBox = New System.Windows.Forms.TextBox
        Me.TRAN_CODETextBox = New System.Windows.Forms.TextBox
        Me.ACC_YEARNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ACC_MONTHNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.TRAN_DATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.WHNOComboBox = New System.Windows.Forms.ComboBox
        Me.MEMOTextBox = New System.Windows.Forms.TextBox
        Me.AJ_AMTTextBox = New System.Windows.Forms.TextBox
        Me.AJ_TYPEComboBox = New System.Windows.Forms.ComboBox
        Me.btnWH = New System.Windows.Forms.Button
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AdjustmentListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label2 = New System.Windows.Forms.Label
        TOTAL_COSTLabel = New System.Windows.Forms.Label
        TRAN_CODELabel = New System.Windows.Forms.Label
        ACC_YEARLabel = New System.Windows.Forms.Label
        ACC_MONTHLabel = New System.Windows.Forms.Label
        TRAN_DATELabel = New System.Windows.Forms.Label
        WHNOLabel = New System.Windows.Forms.Label
        AJ_AMTLabel = New System.Windows.Forms.Label
        AJ_TYPELabel = New System.Windows.Forms.Label
        MEMOLabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTWAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_AJBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarvoZaAJDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_AJDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_AJDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTWAREHOUSEBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_MONTHNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BrowsePage
        '
        Me.BrowsePage.Controls.Add(Me.BrowseGrid)
        Me.HelpProvider1.SetShowHelp(Me.BrowsePage, True)
        Me.BrowsePage.Controls.SetChildIndex(Me.BrowseGrid, 0)
        Me.BrowsePage.Controls.SetChildIndex(Me.btnOKCancelPanel, 0)
        '
        'EditPage
        '
        Me.EditPage.AutoScroll = True
        Me.EditPage.Controls.Add(Me.Label2)
        Me.EditPage.Controls.Add(Me.btnWH)
        Me.EditPage.Controls.Add(MEMOLabel)
        Me.EditPage.Controls.Add(AJ_TYPELabel)
        Me.EditPage.Controls.Add(Me.AJ_TYPEComboBox)
        Me.EditPage.Controls.Add(AJ_AMTLabel)
        Me.EditPage.Controls.Add(Me.AJ_AMTTextBox)
        Me.EditPage.Controls.Add(Me.MEMOTextBox)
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
        Me.EditPage.Controls.Add(TOTAL_COSTLabel)
        Me.EditPage.Controls.Add(Me.TOTAL_COSTTextBox)
        Me.EditPage.Controls.Add(Me.TRN_AJDDataGridView)
        Me.HelpProvider1.SetShowHelp(Me.EditPage, True)
        Me.HelpProvider1.SetShowHelp(Me.btnCancel, True)
        Me.HelpProvider1.SetShowHelp(Me.btnOK, True)
        Me.HelpProvider1.SetShowHelp(Me.btnOKCancelPanel, True)
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.HelpProvider1.SetShowHelp(Me.TabControl, True)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        Me.TabControl.TabIndex = 0
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = Nothing
        '
        'TOTAL_COSTLabel
        '
        TOTAL_COSTLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        TOTAL_COSTLabel.AutoSize = True
        TOTAL_COSTLabel.Location = New System.Drawing.Point(267, 425)
        TOTAL_COSTLabel.Name = "TOTAL_COSTLabel"
        Me.HelpProvider1.SetShowHelp(TOTAL_COSTLabel, True)
        TOTAL_COSTLabel.Size = New System.Drawing.Size(64, 13)
        TOTAL_COSTLabel.TabIndex = 1
        TOTAL_COSTLabel.Text = "Total Cost : "
        '
        'TRAN_CODELabel
        '
        TRAN_CODELabel.AutoSize = True
        TRAN_CODELabel.Location = New System.Drawing.Point(56, 9)
        TRAN_CODELabel.Name = "TRAN_CODELabel"
        Me.HelpProvider1.SetShowHelp(TRAN_CODELabel, True)
        TRAN_CODELabel.Size = New System.Drawing.Size(35, 13)
        TRAN_CODELabel.TabIndex = 3
        TRAN_CODELabel.Text = "AJ# : "
        '
        'ACC_YEARLabel
        '
        ACC_YEARLabel.AutoSize = True
        ACC_YEARLabel.Location = New System.Drawing.Point(12, 115)
        ACC_YEARLabel.Name = "ACC_YEARLabel"
        Me.HelpProvider1.SetShowHelp(ACC_YEARLabel, True)
        ACC_YEARLabel.Size = New System.Drawing.Size(79, 13)
        ACC_YEARLabel.TabIndex = 5
        ACC_YEARLabel.Text = "Year / Month : "
        '
        'ACC_MONTHLabel
        '
        ACC_MONTHLabel.AutoSize = True
        ACC_MONTHLabel.Location = New System.Drawing.Point(186, 115)
        ACC_MONTHLabel.Name = "ACC_MONTHLabel"
        Me.HelpProvider1.SetShowHelp(ACC_MONTHLabel, True)
        ACC_MONTHLabel.Size = New System.Drawing.Size(12, 13)
        ACC_MONTHLabel.TabIndex = 7
        ACC_MONTHLabel.Text = "/"
        '
        'TRAN_DATELabel
        '
        TRAN_DATELabel.AutoSize = True
        TRAN_DATELabel.Location = New System.Drawing.Point(27, 36)
        TRAN_DATELabel.Name = "TRAN_DATELabel"
        Me.HelpProvider1.SetShowHelp(TRAN_DATELabel, True)
        TRAN_DATELabel.Size = New System.Drawing.Size(64, 13)
        TRAN_DATELabel.TabIndex = 9
        TRAN_DATELabel.Text = "Tran Date : "
        '
        'WHNOLabel
        '
        WHNOLabel.AutoSize = True
        WHNOLabel.Location = New System.Drawing.Point(20, 62)
        WHNOLabel.Name = "WHNOLabel"
        Me.HelpProvider1.SetShowHelp(WHNOLabel, True)
        WHNOLabel.Size = New System.Drawing.Size(71, 13)
        WHNOLabel.TabIndex = 11
        WHNOLabel.Text = "Warehouse : "
        '
        'AJ_AMTLabel
        '
        AJ_AMTLabel.AutoSize = True
        AJ_AMTLabel.Location = New System.Drawing.Point(388, 115)
        AJ_AMTLabel.Name = "AJ_AMTLabel"
        Me.HelpProvider1.SetShowHelp(AJ_AMTLabel, True)
        AJ_AMTLabel.Size = New System.Drawing.Size(64, 13)
        AJ_AMTLabel.TabIndex = 15
        AJ_AMTLabel.Text = "Total Cost : "
        '
        'AJ_TYPELabel
        '
        AJ_TYPELabel.AutoSize = True
        AJ_TYPELabel.Location = New System.Drawing.Point(38, 90)
        AJ_TYPELabel.Name = "AJ_TYPELabel"
        Me.HelpProvider1.SetShowHelp(AJ_TYPELabel, True)
        AJ_TYPELabel.Size = New System.Drawing.Size(53, 13)
        AJ_TYPELabel.TabIndex = 17
        AJ_TYPELabel.Text = "Reason : "
        '
        'MEMOLabel
        '
        MEMOLabel.AutoSize = True
        MEMOLabel.Location = New System.Drawing.Point(327, 16)
        MEMOLabel.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(MEMOLabel, True)
        MEMOLabel.Size = New System.Drawing.Size(45, 13)
        MEMOLabel.TabIndex = 19
        MEMOLabel.Text = "Memo : "
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TRANCODEDataGridViewTextBoxColumn, Me.WarehouseComboboxColumn, Me.MEMODataGridViewTextBoxColumn, Me.TRANDATEDataGridViewTextBoxColumn, Me.AJTYPEDataGridViewTextBoxColumn})
        Me.BrowseGrid.DataSource = Me.TRN_AJBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.RowHeadersWidth = 10
        Me.HelpProvider1.SetShowHelp(Me.BrowseGrid, True)
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'TRANCODEDataGridViewTextBoxColumn
        '
        Me.TRANCODEDataGridViewTextBoxColumn.DataPropertyName = "TRAN_CODE"
        Me.TRANCODEDataGridViewTextBoxColumn.HeaderText = "AJ#"
        Me.TRANCODEDataGridViewTextBoxColumn.Name = "TRANCODEDataGridViewTextBoxColumn"
        Me.TRANCODEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WarehouseComboboxColumn
        '
        Me.WarehouseComboboxColumn.DataPropertyName = "WHNO"
        Me.WarehouseComboboxColumn.DataSource = Me.MSTWAREHOUSEBindingSource
        Me.WarehouseComboboxColumn.DisplayMember = "WH_NAME"
        Me.WarehouseComboboxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.WarehouseComboboxColumn.HeaderText = "Warehouse"
        Me.WarehouseComboboxColumn.Name = "WarehouseComboboxColumn"
        Me.WarehouseComboboxColumn.ReadOnly = True
        Me.WarehouseComboboxColumn.ValueMember = "WHNO"
        Me.WarehouseComboboxColumn.Width = 150
        '
        'MSTWAREHOUSEBindingSource
        '
        Me.MSTWAREHOUSEBindingSource.DataMember = "MST_WAREHOUSE"
        Me.MSTWAREHOUSEBindingSource.DataSource = Me.GarvoZaAJDataset
        '
        'MEMODataGridViewTextBoxColumn
        '
        Me.MEMODataGridViewTextBoxColumn.DataPropertyName = "MEMO"
        Me.MEMODataGridViewTextBoxColumn.HeaderText = "Memo"
        Me.MEMODataGridViewTextBoxColumn.Name = "MEMODataGridViewTextBoxColumn"
        Me.MEMODataGridViewTextBoxColumn.ReadOnly = True
        '
        'TRANDATEDataGridViewTextBoxColumn
        '
        Me.TRANDATEDataGridViewTextBoxColumn.DataPropertyName = "TRAN_DATE"
        Me.TRANDATEDataGridViewTextBoxColumn.HeaderText = "Tran Date"
        Me.TRANDATEDataGridViewTextBoxColumn.Name = "TRANDATEDataGridViewTextBoxColumn"
        Me.TRANDATEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AJTYPEDataGridViewTextBoxColumn
        '
        Me.AJTYPEDataGridViewTextBoxColumn.DataPropertyName = "AJ_TYPE"
        Me.AJTYPEDataGridViewTextBoxColumn.HeaderText = "Reason"
        Me.AJTYPEDataGridViewTextBoxColumn.Name = "AJTYPEDataGridViewTextBoxColumn"
        Me.AJTYPEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TRN_AJBindingSource
        '
        Me.TRN_AJBindingSource.DataMember = "TRN_AJ"
        Me.TRN_AJBindingSource.DataSource = Me.GarvoZaAJDataset
        '
        'GarvoZaAJDataset
        '
        Me.GarvoZaAJDataset.DataSetName = "GarvoZaAJDataset"
        Me.GarvoZaAJDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TRN_AJDBindingSource
        '
        Me.TRN_AJDBindingSource.DataSource = Me.TRN_AJBindingSource
        Me.TRN_AJDBindingSource.DataMember = "FK_TRN_AJD_TRN_AJ"
        '
        'TRN_AJDDataGridView
        '
        Me.TRN_AJDDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TRN_AJDDataGridView.AutoGenerateColumns = False
        Me.TRN_AJDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.ItemButtonColumn, Me.ItemNameCoboboxColumn, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.SubtotalColumn, Me.DataGridViewTextBoxColumn3})
        Me.TRN_AJDDataGridView.DataSource = Me.TRN_AJDBindingSource
        Me.TRN_AJDDataGridView.Location = New System.Drawing.Point(6, 162)
        Me.TRN_AJDDataGridView.Name = "TRN_AJDDataGridView"
        Me.TRN_AJDDataGridView.RowHeadersWidth = 10
        Me.HelpProvider1.SetShowHelp(Me.TRN_AJDDataGridView, True)
        Me.TRN_AJDDataGridView.Size = New System.Drawing.Size(572, 254)
        Me.TRN_AJDDataGridView.TabIndex = 9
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
        'ItemNameCoboboxColumn
        '
        Me.ItemNameCoboboxColumn.DataPropertyName = "ITEM_NO"
        Me.ItemNameCoboboxColumn.DataSource = Me.MST_ITEMSBindingSource
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ItemNameCoboboxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.ItemNameCoboboxColumn.DisplayMember = "ITEM_NAME"
        Me.ItemNameCoboboxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.ItemNameCoboboxColumn.HeaderText = "Item Name"
        Me.ItemNameCoboboxColumn.Name = "ItemNameCoboboxColumn"
        Me.ItemNameCoboboxColumn.ValueMember = "ITEM_NO"
        '
        'MST_ITEMSBindingSource
        '
        Me.MST_ITEMSBindingSource.DataMember = "MST_ITEMS"
        Me.MST_ITEMSBindingSource.DataSource = Me.GarvoZaAJDataset
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "QTY"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn6.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "STD_COST"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn7.HeaderText = "Unit Cost"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'SubtotalColumn
        '
        Me.SubtotalColumn.DataPropertyName = "TOTAL_COST"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.SubtotalColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.SubtotalColumn.HeaderText = "Subtotal"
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
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn3.ValueMember = "WHNO"
        Me.DataGridViewTextBoxColumn3.Width = 130
        '
        'MSTWAREHOUSEBindingSource1
        '
        Me.MSTWAREHOUSEBindingSource1.DataMember = "MST_WAREHOUSE"
        Me.MSTWAREHOUSEBindingSource1.DataSource = Me.GarvoZaAJDataset
        '
        'TOTAL_COSTTextBox
        '
        Me.TOTAL_COSTTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TOTAL_COSTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTAL_COSTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_AJBindingSource, "TOTAL_COST", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTAL_COSTTextBox.Enabled = False
        Me.TOTAL_COSTTextBox.Location = New System.Drawing.Point(337, 421)
        Me.TOTAL_COSTTextBox.Name = "TOTAL_COSTTextBox"
        Me.TOTAL_COSTTextBox.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.TOTAL_COSTTextBox, True)
        Me.TOTAL_COSTTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TOTAL_COSTTextBox.TabIndex = 10
        Me.TOTAL_COSTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TRAN_CODETextBox
        '
        Me.TRAN_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_AJBindingSource, "TRAN_CODE", True))
        Me.TRAN_CODETextBox.Location = New System.Drawing.Point(93, 6)
        Me.TRAN_CODETextBox.Name = "TRAN_CODETextBox"
        Me.HelpProvider1.SetShowHelp(Me.TRAN_CODETextBox, True)
        Me.TRAN_CODETextBox.Size = New System.Drawing.Size(90, 20)
        Me.TRAN_CODETextBox.TabIndex = 0
        '
        'ACC_YEARNumericUpDown
        '
        Me.ACC_YEARNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_AJBindingSource, "ACC_YEAR", True))
        Me.ACC_YEARNumericUpDown.Enabled = False
        Me.ACC_YEARNumericUpDown.Location = New System.Drawing.Point(93, 112)
        Me.ACC_YEARNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Name = "ACC_YEARNumericUpDown"
        Me.HelpProvider1.SetShowHelp(Me.ACC_YEARNumericUpDown, True)
        Me.ACC_YEARNumericUpDown.Size = New System.Drawing.Size(71, 20)
        Me.ACC_YEARNumericUpDown.TabIndex = 5
        Me.ACC_YEARNumericUpDown.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'ACC_MONTHNumericUpDown
        '
        Me.ACC_MONTHNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_AJBindingSource, "ACC_MONTH", True))
        Me.ACC_MONTHNumericUpDown.Location = New System.Drawing.Point(215, 112)
        Me.ACC_MONTHNumericUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.ACC_MONTHNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ACC_MONTHNumericUpDown.Name = "ACC_MONTHNumericUpDown"
        Me.HelpProvider1.SetShowHelp(Me.ACC_MONTHNumericUpDown, True)
        Me.ACC_MONTHNumericUpDown.Size = New System.Drawing.Size(71, 20)
        Me.ACC_MONTHNumericUpDown.TabIndex = 6
        Me.ACC_MONTHNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TRAN_DATEDateTimePicker
        '
        Me.TRAN_DATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_AJBindingSource, "TRAN_DATE", True))
        Me.TRAN_DATEDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TRAN_DATEDateTimePicker.Location = New System.Drawing.Point(93, 32)
        Me.TRAN_DATEDateTimePicker.Name = "TRAN_DATEDateTimePicker"
        Me.HelpProvider1.SetShowHelp(Me.TRAN_DATEDateTimePicker, True)
        Me.TRAN_DATEDateTimePicker.Size = New System.Drawing.Size(193, 20)
        Me.TRAN_DATEDateTimePicker.TabIndex = 1
        '
        'WHNOComboBox
        '
        Me.WHNOComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_AJBindingSource, "WHNO", True))
        Me.WHNOComboBox.DataSource = Me.MSTWAREHOUSEBindingSource
        Me.WHNOComboBox.DisplayMember = "WH_NAME"
        Me.WHNOComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WHNOComboBox.FormattingEnabled = True
        Me.WHNOComboBox.Location = New System.Drawing.Point(93, 58)
        Me.WHNOComboBox.Name = "WHNOComboBox"
        Me.HelpProvider1.SetShowHelp(Me.WHNOComboBox, True)
        Me.WHNOComboBox.Size = New System.Drawing.Size(193, 21)
        Me.WHNOComboBox.TabIndex = 2
        Me.WHNOComboBox.ValueMember = "WHNO"
        '
        'MEMOTextBox
        '
        Me.MEMOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_AJBindingSource, "MEMO", True))
        Me.MEMOTextBox.Location = New System.Drawing.Point(330, 32)
        Me.MEMOTextBox.Multiline = True
        Me.MEMOTextBox.Name = "MEMOTextBox"
        Me.HelpProvider1.SetShowHelp(Me.MEMOTextBox, True)
        Me.MEMOTextBox.Size = New System.Drawing.Size(246, 71)
        Me.MEMOTextBox.TabIndex = 7
        '
        'AJ_AMTTextBox
        '
        Me.AJ_AMTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AJ_AMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_AJBindingSource, "AJ_AMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.AJ_AMTTextBox.Enabled = False
        Me.AJ_AMTTextBox.Location = New System.Drawing.Point(455, 112)
        Me.AJ_AMTTextBox.Name = "AJ_AMTTextBox"
        Me.HelpProvider1.SetShowHelp(Me.AJ_AMTTextBox, True)
        Me.AJ_AMTTextBox.Size = New System.Drawing.Size(121, 20)
        Me.AJ_AMTTextBox.TabIndex = 8
        Me.AJ_AMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AJ_TYPEComboBox
        '
        Me.AJ_TYPEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_AJBindingSource, "AJ_TYPE", True))
        Me.AJ_TYPEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AJ_TYPEComboBox.FormattingEnabled = True
        Me.AJ_TYPEComboBox.Items.AddRange(New Object() {"Adjustment", "Dirty", "Ware Tear", "Write Off"})
        Me.AJ_TYPEComboBox.Location = New System.Drawing.Point(93, 85)
        Me.AJ_TYPEComboBox.Name = "AJ_TYPEComboBox"
        Me.HelpProvider1.SetShowHelp(Me.AJ_TYPEComboBox, True)
        Me.AJ_TYPEComboBox.Size = New System.Drawing.Size(193, 21)
        Me.AJ_TYPEComboBox.TabIndex = 4
        '
        'btnWH
        '
        Me.btnWH.Location = New System.Drawing.Point(289, 59)
        Me.btnWH.Name = "btnWH"
        Me.HelpProvider1.SetShowHelp(Me.btnWH, True)
        Me.btnWH.Size = New System.Drawing.Size(25, 20)
        Me.btnWH.TabIndex = 3
        Me.btnWH.Text = "..."
        Me.btnWH.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdjustmentListingToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.HelpProvider1.SetShowHelp(Me.ContextMenuStrip1, True)
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(163, 26)
        '
        'AdjustmentListingToolStripMenuItem
        '
        Me.AdjustmentListingToolStripMenuItem.Name = "AdjustmentListingToolStripMenuItem"
        Me.AdjustmentListingToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.AdjustmentListingToolStripMenuItem.Text = "Adjustment Listing"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(6, 145)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(383, 12)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "Please position to Item# column and use keyboard <Space> key to activate select i" & _
            "tem dialog"
        '
        'FmAJ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "80600")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmAJ"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Adjustment"
        Me.Controls.SetChildIndex(Me.TabControl, 0)
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTWAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_AJBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarvoZaAJDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_AJDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_AJDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTWAREHOUSEBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_MONTHNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_AJBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GarvoZaAJDataset As ZalnoTia.GarvoZaAJDataset
    Friend WithEvents MSTWAREHOUSEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TRN_AJDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_AJDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AJ_TYPEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AJ_AMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MEMOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WHNOComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TRAN_DATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ACC_MONTHNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ACC_YEARNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TRAN_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents TOTAL_COSTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MSTWAREHOUSEBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents btnWH As System.Windows.Forms.Button
    Friend WithEvents MST_ITEMSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AdjustmentListingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TRANCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WarehouseComboboxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents MEMODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TRANDATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AJTYPEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemButtonColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ItemNameCoboboxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubtotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
