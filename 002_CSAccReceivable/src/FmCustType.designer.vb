<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmCustType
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
        Dim CUSTTYPE_CODELabel As System.Windows.Forms.Label
        Dim CUSTTYPE_NAMELabel As System.Windows.Forms.Label
        Me.CSMasterDataset = New ZalnoTia.CSMasterDataset
        Me.MST_CUSTTYPEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CUSTTYPE_CODETextBox = New System.Windows.Forms.TextBox
        Me.CUSTTYPE_NAMETextBox = New System.Windows.Forms.TextBox
        CUSTTYPE_CODELabel = New System.Windows.Forms.Label
        CUSTTYPE_NAMELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSMasterDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_CUSTTYPEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.EditPage.Controls.Add(CUSTTYPE_CODELabel)
        Me.EditPage.Controls.Add(Me.CUSTTYPE_CODETextBox)
        Me.EditPage.Controls.Add(CUSTTYPE_NAMELabel)
        Me.EditPage.Controls.Add(Me.CUSTTYPE_NAMETextBox)
        '
        'btnOKCancelPanel
        '
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'CUSTTYPE_CODELabel
        '
        CUSTTYPE_CODELabel.AutoSize = True
        CUSTTYPE_CODELabel.Location = New System.Drawing.Point(38, 18)
        CUSTTYPE_CODELabel.Name = "CUSTTYPE_CODELabel"
        CUSTTYPE_CODELabel.Size = New System.Drawing.Size(74, 13)
        CUSTTYPE_CODELabel.TabIndex = 0
        CUSTTYPE_CODELabel.Text = "Cust. Type# : "
        '
        'CUSTTYPE_NAMELabel
        '
        CUSTTYPE_NAMELabel.AutoSize = True
        CUSTTYPE_NAMELabel.Location = New System.Drawing.Point(14, 44)
        CUSTTYPE_NAMELabel.Name = "CUSTTYPE_NAMELabel"
        CUSTTYPE_NAMELabel.Size = New System.Drawing.Size(98, 13)
        CUSTTYPE_NAMELabel.TabIndex = 2
        CUSTTYPE_NAMELabel.Text = "Cust. Type Name : "
        '
        'CSMasterDataset
        '
        Me.CSMasterDataset.DataSetName = "CSMasterDataset"
        Me.CSMasterDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_CUSTTYPEBindingSource
        '
        Me.MST_CUSTTYPEBindingSource.DataMember = "MST_CUSTTYPE"
        Me.MST_CUSTTYPEBindingSource.DataSource = Me.CSMasterDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.BrowseGrid.DataSource = Me.MST_CUSTTYPEBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CUSTTYPE_CODE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Cust. Type#"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CUSTTYPE_NAME"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Cust. Type Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'CUSTTYPE_CODETextBox
        '
        Me.CUSTTYPE_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTTYPEBindingSource, "CUSTTYPE_CODE", True))
        Me.CUSTTYPE_CODETextBox.Location = New System.Drawing.Point(121, 15)
        Me.CUSTTYPE_CODETextBox.Name = "CUSTTYPE_CODETextBox"
        Me.CUSTTYPE_CODETextBox.Size = New System.Drawing.Size(84, 20)
        Me.CUSTTYPE_CODETextBox.TabIndex = 1
        '
        'CUSTTYPE_NAMETextBox
        '
        Me.CUSTTYPE_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTTYPEBindingSource, "CUSTTYPE_NAME", True))
        Me.CUSTTYPE_NAMETextBox.Location = New System.Drawing.Point(121, 41)
        Me.CUSTTYPE_NAMETextBox.Name = "CUSTTYPE_NAMETextBox"
        Me.CUSTTYPE_NAMETextBox.Size = New System.Drawing.Size(443, 20)
        Me.CUSTTYPE_NAMETextBox.TabIndex = 3
        '
        'FmCustType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "50100")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmCustType"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Customer Type"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSMasterDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_CUSTTYPEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MST_CUSTTYPEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSMasterDataset As ZalnoTia.CSMasterDataset
    Friend WithEvents CUSTTYPE_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents CUSTTYPE_NAMETextBox As System.Windows.Forms.TextBox

End Class
