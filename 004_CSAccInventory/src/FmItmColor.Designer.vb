<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmItmColor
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.COLORCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLORNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MST_ITMCOLORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CSAccInvDataset = New ZalnoTia.CSAccInvDataset
        Me.COLOR_CODETextBox = New System.Windows.Forms.TextBox
        Me.COLOR_NAMETextBox = New System.Windows.Forms.TextBox
        Dim COLOR_CODELabel As System.Windows.Forms.Label
        Dim COLOR_NAMELabel As System.Windows.Forms.Label
        COLOR_CODELabel = New System.Windows.Forms.Label
        COLOR_NAMELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ITMCOLORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.EditPage.Controls.Add(COLOR_NAMELabel)
        Me.EditPage.Controls.Add(Me.COLOR_NAMETextBox)
        Me.EditPage.Controls.Add(COLOR_CODELabel)
        Me.EditPage.Controls.Add(Me.COLOR_CODETextBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'COLOR_CODELabel
        '
        COLOR_CODELabel.AutoSize = True
        COLOR_CODELabel.Location = New System.Drawing.Point(42, 19)
        COLOR_CODELabel.Name = "COLOR_CODELabel"
        COLOR_CODELabel.Size = New System.Drawing.Size(47, 13)
        COLOR_CODELabel.TabIndex = 0
        COLOR_CODELabel.Text = "Color# : "
        '
        'COLOR_NAMELabel
        '
        COLOR_NAMELabel.AutoSize = True
        COLOR_NAMELabel.Location = New System.Drawing.Point(18, 47)
        COLOR_NAMELabel.Name = "COLOR_NAMELabel"
        COLOR_NAMELabel.Size = New System.Drawing.Size(71, 13)
        COLOR_NAMELabel.TabIndex = 2
        COLOR_NAMELabel.Text = "Color Name : "
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COLORCODEDataGridViewTextBoxColumn, Me.COLORNAMEDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.MST_ITMCOLORBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(578, 444)
        Me.DataGridView1.TabIndex = 5
        '
        'COLORCODEDataGridViewTextBoxColumn
        '
        Me.COLORCODEDataGridViewTextBoxColumn.DataPropertyName = "COLOR_CODE"
        Me.COLORCODEDataGridViewTextBoxColumn.HeaderText = "Color#"
        Me.COLORCODEDataGridViewTextBoxColumn.Name = "COLORCODEDataGridViewTextBoxColumn"
        Me.COLORCODEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'COLORNAMEDataGridViewTextBoxColumn
        '
        Me.COLORNAMEDataGridViewTextBoxColumn.DataPropertyName = "COLOR_NAME"
        Me.COLORNAMEDataGridViewTextBoxColumn.HeaderText = "Color Name"
        Me.COLORNAMEDataGridViewTextBoxColumn.Name = "COLORNAMEDataGridViewTextBoxColumn"
        Me.COLORNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.COLORNAMEDataGridViewTextBoxColumn.Width = 200
        '
        'MST_ITMCOLORBindingSource
        '
        Me.MST_ITMCOLORBindingSource.DataMember = "MST_ITMCOLOR"
        Me.MST_ITMCOLORBindingSource.DataSource = Me.CSAccInvDataset
        '
        'CSAccInvDataset
        '
        Me.CSAccInvDataset.DataSetName = "CSAccInvDataset"
        Me.CSAccInvDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'COLOR_CODETextBox
        '
        Me.COLOR_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITMCOLORBindingSource, "COLOR_CODE", True))
        Me.COLOR_CODETextBox.Location = New System.Drawing.Point(95, 16)
        Me.COLOR_CODETextBox.Name = "COLOR_CODETextBox"
        Me.COLOR_CODETextBox.Size = New System.Drawing.Size(85, 20)
        Me.COLOR_CODETextBox.TabIndex = 1
        '
        'COLOR_NAMETextBox
        '
        Me.COLOR_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITMCOLORBindingSource, "COLOR_NAME", True))
        Me.COLOR_NAMETextBox.Location = New System.Drawing.Point(95, 44)
        Me.COLOR_NAMETextBox.Name = "COLOR_NAMETextBox"
        Me.COLOR_NAMETextBox.Size = New System.Drawing.Size(207, 20)
        Me.COLOR_NAMETextBox.TabIndex = 3
        '
        'FmItmColor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "81000")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmItmColor"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Color"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ITMCOLORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents COLOR_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents MST_ITMCOLORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSAccInvDataset As ZalnoTia.CSAccInvDataset
    Friend WithEvents COLOR_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents COLORCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLORNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
