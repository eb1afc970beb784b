<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmItemType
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
        Dim ITEM_TYPE_NOLabel As System.Windows.Forms.Label
        Dim ITEM_TYPE_NAMELabel As System.Windows.Forms.Label
        Dim IS_SERVICELabel As System.Windows.Forms.Label
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.ITEMTYPENODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ITEMTYPENAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ISSERVICEDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.MST_ITEM_TYPEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CSAccInvDataset = New ZalnoTia.CSAccInvDataset
        Me.ITEM_TYPE_NOTextBox = New System.Windows.Forms.TextBox
        Me.ITEM_TYPE_NAMETextBox = New System.Windows.Forms.TextBox
        Me.IS_SERVICECheckBox = New System.Windows.Forms.CheckBox
        ITEM_TYPE_NOLabel = New System.Windows.Forms.Label
        ITEM_TYPE_NAMELabel = New System.Windows.Forms.Label
        IS_SERVICELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ITEM_TYPEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.EditPage.Controls.Add(IS_SERVICELabel)
        Me.EditPage.Controls.Add(Me.IS_SERVICECheckBox)
        Me.EditPage.Controls.Add(ITEM_TYPE_NAMELabel)
        Me.EditPage.Controls.Add(Me.ITEM_TYPE_NAMETextBox)
        Me.EditPage.Controls.Add(ITEM_TYPE_NOLabel)
        Me.EditPage.Controls.Add(Me.ITEM_TYPE_NOTextBox)
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'ITEM_TYPE_NOLabel
        '
        ITEM_TYPE_NOLabel.AutoSize = True
        ITEM_TYPE_NOLabel.Location = New System.Drawing.Point(59, 14)
        ITEM_TYPE_NOLabel.Name = "ITEM_TYPE_NOLabel"
        ITEM_TYPE_NOLabel.Size = New System.Drawing.Size(49, 13)
        ITEM_TYPE_NOLabel.TabIndex = 0
        ITEM_TYPE_NOLabel.Text = "Serial# : "
        '
        'ITEM_TYPE_NAMELabel
        '
        ITEM_TYPE_NAMELabel.AutoSize = True
        ITEM_TYPE_NAMELabel.Location = New System.Drawing.Point(14, 41)
        ITEM_TYPE_NAMELabel.Name = "ITEM_TYPE_NAMELabel"
        ITEM_TYPE_NAMELabel.Size = New System.Drawing.Size(94, 13)
        ITEM_TYPE_NAMELabel.TabIndex = 2
        ITEM_TYPE_NAMELabel.Text = "Item Type Name : "
        '
        'IS_SERVICELabel
        '
        IS_SERVICELabel.AutoSize = True
        IS_SERVICELabel.Location = New System.Drawing.Point(56, 69)
        IS_SERVICELabel.Name = "IS_SERVICELabel"
        IS_SERVICELabel.Size = New System.Drawing.Size(52, 13)
        IS_SERVICELabel.TabIndex = 4
        IS_SERVICELabel.Text = "Service : "
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ITEMTYPENODataGridViewTextBoxColumn, Me.ITEMTYPENAMEDataGridViewTextBoxColumn, Me.ISSERVICEDataGridViewCheckBoxColumn})
        Me.BrowseGrid.DataSource = Me.MST_ITEM_TYPEBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'ITEMTYPENODataGridViewTextBoxColumn
        '
        Me.ITEMTYPENODataGridViewTextBoxColumn.DataPropertyName = "ITEM_TYPE_NO"
        Me.ITEMTYPENODataGridViewTextBoxColumn.HeaderText = "Serial#"
        Me.ITEMTYPENODataGridViewTextBoxColumn.Name = "ITEMTYPENODataGridViewTextBoxColumn"
        Me.ITEMTYPENODataGridViewTextBoxColumn.ReadOnly = True
        '
        'ITEMTYPENAMEDataGridViewTextBoxColumn
        '
        Me.ITEMTYPENAMEDataGridViewTextBoxColumn.DataPropertyName = "ITEM_TYPE_NAME"
        Me.ITEMTYPENAMEDataGridViewTextBoxColumn.HeaderText = "Item Type Name"
        Me.ITEMTYPENAMEDataGridViewTextBoxColumn.Name = "ITEMTYPENAMEDataGridViewTextBoxColumn"
        Me.ITEMTYPENAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ITEMTYPENAMEDataGridViewTextBoxColumn.Width = 150
        '
        'ISSERVICEDataGridViewCheckBoxColumn
        '
        Me.ISSERVICEDataGridViewCheckBoxColumn.DataPropertyName = "IS_SERVICE"
        Me.ISSERVICEDataGridViewCheckBoxColumn.HeaderText = "Type Service"
        Me.ISSERVICEDataGridViewCheckBoxColumn.Name = "ISSERVICEDataGridViewCheckBoxColumn"
        Me.ISSERVICEDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'MST_ITEM_TYPEBindingSource
        '
        Me.MST_ITEM_TYPEBindingSource.DataMember = "MST_ITEM_TYPE"
        Me.MST_ITEM_TYPEBindingSource.DataSource = Me.CSAccInvDataset
        '
        'CSAccInvDataset
        '
        Me.CSAccInvDataset.DataSetName = "CSAccInvDataset"
        Me.CSAccInvDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ITEM_TYPE_NOTextBox
        '
        Me.ITEM_TYPE_NOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITEM_TYPEBindingSource, "ITEM_TYPE_NO", True))
        Me.ITEM_TYPE_NOTextBox.Enabled = False
        Me.ITEM_TYPE_NOTextBox.Location = New System.Drawing.Point(114, 11)
        Me.ITEM_TYPE_NOTextBox.Name = "ITEM_TYPE_NOTextBox"
        Me.ITEM_TYPE_NOTextBox.Size = New System.Drawing.Size(86, 20)
        Me.ITEM_TYPE_NOTextBox.TabIndex = 1
        '
        'ITEM_TYPE_NAMETextBox
        '
        Me.ITEM_TYPE_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITEM_TYPEBindingSource, "ITEM_TYPE_NAME", True))
        Me.ITEM_TYPE_NAMETextBox.Location = New System.Drawing.Point(114, 38)
        Me.ITEM_TYPE_NAMETextBox.Name = "ITEM_TYPE_NAMETextBox"
        Me.ITEM_TYPE_NAMETextBox.Size = New System.Drawing.Size(187, 20)
        Me.ITEM_TYPE_NAMETextBox.TabIndex = 3
        '
        'IS_SERVICECheckBox
        '
        Me.IS_SERVICECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MST_ITEM_TYPEBindingSource, "IS_SERVICE", True))
        Me.IS_SERVICECheckBox.Location = New System.Drawing.Point(114, 64)
        Me.IS_SERVICECheckBox.Name = "IS_SERVICECheckBox"
        Me.IS_SERVICECheckBox.Size = New System.Drawing.Size(104, 24)
        Me.IS_SERVICECheckBox.TabIndex = 5
        '
        'FmItemType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "80100")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmItemType"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Item Type"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ITEM_TYPEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ITEMTYPENODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITEMTYPENAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ISSERVICEDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MST_ITEM_TYPEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSAccInvDataset As ZalnoTia.CSAccInvDataset
    Friend WithEvents IS_SERVICECheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ITEM_TYPE_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents ITEM_TYPE_NOTextBox As System.Windows.Forms.TextBox
End Class
