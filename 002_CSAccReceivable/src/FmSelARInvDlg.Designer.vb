<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmSelARInvDlg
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TRN_ARINVDataGridView = New System.Windows.Forms.DataGridView
        Me.CSARChequeDataset = New ZalnoTia.CSARChequeDataset
        Me.TRN_ARINVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.INVOICENODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.INVDATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DUEDATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.INVAMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DISCAMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PAIDAMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TOTALDOMESTICDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.TRN_ARINVDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSARChequeDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_ARINVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(447, 263)
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(520, 263)
        '
        'TRN_ARINVDataGridView
        '
        Me.TRN_ARINVDataGridView.AllowUserToAddRows = False
        Me.TRN_ARINVDataGridView.AllowUserToDeleteRows = False
        Me.TRN_ARINVDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TRN_ARINVDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TRN_ARINVDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.TRN_ARINVDataGridView.ColumnHeadersHeight = 18
        Me.TRN_ARINVDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.INVOICENODataGridViewTextBoxColumn, Me.INVDATEDataGridViewTextBoxColumn, Me.DUEDATEDataGridViewTextBoxColumn, Me.INVAMTDataGridViewTextBoxColumn, Me.DISCAMTDataGridViewTextBoxColumn, Me.PAIDAMTDataGridViewTextBoxColumn, Me.TOTALDOMESTICDataGridViewTextBoxColumn})
        Me.TRN_ARINVDataGridView.DataSource = Me.TRN_ARINVBindingSource
        Me.TRN_ARINVDataGridView.Location = New System.Drawing.Point(12, 3)
        Me.TRN_ARINVDataGridView.MultiSelect = False
        Me.TRN_ARINVDataGridView.Name = "TRN_ARINVDataGridView"
        Me.TRN_ARINVDataGridView.ReadOnly = True
        Me.TRN_ARINVDataGridView.RowHeadersWidth = 10
        Me.TRN_ARINVDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TRN_ARINVDataGridView.Size = New System.Drawing.Size(570, 254)
        Me.TRN_ARINVDataGridView.TabIndex = 5
        '
        'CSARChequeDataset
        '
        Me.CSARChequeDataset.DataSetName = "CSARChequeDataset"
        Me.CSARChequeDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TRN_ARINVBindingSource
        '
        Me.TRN_ARINVBindingSource.DataMember = "TRN_ARINV"
        Me.TRN_ARINVBindingSource.DataSource = Me.CSARChequeDataset
        '
        'INVOICENODataGridViewTextBoxColumn
        '
        Me.INVOICENODataGridViewTextBoxColumn.DataPropertyName = "INVOICENO"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INVOICENODataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.INVOICENODataGridViewTextBoxColumn.HeaderText = "Invoice#"
        Me.INVOICENODataGridViewTextBoxColumn.Name = "INVOICENODataGridViewTextBoxColumn"
        Me.INVOICENODataGridViewTextBoxColumn.ReadOnly = True
        Me.INVOICENODataGridViewTextBoxColumn.Width = 80
        '
        'INVDATEDataGridViewTextBoxColumn
        '
        Me.INVDATEDataGridViewTextBoxColumn.DataPropertyName = "INVDATE"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.INVDATEDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.INVDATEDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.INVDATEDataGridViewTextBoxColumn.Name = "INVDATEDataGridViewTextBoxColumn"
        Me.INVDATEDataGridViewTextBoxColumn.ReadOnly = True
        Me.INVDATEDataGridViewTextBoxColumn.Width = 70
        '
        'DUEDATEDataGridViewTextBoxColumn
        '
        Me.DUEDATEDataGridViewTextBoxColumn.DataPropertyName = "DUEDATE"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.Format = "d"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DUEDATEDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.DUEDATEDataGridViewTextBoxColumn.HeaderText = "Due Date"
        Me.DUEDATEDataGridViewTextBoxColumn.Name = "DUEDATEDataGridViewTextBoxColumn"
        Me.DUEDATEDataGridViewTextBoxColumn.ReadOnly = True
        Me.DUEDATEDataGridViewTextBoxColumn.Width = 70
        '
        'INVAMTDataGridViewTextBoxColumn
        '
        Me.INVAMTDataGridViewTextBoxColumn.DataPropertyName = "INVAMT"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.INVAMTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.INVAMTDataGridViewTextBoxColumn.HeaderText = "Total Amt"
        Me.INVAMTDataGridViewTextBoxColumn.Name = "INVAMTDataGridViewTextBoxColumn"
        Me.INVAMTDataGridViewTextBoxColumn.ReadOnly = True
        Me.INVAMTDataGridViewTextBoxColumn.Width = 80
        '
        'DISCAMTDataGridViewTextBoxColumn
        '
        Me.DISCAMTDataGridViewTextBoxColumn.DataPropertyName = "DISCAMT"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DISCAMTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.DISCAMTDataGridViewTextBoxColumn.HeaderText = "Discount Amt"
        Me.DISCAMTDataGridViewTextBoxColumn.Name = "DISCAMTDataGridViewTextBoxColumn"
        Me.DISCAMTDataGridViewTextBoxColumn.ReadOnly = True
        Me.DISCAMTDataGridViewTextBoxColumn.Width = 80
        '
        'PAIDAMTDataGridViewTextBoxColumn
        '
        Me.PAIDAMTDataGridViewTextBoxColumn.DataPropertyName = "PAIDAMT"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.PAIDAMTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.PAIDAMTDataGridViewTextBoxColumn.HeaderText = "Paid Amt"
        Me.PAIDAMTDataGridViewTextBoxColumn.Name = "PAIDAMTDataGridViewTextBoxColumn"
        Me.PAIDAMTDataGridViewTextBoxColumn.ReadOnly = True
        Me.PAIDAMTDataGridViewTextBoxColumn.Width = 80
        '
        'TOTALDOMESTICDataGridViewTextBoxColumn
        '
        Me.TOTALDOMESTICDataGridViewTextBoxColumn.DataPropertyName = "TOTAL_DOMESTIC"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.TOTALDOMESTICDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.TOTALDOMESTICDataGridViewTextBoxColumn.HeaderText = "Domestic Amt"
        Me.TOTALDOMESTICDataGridViewTextBoxColumn.Name = "TOTALDOMESTICDataGridViewTextBoxColumn"
        Me.TOTALDOMESTICDataGridViewTextBoxColumn.ReadOnly = True
        Me.TOTALDOMESTICDataGridViewTextBoxColumn.Width = 80
        '
        'FmSelARInvDlg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(594, 295)
        Me.Controls.Add(Me.TRN_ARINVDataGridView)
        Me.Name = "FmSelARInvDlg"
        Me.Controls.SetChildIndex(Me.Cancel_Button, 0)
        Me.Controls.SetChildIndex(Me.OK_Button, 0)
        Me.Controls.SetChildIndex(Me.TRN_ARINVDataGridView, 0)
        CType(Me.TRN_ARINVDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSARChequeDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_ARINVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TRN_ARINVDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_ARINVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSARChequeDataset As ZalnoTia.CSARChequeDataset
    Friend WithEvents INVOICENODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INVDATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DUEDATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INVAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISCAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAIDAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTALDOMESTICDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
