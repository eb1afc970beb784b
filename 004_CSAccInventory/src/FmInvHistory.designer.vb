<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmInvHistory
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label4 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.HistoryGrid = New System.Windows.Forms.DataGridView
        Me.TRANCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRANTYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ITEM_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ITEM_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRANDESCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRANDATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QTYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.INVYEARDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.INVMONTHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DELETEDDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TRN_ITMHISTORYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarvoZaSummaryDataset = New ZalnoTia.GarvoZaSummaryDataset
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rbTranCode = New System.Windows.Forms.RadioButton
        Me.rbItemName = New System.Windows.Forms.RadioButton
        Me.rbItemCode = New System.Windows.Forms.RadioButton
        Me.SearchItem = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.udYear = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.WHCombobox = New System.Windows.Forms.ComboBox
        Me.MSTWAREHOUSEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Label4 = New System.Windows.Forms.Label
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_ITMHISTORYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarvoZaSummaryDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.udYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTWAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "C:\Program Files\Microsoft Visual Studio 8\Common7\IDE\Dralerel Accounting.chm"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(3, 6)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(71, 13)
        Label4.TabIndex = 2
        Label4.Text = "Warehouse : "
        '
        'HistoryGrid
        '
        Me.HistoryGrid.AllowUserToAddRows = False
        Me.HistoryGrid.AllowUserToDeleteRows = False
        Me.HistoryGrid.AutoGenerateColumns = False
        Me.HistoryGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.HistoryGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.HistoryGrid.ColumnHeadersHeight = 20
        Me.HistoryGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TRANCODEDataGridViewTextBoxColumn, Me.TRANTYPEDataGridViewTextBoxColumn, Me.ITEM_CODE, Me.ITEM_NAME, Me.TRANDESCDataGridViewTextBoxColumn, Me.TRANDATEDataGridViewTextBoxColumn, Me.QTYDataGridViewTextBoxColumn, Me.INVYEARDataGridViewTextBoxColumn, Me.INVMONTHDataGridViewTextBoxColumn, Me.DELETEDDataGridViewCheckBoxColumn})
        Me.HistoryGrid.DataSource = Me.TRN_ITMHISTORYBindingSource
        Me.HistoryGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HistoryGrid.Location = New System.Drawing.Point(0, 103)
        Me.HistoryGrid.Name = "HistoryGrid"
        Me.HistoryGrid.ReadOnly = True
        Me.HistoryGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.HistoryGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.HistoryGrid.RowHeadersWidth = 10
        Me.HistoryGrid.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistoryGrid.RowTemplate.DefaultCellStyle.NullValue = Nothing
        Me.HistoryGrid.RowTemplate.Height = 20
        Me.HistoryGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistoryGrid.Size = New System.Drawing.Size(592, 420)
        Me.HistoryGrid.TabIndex = 4
        '
        'TRANCODEDataGridViewTextBoxColumn
        '
        Me.TRANCODEDataGridViewTextBoxColumn.DataPropertyName = "TRAN_CODE"
        Me.TRANCODEDataGridViewTextBoxColumn.HeaderText = "Tran#"
        Me.TRANCODEDataGridViewTextBoxColumn.Name = "TRANCODEDataGridViewTextBoxColumn"
        Me.TRANCODEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TRANTYPEDataGridViewTextBoxColumn
        '
        Me.TRANTYPEDataGridViewTextBoxColumn.DataPropertyName = "TRAN_TYPE"
        Me.TRANTYPEDataGridViewTextBoxColumn.HeaderText = "Tran Type"
        Me.TRANTYPEDataGridViewTextBoxColumn.Name = "TRANTYPEDataGridViewTextBoxColumn"
        Me.TRANTYPEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ITEM_CODE
        '
        Me.ITEM_CODE.DataPropertyName = "ITEM_CODE"
        Me.ITEM_CODE.HeaderText = "Item#"
        Me.ITEM_CODE.Name = "ITEM_CODE"
        Me.ITEM_CODE.ReadOnly = True
        '
        'ITEM_NAME
        '
        Me.ITEM_NAME.DataPropertyName = "ITEM_NAME"
        Me.ITEM_NAME.HeaderText = "Item Name"
        Me.ITEM_NAME.Name = "ITEM_NAME"
        Me.ITEM_NAME.ReadOnly = True
        '
        'TRANDESCDataGridViewTextBoxColumn
        '
        Me.TRANDESCDataGridViewTextBoxColumn.DataPropertyName = "TRAN_DESC"
        Me.TRANDESCDataGridViewTextBoxColumn.HeaderText = "Memo"
        Me.TRANDESCDataGridViewTextBoxColumn.Name = "TRANDESCDataGridViewTextBoxColumn"
        Me.TRANDESCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TRANDATEDataGridViewTextBoxColumn
        '
        Me.TRANDATEDataGridViewTextBoxColumn.DataPropertyName = "TRAN_DATE"
        Me.TRANDATEDataGridViewTextBoxColumn.HeaderText = "Tran Date"
        Me.TRANDATEDataGridViewTextBoxColumn.Name = "TRANDATEDataGridViewTextBoxColumn"
        Me.TRANDATEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QTYDataGridViewTextBoxColumn
        '
        Me.QTYDataGridViewTextBoxColumn.DataPropertyName = "QTY"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.QTYDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.QTYDataGridViewTextBoxColumn.HeaderText = "Qty"
        Me.QTYDataGridViewTextBoxColumn.Name = "QTYDataGridViewTextBoxColumn"
        Me.QTYDataGridViewTextBoxColumn.ReadOnly = True
        Me.QTYDataGridViewTextBoxColumn.Width = 60
        '
        'INVYEARDataGridViewTextBoxColumn
        '
        Me.INVYEARDataGridViewTextBoxColumn.DataPropertyName = "INV_YEAR"
        Me.INVYEARDataGridViewTextBoxColumn.HeaderText = "Year"
        Me.INVYEARDataGridViewTextBoxColumn.Name = "INVYEARDataGridViewTextBoxColumn"
        Me.INVYEARDataGridViewTextBoxColumn.ReadOnly = True
        '
        'INVMONTHDataGridViewTextBoxColumn
        '
        Me.INVMONTHDataGridViewTextBoxColumn.DataPropertyName = "INV_MONTH"
        Me.INVMONTHDataGridViewTextBoxColumn.HeaderText = "Month"
        Me.INVMONTHDataGridViewTextBoxColumn.Name = "INVMONTHDataGridViewTextBoxColumn"
        Me.INVMONTHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DELETEDDataGridViewCheckBoxColumn
        '
        Me.DELETEDDataGridViewCheckBoxColumn.DataPropertyName = "DELETED"
        Me.DELETEDDataGridViewCheckBoxColumn.FalseValue = "False"
        Me.DELETEDDataGridViewCheckBoxColumn.HeaderText = "Deleted"
        Me.DELETEDDataGridViewCheckBoxColumn.IndeterminateValue = ""
        Me.DELETEDDataGridViewCheckBoxColumn.Name = "DELETEDDataGridViewCheckBoxColumn"
        Me.DELETEDDataGridViewCheckBoxColumn.ReadOnly = True
        Me.DELETEDDataGridViewCheckBoxColumn.TrueValue = "True"
        '
        'TRN_ITMHISTORYBindingSource
        '
        Me.TRN_ITMHISTORYBindingSource.DataMember = "TRN_ITMHISTORY"
        Me.TRN_ITMHISTORYBindingSource.DataSource = Me.GarvoZaSummaryDataset
        '
        'GarvoZaSummaryDataset
        '
        Me.GarvoZaSummaryDataset.DataSetName = "GarvoZaSummaryDataset"
        Me.GarvoZaSummaryDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rbTranCode)
        Me.Panel2.Controls.Add(Me.rbItemName)
        Me.Panel2.Controls.Add(Me.rbItemCode)
        Me.Panel2.Controls.Add(Me.SearchItem)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.udYear)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Label4)
        Me.Panel2.Controls.Add(Me.WHCombobox)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(0, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(592, 59)
        Me.Panel2.TabIndex = 5
        '
        'rbTranCode
        '
        Me.rbTranCode.AutoSize = True
        Me.rbTranCode.Location = New System.Drawing.Point(413, 31)
        Me.rbTranCode.Name = "rbTranCode"
        Me.rbTranCode.Size = New System.Drawing.Size(54, 17)
        Me.rbTranCode.TabIndex = 15
        Me.rbTranCode.Text = "Tran#"
        Me.rbTranCode.UseVisualStyleBackColor = True
        '
        'rbItemName
        '
        Me.rbItemName.AutoSize = True
        Me.rbItemName.Location = New System.Drawing.Point(331, 31)
        Me.rbItemName.Name = "rbItemName"
        Me.rbItemName.Size = New System.Drawing.Size(76, 17)
        Me.rbItemName.TabIndex = 14
        Me.rbItemName.Text = "Item Name"
        Me.rbItemName.UseVisualStyleBackColor = True
        '
        'rbItemCode
        '
        Me.rbItemCode.AutoSize = True
        Me.rbItemCode.Checked = True
        Me.rbItemCode.Location = New System.Drawing.Point(273, 31)
        Me.rbItemCode.Name = "rbItemCode"
        Me.rbItemCode.Size = New System.Drawing.Size(52, 17)
        Me.rbItemCode.TabIndex = 13
        Me.rbItemCode.TabStop = True
        Me.rbItemCode.Text = "Item#"
        Me.rbItemCode.UseVisualStyleBackColor = True
        '
        'SearchItem
        '
        Me.SearchItem.Location = New System.Drawing.Point(74, 30)
        Me.SearchItem.Name = "SearchItem"
        Me.SearchItem.Size = New System.Drawing.Size(193, 20)
        Me.SearchItem.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(31, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Item# : "
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(460, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Retrieve"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'udYear
        '
        Me.udYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.udYear.Location = New System.Drawing.Point(338, 4)
        Me.udYear.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.udYear.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.udYear.Name = "udYear"
        Me.udYear.Size = New System.Drawing.Size(73, 20)
        Me.udYear.TabIndex = 5
        Me.udYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udYear.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(301, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Year : "
        '
        'WHCombobox
        '
        Me.WHCombobox.DataSource = Me.MSTWAREHOUSEBindingSource
        Me.WHCombobox.DisplayMember = "WH_NAME"
        Me.WHCombobox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WHCombobox.FormattingEnabled = True
        Me.WHCombobox.Location = New System.Drawing.Point(74, 3)
        Me.WHCombobox.Name = "WHCombobox"
        Me.WHCombobox.Size = New System.Drawing.Size(193, 21)
        Me.WHCombobox.TabIndex = 3
        Me.WHCombobox.ValueMember = "WHNO"
        '
        'MSTWAREHOUSEBindingSource
        '
        Me.MSTWAREHOUSEBindingSource.DataMember = "MST_WAREHOUSE"
        Me.MSTWAREHOUSEBindingSource.DataSource = Me.GarvoZaSummaryDataset
        '
        'FmInvHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.Controls.Add(Me.HistoryGrid)
        Me.Controls.Add(Me.Panel2)
        Me.HelpProvider1.SetHelpKeyword(Me, "80800")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmInvHistory"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.ShowNavigator = False
        Me.Text = "History"
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.HistoryGrid, 0)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_ITMHISTORYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarvoZaSummaryDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.udYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTWAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HistoryGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TRN_ITMHISTORYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GarvoZaSummaryDataset As ZalnoTia.GarvoZaSummaryDataset
    Friend WithEvents WHNODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents udYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WHCombobox As System.Windows.Forms.ComboBox
    Friend WithEvents MSTWAREHOUSEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rbItemName As System.Windows.Forms.RadioButton
    Friend WithEvents rbItemCode As System.Windows.Forms.RadioButton
    Friend WithEvents SearchItem As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rbTranCode As System.Windows.Forms.RadioButton
    Friend WithEvents TRANCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TRANTYPEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITEM_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITEM_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TRANDESCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TRANDATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QTYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INVYEARDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INVMONTHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DELETEDDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
