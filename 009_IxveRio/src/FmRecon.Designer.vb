<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmRecon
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
        Dim BANKNOLabel As System.Windows.Forms.Label
        Dim ACC_YEARLabel As System.Windows.Forms.Label
        Dim ACC_MONTHLabel As System.Windows.Forms.Label
        Dim OPEN_AMTLabel As System.Windows.Forms.Label
        Dim CLOSE_AMTLabel As System.Windows.Forms.Label
        Dim RECONNOLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.CSReconDataSet = New ZalnoTia.CSReconDataSet
        Me.TRN_RECONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.RECONNODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BANKNODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTBANKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ACCYEARDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ACCMONTHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OPENAMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CLOSEAMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BANKNOComboBox = New System.Windows.Forms.ComboBox
        Me.ACC_YEARNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ACC_MONTHNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.OPEN_AMTTextBox = New System.Windows.Forms.TextBox
        Me.CLOSE_AMTTextBox = New System.Windows.Forms.TextBox
        Me.TRN_ACCHISTORYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRN_ACCHISTORYDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RECONBAL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TOTAL_AMTLabel1 = New System.Windows.Forms.Label
        Me.TOTAL_RECONLabel1 = New System.Windows.Forms.Label
        Me.RECONNOLabel1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        BANKNOLabel = New System.Windows.Forms.Label
        ACC_YEARLabel = New System.Windows.Forms.Label
        ACC_MONTHLabel = New System.Windows.Forms.Label
        OPEN_AMTLabel = New System.Windows.Forms.Label
        CLOSE_AMTLabel = New System.Windows.Forms.Label
        RECONNOLabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSReconDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_RECONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTBANKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_MONTHNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_ACCHISTORYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_ACCHISTORYDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BrowsePage
        '
        Me.BrowsePage.AutoScroll = True
        Me.BrowsePage.Controls.Add(Me.BrowseGrid)
        Me.BrowsePage.Controls.SetChildIndex(Me.BrowseGrid, 0)
        Me.BrowsePage.Controls.SetChildIndex(Me.btnOKCancelPanel, 0)
        '
        'EditPage
        '
        Me.EditPage.AutoScroll = True
        Me.EditPage.Controls.Add(RECONNOLabel)
        Me.EditPage.Controls.Add(Me.RECONNOLabel1)
        Me.EditPage.Controls.Add(Me.TOTAL_RECONLabel1)
        Me.EditPage.Controls.Add(Me.TOTAL_AMTLabel1)
        Me.EditPage.Controls.Add(Me.TRN_ACCHISTORYDataGridView)
        Me.EditPage.Controls.Add(BANKNOLabel)
        Me.EditPage.Controls.Add(Me.BANKNOComboBox)
        Me.EditPage.Controls.Add(ACC_YEARLabel)
        Me.EditPage.Controls.Add(Me.ACC_YEARNumericUpDown)
        Me.EditPage.Controls.Add(ACC_MONTHLabel)
        Me.EditPage.Controls.Add(Me.ACC_MONTHNumericUpDown)
        Me.EditPage.Controls.Add(OPEN_AMTLabel)
        Me.EditPage.Controls.Add(Me.OPEN_AMTTextBox)
        Me.EditPage.Controls.Add(CLOSE_AMTLabel)
        Me.EditPage.Controls.Add(Me.CLOSE_AMTTextBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'BANKNOLabel
        '
        BANKNOLabel.AutoSize = True
        BANKNOLabel.Location = New System.Drawing.Point(20, 37)
        BANKNOLabel.Name = "BANKNOLabel"
        BANKNOLabel.Size = New System.Drawing.Size(72, 13)
        BANKNOLabel.TabIndex = 0
        BANKNOLabel.Text = "Bank Name : "
        '
        'ACC_YEARLabel
        '
        ACC_YEARLabel.AutoSize = True
        ACC_YEARLabel.Location = New System.Drawing.Point(29, 62)
        ACC_YEARLabel.Name = "ACC_YEARLabel"
        ACC_YEARLabel.Size = New System.Drawing.Size(63, 13)
        ACC_YEARLabel.TabIndex = 2
        ACC_YEARLabel.Text = "Acc. Year : "
        '
        'ACC_MONTHLabel
        '
        ACC_MONTHLabel.AutoSize = True
        ACC_MONTHLabel.Location = New System.Drawing.Point(190, 62)
        ACC_MONTHLabel.Name = "ACC_MONTHLabel"
        ACC_MONTHLabel.Size = New System.Drawing.Size(68, 13)
        ACC_MONTHLabel.TabIndex = 4
        ACC_MONTHLabel.Text = "Acc Month : "
        '
        'OPEN_AMTLabel
        '
        OPEN_AMTLabel.AutoSize = True
        OPEN_AMTLabel.Location = New System.Drawing.Point(405, 37)
        OPEN_AMTLabel.Name = "OPEN_AMTLabel"
        OPEN_AMTLabel.Size = New System.Drawing.Size(77, 13)
        OPEN_AMTLabel.TabIndex = 6
        OPEN_AMTLabel.Text = "Opening Amt : "
        '
        'CLOSE_AMTLabel
        '
        CLOSE_AMTLabel.AutoSize = True
        CLOSE_AMTLabel.Location = New System.Drawing.Point(411, 62)
        CLOSE_AMTLabel.Name = "CLOSE_AMTLabel"
        CLOSE_AMTLabel.Size = New System.Drawing.Size(71, 13)
        CLOSE_AMTLabel.TabIndex = 8
        CLOSE_AMTLabel.Text = "Closing Amt : "
        '
        'RECONNOLabel
        '
        RECONNOLabel.AutoSize = True
        RECONNOLabel.Location = New System.Drawing.Point(43, 9)
        RECONNOLabel.Name = "RECONNOLabel"
        RECONNOLabel.Size = New System.Drawing.Size(49, 13)
        RECONNOLabel.TabIndex = 15
        RECONNOLabel.Text = "Serial# : "
        '
        'CSReconDataSet
        '
        Me.CSReconDataSet.DataSetName = "CSReconDataSet"
        Me.CSReconDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TRN_RECONBindingSource
        '
        Me.TRN_RECONBindingSource.DataMember = "TRN_RECON"
        Me.TRN_RECONBindingSource.DataSource = GetType(ZalnoTia.CSReconDataSet)
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RECONNODataGridViewTextBoxColumn, Me.BANKNODataGridViewTextBoxColumn, Me.ACCYEARDataGridViewTextBoxColumn, Me.ACCMONTHDataGridViewTextBoxColumn, Me.OPENAMTDataGridViewTextBoxColumn, Me.CLOSEAMTDataGridViewTextBoxColumn})
        Me.BrowseGrid.DataSource = Me.TRN_RECONBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.RowHeadersWidth = 10
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'RECONNODataGridViewTextBoxColumn
        '
        Me.RECONNODataGridViewTextBoxColumn.DataPropertyName = "RECONNO"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.RECONNODataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.RECONNODataGridViewTextBoxColumn.HeaderText = "Serial#"
        Me.RECONNODataGridViewTextBoxColumn.Name = "RECONNODataGridViewTextBoxColumn"
        Me.RECONNODataGridViewTextBoxColumn.ReadOnly = True
        Me.RECONNODataGridViewTextBoxColumn.Width = 80
        '
        'BANKNODataGridViewTextBoxColumn
        '
        Me.BANKNODataGridViewTextBoxColumn.DataPropertyName = "BANKNO"
        Me.BANKNODataGridViewTextBoxColumn.DataSource = Me.MSTBANKBindingSource
        Me.BANKNODataGridViewTextBoxColumn.DisplayMember = "BANK_NAME"
        Me.BANKNODataGridViewTextBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.BANKNODataGridViewTextBoxColumn.HeaderText = "Bank Name"
        Me.BANKNODataGridViewTextBoxColumn.Name = "BANKNODataGridViewTextBoxColumn"
        Me.BANKNODataGridViewTextBoxColumn.ReadOnly = True
        Me.BANKNODataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BANKNODataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BANKNODataGridViewTextBoxColumn.ValueMember = "BANKNO"
        Me.BANKNODataGridViewTextBoxColumn.Width = 170
        '
        'MSTBANKBindingSource
        '
        Me.MSTBANKBindingSource.DataMember = "MST_BANK"
        Me.MSTBANKBindingSource.DataSource = GetType(ZalnoTia.CSReconDataSet)
        '
        'ACCYEARDataGridViewTextBoxColumn
        '
        Me.ACCYEARDataGridViewTextBoxColumn.DataPropertyName = "ACC_YEAR"
        Me.ACCYEARDataGridViewTextBoxColumn.HeaderText = "Acc Year"
        Me.ACCYEARDataGridViewTextBoxColumn.Name = "ACCYEARDataGridViewTextBoxColumn"
        Me.ACCYEARDataGridViewTextBoxColumn.ReadOnly = True
        Me.ACCYEARDataGridViewTextBoxColumn.Width = 70
        '
        'ACCMONTHDataGridViewTextBoxColumn
        '
        Me.ACCMONTHDataGridViewTextBoxColumn.DataPropertyName = "ACC_MONTH"
        Me.ACCMONTHDataGridViewTextBoxColumn.HeaderText = "Acc Month"
        Me.ACCMONTHDataGridViewTextBoxColumn.Name = "ACCMONTHDataGridViewTextBoxColumn"
        Me.ACCMONTHDataGridViewTextBoxColumn.ReadOnly = True
        Me.ACCMONTHDataGridViewTextBoxColumn.Width = 70
        '
        'OPENAMTDataGridViewTextBoxColumn
        '
        Me.OPENAMTDataGridViewTextBoxColumn.DataPropertyName = "OPEN_AMT"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.OPENAMTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.OPENAMTDataGridViewTextBoxColumn.HeaderText = "Opening Amt"
        Me.OPENAMTDataGridViewTextBoxColumn.Name = "OPENAMTDataGridViewTextBoxColumn"
        Me.OPENAMTDataGridViewTextBoxColumn.ReadOnly = True
        Me.OPENAMTDataGridViewTextBoxColumn.Width = 80
        '
        'CLOSEAMTDataGridViewTextBoxColumn
        '
        Me.CLOSEAMTDataGridViewTextBoxColumn.DataPropertyName = "CLOSE_AMT"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.CLOSEAMTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.CLOSEAMTDataGridViewTextBoxColumn.HeaderText = "Closing Amt"
        Me.CLOSEAMTDataGridViewTextBoxColumn.Name = "CLOSEAMTDataGridViewTextBoxColumn"
        Me.CLOSEAMTDataGridViewTextBoxColumn.ReadOnly = True
        Me.CLOSEAMTDataGridViewTextBoxColumn.Width = 80
        '
        'BANKNOComboBox
        '
        Me.BANKNOComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_RECONBindingSource, "BANKNO", True))
        Me.BANKNOComboBox.DataSource = Me.MSTBANKBindingSource
        Me.BANKNOComboBox.DisplayMember = "BANK_NAME"
        Me.BANKNOComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BANKNOComboBox.FormattingEnabled = True
        Me.BANKNOComboBox.Location = New System.Drawing.Point(96, 32)
        Me.BANKNOComboBox.Name = "BANKNOComboBox"
        Me.BANKNOComboBox.Size = New System.Drawing.Size(242, 21)
        Me.BANKNOComboBox.TabIndex = 1
        Me.BANKNOComboBox.ValueMember = "BANKNO"
        '
        'ACC_YEARNumericUpDown
        '
        Me.ACC_YEARNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_RECONBindingSource, "ACC_YEAR", True))
        Me.ACC_YEARNumericUpDown.Location = New System.Drawing.Point(96, 59)
        Me.ACC_YEARNumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Name = "ACC_YEARNumericUpDown"
        Me.ACC_YEARNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ACC_YEARNumericUpDown.Size = New System.Drawing.Size(81, 20)
        Me.ACC_YEARNumericUpDown.TabIndex = 3
        Me.ACC_YEARNumericUpDown.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'ACC_MONTHNumericUpDown
        '
        Me.ACC_MONTHNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_RECONBindingSource, "ACC_MONTH", True))
        Me.ACC_MONTHNumericUpDown.Location = New System.Drawing.Point(257, 59)
        Me.ACC_MONTHNumericUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.ACC_MONTHNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ACC_MONTHNumericUpDown.Name = "ACC_MONTHNumericUpDown"
        Me.ACC_MONTHNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ACC_MONTHNumericUpDown.Size = New System.Drawing.Size(81, 20)
        Me.ACC_MONTHNumericUpDown.TabIndex = 5
        Me.ACC_MONTHNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'OPEN_AMTTextBox
        '
        Me.OPEN_AMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_RECONBindingSource, "OPEN_AMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.OPEN_AMTTextBox.Location = New System.Drawing.Point(491, 33)
        Me.OPEN_AMTTextBox.Name = "OPEN_AMTTextBox"
        Me.OPEN_AMTTextBox.Size = New System.Drawing.Size(75, 20)
        Me.OPEN_AMTTextBox.TabIndex = 7
        Me.OPEN_AMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CLOSE_AMTTextBox
        '
        Me.CLOSE_AMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_RECONBindingSource, "CLOSE_AMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.CLOSE_AMTTextBox.Location = New System.Drawing.Point(491, 59)
        Me.CLOSE_AMTTextBox.Name = "CLOSE_AMTTextBox"
        Me.CLOSE_AMTTextBox.Size = New System.Drawing.Size(75, 20)
        Me.CLOSE_AMTTextBox.TabIndex = 9
        Me.CLOSE_AMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TRN_ACCHISTORYBindingSource
        '
        Me.TRN_ACCHISTORYBindingSource.DataMember = "TRN_ACCHISTORY"
        Me.TRN_ACCHISTORYBindingSource.DataSource = Me.CSReconDataSet
        '
        'TRN_ACCHISTORYDataGridView
        '
        Me.TRN_ACCHISTORYDataGridView.AllowUserToAddRows = False
        Me.TRN_ACCHISTORYDataGridView.AllowUserToDeleteRows = False
        Me.TRN_ACCHISTORYDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TRN_ACCHISTORYDataGridView.AutoGenerateColumns = False
        Me.TRN_ACCHISTORYDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn19, Me.RECONBAL})
        Me.TRN_ACCHISTORYDataGridView.DataSource = Me.TRN_ACCHISTORYBindingSource
        Me.TRN_ACCHISTORYDataGridView.Location = New System.Drawing.Point(6, 89)
        Me.TRN_ACCHISTORYDataGridView.Name = "TRN_ACCHISTORYDataGridView"
        Me.TRN_ACCHISTORYDataGridView.RowHeadersWidth = 10
        Me.TRN_ACCHISTORYDataGridView.Size = New System.Drawing.Size(570, 323)
        Me.TRN_ACCHISTORYDataGridView.TabIndex = 10
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "TRANTYPE"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Trn Type"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 60
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "TRAN_CODE"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Cheque#"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 70
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "TRAN_DESC"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Memo"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "TRAN_DATE"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 70
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ACC_AMT"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn16.HeaderText = "Acc Amt"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 80
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "RECONCILED"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "  (R)"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 35
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "RECON_AMT"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn19.HeaderText = "Recon Amt"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 70
        '
        'RECONBAL
        '
        Me.RECONBAL.DataPropertyName = "RECONBAL"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.RECONBAL.DefaultCellStyle = DataGridViewCellStyle5
        Me.RECONBAL.HeaderText = "Recon Bal"
        Me.RECONBAL.Name = "RECONBAL"
        Me.RECONBAL.ReadOnly = True
        Me.RECONBAL.Width = 70
        '
        'TOTAL_AMTLabel1
        '
        Me.TOTAL_AMTLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TOTAL_AMTLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTAL_AMTLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_RECONBindingSource, "TOTAL_AMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTAL_AMTLabel1.Location = New System.Drawing.Point(309, 415)
        Me.TOTAL_AMTLabel1.Name = "TOTAL_AMTLabel1"
        Me.TOTAL_AMTLabel1.Size = New System.Drawing.Size(81, 23)
        Me.TOTAL_AMTLabel1.TabIndex = 12
        Me.TOTAL_AMTLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TOTAL_RECONLabel1
        '
        Me.TOTAL_RECONLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TOTAL_RECONLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTAL_RECONLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_RECONBindingSource, "TOTAL_RECON", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTAL_RECONLabel1.Location = New System.Drawing.Point(496, 418)
        Me.TOTAL_RECONLabel1.Name = "TOTAL_RECONLabel1"
        Me.TOTAL_RECONLabel1.Size = New System.Drawing.Size(70, 23)
        Me.TOTAL_RECONLabel1.TabIndex = 14
        Me.TOTAL_RECONLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RECONNOLabel1
        '
        Me.RECONNOLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RECONNOLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_RECONBindingSource, "RECONNO", True))
        Me.RECONNOLabel1.Location = New System.Drawing.Point(96, 6)
        Me.RECONNOLabel1.Name = "RECONNOLabel1"
        Me.RECONNOLabel1.Size = New System.Drawing.Size(100, 21)
        Me.RECONNOLabel1.TabIndex = 15
        Me.RECONNOLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer1
        '
        Me.Timer1.Interval = 250
        '
        'FmRecon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "40600")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmRecon"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Bank Reconciliation"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSReconDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_RECONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTBANKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_MONTHNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_ACCHISTORYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_ACCHISTORYDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_RECONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSReconDataSet As ZalnoTia.CSReconDataSet
    Friend WithEvents MSTBANKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BANKNOComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ACC_YEARNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ACC_MONTHNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OPEN_AMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CLOSE_AMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TRN_ACCHISTORYDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_ACCHISTORYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TOTAL_RECONLabel1 As System.Windows.Forms.Label
    Friend WithEvents TOTAL_AMTLabel1 As System.Windows.Forms.Label
    Friend WithEvents RECONNOLabel1 As System.Windows.Forms.Label
    Friend WithEvents RECONNODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BANKNODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ACCYEARDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACCMONTHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OPENAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLOSEAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RECONBAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
