<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmGL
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
        Dim JNL_CODELabel As System.Windows.Forms.Label
        Dim JNL_DATELabel As System.Windows.Forms.Label
        Dim ACC_YEARLabel As System.Windows.Forms.Label
        Dim ACC_PERIODLabel As System.Windows.Forms.Label
        Dim CURR_CODELabel As System.Windows.Forms.Label
        Dim CURR_RATELabel As System.Windows.Forms.Label
        Dim JNL_DESCLabel As System.Windows.Forms.Label
        Dim TOTALLabel As System.Windows.Forms.Label
        Dim TOTAL_DIFFLabel As System.Windows.Forms.Label
        Me.components = New System.ComponentModel.Container
        Me.CSGLDataset = New ZalnoTia.CSGLDataset
        Me.TRN_GNLJNLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRN_GNLJNLDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MSTACCOUNTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MSTCURRENCYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.JNLCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JNLDATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JNLDESCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CURRCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JNLAMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRN_GNLJNLDDataGridView = New System.Windows.Forms.DataGridView
        Me.AccCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccNameComboboxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.AccMemoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccDebitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccCreditColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JNL_CODETextBox = New System.Windows.Forms.TextBox
        Me.JNL_DATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.ACC_YEARNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ACC_PERIODNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.CURR_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.CURR_RATETextBox = New System.Windows.Forms.TextBox
        Me.JNL_DESCTextBox = New System.Windows.Forms.TextBox
        Me.TOTAL_DEBITTextBox = New System.Windows.Forms.TextBox
        Me.TOTAL_CREDITTextBox = New System.Windows.Forms.TextBox
        Me.TOTAL_DIFFTextBox = New System.Windows.Forms.TextBox
        JNL_CODELabel = New System.Windows.Forms.Label
        JNL_DATELabel = New System.Windows.Forms.Label
        ACC_YEARLabel = New System.Windows.Forms.Label
        ACC_PERIODLabel = New System.Windows.Forms.Label
        CURR_CODELabel = New System.Windows.Forms.Label
        CURR_RATELabel = New System.Windows.Forms.Label
        JNL_DESCLabel = New System.Windows.Forms.Label
        TOTALLabel = New System.Windows.Forms.Label
        TOTAL_DIFFLabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSGLDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_GNLJNLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_GNLJNLDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTCURRENCYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_GNLJNLDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACC_PERIODNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.EditPage.Controls.Add(JNL_CODELabel)
        Me.EditPage.Controls.Add(Me.JNL_CODETextBox)
        Me.EditPage.Controls.Add(JNL_DATELabel)
        Me.EditPage.Controls.Add(Me.JNL_DATEDateTimePicker)
        Me.EditPage.Controls.Add(ACC_YEARLabel)
        Me.EditPage.Controls.Add(Me.ACC_YEARNumericUpDown)
        Me.EditPage.Controls.Add(ACC_PERIODLabel)
        Me.EditPage.Controls.Add(Me.ACC_PERIODNumericUpDown)
        Me.EditPage.Controls.Add(CURR_CODELabel)
        Me.EditPage.Controls.Add(Me.CURR_CODEComboBox)
        Me.EditPage.Controls.Add(CURR_RATELabel)
        Me.EditPage.Controls.Add(Me.CURR_RATETextBox)
        Me.EditPage.Controls.Add(JNL_DESCLabel)
        Me.EditPage.Controls.Add(Me.JNL_DESCTextBox)
        Me.EditPage.Controls.Add(Me.TRN_GNLJNLDDataGridView)
        Me.EditPage.Controls.Add(TOTALLabel)
        Me.EditPage.Controls.Add(Me.TOTAL_DEBITTextBox)
        Me.EditPage.Controls.Add(Me.TOTAL_CREDITTextBox)
        Me.EditPage.Controls.Add(TOTAL_DIFFLabel)
        Me.EditPage.Controls.Add(Me.TOTAL_DIFFTextBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'JNL_CODELabel
        '
        JNL_CODELabel.AutoSize = True
        JNL_CODELabel.Location = New System.Drawing.Point(13, 11)
        JNL_CODELabel.Name = "JNL_CODELabel"
        JNL_CODELabel.Size = New System.Drawing.Size(64, 13)
        JNL_CODELabel.Text = "Journal# : "
        '
        'JNL_CODETextBox
        '
        Me.JNL_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_GNLJNLBindingSource, "JNL_CODE", True))
        Me.JNL_CODETextBox.Location = New System.Drawing.Point(93, 8)
        Me.JNL_CODETextBox.Name = "JNL_CODETextBox"
        Me.JNL_CODETextBox.Size = New System.Drawing.Size(120, 20)
        Me.JNL_CODETextBox.TabIndex = 0
        '
        'JNL_DATELabel
        '
        JNL_DATELabel.AutoSize = True
        JNL_DATELabel.Location = New System.Drawing.Point(37, 37)
        JNL_DATELabel.Name = "JNL_DATELabel"
        JNL_DATELabel.Size = New System.Drawing.Size(40, 13)
        JNL_DATELabel.Text = "Date : "
        '
        'JNL_DATEDateTimePicker
        '
        Me.JNL_DATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_GNLJNLBindingSource, "JNL_DATE", True))
        Me.JNL_DATEDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.JNL_DATEDateTimePicker.Location = New System.Drawing.Point(93, 34)
        Me.JNL_DATEDateTimePicker.Name = "JNL_DATEDateTimePicker"
        Me.JNL_DATEDateTimePicker.Size = New System.Drawing.Size(120, 20)
        Me.JNL_DATEDateTimePicker.TabIndex = 1
        '
        'ACC_YEARLabel
        '
        ACC_YEARLabel.AutoSize = True
        ACC_YEARLabel.Location = New System.Drawing.Point(40, 63)
        ACC_YEARLabel.Name = "ACC_YEARLabel"
        ACC_YEARLabel.Size = New System.Drawing.Size(37, 13)
        ACC_YEARLabel.Text = "Year : "
        '
        'ACC_YEARNumericUpDown
        '
        Me.ACC_YEARNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_GNLJNLBindingSource, "ACC_YEAR", True))
        Me.ACC_YEARNumericUpDown.Enabled = False
        Me.ACC_YEARNumericUpDown.Location = New System.Drawing.Point(93, 60)
        Me.ACC_YEARNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.ACC_YEARNumericUpDown.Name = "ACC_YEARNumericUpDown"
        Me.ACC_YEARNumericUpDown.Size = New System.Drawing.Size(60, 20)
        Me.ACC_YEARNumericUpDown.TabIndex = 2
        Me.ACC_YEARNumericUpDown.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'ACC_PERIODLabel
        '
        ACC_PERIODLabel.AutoSize = True
        ACC_PERIODLabel.Location = New System.Drawing.Point(160, 63)
        ACC_PERIODLabel.Name = "ACC_PERIODLabel"
        ACC_PERIODLabel.Size = New System.Drawing.Size(46, 13)
        ACC_PERIODLabel.Text = "Period : "
        '
        'ACC_PERIODNumericUpDown
        '
        Me.ACC_PERIODNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_GNLJNLBindingSource, "ACC_PERIOD", True))
        Me.ACC_PERIODNumericUpDown.Location = New System.Drawing.Point(210, 60)
        Me.ACC_PERIODNumericUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.ACC_PERIODNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ACC_PERIODNumericUpDown.Name = "ACC_PERIODNumericUpDown"
        Me.ACC_PERIODNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.ACC_PERIODNumericUpDown.TabIndex = 3
        Me.ACC_PERIODNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CURR_CODELabel
        '
        CURR_CODELabel.AutoSize = True
        CURR_CODELabel.Location = New System.Drawing.Point(290, 11)
        CURR_CODELabel.Name = "CURR_CODELabel"
        CURR_CODELabel.Size = New System.Drawing.Size(58, 13)
        CURR_CODELabel.Text = "Currency : "
        '
        'CURR_CODEComboBox
        '
        Me.CURR_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_GNLJNLBindingSource, "CURR_CODE", True))
        Me.CURR_CODEComboBox.DataSource = Me.MSTCURRENCYBindingSource
        Me.CURR_CODEComboBox.DisplayMember = "CURR_CODE"
        Me.CURR_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CURR_CODEComboBox.FormattingEnabled = True
        Me.CURR_CODEComboBox.Location = New System.Drawing.Point(354, 8)
        Me.CURR_CODEComboBox.Name = "CURR_CODEComboBox"
        Me.CURR_CODEComboBox.Size = New System.Drawing.Size(90, 21)
        Me.CURR_CODEComboBox.TabIndex = 4
        Me.CURR_CODEComboBox.ValueMember = "CURR_CODE"
        '
        'CURR_RATELabel
        '
        CURR_RATELabel.AutoSize = True
        CURR_RATELabel.Location = New System.Drawing.Point(307, 37)
        CURR_RATELabel.Name = "CURR_RATELabel"
        CURR_RATELabel.Size = New System.Drawing.Size(41, 13)
        CURR_RATELabel.Text = "Rate : "
        '
        'CURR_RATETextBox
        '
        Me.CURR_RATETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_GNLJNLBindingSource, "CURR_RATE", True))
        Me.CURR_RATETextBox.Enabled = False
        Me.CURR_RATETextBox.Location = New System.Drawing.Point(354, 34)
        Me.CURR_RATETextBox.Name = "CURR_RATETextBox"
        Me.CURR_RATETextBox.Size = New System.Drawing.Size(90, 20)
        Me.CURR_RATETextBox.TabIndex = 5
        Me.CURR_RATETextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'JNL_DESCLabel
        '
        JNL_DESCLabel.AutoSize = True
        JNL_DESCLabel.Location = New System.Drawing.Point(7, 89)
        JNL_DESCLabel.Name = "JNL_DESCLabel"
        JNL_DESCLabel.Size = New System.Drawing.Size(70, 13)
        JNL_DESCLabel.Text = "Description : "
        '
        'JNL_DESCTextBox
        '
        Me.JNL_DESCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_GNLJNLBindingSource, "JNL_DESC", True))
        Me.JNL_DESCTextBox.Location = New System.Drawing.Point(93, 86)
        Me.JNL_DESCTextBox.Name = "JNL_DESCTextBox"
        Me.JNL_DESCTextBox.Size = New System.Drawing.Size(450, 20)
        Me.JNL_DESCTextBox.TabIndex = 6
        '
        'CSGLDataset
        '
        Me.CSGLDataset.DataSetName = "CSGLDataset"
        Me.CSGLDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TRN_GNLJNLBindingSource
        '
        Me.TRN_GNLJNLBindingSource.DataMember = "TRN_GNLJNL"
        Me.TRN_GNLJNLBindingSource.DataSource = Me.CSGLDataset
        '
        'TRN_GNLJNLDBindingSource
        '
        Me.TRN_GNLJNLDBindingSource.DataSource = Me.TRN_GNLJNLBindingSource
        Me.TRN_GNLJNLDBindingSource.DataMember = "FK_TRN_GNLJNLD_GNLJNLNO"
        '
        'MSTACCOUNTBindingSource
        '
        Me.MSTACCOUNTBindingSource.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource.DataSource = Me.CSGLDataset
        '
        'MSTCURRENCYBindingSource
        '
        Me.MSTCURRENCYBindingSource.DataMember = "MST_CURRENCY"
        Me.MSTCURRENCYBindingSource.DataSource = Me.CSGLDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.JNLCODEDataGridViewTextBoxColumn, Me.JNLDATEDataGridViewTextBoxColumn, Me.JNLDESCDataGridViewTextBoxColumn, Me.CURRCODEDataGridViewTextBoxColumn, Me.JNLAMTDataGridViewTextBoxColumn})
        Me.BrowseGrid.DataSource = Me.TRN_GNLJNLBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'JNLCODEDataGridViewTextBoxColumn
        '
        Me.JNLCODEDataGridViewTextBoxColumn.DataPropertyName = "JNL_CODE"
        Me.JNLCODEDataGridViewTextBoxColumn.HeaderText = "Journal#"
        Me.JNLCODEDataGridViewTextBoxColumn.Name = "JNLCODEDataGridViewTextBoxColumn"
        '
        'JNLDATEDataGridViewTextBoxColumn
        '
        Me.JNLDATEDataGridViewTextBoxColumn.DataPropertyName = "JNL_DATE"
        Me.JNLDATEDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.JNLDATEDataGridViewTextBoxColumn.Name = "JNLDATEDataGridViewTextBoxColumn"
        Me.JNLDATEDataGridViewTextBoxColumn.Width = 80
        '
        'JNLDESCDataGridViewTextBoxColumn
        '
        Me.JNLDESCDataGridViewTextBoxColumn.DataPropertyName = "JNL_DESC"
        Me.JNLDESCDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.JNLDESCDataGridViewTextBoxColumn.Name = "JNLDESCDataGridViewTextBoxColumn"
        Me.JNLDESCDataGridViewTextBoxColumn.Width = 200
        '
        'CURRCODEDataGridViewTextBoxColumn
        '
        Me.CURRCODEDataGridViewTextBoxColumn.DataPropertyName = "CURR_CODE"
        Me.CURRCODEDataGridViewTextBoxColumn.HeaderText = "Currency"
        Me.CURRCODEDataGridViewTextBoxColumn.Name = "CURRCODEDataGridViewTextBoxColumn"
        Me.CURRCODEDataGridViewTextBoxColumn.Width = 60
        '
        'JNLAMTDataGridViewTextBoxColumn
        '
        Me.JNLAMTDataGridViewTextBoxColumn.DataPropertyName = "JNL_AMT"
        Me.JNLAMTDataGridViewTextBoxColumn.DefaultCellStyle.Format = "N2"
        Me.JNLAMTDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.JNLAMTDataGridViewTextBoxColumn.Name = "JNLAMTDataGridViewTextBoxColumn"
        '
        'TRN_GNLJNLDDataGridView
        '
        Me.TRN_GNLJNLDDataGridView.AutoGenerateColumns = False
        Me.TRN_GNLJNLDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AccCodeColumn, Me.AccNameComboboxColumn, Me.AccMemoColumn, Me.AccAmtColumn, Me.AccDebitColumn, Me.AccCreditColumn})
        Me.TRN_GNLJNLDDataGridView.DataSource = Me.TRN_GNLJNLDBindingSource
        Me.TRN_GNLJNLDDataGridView.Location = New System.Drawing.Point(3, 114)
        Me.TRN_GNLJNLDDataGridView.Name = "TRN_GNLJNLDDataGridView"
        Me.TRN_GNLJNLDDataGridView.Size = New System.Drawing.Size(575, 280)
        Me.TRN_GNLJNLDDataGridView.TabIndex = 7
        '
        'AccCodeColumn
        '
        Me.AccCodeColumn.DataPropertyName = "ACC_CODE"
        Me.AccCodeColumn.HeaderText = "Account#"
        Me.AccCodeColumn.Name = "AccCodeColumn"
        Me.AccCodeColumn.Width = 70
        '
        'AccNameComboboxColumn
        '
        Me.AccNameComboboxColumn.DataPropertyName = "ACC_CODE"
        Me.AccNameComboboxColumn.DataSource = Me.MSTACCOUNTBindingSource
        Me.AccNameComboboxColumn.DisplayMember = "ACC_NAME"
        Me.AccNameComboboxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.AccNameComboboxColumn.HeaderText = "Account Name"
        Me.AccNameComboboxColumn.Name = "AccNameComboboxColumn"
        Me.AccNameComboboxColumn.ReadOnly = True
        Me.AccNameComboboxColumn.ValueMember = "ACC_CODE"
        Me.AccNameComboboxColumn.Width = 130
        '
        'AccMemoColumn
        '
        Me.AccMemoColumn.DataPropertyName = "ACC_MEMO"
        Me.AccMemoColumn.HeaderText = "Memo"
        Me.AccMemoColumn.Name = "AccMemoColumn"
        Me.AccMemoColumn.Width = 120
        '
        'AccAmtColumn
        '
        Me.AccAmtColumn.DataPropertyName = "ACC_AMT"
        Me.AccAmtColumn.DefaultCellStyle.Format = "N2"
        Me.AccAmtColumn.HeaderText = "Amount (Dr +, Cr -)"
        Me.AccAmtColumn.Name = "AccAmtColumn"
        Me.AccAmtColumn.Width = 80
        '
        'AccDebitColumn
        '
        Me.AccDebitColumn.DataPropertyName = "ACC_DEBIT"
        Me.AccDebitColumn.DefaultCellStyle.Format = "N2"
        Me.AccDebitColumn.HeaderText = "Debit"
        Me.AccDebitColumn.Name = "AccDebitColumn"
        Me.AccDebitColumn.ReadOnly = True
        Me.AccDebitColumn.Width = 70
        '
        'AccCreditColumn
        '
        Me.AccCreditColumn.DataPropertyName = "ACC_CREDIT"
        Me.AccCreditColumn.DefaultCellStyle.Format = "N2"
        Me.AccCreditColumn.HeaderText = "Credit"
        Me.AccCreditColumn.Name = "AccCreditColumn"
        Me.AccCreditColumn.ReadOnly = True
        Me.AccCreditColumn.Width = 70
        '
        'TOTALLabel
        '
        TOTALLabel.AutoSize = True
        TOTALLabel.Location = New System.Drawing.Point(250, 403)
        TOTALLabel.Name = "TOTALLabel"
        TOTALLabel.Size = New System.Drawing.Size(86, 13)
        TOTALLabel.Text = "Debit / Credit : "
        '
        'TOTAL_DEBITTextBox
        '
        Me.TOTAL_DEBITTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_GNLJNLBindingSource, "TOTAL_DEBIT", True, System.Windows.Forms.DataSourceUpdateMode.Never, Nothing, "N2"))
        Me.TOTAL_DEBITTextBox.Enabled = False
        Me.TOTAL_DEBITTextBox.Location = New System.Drawing.Point(340, 400)
        Me.TOTAL_DEBITTextBox.Name = "TOTAL_DEBITTextBox"
        Me.TOTAL_DEBITTextBox.Size = New System.Drawing.Size(90, 20)
        Me.TOTAL_DEBITTextBox.TabIndex = 8
        Me.TOTAL_DEBITTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TOTAL_CREDITTextBox
        '
        Me.TOTAL_CREDITTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_GNLJNLBindingSource, "TOTAL_CREDIT", True, System.Windows.Forms.DataSourceUpdateMode.Never, Nothing, "N2"))
        Me.TOTAL_CREDITTextBox.Enabled = False
        Me.TOTAL_CREDITTextBox.Location = New System.Drawing.Point(436, 400)
        Me.TOTAL_CREDITTextBox.Name = "TOTAL_CREDITTextBox"
        Me.TOTAL_CREDITTextBox.Size = New System.Drawing.Size(90, 20)
        Me.TOTAL_CREDITTextBox.TabIndex = 9
        Me.TOTAL_CREDITTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TOTAL_DIFFLabel
        '
        TOTAL_DIFFLabel.AutoSize = True
        TOTAL_DIFFLabel.Location = New System.Drawing.Point(269, 429)
        TOTAL_DIFFLabel.Name = "TOTAL_DIFFLabel"
        TOTAL_DIFFLabel.Size = New System.Drawing.Size(67, 13)
        TOTAL_DIFFLabel.Text = "Difference : "
        '
        'TOTAL_DIFFTextBox
        '
        Me.TOTAL_DIFFTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_GNLJNLBindingSource, "TOTAL_DIFF", True, System.Windows.Forms.DataSourceUpdateMode.Never, Nothing, "N2"))
        Me.TOTAL_DIFFTextBox.Enabled = False
        Me.TOTAL_DIFFTextBox.Location = New System.Drawing.Point(436, 426)
        Me.TOTAL_DIFFTextBox.Name = "TOTAL_DIFFTextBox"
        Me.TOTAL_DIFFTextBox.Size = New System.Drawing.Size(90, 20)
        Me.TOTAL_DIFFTextBox.TabIndex = 10
        Me.TOTAL_DIFFTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FmGL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "40500")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmGL"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "General Journal"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSGLDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_GNLJNLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_GNLJNLDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTCURRENCYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_GNLJNLDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_YEARNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACC_PERIODNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CSGLDataset As ZalnoTia.CSGLDataset
    Friend WithEvents TRN_GNLJNLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TRN_GNLJNLDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTACCOUNTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTCURRENCYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents JNLCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JNLDATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JNLDESCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CURRCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JNLAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TRN_GNLJNLDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AccCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccNameComboboxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents AccMemoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccDebitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccCreditColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JNL_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents JNL_DATEDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ACC_YEARNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ACC_PERIODNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents CURR_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CURR_RATETextBox As System.Windows.Forms.TextBox
    Friend WithEvents JNL_DESCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TOTAL_DEBITTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TOTAL_CREDITTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TOTAL_DIFFTextBox As System.Windows.Forms.TextBox

End Class
