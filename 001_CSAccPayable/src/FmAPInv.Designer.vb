<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmAPInv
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
        Dim INVOICENOLabel As System.Windows.Forms.Label
        Dim INVDESCLabel As System.Windows.Forms.Label
        Dim INVDATELabel As System.Windows.Forms.Label
        Dim DUEDATELabel As System.Windows.Forms.Label
        Dim DISCDATELabel As System.Windows.Forms.Label
        Dim INVAMTLabel As System.Windows.Forms.Label
        Dim PONOLabel As System.Windows.Forms.Label
        Dim ACC_YEARLabel As System.Windows.Forms.Label
        Dim ACC_PERIODLabel As System.Windows.Forms.Label
        Dim CURR_CODELabel As System.Windows.Forms.Label
        Dim DISCRATELabel As System.Windows.Forms.Label
        Dim VENDOR_CODELabel As System.Windows.Forms.Label
        Dim PAIDAMTLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.CSAccPayableDataset = New ZalnoTia.CSAccPayableDataset
        Me.TRN_APINVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VENDOR_NAME = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTVENDORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.INVOICENOTextBox = New System.Windows.Forms.TextBox
        Me.INVDESCTextBox = New System.Windows.Forms.TextBox
        Me.INVDATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.DUEDATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.DISCDATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.PONOTextBox = New System.Windows.Forms.TextBox
        Me.ACC_YEARNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ACC_PERIODNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.CURR_RATELabel1 = New System.Windows.Forms.Label
        Me.TRN_APINVDDataGridView = New System.Windows.Forms.DataGridView
        Me.ACCAMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ACCCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccButtonColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.ACC_CODEComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTACCOUNTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DOMESTICAMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRN_APINVDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CURR_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.MSTCURRENCYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DISCRATETextBox = New System.Windows.Forms.TextBox
        Me.VENDOR_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.btnVendor = New System.Windows.Forms.Button
        Me.btnCurrency = New System.Windows.Forms.Button
        Me.TOTAL_AMTTextBox = New System.Windows.Forms.TextBox
        Me.TOTAL_DOMESTICLabel1 = New System.Windows.Forms.Label
        Me.PAIDAMTLabel2 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        INVOICENOLabel = New System.Windows.Forms.Label
        INVDESCLabel = New System.Windows.Forms.Label
        INVDATELabel = New System.Windows.Forms.Label
        DUEDATELabel = New System.Windows.Forms.Label
        DISCDATELabel = New System.Windows.Forms.Label
        INVAMTLabel = New System.Windows.Forms.Label
        PONOLabel = New System.Windows.Forms.Label
        ACC_YEARLabel = New System.Windows.Forms.Label
        ACC_PERIODLabel = New System.Windows.Forms.Label
        CURR_CODELabel = New System.Windows.Forms.Label
        DISCRATELabel = New System.Windows.Forms.Label
        VENDOR_CODELabel = New System.Windows.Forms.Label
        PAIDAMTLabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSAccPayableDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_APINVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTVENDORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_PERIODNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_APINVDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_APINVDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.EditPage.Controls.Add(Me.PAIDAMTLabel2)
        Me.EditPage.Controls.Add(PAIDAMTLabel)
        Me.EditPage.Controls.Add(Me.TOTAL_DOMESTICLabel1)
        Me.EditPage.Controls.Add(Me.TOTAL_AMTTextBox)
        Me.EditPage.Controls.Add(Me.btnCurrency)
        Me.EditPage.Controls.Add(Me.btnVendor)
        Me.EditPage.Controls.Add(VENDOR_CODELabel)
        Me.EditPage.Controls.Add(Me.VENDOR_CODEComboBox)
        Me.EditPage.Controls.Add(DISCRATELabel)
        Me.EditPage.Controls.Add(Me.DISCRATETextBox)
        Me.EditPage.Controls.Add(CURR_CODELabel)
        Me.EditPage.Controls.Add(Me.CURR_CODEComboBox)
        Me.EditPage.Controls.Add(Me.TRN_APINVDDataGridView)
        Me.EditPage.Controls.Add(Me.CURR_RATELabel1)
        Me.EditPage.Controls.Add(ACC_PERIODLabel)
        Me.EditPage.Controls.Add(Me.ACC_PERIODNumericUpDown)
        Me.EditPage.Controls.Add(ACC_YEARLabel)
        Me.EditPage.Controls.Add(Me.ACC_YEARNumericUpDown)
        Me.EditPage.Controls.Add(PONOLabel)
        Me.EditPage.Controls.Add(Me.PONOTextBox)
        Me.EditPage.Controls.Add(INVAMTLabel)
        Me.EditPage.Controls.Add(DISCDATELabel)
        Me.EditPage.Controls.Add(Me.DISCDATEDateTimePicker)
        Me.EditPage.Controls.Add(DUEDATELabel)
        Me.EditPage.Controls.Add(Me.DUEDATEDateTimePicker)
        Me.EditPage.Controls.Add(INVDATELabel)
        Me.EditPage.Controls.Add(Me.INVDATEDateTimePicker)
        Me.EditPage.Controls.Add(INVDESCLabel)
        Me.EditPage.Controls.Add(Me.INVDESCTextBox)
        Me.EditPage.Controls.Add(INVOICENOLabel)
        Me.EditPage.Controls.Add(Me.INVOICENOTextBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        Me.TabControl.TabIndex = 0
        '
        'INVOICENOLabel
        '
        INVOICENOLabel.AutoSize = True
        INVOICENOLabel.Location = New System.Drawing.Point(8, 14)
        INVOICENOLabel.Name = "INVOICENOLabel"
        INVOICENOLabel.Size = New System.Drawing.Size(58, 13)
        INVOICENOLabel.TabIndex = 0
        INVOICENOLabel.Text = "Invoice# : "
        '
        'INVDESCLabel
        '
        INVDESCLabel.AutoSize = True
        INVDESCLabel.Location = New System.Drawing.Point(21, 118)
        INVDESCLabel.Name = "INVDESCLabel"
        INVDESCLabel.Size = New System.Drawing.Size(45, 13)
        INVDESCLabel.TabIndex = 2
        INVDESCLabel.Text = "Memo : "
        '
        'INVDATELabel
        '
        INVDATELabel.AutoSize = True
        INVDATELabel.Location = New System.Drawing.Point(27, 67)
        INVDATELabel.Name = "INVDATELabel"
        INVDATELabel.Size = New System.Drawing.Size(39, 13)
        INVDATELabel.TabIndex = 4
        INVDATELabel.Text = "Date : "
        '
        'DUEDATELabel
        '
        DUEDATELabel.AutoSize = True
        DUEDATELabel.Location = New System.Drawing.Point(4, 93)
        DUEDATELabel.Name = "DUEDATELabel"
        DUEDATELabel.Size = New System.Drawing.Size(62, 13)
        DUEDATELabel.TabIndex = 6
        DUEDATELabel.Text = "Due Date : "
        '
        'DISCDATELabel
        '
        DISCDATELabel.AutoSize = True
        DISCDATELabel.Location = New System.Drawing.Point(303, 15)
        DISCDATELabel.Name = "DISCDATELabel"
        DISCDATELabel.Size = New System.Drawing.Size(63, 13)
        DISCDATELabel.TabIndex = 8
        DISCDATELabel.Text = "Disc Date : "
        '
        'INVAMTLabel
        '
        INVAMTLabel.AutoSize = True
        INVAMTLabel.Location = New System.Drawing.Point(287, 139)
        INVAMTLabel.Name = "INVAMTLabel"
        INVAMTLabel.Size = New System.Drawing.Size(79, 13)
        INVAMTLabel.TabIndex = 10
        INVAMTLabel.Text = "Total Amount : "
        '
        'PONOLabel
        '
        PONOLabel.AutoSize = True
        PONOLabel.Location = New System.Drawing.Point(152, 14)
        PONOLabel.Name = "PONOLabel"
        PONOLabel.Size = New System.Drawing.Size(48, 13)
        PONOLabel.TabIndex = 12
        PONOLabel.Text = "PO No : "
        '
        'ACC_YEARLabel
        '
        ACC_YEARLabel.AutoSize = True
        ACC_YEARLabel.Location = New System.Drawing.Point(306, 68)
        ACC_YEARLabel.Name = "ACC_YEARLabel"
        ACC_YEARLabel.Size = New System.Drawing.Size(60, 13)
        ACC_YEARLabel.TabIndex = 14
        ACC_YEARLabel.Text = "Acc Year : "
        '
        'ACC_PERIODLabel
        '
        ACC_PERIODLabel.AutoSize = True
        ACC_PERIODLabel.Location = New System.Drawing.Point(444, 67)
        ACC_PERIODLabel.Name = "ACC_PERIODLabel"
        ACC_PERIODLabel.Size = New System.Drawing.Size(68, 13)
        ACC_PERIODLabel.TabIndex = 16
        ACC_PERIODLabel.Text = "Acc Period : "
        '
        'CURR_CODELabel
        '
        CURR_CODELabel.AutoSize = True
        CURR_CODELabel.Location = New System.Drawing.Point(308, 94)
        CURR_CODELabel.Name = "CURR_CODELabel"
        CURR_CODELabel.Size = New System.Drawing.Size(58, 13)
        CURR_CODELabel.TabIndex = 21
        CURR_CODELabel.Text = "Currency : "
        '
        'DISCRATELabel
        '
        DISCRATELabel.AutoSize = True
        DISCRATELabel.Location = New System.Drawing.Point(312, 41)
        DISCRATELabel.Name = "DISCRATELabel"
        DISCRATELabel.Size = New System.Drawing.Size(54, 13)
        DISCRATELabel.TabIndex = 22
        DISCRATELabel.Text = "Disc (%) : "
        '
        'VENDOR_CODELabel
        '
        VENDOR_CODELabel.AutoSize = True
        VENDOR_CODELabel.Location = New System.Drawing.Point(9, 40)
        VENDOR_CODELabel.Name = "VENDOR_CODELabel"
        VENDOR_CODELabel.Size = New System.Drawing.Size(57, 13)
        VENDOR_CODELabel.TabIndex = 24
        VENDOR_CODELabel.Text = "Vendor# : "
        '
        'PAIDAMTLabel
        '
        PAIDAMTLabel.AutoSize = True
        PAIDAMTLabel.Location = New System.Drawing.Point(290, 165)
        PAIDAMTLabel.Name = "PAIDAMTLabel"
        PAIDAMTLabel.Size = New System.Drawing.Size(76, 13)
        PAIDAMTLabel.TabIndex = 29
        PAIDAMTLabel.Text = "Paid Amount : "
        '
        'CSAccPayableDataset
        '
        Me.CSAccPayableDataset.DataSetName = "CSAccPayableDataset"
        Me.CSAccPayableDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TRN_APINVBindingSource
        '
        Me.TRN_APINVBindingSource.DataMember = "TRN_APINV"
        Me.TRN_APINVBindingSource.DataSource = Me.CSAccPayableDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.VENDOR_NAME, Me.DataGridViewTextBoxColumn7})
        Me.BrowseGrid.DataSource = Me.TRN_APINVBindingSource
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
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "INVOICENO"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Invoice#"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "INVDESC"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Memo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 170
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "INVDATE"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'VENDOR_NAME
        '
        Me.VENDOR_NAME.DataPropertyName = "VENDOR_CODE"
        Me.VENDOR_NAME.DataSource = Me.MSTVENDORBindingSource
        Me.VENDOR_NAME.DisplayMember = "VENDOR_NAME"
        Me.VENDOR_NAME.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.VENDOR_NAME.HeaderText = "Vendor"
        Me.VENDOR_NAME.Name = "VENDOR_NAME"
        Me.VENDOR_NAME.ReadOnly = True
        Me.VENDOR_NAME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.VENDOR_NAME.ValueMember = "VENDOR_CODE"
        Me.VENDOR_NAME.Width = 150
        '
        'MSTVENDORBindingSource
        '
        Me.MSTVENDORBindingSource.DataMember = "MST_VENDOR"
        Me.MSTVENDORBindingSource.DataSource = GetType(ZalnoTia.CSAccPayableDataset)
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "INVAMT"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn7.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'INVOICENOTextBox
        '
        Me.INVOICENOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_APINVBindingSource, "INVOICENO", True))
        Me.INVOICENOTextBox.Location = New System.Drawing.Point(72, 11)
        Me.INVOICENOTextBox.Name = "INVOICENOTextBox"
        Me.INVOICENOTextBox.Size = New System.Drawing.Size(74, 20)
        Me.INVOICENOTextBox.TabIndex = 0
        '
        'INVDESCTextBox
        '
        Me.INVDESCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_APINVBindingSource, "INVDESC", True))
        Me.INVDESCTextBox.Location = New System.Drawing.Point(72, 115)
        Me.INVDESCTextBox.Multiline = True
        Me.INVDESCTextBox.Name = "INVDESCTextBox"
        Me.INVDESCTextBox.Size = New System.Drawing.Size(205, 67)
        Me.INVDESCTextBox.TabIndex = 8
        '
        'INVDATEDateTimePicker
        '
        Me.INVDATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_APINVBindingSource, "INVDATE", True))
        Me.INVDATEDateTimePicker.Location = New System.Drawing.Point(72, 63)
        Me.INVDATEDateTimePicker.Name = "INVDATEDateTimePicker"
        Me.INVDATEDateTimePicker.Size = New System.Drawing.Size(205, 20)
        Me.INVDATEDateTimePicker.TabIndex = 6
        '
        'DUEDATEDateTimePicker
        '
        Me.DUEDATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_APINVBindingSource, "DUEDATE", True))
        Me.DUEDATEDateTimePicker.Location = New System.Drawing.Point(72, 89)
        Me.DUEDATEDateTimePicker.Name = "DUEDATEDateTimePicker"
        Me.DUEDATEDateTimePicker.Size = New System.Drawing.Size(205, 20)
        Me.DUEDATEDateTimePicker.TabIndex = 7
        '
        'DISCDATEDateTimePicker
        '
        Me.DISCDATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_APINVBindingSource, "DISCDATE", True))
        Me.DISCDATEDateTimePicker.Location = New System.Drawing.Point(372, 11)
        Me.DISCDATEDateTimePicker.Name = "DISCDATEDateTimePicker"
        Me.DISCDATEDateTimePicker.Size = New System.Drawing.Size(197, 20)
        Me.DISCDATEDateTimePicker.TabIndex = 9
        '
        'PONOTextBox
        '
        Me.PONOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_APINVBindingSource, "PONO", True))
        Me.PONOTextBox.Location = New System.Drawing.Point(203, 11)
        Me.PONOTextBox.Name = "PONOTextBox"
        Me.PONOTextBox.Size = New System.Drawing.Size(74, 20)
        Me.PONOTextBox.TabIndex = 1
        '
        'ACC_YEARNumericUpDown
        '
        Me.ACC_YEARNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_APINVBindingSource, "ACC_YEAR", True))
        Me.ACC_YEARNumericUpDown.Enabled = False
        Me.ACC_YEARNumericUpDown.Location = New System.Drawing.Point(372, 63)
        Me.ACC_YEARNumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Name = "ACC_YEARNumericUpDown"
        Me.ACC_YEARNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ACC_YEARNumericUpDown.Size = New System.Drawing.Size(51, 20)
        Me.ACC_YEARNumericUpDown.TabIndex = 11
        Me.ACC_YEARNumericUpDown.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'ACC_PERIODNumericUpDown
        '
        Me.ACC_PERIODNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_APINVBindingSource, "ACC_PERIOD", True))
        Me.ACC_PERIODNumericUpDown.Location = New System.Drawing.Point(518, 63)
        Me.ACC_PERIODNumericUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.ACC_PERIODNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ACC_PERIODNumericUpDown.Name = "ACC_PERIODNumericUpDown"
        Me.ACC_PERIODNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ACC_PERIODNumericUpDown.Size = New System.Drawing.Size(51, 20)
        Me.ACC_PERIODNumericUpDown.TabIndex = 12
        Me.ACC_PERIODNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CURR_RATELabel1
        '
        Me.CURR_RATELabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CURR_RATELabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_APINVBindingSource, "CURR_RATE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N4"))
        Me.CURR_RATELabel1.Location = New System.Drawing.Point(372, 112)
        Me.CURR_RATELabel1.Name = "CURR_RATELabel1"
        Me.CURR_RATELabel1.Size = New System.Drawing.Size(197, 20)
        Me.CURR_RATELabel1.TabIndex = 15
        Me.CURR_RATELabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TRN_APINVDDataGridView
        '
        Me.TRN_APINVDDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TRN_APINVDDataGridView.AutoGenerateColumns = False
        Me.TRN_APINVDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ACCAMTDataGridViewTextBoxColumn, Me.ACCCODEDataGridViewTextBoxColumn, Me.AccButtonColumn, Me.ACC_CODEComboBoxColumn, Me.DOMESTICAMTDataGridViewTextBoxColumn})
        Me.TRN_APINVDDataGridView.DataSource = Me.TRN_APINVDBindingSource
        Me.TRN_APINVDDataGridView.Location = New System.Drawing.Point(3, 200)
        Me.TRN_APINVDDataGridView.Name = "TRN_APINVDDataGridView"
        Me.TRN_APINVDDataGridView.RowHeadersWidth = 60
        Me.TRN_APINVDDataGridView.Size = New System.Drawing.Size(578, 242)
        Me.TRN_APINVDDataGridView.TabIndex = 5
        '
        'ACCAMTDataGridViewTextBoxColumn
        '
        Me.ACCAMTDataGridViewTextBoxColumn.DataPropertyName = "ACC_AMT"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.ACCAMTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.ACCAMTDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.ACCAMTDataGridViewTextBoxColumn.Name = "ACCAMTDataGridViewTextBoxColumn"
        '
        'ACCCODEDataGridViewTextBoxColumn
        '
        Me.ACCCODEDataGridViewTextBoxColumn.DataPropertyName = "ACC_CODE"
        Me.ACCCODEDataGridViewTextBoxColumn.HeaderText = "Acc#"
        Me.ACCCODEDataGridViewTextBoxColumn.Name = "ACCCODEDataGridViewTextBoxColumn"
        Me.ACCCODEDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ACCCODEDataGridViewTextBoxColumn.Width = 80
        '
        'AccButtonColumn
        '
        Me.AccButtonColumn.HeaderText = ""
        Me.AccButtonColumn.Name = "AccButtonColumn"
        Me.AccButtonColumn.Width = 20
        '
        'ACC_CODEComboBoxColumn
        '
        Me.ACC_CODEComboBoxColumn.DataPropertyName = "ACC_CODE"
        Me.ACC_CODEComboBoxColumn.DataSource = Me.MSTACCOUNTBindingSource
        Me.ACC_CODEComboBoxColumn.DisplayMember = "ACC_NAME"
        Me.ACC_CODEComboBoxColumn.HeaderText = "Account Name"
        Me.ACC_CODEComboBoxColumn.Name = "ACC_CODEComboBoxColumn"
        Me.ACC_CODEComboBoxColumn.ValueMember = "ACC_CODE"
        Me.ACC_CODEComboBoxColumn.Width = 200
        '
        'MSTACCOUNTBindingSource
        '
        Me.MSTACCOUNTBindingSource.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource.DataSource = GetType(ZalnoTia.CSAccPayableDataset)
        '
        'DOMESTICAMTDataGridViewTextBoxColumn
        '
        Me.DOMESTICAMTDataGridViewTextBoxColumn.DataPropertyName = "DOMESTIC_AMT"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DOMESTICAMTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.DOMESTICAMTDataGridViewTextBoxColumn.HeaderText = "Domestic Amt"
        Me.DOMESTICAMTDataGridViewTextBoxColumn.Name = "DOMESTICAMTDataGridViewTextBoxColumn"
        Me.DOMESTICAMTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TRN_APINVDBindingSource
        '
        Me.TRN_APINVDBindingSource.DataMember = "FK_TRN_APINVD_TRN_APINV"
        Me.TRN_APINVDBindingSource.DataSource = Me.TRN_APINVBindingSource
        '
        'CURR_CODEComboBox
        '
        Me.CURR_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_APINVBindingSource, "CURR_CODE", True))
        Me.CURR_CODEComboBox.DataSource = Me.MSTCURRENCYBindingSource
        Me.CURR_CODEComboBox.DisplayMember = "CURR_NAME"
        Me.CURR_CODEComboBox.FormattingEnabled = True
        Me.CURR_CODEComboBox.Location = New System.Drawing.Point(372, 88)
        Me.CURR_CODEComboBox.Name = "CURR_CODEComboBox"
        Me.CURR_CODEComboBox.Size = New System.Drawing.Size(170, 21)
        Me.CURR_CODEComboBox.TabIndex = 13
        Me.CURR_CODEComboBox.ValueMember = "CURR_CODE"
        '
        'MSTCURRENCYBindingSource
        '
        Me.MSTCURRENCYBindingSource.DataMember = "MST_CURRENCY"
        Me.MSTCURRENCYBindingSource.DataSource = GetType(ZalnoTia.CSAccPayableDataset)
        '
        'DISCRATETextBox
        '
        Me.DISCRATETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_APINVBindingSource, "DISCRATE", True))
        Me.DISCRATETextBox.Location = New System.Drawing.Point(372, 37)
        Me.DISCRATETextBox.Name = "DISCRATETextBox"
        Me.DISCRATETextBox.Size = New System.Drawing.Size(197, 20)
        Me.DISCRATETextBox.TabIndex = 10
        Me.DISCRATETextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VENDOR_CODEComboBox
        '
        Me.VENDOR_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_APINVBindingSource, "VENDOR_CODE", True))
        Me.VENDOR_CODEComboBox.DataSource = Me.MSTVENDORBindingSource
        Me.VENDOR_CODEComboBox.DisplayMember = "VENDOR_NAME"
        Me.VENDOR_CODEComboBox.FormattingEnabled = True
        Me.VENDOR_CODEComboBox.Location = New System.Drawing.Point(72, 36)
        Me.VENDOR_CODEComboBox.Name = "VENDOR_CODEComboBox"
        Me.VENDOR_CODEComboBox.Size = New System.Drawing.Size(178, 21)
        Me.VENDOR_CODEComboBox.TabIndex = 2
        Me.VENDOR_CODEComboBox.ValueMember = "VENDOR_CODE"
        '
        'btnVendor
        '
        Me.btnVendor.Location = New System.Drawing.Point(252, 37)
        Me.btnVendor.Name = "btnVendor"
        Me.btnVendor.Size = New System.Drawing.Size(25, 20)
        Me.btnVendor.TabIndex = 3
        Me.btnVendor.Text = "..."
        Me.btnVendor.UseVisualStyleBackColor = True
        '
        'btnCurrency
        '
        Me.btnCurrency.Location = New System.Drawing.Point(544, 89)
        Me.btnCurrency.Name = "btnCurrency"
        Me.btnCurrency.Size = New System.Drawing.Size(25, 20)
        Me.btnCurrency.TabIndex = 14
        Me.btnCurrency.Text = "..."
        Me.btnCurrency.UseVisualStyleBackColor = True
        '
        'TOTAL_AMTTextBox
        '
        Me.TOTAL_AMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_APINVBindingSource, "INVAMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTAL_AMTTextBox.Location = New System.Drawing.Point(372, 136)
        Me.TOTAL_AMTTextBox.Name = "TOTAL_AMTTextBox"
        Me.TOTAL_AMTTextBox.Size = New System.Drawing.Size(89, 20)
        Me.TOTAL_AMTTextBox.TabIndex = 4
        Me.TOTAL_AMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TOTAL_DOMESTICLabel1
        '
        Me.TOTAL_DOMESTICLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTAL_DOMESTICLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_APINVBindingSource, "TOTAL_DOMESTIC", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTAL_DOMESTICLabel1.Location = New System.Drawing.Point(470, 136)
        Me.TOTAL_DOMESTICLabel1.Name = "TOTAL_DOMESTICLabel1"
        Me.TOTAL_DOMESTICLabel1.Size = New System.Drawing.Size(99, 20)
        Me.TOTAL_DOMESTICLabel1.TabIndex = 16
        Me.TOTAL_DOMESTICLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PAIDAMTLabel2
        '
        Me.PAIDAMTLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PAIDAMTLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_APINVBindingSource, "PAIDAMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.PAIDAMTLabel2.Location = New System.Drawing.Point(372, 161)
        Me.PAIDAMTLabel2.Name = "PAIDAMTLabel2"
        Me.PAIDAMTLabel2.Size = New System.Drawing.Size(89, 20)
        Me.PAIDAMTLabel2.TabIndex = 32
        Me.PAIDAMTLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(1, 185)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(396, 12)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Please position to Acc# column and use keyboard <Space> key to activate select ac" & _
            "count dialog"
        '
        'FmAPInv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "60200")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmAPInv"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Account Payable Invoice"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAccPayableDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_APINVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTVENDORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_PERIODNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_APINVDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_APINVDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTCURRENCYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_APINVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSAccPayableDataset As ZalnoTia.CSAccPayableDataset
    Friend WithEvents PONOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DISCDATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DUEDATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents INVDATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents INVDESCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents INVOICENOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ACC_PERIODNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ACC_YEARNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents CURR_RATELabel1 As System.Windows.Forms.Label
    Friend WithEvents TRN_APINVDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CURR_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DISCRATETextBox As System.Windows.Forms.TextBox
    Friend WithEvents VENDOR_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MSTVENDORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTCURRENCYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnCurrency As System.Windows.Forms.Button
    Friend WithEvents btnVendor As System.Windows.Forms.Button
    Friend WithEvents MSTACCOUNTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TRN_APINVDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TOTAL_AMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TOTAL_DOMESTICLabel1 As System.Windows.Forms.Label
    Friend WithEvents PAIDAMTLabel2 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VENDOR_NAME As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACCAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACCCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccButtonColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ACC_CODEComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DOMESTICAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
