<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmARCheque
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
        Dim ARCHEQUE_CODELabel As System.Windows.Forms.Label
        Dim CUSTOMER_CODELabel As System.Windows.Forms.Label
        Dim BANKNOLabel1 As System.Windows.Forms.Label
        Dim CHEQUE_DATELabel1 As System.Windows.Forms.Label
        Dim ACC_YEARLabel1 As System.Windows.Forms.Label
        Dim ACC_PERIODLabel1 As System.Windows.Forms.Label
        Dim CHEQUE_AMTLabel1 As System.Windows.Forms.Label
        Dim CURR_CODELabel1 As System.Windows.Forms.Label
        Dim CURR_RATELabel1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.CSARChequeDataset = New ZalnoTia.CSARChequeDataset
        Me.TRN_ARCHEQUEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRN_ARCHEQUEDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTCUSTOMERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BANKNO = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTBANKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnClearDetail = New System.Windows.Forms.Button
        Me.BtnCurrency = New System.Windows.Forms.Button
        Me.btnCustomer = New System.Windows.Forms.Button
        Me.BtnBank = New System.Windows.Forms.Button
        Me.ARCHEQUE_CODETextBox = New System.Windows.Forms.TextBox
        Me.CUSTOMER_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.BANKNOComboBox = New System.Windows.Forms.ComboBox
        Me.CHEQUE_DATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.ACC_YEARNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ACC_PERIODNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.CHEQUE_AMTTextBox = New System.Windows.Forms.TextBox
        Me.CURR_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.MSTCURRENCYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CURR_RATETextBox = New System.Windows.Forms.TextBox
        Me.TRN_ARCHEQUEDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.DOMESTIC_TOTALLabel1 = New System.Windows.Forms.Label
        Me.TRN_ARCHEQUEDDataGridView = New System.Windows.Forms.DataGridView
        Me.INVOICENOComboboxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TRNARINVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CHEQUEAMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.INVAMTComboBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PAIDAMTComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DOMESTICAMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRNARINVBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CustomerReceiptListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomerReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        ARCHEQUE_CODELabel = New System.Windows.Forms.Label
        CUSTOMER_CODELabel = New System.Windows.Forms.Label
        BANKNOLabel1 = New System.Windows.Forms.Label
        CHEQUE_DATELabel1 = New System.Windows.Forms.Label
        ACC_YEARLabel1 = New System.Windows.Forms.Label
        ACC_PERIODLabel1 = New System.Windows.Forms.Label
        CHEQUE_AMTLabel1 = New System.Windows.Forms.Label
        CURR_CODELabel1 = New System.Windows.Forms.Label
        CURR_RATELabel1 = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSARChequeDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_ARCHEQUEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_ARCHEQUEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTCUSTOMERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTBANKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_PERIODNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTCURRENCYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_ARCHEQUEDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_ARCHEQUEDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRNARINVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRNARINVBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BrowsePage
        '
        Me.BrowsePage.Controls.Add(Me.TRN_ARCHEQUEDataGridView)
        Me.BrowsePage.Controls.SetChildIndex(Me.TRN_ARCHEQUEDataGridView, 0)
        Me.BrowsePage.Controls.SetChildIndex(Me.btnOKCancelPanel, 0)
        '
        'EditPage
        '
        Me.EditPage.AutoScroll = True
        Me.EditPage.Controls.Add(Me.Label1)
        Me.EditPage.Controls.Add(Me.DOMESTIC_TOTALLabel1)
        Me.EditPage.Controls.Add(Me.TRN_ARCHEQUEDDataGridView)
        Me.EditPage.Controls.Add(ARCHEQUE_CODELabel)
        Me.EditPage.Controls.Add(Me.ARCHEQUE_CODETextBox)
        Me.EditPage.Controls.Add(CUSTOMER_CODELabel)
        Me.EditPage.Controls.Add(Me.CUSTOMER_CODEComboBox)
        Me.EditPage.Controls.Add(BANKNOLabel1)
        Me.EditPage.Controls.Add(Me.BANKNOComboBox)
        Me.EditPage.Controls.Add(CHEQUE_DATELabel1)
        Me.EditPage.Controls.Add(Me.CHEQUE_DATEDateTimePicker)
        Me.EditPage.Controls.Add(ACC_YEARLabel1)
        Me.EditPage.Controls.Add(Me.ACC_YEARNumericUpDown)
        Me.EditPage.Controls.Add(ACC_PERIODLabel1)
        Me.EditPage.Controls.Add(Me.ACC_PERIODNumericUpDown)
        Me.EditPage.Controls.Add(CHEQUE_AMTLabel1)
        Me.EditPage.Controls.Add(Me.CHEQUE_AMTTextBox)
        Me.EditPage.Controls.Add(CURR_CODELabel1)
        Me.EditPage.Controls.Add(Me.CURR_CODEComboBox)
        Me.EditPage.Controls.Add(CURR_RATELabel1)
        Me.EditPage.Controls.Add(Me.CURR_RATETextBox)
        Me.EditPage.Controls.Add(Me.btnClearDetail)
        Me.EditPage.Controls.Add(Me.BtnCurrency)
        Me.EditPage.Controls.Add(Me.btnCustomer)
        Me.EditPage.Controls.Add(Me.BtnBank)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        Me.TabControl.TabIndex = 0
        '
        'ARCHEQUE_CODELabel
        '
        ARCHEQUE_CODELabel.AutoSize = True
        ARCHEQUE_CODELabel.Location = New System.Drawing.Point(10, 15)
        ARCHEQUE_CODELabel.Name = "ARCHEQUE_CODELabel"
        ARCHEQUE_CODELabel.Size = New System.Drawing.Size(70, 13)
        ARCHEQUE_CODELabel.TabIndex = 49
        ARCHEQUE_CODELabel.Text = "Cheque No : "
        '
        'CUSTOMER_CODELabel
        '
        CUSTOMER_CODELabel.AutoSize = True
        CUSTOMER_CODELabel.Location = New System.Drawing.Point(20, 38)
        CUSTOMER_CODELabel.Name = "CUSTOMER_CODELabel"
        CUSTOMER_CODELabel.Size = New System.Drawing.Size(60, 13)
        CUSTOMER_CODELabel.TabIndex = 51
        CUSTOMER_CODELabel.Text = "Customer : "
        '
        'BANKNOLabel1
        '
        BANKNOLabel1.AutoSize = True
        BANKNOLabel1.Location = New System.Drawing.Point(39, 62)
        BANKNOLabel1.Name = "BANKNOLabel1"
        BANKNOLabel1.Size = New System.Drawing.Size(41, 13)
        BANKNOLabel1.TabIndex = 53
        BANKNOLabel1.Text = "Bank : "
        '
        'CHEQUE_DATELabel1
        '
        CHEQUE_DATELabel1.AutoSize = True
        CHEQUE_DATELabel1.Location = New System.Drawing.Point(41, 87)
        CHEQUE_DATELabel1.Name = "CHEQUE_DATELabel1"
        CHEQUE_DATELabel1.Size = New System.Drawing.Size(39, 13)
        CHEQUE_DATELabel1.TabIndex = 55
        CHEQUE_DATELabel1.Text = "Date : "
        '
        'ACC_YEARLabel1
        '
        ACC_YEARLabel1.AutoSize = True
        ACC_YEARLabel1.Location = New System.Drawing.Point(334, 15)
        ACC_YEARLabel1.Name = "ACC_YEARLabel1"
        ACC_YEARLabel1.Size = New System.Drawing.Size(63, 13)
        ACC_YEARLabel1.TabIndex = 57
        ACC_YEARLabel1.Text = "Acc. Year : "
        '
        'ACC_PERIODLabel1
        '
        ACC_PERIODLabel1.AutoSize = True
        ACC_PERIODLabel1.Location = New System.Drawing.Point(329, 38)
        ACC_PERIODLabel1.Name = "ACC_PERIODLabel1"
        ACC_PERIODLabel1.Size = New System.Drawing.Size(68, 13)
        ACC_PERIODLabel1.TabIndex = 59
        ACC_PERIODLabel1.Text = "Acc Period : "
        '
        'CHEQUE_AMTLabel1
        '
        CHEQUE_AMTLabel1.AutoSize = True
        CHEQUE_AMTLabel1.Location = New System.Drawing.Point(345, 86)
        CHEQUE_AMTLabel1.Name = "CHEQUE_AMTLabel1"
        CHEQUE_AMTLabel1.Size = New System.Drawing.Size(52, 13)
        CHEQUE_AMTLabel1.TabIndex = 61
        CHEQUE_AMTLabel1.Text = "Amount : "
        '
        'CURR_CODELabel1
        '
        CURR_CODELabel1.AutoSize = True
        CURR_CODELabel1.Location = New System.Drawing.Point(22, 110)
        CURR_CODELabel1.Name = "CURR_CODELabel1"
        CURR_CODELabel1.Size = New System.Drawing.Size(58, 13)
        CURR_CODELabel1.TabIndex = 63
        CURR_CODELabel1.Text = "Currency : "
        '
        'CURR_RATELabel1
        '
        CURR_RATELabel1.AutoSize = True
        CURR_RATELabel1.Location = New System.Drawing.Point(313, 110)
        CURR_RATELabel1.Name = "CURR_RATELabel1"
        CURR_RATELabel1.Size = New System.Drawing.Size(84, 13)
        CURR_RATELabel1.TabIndex = 65
        CURR_RATELabel1.Text = "Currency Rate : "
        '
        'CSARChequeDataset
        '
        Me.CSARChequeDataset.DataSetName = "CSARChequeDataset"
        Me.CSARChequeDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TRN_ARCHEQUEBindingSource
        '
        Me.TRN_ARCHEQUEBindingSource.DataMember = "TRN_ARCHEQUE"
        Me.TRN_ARCHEQUEBindingSource.DataSource = Me.CSARChequeDataset
        '
        'TRN_ARCHEQUEDataGridView
        '
        Me.TRN_ARCHEQUEDataGridView.AllowUserToAddRows = False
        Me.TRN_ARCHEQUEDataGridView.AllowUserToDeleteRows = False
        Me.TRN_ARCHEQUEDataGridView.AutoGenerateColumns = False
        Me.TRN_ARCHEQUEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.BANKNO, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn8})
        Me.TRN_ARCHEQUEDataGridView.DataSource = Me.TRN_ARCHEQUEBindingSource
        Me.TRN_ARCHEQUEDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TRN_ARCHEQUEDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.TRN_ARCHEQUEDataGridView.Name = "TRN_ARCHEQUEDataGridView"
        Me.TRN_ARCHEQUEDataGridView.ReadOnly = True
        Me.TRN_ARCHEQUEDataGridView.RowHeadersWidth = 10
        Me.TRN_ARCHEQUEDataGridView.Size = New System.Drawing.Size(578, 444)
        Me.TRN_ARCHEQUEDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ARCHEQUE_CODE"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Cheque#"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CUSTOMER_CODE"
        Me.DataGridViewTextBoxColumn3.DataSource = Me.MSTCUSTOMERBindingSource
        Me.DataGridViewTextBoxColumn3.DisplayMember = "CUSTOMER_NAME"
        Me.DataGridViewTextBoxColumn3.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn3.HeaderText = "Customer Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn3.ValueMember = "CUSTOMER_CODE"
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'MSTCUSTOMERBindingSource
        '
        Me.MSTCUSTOMERBindingSource.DataMember = "MST_CUSTOMER"
        Me.MSTCUSTOMERBindingSource.DataSource = GetType(ZalnoTia.CSARChequeDataset)
        '
        'BANKNO
        '
        Me.BANKNO.DataPropertyName = "BANKNO"
        Me.BANKNO.DataSource = Me.MSTBANKBindingSource
        Me.BANKNO.DisplayMember = "BANK_NAME"
        Me.BANKNO.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.BANKNO.HeaderText = "Bank Name"
        Me.BANKNO.Name = "BANKNO"
        Me.BANKNO.ReadOnly = True
        Me.BANKNO.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BANKNO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BANKNO.ValueMember = "BANKNO"
        Me.BANKNO.Width = 150
        '
        'MSTBANKBindingSource
        '
        Me.MSTBANKBindingSource.DataMember = "MST_BANK"
        Me.MSTBANKBindingSource.DataSource = GetType(ZalnoTia.CSARChequeDataset)
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CHEQUE_DATE"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CHEQUE_AMT"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn8.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'btnClearDetail
        '
        Me.btnClearDetail.AutoEllipsis = True
        Me.btnClearDetail.Location = New System.Drawing.Point(492, 106)
        Me.btnClearDetail.Name = "btnClearDetail"
        Me.btnClearDetail.Size = New System.Drawing.Size(75, 23)
        Me.btnClearDetail.TabIndex = 47
        Me.btnClearDetail.Text = "Clear Invoices"
        Me.btnClearDetail.UseVisualStyleBackColor = True
        '
        'BtnCurrency
        '
        Me.BtnCurrency.Location = New System.Drawing.Point(276, 108)
        Me.BtnCurrency.Name = "BtnCurrency"
        Me.BtnCurrency.Size = New System.Drawing.Size(25, 20)
        Me.BtnCurrency.TabIndex = 9
        Me.BtnCurrency.Text = "..."
        Me.BtnCurrency.UseVisualStyleBackColor = True
        '
        'btnCustomer
        '
        Me.btnCustomer.Location = New System.Drawing.Point(276, 35)
        Me.btnCustomer.Name = "btnCustomer"
        Me.btnCustomer.Size = New System.Drawing.Size(25, 20)
        Me.btnCustomer.TabIndex = 2
        Me.btnCustomer.Text = "..."
        Me.btnCustomer.UseVisualStyleBackColor = True
        '
        'BtnBank
        '
        Me.BtnBank.Location = New System.Drawing.Point(276, 60)
        Me.BtnBank.Name = "BtnBank"
        Me.BtnBank.Size = New System.Drawing.Size(25, 20)
        Me.BtnBank.TabIndex = 4
        Me.BtnBank.Text = "..."
        Me.BtnBank.UseVisualStyleBackColor = True
        '
        'ARCHEQUE_CODETextBox
        '
        Me.ARCHEQUE_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARCHEQUEBindingSource, "ARCHEQUE_CODE", True))
        Me.ARCHEQUE_CODETextBox.Location = New System.Drawing.Point(83, 12)
        Me.ARCHEQUE_CODETextBox.Name = "ARCHEQUE_CODETextBox"
        Me.ARCHEQUE_CODETextBox.Size = New System.Drawing.Size(99, 20)
        Me.ARCHEQUE_CODETextBox.TabIndex = 0
        '
        'CUSTOMER_CODEComboBox
        '
        Me.CUSTOMER_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_ARCHEQUEBindingSource, "CUSTOMER_CODE", True))
        Me.CUSTOMER_CODEComboBox.DataSource = Me.MSTCUSTOMERBindingSource
        Me.CUSTOMER_CODEComboBox.DisplayMember = "CUSTOMER_NAME"
        Me.CUSTOMER_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CUSTOMER_CODEComboBox.FormattingEnabled = True
        Me.CUSTOMER_CODEComboBox.Location = New System.Drawing.Point(83, 35)
        Me.CUSTOMER_CODEComboBox.Name = "CUSTOMER_CODEComboBox"
        Me.CUSTOMER_CODEComboBox.Size = New System.Drawing.Size(192, 21)
        Me.CUSTOMER_CODEComboBox.TabIndex = 1
        Me.CUSTOMER_CODEComboBox.ValueMember = "CUSTOMER_CODE"
        '
        'BANKNOComboBox
        '
        Me.BANKNOComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_ARCHEQUEBindingSource, "BANKNO", True))
        Me.BANKNOComboBox.DataSource = Me.MSTBANKBindingSource
        Me.BANKNOComboBox.DisplayMember = "BANK_NAME"
        Me.BANKNOComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BANKNOComboBox.FormattingEnabled = True
        Me.BANKNOComboBox.Location = New System.Drawing.Point(83, 59)
        Me.BANKNOComboBox.Name = "BANKNOComboBox"
        Me.BANKNOComboBox.Size = New System.Drawing.Size(192, 21)
        Me.BANKNOComboBox.TabIndex = 3
        Me.BANKNOComboBox.ValueMember = "BANKNO"
        '
        'CHEQUE_DATEDateTimePicker
        '
        Me.CHEQUE_DATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_ARCHEQUEBindingSource, "CHEQUE_DATE", True))
        Me.CHEQUE_DATEDateTimePicker.Location = New System.Drawing.Point(83, 83)
        Me.CHEQUE_DATEDateTimePicker.Name = "CHEQUE_DATEDateTimePicker"
        Me.CHEQUE_DATEDateTimePicker.Size = New System.Drawing.Size(218, 20)
        Me.CHEQUE_DATEDateTimePicker.TabIndex = 7
        '
        'ACC_YEARNumericUpDown
        '
        Me.ACC_YEARNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_ARCHEQUEBindingSource, "ACC_YEAR", True))
        Me.ACC_YEARNumericUpDown.Enabled = False
        Me.ACC_YEARNumericUpDown.Location = New System.Drawing.Point(400, 12)
        Me.ACC_YEARNumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Name = "ACC_YEARNumericUpDown"
        Me.ACC_YEARNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ACC_YEARNumericUpDown.Size = New System.Drawing.Size(167, 20)
        Me.ACC_YEARNumericUpDown.TabIndex = 11
        Me.ACC_YEARNumericUpDown.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'ACC_PERIODNumericUpDown
        '
        Me.ACC_PERIODNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_ARCHEQUEBindingSource, "ACC_PERIOD", True))
        Me.ACC_PERIODNumericUpDown.Location = New System.Drawing.Point(400, 35)
        Me.ACC_PERIODNumericUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.ACC_PERIODNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ACC_PERIODNumericUpDown.Name = "ACC_PERIODNumericUpDown"
        Me.ACC_PERIODNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ACC_PERIODNumericUpDown.Size = New System.Drawing.Size(167, 20)
        Me.ACC_PERIODNumericUpDown.TabIndex = 12
        Me.ACC_PERIODNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CHEQUE_AMTTextBox
        '
        Me.CHEQUE_AMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARCHEQUEBindingSource, "CHEQUE_AMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.CHEQUE_AMTTextBox.Location = New System.Drawing.Point(400, 83)
        Me.CHEQUE_AMTTextBox.Name = "CHEQUE_AMTTextBox"
        Me.CHEQUE_AMTTextBox.Size = New System.Drawing.Size(167, 20)
        Me.CHEQUE_AMTTextBox.TabIndex = 5
        Me.CHEQUE_AMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CURR_CODEComboBox
        '
        Me.CURR_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_ARCHEQUEBindingSource, "CURR_CODE", True))
        Me.CURR_CODEComboBox.DataSource = Me.MSTCURRENCYBindingSource
        Me.CURR_CODEComboBox.DisplayMember = "CURR_NAME"
        Me.CURR_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CURR_CODEComboBox.FormattingEnabled = True
        Me.CURR_CODEComboBox.Location = New System.Drawing.Point(83, 107)
        Me.CURR_CODEComboBox.Name = "CURR_CODEComboBox"
        Me.CURR_CODEComboBox.Size = New System.Drawing.Size(192, 21)
        Me.CURR_CODEComboBox.TabIndex = 8
        Me.CURR_CODEComboBox.ValueMember = "CURR_CODE"
        '
        'MSTCURRENCYBindingSource
        '
        Me.MSTCURRENCYBindingSource.DataMember = "MST_CURRENCY"
        Me.MSTCURRENCYBindingSource.DataSource = GetType(ZalnoTia.CSARChequeDataset)
        '
        'CURR_RATETextBox
        '
        Me.CURR_RATETextBox.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.CURR_RATETextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CURR_RATETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARCHEQUEBindingSource, "CURR_RATE", True))
        Me.CURR_RATETextBox.Location = New System.Drawing.Point(400, 107)
        Me.CURR_RATETextBox.Name = "CURR_RATETextBox"
        Me.CURR_RATETextBox.Size = New System.Drawing.Size(86, 20)
        Me.CURR_RATETextBox.TabIndex = 10
        '
        'TRN_ARCHEQUEDBindingSource
        '
        Me.TRN_ARCHEQUEDBindingSource.DataMember = "FK_TRN_ARCHEQUED_TRN_ARCHEQUE"
        Me.TRN_ARCHEQUEDBindingSource.DataSource = Me.TRN_ARCHEQUEBindingSource
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARCHEQUEBindingSource, "TOTAL_CHEQUE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.Label1.Location = New System.Drawing.Point(24, 421)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 21)
        Me.Label1.TabIndex = 69
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DOMESTIC_TOTALLabel1
        '
        Me.DOMESTIC_TOTALLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DOMESTIC_TOTALLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DOMESTIC_TOTALLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARCHEQUEBindingSource, "DOMESTIC_TOTAL", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DOMESTIC_TOTALLabel1.Location = New System.Drawing.Point(473, 421)
        Me.DOMESTIC_TOTALLabel1.Name = "DOMESTIC_TOTALLabel1"
        Me.DOMESTIC_TOTALLabel1.Size = New System.Drawing.Size(90, 21)
        Me.DOMESTIC_TOTALLabel1.TabIndex = 68
        Me.DOMESTIC_TOTALLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TRN_ARCHEQUEDDataGridView
        '
        Me.TRN_ARCHEQUEDDataGridView.AllowUserToAddRows = False
        Me.TRN_ARCHEQUEDDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TRN_ARCHEQUEDDataGridView.AutoGenerateColumns = False
        Me.TRN_ARCHEQUEDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.INVOICENOComboboxColumn, Me.CHEQUEAMTDataGridViewTextBoxColumn, Me.DateComboBoxColumn, Me.INVAMTComboBoxColumn, Me.PAIDAMTComboBoxColumn, Me.DOMESTICAMTDataGridViewTextBoxColumn})
        Me.TRN_ARCHEQUEDDataGridView.DataSource = Me.TRN_ARCHEQUEDBindingSource
        Me.TRN_ARCHEQUEDDataGridView.Location = New System.Drawing.Point(4, 143)
        Me.TRN_ARCHEQUEDDataGridView.Name = "TRN_ARCHEQUEDDataGridView"
        Me.TRN_ARCHEQUEDDataGridView.RowHeadersWidth = 20
        Me.TRN_ARCHEQUEDDataGridView.Size = New System.Drawing.Size(575, 272)
        Me.TRN_ARCHEQUEDDataGridView.TabIndex = 6
        '
        'INVOICENOComboboxColumn
        '
        Me.INVOICENOComboboxColumn.DataPropertyName = "ARINVNO"
        Me.INVOICENOComboboxColumn.DataSource = Me.TRNARINVBindingSource
        Me.INVOICENOComboboxColumn.DisplayMember = "INVOICENO"
        Me.INVOICENOComboboxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.INVOICENOComboboxColumn.HeaderText = "Invoice No"
        Me.INVOICENOComboboxColumn.Name = "INVOICENOComboboxColumn"
        Me.INVOICENOComboboxColumn.ValueMember = "ARINVNO"
        Me.INVOICENOComboboxColumn.Width = 80
        '
        'TRNARINVBindingSource
        '
        Me.TRNARINVBindingSource.DataMember = "TRN_ARINV"
        Me.TRNARINVBindingSource.DataSource = GetType(ZalnoTia.CSARChequeDataset)
        '
        'CHEQUEAMTDataGridViewTextBoxColumn
        '
        Me.CHEQUEAMTDataGridViewTextBoxColumn.DataPropertyName = "CHEQUEAMT"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.CHEQUEAMTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.CHEQUEAMTDataGridViewTextBoxColumn.HeaderText = "Cheque Amt"
        Me.CHEQUEAMTDataGridViewTextBoxColumn.Name = "CHEQUEAMTDataGridViewTextBoxColumn"
        Me.CHEQUEAMTDataGridViewTextBoxColumn.Width = 90
        '
        'DateComboBoxColumn
        '
        Me.DateComboBoxColumn.DataPropertyName = "ARINVNO"
        Me.DateComboBoxColumn.DataSource = Me.TRNARINVBindingSource
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DateComboBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.DateComboBoxColumn.DisplayMember = "INVDATE"
        Me.DateComboBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DateComboBoxColumn.HeaderText = "Date"
        Me.DateComboBoxColumn.Name = "DateComboBoxColumn"
        Me.DateComboBoxColumn.ReadOnly = True
        Me.DateComboBoxColumn.ValueMember = "ARINVNO"
        Me.DateComboBoxColumn.Width = 80
        '
        'INVAMTComboBoxColumn
        '
        Me.INVAMTComboBoxColumn.DataPropertyName = "DISC_INVAMT"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle3.Format = "N2"
        Me.INVAMTComboBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.INVAMTComboBoxColumn.HeaderText = "Invoice Amt"
        Me.INVAMTComboBoxColumn.Name = "INVAMTComboBoxColumn"
        Me.INVAMTComboBoxColumn.ReadOnly = True
        Me.INVAMTComboBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.INVAMTComboBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.INVAMTComboBoxColumn.Width = 90
        '
        'PAIDAMTComboBoxColumn
        '
        Me.PAIDAMTComboBoxColumn.DataPropertyName = "ARINVNO"
        Me.PAIDAMTComboBoxColumn.DataSource = Me.TRNARINVBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.PAIDAMTComboBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.PAIDAMTComboBoxColumn.DisplayMember = "PAIDAMT"
        Me.PAIDAMTComboBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.PAIDAMTComboBoxColumn.HeaderText = "Paid Amt"
        Me.PAIDAMTComboBoxColumn.Name = "PAIDAMTComboBoxColumn"
        Me.PAIDAMTComboBoxColumn.ReadOnly = True
        Me.PAIDAMTComboBoxColumn.ValueMember = "ARINVNO"
        Me.PAIDAMTComboBoxColumn.Width = 90
        '
        'DOMESTICAMTDataGridViewTextBoxColumn
        '
        Me.DOMESTICAMTDataGridViewTextBoxColumn.DataPropertyName = "DOMESTICAMT"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DOMESTICAMTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.DOMESTICAMTDataGridViewTextBoxColumn.HeaderText = "Domestic Amt"
        Me.DOMESTICAMTDataGridViewTextBoxColumn.Name = "DOMESTICAMTDataGridViewTextBoxColumn"
        Me.DOMESTICAMTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TRNARINVBindingSource1
        '
        Me.TRNARINVBindingSource1.DataMember = "TRN_ARINV"
        Me.TRNARINVBindingSource1.DataSource = GetType(ZalnoTia.CSARChequeDataset)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomerReceiptListingToolStripMenuItem, Me.CustomerReceiptToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(193, 48)
        '
        'CustomerReceiptListingToolStripMenuItem
        '
        Me.CustomerReceiptListingToolStripMenuItem.Name = "CustomerReceiptListingToolStripMenuItem"
        Me.CustomerReceiptListingToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.CustomerReceiptListingToolStripMenuItem.Text = "Customer Receipt Listing"
        '
        'CustomerReceiptToolStripMenuItem
        '
        Me.CustomerReceiptToolStripMenuItem.Name = "CustomerReceiptToolStripMenuItem"
        Me.CustomerReceiptToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.CustomerReceiptToolStripMenuItem.Text = "Customer Receipt"
        '
        'FmARCheque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "50600")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmARCheque"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Customer Payment"
        Me.Controls.SetChildIndex(Me.TabControl, 0)
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSARChequeDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_ARCHEQUEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_ARCHEQUEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTCUSTOMERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTBANKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_PERIODNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTCURRENCYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_ARCHEQUEDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_ARCHEQUEDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRNARINVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRNARINVBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TRN_ARCHEQUEDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_ARCHEQUEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSARChequeDataset As ZalnoTia.CSARChequeDataset
    Friend WithEvents MSTCUSTOMERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTBANKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents BANKNO As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnClearDetail As System.Windows.Forms.Button
    Friend WithEvents BtnCurrency As System.Windows.Forms.Button
    Friend WithEvents btnCustomer As System.Windows.Forms.Button
    Friend WithEvents BtnBank As System.Windows.Forms.Button
    Friend WithEvents ARCHEQUE_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMER_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BANKNOComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CHEQUE_DATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ACC_YEARNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ACC_PERIODNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents CHEQUE_AMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CURR_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CURR_RATETextBox As System.Windows.Forms.TextBox
    Friend WithEvents MSTCURRENCYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TRN_ARCHEQUEDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DOMESTIC_TOTALLabel1 As System.Windows.Forms.Label
    Friend WithEvents TRN_ARCHEQUEDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRNARINVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TRNARINVBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CustomerReceiptListingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerReceiptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INVOICENOComboboxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CHEQUEAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents INVAMTComboBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAIDAMTComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DOMESTICAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
