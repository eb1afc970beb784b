<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmDailySales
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
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GALNODEXDataset = New ZalnoTia.GALNODEXDataset
        Me.DailySalesByWarehousesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ToDate = New System.Windows.Forms.DateTimePicker
        Me.FrDate = New System.Windows.Forms.DateTimePicker
        Me.ToWH_NAMEComboBox = New System.Windows.Forms.ComboBox
        Me.MST_WAREHOUSEBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrWH_NAMEComboBox = New System.Windows.Forms.ComboBox
        Me.MST_WAREHOUSEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnRetrieve = New System.Windows.Forms.Button
        Me.DailySalesByWarehousesDataGridView = New System.Windows.Forms.DataGridView
        Me.TranDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH01Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH02Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH03Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH04Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH05Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH06Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH07Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH08Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH09Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH10Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH11Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH12Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH13Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH14Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH15Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH16Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH17Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH18Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH19Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WH20Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Dim WH_NAMELabel As System.Windows.Forms.Label
        Dim WH_NAMELabel1 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        WH_NAMELabel = New System.Windows.Forms.Label
        WH_NAMELabel1 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GALNODEXDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DailySalesByWarehousesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.MST_WAREHOUSEBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_WAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DailySalesByWarehousesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "C:\Program Files\Microsoft Visual Studio 8\Common7\IDE\Cynics Accounting.chm"
        '
        'WH_NAMELabel
        '
        WH_NAMELabel.AutoSize = True
        WH_NAMELabel.Location = New System.Drawing.Point(10, 7)
        WH_NAMELabel.Name = "WH_NAMELabel"
        WH_NAMELabel.Size = New System.Drawing.Size(61, 13)
        WH_NAMELabel.TabIndex = 6
        WH_NAMELabel.Text = "Fr Outlets : "
        '
        'WH_NAMELabel1
        '
        WH_NAMELabel1.AutoSize = True
        WH_NAMELabel1.Location = New System.Drawing.Point(148, 8)
        WH_NAMELabel1.Name = "WH_NAMELabel1"
        WH_NAMELabel1.Size = New System.Drawing.Size(60, 13)
        WH_NAMELabel1.TabIndex = 7
        WH_NAMELabel1.Text = "To Outlet : "
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(329, 9)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(51, 13)
        Label1.TabIndex = 10
        Label1.Text = "Fr Date : "
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(422, 9)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(55, 13)
        Label2.TabIndex = 11
        Label2.Text = "To Date : "
        '
        'GALNODEXDataset
        '
        Me.GALNODEXDataset.DataSetName = "GALNODEXDataset"
        Me.GALNODEXDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DailySalesByWarehousesBindingSource
        '
        Me.DailySalesByWarehousesBindingSource.DataMember = "DailySalesByWarehouses"
        Me.DailySalesByWarehousesBindingSource.DataSource = Me.GALNODEXDataset
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Label1)
        Me.Panel2.Controls.Add(Me.ToDate)
        Me.Panel2.Controls.Add(Me.FrDate)
        Me.Panel2.Controls.Add(WH_NAMELabel1)
        Me.Panel2.Controls.Add(Me.ToWH_NAMEComboBox)
        Me.Panel2.Controls.Add(WH_NAMELabel)
        Me.Panel2.Controls.Add(Me.FrWH_NAMEComboBox)
        Me.Panel2.Controls.Add(Me.btnRetrieve)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(0, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(600, 55)
        Me.Panel2.TabIndex = 5
        '
        'ToDate
        '
        Me.ToDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ToDate.Location = New System.Drawing.Point(422, 25)
        Me.ToDate.Name = "ToDate"
        Me.ToDate.Size = New System.Drawing.Size(87, 20)
        Me.ToDate.TabIndex = 9
        '
        'FrDate
        '
        Me.FrDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FrDate.Location = New System.Drawing.Point(329, 25)
        Me.FrDate.Name = "FrDate"
        Me.FrDate.Size = New System.Drawing.Size(87, 20)
        Me.FrDate.TabIndex = 7
        '
        'ToWH_NAMEComboBox
        '
        Me.ToWH_NAMEComboBox.DataSource = Me.MST_WAREHOUSEBindingSource1
        Me.ToWH_NAMEComboBox.DisplayMember = "WH_NAME"
        Me.ToWH_NAMEComboBox.FormattingEnabled = True
        Me.ToWH_NAMEComboBox.Location = New System.Drawing.Point(148, 24)
        Me.ToWH_NAMEComboBox.Name = "ToWH_NAMEComboBox"
        Me.ToWH_NAMEComboBox.Size = New System.Drawing.Size(133, 21)
        Me.ToWH_NAMEComboBox.TabIndex = 8
        Me.ToWH_NAMEComboBox.ValueMember = "WHNO"
        '
        'MST_WAREHOUSEBindingSource1
        '
        Me.MST_WAREHOUSEBindingSource1.DataMember = "MST_WAREHOUSE"
        Me.MST_WAREHOUSEBindingSource1.DataSource = Me.GALNODEXDataset
        '
        'FrWH_NAMEComboBox
        '
        Me.FrWH_NAMEComboBox.DataSource = Me.MST_WAREHOUSEBindingSource
        Me.FrWH_NAMEComboBox.DisplayMember = "WH_NAME"
        Me.FrWH_NAMEComboBox.FormattingEnabled = True
        Me.FrWH_NAMEComboBox.Location = New System.Drawing.Point(10, 23)
        Me.FrWH_NAMEComboBox.Name = "FrWH_NAMEComboBox"
        Me.FrWH_NAMEComboBox.Size = New System.Drawing.Size(133, 21)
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
        Me.btnRetrieve.Location = New System.Drawing.Point(515, 23)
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DailySalesByWarehousesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DailySalesByWarehousesDataGridView.ColumnHeadersHeight = 18
        Me.DailySalesByWarehousesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TranDateColumn, Me.WH01Column, Me.WH02Column, Me.WH03Column, Me.WH04Column, Me.WH05Column, Me.WH06Column, Me.WH07Column, Me.WH08Column, Me.WH09Column, Me.WH10Column, Me.WH11Column, Me.WH12Column, Me.WH13Column, Me.WH14Column, Me.WH15Column, Me.WH16Column, Me.WH17Column, Me.WH18Column, Me.WH19Column, Me.WH20Column})
        Me.DailySalesByWarehousesDataGridView.DataSource = Me.DailySalesByWarehousesBindingSource
        Me.DailySalesByWarehousesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DailySalesByWarehousesDataGridView.Location = New System.Drawing.Point(0, 99)
        Me.DailySalesByWarehousesDataGridView.Name = "DailySalesByWarehousesDataGridView"
        Me.DailySalesByWarehousesDataGridView.ReadOnly = True
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DailySalesByWarehousesDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DailySalesByWarehousesDataGridView.RowHeadersWidth = 20
        Me.DailySalesByWarehousesDataGridView.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.DailySalesByWarehousesDataGridView.RowTemplate.Height = 18
        Me.DailySalesByWarehousesDataGridView.Size = New System.Drawing.Size(600, 424)
        Me.DailySalesByWarehousesDataGridView.TabIndex = 6
        '
        'TranDateColumn
        '
        Me.TranDateColumn.DataPropertyName = "TRAN_DATE"
        Me.TranDateColumn.HeaderText = "Tran. Date"
        Me.TranDateColumn.Name = "TranDateColumn"
        Me.TranDateColumn.ReadOnly = True
        Me.TranDateColumn.Width = 80
        '
        'WH01Column
        '
        Me.WH01Column.DataPropertyName = "WH01VAL"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.WH01Column.DefaultCellStyle = DataGridViewCellStyle2
        Me.WH01Column.HeaderText = "WH01VAL"
        Me.WH01Column.Name = "WH01Column"
        Me.WH01Column.ReadOnly = True
        Me.WH01Column.Width = 80
        '
        'WH02Column
        '
        Me.WH02Column.DataPropertyName = "WH02VAL"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH02Column.DefaultCellStyle = DataGridViewCellStyle3
        Me.WH02Column.HeaderText = "WH02VAL"
        Me.WH02Column.Name = "WH02Column"
        Me.WH02Column.ReadOnly = True
        Me.WH02Column.Width = 80
        '
        'WH03Column
        '
        Me.WH03Column.DataPropertyName = "WH03VAL"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH03Column.DefaultCellStyle = DataGridViewCellStyle4
        Me.WH03Column.HeaderText = "WH03VAL"
        Me.WH03Column.Name = "WH03Column"
        Me.WH03Column.ReadOnly = True
        Me.WH03Column.Width = 80
        '
        'WH04Column
        '
        Me.WH04Column.DataPropertyName = "WH04VAL"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH04Column.DefaultCellStyle = DataGridViewCellStyle5
        Me.WH04Column.HeaderText = "WH04VAL"
        Me.WH04Column.Name = "WH04Column"
        Me.WH04Column.ReadOnly = True
        Me.WH04Column.Width = 80
        '
        'WH05Column
        '
        Me.WH05Column.DataPropertyName = "WH05VAL"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH05Column.DefaultCellStyle = DataGridViewCellStyle6
        Me.WH05Column.HeaderText = "WH05VAL"
        Me.WH05Column.Name = "WH05Column"
        Me.WH05Column.ReadOnly = True
        Me.WH05Column.Width = 80
        '
        'WH06Column
        '
        Me.WH06Column.DataPropertyName = "WH06VAL"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH06Column.DefaultCellStyle = DataGridViewCellStyle7
        Me.WH06Column.HeaderText = "WH06VAL"
        Me.WH06Column.Name = "WH06Column"
        Me.WH06Column.ReadOnly = True
        Me.WH06Column.Width = 80
        '
        'WH07Column
        '
        Me.WH07Column.DataPropertyName = "WH07VAL"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH07Column.DefaultCellStyle = DataGridViewCellStyle8
        Me.WH07Column.HeaderText = "WH07VAL"
        Me.WH07Column.Name = "WH07Column"
        Me.WH07Column.ReadOnly = True
        Me.WH07Column.Width = 80
        '
        'WH08Column
        '
        Me.WH08Column.DataPropertyName = "WH08VAL"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH08Column.DefaultCellStyle = DataGridViewCellStyle9
        Me.WH08Column.HeaderText = "WH08VAL"
        Me.WH08Column.Name = "WH08Column"
        Me.WH08Column.ReadOnly = True
        Me.WH08Column.Width = 80
        '
        'WH09Column
        '
        Me.WH09Column.DataPropertyName = "WH09VAL"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH09Column.DefaultCellStyle = DataGridViewCellStyle10
        Me.WH09Column.HeaderText = "WH09VAL"
        Me.WH09Column.Name = "WH09Column"
        Me.WH09Column.ReadOnly = True
        Me.WH09Column.Width = 80
        '
        'WH10Column
        '
        Me.WH10Column.DataPropertyName = "WH10VAL"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH10Column.DefaultCellStyle = DataGridViewCellStyle11
        Me.WH10Column.HeaderText = "WH10VAL"
        Me.WH10Column.Name = "WH10Column"
        Me.WH10Column.ReadOnly = True
        Me.WH10Column.Width = 80
        '
        'WH11Column
        '
        Me.WH11Column.DataPropertyName = "WH11VAL"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH11Column.DefaultCellStyle = DataGridViewCellStyle12
        Me.WH11Column.HeaderText = "WH11VAL"
        Me.WH11Column.Name = "WH11Column"
        Me.WH11Column.ReadOnly = True
        Me.WH11Column.Width = 80
        '
        'WH12Column
        '
        Me.WH12Column.DataPropertyName = "WH12VAL"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH12Column.DefaultCellStyle = DataGridViewCellStyle13
        Me.WH12Column.HeaderText = "WH12VAL"
        Me.WH12Column.Name = "WH12Column"
        Me.WH12Column.ReadOnly = True
        Me.WH12Column.Width = 80
        '
        'WH13Column
        '
        Me.WH13Column.DataPropertyName = "WH13VAL"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH13Column.DefaultCellStyle = DataGridViewCellStyle14
        Me.WH13Column.HeaderText = "WH13VAL"
        Me.WH13Column.Name = "WH13Column"
        Me.WH13Column.ReadOnly = True
        Me.WH13Column.Width = 80
        '
        'WH14Column
        '
        Me.WH14Column.DataPropertyName = "WH14VAL"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH14Column.DefaultCellStyle = DataGridViewCellStyle15
        Me.WH14Column.HeaderText = "WH14VAL"
        Me.WH14Column.Name = "WH14Column"
        Me.WH14Column.ReadOnly = True
        Me.WH14Column.Width = 80
        '
        'WH15Column
        '
        Me.WH15Column.DataPropertyName = "WH15VAL"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH15Column.DefaultCellStyle = DataGridViewCellStyle16
        Me.WH15Column.HeaderText = "WH15VAL"
        Me.WH15Column.Name = "WH15Column"
        Me.WH15Column.ReadOnly = True
        Me.WH15Column.Width = 80
        '
        'WH16Column
        '
        Me.WH16Column.DataPropertyName = "WH16VAL"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH16Column.DefaultCellStyle = DataGridViewCellStyle18
        Me.WH16Column.HeaderText = "WH16VAL"
        Me.WH16Column.Name = "WH16Column"
        Me.WH16Column.ReadOnly = True
        Me.WH16Column.Width = 80
        '
        'WH17Column
        '
        Me.WH17Column.DataPropertyName = "WH17VAL"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH17Column.DefaultCellStyle = DataGridViewCellStyle19
        Me.WH17Column.HeaderText = "WH17VAL"
        Me.WH17Column.Name = "WH17Column"
        Me.WH17Column.ReadOnly = True
        Me.WH17Column.Width = 80
        '
        'WH18Column
        '
        Me.WH18Column.DataPropertyName = "WH18VAL"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH18Column.DefaultCellStyle = DataGridViewCellStyle20
        Me.WH18Column.HeaderText = "WH18VAL"
        Me.WH18Column.Name = "WH18Column"
        Me.WH18Column.ReadOnly = True
        Me.WH18Column.Width = 80
        '
        'WH19Column
        '
        Me.WH19Column.DataPropertyName = "WH19VAL"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH19Column.DefaultCellStyle = DataGridViewCellStyle21
        Me.WH19Column.HeaderText = "WH19VAL"
        Me.WH19Column.Name = "WH19Column"
        Me.WH19Column.ReadOnly = True
        Me.WH19Column.Width = 80
        '
        'WH20Column
        '
        Me.WH20Column.DataPropertyName = "WH20VAL"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.WH20Column.DefaultCellStyle = DataGridViewCellStyle22
        Me.WH20Column.HeaderText = "WH20VAL"
        Me.WH20Column.Name = "WH20Column"
        Me.WH20Column.ReadOnly = True
        Me.WH20Column.Width = 80
        '
        'FmDailySales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(600, 523)
        Me.Controls.Add(Me.DailySalesByWarehousesDataGridView)
        Me.Controls.Add(Me.Panel2)
        Me.HelpProvider1.SetHelpKeyword(Me, "91040")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmDailySales"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Daily Sales"
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.DailySalesByWarehousesDataGridView, 0)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GALNODEXDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DailySalesByWarehousesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.MST_WAREHOUSEBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_WAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DailySalesByWarehousesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GALNODEXDataset As ZalnoTia.GALNODEXDataset
    Friend WithEvents DailySalesByWarehousesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnRetrieve As System.Windows.Forms.Button
    Friend WithEvents DailySalesByWarehousesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents FrDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToWH_NAMEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MST_WAREHOUSEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FrWH_NAMEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MST_WAREHOUSEBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TranDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH01Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH02Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH03Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH04Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH05Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH06Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH07Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH08Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH09Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH10Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH11Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH12Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH13Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH14Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH15Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH16Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH17Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH18Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH19Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WH20Column As System.Windows.Forms.DataGridViewTextBoxColumn


End Class
