<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmSecurity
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
        Dim ROLE_NAMELabel As System.Windows.Forms.Label
        Dim UsersLabel As System.Windows.Forms.Label
        Dim RightsLabel As System.Windows.Forms.Label
        Me.CSSystemDBDataset = New ZalnoTia.CSSystemDBDataset
        Me.MST_ROLESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MST_USERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MST_ROLEFORMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MST_FORMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.ROLENODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ROLENAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ROLE_NAMETextBox = New System.Windows.Forms.TextBox
        Me.MST_USERDataGridView = New System.Windows.Forms.DataGridView
        Me.USERIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MST_ROLEFORMDataGridView = New System.Windows.Forms.DataGridView
        Me.FORMNODataGridViewComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ALLOWADDDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ALLOWEDTDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ALLOWDELDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ALLOWPRNDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        ROLE_NAMELabel = New System.Windows.Forms.Label
        UsersLabel = New System.Windows.Forms.Label
        RightsLabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSSystemDBDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ROLESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_USERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ROLEFORMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_FORMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_USERDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ROLEFORMDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.EditPage.Controls.Add(ROLE_NAMELabel)
        Me.EditPage.Controls.Add(Me.ROLE_NAMETextBox)
        Me.EditPage.Controls.Add(UsersLabel)
        Me.EditPage.Controls.Add(Me.MST_USERDataGridView)
        Me.EditPage.Controls.Add(RightsLabel)
        Me.EditPage.Controls.Add(Me.MST_ROLEFORMDataGridView)
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'CSSystemDBDataset
        '
        Me.CSSystemDBDataset.DataSetName = "CSSystemDBDataset"
        Me.CSSystemDBDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_ROLESBindingSource
        '
        Me.MST_ROLESBindingSource.DataMember = "MST_ROLES"
        Me.MST_ROLESBindingSource.DataSource = Me.CSSystemDBDataset
        '
        'MST_USERBindingSource
        '
        Me.MST_USERBindingSource.DataSource = Me.MST_ROLESBindingSource
        Me.MST_USERBindingSource.DataMember = "FK_MST_ROLES_MST_USER"
        '
        'MST_ROLEFORMBindingSource
        '
        Me.MST_ROLEFORMBindingSource.DataSource = Me.MST_ROLESBindingSource
        Me.MST_ROLEFORMBindingSource.DataMember = "FK_MST_ROLEFORM_MST_ROLES"
        '
        'MST_FORMSBindingSource
        '
        Me.MST_FORMSBindingSource.DataMember = "MST_FORMS"
        Me.MST_FORMSBindingSource.DataSource = Me.CSSystemDBDataset
        '
        'ROLE_NAMELabel
        '
        ROLE_NAMELabel.AutoSize = True
        ROLE_NAMELabel.Location = New System.Drawing.Point(14, 14)
        ROLE_NAMELabel.Name = "ROLE_NAMELabel"
        ROLE_NAMELabel.Size = New System.Drawing.Size(44, 13)
        ROLE_NAMELabel.TabIndex = 0
        ROLE_NAMELabel.Text = "Role : "
        '
        'UsersLabel
        '
        UsersLabel.AutoSize = True
        UsersLabel.Location = New System.Drawing.Point(14, 42)
        UsersLabel.Name = "UsersLabel"
        UsersLabel.Size = New System.Drawing.Size(174, 13)
        UsersLabel.TabIndex = 2
        UsersLabel.Text = "Users (Windows login) :"
        '
        'RightsLabel
        '
        RightsLabel.AutoSize = True
        RightsLabel.Location = New System.Drawing.Point(14, 184)
        RightsLabel.Name = "RightsLabel"
        RightsLabel.Size = New System.Drawing.Size(200, 13)
        RightsLabel.TabIndex = 4
        RightsLabel.Text = "Screens of the role and their rights :"
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ROLENODataGridViewTextBoxColumn, Me.ROLENAMEDataGridViewTextBoxColumn})
        Me.BrowseGrid.DataSource = Me.MST_ROLESBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'ROLENODataGridViewTextBoxColumn
        '
        Me.ROLENODataGridViewTextBoxColumn.DataPropertyName = "ROLENO"
        Me.ROLENODataGridViewTextBoxColumn.HeaderText = "Role#"
        Me.ROLENODataGridViewTextBoxColumn.Name = "ROLENODataGridViewTextBoxColumn"
        Me.ROLENODataGridViewTextBoxColumn.ReadOnly = True
        '
        'ROLENAMEDataGridViewTextBoxColumn
        '
        Me.ROLENAMEDataGridViewTextBoxColumn.DataPropertyName = "ROLE_NAME"
        Me.ROLENAMEDataGridViewTextBoxColumn.HeaderText = "Role"
        Me.ROLENAMEDataGridViewTextBoxColumn.Name = "ROLENAMEDataGridViewTextBoxColumn"
        Me.ROLENAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ROLENAMEDataGridViewTextBoxColumn.Width = 250
        '
        'ROLE_NAMETextBox
        '
        Me.ROLE_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ROLESBindingSource, "ROLE_NAME", True))
        Me.ROLE_NAMETextBox.Location = New System.Drawing.Point(114, 11)
        Me.ROLE_NAMETextBox.Name = "ROLE_NAMETextBox"
        Me.ROLE_NAMETextBox.Size = New System.Drawing.Size(250, 20)
        Me.ROLE_NAMETextBox.TabIndex = 1
        '
        'MST_USERDataGridView
        '
        Me.MST_USERDataGridView.AutoGenerateColumns = False
        Me.MST_USERDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MST_USERDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.USERIDDataGridViewTextBoxColumn})
        Me.MST_USERDataGridView.DataSource = Me.MST_USERBindingSource
        Me.MST_USERDataGridView.Location = New System.Drawing.Point(17, 58)
        Me.MST_USERDataGridView.Name = "MST_USERDataGridView"
        Me.MST_USERDataGridView.Size = New System.Drawing.Size(550, 118)
        Me.MST_USERDataGridView.TabIndex = 3
        '
        'USERIDDataGridViewTextBoxColumn
        '
        Me.USERIDDataGridViewTextBoxColumn.DataPropertyName = "USERID"
        Me.USERIDDataGridViewTextBoxColumn.HeaderText = "User ID"
        Me.USERIDDataGridViewTextBoxColumn.MaxInputLength = 50
        Me.USERIDDataGridViewTextBoxColumn.Name = "USERIDDataGridViewTextBoxColumn"
        Me.USERIDDataGridViewTextBoxColumn.Width = 250
        '
        'MST_ROLEFORMDataGridView
        '
        Me.MST_ROLEFORMDataGridView.AutoGenerateColumns = False
        Me.MST_ROLEFORMDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MST_ROLEFORMDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FORMNODataGridViewComboBoxColumn, Me.ALLOWADDDataGridViewCheckBoxColumn, Me.ALLOWEDTDataGridViewCheckBoxColumn, Me.ALLOWDELDataGridViewCheckBoxColumn, Me.ALLOWPRNDataGridViewCheckBoxColumn})
        Me.MST_ROLEFORMDataGridView.DataSource = Me.MST_ROLEFORMBindingSource
        Me.MST_ROLEFORMDataGridView.Location = New System.Drawing.Point(17, 200)
        Me.MST_ROLEFORMDataGridView.Name = "MST_ROLEFORMDataGridView"
        Me.MST_ROLEFORMDataGridView.Size = New System.Drawing.Size(550, 240)
        Me.MST_ROLEFORMDataGridView.TabIndex = 5
        '
        'FORMNODataGridViewComboBoxColumn
        '
        Me.FORMNODataGridViewComboBoxColumn.DataPropertyName = "FORMNO"
        Me.FORMNODataGridViewComboBoxColumn.DataSource = Me.MST_FORMSBindingSource
        Me.FORMNODataGridViewComboBoxColumn.DisplayMember = "FORM_NAME"
        Me.FORMNODataGridViewComboBoxColumn.HeaderText = "Screen"
        Me.FORMNODataGridViewComboBoxColumn.Name = "FORMNODataGridViewComboBoxColumn"
        Me.FORMNODataGridViewComboBoxColumn.ValueMember = "FORMNO"
        Me.FORMNODataGridViewComboBoxColumn.Width = 230
        '
        'ALLOWADDDataGridViewCheckBoxColumn
        '
        Me.ALLOWADDDataGridViewCheckBoxColumn.DataPropertyName = "ALLOW_ADD"
        Me.ALLOWADDDataGridViewCheckBoxColumn.HeaderText = "Add"
        Me.ALLOWADDDataGridViewCheckBoxColumn.Name = "ALLOWADDDataGridViewCheckBoxColumn"
        Me.ALLOWADDDataGridViewCheckBoxColumn.Width = 60
        '
        'ALLOWEDTDataGridViewCheckBoxColumn
        '
        Me.ALLOWEDTDataGridViewCheckBoxColumn.DataPropertyName = "ALLOW_EDT"
        Me.ALLOWEDTDataGridViewCheckBoxColumn.HeaderText = "Edit"
        Me.ALLOWEDTDataGridViewCheckBoxColumn.Name = "ALLOWEDTDataGridViewCheckBoxColumn"
        Me.ALLOWEDTDataGridViewCheckBoxColumn.Width = 60
        '
        'ALLOWDELDataGridViewCheckBoxColumn
        '
        Me.ALLOWDELDataGridViewCheckBoxColumn.DataPropertyName = "ALLOW_DEL"
        Me.ALLOWDELDataGridViewCheckBoxColumn.HeaderText = "Delete"
        Me.ALLOWDELDataGridViewCheckBoxColumn.Name = "ALLOWDELDataGridViewCheckBoxColumn"
        Me.ALLOWDELDataGridViewCheckBoxColumn.Width = 60
        '
        'ALLOWPRNDataGridViewCheckBoxColumn
        '
        Me.ALLOWPRNDataGridViewCheckBoxColumn.DataPropertyName = "ALLOW_PRN"
        Me.ALLOWPRNDataGridViewCheckBoxColumn.HeaderText = "Print"
        Me.ALLOWPRNDataGridViewCheckBoxColumn.Name = "ALLOWPRNDataGridViewCheckBoxColumn"
        Me.ALLOWPRNDataGridViewCheckBoxColumn.Width = 60
        '
        'FmSecurity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.Name = "FmSecurity"
        Me.Text = "Security Settings"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSSystemDBDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ROLESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_USERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ROLEFORMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_FORMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_USERDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ROLEFORMDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CSSystemDBDataset As ZalnoTia.CSSystemDBDataset
    Friend WithEvents MST_ROLESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MST_USERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MST_ROLEFORMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MST_FORMSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ROLENODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROLENAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROLE_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents MST_USERDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents USERIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MST_ROLEFORMDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FORMNODataGridViewComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ALLOWADDDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ALLOWEDTDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ALLOWDELDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ALLOWPRNDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
