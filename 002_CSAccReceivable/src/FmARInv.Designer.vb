<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmARInv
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
        Dim CUSTOMER_CODELabel As System.Windows.Forms.Label
        Dim DUEDATELabel As System.Windows.Forms.Label
        Dim DISCDATELabel As System.Windows.Forms.Label
        Dim INVAMTLabel As System.Windows.Forms.Label
        Dim PAIDAMTLabel As System.Windows.Forms.Label
        Dim PONOLabel As System.Windows.Forms.Label
        Dim ACC_YEARLabel As System.Windows.Forms.Label
        Dim ACC_PERIODLabel As System.Windows.Forms.Label
        Dim CURR_CODELabel As System.Windows.Forms.Label
        Dim CURR_RATELabel As System.Windows.Forms.Label
        Dim TAX_CODE1Label As System.Windows.Forms.Label
        Dim TAX_CODE2Label As System.Windows.Forms.Label
        Dim TERMSLabel As System.Windows.Forms.Label
        Dim DISCRATELabel As System.Windows.Forms.Label
        Dim IS_CASHBILLLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.CSAccReceivableDataset = New ZalnoTia.CSAccReceivableDataset
        Me.TRN_ARINVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTCUSTOMERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.INVOICENOTextBox = New System.Windows.Forms.TextBox
        Me.INVDESCTextBox = New System.Windows.Forms.TextBox
        Me.INVDATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.CUSTOMER_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.DUEDATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.DISCDATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.INVAMTTextBox = New System.Windows.Forms.TextBox
        Me.PONOTextBox = New System.Windows.Forms.TextBox
        Me.CURR_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.MSTCURRENCYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ACC_YEARNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ACC_PERIODNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.TAX_CODE1ComboBox = New System.Windows.Forms.ComboBox
        Me.MSTTAXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAX_CODE2ComboBox = New System.Windows.Forms.ComboBox
        Me.MSTTAXBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TERMSLabel1 = New System.Windows.Forms.Label
        Me.DISCRATETextBox = New System.Windows.Forms.TextBox
        Me.CURR_RATELabel2 = New System.Windows.Forms.Label
        Me.TOTAL_DOMESTICLabel1 = New System.Windows.Forms.Label
        Me.PAIDAMTLabel2 = New System.Windows.Forms.Label
        Me.btnCustomer = New System.Windows.Forms.Button
        Me.btnCurrency = New System.Windows.Forms.Button
        Me.btnTax1 = New System.Windows.Forms.Button
        Me.btnTax2 = New System.Windows.Forms.Button
        Me.TRN_ARINVDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRN_ARINVDDataGridView = New System.Windows.Forms.DataGridView
        Me.ITEM_CODEColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ITEM_NAMEColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UNIT_PRICEColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRICEWTAXColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QTYColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DISCOUNTColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TOTAL_AMTColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOMESTIC_AMTColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TAX_CODE1Column = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTTAXBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAX_RATE1Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TAX_AMT1Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TOTAL_AMTLabel1 = New System.Windows.Forms.Label
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CustomerInvoiceListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomerInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomerInvoiceWithTaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnImpDO = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.IS_CASHBILLCheckBox = New System.Windows.Forms.CheckBox
        INVOICENOLabel = New System.Windows.Forms.Label
        INVDESCLabel = New System.Windows.Forms.Label
        INVDATELabel = New System.Windows.Forms.Label
        CUSTOMER_CODELabel = New System.Windows.Forms.Label
        DUEDATELabel = New System.Windows.Forms.Label
        DISCDATELabel = New System.Windows.Forms.Label
        INVAMTLabel = New System.Windows.Forms.Label
        PAIDAMTLabel = New System.Windows.Forms.Label
        PONOLabel = New System.Windows.Forms.Label
        ACC_YEARLabel = New System.Windows.Forms.Label
        ACC_PERIODLabel = New System.Windows.Forms.Label
        CURR_CODELabel = New System.Windows.Forms.Label
        CURR_RATELabel = New System.Windows.Forms.Label
        TAX_CODE1Label = New System.Windows.Forms.Label
        TAX_CODE2Label = New System.Windows.Forms.Label
        TERMSLabel = New System.Windows.Forms.Label
        DISCRATELabel = New System.Windows.Forms.Label
        IS_CASHBILLLabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSAccReceivableDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_ARINVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTCUSTOMERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTCURRENCYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_PERIODNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTTAXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTTAXBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_ARINVDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_ARINVDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTTAXBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BrowsePage
        '
        Me.BrowsePage.AutoScroll = True
        Me.BrowsePage.Controls.Add(Me.BrowseGrid)
        Me.BrowsePage.Controls.SetChildIndex(Me.btnOKCancelPanel, 0)
        Me.BrowsePage.Controls.SetChildIndex(Me.BrowseGrid, 0)
        '
        'EditPage
        '
        Me.EditPage.AutoScroll = True
        Me.EditPage.Controls.Add(IS_CASHBILLLabel)
        Me.EditPage.Controls.Add(Me.IS_CASHBILLCheckBox)
        Me.EditPage.Controls.Add(Me.Label2)
        Me.EditPage.Controls.Add(Me.btnImpDO)
        Me.EditPage.Controls.Add(Me.TOTAL_AMTLabel1)
        Me.EditPage.Controls.Add(Me.TRN_ARINVDDataGridView)
        Me.EditPage.Controls.Add(Me.btnTax2)
        Me.EditPage.Controls.Add(Me.btnTax1)
        Me.EditPage.Controls.Add(Me.btnCurrency)
        Me.EditPage.Controls.Add(Me.btnCustomer)
        Me.EditPage.Controls.Add(Me.PAIDAMTLabel2)
        Me.EditPage.Controls.Add(Me.TOTAL_DOMESTICLabel1)
        Me.EditPage.Controls.Add(Me.CURR_RATELabel2)
        Me.EditPage.Controls.Add(DISCRATELabel)
        Me.EditPage.Controls.Add(Me.DISCRATETextBox)
        Me.EditPage.Controls.Add(TERMSLabel)
        Me.EditPage.Controls.Add(Me.TERMSLabel1)
        Me.EditPage.Controls.Add(Me.TAX_CODE2ComboBox)
        Me.EditPage.Controls.Add(Me.TAX_CODE1ComboBox)
        Me.EditPage.Controls.Add(Me.ACC_PERIODNumericUpDown)
        Me.EditPage.Controls.Add(Me.ACC_YEARNumericUpDown)
        Me.EditPage.Controls.Add(INVOICENOLabel)
        Me.EditPage.Controls.Add(Me.INVOICENOTextBox)
        Me.EditPage.Controls.Add(INVDESCLabel)
        Me.EditPage.Controls.Add(Me.INVDESCTextBox)
        Me.EditPage.Controls.Add(INVDATELabel)
        Me.EditPage.Controls.Add(Me.INVDATEDateTimePicker)
        Me.EditPage.Controls.Add(CUSTOMER_CODELabel)
        Me.EditPage.Controls.Add(Me.CUSTOMER_CODEComboBox)
        Me.EditPage.Controls.Add(DUEDATELabel)
        Me.EditPage.Controls.Add(Me.DUEDATEDateTimePicker)
        Me.EditPage.Controls.Add(DISCDATELabel)
        Me.EditPage.Controls.Add(Me.DISCDATEDateTimePicker)
        Me.EditPage.Controls.Add(INVAMTLabel)
        Me.EditPage.Controls.Add(Me.INVAMTTextBox)
        Me.EditPage.Controls.Add(PAIDAMTLabel)
        Me.EditPage.Controls.Add(Me.PONOTextBox)
        Me.EditPage.Controls.Add(ACC_YEARLabel)
        Me.EditPage.Controls.Add(ACC_PERIODLabel)
        Me.EditPage.Controls.Add(CURR_CODELabel)
        Me.EditPage.Controls.Add(Me.CURR_CODEComboBox)
        Me.EditPage.Controls.Add(CURR_RATELabel)
        Me.EditPage.Controls.Add(TAX_CODE1Label)
        Me.EditPage.Controls.Add(TAX_CODE2Label)
        Me.EditPage.Controls.Add(PONOLabel)
        '
        'btnOKCancelPanel
        '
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
        INVOICENOLabel.Location = New System.Drawing.Point(17, 14)
        INVOICENOLabel.Name = "INVOICENOLabel"
        INVOICENOLabel.Size = New System.Drawing.Size(58, 13)
        INVOICENOLabel.TabIndex = 2
        INVOICENOLabel.Text = "Invoice# : "
        '
        'INVDESCLabel
        '
        INVDESCLabel.AutoSize = True
        INVDESCLabel.Location = New System.Drawing.Point(30, 134)
        INVDESCLabel.Name = "INVDESCLabel"
        INVDESCLabel.Size = New System.Drawing.Size(45, 13)
        INVDESCLabel.TabIndex = 4
        INVDESCLabel.Text = "Memo : "
        '
        'INVDATELabel
        '
        INVDATELabel.AutoSize = True
        INVDATELabel.Location = New System.Drawing.Point(36, 63)
        INVDATELabel.Name = "INVDATELabel"
        INVDATELabel.Size = New System.Drawing.Size(39, 13)
        INVDATELabel.TabIndex = 6
        INVDATELabel.Text = "Date : "
        '
        'CUSTOMER_CODELabel
        '
        CUSTOMER_CODELabel.AutoSize = True
        CUSTOMER_CODELabel.Location = New System.Drawing.Point(8, 38)
        CUSTOMER_CODELabel.Name = "CUSTOMER_CODELabel"
        CUSTOMER_CODELabel.Size = New System.Drawing.Size(67, 13)
        CUSTOMER_CODELabel.TabIndex = 8
        CUSTOMER_CODELabel.Text = "Customer# : "
        '
        'DUEDATELabel
        '
        DUEDATELabel.AutoSize = True
        DUEDATELabel.Location = New System.Drawing.Point(13, 110)
        DUEDATELabel.Name = "DUEDATELabel"
        DUEDATELabel.Size = New System.Drawing.Size(62, 13)
        DUEDATELabel.TabIndex = 10
        DUEDATELabel.Text = "Due Date : "
        '
        'DISCDATELabel
        '
        DISCDATELabel.AutoSize = True
        DISCDATELabel.Location = New System.Drawing.Point(9, 160)
        DISCDATELabel.Name = "DISCDATELabel"
        DISCDATELabel.Size = New System.Drawing.Size(66, 13)
        DISCDATELabel.TabIndex = 12
        DISCDATELabel.Text = "Disc. Date : "
        '
        'INVAMTLabel
        '
        INVAMTLabel.AutoSize = True
        INVAMTLabel.Location = New System.Drawing.Point(305, 161)
        INVAMTLabel.Name = "INVAMTLabel"
        INVAMTLabel.Size = New System.Drawing.Size(61, 13)
        INVAMTLabel.TabIndex = 14
        INVAMTLabel.Text = "Total Amt : "
        '
        'PAIDAMTLabel
        '
        PAIDAMTLabel.AutoSize = True
        PAIDAMTLabel.Location = New System.Drawing.Point(308, 184)
        PAIDAMTLabel.Name = "PAIDAMTLabel"
        PAIDAMTLabel.Size = New System.Drawing.Size(58, 13)
        PAIDAMTLabel.TabIndex = 16
        PAIDAMTLabel.Text = "Paid Amt : "
        '
        'PONOLabel
        '
        PONOLabel.AutoSize = True
        PONOLabel.Location = New System.Drawing.Point(164, 14)
        PONOLabel.Name = "PONOLabel"
        PONOLabel.Size = New System.Drawing.Size(38, 13)
        PONOLabel.TabIndex = 20
        PONOLabel.Text = "PO# : "
        '
        'ACC_YEARLabel
        '
        ACC_YEARLabel.AutoSize = True
        ACC_YEARLabel.Location = New System.Drawing.Point(306, 14)
        ACC_YEARLabel.Name = "ACC_YEARLabel"
        ACC_YEARLabel.Size = New System.Drawing.Size(60, 13)
        ACC_YEARLabel.TabIndex = 22
        ACC_YEARLabel.Text = "Acc Year : "
        '
        'ACC_PERIODLabel
        '
        ACC_PERIODLabel.AutoSize = True
        ACC_PERIODLabel.Location = New System.Drawing.Point(434, 14)
        ACC_PERIODLabel.Name = "ACC_PERIODLabel"
        ACC_PERIODLabel.Size = New System.Drawing.Size(68, 13)
        ACC_PERIODLabel.TabIndex = 24
        ACC_PERIODLabel.Text = "Acc Period : "
        '
        'CURR_CODELabel
        '
        CURR_CODELabel.AutoSize = True
        CURR_CODELabel.Location = New System.Drawing.Point(308, 38)
        CURR_CODELabel.Name = "CURR_CODELabel"
        CURR_CODELabel.Size = New System.Drawing.Size(58, 13)
        CURR_CODELabel.TabIndex = 26
        CURR_CODELabel.Text = "Currency : "
        '
        'CURR_RATELabel
        '
        CURR_RATELabel.AutoSize = True
        CURR_RATELabel.Location = New System.Drawing.Point(305, 63)
        CURR_RATELabel.Name = "CURR_RATELabel"
        CURR_RATELabel.Size = New System.Drawing.Size(61, 13)
        CURR_RATELabel.TabIndex = 28
        CURR_RATELabel.Text = "Curr Rate : "
        '
        'TAX_CODE1Label
        '
        TAX_CODE1Label.AutoSize = True
        TAX_CODE1Label.Location = New System.Drawing.Point(316, 86)
        TAX_CODE1Label.Name = "TAX_CODE1Label"
        TAX_CODE1Label.Size = New System.Drawing.Size(50, 13)
        TAX_CODE1Label.TabIndex = 30
        TAX_CODE1Label.Text = "Tax# 1 : "
        '
        'TAX_CODE2Label
        '
        TAX_CODE2Label.AutoSize = True
        TAX_CODE2Label.Location = New System.Drawing.Point(316, 110)
        TAX_CODE2Label.Name = "TAX_CODE2Label"
        TAX_CODE2Label.Size = New System.Drawing.Size(50, 13)
        TAX_CODE2Label.TabIndex = 32
        TAX_CODE2Label.Text = "Tax# 2 : "
        '
        'TERMSLabel
        '
        TERMSLabel.AutoSize = True
        TERMSLabel.Location = New System.Drawing.Point(30, 87)
        TERMSLabel.Name = "TERMSLabel"
        TERMSLabel.Size = New System.Drawing.Size(45, 13)
        TERMSLabel.TabIndex = 41
        TERMSLabel.Text = "Terms : "
        '
        'DISCRATELabel
        '
        DISCRATELabel.AutoSize = True
        DISCRATELabel.Location = New System.Drawing.Point(21, 183)
        DISCRATELabel.Name = "DISCRATELabel"
        DISCRATELabel.Size = New System.Drawing.Size(54, 13)
        DISCRATELabel.TabIndex = 42
        DISCRATELabel.Text = "Disc (%) : "
        '
        'CSAccReceivableDataset
        '
        Me.CSAccReceivableDataset.DataSetName = "CSAccReceivableDataset"
        Me.CSAccReceivableDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TRN_ARINVBindingSource
        '
        Me.TRN_ARINVBindingSource.DataMember = "TRN_ARINV"
        Me.TRN_ARINVBindingSource.DataSource = Me.CSAccReceivableDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.BrowseGrid.DataSource = Me.TRN_ARINVBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.RowHeadersWidth = 10
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 415)
        Me.BrowseGrid.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "INVOICENO"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Invoice#"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "INVDESC"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Memo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "INVDATE"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 75
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CUSTOMER_CODE"
        Me.DataGridViewTextBoxColumn5.DataSource = Me.MSTCUSTOMERBindingSource
        Me.DataGridViewTextBoxColumn5.DisplayMember = "CUSTOMER_NAME"
        Me.DataGridViewTextBoxColumn5.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn5.HeaderText = "Customer"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn5.ValueMember = "CUSTOMER_CODE"
        Me.DataGridViewTextBoxColumn5.Width = 120
        '
        'MSTCUSTOMERBindingSource
        '
        Me.MSTCUSTOMERBindingSource.DataMember = "MST_CUSTOMER"
        Me.MSTCUSTOMERBindingSource.DataSource = GetType(ZalnoTia.CSAccReceivableDataset)
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "INVAMT"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn8.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 70
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PAIDAMT"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn9.HeaderText = "Paid Amt"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 70
        '
        'INVOICENOTextBox
        '
        Me.INVOICENOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARINVBindingSource, "INVOICENO", True))
        Me.INVOICENOTextBox.Location = New System.Drawing.Point(79, 11)
        Me.INVOICENOTextBox.Name = "INVOICENOTextBox"
        Me.INVOICENOTextBox.Size = New System.Drawing.Size(79, 20)
        Me.INVOICENOTextBox.TabIndex = 0
        '
        'INVDESCTextBox
        '
        Me.INVDESCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARINVBindingSource, "INVDESC", True))
        Me.INVDESCTextBox.Location = New System.Drawing.Point(79, 131)
        Me.INVDESCTextBox.Multiline = True
        Me.INVDESCTextBox.Name = "INVDESCTextBox"
        Me.INVDESCTextBox.Size = New System.Drawing.Size(485, 21)
        Me.INVDESCTextBox.TabIndex = 16
        '
        'INVDATEDateTimePicker
        '
        Me.INVDATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_ARINVBindingSource, "INVDATE", True))
        Me.INVDATEDateTimePicker.Location = New System.Drawing.Point(79, 59)
        Me.INVDATEDateTimePicker.Name = "INVDATEDateTimePicker"
        Me.INVDATEDateTimePicker.Size = New System.Drawing.Size(208, 20)
        Me.INVDATEDateTimePicker.TabIndex = 6
        '
        'CUSTOMER_CODEComboBox
        '
        Me.CUSTOMER_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_ARINVBindingSource, "CUSTOMER_CODE", True))
        Me.CUSTOMER_CODEComboBox.DataSource = Me.MSTCUSTOMERBindingSource
        Me.CUSTOMER_CODEComboBox.DisplayMember = "CUSTOMER_NAME"
        Me.CUSTOMER_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CUSTOMER_CODEComboBox.FormattingEnabled = True
        Me.CUSTOMER_CODEComboBox.Location = New System.Drawing.Point(79, 35)
        Me.CUSTOMER_CODEComboBox.Name = "CUSTOMER_CODEComboBox"
        Me.CUSTOMER_CODEComboBox.Size = New System.Drawing.Size(181, 21)
        Me.CUSTOMER_CODEComboBox.TabIndex = 2
        Me.CUSTOMER_CODEComboBox.ValueMember = "CUSTOMER_CODE"
        '
        'DUEDATEDateTimePicker
        '
        Me.DUEDATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_ARINVBindingSource, "DUEDATE", True))
        Me.DUEDATEDateTimePicker.Location = New System.Drawing.Point(79, 106)
        Me.DUEDATEDateTimePicker.Name = "DUEDATEDateTimePicker"
        Me.DUEDATEDateTimePicker.Size = New System.Drawing.Size(208, 20)
        Me.DUEDATEDateTimePicker.TabIndex = 7
        '
        'DISCDATEDateTimePicker
        '
        Me.DISCDATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_ARINVBindingSource, "DISCDATE", True))
        Me.DISCDATEDateTimePicker.Location = New System.Drawing.Point(79, 156)
        Me.DISCDATEDateTimePicker.Name = "DISCDATEDateTimePicker"
        Me.DISCDATEDateTimePicker.Size = New System.Drawing.Size(208, 20)
        Me.DISCDATEDateTimePicker.TabIndex = 17
        '
        'INVAMTTextBox
        '
        Me.INVAMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARINVBindingSource, "INVAMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.INVAMTTextBox.Location = New System.Drawing.Point(367, 157)
        Me.INVAMTTextBox.Name = "INVAMTTextBox"
        Me.INVAMTTextBox.Size = New System.Drawing.Size(105, 20)
        Me.INVAMTTextBox.TabIndex = 4
        Me.INVAMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PONOTextBox
        '
        Me.PONOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARINVBindingSource, "PONO", True))
        Me.PONOTextBox.Location = New System.Drawing.Point(203, 11)
        Me.PONOTextBox.Name = "PONOTextBox"
        Me.PONOTextBox.Size = New System.Drawing.Size(84, 20)
        Me.PONOTextBox.TabIndex = 1
        '
        'CURR_CODEComboBox
        '
        Me.CURR_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_ARINVBindingSource, "CURR_CODE", True))
        Me.CURR_CODEComboBox.DataSource = Me.MSTCURRENCYBindingSource
        Me.CURR_CODEComboBox.DisplayMember = "CURR_NAME"
        Me.CURR_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CURR_CODEComboBox.FormattingEnabled = True
        Me.CURR_CODEComboBox.Location = New System.Drawing.Point(367, 35)
        Me.CURR_CODEComboBox.Name = "CURR_CODEComboBox"
        Me.CURR_CODEComboBox.Size = New System.Drawing.Size(171, 21)
        Me.CURR_CODEComboBox.TabIndex = 10
        Me.CURR_CODEComboBox.ValueMember = "CURR_CODE"
        '
        'MSTCURRENCYBindingSource
        '
        Me.MSTCURRENCYBindingSource.DataMember = "MST_CURRENCY"
        Me.MSTCURRENCYBindingSource.DataSource = GetType(ZalnoTia.CSAccReceivableDataset)
        '
        'ACC_YEARNumericUpDown
        '
        Me.ACC_YEARNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_ARINVBindingSource, "ACC_YEAR", True))
        Me.ACC_YEARNumericUpDown.Enabled = False
        Me.ACC_YEARNumericUpDown.Location = New System.Drawing.Point(367, 11)
        Me.ACC_YEARNumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Name = "ACC_YEARNumericUpDown"
        Me.ACC_YEARNumericUpDown.Size = New System.Drawing.Size(58, 20)
        Me.ACC_YEARNumericUpDown.TabIndex = 8
        Me.ACC_YEARNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ACC_YEARNumericUpDown.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.ACC_YEARNumericUpDown.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'ACC_PERIODNumericUpDown
        '
        Me.ACC_PERIODNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_ARINVBindingSource, "ACC_PERIOD", True))
        Me.ACC_PERIODNumericUpDown.Location = New System.Drawing.Point(506, 11)
        Me.ACC_PERIODNumericUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.ACC_PERIODNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ACC_PERIODNumericUpDown.Name = "ACC_PERIODNumericUpDown"
        Me.ACC_PERIODNumericUpDown.Size = New System.Drawing.Size(58, 20)
        Me.ACC_PERIODNumericUpDown.TabIndex = 9
        Me.ACC_PERIODNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ACC_PERIODNumericUpDown.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.ACC_PERIODNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TAX_CODE1ComboBox
        '
        Me.TAX_CODE1ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_ARINVBindingSource, "TAX_CODE1", True))
        Me.TAX_CODE1ComboBox.DataSource = Me.MSTTAXBindingSource
        Me.TAX_CODE1ComboBox.DisplayMember = "TAX_NAME"
        Me.TAX_CODE1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TAX_CODE1ComboBox.FormattingEnabled = True
        Me.TAX_CODE1ComboBox.Location = New System.Drawing.Point(367, 83)
        Me.TAX_CODE1ComboBox.Name = "TAX_CODE1ComboBox"
        Me.TAX_CODE1ComboBox.Size = New System.Drawing.Size(170, 21)
        Me.TAX_CODE1ComboBox.TabIndex = 12
        Me.TAX_CODE1ComboBox.ValueMember = "TAX_CODE"
        '
        'MSTTAXBindingSource
        '
        Me.MSTTAXBindingSource.DataMember = "MST_TAX"
        Me.MSTTAXBindingSource.DataSource = GetType(ZalnoTia.CSAccReceivableDataset)
        '
        'TAX_CODE2ComboBox
        '
        Me.TAX_CODE2ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_ARINVBindingSource, "TAX_CODE2", True))
        Me.TAX_CODE2ComboBox.DataSource = Me.MSTTAXBindingSource1
        Me.TAX_CODE2ComboBox.DisplayMember = "TAX_NAME"
        Me.TAX_CODE2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TAX_CODE2ComboBox.FormattingEnabled = True
        Me.TAX_CODE2ComboBox.Location = New System.Drawing.Point(367, 105)
        Me.TAX_CODE2ComboBox.Name = "TAX_CODE2ComboBox"
        Me.TAX_CODE2ComboBox.Size = New System.Drawing.Size(170, 21)
        Me.TAX_CODE2ComboBox.TabIndex = 14
        Me.TAX_CODE2ComboBox.ValueMember = "TAX_CODE"
        '
        'MSTTAXBindingSource1
        '
        Me.MSTTAXBindingSource1.DataMember = "MST_TAX"
        Me.MSTTAXBindingSource1.DataSource = GetType(ZalnoTia.CSAccReceivableDataset)
        '
        'TERMSLabel1
        '
        Me.TERMSLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TERMSLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARINVBindingSource, "TERMS", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.TERMSLabel1.Location = New System.Drawing.Point(79, 83)
        Me.TERMSLabel1.Name = "TERMSLabel1"
        Me.TERMSLabel1.Size = New System.Drawing.Size(208, 20)
        Me.TERMSLabel1.TabIndex = 5
        Me.TERMSLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DISCRATETextBox
        '
        Me.DISCRATETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARINVBindingSource, "DISCRATE", True))
        Me.DISCRATETextBox.Location = New System.Drawing.Point(79, 180)
        Me.DISCRATETextBox.Name = "DISCRATETextBox"
        Me.DISCRATETextBox.Size = New System.Drawing.Size(208, 20)
        Me.DISCRATETextBox.TabIndex = 18
        Me.DISCRATETextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CURR_RATELabel2
        '
        Me.CURR_RATELabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CURR_RATELabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARINVBindingSource, "CURR_RATE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N4"))
        Me.CURR_RATELabel2.Location = New System.Drawing.Point(367, 59)
        Me.CURR_RATELabel2.Name = "CURR_RATELabel2"
        Me.CURR_RATELabel2.Size = New System.Drawing.Size(197, 20)
        Me.CURR_RATELabel2.TabIndex = 44
        Me.CURR_RATELabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TOTAL_DOMESTICLabel1
        '
        Me.TOTAL_DOMESTICLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TOTAL_DOMESTICLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTAL_DOMESTICLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARINVBindingSource, "TOTAL_DOMESTIC", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTAL_DOMESTICLabel1.Location = New System.Drawing.Point(476, 423)
        Me.TOTAL_DOMESTICLabel1.Name = "TOTAL_DOMESTICLabel1"
        Me.TOTAL_DOMESTICLabel1.Size = New System.Drawing.Size(93, 20)
        Me.TOTAL_DOMESTICLabel1.TabIndex = 45
        Me.TOTAL_DOMESTICLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PAIDAMTLabel2
        '
        Me.PAIDAMTLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PAIDAMTLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARINVBindingSource, "PAIDAMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.PAIDAMTLabel2.Location = New System.Drawing.Point(367, 180)
        Me.PAIDAMTLabel2.Name = "PAIDAMTLabel2"
        Me.PAIDAMTLabel2.Size = New System.Drawing.Size(105, 20)
        Me.PAIDAMTLabel2.TabIndex = 46
        Me.PAIDAMTLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCustomer
        '
        Me.btnCustomer.Location = New System.Drawing.Point(262, 35)
        Me.btnCustomer.Name = "btnCustomer"
        Me.btnCustomer.Size = New System.Drawing.Size(25, 20)
        Me.btnCustomer.TabIndex = 3
        Me.btnCustomer.Text = "..."
        Me.btnCustomer.UseVisualStyleBackColor = True
        '
        'btnCurrency
        '
        Me.btnCurrency.Location = New System.Drawing.Point(539, 36)
        Me.btnCurrency.Name = "btnCurrency"
        Me.btnCurrency.Size = New System.Drawing.Size(25, 20)
        Me.btnCurrency.TabIndex = 11
        Me.btnCurrency.Text = "..."
        Me.btnCurrency.UseVisualStyleBackColor = True
        '
        'btnTax1
        '
        Me.btnTax1.Location = New System.Drawing.Point(539, 83)
        Me.btnTax1.Name = "btnTax1"
        Me.btnTax1.Size = New System.Drawing.Size(25, 20)
        Me.btnTax1.TabIndex = 13
        Me.btnTax1.Text = "..."
        Me.btnTax1.UseVisualStyleBackColor = True
        '
        'btnTax2
        '
        Me.btnTax2.Location = New System.Drawing.Point(539, 104)
        Me.btnTax2.Name = "btnTax2"
        Me.btnTax2.Size = New System.Drawing.Size(25, 20)
        Me.btnTax2.TabIndex = 15
        Me.btnTax2.Text = "..."
        Me.btnTax2.UseVisualStyleBackColor = True
        '
        'TRN_ARINVDBindingSource
        '
        Me.TRN_ARINVDBindingSource.DataMember = "FK_TRN_ARINVD_TRN_ARINV"
        Me.TRN_ARINVDBindingSource.DataSource = Me.TRN_ARINVBindingSource
        '
        'TRN_ARINVDDataGridView
        '
        Me.TRN_ARINVDDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TRN_ARINVDDataGridView.AutoGenerateColumns = False
        Me.TRN_ARINVDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ITEM_CODEColumn, Me.ITEM_NAMEColumn, Me.UNIT_PRICEColumn, Me.PRICEWTAXColumn, Me.QTYColumn, Me.DISCOUNTColumn, Me.TOTAL_AMTColumn, Me.DOMESTIC_AMTColumn, Me.TAX_CODE1Column, Me.TAX_RATE1Column, Me.TAX_AMT1Column})
        Me.TRN_ARINVDDataGridView.DataSource = Me.TRN_ARINVDBindingSource
        Me.TRN_ARINVDDataGridView.Location = New System.Drawing.Point(7, 220)
        Me.TRN_ARINVDDataGridView.Name = "TRN_ARINVDDataGridView"
        Me.TRN_ARINVDDataGridView.RowHeadersWidth = 10
        Me.TRN_ARINVDDataGridView.Size = New System.Drawing.Size(570, 200)
        Me.TRN_ARINVDDataGridView.TabIndex = 5
        '
        'ITEM_CODEColumn
        '
        Me.ITEM_CODEColumn.DataPropertyName = "ITEM_CODE"
        Me.ITEM_CODEColumn.HeaderText = "Item#"
        Me.ITEM_CODEColumn.Name = "ITEM_CODEColumn"
        Me.ITEM_CODEColumn.Width = 70
        '
        'ITEM_NAMEColumn
        '
        Me.ITEM_NAMEColumn.DataPropertyName = "ITEM_NAME"
        Me.ITEM_NAMEColumn.HeaderText = "Item Name"
        Me.ITEM_NAMEColumn.Name = "ITEM_NAMEColumn"
        Me.ITEM_NAMEColumn.Width = 120
        '
        'UNIT_PRICEColumn
        '
        Me.UNIT_PRICEColumn.DataPropertyName = "UNIT_PRICE"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.UNIT_PRICEColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.UNIT_PRICEColumn.HeaderText = "Price"
        Me.UNIT_PRICEColumn.Name = "UNIT_PRICEColumn"
        Me.UNIT_PRICEColumn.Width = 60
        '
        'PRICEWTAXColumn
        '
        Me.PRICEWTAXColumn.DataPropertyName = "PRICEWTAX"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.PRICEWTAXColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.PRICEWTAXColumn.HeaderText = "Price+Tax"
        Me.PRICEWTAXColumn.Name = "PRICEWTAXColumn"
        Me.PRICEWTAXColumn.Width = 60
        '
        'QTYColumn
        '
        Me.QTYColumn.DataPropertyName = "QTY"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.QTYColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.QTYColumn.HeaderText = "Qty"
        Me.QTYColumn.Name = "QTYColumn"
        Me.QTYColumn.Width = 55
        '
        'DISCOUNTColumn
        '
        Me.DISCOUNTColumn.DataPropertyName = "DISCOUNT"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DISCOUNTColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.DISCOUNTColumn.HeaderText = "Dc (%)"
        Me.DISCOUNTColumn.Name = "DISCOUNTColumn"
        Me.DISCOUNTColumn.Width = 50
        '
        'TOTAL_AMTColumn
        '
        Me.TOTAL_AMTColumn.DataPropertyName = "TOTAL_AMT"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.TOTAL_AMTColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.TOTAL_AMTColumn.HeaderText = "Total Amt"
        Me.TOTAL_AMTColumn.Name = "TOTAL_AMTColumn"
        Me.TOTAL_AMTColumn.ReadOnly = True
        Me.TOTAL_AMTColumn.Width = 80
        '
        'DOMESTIC_AMTColumn
        '
        Me.DOMESTIC_AMTColumn.DataPropertyName = "DOMESTIC_AMT"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DOMESTIC_AMTColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.DOMESTIC_AMTColumn.HeaderText = "Dmstic Amt"
        Me.DOMESTIC_AMTColumn.Name = "DOMESTIC_AMTColumn"
        Me.DOMESTIC_AMTColumn.ReadOnly = True
        Me.DOMESTIC_AMTColumn.Width = 80
        '
        'TAX_CODE1Column
        '
        Me.TAX_CODE1Column.DataPropertyName = "TAX_CODE1"
        Me.TAX_CODE1Column.DataSource = Me.MSTTAXBindingSource2
        Me.TAX_CODE1Column.DisplayMember = "TAX_CODE"
        Me.TAX_CODE1Column.HeaderText = "Tax#1"
        Me.TAX_CODE1Column.Name = "TAX_CODE1Column"
        Me.TAX_CODE1Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TAX_CODE1Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.TAX_CODE1Column.ValueMember = "TAX_CODE"
        Me.TAX_CODE1Column.Width = 80
        '
        'MSTTAXBindingSource2
        '
        Me.MSTTAXBindingSource2.DataMember = "MST_TAX"
        Me.MSTTAXBindingSource2.DataSource = GetType(ZalnoTia.CSAccReceivableDataset)
        '
        'TAX_RATE1Column
        '
        Me.TAX_RATE1Column.DataPropertyName = "TAX_RATE1"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.TAX_RATE1Column.DefaultCellStyle = DataGridViewCellStyle9
        Me.TAX_RATE1Column.HeaderText = "Rate 1"
        Me.TAX_RATE1Column.Name = "TAX_RATE1Column"
        Me.TAX_RATE1Column.ReadOnly = True
        Me.TAX_RATE1Column.Width = 60
        '
        'TAX_AMT1Column
        '
        Me.TAX_AMT1Column.DataPropertyName = "TAX_AMT1"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.TAX_AMT1Column.DefaultCellStyle = DataGridViewCellStyle10
        Me.TAX_AMT1Column.HeaderText = "Tax Amt 1"
        Me.TAX_AMT1Column.Name = "TAX_AMT1Column"
        Me.TAX_AMT1Column.ReadOnly = True
        Me.TAX_AMT1Column.Width = 80
        '
        'TOTAL_AMTLabel1
        '
        Me.TOTAL_AMTLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TOTAL_AMTLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTAL_AMTLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_ARINVBindingSource, "TOTAL_AMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTAL_AMTLabel1.Location = New System.Drawing.Point(392, 423)
        Me.TOTAL_AMTLabel1.Name = "TOTAL_AMTLabel1"
        Me.TOTAL_AMTLabel1.Size = New System.Drawing.Size(80, 20)
        Me.TOTAL_AMTLabel1.TabIndex = 51
        Me.TOTAL_AMTLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomerInvoiceListingToolStripMenuItem, Me.CustomerInvoiceToolStripMenuItem, Me.CustomerInvoiceWithTaxToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(205, 70)
        '
        'CustomerInvoiceListingToolStripMenuItem
        '
        Me.CustomerInvoiceListingToolStripMenuItem.Name = "CustomerInvoiceListingToolStripMenuItem"
        Me.CustomerInvoiceListingToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CustomerInvoiceListingToolStripMenuItem.Text = "Customer Invoices Listing"
        '
        'CustomerInvoiceToolStripMenuItem
        '
        Me.CustomerInvoiceToolStripMenuItem.Name = "CustomerInvoiceToolStripMenuItem"
        Me.CustomerInvoiceToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CustomerInvoiceToolStripMenuItem.Text = "Customer Invoice"
        '
        'CustomerInvoiceWithTaxToolStripMenuItem
        '
        Me.CustomerInvoiceWithTaxToolStripMenuItem.Name = "CustomerInvoiceWithTaxToolStripMenuItem"
        Me.CustomerInvoiceWithTaxToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CustomerInvoiceWithTaxToolStripMenuItem.Text = "Customer Invoice With Tax"
        '
        'btnImpDO
        '
        Me.btnImpDO.Location = New System.Drawing.Point(489, 158)
        Me.btnImpDO.Name = "btnImpDO"
        Me.btnImpDO.Size = New System.Drawing.Size(75, 23)
        Me.btnImpDO.TabIndex = 52
        Me.btnImpDO.Text = "Import D.O."
        Me.btnImpDO.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label2.Location = New System.Drawing.Point(8, 205)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(383, 12)
        Label2.TabIndex = 53
        Label2.Text = "Please position to Item# column and use keyboard <Space> key to activate select i" & _
            "tem dialog"
        '
        'IS_CASHBILLLabel
        '
        IS_CASHBILLLabel.AutoSize = True
        IS_CASHBILLLabel.Location = New System.Drawing.Point(496, 188)
        IS_CASHBILLLabel.Name = "IS_CASHBILLLabel"
        IS_CASHBILLLabel.Size = New System.Drawing.Size(47, 13)
        IS_CASHBILLLabel.TabIndex = 53
        IS_CASHBILLLabel.Text = "Cash Bill"
        '
        'IS_CASHBILLCheckBox
        '
        Me.IS_CASHBILLCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TRN_ARINVBindingSource, "IS_CASHBILL", True))
        Me.IS_CASHBILLCheckBox.Location = New System.Drawing.Point(549, 182)
        Me.IS_CASHBILLCheckBox.Name = "IS_CASHBILLCheckBox"
        Me.IS_CASHBILLCheckBox.Size = New System.Drawing.Size(15, 24)
        Me.IS_CASHBILLCheckBox.TabIndex = 54
        '
        'FmARInv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "50500")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmARInv"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "AR Invoice"
        Me.Controls.SetChildIndex(Me.TabControl, 0)
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAccReceivableDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_ARINVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTCUSTOMERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTCURRENCYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_PERIODNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTTAXBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTTAXBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_ARINVDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_ARINVDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTTAXBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MSTCUSTOMERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TRN_ARINVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSAccReceivableDataset As ZalnoTia.CSAccReceivableDataset
    Friend WithEvents INVOICENOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents INVDESCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents INVDATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CUSTOMER_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DUEDATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DISCDATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents INVAMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PONOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CURR_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ACC_PERIODNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ACC_YEARNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TAX_CODE2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TAX_CODE1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TERMSLabel1 As System.Windows.Forms.Label
    Friend WithEvents DISCRATETextBox As System.Windows.Forms.TextBox
    Friend WithEvents CURR_RATELabel2 As System.Windows.Forms.Label
    Friend WithEvents TOTAL_DOMESTICLabel1 As System.Windows.Forms.Label
    Friend WithEvents PAIDAMTLabel2 As System.Windows.Forms.Label
    Friend WithEvents btnCurrency As System.Windows.Forms.Button
    Friend WithEvents btnCustomer As System.Windows.Forms.Button
    Friend WithEvents btnTax2 As System.Windows.Forms.Button
    Friend WithEvents btnTax1 As System.Windows.Forms.Button
    Friend WithEvents MSTCURRENCYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTTAXBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTTAXBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TRN_ARINVDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_ARINVDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TOTAL_AMTLabel1 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CustomerInvoiceListingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerInvoiceWithTaxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnImpDO As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSTTAXBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ITEM_CODEColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITEM_NAMEColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UNIT_PRICEColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICEWTAXColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QTYColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISCOUNTColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_AMTColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOMESTIC_AMTColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAX_CODE1Column As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents TAX_RATE1Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAX_AMT1Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IS_CASHBILLCheckBox As System.Windows.Forms.CheckBox
End Class
