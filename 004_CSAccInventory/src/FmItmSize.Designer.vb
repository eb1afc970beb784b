Imports ZalnoTia
Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmItmSize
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
        Dim SIZE_CODELabel As System.Windows.Forms.Label
        Dim SIZE_NAMELabel As System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.SIZECODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SIZENAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MST_ITMSIZEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CSAccInvDataset = New ZalnoTia.CSAccInvDataset
        Me.SIZE_CODETextBox = New System.Windows.Forms.TextBox
        Me.SIZE_NAMETextBox = New System.Windows.Forms.TextBox
        SIZE_CODELabel = New System.Windows.Forms.Label
        SIZE_NAMELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ITMSIZEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BrowsePage
        '
        Me.BrowsePage.Controls.Add(Me.DataGridView1)
        Me.BrowsePage.Controls.SetChildIndex(Me.DataGridView1, 0)
        Me.BrowsePage.Controls.SetChildIndex(Me.btnOKCancelPanel, 0)
        '
        'EditPage
        '
        Me.EditPage.Controls.Add(SIZE_NAMELabel)
        Me.EditPage.Controls.Add(Me.SIZE_NAMETextBox)
        Me.EditPage.Controls.Add(SIZE_CODELabel)
        Me.EditPage.Controls.Add(Me.SIZE_CODETextBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'SIZE_CODELabel
        '
        SIZE_CODELabel.AutoSize = True
        SIZE_CODELabel.Location = New System.Drawing.Point(41, 22)
        SIZE_CODELabel.Name = "SIZE_CODELabel"
        SIZE_CODELabel.Size = New System.Drawing.Size(43, 13)
        SIZE_CODELabel.TabIndex = 0
        SIZE_CODELabel.Text = "Size# : "
        '
        'SIZE_NAMELabel
        '
        SIZE_NAMELabel.AutoSize = True
        SIZE_NAMELabel.Location = New System.Drawing.Point(17, 51)
        SIZE_NAMELabel.Name = "SIZE_NAMELabel"
        SIZE_NAMELabel.Size = New System.Drawing.Size(67, 13)
        SIZE_NAMELabel.TabIndex = 2
        SIZE_NAMELabel.Text = "Size Name : "
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SIZECODEDataGridViewTextBoxColumn, Me.SIZENAMEDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.MST_ITMSIZEBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(578, 444)
        Me.DataGridView1.TabIndex = 5
        '
        'SIZECODEDataGridViewTextBoxColumn
        '
        Me.SIZECODEDataGridViewTextBoxColumn.DataPropertyName = "SIZE_CODE"
        Me.SIZECODEDataGridViewTextBoxColumn.HeaderText = "Size#"
        Me.SIZECODEDataGridViewTextBoxColumn.Name = "SIZECODEDataGridViewTextBoxColumn"
        Me.SIZECODEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SIZENAMEDataGridViewTextBoxColumn
        '
        Me.SIZENAMEDataGridViewTextBoxColumn.DataPropertyName = "SIZE_NAME"
        Me.SIZENAMEDataGridViewTextBoxColumn.HeaderText = "Size Name"
        Me.SIZENAMEDataGridViewTextBoxColumn.Name = "SIZENAMEDataGridViewTextBoxColumn"
        Me.SIZENAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SIZENAMEDataGridViewTextBoxColumn.Width = 200
        '
        'MST_ITMSIZEBindingSource
        '
        Me.MST_ITMSIZEBindingSource.DataMember = "MST_ITMSIZE"
        Me.MST_ITMSIZEBindingSource.DataSource = Me.CSAccInvDataset
        '
        'CSAccInvDataset
        '
        Me.CSAccInvDataset.DataSetName = "CSAccInvDataset"
        Me.CSAccInvDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SIZE_CODETextBox
        '
        Me.SIZE_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITMSIZEBindingSource, "SIZE_CODE", True))
        Me.SIZE_CODETextBox.Location = New System.Drawing.Point(88, 19)
        Me.SIZE_CODETextBox.Name = "SIZE_CODETextBox"
        Me.SIZE_CODETextBox.Size = New System.Drawing.Size(89, 20)
        Me.SIZE_CODETextBox.TabIndex = 1
        '
        'SIZE_NAMETextBox
        '
        Me.SIZE_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITMSIZEBindingSource, "SIZE_NAME", True))
        Me.SIZE_NAMETextBox.Location = New System.Drawing.Point(88, 48)
        Me.SIZE_NAMETextBox.Name = "SIZE_NAMETextBox"
        Me.SIZE_NAMETextBox.Size = New System.Drawing.Size(182, 20)
        Me.SIZE_NAMETextBox.TabIndex = 3
        '
        'FmItmSize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "81100")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmItmSize"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Size"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ITMSIZEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents SIZE_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents MST_ITMSIZEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSAccInvDataset As ZalnoTia.CSAccInvDataset
    Friend WithEvents SIZE_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents SIZECODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SIZENAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
