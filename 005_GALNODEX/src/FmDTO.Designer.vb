<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmDTO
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DTO_AMTLabel As System.Windows.Forms.Label
        Dim TOTAL_PRICELabel As System.Windows.Forms.Label
        Dim WHNOLabel As System.Windows.Forms.Label
        Dim ACC_YEARLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim TRAN_DATELabel As System.Windows.Forms.Label
        Me.CSPOSDTODataset = New ZalnoTia.CSPOSDTODataset
        Me.TRN_DTOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRAN_CODETextBox = New System.Windows.Forms.TextBox
        Me.ACC_YEARNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ACC_MONTHNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.TRAN_DATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.MEMOTextBox = New System.Windows.Forms.TextBox
        Me.DTO_AMTTextBox = New System.Windows.Forms.TextBox
        Me.TRN_DTODBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRN_DTODDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ItemButton = New System.Windows.Forms.DataGridViewButtonColumn
        Me.ITEM_NAMEColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalPriceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TOTAL_PRICETextBox = New System.Windows.Forms.TextBox
        Me.TRN_DTOWHBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRN_DTOWHDataGridView = New System.Windows.Forms.DataGridView
        Me.WHNO = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTWAREHOUSEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DTOWHNODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DTONODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WHNODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.WH_NAMEComboBox = New System.Windows.Forms.ComboBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnWarehous = New System.Windows.Forms.Button
        Me.MST_ITEMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WHNOComboBox = New System.Windows.Forms.ComboBox
        Me.MSTWAREHOUSEBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        TRAN_CODELabel = New System.Windows.Forms.Label
        DTO_AMTLabel = New System.Windows.Forms.Label
        TOTAL_PRICELabel = New System.Windows.Forms.Label
        WHNOLabel = New System.Windows.Forms.Label
        ACC_YEARLabel = New System.Windows.Forms.Label
        TRAN_DATELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSPOSDTODataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_DTOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_MONTHNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_DTODBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_DTODDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_DTOWHBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_DTOWHDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTWAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTWAREHOUSEBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.EditPage.Controls.Add(Me.Button1)
        Me.EditPage.Controls.Add(WHNOLabel)
        Me.EditPage.Controls.Add(Me.WHNOComboBox)
        Me.EditPage.Controls.Add(Me.btnWarehous)
        Me.EditPage.Controls.Add(Me.btnAdd)
        Me.EditPage.Controls.Add(Me.WH_NAMEComboBox)
        Me.EditPage.Controls.Add(Me.Label1)
        Me.EditPage.Controls.Add(Me.Label2)
        Me.EditPage.Controls.Add(Me.TRN_DTOWHDataGridView)
        Me.EditPage.Controls.Add(TOTAL_PRICELabel)
        Me.EditPage.Controls.Add(Me.TOTAL_PRICETextBox)
        Me.EditPage.Controls.Add(Me.TRN_DTODDataGridView)
        Me.EditPage.Controls.Add(TRAN_CODELabel)
        Me.EditPage.Controls.Add(Me.TRAN_CODETextBox)
        Me.EditPage.Controls.Add(ACC_YEARLabel)
        Me.EditPage.Controls.Add(Me.ACC_YEARNumericUpDown)
        Me.EditPage.Controls.Add(Me.ACC_MONTHNumericUpDown)
        Me.EditPage.Controls.Add(TRAN_DATELabel)
        Me.EditPage.Controls.Add(Me.TRAN_DATEDateTimePicker)
        Me.EditPage.Controls.Add(Me.MEMOTextBox)
        Me.EditPage.Controls.Add(DTO_AMTLabel)
        Me.EditPage.Controls.Add(Me.DTO_AMTTextBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'TRAN_CODELabel
        '
        TRAN_CODELabel.AutoSize = True
        TRAN_CODELabel.Location = New System.Drawing.Point(29, 14)
        TRAN_CODELabel.Name = "TRAN_CODELabel"
        TRAN_CODELabel.Size = New System.Drawing.Size(46, 13)
        TRAN_CODELabel.TabIndex = 2
        TRAN_CODELabel.Text = "DTO# : "
        '
        'DTO_AMTLabel
        '
        DTO_AMTLabel.AutoSize = True
        DTO_AMTLabel.Location = New System.Drawing.Point(375, 172)
        DTO_AMTLabel.Name = "DTO_AMTLabel"
        DTO_AMTLabel.Size = New System.Drawing.Size(79, 13)
        DTO_AMTLabel.TabIndex = 12
        DTO_AMTLabel.Text = "Total Amount : "
        '
        'TOTAL_PRICELabel
        '
        TOTAL_PRICELabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        TOTAL_PRICELabel.AutoSize = True
        TOTAL_PRICELabel.Location = New System.Drawing.Point(387, 427)
        TOTAL_PRICELabel.Name = "TOTAL_PRICELabel"
        TOTAL_PRICELabel.Size = New System.Drawing.Size(72, 13)
        TOTAL_PRICELabel.TabIndex = 19
        TOTAL_PRICELabel.Text = "Grand Total : "
        '
        'WHNOLabel
        '
        WHNOLabel.AutoSize = True
        WHNOLabel.Location = New System.Drawing.Point(36, 38)
        WHNOLabel.Name = "WHNOLabel"
        WHNOLabel.Size = New System.Drawing.Size(39, 13)
        WHNOLabel.TabIndex = 59
        WHNOLabel.Text = "From : "
        '
        'ACC_YEARLabel
        '
        ACC_YEARLabel.AutoSize = True
        ACC_YEARLabel.Location = New System.Drawing.Point(376, 61)
        ACC_YEARLabel.Name = "ACC_YEARLabel"
        ACC_YEARLabel.Size = New System.Drawing.Size(73, 13)
        ACC_YEARLabel.TabIndex = 4
        ACC_YEARLabel.Text = "Year/Month : "
        '
        'TRAN_DATELabel
        '
        TRAN_DATELabel.AutoSize = True
        TRAN_DATELabel.Location = New System.Drawing.Point(384, 37)
        TRAN_DATELabel.Name = "TRAN_DATELabel"
        TRAN_DATELabel.Size = New System.Drawing.Size(65, 13)
        TRAN_DATELabel.TabIndex = 8
        TRAN_DATELabel.Text = "DTO Date : "
        '
        'CSPOSDTODataset
        '
        Me.CSPOSDTODataset.DataSetName = "CSPOSDTODataset"
        Me.CSPOSDTODataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TRN_DTOBindingSource
        '
        Me.TRN_DTOBindingSource.DataMember = "TRN_DTO"
        Me.TRN_DTOBindingSource.DataSource = Me.CSPOSDTODataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.BrowseGrid.DataSource = Me.TRN_DTOBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.RowHeadersWidth = 10
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 415)
        Me.BrowseGrid.TabIndex = 4
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TRAN_CODE"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Distribution#"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "TRAN_DATE"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "MEMO"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Memo"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 250
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DTO_AMT"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn7.HeaderText = "Total Amt"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'TRAN_CODETextBox
        '
        Me.TRAN_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_DTOBindingSource, "TRAN_CODE", True))
        Me.TRAN_CODETextBox.Location = New System.Drawing.Point(82, 11)
        Me.TRAN_CODETextBox.Name = "TRAN_CODETextBox"
        Me.TRAN_CODETextBox.Size = New System.Drawing.Size(113, 20)
        Me.TRAN_CODETextBox.TabIndex = 3
        '
        'ACC_YEARNumericUpDown
        '
        Me.ACC_YEARNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_DTOBindingSource, "ACC_YEAR", True))
        Me.ACC_YEARNumericUpDown.Enabled = False
        Me.ACC_YEARNumericUpDown.Location = New System.Drawing.Point(452, 59)
        Me.ACC_YEARNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Name = "ACC_YEARNumericUpDown"
        Me.ACC_YEARNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ACC_YEARNumericUpDown.Size = New System.Drawing.Size(65, 20)
        Me.ACC_YEARNumericUpDown.TabIndex = 5
        Me.ACC_YEARNumericUpDown.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'ACC_MONTHNumericUpDown
        '
        Me.ACC_MONTHNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_DTOBindingSource, "ACC_MONTH", True))
        Me.ACC_MONTHNumericUpDown.Location = New System.Drawing.Point(534, 59)
        Me.ACC_MONTHNumericUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.ACC_MONTHNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ACC_MONTHNumericUpDown.Name = "ACC_MONTHNumericUpDown"
        Me.ACC_MONTHNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ACC_MONTHNumericUpDown.Size = New System.Drawing.Size(36, 20)
        Me.ACC_MONTHNumericUpDown.TabIndex = 7
        Me.ACC_MONTHNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TRAN_DATEDateTimePicker
        '
        Me.TRAN_DATEDateTimePicker.CustomFormat = ""
        Me.TRAN_DATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_DTOBindingSource, "TRAN_DATE", True))
        Me.TRAN_DATEDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TRAN_DATEDateTimePicker.Location = New System.Drawing.Point(452, 33)
        Me.TRAN_DATEDateTimePicker.Name = "TRAN_DATEDateTimePicker"
        Me.TRAN_DATEDateTimePicker.Size = New System.Drawing.Size(118, 20)
        Me.TRAN_DATEDateTimePicker.TabIndex = 9
        '
        'MEMOTextBox
        '
        Me.MEMOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_DTOBindingSource, "MEMO", True))
        Me.MEMOTextBox.Location = New System.Drawing.Point(379, 84)
        Me.MEMOTextBox.Multiline = True
        Me.MEMOTextBox.Name = "MEMOTextBox"
        Me.MEMOTextBox.Size = New System.Drawing.Size(191, 78)
        Me.MEMOTextBox.TabIndex = 11
        '
        'DTO_AMTTextBox
        '
        Me.DTO_AMTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTO_AMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_DTOBindingSource, "DTO_AMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DTO_AMTTextBox.Location = New System.Drawing.Point(457, 168)
        Me.DTO_AMTTextBox.Name = "DTO_AMTTextBox"
        Me.DTO_AMTTextBox.ReadOnly = True
        Me.DTO_AMTTextBox.Size = New System.Drawing.Size(113, 20)
        Me.DTO_AMTTextBox.TabIndex = 13
        Me.DTO_AMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TRN_DTODBindingSource
        '
        Me.TRN_DTODBindingSource.DataSource = Me.TRN_DTOBindingSource
        Me.TRN_DTODBindingSource.DataMember = "FK_TRN_DTOD_TRN_DTO"
        '
        'TRN_DTODDataGridView
        '
        Me.TRN_DTODDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TRN_DTODDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TRN_DTODDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.TRN_DTODDataGridView.ColumnHeadersHeight = 20
        Me.TRN_DTODDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.ItemButton, Me.ITEM_NAMEColumn, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.TotalPriceColumn})
        Me.TRN_DTODDataGridView.DataSource = Me.TRN_DTODBindingSource
        Me.TRN_DTODDataGridView.Location = New System.Drawing.Point(6, 209)
        Me.TRN_DTODDataGridView.Name = "TRN_DTODDataGridView"
        Me.TRN_DTODDataGridView.RowHeadersWidth = 20
        Me.TRN_DTODDataGridView.RowTemplate.Height = 20
        Me.TRN_DTODDataGridView.Size = New System.Drawing.Size(572, 208)
        Me.TRN_DTODDataGridView.TabIndex = 19
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ITEM_CODE"
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!)
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn8.HeaderText = "Item#"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'ItemButton
        '
        Me.ItemButton.HeaderText = ""
        Me.ItemButton.Name = "ItemButton"
        Me.ItemButton.Width = 20
        '
        'ITEM_NAMEColumn
        '
        Me.ITEM_NAMEColumn.DataPropertyName = "ITEM_NAME"
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!)
        Me.ITEM_NAMEColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.ITEM_NAMEColumn.HeaderText = "Item Name"
        Me.ITEM_NAMEColumn.Name = "ITEM_NAMEColumn"
        Me.ITEM_NAMEColumn.ReadOnly = True
        Me.ITEM_NAMEColumn.Width = 180
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "QTY"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!)
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn9.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 60
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "UNIT_PRICE"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!)
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn10.HeaderText = "Unit Price"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 80
        '
        'TotalPriceColumn
        '
        Me.TotalPriceColumn.DataPropertyName = "TOTAL_PRICE"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!)
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.TotalPriceColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.TotalPriceColumn.HeaderText = "Total Price"
        Me.TotalPriceColumn.Name = "TotalPriceColumn"
        Me.TotalPriceColumn.ReadOnly = True
        '
        'TOTAL_PRICETextBox
        '
        Me.TOTAL_PRICETextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TOTAL_PRICETextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTAL_PRICETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_DTOBindingSource, "TOTAL_PRICE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTAL_PRICETextBox.Location = New System.Drawing.Point(465, 424)
        Me.TOTAL_PRICETextBox.Name = "TOTAL_PRICETextBox"
        Me.TOTAL_PRICETextBox.ReadOnly = True
        Me.TOTAL_PRICETextBox.Size = New System.Drawing.Size(100, 20)
        Me.TOTAL_PRICETextBox.TabIndex = 20
        Me.TOTAL_PRICETextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TRN_DTOWHBindingSource
        '
        Me.TRN_DTOWHBindingSource.DataSource = Me.TRN_DTOBindingSource
        Me.TRN_DTOWHBindingSource.DataMember = "FK_TRN_DTOWH_TRN_DTO"
        '
        'TRN_DTOWHDataGridView
        '
        Me.TRN_DTOWHDataGridView.AllowUserToAddRows = False
        Me.TRN_DTOWHDataGridView.AutoGenerateColumns = False
        Me.TRN_DTOWHDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TRN_DTOWHDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.TRN_DTOWHDataGridView.ColumnHeadersHeight = 20
        Me.TRN_DTOWHDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.WHNO, Me.DTOWHNODataGridViewTextBoxColumn, Me.DTONODataGridViewTextBoxColumn, Me.WHNODataGridViewTextBoxColumn})
        Me.TRN_DTOWHDataGridView.DataSource = Me.TRN_DTOWHBindingSource
        Me.TRN_DTOWHDataGridView.Location = New System.Drawing.Point(15, 84)
        Me.TRN_DTOWHDataGridView.Name = "TRN_DTOWHDataGridView"
        Me.TRN_DTOWHDataGridView.ReadOnly = True
        Me.TRN_DTOWHDataGridView.RowHeadersWidth = 20
        Me.TRN_DTOWHDataGridView.RowTemplate.Height = 20
        Me.TRN_DTOWHDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TRN_DTOWHDataGridView.Size = New System.Drawing.Size(354, 104)
        Me.TRN_DTOWHDataGridView.TabIndex = 21
        '
        'WHNO
        '
        Me.WHNO.DataPropertyName = "WHNO"
        Me.WHNO.DataSource = Me.MSTWAREHOUSEBindingSource
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.WHNO.DefaultCellStyle = DataGridViewCellStyle10
        Me.WHNO.DisplayMember = "WH_NAME"
        Me.WHNO.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.WHNO.HeaderText = "Warehouse"
        Me.WHNO.Name = "WHNO"
        Me.WHNO.ReadOnly = True
        Me.WHNO.ValueMember = "WHNO"
        Me.WHNO.Width = 319
        '
        'MSTWAREHOUSEBindingSource
        '
        Me.MSTWAREHOUSEBindingSource.DataMember = "MST_WAREHOUSE"
        Me.MSTWAREHOUSEBindingSource.DataSource = Me.CSPOSDTODataset
        '
        'DTOWHNODataGridViewTextBoxColumn
        '
        Me.DTOWHNODataGridViewTextBoxColumn.DataPropertyName = "DTOWHNO"
        Me.DTOWHNODataGridViewTextBoxColumn.HeaderText = "DTOWHNO"
        Me.DTOWHNODataGridViewTextBoxColumn.Name = "DTOWHNODataGridViewTextBoxColumn"
        Me.DTOWHNODataGridViewTextBoxColumn.ReadOnly = True
        Me.DTOWHNODataGridViewTextBoxColumn.Visible = False
        '
        'DTONODataGridViewTextBoxColumn
        '
        Me.DTONODataGridViewTextBoxColumn.DataPropertyName = "DTONO"
        Me.DTONODataGridViewTextBoxColumn.HeaderText = "DTONO"
        Me.DTONODataGridViewTextBoxColumn.Name = "DTONODataGridViewTextBoxColumn"
        Me.DTONODataGridViewTextBoxColumn.ReadOnly = True
        Me.DTONODataGridViewTextBoxColumn.Visible = False
        '
        'WHNODataGridViewTextBoxColumn
        '
        Me.WHNODataGridViewTextBoxColumn.DataPropertyName = "WHNO"
        Me.WHNODataGridViewTextBoxColumn.HeaderText = "WHNO"
        Me.WHNODataGridViewTextBoxColumn.Name = "WHNODataGridViewTextBoxColumn"
        Me.WHNODataGridViewTextBoxColumn.ReadOnly = True
        Me.WHNODataGridViewTextBoxColumn.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(6, 194)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(470, 12)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "Please position to Item# column and use keyboard <Space> key to activate select i" & _
            "tem dialog, use +/- to adjust Qty"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(520, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 13)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "/"
        '
        'WH_NAMEComboBox
        '
        Me.WH_NAMEComboBox.DataSource = Me.MSTWAREHOUSEBindingSource
        Me.WH_NAMEComboBox.DisplayMember = "WH_NAME"
        Me.WH_NAMEComboBox.FormattingEnabled = True
        Me.WH_NAMEComboBox.Location = New System.Drawing.Point(82, 57)
        Me.WH_NAMEComboBox.Name = "WH_NAMEComboBox"
        Me.WH_NAMEComboBox.Size = New System.Drawing.Size(260, 21)
        Me.WH_NAMEComboBox.TabIndex = 57
        Me.WH_NAMEComboBox.ValueMember = "WHNO"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(15, 57)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(65, 21)
        Me.btnAdd.TabIndex = 58
        Me.btnAdd.Text = "Add To"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnWarehous
        '
        Me.btnWarehous.Location = New System.Drawing.Point(344, 57)
        Me.btnWarehous.Name = "btnWarehous"
        Me.btnWarehous.Size = New System.Drawing.Size(25, 20)
        Me.btnWarehous.TabIndex = 59
        Me.btnWarehous.Text = "..."
        Me.btnWarehous.UseVisualStyleBackColor = True
        '
        'MST_ITEMSBindingSource
        '
        Me.MST_ITEMSBindingSource.DataMember = "MST_ITEMS"
        Me.MST_ITEMSBindingSource.DataSource = Me.CSPOSDTODataset
        '
        'WHNOComboBox
        '
        Me.WHNOComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_DTOBindingSource, "WHNO", True))
        Me.WHNOComboBox.DataSource = Me.MSTWAREHOUSEBindingSource1
        Me.WHNOComboBox.DisplayMember = "WH_NAME"
        Me.WHNOComboBox.FormattingEnabled = True
        Me.WHNOComboBox.Location = New System.Drawing.Point(82, 33)
        Me.WHNOComboBox.Name = "WHNOComboBox"
        Me.WHNOComboBox.Size = New System.Drawing.Size(260, 21)
        Me.WHNOComboBox.TabIndex = 60
        Me.WHNOComboBox.ValueMember = "WHNO"
        '
        'MSTWAREHOUSEBindingSource1
        '
        Me.MSTWAREHOUSEBindingSource1.DataMember = "MST_WAREHOUSE"
        Me.MSTWAREHOUSEBindingSource1.DataSource = Me.CSPOSDTODataset
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(344, 33)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 20)
        Me.Button1.TabIndex = 61
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FmDTO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "91010")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmDTO"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Distribution Order"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSPOSDTODataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_DTOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_MONTHNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_DTODBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_DTODDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_DTOWHBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_DTOWHDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTWAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTWAREHOUSEBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_DTOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSPOSDTODataset As ZalnoTia.CSPOSDTODataset
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TRAN_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents ACC_YEARNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ACC_MONTHNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TRAN_DATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MEMOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DTO_AMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TRN_DTODDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_DTODBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TOTAL_PRICETextBox As System.Windows.Forms.TextBox
    Friend WithEvents TRN_DTOWHDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_DTOWHBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MSTWAREHOUSEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents WH_NAMEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents WHNO As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DTOWHNODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DTONODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WHNODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnWarehous As System.Windows.Forms.Button
    Friend WithEvents MST_ITEMSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemButton As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ITEM_NAMEColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalPriceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WHNOComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MSTWAREHOUSEBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
