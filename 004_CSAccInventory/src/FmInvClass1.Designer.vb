<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmInvClass1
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
        Me.MST_CLASS1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CLASS1_CODETextBox = New System.Windows.Forms.TextBox
        Me.CLASS1_NAMETextBox = New System.Windows.Forms.TextBox
        Dim CLASS1_CODELabel As System.Windows.Forms.Label
        Dim CLASS1_NAMELabel As System.Windows.Forms.Label
        CLASS1_CODELabel = New System.Windows.Forms.Label
        CLASS1_NAMELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_CLASS1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.EditPage.Controls.Add(CLASS1_NAMELabel)
        Me.EditPage.Controls.Add(Me.CLASS1_NAMETextBox)
        Me.EditPage.Controls.Add(CLASS1_CODELabel)
        Me.EditPage.Controls.Add(Me.CLASS1_CODETextBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'CLASS1_CODELabel
        '
        CLASS1_CODELabel.AutoSize = True
        CLASS1_CODELabel.Location = New System.Drawing.Point(40, 22)
        CLASS1_CODELabel.Name = "CLASS1_CODELabel"
        CLASS1_CODELabel.Size = New System.Drawing.Size(54, 13)
        CLASS1_CODELabel.TabIndex = 0
        CLASS1_CODELabel.Text = "Class1# : "
        '
        'CLASS1_NAMELabel
        '
        CLASS1_NAMELabel.AutoSize = True
        CLASS1_NAMELabel.Location = New System.Drawing.Point(16, 53)
        CLASS1_NAMELabel.Name = "CLASS1_NAMELabel"
        CLASS1_NAMELabel.Size = New System.Drawing.Size(78, 13)
        CLASS1_NAMELabel.TabIndex = 2
        CLASS1_NAMELabel.Text = "Class1 Name : "
        '
        'CSAccInvDataset
        '
        Me.CSAccInvDataset.DataSetName = "CSAccInvDataset"
        Me.CSAccInvDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_CLASS1BindingSource
        '
        Me.MST_CLASS1BindingSource.DataMember = "MST_CLASS1"
        Me.MST_CLASS1BindingSource.DataSource = Me.CSAccInvDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.BrowseGrid.DataSource = Me.MST_CLASS1BindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 415)
        Me.BrowseGrid.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CLASS1_CODE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Class1#"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CLASS1_NAME"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Class1 Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'CLASS1_CODETextBox
        '
        Me.CLASS1_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CLASS1BindingSource, "CLASS1_CODE", True))
        Me.CLASS1_CODETextBox.Location = New System.Drawing.Point(96, 19)
        Me.CLASS1_CODETextBox.Name = "CLASS1_CODETextBox"
        Me.CLASS1_CODETextBox.Size = New System.Drawing.Size(100, 20)
        Me.CLASS1_CODETextBox.TabIndex = 1
        '
        'CLASS1_NAMETextBox
        '
        Me.CLASS1_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CLASS1BindingSource, "CLASS1_NAME", True))
        Me.CLASS1_NAMETextBox.Location = New System.Drawing.Point(96, 50)
        Me.CLASS1_NAMETextBox.Name = "CLASS1_NAMETextBox"
        Me.CLASS1_NAMETextBox.Size = New System.Drawing.Size(313, 20)
        Me.CLASS1_NAMETextBox.TabIndex = 3
        '
        'FmInvClass1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "81200")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmInvClass1"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Class 1"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_CLASS1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MST_CLASS1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSAccInvDataset As ZalnoTia.CSAccInvDataset
    Friend WithEvents CLASS1_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents CLASS1_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
