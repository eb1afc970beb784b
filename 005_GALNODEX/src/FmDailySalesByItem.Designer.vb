<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmDailySalesByItem
    Inherits ZalnoTia.StdDBForm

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
        Dim dataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lbTotalAmt = New System.Windows.Forms.Label
        Me.ToDate = New System.Windows.Forms.DateTimePicker
        Me.FrDate = New System.Windows.Forms.DateTimePicker
        Me.FrWH_NAMEComboBox = New System.Windows.Forms.ComboBox
        Me.MST_WAREHOUSEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GALNODEXDataset = New ZalnoTia.GALNODEXDataset
        Me.btnRetrieve = New System.Windows.Forms.Button
        Me.DailySalesByWarehousesDataGridView = New System.Windows.Forms.DataGridView
        Me.ITEMCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ITEMNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRICEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QTYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DISCOUNTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TOTALAMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DailySalesByItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim WH_NAMELabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.MST_WAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GALNODEXDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DailySalesByWarehousesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DailySalesByItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "C:\Program Files\Microsoft Visual Studio 8\Common7\IDE\Cynics Accounting.chm"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(290, 7)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(55, 13)
        Label2.TabIndex = 11
        Label2.Text = "To Date : "
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(197, 7)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(51, 13)
        Label1.TabIndex = 10
        Label1.Text = "Fr Date : "
        '
        'WH_NAMELabel
        '
        WH_NAMELabel.AutoSize = True
        WH_NAMELabel.Location = New System.Drawing.Point(10, 7)
        WH_NAMELabel.Name = "WH_NAMELabel"
        WH_NAMELabel.Size = New System.Drawing.Size(49, 13)
        WH_NAMELabel.TabIndex = 6
        WH_NAMELabel.Text = "Outlets : "
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lbTotalAmt)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Label1)
        Me.Panel2.Controls.Add(Me.ToDate)
        Me.Panel2.Controls.Add(Me.FrDate)
        Me.Panel2.Controls.Add(WH_NAMELabel)
        Me.Panel2.Controls.Add(Me.FrWH_NAMEComboBox)
        Me.Panel2.Controls.Add(Me.btnRetrieve)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(0, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(592, 49)
        Me.Panel2.TabIndex = 7
        '
        'lbTotalAmt
        '
        Me.lbTotalAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTotalAmt.Location = New System.Drawing.Point(461, 26)
        Me.lbTotalAmt.Name = "lbTotalAmt"
        Me.lbTotalAmt.Size = New System.Drawing.Size(100, 18)
        Me.lbTotalAmt.TabIndex = 10
        Me.lbTotalAmt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ToDate
        '
        Me.ToDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ToDate.Location = New System.Drawing.Point(290, 23)
        Me.ToDate.Name = "ToDate"
        Me.ToDate.Size = New System.Drawing.Size(87, 20)
        Me.ToDate.TabIndex = 9
        '
        'FrDate
        '
        Me.FrDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FrDate.Location = New System.Drawing.Point(197, 23)
        Me.FrDate.Name = "FrDate"
        Me.FrDate.Size = New System.Drawing.Size(87, 20)
        Me.FrDate.TabIndex = 7
        '
        'FrWH_NAMEComboBox
        '
        Me.FrWH_NAMEComboBox.DataSource = Me.MST_WAREHOUSEBindingSource
        Me.FrWH_NAMEComboBox.DisplayMember = "WH_NAME"
        Me.FrWH_NAMEComboBox.FormattingEnabled = True
        Me.FrWH_NAMEComboBox.Location = New System.Drawing.Point(10, 23)
        Me.FrWH_NAMEComboBox.Name = "FrWH_NAMEComboBox"
        Me.FrWH_NAMEComboBox.Size = New System.Drawing.Size(186, 21)
        Me.FrWH_NAMEComboBox.TabIndex = 7
        Me.FrWH_NAMEComboBox.ValueMember = "WHNO"
        '
        'MST_WAREHOUSEBindingSource
        '
        Me.MST_WAREHOUSEBindingSource.DataMember = "MST_WAREHOUSE"
        Me.MST_WAREHOUSEBindingSource.DataSource = Me.GALNODEXDataset
        '
        'GALNODEXDataset
        '
        Me.GALNODEXDataset.DataSetName = "GALNODEXDataset"
        Me.GALNODEXDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnRetrieve
        '
        Me.btnRetrieve.Location = New System.Drawing.Point(383, 21)
        Me.btnRetrieve.Name = "btnRetrieve"
        Me.btnRetrieve.Size = New System.Drawing.Size(75, 23)
        Me.btnRetrieve.TabIndex = 6
        Me.btnRetrieve.Text = "Retrieve"
        Me.btnRetrieve.UseVisualStyleBackColor = True
        '
        'DailySalesByWarehousesDataGridView
        '
        Me.DailySalesByWarehousesDataGridView.AllowUserToAddRows = False
        Me.DailySalesByWarehousesDataGridView.AllowUserToDeleteRows = False
        Me.DailySalesByWarehousesDataGridView.AutoGenerateColumns = False
        dataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        dataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        dataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        dataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DailySalesByWarehousesDataGridView.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle1
        Me.DailySalesByWarehousesDataGridView.ColumnHeadersHeight = 18
        Me.DailySalesByWarehousesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ITEMCODEDataGridViewTextBoxColumn, Me.ITEMNAMEDataGridViewTextBoxColumn, Me.PRICEDataGridViewTextBoxColumn, Me.QTYDataGridViewTextBoxColumn, Me.DISCOUNTDataGridViewTextBoxColumn, Me.TOTALAMTDataGridViewTextBoxColumn})
        Me.DailySalesByWarehousesDataGridView.DataSource = Me.DailySalesByItemBindingSource
        Me.DailySalesByWarehousesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DailySalesByWarehousesDataGridView.Location = New System.Drawing.Point(0, 93)
        Me.DailySalesByWarehousesDataGridView.Name = "DailySalesByWarehousesDataGridView"
        Me.DailySalesByWarehousesDataGridView.ReadOnly = True
        dataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        dataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        dataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        dataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DailySalesByWarehousesDataGridView.RowHeadersDefaultCellStyle = dataGridViewCellStyle6
        Me.DailySalesByWarehousesDataGridView.RowHeadersWidth = 20
        Me.DailySalesByWarehousesDataGridView.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.DailySalesByWarehousesDataGridView.RowTemplate.Height = 18
        Me.DailySalesByWarehousesDataGridView.Size = New System.Drawing.Size(592, 430)
        Me.DailySalesByWarehousesDataGridView.TabIndex = 9
        '
        'ITEMCODEDataGridViewTextBoxColumn
        '
        Me.ITEMCODEDataGridViewTextBoxColumn.DataPropertyName = "ITEM_CODE"
        Me.ITEMCODEDataGridViewTextBoxColumn.HeaderText = "Item#"
        Me.ITEMCODEDataGridViewTextBoxColumn.Name = "ITEMCODEDataGridViewTextBoxColumn"
        Me.ITEMCODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ITEMCODEDataGridViewTextBoxColumn.Width = 80
        '
        'ITEMNAMEDataGridViewTextBoxColumn
        '
        Me.ITEMNAMEDataGridViewTextBoxColumn.DataPropertyName = "ITEM_NAME"
        Me.ITEMNAMEDataGridViewTextBoxColumn.HeaderText = "Item Name"
        Me.ITEMNAMEDataGridViewTextBoxColumn.Name = "ITEMNAMEDataGridViewTextBoxColumn"
        Me.ITEMNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ITEMNAMEDataGridViewTextBoxColumn.Width = 180
        '
        'PRICEDataGridViewTextBoxColumn
        '
        Me.PRICEDataGridViewTextBoxColumn.DataPropertyName = "PRICE"
        dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        dataGridViewCellStyle2.Format = "N2"
        dataGridViewCellStyle2.NullValue = Nothing
        Me.PRICEDataGridViewTextBoxColumn.DefaultCellStyle = dataGridViewCellStyle2
        Me.PRICEDataGridViewTextBoxColumn.HeaderText = "Price"
        Me.PRICEDataGridViewTextBoxColumn.Name = "PRICEDataGridViewTextBoxColumn"
        Me.PRICEDataGridViewTextBoxColumn.ReadOnly = True
        Me.PRICEDataGridViewTextBoxColumn.Width = 60
        '
        'QTYDataGridViewTextBoxColumn
        '
        Me.QTYDataGridViewTextBoxColumn.DataPropertyName = "QTY"
        dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        dataGridViewCellStyle3.Format = "#"
        dataGridViewCellStyle3.NullValue = Nothing
        Me.QTYDataGridViewTextBoxColumn.DefaultCellStyle = dataGridViewCellStyle3
        Me.QTYDataGridViewTextBoxColumn.HeaderText = "Qty"
        Me.QTYDataGridViewTextBoxColumn.Name = "QTYDataGridViewTextBoxColumn"
        Me.QTYDataGridViewTextBoxColumn.ReadOnly = True
        Me.QTYDataGridViewTextBoxColumn.Width = 40
        '
        'DISCOUNTDataGridViewTextBoxColumn
        '
        Me.DISCOUNTDataGridViewTextBoxColumn.DataPropertyName = "DISCOUNT"
        dataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        dataGridViewCellStyle4.Format = "N2"
        dataGridViewCellStyle4.NullValue = Nothing
        Me.DISCOUNTDataGridViewTextBoxColumn.DefaultCellStyle = dataGridViewCellStyle4
        Me.DISCOUNTDataGridViewTextBoxColumn.HeaderText = "Discount"
        Me.DISCOUNTDataGridViewTextBoxColumn.Name = "DISCOUNTDataGridViewTextBoxColumn"
        Me.DISCOUNTDataGridViewTextBoxColumn.ReadOnly = True
        Me.DISCOUNTDataGridViewTextBoxColumn.Width = 80
        '
        'TOTALAMTDataGridViewTextBoxColumn
        '
        Me.TOTALAMTDataGridViewTextBoxColumn.DataPropertyName = "TOTALAMT"
        dataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        dataGridViewCellStyle5.Format = "N2"
        dataGridViewCellStyle5.NullValue = Nothing
        Me.TOTALAMTDataGridViewTextBoxColumn.DefaultCellStyle = dataGridViewCellStyle5
        Me.TOTALAMTDataGridViewTextBoxColumn.HeaderText = "Total Amt"
        Me.TOTALAMTDataGridViewTextBoxColumn.Name = "TOTALAMTDataGridViewTextBoxColumn"
        Me.TOTALAMTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DailySalesByItemBindingSource
        '
        Me.DailySalesByItemBindingSource.DataMember = "DailySalesByItem"
        Me.DailySalesByItemBindingSource.DataSource = Me.GALNODEXDataset
        '
        'FmDailySalesByItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.Controls.Add(Me.DailySalesByWarehousesDataGridView)
        Me.Controls.Add(Me.Panel2)
        Me.HelpProvider1.SetHelpKeyword(Me, "91050")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmDailySalesByItem"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Daily Sales By Item"
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.DailySalesByWarehousesDataGridView, 0)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.MST_WAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GALNODEXDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DailySalesByWarehousesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DailySalesByItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents FrDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents FrWH_NAMEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btnRetrieve As System.Windows.Forms.Button
    Friend WithEvents DailySalesByWarehousesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MST_WAREHOUSEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GALNODEXDataset As ZalnoTia.GALNODEXDataset
    Friend WithEvents DailySalesByItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ITEMCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITEMNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QTYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISCOUNTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTALAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbTotalAmt As System.Windows.Forms.Label
End Class
