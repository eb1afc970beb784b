<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmCheque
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
        Me.components = New System.ComponentModel.Container()
        Dim APCHEQUE_CODELabel As System.Windows.Forms.Label
        Dim CHEQUE_AMTLabel As System.Windows.Forms.Label
        Dim CURR_CODELabel As System.Windows.Forms.Label
        Dim VENDOR_CODELabel As System.Windows.Forms.Label
        Dim BANKNOLabel As System.Windows.Forms.Label
        Dim CHEQUE_DATELabel As System.Windows.Forms.Label
        Dim ACC_PERIODLabel As System.Windows.Forms.Label
        Dim ACC_YEARLabel As System.Windows.Forms.Label
        Dim CURR_RATELabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.CSAPChequeDataset = New ZalnoTia.CSAPChequeDataset
        Me.TRN_CHEQUEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VENDOR_NAMEComboboxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTVENDORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BANK_NAMEComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTBANKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.APCHEQUE_CODETextBox = New System.Windows.Forms.TextBox
        Me.VENDOR_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.BANKNOComboBox = New System.Windows.Forms.ComboBox
        Me.CHEQUE_DATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.CHEQUE_AMTTextBox = New System.Windows.Forms.TextBox
        Me.TRN_CHEQUEDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRN_CHEQUEDDataGridView = New System.Windows.Forms.DataGridView
        Me.INVOICENOComboboxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TRNAPINVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChequeAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.INVAMTComboBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PAIDAMTComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DomesticAmtTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRNAPINVBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ACC_YEARNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ACC_PERIODNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.btnVendor = New System.Windows.Forms.Button
        Me.BtnBank = New System.Windows.Forms.Button
        Me.CURR_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.MSTCURRENCYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CURR_RATETextBox = New System.Windows.Forms.TextBox
        Me.BtnCurrency = New System.Windows.Forms.Button
        Me.btnClearDetail = New System.Windows.Forms.Button
        Me.DOMESTIC_TOTALLabel1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        APCHEQUE_CODELabel = New System.Windows.Forms.Label
        VENDOR_CODELabel = New System.Windows.Forms.Label
        BANKNOLabel = New System.Windows.Forms.Label
        CHEQUE_DATELabel = New System.Windows.Forms.Label
        ACC_YEARLabel = New System.Windows.Forms.Label
        ACC_PERIODLabel = New System.Windows.Forms.Label
        CHEQUE_AMTLabel = New System.Windows.Forms.Label
        CURR_CODELabel = New System.Windows.Forms.Label
        CURR_RATELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSAPChequeDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_CHEQUEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTVENDORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTBANKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_CHEQUEDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_CHEQUEDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRNAPINVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRNAPINVBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_PERIODNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTCURRENCYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.EditPage.Controls.Add(Me.Label1)
        Me.EditPage.Controls.Add(Me.DOMESTIC_TOTALLabel1)
        Me.EditPage.Controls.Add(Me.btnClearDetail)
        Me.EditPage.Controls.Add(Me.BtnCurrency)
        Me.EditPage.Controls.Add(CURR_RATELabel)
        Me.EditPage.Controls.Add(Me.CURR_RATETextBox)
        Me.EditPage.Controls.Add(CURR_CODELabel)
        Me.EditPage.Controls.Add(Me.CURR_CODEComboBox)
        Me.EditPage.Controls.Add(Me.btnVendor)
        Me.EditPage.Controls.Add(Me.ACC_PERIODNumericUpDown)
        Me.EditPage.Controls.Add(Me.ACC_YEARNumericUpDown)
        Me.EditPage.Controls.Add(Me.TRN_CHEQUEDDataGridView)
        Me.EditPage.Controls.Add(APCHEQUE_CODELabel)
        Me.EditPage.Controls.Add(Me.APCHEQUE_CODETextBox)
        Me.EditPage.Controls.Add(VENDOR_CODELabel)
        Me.EditPage.Controls.Add(Me.VENDOR_CODEComboBox)
        Me.EditPage.Controls.Add(BANKNOLabel)
        Me.EditPage.Controls.Add(CHEQUE_DATELabel)
        Me.EditPage.Controls.Add(Me.CHEQUE_DATEDateTimePicker)
        Me.EditPage.Controls.Add(ACC_YEARLabel)
        Me.EditPage.Controls.Add(ACC_PERIODLabel)
        Me.EditPage.Controls.Add(CHEQUE_AMTLabel)
        Me.EditPage.Controls.Add(Me.CHEQUE_AMTTextBox)
        Me.EditPage.Controls.Add(Me.BtnBank)
        Me.EditPage.Controls.Add(Me.BANKNOComboBox)
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        Me.TabControl.TabIndex = 0
        '
        'APCHEQUE_CODELabel
        '
        APCHEQUE_CODELabel.AutoSize = True
        APCHEQUE_CODELabel.Location = New System.Drawing.Point(7, 16)
        APCHEQUE_CODELabel.Name = "APCHEQUE_CODELabel"
        APCHEQUE_CODELabel.Size = New System.Drawing.Size(70, 13)
        APCHEQUE_CODELabel.TabIndex = 0
        APCHEQUE_CODELabel.Text = "Cheque No : "
        APCHEQUE_CODELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VENDOR_CODELabel
        '
        VENDOR_CODELabel.AutoSize = True
        VENDOR_CODELabel.Location = New System.Drawing.Point(27, 41)
        VENDOR_CODELabel.Name = "VENDOR_CODELabel"
        VENDOR_CODELabel.Size = New System.Drawing.Size(50, 13)
        VENDOR_CODELabel.TabIndex = 2
        VENDOR_CODELabel.Text = "Vendor : "
        VENDOR_CODELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BANKNOLabel
        '
        BANKNOLabel.AutoSize = True
        BANKNOLabel.Location = New System.Drawing.Point(36, 66)
        BANKNOLabel.Name = "BANKNOLabel"
        BANKNOLabel.Size = New System.Drawing.Size(41, 13)
        BANKNOLabel.TabIndex = 4
        BANKNOLabel.Text = "Bank : "
        BANKNOLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CHEQUE_DATELabel
        '
        CHEQUE_DATELabel.AutoSize = True
        CHEQUE_DATELabel.Location = New System.Drawing.Point(38, 92)
        CHEQUE_DATELabel.Name = "CHEQUE_DATELabel"
        CHEQUE_DATELabel.Size = New System.Drawing.Size(39, 13)
        CHEQUE_DATELabel.TabIndex = 6
        CHEQUE_DATELabel.Text = "Date : "
        CHEQUE_DATELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ACC_YEARLabel
        '
        ACC_YEARLabel.AutoSize = True
        ACC_YEARLabel.Location = New System.Drawing.Point(331, 16)
        ACC_YEARLabel.Name = "ACC_YEARLabel"
        ACC_YEARLabel.Size = New System.Drawing.Size(63, 13)
        ACC_YEARLabel.TabIndex = 8
        ACC_YEARLabel.Text = "Acc. Year : "
        ACC_YEARLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ACC_PERIODLabel
        '
        ACC_PERIODLabel.AutoSize = True
        ACC_PERIODLabel.Location = New System.Drawing.Point(326, 41)
        ACC_PERIODLabel.Name = "ACC_PERIODLabel"
        ACC_PERIODLabel.Size = New System.Drawing.Size(68, 13)
        ACC_PERIODLabel.TabIndex = 10
        ACC_PERIODLabel.Text = "Acc Period : "
        ACC_PERIODLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CHEQUE_AMTLabel
        '
        CHEQUE_AMTLabel.AutoSize = True
        CHEQUE_AMTLabel.Location = New System.Drawing.Point(342, 92)
        CHEQUE_AMTLabel.Name = "CHEQUE_AMTLabel"
        CHEQUE_AMTLabel.Size = New System.Drawing.Size(52, 13)
        CHEQUE_AMTLabel.TabIndex = 12
        CHEQUE_AMTLabel.Text = "Amount : "
        CHEQUE_AMTLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CURR_CODELabel
        '
        CURR_CODELabel.AutoSize = True
        CURR_CODELabel.Location = New System.Drawing.Point(19, 115)
        CURR_CODELabel.Name = "CURR_CODELabel"
        CURR_CODELabel.Size = New System.Drawing.Size(58, 13)
        CURR_CODELabel.TabIndex = 22
        CURR_CODELabel.Text = "Currency : "
        '
        'CURR_RATELabel
        '
        CURR_RATELabel.AutoSize = True
        CURR_RATELabel.Location = New System.Drawing.Point(310, 116)
        CURR_RATELabel.Name = "CURR_RATELabel"
        CURR_RATELabel.Size = New System.Drawing.Size(84, 13)
        CURR_RATELabel.TabIndex = 23
        CURR_RATELabel.Text = "Currency Rate : "
        '
        'CSAPChequeDataset
        '
        Me.CSAPChequeDataset.DataSetName = "CSAPChequeDataset"
        Me.CSAPChequeDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TRN_CHEQUEBindingSource
        '
        Me.TRN_CHEQUEBindingSource.DataMember = "TRN_CHEQUE"
        Me.TRN_CHEQUEBindingSource.DataSource = Me.CSAPChequeDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.VENDOR_NAMEComboboxColumn, Me.BANK_NAMEComboBoxColumn, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn8})
        Me.BrowseGrid.DataSource = Me.TRN_CHEQUEBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.RowHeadersWidth = 10
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "APCHEQUE_CODE"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Cheque No"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'VENDOR_NAMEComboboxColumn
        '
        Me.VENDOR_NAMEComboboxColumn.DataPropertyName = "VENDOR_CODE"
        Me.VENDOR_NAMEComboboxColumn.DataSource = Me.MSTVENDORBindingSource
        Me.VENDOR_NAMEComboboxColumn.DisplayMember = "VENDOR_NAME"
        Me.VENDOR_NAMEComboboxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.VENDOR_NAMEComboboxColumn.HeaderText = "Vendor Name"
        Me.VENDOR_NAMEComboboxColumn.Name = "VENDOR_NAMEComboboxColumn"
        Me.VENDOR_NAMEComboboxColumn.ReadOnly = True
        Me.VENDOR_NAMEComboboxColumn.ValueMember = "VENDOR_CODE"
        Me.VENDOR_NAMEComboboxColumn.Width = 150
        '
        'MSTVENDORBindingSource
        '
        Me.MSTVENDORBindingSource.DataMember = "MST_VENDOR"
        Me.MSTVENDORBindingSource.DataSource = GetType(ZalnoTia.CSAPChequeDataset)
        '
        'BANK_NAMEComboBoxColumn
        '
        Me.BANK_NAMEComboBoxColumn.DataPropertyName = "BANKNO"
        Me.BANK_NAMEComboBoxColumn.DataSource = Me.MSTBANKBindingSource
        Me.BANK_NAMEComboBoxColumn.DisplayMember = "BANK_NAME"
        Me.BANK_NAMEComboBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.BANK_NAMEComboBoxColumn.HeaderText = "Bank Name"
        Me.BANK_NAMEComboBoxColumn.Name = "BANK_NAMEComboBoxColumn"
        Me.BANK_NAMEComboBoxColumn.ReadOnly = True
        Me.BANK_NAMEComboBoxColumn.ValueMember = "BANKNO"
        Me.BANK_NAMEComboBoxColumn.Width = 150
        '
        'MSTBANKBindingSource
        '
        Me.MSTBANKBindingSource.DataMember = "MST_BANK"
        Me.MSTBANKBindingSource.DataSource = GetType(ZalnoTia.CSAPChequeDataset)
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CHEQUE_DATE"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CHEQUE_AMT"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn8.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'APCHEQUE_CODETextBox
        '
        Me.APCHEQUE_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_CHEQUEBindingSource, "APCHEQUE_CODE", True))
        Me.APCHEQUE_CODETextBox.Location = New System.Drawing.Point(80, 13)
        Me.APCHEQUE_CODETextBox.Name = "APCHEQUE_CODETextBox"
        Me.APCHEQUE_CODETextBox.Size = New System.Drawing.Size(99, 20)
        Me.APCHEQUE_CODETextBox.TabIndex = 0
        '
        'VENDOR_CODEComboBox
        '
        Me.VENDOR_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_CHEQUEBindingSource, "VENDOR_CODE", True))
        Me.VENDOR_CODEComboBox.DataSource = Me.MSTVENDORBindingSource
        Me.VENDOR_CODEComboBox.DisplayMember = "VENDOR_NAME"
        Me.VENDOR_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VENDOR_CODEComboBox.FormattingEnabled = True
        Me.VENDOR_CODEComboBox.Location = New System.Drawing.Point(80, 38)
        Me.VENDOR_CODEComboBox.Name = "VENDOR_CODEComboBox"
        Me.VENDOR_CODEComboBox.Size = New System.Drawing.Size(192, 21)
        Me.VENDOR_CODEComboBox.TabIndex = 1
        Me.VENDOR_CODEComboBox.ValueMember = "VENDOR_CODE"
        '
        'BANKNOComboBox
        '
        Me.BANKNOComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_CHEQUEBindingSource, "BANKNO", True))
        Me.BANKNOComboBox.DataSource = Me.MSTBANKBindingSource
        Me.BANKNOComboBox.DisplayMember = "BANK_NAME"
        Me.BANKNOComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BANKNOComboBox.FormattingEnabled = True
        Me.BANKNOComboBox.Location = New System.Drawing.Point(80, 63)
        Me.BANKNOComboBox.Name = "BANKNOComboBox"
        Me.BANKNOComboBox.Size = New System.Drawing.Size(192, 21)
        Me.BANKNOComboBox.TabIndex = 3
        Me.BANKNOComboBox.ValueMember = "BANKNO"
        '
        'CHEQUE_DATEDateTimePicker
        '
        Me.CHEQUE_DATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_CHEQUEBindingSource, "CHEQUE_DATE", True))
        Me.CHEQUE_DATEDateTimePicker.Location = New System.Drawing.Point(80, 88)
        Me.CHEQUE_DATEDateTimePicker.Name = "CHEQUE_DATEDateTimePicker"
        Me.CHEQUE_DATEDateTimePicker.Size = New System.Drawing.Size(218, 20)
        Me.CHEQUE_DATEDateTimePicker.TabIndex = 5
        '
        'CHEQUE_AMTTextBox
        '
        Me.CHEQUE_AMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_CHEQUEBindingSource, "CHEQUE_AMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.CHEQUE_AMTTextBox.Location = New System.Drawing.Point(397, 88)
        Me.CHEQUE_AMTTextBox.Name = "CHEQUE_AMTTextBox"
        Me.CHEQUE_AMTTextBox.Size = New System.Drawing.Size(167, 20)
        Me.CHEQUE_AMTTextBox.TabIndex = 10
        Me.CHEQUE_AMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TRN_CHEQUEDBindingSource
        '
        Me.TRN_CHEQUEDBindingSource.DataMember = "FK_TRN_CHEQUED_APCHEQUENO"
        Me.TRN_CHEQUEDBindingSource.DataSource = Me.TRN_CHEQUEBindingSource
        '
        'TRN_CHEQUEDDataGridView
        '
        Me.TRN_CHEQUEDDataGridView.AllowUserToAddRows = False
        Me.TRN_CHEQUEDDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TRN_CHEQUEDDataGridView.AutoGenerateColumns = False
        Me.TRN_CHEQUEDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.INVOICENOComboboxColumn, Me.ChequeAmtColumn, Me.DateComboBoxColumn, Me.INVAMTComboBoxColumn, Me.PAIDAMTComboBoxColumn, Me.DomesticAmtTextBoxColumn})
        Me.TRN_CHEQUEDDataGridView.DataSource = Me.TRN_CHEQUEDBindingSource
        Me.TRN_CHEQUEDDataGridView.Location = New System.Drawing.Point(5, 156)
        Me.TRN_CHEQUEDDataGridView.Name = "TRN_CHEQUEDDataGridView"
        Me.TRN_CHEQUEDDataGridView.RowHeadersWidth = 20
        Me.TRN_CHEQUEDDataGridView.Size = New System.Drawing.Size(575, 264)
        Me.TRN_CHEQUEDDataGridView.TabIndex = 12
        '
        'INVOICENOComboboxColumn
        '
        Me.INVOICENOComboboxColumn.DataPropertyName = "APINVNO"
        Me.INVOICENOComboboxColumn.DataSource = Me.TRNAPINVBindingSource
        Me.INVOICENOComboboxColumn.DisplayMember = "INVOICENO"
        Me.INVOICENOComboboxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.INVOICENOComboboxColumn.DropDownWidth = 100
        Me.INVOICENOComboboxColumn.HeaderText = "Invoice No"
        Me.INVOICENOComboboxColumn.Name = "INVOICENOComboboxColumn"
        Me.INVOICENOComboboxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.INVOICENOComboboxColumn.ValueMember = "APINVNO"
        Me.INVOICENOComboboxColumn.Width = 80
        '
        'TRNAPINVBindingSource
        '
        Me.TRNAPINVBindingSource.DataMember = "TRN_APINV"
        Me.TRNAPINVBindingSource.DataSource = GetType(ZalnoTia.CSAPChequeDataset)
        '
        'ChequeAmtColumn
        '
        Me.ChequeAmtColumn.DataPropertyName = "CHEQUEAMT"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.ChequeAmtColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.ChequeAmtColumn.HeaderText = "Cheque Amt"
        Me.ChequeAmtColumn.Name = "ChequeAmtColumn"
        Me.ChequeAmtColumn.Width = 90
        '
        'DateComboBoxColumn
        '
        Me.DateComboBoxColumn.DataPropertyName = "APINVNO"
        Me.DateComboBoxColumn.DataSource = Me.TRNAPINVBindingSource
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DateComboBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.DateComboBoxColumn.DisplayMember = "INVDATE"
        Me.DateComboBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DateComboBoxColumn.HeaderText = "Date"
        Me.DateComboBoxColumn.Name = "DateComboBoxColumn"
        Me.DateComboBoxColumn.ReadOnly = True
        Me.DateComboBoxColumn.ValueMember = "APINVNO"
        Me.DateComboBoxColumn.Width = 80
        '
        'INVAMTComboBoxColumn
        '
        Me.INVAMTComboBoxColumn.DataPropertyName = "DISC_INVAMT"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle5.Format = "N2"
        Me.INVAMTComboBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.INVAMTComboBoxColumn.HeaderText = "Invoice Amt"
        Me.INVAMTComboBoxColumn.Name = "INVAMTComboBoxColumn"
        Me.INVAMTComboBoxColumn.ReadOnly = True
        Me.INVAMTComboBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.INVAMTComboBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.INVAMTComboBoxColumn.Width = 90
        '
        'PAIDAMTComboBoxColumn
        '
        Me.PAIDAMTComboBoxColumn.DataPropertyName = "APINVNO"
        Me.PAIDAMTComboBoxColumn.DataSource = Me.TRNAPINVBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.PAIDAMTComboBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.PAIDAMTComboBoxColumn.DisplayMember = "PAIDAMT"
        Me.PAIDAMTComboBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.PAIDAMTComboBoxColumn.HeaderText = "Paid Amt"
        Me.PAIDAMTComboBoxColumn.Name = "PAIDAMTComboBoxColumn"
        Me.PAIDAMTComboBoxColumn.ReadOnly = True
        Me.PAIDAMTComboBoxColumn.ValueMember = "APINVNO"
        Me.PAIDAMTComboBoxColumn.Width = 90
        '
        'DomesticAmtTextBoxColumn
        '
        Me.DomesticAmtTextBoxColumn.DataPropertyName = "DOMESTICAMT"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DomesticAmtTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.DomesticAmtTextBoxColumn.HeaderText = "Domestic Amt"
        Me.DomesticAmtTextBoxColumn.Name = "DomesticAmtTextBoxColumn"
        Me.DomesticAmtTextBoxColumn.ReadOnly = True
        Me.DomesticAmtTextBoxColumn.Width = 90
        '
        'TRNAPINVBindingSource1
        '
        Me.TRNAPINVBindingSource1.DataMember = "TRN_APINV"
        Me.TRNAPINVBindingSource1.DataSource = GetType(ZalnoTia.CSAPChequeDataset)
        '
        'ACC_YEARNumericUpDown
        '
        Me.ACC_YEARNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_CHEQUEBindingSource, "ACC_YEAR", True))
        Me.ACC_YEARNumericUpDown.Enabled = False
        Me.ACC_YEARNumericUpDown.Location = New System.Drawing.Point(397, 13)
        Me.ACC_YEARNumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Name = "ACC_YEARNumericUpDown"
        Me.ACC_YEARNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ACC_YEARNumericUpDown.Size = New System.Drawing.Size(167, 20)
        Me.ACC_YEARNumericUpDown.TabIndex = 8
        Me.ACC_YEARNumericUpDown.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'ACC_PERIODNumericUpDown
        '
        Me.ACC_PERIODNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_CHEQUEBindingSource, "ACC_PERIOD", True))
        Me.ACC_PERIODNumericUpDown.Location = New System.Drawing.Point(397, 39)
        Me.ACC_PERIODNumericUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.ACC_PERIODNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ACC_PERIODNumericUpDown.Name = "ACC_PERIODNumericUpDown"
        Me.ACC_PERIODNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ACC_PERIODNumericUpDown.Size = New System.Drawing.Size(167, 20)
        Me.ACC_PERIODNumericUpDown.TabIndex = 9
        Me.ACC_PERIODNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnVendor
        '
        Me.btnVendor.Location = New System.Drawing.Point(273, 38)
        Me.btnVendor.Name = "btnVendor"
        Me.btnVendor.Size = New System.Drawing.Size(25, 20)
        Me.btnVendor.TabIndex = 2
        Me.btnVendor.Text = "..."
        Me.btnVendor.UseVisualStyleBackColor = True
        '
        'BtnBank
        '
        Me.BtnBank.Location = New System.Drawing.Point(273, 63)
        Me.BtnBank.Name = "BtnBank"
        Me.BtnBank.Size = New System.Drawing.Size(25, 20)
        Me.BtnBank.TabIndex = 4
        Me.BtnBank.Text = "..."
        Me.BtnBank.UseVisualStyleBackColor = True
        '
        'CURR_CODEComboBox
        '
        Me.CURR_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_CHEQUEBindingSource, "CURR_CODE", True))
        Me.CURR_CODEComboBox.DataSource = Me.MSTCURRENCYBindingSource
        Me.CURR_CODEComboBox.DisplayMember = "CURR_NAME"
        Me.CURR_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CURR_CODEComboBox.FormattingEnabled = True
        Me.CURR_CODEComboBox.Location = New System.Drawing.Point(80, 112)
        Me.CURR_CODEComboBox.Name = "CURR_CODEComboBox"
        Me.CURR_CODEComboBox.Size = New System.Drawing.Size(192, 21)
        Me.CURR_CODEComboBox.TabIndex = 6
        Me.CURR_CODEComboBox.ValueMember = "CURR_CODE"
        '
        'MSTCURRENCYBindingSource
        '
        Me.MSTCURRENCYBindingSource.DataMember = "MST_CURRENCY"
        Me.MSTCURRENCYBindingSource.DataSource = GetType(ZalnoTia.CSAPChequeDataset)
        '
        'CURR_RATETextBox
        '
        Me.CURR_RATETextBox.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.CURR_RATETextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CURR_RATETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_CHEQUEBindingSource, "CURR_RATE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N4"))
        Me.CURR_RATETextBox.Location = New System.Drawing.Point(397, 112)
        Me.CURR_RATETextBox.Name = "CURR_RATETextBox"
        Me.CURR_RATETextBox.Size = New System.Drawing.Size(86, 20)
        Me.CURR_RATETextBox.TabIndex = 10
        Me.CURR_RATETextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnCurrency
        '
        Me.BtnCurrency.Location = New System.Drawing.Point(273, 112)
        Me.BtnCurrency.Name = "BtnCurrency"
        Me.BtnCurrency.Size = New System.Drawing.Size(25, 20)
        Me.BtnCurrency.TabIndex = 7
        Me.BtnCurrency.Text = "..."
        Me.BtnCurrency.UseVisualStyleBackColor = True
        '
        'btnClearDetail
        '
        Me.btnClearDetail.AutoEllipsis = True
        Me.btnClearDetail.Location = New System.Drawing.Point(489, 112)
        Me.btnClearDetail.Name = "btnClearDetail"
        Me.btnClearDetail.Size = New System.Drawing.Size(75, 23)
        Me.btnClearDetail.TabIndex = 11
        Me.btnClearDetail.Text = "Clear Invoices"
        Me.btnClearDetail.UseVisualStyleBackColor = True
        '
        'DOMESTIC_TOTALLabel1
        '
        Me.DOMESTIC_TOTALLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DOMESTIC_TOTALLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DOMESTIC_TOTALLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_CHEQUEBindingSource, "DOMESTIC_TOTAL", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DOMESTIC_TOTALLabel1.Location = New System.Drawing.Point(474, 425)
        Me.DOMESTIC_TOTALLabel1.Name = "DOMESTIC_TOTALLabel1"
        Me.DOMESTIC_TOTALLabel1.Size = New System.Drawing.Size(90, 21)
        Me.DOMESTIC_TOTALLabel1.TabIndex = 25
        Me.DOMESTIC_TOTALLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_CHEQUEBindingSource, "TOTAL_CHEQUE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.Label1.Location = New System.Drawing.Point(25, 425)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 21)
        Me.Label1.TabIndex = 26
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(8, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(401, 12)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Please position to invoice column and use keyboard <Space> key to activate select" & _
            " invoice dialog"
        '
        'FmCheque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "60300")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmCheque"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Cheque Payment"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAPChequeDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_CHEQUEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTVENDORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTBANKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_CHEQUEDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_CHEQUEDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRNAPINVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRNAPINVBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_PERIODNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTCURRENCYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_CHEQUEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSAPChequeDataset As ZalnoTia.CSAPChequeDataset
    Friend WithEvents TRN_CHEQUEDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_CHEQUEDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents APCHEQUE_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents VENDOR_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BANKNOComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CHEQUE_DATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CHEQUE_AMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ACC_PERIODNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ACC_YEARNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents MSTVENDORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTBANKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BtnBank As System.Windows.Forms.Button
    Friend WithEvents btnVendor As System.Windows.Forms.Button
    Friend WithEvents CURR_RATETextBox As System.Windows.Forms.TextBox
    Friend WithEvents CURR_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BtnCurrency As System.Windows.Forms.Button
    Friend WithEvents MSTCURRENCYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnClearDetail As System.Windows.Forms.Button
    Friend WithEvents TRNAPINVBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DOMESTIC_TOTALLabel1 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VENDOR_NAMEComboboxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents BANK_NAMEComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TRNAPINVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents INVOICENOComboboxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ChequeAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents INVAMTComboBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAIDAMTComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DomesticAmtTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
