<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmBank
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
        Dim BANK_CODELabel As System.Windows.Forms.Label
        Dim BANK_NAMELabel As System.Windows.Forms.Label
        Dim ACC_CODELabel As System.Windows.Forms.Label
        Me.components = New System.ComponentModel.Container
        Me.CSMasterDataset = New ZalnoTia.CSMasterDataset
        Me.MST_BANKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MSTACCOUNTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BANK_CODETextBox = New System.Windows.Forms.TextBox
        Me.BANK_NAMETextBox = New System.Windows.Forms.TextBox
        Me.ACC_CODEComboBox = New System.Windows.Forms.ComboBox
        BANK_CODELabel = New System.Windows.Forms.Label
        BANK_NAMELabel = New System.Windows.Forms.Label
        ACC_CODELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSMasterDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_BANKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.EditPage.Controls.Add(BANK_CODELabel)
        Me.EditPage.Controls.Add(Me.BANK_CODETextBox)
        Me.EditPage.Controls.Add(BANK_NAMELabel)
        Me.EditPage.Controls.Add(Me.BANK_NAMETextBox)
        Me.EditPage.Controls.Add(ACC_CODELabel)
        Me.EditPage.Controls.Add(Me.ACC_CODEComboBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'BANK_CODELabel
        '
        BANK_CODELabel.AutoSize = True
        BANK_CODELabel.Location = New System.Drawing.Point(61, 21)
        BANK_CODELabel.Name = "BANK_CODELabel"
        BANK_CODELabel.Size = New System.Drawing.Size(47, 13)
        BANK_CODELabel.TabIndex = 0
        BANK_CODELabel.Text = "Bank# : "
        '
        'BANK_NAMELabel
        '
        BANK_NAMELabel.AutoSize = True
        BANK_NAMELabel.Location = New System.Drawing.Point(62, 47)
        BANK_NAMELabel.Name = "BANK_NAMELabel"
        BANK_NAMELabel.Size = New System.Drawing.Size(46, 13)
        BANK_NAMELabel.TabIndex = 2
        BANK_NAMELabel.Text = "Name : "
        '
        'ACC_CODELabel
        '
        ACC_CODELabel.AutoSize = True
        ACC_CODELabel.Location = New System.Drawing.Point(50, 73)
        ACC_CODELabel.Name = "ACC_CODELabel"
        ACC_CODELabel.Size = New System.Drawing.Size(58, 13)
        ACC_CODELabel.TabIndex = 4
        ACC_CODELabel.Text = "Account : "
        '
        'CSMasterDataset
        '
        Me.CSMasterDataset.DataSetName = "CSMasterDataset"
        Me.CSMasterDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_BANKBindingSource
        '
        Me.MST_BANKBindingSource.DataMember = "MST_BANK"
        Me.MST_BANKBindingSource.DataSource = Me.CSMasterDataset
        '
        'MSTACCOUNTBindingSource
        '
        Me.MSTACCOUNTBindingSource.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource.DataSource = Me.CSMasterDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.BrowseGrid.DataSource = Me.MST_BANKBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "BANK_CODE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Bank#"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BANK_NAME"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ACC_CODE"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Account#"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'BANK_CODETextBox
        '
        Me.BANK_CODETextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BANK_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_BANKBindingSource, "BANK_CODE", True))
        Me.BANK_CODETextBox.Location = New System.Drawing.Point(114, 18)
        Me.BANK_CODETextBox.Name = "BANK_CODETextBox"
        Me.BANK_CODETextBox.Size = New System.Drawing.Size(89, 20)
        Me.BANK_CODETextBox.TabIndex = 1
        '
        'BANK_NAMETextBox
        '
        Me.BANK_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_BANKBindingSource, "BANK_NAME", True))
        Me.BANK_NAMETextBox.Location = New System.Drawing.Point(114, 44)
        Me.BANK_NAMETextBox.Name = "BANK_NAMETextBox"
        Me.BANK_NAMETextBox.Size = New System.Drawing.Size(300, 20)
        Me.BANK_NAMETextBox.TabIndex = 3
        '
        'ACC_CODEComboBox
        '
        Me.ACC_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_BANKBindingSource, "ACC_CODE", True))
        Me.ACC_CODEComboBox.DataSource = Me.MSTACCOUNTBindingSource
        Me.ACC_CODEComboBox.DisplayMember = "ACC_NAME"
        Me.ACC_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ACC_CODEComboBox.FormattingEnabled = True
        Me.ACC_CODEComboBox.Location = New System.Drawing.Point(114, 70)
        Me.ACC_CODEComboBox.Name = "ACC_CODEComboBox"
        Me.ACC_CODEComboBox.Size = New System.Drawing.Size(300, 21)
        Me.ACC_CODEComboBox.TabIndex = 5
        Me.ACC_CODEComboBox.ValueMember = "ACC_CODE"
        '
        'FmBank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "40200")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmBank"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Bank Setting"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSMasterDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_BANKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MST_BANKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTACCOUNTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSMasterDataset As ZalnoTia.CSMasterDataset
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BANK_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents BANK_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents ACC_CODEComboBox As System.Windows.Forms.ComboBox

End Class
