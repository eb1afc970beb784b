<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmTerminalSettingsDlg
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.POSTMLSETDataset = New SyroVo.POSTMLSETDataset
        Me.MST_TMLSETTINGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MST_TMLSETTINGDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MST_TMLSETTINGTableAdapter = New SyroVo.POSTMLSETDatasetTableAdapters.MST_TMLSETTINGTableAdapter
        CType(Me.POSTMLSETDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_TMLSETTINGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_TMLSETTINGDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(386, 363)
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(459, 363)
        '
        'POSTMLSETDataset
        '
        Me.POSTMLSETDataset.DataSetName = "POSTMLSETDataset"
        Me.POSTMLSETDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_TMLSETTINGBindingSource
        '
        Me.MST_TMLSETTINGBindingSource.DataMember = "MST_TMLSETTING"
        Me.MST_TMLSETTINGBindingSource.DataSource = Me.POSTMLSETDataset
        '
        'MST_TMLSETTINGDataGridView
        '
        Me.MST_TMLSETTINGDataGridView.AllowUserToAddRows = False
        Me.MST_TMLSETTINGDataGridView.AllowUserToDeleteRows = False
        Me.MST_TMLSETTINGDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MST_TMLSETTINGDataGridView.AutoGenerateColumns = False
        Me.MST_TMLSETTINGDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.MST_TMLSETTINGDataGridView.DataSource = Me.MST_TMLSETTINGBindingSource
        Me.MST_TMLSETTINGDataGridView.Location = New System.Drawing.Point(5, 2)
        Me.MST_TMLSETTINGDataGridView.Name = "MST_TMLSETTINGDataGridView"
        Me.MST_TMLSETTINGDataGridView.RowHeadersWidth = 20
        Me.MST_TMLSETTINGDataGridView.Size = New System.Drawing.Size(521, 353)
        Me.MST_TMLSETTINGDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "TMLSET_NAME"
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "Parameter"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TMLSET_VALUE"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 280
        '
        'MST_TMLSETTINGTableAdapter
        '
        Me.MST_TMLSETTINGTableAdapter.ClearBeforeFill = True
        '
        'FmTerminalSettingsDlg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(533, 395)
        Me.Controls.Add(Me.MST_TMLSETTINGDataGridView)
        Me.Name = "FmTerminalSettingsDlg"
        Me.Text = "Terminal Parameter Settings"
        Me.Controls.SetChildIndex(Me.Cancel_Button, 0)
        Me.Controls.SetChildIndex(Me.OK_Button, 0)
        Me.Controls.SetChildIndex(Me.MST_TMLSETTINGDataGridView, 0)
        CType(Me.POSTMLSETDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_TMLSETTINGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_TMLSETTINGDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents POSTMLSETDataset As SyroVo.POSTMLSETDataset
    Friend WithEvents MST_TMLSETTINGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MST_TMLSETTINGDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MST_TMLSETTINGTableAdapter As SyroVo.POSTMLSETDatasetTableAdapters.MST_TMLSETTINGTableAdapter
End Class
