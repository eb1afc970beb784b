<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmPOSTSL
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
        Dim POSTSLNOLabel As System.Windows.Forms.Label
        Dim TRAN_DATELabel As System.Windows.Forms.Label
        Dim FRWHNOLabel As System.Windows.Forms.Label
        Dim TOWHNOLabel As System.Windows.Forms.Label
        Dim FRDATELabel As System.Windows.Forms.Label
        Dim TODATELabel As System.Windows.Forms.Label
        Dim CASHACCLabel As System.Windows.Forms.Label
        Dim SALESACCLabel As System.Windows.Forms.Label
        Dim DISCACCLabel As System.Windows.Forms.Label
        Dim TAXACCLabel As System.Windows.Forms.Label
        Dim ACC_YEARLabel As System.Windows.Forms.Label
        Dim ACC_PERIODLabel As System.Windows.Forms.Label
        Dim TCASHAMTLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.CSPOSPOSTDataset = New ZalnoTia.CSPOSPOSTDataset
        Me.TRN_POSTSLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FRWHNO = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTWAREHOUSEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TOWHNO = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTWAREHOUSEBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRN_POSTSLDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRN_POSTSLDDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTWAREHOUSEBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CASHAMTColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.POSTSLNOTextBox = New System.Windows.Forms.TextBox
        Me.TRAN_DATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.FRWHNOComboBox = New System.Windows.Forms.ComboBox
        Me.TOWHNOComboBox = New System.Windows.Forms.ComboBox
        Me.FRDATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TODATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.CASHACCComboBox = New System.Windows.Forms.ComboBox
        Me.MSTACCOUNTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SALESACCComboBox = New System.Windows.Forms.ComboBox
        Me.MSTACCOUNTBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DISCACCComboBox = New System.Windows.Forms.ComboBox
        Me.MSTACCOUNTBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAXACCComboBox = New System.Windows.Forms.ComboBox
        Me.MSTACCOUNTBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnGenSales = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.ACC_YEARNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ACC_PERIODNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.TCASHAMTTextBox = New System.Windows.Forms.TextBox
        Me.TOTALSALESTextBox = New System.Windows.Forms.TextBox
        Me.TOTALDISAMTTextBox = New System.Windows.Forms.TextBox
        Me.TOTALTAXAMTTextBox = New System.Windows.Forms.TextBox
        Me.TotalCashTextbox = New System.Windows.Forms.TextBox
        POSTSLNOLabel = New System.Windows.Forms.Label
        TRAN_DATELabel = New System.Windows.Forms.Label
        FRWHNOLabel = New System.Windows.Forms.Label
        TOWHNOLabel = New System.Windows.Forms.Label
        FRDATELabel = New System.Windows.Forms.Label
        TODATELabel = New System.Windows.Forms.Label
        CASHACCLabel = New System.Windows.Forms.Label
        SALESACCLabel = New System.Windows.Forms.Label
        DISCACCLabel = New System.Windows.Forms.Label
        TAXACCLabel = New System.Windows.Forms.Label
        ACC_YEARLabel = New System.Windows.Forms.Label
        ACC_PERIODLabel = New System.Windows.Forms.Label
        TCASHAMTLabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSPOSPOSTDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_POSTSLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTWAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTWAREHOUSEBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_POSTSLDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_POSTSLDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTWAREHOUSEBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_PERIODNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.EditPage.Controls.Add(Me.TotalCashTextbox)
        Me.EditPage.Controls.Add(Me.TOTALTAXAMTTextBox)
        Me.EditPage.Controls.Add(Me.TOTALDISAMTTextBox)
        Me.EditPage.Controls.Add(Me.TOTALSALESTextBox)
        Me.EditPage.Controls.Add(TCASHAMTLabel)
        Me.EditPage.Controls.Add(Me.TCASHAMTTextBox)
        Me.EditPage.Controls.Add(ACC_PERIODLabel)
        Me.EditPage.Controls.Add(Me.ACC_PERIODNumericUpDown)
        Me.EditPage.Controls.Add(ACC_YEARLabel)
        Me.EditPage.Controls.Add(Me.ACC_YEARNumericUpDown)
        Me.EditPage.Controls.Add(Me.Button6)
        Me.EditPage.Controls.Add(Me.Button5)
        Me.EditPage.Controls.Add(Me.Button4)
        Me.EditPage.Controls.Add(Me.Button3)
        Me.EditPage.Controls.Add(Me.Button2)
        Me.EditPage.Controls.Add(Me.Button1)
        Me.EditPage.Controls.Add(Me.btnGenSales)
        Me.EditPage.Controls.Add(TAXACCLabel)
        Me.EditPage.Controls.Add(Me.TAXACCComboBox)
        Me.EditPage.Controls.Add(DISCACCLabel)
        Me.EditPage.Controls.Add(Me.DISCACCComboBox)
        Me.EditPage.Controls.Add(SALESACCLabel)
        Me.EditPage.Controls.Add(Me.SALESACCComboBox)
        Me.EditPage.Controls.Add(CASHACCLabel)
        Me.EditPage.Controls.Add(Me.CASHACCComboBox)
        Me.EditPage.Controls.Add(TODATELabel)
        Me.EditPage.Controls.Add(Me.TODATEDateTimePicker)
        Me.EditPage.Controls.Add(FRDATELabel)
        Me.EditPage.Controls.Add(Me.FRDATEDateTimePicker)
        Me.EditPage.Controls.Add(TOWHNOLabel)
        Me.EditPage.Controls.Add(Me.TOWHNOComboBox)
        Me.EditPage.Controls.Add(FRWHNOLabel)
        Me.EditPage.Controls.Add(Me.FRWHNOComboBox)
        Me.EditPage.Controls.Add(TRAN_DATELabel)
        Me.EditPage.Controls.Add(Me.TRAN_DATEDateTimePicker)
        Me.EditPage.Controls.Add(POSTSLNOLabel)
        Me.EditPage.Controls.Add(Me.POSTSLNOTextBox)
        Me.EditPage.Controls.Add(Me.TRN_POSTSLDDataGridView)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'POSTSLNOLabel
        '
        POSTSLNOLabel.AutoSize = True
        POSTSLNOLabel.Location = New System.Drawing.Point(43, 12)
        POSTSLNOLabel.Name = "POSTSLNOLabel"
        POSTSLNOLabel.Size = New System.Drawing.Size(49, 13)
        POSTSLNOLabel.TabIndex = 1
        POSTSLNOLabel.Text = "Serial# : "
        '
        'TRAN_DATELabel
        '
        TRAN_DATELabel.AutoSize = True
        TRAN_DATELabel.Location = New System.Drawing.Point(53, 35)
        TRAN_DATELabel.Name = "TRAN_DATELabel"
        TRAN_DATELabel.Size = New System.Drawing.Size(39, 13)
        TRAN_DATELabel.TabIndex = 3
        TRAN_DATELabel.Text = "Date : "
        '
        'FRWHNOLabel
        '
        FRWHNOLabel.AutoSize = True
        FRWHNOLabel.Location = New System.Drawing.Point(311, 35)
        FRWHNOLabel.Name = "FRWHNOLabel"
        FRWHNOLabel.Size = New System.Drawing.Size(70, 13)
        FRWHNOLabel.TabIndex = 5
        FRWHNOLabel.Text = "From Outlet : "
        '
        'TOWHNOLabel
        '
        TOWHNOLabel.AutoSize = True
        TOWHNOLabel.Location = New System.Drawing.Point(321, 57)
        TOWHNOLabel.Name = "TOWHNOLabel"
        TOWHNOLabel.Size = New System.Drawing.Size(60, 13)
        TOWHNOLabel.TabIndex = 7
        TOWHNOLabel.Text = "To Outlet : "
        '
        'FRDATELabel
        '
        FRDATELabel.AutoSize = True
        FRDATELabel.Location = New System.Drawing.Point(319, 81)
        FRDATELabel.Name = "FRDATELabel"
        FRDATELabel.Size = New System.Drawing.Size(62, 13)
        FRDATELabel.TabIndex = 9
        FRDATELabel.Text = "From Date :"
        '
        'TODATELabel
        '
        TODATELabel.AutoSize = True
        TODATELabel.Location = New System.Drawing.Point(329, 104)
        TODATELabel.Name = "TODATELabel"
        TODATELabel.Size = New System.Drawing.Size(52, 13)
        TODATELabel.TabIndex = 11
        TODATELabel.Text = "To Date :"
        '
        'CASHACCLabel
        '
        CASHACCLabel.AutoSize = True
        CASHACCLabel.Location = New System.Drawing.Point(9, 57)
        CASHACCLabel.Name = "CASHACCLabel"
        CASHACCLabel.Size = New System.Drawing.Size(83, 13)
        CASHACCLabel.TabIndex = 13
        CASHACCLabel.Text = "Cash Account : "
        '
        'SALESACCLabel
        '
        SALESACCLabel.AutoSize = True
        SALESACCLabel.Location = New System.Drawing.Point(7, 81)
        SALESACCLabel.Name = "SALESACCLabel"
        SALESACCLabel.Size = New System.Drawing.Size(85, 13)
        SALESACCLabel.TabIndex = 15
        SALESACCLabel.Text = "Sales Account : "
        '
        'DISCACCLabel
        '
        DISCACCLabel.AutoSize = True
        DISCACCLabel.Location = New System.Drawing.Point(280, 12)
        DISCACCLabel.Name = "DISCACCLabel"
        DISCACCLabel.Size = New System.Drawing.Size(101, 13)
        DISCACCLabel.TabIndex = 17
        DISCACCLabel.Text = "Discount Account : "
        '
        'TAXACCLabel
        '
        TAXACCLabel.AutoSize = True
        TAXACCLabel.Location = New System.Drawing.Point(15, 104)
        TAXACCLabel.Name = "TAXACCLabel"
        TAXACCLabel.Size = New System.Drawing.Size(77, 13)
        TAXACCLabel.TabIndex = 19
        TAXACCLabel.Text = "Tax Account : "
        '
        'ACC_YEARLabel
        '
        ACC_YEARLabel.AutoSize = True
        ACC_YEARLabel.Location = New System.Drawing.Point(24, 128)
        ACC_YEARLabel.Name = "ACC_YEARLabel"
        ACC_YEARLabel.Size = New System.Drawing.Size(68, 13)
        ACC_YEARLabel.TabIndex = 67
        ACC_YEARLabel.Text = "Acc Period : "
        '
        'ACC_PERIODLabel
        '
        ACC_PERIODLabel.AutoSize = True
        ACC_PERIODLabel.Location = New System.Drawing.Point(174, 128)
        ACC_PERIODLabel.Name = "ACC_PERIODLabel"
        ACC_PERIODLabel.Size = New System.Drawing.Size(12, 13)
        ACC_PERIODLabel.TabIndex = 68
        ACC_PERIODLabel.Text = "/"
        '
        'TCASHAMTLabel
        '
        TCASHAMTLabel.AutoSize = True
        TCASHAMTLabel.Location = New System.Drawing.Point(320, 129)
        TCASHAMTLabel.Name = "TCASHAMTLabel"
        TCASHAMTLabel.Size = New System.Drawing.Size(61, 13)
        TCASHAMTLabel.TabIndex = 69
        TCASHAMTLabel.Text = "Cash Amt : "
        '
        'CSPOSPOSTDataset
        '
        Me.CSPOSPOSTDataset.DataSetName = "CSPOSPOSTDataset"
        Me.CSPOSPOSTDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TRN_POSTSLBindingSource
        '
        Me.TRN_POSTSLBindingSource.DataMember = "TRN_POSTSL"
        Me.TRN_POSTSLBindingSource.DataSource = Me.CSPOSPOSTDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.FRWHNO, Me.TOWHNO, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.BrowseGrid.DataSource = Me.TRN_POSTSLBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.RowHeadersWidth = 20
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 415)
        Me.BrowseGrid.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "POSTSLNO"
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "Serial#"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'FRWHNO
        '
        Me.FRWHNO.DataPropertyName = "FRWHNO"
        Me.FRWHNO.DataSource = Me.MSTWAREHOUSEBindingSource
        Me.FRWHNO.DisplayMember = "WH_NAME"
        Me.FRWHNO.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.FRWHNO.HeaderText = "From Outlet(s)"
        Me.FRWHNO.Name = "FRWHNO"
        Me.FRWHNO.ReadOnly = True
        Me.FRWHNO.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FRWHNO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.FRWHNO.ValueMember = "WHNO"
        Me.FRWHNO.Width = 120
        '
        'MSTWAREHOUSEBindingSource
        '
        Me.MSTWAREHOUSEBindingSource.DataMember = "MST_WAREHOUSE"
        Me.MSTWAREHOUSEBindingSource.DataSource = Me.CSPOSPOSTDataset
        '
        'TOWHNO
        '
        Me.TOWHNO.DataPropertyName = "TOWHNO"
        Me.TOWHNO.DataSource = Me.MSTWAREHOUSEBindingSource1
        Me.TOWHNO.DisplayMember = "WH_NAME"
        Me.TOWHNO.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.TOWHNO.HeaderText = "To Outlet(s)"
        Me.TOWHNO.Name = "TOWHNO"
        Me.TOWHNO.ReadOnly = True
        Me.TOWHNO.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TOWHNO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.TOWHNO.ValueMember = "WHNO"
        Me.TOWHNO.Width = 120
        '
        'MSTWAREHOUSEBindingSource1
        '
        Me.MSTWAREHOUSEBindingSource1.DataMember = "MST_WAREHOUSE"
        Me.MSTWAREHOUSEBindingSource1.DataSource = Me.CSPOSPOSTDataset
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TRAN_DATE"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "FRDATE"
        Me.DataGridViewTextBoxColumn5.HeaderText = "From Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "TODATE"
        Me.DataGridViewTextBoxColumn6.HeaderText = "To Date"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'TRN_POSTSLDBindingSource
        '
        Me.TRN_POSTSLDBindingSource.DataSource = Me.TRN_POSTSLBindingSource
        Me.TRN_POSTSLDBindingSource.DataMember = "FK_TRN_POSTSLD_TRN_POSTSL"
        '
        'TRN_POSTSLDDataGridView
        '
        Me.TRN_POSTSLDDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TRN_POSTSLDDataGridView.AutoGenerateColumns = False
        Me.TRN_POSTSLDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.CASHAMTColumn, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.TRN_POSTSLDDataGridView.DataSource = Me.TRN_POSTSLDBindingSource
        Me.TRN_POSTSLDDataGridView.Location = New System.Drawing.Point(8, 151)
        Me.TRN_POSTSLDDataGridView.Name = "TRN_POSTSLDDataGridView"
        Me.TRN_POSTSLDDataGridView.RowHeadersWidth = 20
        Me.TRN_POSTSLDDataGridView.Size = New System.Drawing.Size(570, 268)
        Me.TRN_POSTSLDDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "WHNO"
        Me.DataGridViewTextBoxColumn9.DataSource = Me.MSTWAREHOUSEBindingSource2
        Me.DataGridViewTextBoxColumn9.DisplayMember = "WH_NAME"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Outlet(s)"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn9.ValueMember = "WHNO"
        Me.DataGridViewTextBoxColumn9.Width = 120
        '
        'MSTWAREHOUSEBindingSource2
        '
        Me.MSTWAREHOUSEBindingSource2.DataMember = "MST_WAREHOUSE"
        Me.MSTWAREHOUSEBindingSource2.DataSource = Me.CSPOSPOSTDataset
        '
        'CASHAMTColumn
        '
        Me.CASHAMTColumn.DataPropertyName = "CASHAMT"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.CASHAMTColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.CASHAMTColumn.HeaderText = "Cash Amt"
        Me.CASHAMTColumn.Name = "CASHAMTColumn"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "SALESAMT"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn10.HeaderText = "Sales (BF Disc, Tx)"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 120
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "DISCAMT"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn11.HeaderText = "Discount Amt"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "TAXAMT"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn12.HeaderText = "Tax Amt"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'POSTSLNOTextBox
        '
        Me.POSTSLNOTextBox.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.POSTSLNOTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POSTSLNOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSTSLBindingSource, "POSTSLNO", True))
        Me.POSTSLNOTextBox.Location = New System.Drawing.Point(94, 9)
        Me.POSTSLNOTextBox.Name = "POSTSLNOTextBox"
        Me.POSTSLNOTextBox.Size = New System.Drawing.Size(100, 20)
        Me.POSTSLNOTextBox.TabIndex = 2
        '
        'TRAN_DATEDateTimePicker
        '
        Me.TRAN_DATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_POSTSLBindingSource, "TRAN_DATE", True))
        Me.TRAN_DATEDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TRAN_DATEDateTimePicker.Location = New System.Drawing.Point(94, 32)
        Me.TRAN_DATEDateTimePicker.Name = "TRAN_DATEDateTimePicker"
        Me.TRAN_DATEDateTimePicker.Size = New System.Drawing.Size(99, 20)
        Me.TRAN_DATEDateTimePicker.TabIndex = 4
        '
        'FRWHNOComboBox
        '
        Me.FRWHNOComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_POSTSLBindingSource, "FRWHNO", True))
        Me.FRWHNOComboBox.DataSource = Me.MSTWAREHOUSEBindingSource
        Me.FRWHNOComboBox.DisplayMember = "WH_NAME"
        Me.FRWHNOComboBox.FormattingEnabled = True
        Me.FRWHNOComboBox.Location = New System.Drawing.Point(384, 31)
        Me.FRWHNOComboBox.Name = "FRWHNOComboBox"
        Me.FRWHNOComboBox.Size = New System.Drawing.Size(168, 21)
        Me.FRWHNOComboBox.TabIndex = 6
        Me.FRWHNOComboBox.ValueMember = "WHNO"
        '
        'TOWHNOComboBox
        '
        Me.TOWHNOComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_POSTSLBindingSource, "TOWHNO", True))
        Me.TOWHNOComboBox.DataSource = Me.MSTWAREHOUSEBindingSource1
        Me.TOWHNOComboBox.DisplayMember = "WH_NAME"
        Me.TOWHNOComboBox.FormattingEnabled = True
        Me.TOWHNOComboBox.Location = New System.Drawing.Point(384, 54)
        Me.TOWHNOComboBox.Name = "TOWHNOComboBox"
        Me.TOWHNOComboBox.Size = New System.Drawing.Size(168, 21)
        Me.TOWHNOComboBox.TabIndex = 8
        Me.TOWHNOComboBox.ValueMember = "WHNO"
        '
        'FRDATEDateTimePicker
        '
        Me.FRDATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_POSTSLBindingSource, "FRDATE", True))
        Me.FRDATEDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FRDATEDateTimePicker.Location = New System.Drawing.Point(384, 79)
        Me.FRDATEDateTimePicker.Name = "FRDATEDateTimePicker"
        Me.FRDATEDateTimePicker.Size = New System.Drawing.Size(92, 20)
        Me.FRDATEDateTimePicker.TabIndex = 10
        '
        'TODATEDateTimePicker
        '
        Me.TODATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_POSTSLBindingSource, "TODATE", True))
        Me.TODATEDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TODATEDateTimePicker.Location = New System.Drawing.Point(384, 102)
        Me.TODATEDateTimePicker.Name = "TODATEDateTimePicker"
        Me.TODATEDateTimePicker.Size = New System.Drawing.Size(92, 20)
        Me.TODATEDateTimePicker.TabIndex = 12
        '
        'CASHACCComboBox
        '
        Me.CASHACCComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_POSTSLBindingSource, "CASHACC", True))
        Me.CASHACCComboBox.DataSource = Me.MSTACCOUNTBindingSource
        Me.CASHACCComboBox.DisplayMember = "ACC_NAME"
        Me.CASHACCComboBox.FormattingEnabled = True
        Me.CASHACCComboBox.Location = New System.Drawing.Point(94, 54)
        Me.CASHACCComboBox.Name = "CASHACCComboBox"
        Me.CASHACCComboBox.Size = New System.Drawing.Size(176, 21)
        Me.CASHACCComboBox.TabIndex = 14
        Me.CASHACCComboBox.ValueMember = "ACC_CODE"
        '
        'MSTACCOUNTBindingSource
        '
        Me.MSTACCOUNTBindingSource.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource.DataSource = Me.CSPOSPOSTDataset
        Me.MSTACCOUNTBindingSource.Filter = "ACC_TYPE=2"
        '
        'SALESACCComboBox
        '
        Me.SALESACCComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_POSTSLBindingSource, "SALESACC", True))
        Me.SALESACCComboBox.DataSource = Me.MSTACCOUNTBindingSource1
        Me.SALESACCComboBox.DisplayMember = "ACC_NAME"
        Me.SALESACCComboBox.FormattingEnabled = True
        Me.SALESACCComboBox.Location = New System.Drawing.Point(94, 78)
        Me.SALESACCComboBox.Name = "SALESACCComboBox"
        Me.SALESACCComboBox.Size = New System.Drawing.Size(176, 21)
        Me.SALESACCComboBox.TabIndex = 16
        Me.SALESACCComboBox.ValueMember = "ACC_CODE"
        '
        'MSTACCOUNTBindingSource1
        '
        Me.MSTACCOUNTBindingSource1.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource1.DataSource = Me.CSPOSPOSTDataset
        Me.MSTACCOUNTBindingSource1.Filter = "ACC_TYPE=6"
        '
        'DISCACCComboBox
        '
        Me.DISCACCComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_POSTSLBindingSource, "DISCACC", True))
        Me.DISCACCComboBox.DataSource = Me.MSTACCOUNTBindingSource3
        Me.DISCACCComboBox.DisplayMember = "ACC_NAME"
        Me.DISCACCComboBox.FormattingEnabled = True
        Me.DISCACCComboBox.Location = New System.Drawing.Point(384, 8)
        Me.DISCACCComboBox.Name = "DISCACCComboBox"
        Me.DISCACCComboBox.Size = New System.Drawing.Size(168, 21)
        Me.DISCACCComboBox.TabIndex = 18
        Me.DISCACCComboBox.ValueMember = "ACC_CODE"
        '
        'MSTACCOUNTBindingSource3
        '
        Me.MSTACCOUNTBindingSource3.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource3.DataSource = Me.CSPOSPOSTDataset
        Me.MSTACCOUNTBindingSource3.Filter = "(ACC_TYPE=6) OR (ACC_TYPE=7)"
        '
        'TAXACCComboBox
        '
        Me.TAXACCComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_POSTSLBindingSource, "TAXACC", True))
        Me.TAXACCComboBox.DataSource = Me.MSTACCOUNTBindingSource2
        Me.TAXACCComboBox.DisplayMember = "ACC_NAME"
        Me.TAXACCComboBox.FormattingEnabled = True
        Me.TAXACCComboBox.Location = New System.Drawing.Point(94, 101)
        Me.TAXACCComboBox.Name = "TAXACCComboBox"
        Me.TAXACCComboBox.Size = New System.Drawing.Size(176, 21)
        Me.TAXACCComboBox.TabIndex = 20
        Me.TAXACCComboBox.ValueMember = "ACC_CODE"
        '
        'MSTACCOUNTBindingSource2
        '
        Me.MSTACCOUNTBindingSource2.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource2.DataSource = Me.CSPOSPOSTDataset
        Me.MSTACCOUNTBindingSource2.Filter = "ACC_TYPE=4"
        '
        'btnGenSales
        '
        Me.btnGenSales.Location = New System.Drawing.Point(478, 78)
        Me.btnGenSales.Name = "btnGenSales"
        Me.btnGenSales.Size = New System.Drawing.Size(100, 44)
        Me.btnGenSales.TabIndex = 21
        Me.btnGenSales.Text = "Generate Sales Summary"
        Me.btnGenSales.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(271, 54)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 20)
        Me.Button1.TabIndex = 62
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(271, 78)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(25, 20)
        Me.Button2.TabIndex = 63
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(271, 101)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(25, 20)
        Me.Button3.TabIndex = 64
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(553, 8)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 20)
        Me.Button4.TabIndex = 65
        Me.Button4.Text = "..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(553, 31)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(25, 20)
        Me.Button5.TabIndex = 66
        Me.Button5.Text = "..."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(553, 54)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(25, 20)
        Me.Button6.TabIndex = 67
        Me.Button6.Text = "..."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ACC_YEARNumericUpDown
        '
        Me.ACC_YEARNumericUpDown.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ACC_YEARNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_POSTSLBindingSource, "ACC_YEAR", True))
        Me.ACC_YEARNumericUpDown.Enabled = False
        Me.ACC_YEARNumericUpDown.Location = New System.Drawing.Point(92, 125)
        Me.ACC_YEARNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Name = "ACC_YEARNumericUpDown"
        Me.ACC_YEARNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ACC_YEARNumericUpDown.Size = New System.Drawing.Size(77, 20)
        Me.ACC_YEARNumericUpDown.TabIndex = 68
        Me.ACC_YEARNumericUpDown.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'ACC_PERIODNumericUpDown
        '
        Me.ACC_PERIODNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_POSTSLBindingSource, "ACC_PERIOD", True))
        Me.ACC_PERIODNumericUpDown.Location = New System.Drawing.Point(192, 125)
        Me.ACC_PERIODNumericUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.ACC_PERIODNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ACC_PERIODNumericUpDown.Name = "ACC_PERIODNumericUpDown"
        Me.ACC_PERIODNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ACC_PERIODNumericUpDown.Size = New System.Drawing.Size(77, 20)
        Me.ACC_PERIODNumericUpDown.TabIndex = 69
        Me.ACC_PERIODNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TCASHAMTTextBox
        '
        Me.TCASHAMTTextBox.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TCASHAMTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCASHAMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSTSLBindingSource, "TCASHAMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TCASHAMTTextBox.Enabled = False
        Me.TCASHAMTTextBox.Location = New System.Drawing.Point(384, 126)
        Me.TCASHAMTTextBox.Name = "TCASHAMTTextBox"
        Me.TCASHAMTTextBox.Size = New System.Drawing.Size(92, 20)
        Me.TCASHAMTTextBox.TabIndex = 70
        Me.TCASHAMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TOTALSALESTextBox
        '
        Me.TOTALSALESTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TOTALSALESTextBox.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TOTALSALESTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTALSALESTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSTSLBindingSource, "TOTALSALES", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTALSALESTextBox.Enabled = False
        Me.TOTALSALESTextBox.Location = New System.Drawing.Point(252, 424)
        Me.TOTALSALESTextBox.Name = "TOTALSALESTextBox"
        Me.TOTALSALESTextBox.Size = New System.Drawing.Size(107, 20)
        Me.TOTALSALESTextBox.TabIndex = 71
        Me.TOTALSALESTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TOTALDISAMTTextBox
        '
        Me.TOTALDISAMTTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TOTALDISAMTTextBox.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TOTALDISAMTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTALDISAMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSTSLBindingSource, "TOTALDISC", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTALDISAMTTextBox.Enabled = False
        Me.TOTALDISAMTTextBox.Location = New System.Drawing.Point(362, 424)
        Me.TOTALDISAMTTextBox.Name = "TOTALDISAMTTextBox"
        Me.TOTALDISAMTTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TOTALDISAMTTextBox.TabIndex = 72
        Me.TOTALDISAMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TOTALTAXAMTTextBox
        '
        Me.TOTALTAXAMTTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TOTALTAXAMTTextBox.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TOTALTAXAMTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTALTAXAMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSTSLBindingSource, "TOTALTAX", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTALTAXAMTTextBox.Enabled = False
        Me.TOTALTAXAMTTextBox.Location = New System.Drawing.Point(465, 424)
        Me.TOTALTAXAMTTextBox.Name = "TOTALTAXAMTTextBox"
        Me.TOTALTAXAMTTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TOTALTAXAMTTextBox.TabIndex = 73
        Me.TOTALTAXAMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalCashTextbox
        '
        Me.TotalCashTextbox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalCashTextbox.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TotalCashTextbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalCashTextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSTSLBindingSource, "TOTALCASH", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TotalCashTextbox.Enabled = False
        Me.TotalCashTextbox.Location = New System.Drawing.Point(148, 424)
        Me.TotalCashTextbox.Name = "TotalCashTextbox"
        Me.TotalCashTextbox.Size = New System.Drawing.Size(100, 20)
        Me.TotalCashTextbox.TabIndex = 74
        Me.TotalCashTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FmPOSTSL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "91070")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmPOSTSL"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Post Sales to Account"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSPOSPOSTDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_POSTSLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTWAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTWAREHOUSEBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_POSTSLDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_POSTSLDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTWAREHOUSEBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_PERIODNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MSTWAREHOUSEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTWAREHOUSEBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TRN_POSTSLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSPOSPOSTDataset As ZalnoTia.CSPOSPOSTDataset
    Friend WithEvents DISCACCComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SALESACCComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CASHACCComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TODATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FRDATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TOWHNOComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FRWHNOComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TRAN_DATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents POSTSLNOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TRN_POSTSLDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_POSTSLDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAXACCComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btnGenSales As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents MSTACCOUNTBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents MSTACCOUNTBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MSTACCOUNTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTACCOUNTBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents MSTWAREHOUSEBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents ACC_PERIODNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ACC_YEARNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TCASHAMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TOTALTAXAMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TOTALDISAMTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TOTALSALESTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FRWHNO As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents TOWHNO As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalCashTextbox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CASHAMTColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
