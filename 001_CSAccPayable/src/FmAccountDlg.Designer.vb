<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmAccountDlg
    Inherits ZalnoTia.CSStdDlg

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
        Me.AlviNorDataset = New ZalnoTia.AlviNorDataset
        Me.MST_ACCOUNTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SYSACCTYPEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MST_ACCOUNTDataGridView = New System.Windows.Forms.DataGridView
        Me.ACCCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ACCNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ACCTYPEDataGridViewComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        CType(Me.AlviNorDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SYSACCTYPEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ACCOUNTDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AlviNorDataset
        '
        Me.AlviNorDataset.DataSetName = "AlviNorDataset"
        Me.AlviNorDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_ACCOUNTBindingSource
        '
        Me.MST_ACCOUNTBindingSource.DataMember = "MST_ACCOUNT"
        Me.MST_ACCOUNTBindingSource.DataSource = Me.AlviNorDataset
        '
        'SYSACCTYPEBindingSource
        '
        Me.SYSACCTYPEBindingSource.DataMember = "SYS_ACCTYPE"
        Me.SYSACCTYPEBindingSource.DataSource = Me.AlviNorDataset
        '
        'MST_ACCOUNTDataGridView
        '
        Me.MST_ACCOUNTDataGridView.AllowUserToAddRows = False
        Me.MST_ACCOUNTDataGridView.AllowUserToDeleteRows = False
        Me.MST_ACCOUNTDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MST_ACCOUNTDataGridView.AutoGenerateColumns = False
        Me.MST_ACCOUNTDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ACCCODEDataGridViewTextBoxColumn, Me.ACCNAMEDataGridViewTextBoxColumn, Me.ACCTYPEDataGridViewComboBoxColumn})
        Me.MST_ACCOUNTDataGridView.DataSource = Me.MST_ACCOUNTBindingSource
        Me.MST_ACCOUNTDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.MST_ACCOUNTDataGridView.MultiSelect = False
        Me.MST_ACCOUNTDataGridView.Name = "MST_ACCOUNTDataGridView"
        Me.MST_ACCOUNTDataGridView.ReadOnly = True
        Me.MST_ACCOUNTDataGridView.RowHeadersWidth = 10
        Me.MST_ACCOUNTDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MST_ACCOUNTDataGridView.Size = New System.Drawing.Size(570, 245)
        Me.MST_ACCOUNTDataGridView.TabIndex = 0
        '
        'ACCCODEDataGridViewTextBoxColumn
        '
        Me.ACCCODEDataGridViewTextBoxColumn.DataPropertyName = "ACC_CODE"
        Me.ACCCODEDataGridViewTextBoxColumn.HeaderText = "Acc#"
        Me.ACCCODEDataGridViewTextBoxColumn.Name = "ACCCODEDataGridViewTextBoxColumn"
        Me.ACCCODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ACCCODEDataGridViewTextBoxColumn.Width = 90
        '
        'ACCNAMEDataGridViewTextBoxColumn
        '
        Me.ACCNAMEDataGridViewTextBoxColumn.DataPropertyName = "ACC_NAME"
        Me.ACCNAMEDataGridViewTextBoxColumn.HeaderText = "Account"
        Me.ACCNAMEDataGridViewTextBoxColumn.Name = "ACCNAMEDataGridViewTextBoxColumn"
        Me.ACCNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ACCNAMEDataGridViewTextBoxColumn.Width = 280
        '
        'ACCTYPEDataGridViewComboBoxColumn
        '
        Me.ACCTYPEDataGridViewComboBoxColumn.DataPropertyName = "ACC_TYPE"
        Me.ACCTYPEDataGridViewComboBoxColumn.DataSource = Me.SYSACCTYPEBindingSource
        Me.ACCTYPEDataGridViewComboBoxColumn.DisplayMember = "TYPE_NAME"
        Me.ACCTYPEDataGridViewComboBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.ACCTYPEDataGridViewComboBoxColumn.HeaderText = "Type"
        Me.ACCTYPEDataGridViewComboBoxColumn.Name = "ACCTYPEDataGridViewComboBoxColumn"
        Me.ACCTYPEDataGridViewComboBoxColumn.ReadOnly = True
        Me.ACCTYPEDataGridViewComboBoxColumn.ValueMember = "ACC_TYPE"
        Me.ACCTYPEDataGridViewComboBoxColumn.Width = 160
        '
        'FmAccountDlg
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(594, 295)
        Me.Controls.Add(Me.MST_ACCOUNTDataGridView)
        Me.Name = "FmAccountDlg"
        Me.Text = "Select Account"
        Me.Controls.SetChildIndex(Me.Cancel_Button, 0)
        Me.Controls.SetChildIndex(Me.OK_Button, 0)
        Me.Controls.SetChildIndex(Me.MST_ACCOUNTDataGridView, 0)
        CType(Me.AlviNorDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SYSACCTYPEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ACCOUNTDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AlviNorDataset As ZalnoTia.AlviNorDataset
    Friend WithEvents MST_ACCOUNTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SYSACCTYPEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MST_ACCOUNTDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ACCCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACCNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACCTYPEDataGridViewComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn

End Class
