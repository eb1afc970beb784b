<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmInvClass2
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
        Me.CSAccInvDataset = New ZalnoTia.CSAccInvDataset
        Me.MST_CLASS2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CLASS2_CODETextBox = New System.Windows.Forms.TextBox
        Me.CLASS2_NAMETextBox = New System.Windows.Forms.TextBox
        Dim CLASS2_CODELabel As System.Windows.Forms.Label
        Dim CLASS2_NAMELabel As System.Windows.Forms.Label
        CLASS2_CODELabel = New System.Windows.Forms.Label
        CLASS2_NAMELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_CLASS2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.EditPage.Controls.Add(CLASS2_NAMELabel)
        Me.EditPage.Controls.Add(Me.CLASS2_NAMETextBox)
        Me.EditPage.Controls.Add(CLASS2_CODELabel)
        Me.EditPage.Controls.Add(Me.CLASS2_CODETextBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'CLASS2_CODELabel
        '
        CLASS2_CODELabel.AutoSize = True
        CLASS2_CODELabel.Location = New System.Drawing.Point(40, 22)
        CLASS2_CODELabel.Name = "CLASS2_CODELabel"
        CLASS2_CODELabel.Size = New System.Drawing.Size(54, 13)
        CLASS2_CODELabel.TabIndex = 0
        CLASS2_CODELabel.Text = "Class2# : "
        '
        'CLASS2_NAMELabel
        '
        CLASS2_NAMELabel.AutoSize = True
        CLASS2_NAMELabel.Location = New System.Drawing.Point(16, 53)
        CLASS2_NAMELabel.Name = "CLASS2_NAMELabel"
        CLASS2_NAMELabel.Size = New System.Drawing.Size(78, 13)
        CLASS2_NAMELabel.TabIndex = 2
        CLASS2_NAMELabel.Text = "Class2 Name : "
        '
        'CSAccInvDataset
        '
        Me.CSAccInvDataset.DataSetName = "CSAccInvDataset"
        Me.CSAccInvDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_CLASS2BindingSource
        '
        Me.MST_CLASS2BindingSource.DataMember = "MST_CLASS2"
        Me.MST_CLASS2BindingSource.DataSource = Me.CSAccInvDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.BrowseGrid.DataSource = Me.MST_CLASS2BindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 415)
        Me.BrowseGrid.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CLASS2_CODE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Class2#"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CLASS2_NAME"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Class2 Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'CLASS2_CODETextBox
        '
        Me.CLASS2_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CLASS2BindingSource, "CLASS2_CODE", True))
        Me.CLASS2_CODETextBox.Location = New System.Drawing.Point(96, 19)
        Me.CLASS2_CODETextBox.Name = "CLASS2_CODETextBox"
        Me.CLASS2_CODETextBox.Size = New System.Drawing.Size(100, 20)
        Me.CLASS2_CODETextBox.TabIndex = 1
        '
        'CLASS2_NAMETextBox
        '
        Me.CLASS2_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CLASS2BindingSource, "CLASS2_NAME", True))
        Me.CLASS2_NAMETextBox.Location = New System.Drawing.Point(96, 50)
        Me.CLASS2_NAMETextBox.Name = "CLASS2_NAMETextBox"
        Me.CLASS2_NAMETextBox.Size = New System.Drawing.Size(313, 20)
        Me.CLASS2_NAMETextBox.TabIndex = 3
        '
        'FmInvClass2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "81300")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmInvClass2"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Class 2"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_CLASS2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MST_CLASS2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSAccInvDataset As ZalnoTia.CSAccInvDataset
    Friend WithEvents CLASS2_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents CLASS2_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
