<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmTax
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
        Dim TAX_CODELabel1 As System.Windows.Forms.Label
        Dim TAX_NAMELabel1 As System.Windows.Forms.Label
        Dim TAX_RATELabel1 As System.Windows.Forms.Label
        Dim TAX_ACCLabel1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CSMasterDataset = New ZalnoTia.CSMasterDataset()
        Me.MST_TAXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MST_TAXDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.MSTACCOUNTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAX_CODETextBox = New System.Windows.Forms.TextBox()
        Me.TAX_NAMETextBox = New System.Windows.Forms.TextBox()
        Me.TAX_RATETextBox = New System.Windows.Forms.TextBox()
        Me.TAX_ACCComboBox = New System.Windows.Forms.ComboBox()
        Me.btnTax = New System.Windows.Forms.Button()
        TAX_CODELabel1 = New System.Windows.Forms.Label()
        TAX_NAMELabel1 = New System.Windows.Forms.Label()
        TAX_RATELabel1 = New System.Windows.Forms.Label()
        TAX_ACCLabel1 = New System.Windows.Forms.Label()
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSMasterDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_TAXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_TAXDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BrowsePage
        '
        Me.BrowsePage.Controls.Add(Me.MST_TAXDataGridView)
        Me.BrowsePage.Controls.SetChildIndex(Me.MST_TAXDataGridView, 0)
        Me.BrowsePage.Controls.SetChildIndex(Me.btnOKCancelPanel, 0)
        '
        'EditPage
        '
        Me.EditPage.Controls.Add(Me.btnTax)
        Me.EditPage.Controls.Add(TAX_CODELabel1)
        Me.EditPage.Controls.Add(Me.TAX_CODETextBox)
        Me.EditPage.Controls.Add(TAX_NAMELabel1)
        Me.EditPage.Controls.Add(Me.TAX_NAMETextBox)
        Me.EditPage.Controls.Add(TAX_RATELabel1)
        Me.EditPage.Controls.Add(Me.TAX_RATETextBox)
        Me.EditPage.Controls.Add(TAX_ACCLabel1)
        Me.EditPage.Controls.Add(Me.TAX_ACCComboBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'TAX_CODELabel1
        '
        TAX_CODELabel1.AutoSize = True
        TAX_CODELabel1.Location = New System.Drawing.Point(38, 19)
        TAX_CODELabel1.Name = "TAX_CODELabel"
        TAX_CODELabel1.Size = New System.Drawing.Size(41, 13)
        TAX_CODELabel1.TabIndex = 0
        TAX_CODELabel1.Text = "Tax# : "
        '
        'TAX_NAMELabel1
        '
        TAX_NAMELabel1.AutoSize = True
        TAX_NAMELabel1.Location = New System.Drawing.Point(14, 45)
        TAX_NAMELabel1.Name = "TAX_NAMELabel"
        TAX_NAMELabel1.Size = New System.Drawing.Size(65, 13)
        TAX_NAMELabel1.TabIndex = 2
        TAX_NAMELabel1.Text = "Tax Name : "
        '
        'TAX_RATELabel1
        '
        TAX_RATELabel1.AutoSize = True
        TAX_RATELabel1.Location = New System.Drawing.Point(19, 71)
        TAX_RATELabel1.Name = "TAX_RATELabel"
        TAX_RATELabel1.Size = New System.Drawing.Size(60, 13)
        TAX_RATELabel1.TabIndex = 4
        TAX_RATELabel1.Text = "Tax Rate : "
        '
        'TAX_ACCLabel1
        '
        TAX_ACCLabel1.AutoSize = True
        TAX_ACCLabel1.Location = New System.Drawing.Point(23, 97)
        TAX_ACCLabel1.Name = "TAX_ACCLabel"
        TAX_ACCLabel1.Size = New System.Drawing.Size(56, 13)
        TAX_ACCLabel1.TabIndex = 6
        TAX_ACCLabel1.Text = "Tax Acc : "
        '
        'CSMasterDataset
        '
        Me.CSMasterDataset.DataSetName = "CSMasterDataset"
        Me.CSMasterDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_TAXBindingSource
        '
        Me.MST_TAXBindingSource.DataMember = "MST_TAX"
        Me.MST_TAXBindingSource.DataSource = Me.CSMasterDataset
        '
        'MST_TAXDataGridView
        '
        Me.MST_TAXDataGridView.AllowUserToAddRows = False
        Me.MST_TAXDataGridView.AllowUserToDeleteRows = False
        Me.MST_TAXDataGridView.AutoGenerateColumns = False
        Me.MST_TAXDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.MST_TAXDataGridView.DataSource = Me.MST_TAXBindingSource
        Me.MST_TAXDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MST_TAXDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.MST_TAXDataGridView.Name = "MST_TAXDataGridView"
        Me.MST_TAXDataGridView.ReadOnly = True
        Me.MST_TAXDataGridView.Size = New System.Drawing.Size(578, 444)
        Me.MST_TAXDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "TAX_CODE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Tax#"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TAX_NAME"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Tax Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 170
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TAX_RATE"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn3.HeaderText = "Tax Rate"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "TAX_ACC"
        Me.DataGridViewTextBoxColumn4.DataSource = Me.MSTACCOUNTBindingSource
        Me.DataGridViewTextBoxColumn4.DisplayMember = "ACC_NAME"
        Me.DataGridViewTextBoxColumn4.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn4.HeaderText = "Tax Account"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn4.ValueMember = "ACC_CODE"
        Me.DataGridViewTextBoxColumn4.Width = 170
        '
        'MSTACCOUNTBindingSource
        '
        Me.MSTACCOUNTBindingSource.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource.DataSource = GetType(ZalnoTia.CSMasterDataset)
        '
        'TAX_CODETextBox
        '
        Me.TAX_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_TAXBindingSource, "TAX_CODE", True))
        Me.TAX_CODETextBox.Location = New System.Drawing.Point(85, 16)
        Me.TAX_CODETextBox.Name = "TAX_CODETextBox"
        Me.TAX_CODETextBox.Size = New System.Drawing.Size(91, 20)
        Me.TAX_CODETextBox.TabIndex = 1
        '
        'TAX_NAMETextBox
        '
        Me.TAX_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_TAXBindingSource, "TAX_NAME", True))
        Me.TAX_NAMETextBox.Location = New System.Drawing.Point(85, 42)
        Me.TAX_NAMETextBox.Name = "TAX_NAMETextBox"
        Me.TAX_NAMETextBox.Size = New System.Drawing.Size(199, 20)
        Me.TAX_NAMETextBox.TabIndex = 3
        '
        'TAX_RATETextBox
        '
        Me.TAX_RATETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_TAXBindingSource, "TAX_RATE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TAX_RATETextBox.Location = New System.Drawing.Point(85, 68)
        Me.TAX_RATETextBox.Name = "TAX_RATETextBox"
        Me.TAX_RATETextBox.Size = New System.Drawing.Size(91, 20)
        Me.TAX_RATETextBox.TabIndex = 5
        Me.TAX_RATETextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAX_ACCComboBox
        '
        Me.TAX_ACCComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_TAXBindingSource, "TAX_ACC", True))
        Me.TAX_ACCComboBox.DataSource = Me.MSTACCOUNTBindingSource
        Me.TAX_ACCComboBox.DisplayMember = "ACC_NAME"
        Me.TAX_ACCComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TAX_ACCComboBox.FormattingEnabled = True
        Me.TAX_ACCComboBox.Location = New System.Drawing.Point(85, 94)
        Me.TAX_ACCComboBox.Name = "TAX_ACCComboBox"
        Me.TAX_ACCComboBox.Size = New System.Drawing.Size(173, 21)
        Me.TAX_ACCComboBox.TabIndex = 7
        Me.TAX_ACCComboBox.ValueMember = "ACC_CODE"
        '
        'btnTax
        '
        Me.btnTax.Location = New System.Drawing.Point(259, 94)
        Me.btnTax.Name = "btnTax"
        Me.btnTax.Size = New System.Drawing.Size(25, 20)
        Me.btnTax.TabIndex = 9
        Me.btnTax.Text = "..."
        Me.btnTax.UseVisualStyleBackColor = True
        '
        'FmTax
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "50300")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmTax"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Tax setup"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSMasterDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_TAXBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_TAXDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MST_TAXDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MST_TAXBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSMasterDataset As ZalnoTia.CSMasterDataset
    Friend WithEvents MSTACCOUNTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAX_CODETextBox As TextBox
    Friend WithEvents TAX_NAMETextBox As TextBox
    Friend WithEvents TAX_RATETextBox As System.Windows.Forms.TextBox
    Friend WithEvents TAX_ACCComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btnTax As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
