<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmPOSBrowseDlg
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
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Me.POSDBDataset = New SyroVo.POSDBDataset
    Me.TRN_POSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.TRN_POSDataGridView = New System.Windows.Forms.DataGridView
    Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
    CType(Me.POSDBDataset, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TRN_POSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TRN_POSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'OK_Button
    '
    Me.OK_Button.Location = New System.Drawing.Point(647, 523)
    '
    'Cancel_Button
    '
    Me.Cancel_Button.Location = New System.Drawing.Point(720, 523)
    '
    'POSDBDataset
    '
    Me.POSDBDataset.DataSetName = "POSDBDataset"
    Me.POSDBDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'TRN_POSBindingSource
    '
    Me.TRN_POSBindingSource.DataMember = "TRN_POS"
    Me.TRN_POSBindingSource.DataSource = Me.POSDBDataset
    Me.TRN_POSBindingSource.Filter = "IS_DELETED = 0"
    '
    'TRN_POSDataGridView
    '
    Me.TRN_POSDataGridView.AllowUserToAddRows = False
    Me.TRN_POSDataGridView.AllowUserToDeleteRows = False
    Me.TRN_POSDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.TRN_POSDataGridView.AutoGenerateColumns = False
    Me.TRN_POSDataGridView.ColumnHeadersHeight = 18
    Me.TRN_POSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
    Me.TRN_POSDataGridView.DataSource = Me.TRN_POSBindingSource
    Me.TRN_POSDataGridView.Location = New System.Drawing.Point(12, 2)
    Me.TRN_POSDataGridView.Name = "TRN_POSDataGridView"
    Me.TRN_POSDataGridView.ReadOnly = True
    Me.TRN_POSDataGridView.RowHeadersWidth = 20
    DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
    Me.TRN_POSDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle10
    Me.TRN_POSDataGridView.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
    Me.TRN_POSDataGridView.RowTemplate.Height = 18
    Me.TRN_POSDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.TRN_POSDataGridView.Size = New System.Drawing.Size(780, 515)
    Me.TRN_POSDataGridView.TabIndex = 4
    '
    'DataGridViewTextBoxColumn3
    '
    Me.DataGridViewTextBoxColumn3.DataPropertyName = "RCPNO"
    Me.DataGridViewTextBoxColumn3.HeaderText = "Receipt#"
    Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
    Me.DataGridViewTextBoxColumn3.ReadOnly = True
    '
    'DataGridViewTextBoxColumn4
    '
    Me.DataGridViewTextBoxColumn4.DataPropertyName = "TRAN_DATE"
    Me.DataGridViewTextBoxColumn4.HeaderText = "Date"
    Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
    Me.DataGridViewTextBoxColumn4.ReadOnly = True
    Me.DataGridViewTextBoxColumn4.Width = 60
    '
    'DataGridViewTextBoxColumn6
    '
    Me.DataGridViewTextBoxColumn6.DataPropertyName = "SUBTOTAL"
    DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
    DataGridViewCellStyle3.Format = "N2"
    DataGridViewCellStyle3.NullValue = Nothing
    Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle3
    Me.DataGridViewTextBoxColumn6.HeaderText = "Subtotal"
    Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
    Me.DataGridViewTextBoxColumn6.ReadOnly = True
    Me.DataGridViewTextBoxColumn6.Width = 80
    '
    'DataGridViewTextBoxColumn8
    '
    Me.DataGridViewTextBoxColumn8.DataPropertyName = "DISCOUNT"
    DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
    DataGridViewCellStyle4.Format = "N2"
    DataGridViewCellStyle4.NullValue = Nothing
    Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle4
    Me.DataGridViewTextBoxColumn8.HeaderText = "Dis (%)"
    Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
    Me.DataGridViewTextBoxColumn8.ReadOnly = True
    Me.DataGridViewTextBoxColumn8.Width = 40
    '
    'DataGridViewTextBoxColumn9
    '
    Me.DataGridViewTextBoxColumn9.DataPropertyName = "TOTALAMT"
    DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
    DataGridViewCellStyle5.Format = "N2"
    DataGridViewCellStyle5.NullValue = Nothing
    Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle5
    Me.DataGridViewTextBoxColumn9.HeaderText = "Total Amt"
    Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
    Me.DataGridViewTextBoxColumn9.ReadOnly = True
    Me.DataGridViewTextBoxColumn9.Width = 80
    '
    'DataGridViewTextBoxColumn12
    '
    Me.DataGridViewTextBoxColumn12.DataPropertyName = "PAYAMT"
    DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
    DataGridViewCellStyle6.Format = "N2"
    DataGridViewCellStyle6.NullValue = Nothing
    Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle6
    Me.DataGridViewTextBoxColumn12.HeaderText = "Pay Amt"
    Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
    Me.DataGridViewTextBoxColumn12.ReadOnly = True
    Me.DataGridViewTextBoxColumn12.Width = 80
    '
    'DataGridViewTextBoxColumn13
    '
    Me.DataGridViewTextBoxColumn13.DataPropertyName = "CHGAMT"
    DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
    DataGridViewCellStyle7.Format = "N2"
    DataGridViewCellStyle7.NullValue = Nothing
    Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle7
    Me.DataGridViewTextBoxColumn13.HeaderText = "Change Amt"
    Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
    Me.DataGridViewTextBoxColumn13.ReadOnly = True
    Me.DataGridViewTextBoxColumn13.Width = 80
    '
    'DataGridViewTextBoxColumn14
    '
    Me.DataGridViewTextBoxColumn14.DataPropertyName = "GSTRATE"
    DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
    DataGridViewCellStyle8.Format = "N4"
    DataGridViewCellStyle8.NullValue = Nothing
    Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle8
    Me.DataGridViewTextBoxColumn14.HeaderText = "GST Rate"
    Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
    Me.DataGridViewTextBoxColumn14.ReadOnly = True
    Me.DataGridViewTextBoxColumn14.Width = 60
    '
    'DataGridViewTextBoxColumn15
    '
    Me.DataGridViewTextBoxColumn15.DataPropertyName = "GSTAMT"
    DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
    DataGridViewCellStyle9.Format = "N2"
    DataGridViewCellStyle9.NullValue = Nothing
    Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle9
    Me.DataGridViewTextBoxColumn15.HeaderText = "GST/VAT Amt"
    Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
    Me.DataGridViewTextBoxColumn15.ReadOnly = True
    Me.DataGridViewTextBoxColumn15.Width = 80
    '
    'FmPOSBrowseDlg
    '
    Me.AcceptButton = Me.OK_Button
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.CancelButton = Me.Cancel_Button
    Me.ClientSize = New System.Drawing.Size(794, 555)
    Me.Controls.Add(Me.TRN_POSDataGridView)
    Me.Name = "FmPOSBrowseDlg"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Browse POS Receipts"
    Me.Controls.SetChildIndex(Me.Cancel_Button, 0)
    Me.Controls.SetChildIndex(Me.OK_Button, 0)
    Me.Controls.SetChildIndex(Me.TRN_POSDataGridView, 0)
    CType(Me.POSDBDataset, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TRN_POSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TRN_POSBindingSource.Sort = "RCPNO"
    CType(Me.TRN_POSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents TRN_POSBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents TRN_POSDataGridView As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
  Public WithEvents POSDBDataset As SyroVo.POSDBDataset
End Class
