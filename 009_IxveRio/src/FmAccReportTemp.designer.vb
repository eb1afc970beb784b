<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmAccReportTemp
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
        Dim ACCRPTNOLabel As System.Windows.Forms.Label
        Dim ACCRPT_NAMELabel As System.Windows.Forms.Label
        Dim TEMPLATE_CODELabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.CSAccRptDataset = New ZalnoTia.CSAccRptDataset
        Me.MST_ACCREPORTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTTEMPLATEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ACCRPTNOLabel1 = New System.Windows.Forms.Label
        Me.ACCRPT_NAMETextBox = New System.Windows.Forms.TextBox
        Me.TEMPLATE_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.MST_ACCREPORTDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MST_ACCREPORTDDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.SYSRPTTYPEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SORTORDER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MST_ACCREPORTDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MST_ACCREPORTDDDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTACCOUNTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTACCOUNTBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MST_ACCTOTALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MST_ACCTOTALDataGridView = New System.Windows.Forms.DataGridView
        Me.ACCRPTDNODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTACCREPORTDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnCopyNew = New System.Windows.Forms.Button
        ACCRPTNOLabel = New System.Windows.Forms.Label
        ACCRPT_NAMELabel = New System.Windows.Forms.Label
        TEMPLATE_CODELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSAccRptDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ACCREPORTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTTEMPLATEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ACCREPORTDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ACCREPORTDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SYSRPTTYPEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ACCREPORTDDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ACCREPORTDDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ACCTOTALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ACCTOTALDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCREPORTDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.EditPage.Controls.Add(Me.btnCopyNew)
        Me.EditPage.Controls.Add(Me.MST_ACCTOTALDataGridView)
        Me.EditPage.Controls.Add(Me.MST_ACCREPORTDDDataGridView)
        Me.EditPage.Controls.Add(Me.MST_ACCREPORTDDataGridView)
        Me.EditPage.Controls.Add(ACCRPTNOLabel)
        Me.EditPage.Controls.Add(Me.ACCRPTNOLabel1)
        Me.EditPage.Controls.Add(ACCRPT_NAMELabel)
        Me.EditPage.Controls.Add(Me.ACCRPT_NAMETextBox)
        Me.EditPage.Controls.Add(TEMPLATE_CODELabel)
        Me.EditPage.Controls.Add(Me.TEMPLATE_CODEComboBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'ACCRPTNOLabel
        '
        ACCRPTNOLabel.AutoSize = True
        ACCRPTNOLabel.Location = New System.Drawing.Point(46, 14)
        ACCRPTNOLabel.Name = "ACCRPTNOLabel"
        ACCRPTNOLabel.Size = New System.Drawing.Size(49, 13)
        ACCRPTNOLabel.TabIndex = 0
        ACCRPTNOLabel.Text = "Serial# : "
        '
        'ACCRPT_NAMELabel
        '
        ACCRPT_NAMELabel.AutoSize = True
        ACCRPT_NAMELabel.Location = New System.Drawing.Point(4, 37)
        ACCRPT_NAMELabel.Name = "ACCRPT_NAMELabel"
        ACCRPT_NAMELabel.Size = New System.Drawing.Size(91, 13)
        ACCRPT_NAMELabel.TabIndex = 2
        ACCRPT_NAMELabel.Text = "Template Name : "
        '
        'TEMPLATE_CODELabel
        '
        TEMPLATE_CODELabel.AutoSize = True
        TEMPLATE_CODELabel.Location = New System.Drawing.Point(8, 63)
        TEMPLATE_CODELabel.Name = "TEMPLATE_CODELabel"
        TEMPLATE_CODELabel.Size = New System.Drawing.Size(87, 13)
        TEMPLATE_CODELabel.TabIndex = 4
        TEMPLATE_CODELabel.Text = "Template Type : "
        '
        'CSAccRptDataset
        '
        Me.CSAccRptDataset.DataSetName = "CSAccRptDataset"
        Me.CSAccRptDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_ACCREPORTBindingSource
        '
        Me.MST_ACCREPORTBindingSource.DataMember = "MST_ACCREPORT"
        Me.MST_ACCREPORTBindingSource.DataSource = Me.CSAccRptDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.BrowseGrid.DataSource = Me.MST_ACCREPORTBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ACCRPTNO"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Serial#"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ACCRPT_NAME"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Template Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TEMPLATE_CODE"
        Me.DataGridViewTextBoxColumn3.DataSource = Me.MSTTEMPLATEBindingSource
        Me.DataGridViewTextBoxColumn3.DisplayMember = "TEMPLATE_NAME"
        Me.DataGridViewTextBoxColumn3.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn3.HeaderText = "Template Type"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn3.ValueMember = "TEMPLATE_CODE"
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'MSTTEMPLATEBindingSource
        '
        Me.MSTTEMPLATEBindingSource.DataMember = "MST_TEMPLATE"
        Me.MSTTEMPLATEBindingSource.DataSource = GetType(ZalnoTia.CSAccRptDataset)
        '
        'ACCRPTNOLabel1
        '
        Me.ACCRPTNOLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ACCRPTNOLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ACCREPORTBindingSource, "ACCRPTNO", True))
        Me.ACCRPTNOLabel1.Location = New System.Drawing.Point(98, 11)
        Me.ACCRPTNOLabel1.Name = "ACCRPTNOLabel1"
        Me.ACCRPTNOLabel1.Size = New System.Drawing.Size(76, 20)
        Me.ACCRPTNOLabel1.TabIndex = 1
        '
        'ACCRPT_NAMETextBox
        '
        Me.ACCRPT_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ACCREPORTBindingSource, "ACCRPT_NAME", True))
        Me.ACCRPT_NAMETextBox.Location = New System.Drawing.Point(98, 34)
        Me.ACCRPT_NAMETextBox.Name = "ACCRPT_NAMETextBox"
        Me.ACCRPT_NAMETextBox.Size = New System.Drawing.Size(210, 20)
        Me.ACCRPT_NAMETextBox.TabIndex = 0
        '
        'TEMPLATE_CODEComboBox
        '
        Me.TEMPLATE_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_ACCREPORTBindingSource, "TEMPLATE_CODE", True))
        Me.TEMPLATE_CODEComboBox.DataSource = Me.MSTTEMPLATEBindingSource
        Me.TEMPLATE_CODEComboBox.DisplayMember = "TEMPLATE_NAME"
        Me.TEMPLATE_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TEMPLATE_CODEComboBox.FormattingEnabled = True
        Me.TEMPLATE_CODEComboBox.Location = New System.Drawing.Point(98, 60)
        Me.TEMPLATE_CODEComboBox.Name = "TEMPLATE_CODEComboBox"
        Me.TEMPLATE_CODEComboBox.Size = New System.Drawing.Size(210, 21)
        Me.TEMPLATE_CODEComboBox.TabIndex = 1
        Me.TEMPLATE_CODEComboBox.ValueMember = "TEMPLATE_CODE"
        '
        'MST_ACCREPORTDBindingSource
        '
        Me.MST_ACCREPORTDBindingSource.DataSource = Me.MST_ACCREPORTBindingSource
        Me.MST_ACCREPORTDBindingSource.DataMember = "FK_MST_ACCREPORTD_MST_ACCREPORT"
        '
        'MST_ACCREPORTDDataGridView
        '
        Me.MST_ACCREPORTDDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MST_ACCREPORTDDataGridView.AutoGenerateColumns = False
        Me.MST_ACCREPORTDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.SORTORDER})
        Me.MST_ACCREPORTDDataGridView.DataSource = Me.MST_ACCREPORTDBindingSource
        Me.MST_ACCREPORTDDataGridView.Location = New System.Drawing.Point(11, 87)
        Me.MST_ACCREPORTDDataGridView.Name = "MST_ACCREPORTDDataGridView"
        Me.MST_ACCREPORTDDataGridView.ReadOnly = True
        Me.MST_ACCREPORTDDataGridView.RowHeadersWidth = 10
        Me.MST_ACCREPORTDDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MST_ACCREPORTDDataGridView.Size = New System.Drawing.Size(297, 355)
        Me.MST_ACCREPORTDDataGridView.StandardTab = True
        Me.MST_ACCREPORTDDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "PRINTDESC"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Detail Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 153
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "RPTTYPE_CODE"
        Me.DataGridViewTextBoxColumn7.DataSource = Me.SYSRPTTYPEBindingSource
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn7.DisplayMember = "RPTTYPE_NAME"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Detail Type"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn7.ValueMember = "RPTTYPE_CODE"
        Me.DataGridViewTextBoxColumn7.Width = 67
        '
        'SYSRPTTYPEBindingSource
        '
        Me.SYSRPTTYPEBindingSource.DataMember = "SYS_RPTTYPE"
        Me.SYSRPTTYPEBindingSource.DataSource = GetType(ZalnoTia.CSAccRptDataset)
        '
        'SORTORDER
        '
        Me.SORTORDER.DataPropertyName = "SORTORDER"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.SORTORDER.DefaultCellStyle = DataGridViewCellStyle2
        Me.SORTORDER.HeaderText = "Prn Ord"
        Me.SORTORDER.Name = "SORTORDER"
        Me.SORTORDER.ReadOnly = True
        Me.SORTORDER.Width = 50
        '
        'MST_ACCREPORTDDBindingSource
        '
        Me.MST_ACCREPORTDDBindingSource.DataSource = Me.MST_ACCREPORTDBindingSource
        Me.MST_ACCREPORTDDBindingSource.DataMember = "FK_MST_ACCREPORTDD_MST_ACCREPORTD"
        Me.MST_ACCREPORTDDBindingSource.Sort = ""
        '
        'MST_ACCREPORTDDDataGridView
        '
        Me.MST_ACCREPORTDDDataGridView.AutoGenerateColumns = False
        Me.MST_ACCREPORTDDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.MST_ACCREPORTDDDataGridView.DataSource = Me.MST_ACCREPORTDDBindingSource
        Me.MST_ACCREPORTDDDataGridView.Location = New System.Drawing.Point(314, 11)
        Me.MST_ACCREPORTDDDataGridView.Name = "MST_ACCREPORTDDDataGridView"
        Me.MST_ACCREPORTDDDataGridView.ReadOnly = True
        Me.MST_ACCREPORTDDDataGridView.RowHeadersWidth = 10
        Me.MST_ACCREPORTDDDataGridView.Size = New System.Drawing.Size(264, 217)
        Me.MST_ACCREPORTDDDataGridView.StandardTab = True
        Me.MST_ACCREPORTDDDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "FRACC"
        Me.DataGridViewTextBoxColumn10.DataSource = Me.MSTACCOUNTBindingSource
        Me.DataGridViewTextBoxColumn10.DisplayMember = "ACC_NAME"
        Me.DataGridViewTextBoxColumn10.HeaderText = "From Account"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn10.ValueMember = "ACC_CODE"
        Me.DataGridViewTextBoxColumn10.Width = 120
        '
        'MSTACCOUNTBindingSource
        '
        Me.MSTACCOUNTBindingSource.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource.DataSource = Me.CSAccRptDataset
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "TOACC"
        Me.DataGridViewTextBoxColumn11.DataSource = Me.MSTACCOUNTBindingSource1
        Me.DataGridViewTextBoxColumn11.DisplayMember = "ACC_NAME"
        Me.DataGridViewTextBoxColumn11.HeaderText = "To Account"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn11.ValueMember = "ACC_CODE"
        Me.DataGridViewTextBoxColumn11.Width = 120
        '
        'MSTACCOUNTBindingSource1
        '
        Me.MSTACCOUNTBindingSource1.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource1.DataSource = Me.CSAccRptDataset
        '
        'MST_ACCTOTALBindingSource
        '
        Me.MST_ACCTOTALBindingSource.DataSource = Me.MST_ACCREPORTDBindingSource
        Me.MST_ACCTOTALBindingSource.DataMember = "FK_MST_ACCTOTAL_MST_ACCREPORTD"
        '
        'MST_ACCTOTALDataGridView
        '
        Me.MST_ACCTOTALDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MST_ACCTOTALDataGridView.AutoGenerateColumns = False
        Me.MST_ACCTOTALDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ACCRPTDNODataGridViewTextBoxColumn})
        Me.MST_ACCTOTALDataGridView.DataSource = Me.MST_ACCTOTALBindingSource
        Me.MST_ACCTOTALDataGridView.Location = New System.Drawing.Point(314, 234)
        Me.MST_ACCTOTALDataGridView.Name = "MST_ACCTOTALDataGridView"
        Me.MST_ACCTOTALDataGridView.ReadOnly = True
        Me.MST_ACCTOTALDataGridView.RowHeadersWidth = 10
        Me.MST_ACCTOTALDataGridView.Size = New System.Drawing.Size(264, 208)
        Me.MST_ACCTOTALDataGridView.StandardTab = True
        Me.MST_ACCTOTALDataGridView.TabIndex = 4
        '
        'ACCRPTDNODataGridViewTextBoxColumn
        '
        Me.ACCRPTDNODataGridViewTextBoxColumn.DataPropertyName = "ADDTOTALNO"
        Me.ACCRPTDNODataGridViewTextBoxColumn.DataSource = Me.MSTACCREPORTDBindingSource
        Me.ACCRPTDNODataGridViewTextBoxColumn.DisplayMember = "PRINTDESC"
        Me.ACCRPTDNODataGridViewTextBoxColumn.HeaderText = "Add to Total"
        Me.ACCRPTDNODataGridViewTextBoxColumn.Name = "ACCRPTDNODataGridViewTextBoxColumn"
        Me.ACCRPTDNODataGridViewTextBoxColumn.ReadOnly = True
        Me.ACCRPTDNODataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ACCRPTDNODataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ACCRPTDNODataGridViewTextBoxColumn.ValueMember = "ACCRPTDNO"
        Me.ACCRPTDNODataGridViewTextBoxColumn.Width = 230
        '
        'MSTACCREPORTDBindingSource
        '
        Me.MSTACCREPORTDBindingSource.DataSource = Me.MST_ACCREPORTBindingSource
        Me.MSTACCREPORTDBindingSource.DataMember = "FK_MST_ACCREPORTD_MST_ACCREPORT"
        Me.MSTACCREPORTDBindingSource.Filter = "(RPTTYPE_CODE='TOTAL') OR (RPTTYPE_CODE='TOTALR')"
        '
        'btnCopyNew
        '
        Me.btnCopyNew.Location = New System.Drawing.Point(193, 8)
        Me.btnCopyNew.Name = "btnCopyNew"
        Me.btnCopyNew.Size = New System.Drawing.Size(115, 23)
        Me.btnCopyNew.TabIndex = 5
        Me.btnCopyNew.Text = "Copy New Template"
        Me.btnCopyNew.UseVisualStyleBackColor = True
        '
        'FmAccReportTemp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "40700")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmAccReportTemp"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Financial Report Template"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAccRptDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ACCREPORTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTTEMPLATEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ACCREPORTDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ACCREPORTDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SYSRPTTYPEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ACCREPORTDDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ACCREPORTDDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ACCTOTALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ACCTOTALDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCREPORTDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MST_ACCREPORTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSAccRptDataset As ZalnoTia.CSAccRptDataset
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents MSTTEMPLATEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ACCRPTNOLabel1 As System.Windows.Forms.Label
    Friend WithEvents ACCRPT_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents TEMPLATE_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MST_ACCREPORTDDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MST_ACCREPORTDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MST_ACCREPORTDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MST_ACCREPORTDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MST_ACCTOTALDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MST_ACCTOTALBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SYSRPTTYPEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTACCOUNTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTACCOUNTBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MSTACCREPORTDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ACCRPTDNODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents SORTORDER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnCopyNew As System.Windows.Forms.Button

End Class
