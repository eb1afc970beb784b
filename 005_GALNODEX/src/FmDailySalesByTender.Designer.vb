<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmDailySalesByTender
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim WH_NAMELabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DailySalesByWarehousesDataGridView = New System.Windows.Forms.DataGridView
        Me.CURRCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CURRNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CURRRATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CURRAMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PAYAMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DailySalesByTenderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GALNODEXDataset = New ZalnoTia.GALNODEXDataset
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ToDate = New System.Windows.Forms.DateTimePicker
        Me.FrDate = New System.Windows.Forms.DateTimePicker
        Me.FrWH_NAMEComboBox = New System.Windows.Forms.ComboBox
        Me.MST_WAREHOUSEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnRetrieve = New System.Windows.Forms.Button
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        WH_NAMELabel = New System.Windows.Forms.Label
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DailySalesByWarehousesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DailySalesByTenderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GALNODEXDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.MST_WAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "C:\Program Files\Microsoft Visual Studio 8\Common7\IDE\Fabrikam Accounting.chm"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(301, 7)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(55, 13)
        Label2.TabIndex = 11
        Label2.Text = "To Date : "
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(208, 7)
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
        'DailySalesByWarehousesDataGridView
        '
        Me.DailySalesByWarehousesDataGridView.AllowUserToAddRows = False
        Me.DailySalesByWarehousesDataGridView.AllowUserToDeleteRows = False
        Me.DailySalesByWarehousesDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DailySalesByWarehousesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DailySalesByWarehousesDataGridView.ColumnHeadersHeight = 18
        Me.DailySalesByWarehousesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CURRCODEDataGridViewTextBoxColumn, Me.CURRNAMEDataGridViewTextBoxColumn, Me.CURRRATEDataGridViewTextBoxColumn, Me.CURRAMTDataGridViewTextBoxColumn, Me.PAYAMTDataGridViewTextBoxColumn})
        Me.DailySalesByWarehousesDataGridView.DataSource = Me.DailySalesByTenderBindingSource
        Me.DailySalesByWarehousesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DailySalesByWarehousesDataGridView.Location = New System.Drawing.Point(0, 99)
        Me.DailySalesByWarehousesDataGridView.Name = "DailySalesByWarehousesDataGridView"
        Me.DailySalesByWarehousesDataGridView.ReadOnly = True
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DailySalesByWarehousesDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DailySalesByWarehousesDataGridView.RowHeadersWidth = 20
        Me.DailySalesByWarehousesDataGridView.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.DailySalesByWarehousesDataGridView.RowTemplate.Height = 18
        Me.DailySalesByWarehousesDataGridView.Size = New System.Drawing.Size(592, 424)
        Me.DailySalesByWarehousesDataGridView.TabIndex = 11
        '
        'CURRCODEDataGridViewTextBoxColumn
        '
        Me.CURRCODEDataGridViewTextBoxColumn.DataPropertyName = "CURR_CODE"
        Me.CURRCODEDataGridViewTextBoxColumn.HeaderText = "Curr#"
        Me.CURRCODEDataGridViewTextBoxColumn.Name = "CURRCODEDataGridViewTextBoxColumn"
        Me.CURRCODEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CURRNAMEDataGridViewTextBoxColumn
        '
        Me.CURRNAMEDataGridViewTextBoxColumn.DataPropertyName = "CURR_NAME"
        Me.CURRNAMEDataGridViewTextBoxColumn.HeaderText = "Currency Name"
        Me.CURRNAMEDataGridViewTextBoxColumn.Name = "CURRNAMEDataGridViewTextBoxColumn"
        Me.CURRNAMEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CURRRATEDataGridViewTextBoxColumn
        '
        Me.CURRRATEDataGridViewTextBoxColumn.DataPropertyName = "CURR_RATE"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle2.Format = "N4"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.CURRRATEDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.CURRRATEDataGridViewTextBoxColumn.HeaderText = "Rate"
        Me.CURRRATEDataGridViewTextBoxColumn.Name = "CURRRATEDataGridViewTextBoxColumn"
        Me.CURRRATEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CURRAMTDataGridViewTextBoxColumn
        '
        Me.CURRAMTDataGridViewTextBoxColumn.DataPropertyName = "CURR_AMT"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.CURRAMTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.CURRAMTDataGridViewTextBoxColumn.HeaderText = "Curr. Amt"
        Me.CURRAMTDataGridViewTextBoxColumn.Name = "CURRAMTDataGridViewTextBoxColumn"
        Me.CURRAMTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PAYAMTDataGridViewTextBoxColumn
        '
        Me.PAYAMTDataGridViewTextBoxColumn.DataPropertyName = "PAYAMT"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.PAYAMTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.PAYAMTDataGridViewTextBoxColumn.HeaderText = "Domestic Amt"
        Me.PAYAMTDataGridViewTextBoxColumn.Name = "PAYAMTDataGridViewTextBoxColumn"
        Me.PAYAMTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DailySalesByTenderBindingSource
        '
        Me.DailySalesByTenderBindingSource.DataMember = "DailySalesByTender"
        Me.DailySalesByTenderBindingSource.DataSource = Me.GALNODEXDataset
        '
        'GALNODEXDataset
        '
        Me.GALNODEXDataset.DataSetName = "GALNODEXDataset"
        Me.GALNODEXDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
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
        Me.Panel2.Size = New System.Drawing.Size(592, 55)
        Me.Panel2.TabIndex = 10
        '
        'ToDate
        '
        Me.ToDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ToDate.Location = New System.Drawing.Point(301, 23)
        Me.ToDate.Name = "ToDate"
        Me.ToDate.Size = New System.Drawing.Size(87, 20)
        Me.ToDate.TabIndex = 9
        '
        'FrDate
        '
        Me.FrDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FrDate.Location = New System.Drawing.Point(208, 23)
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
        Me.FrWH_NAMEComboBox.Size = New System.Drawing.Size(195, 21)
        Me.FrWH_NAMEComboBox.TabIndex = 7
        Me.FrWH_NAMEComboBox.ValueMember = "WHNO"
        '
        'MST_WAREHOUSEBindingSource
        '
        Me.MST_WAREHOUSEBindingSource.DataMember = "MST_WAREHOUSE"
        Me.MST_WAREHOUSEBindingSource.DataSource = Me.GALNODEXDataset
        '
        'btnRetrieve
        '
        Me.btnRetrieve.Location = New System.Drawing.Point(394, 21)
        Me.btnRetrieve.Name = "btnRetrieve"
        Me.btnRetrieve.Size = New System.Drawing.Size(75, 23)
        Me.btnRetrieve.TabIndex = 6
        Me.btnRetrieve.Text = "Retrieve"
        Me.btnRetrieve.UseVisualStyleBackColor = True
        '
        'FmDailySalesByTender
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.Controls.Add(Me.DailySalesByWarehousesDataGridView)
        Me.Controls.Add(Me.Panel2)
        Me.HelpProvider1.SetHelpKeyword(Me, "91060")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmDailySalesByTender"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Daily Sales By Tender"
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.DailySalesByWarehousesDataGridView, 0)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DailySalesByWarehousesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DailySalesByTenderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GALNODEXDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.MST_WAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DailySalesByWarehousesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents FrDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents FrWH_NAMEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btnRetrieve As System.Windows.Forms.Button
    Friend WithEvents CURRCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CURRNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CURRRATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CURRAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAYAMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DailySalesByTenderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GALNODEXDataset As ZalnoTia.GALNODEXDataset
    Friend WithEvents MST_WAREHOUSEBindingSource As System.Windows.Forms.BindingSource
End Class
