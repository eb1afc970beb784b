<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmCurrencyDlg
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
        Me.components = New System.ComponentModel.Container()
        Me.POSDBDataset = New SyroVo.POSDBDataset()
        Me.MST_CURRENCYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MST_CURRENCYDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.POSDBDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_CURRENCYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_CURRENCYDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(302, 303)
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(375, 303)
        '
        'POSDBDataset
        '
        Me.POSDBDataset.DataSetName = "POSDBDataset"
        Me.POSDBDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_CURRENCYBindingSource
        '
        Me.MST_CURRENCYBindingSource.DataMember = "MST_CURRENCY"
        Me.MST_CURRENCYBindingSource.DataSource = Me.POSDBDataset
        '
        'MST_CURRENCYDataGridView
        '
        Me.MST_CURRENCYDataGridView.AllowUserToAddRows = False
        Me.MST_CURRENCYDataGridView.AllowUserToDeleteRows = False
        Me.MST_CURRENCYDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MST_CURRENCYDataGridView.AutoGenerateColumns = False
        Me.MST_CURRENCYDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.MST_CURRENCYDataGridView.DataSource = Me.MST_CURRENCYBindingSource
        Me.MST_CURRENCYDataGridView.Location = New System.Drawing.Point(7, 2)
        Me.MST_CURRENCYDataGridView.MultiSelect = False
        Me.MST_CURRENCYDataGridView.Name = "MST_CURRENCYDataGridView"
        Me.MST_CURRENCYDataGridView.RowHeadersWidth = 20
        Me.MST_CURRENCYDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MST_CURRENCYDataGridView.Size = New System.Drawing.Size(435, 295)
        Me.MST_CURRENCYDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CURR_CODE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Curr#"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CURR_NAME"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Currency Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CURR_RATE"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Currency Rate"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'FmCurrencyDlg
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(449, 335)
        Me.Controls.Add(Me.MST_CURRENCYDataGridView)
        Me.Name = "FmCurrencyDlg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Currency Dialog"
        Me.Controls.SetChildIndex(Me.Cancel_Button, 0)
        Me.Controls.SetChildIndex(Me.OK_Button, 0)
        Me.Controls.SetChildIndex(Me.MST_CURRENCYDataGridView, 0)
        CType(Me.POSDBDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_CURRENCYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_CURRENCYDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MST_CURRENCYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MST_CURRENCYDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents POSDBDataset As SyroVo.POSDBDataset
End Class
