Partial Class FmInvTotal
    Inherits ZalnoTia.StdDBForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Me.TRN_ITEM_BALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarvoZaSummaryDataset = New ZalnoTia.GarvoZaSummaryDataset()
        Me.MST_WAREHOUSEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.YearGrid = New System.Windows.Forms.DataGridView()
        Me.ITEMCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ITEMNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OPENQTYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCQTYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCQTY01DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCQTY02DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCQTY03DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCQTY04DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCQTY05DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCQTY06DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCQTY07DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCQTY08DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCQTY09DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCQTY10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCQTY11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCQTY12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOQTYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOQTY01DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOQTY02DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOQTY03DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOQTY04DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOQTY05DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOQTY06DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOQTY07DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOQTY08DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOQTY09DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOQTY10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOQTY11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DOQTY12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AJQTYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AJQTY01DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AJQTY02DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AJQTY03DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AJQTY04DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AJQTY05DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AJQTY06DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AJQTY07DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AJQTY08DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AJQTY09DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AJQTY10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AJQTY11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AJQTY12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIQTYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIQTY01DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIQTY02DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIQTY03DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIQTY04DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIQTY05DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIQTY06DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIQTY07DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIQTY08DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIQTY09DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIQTY10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIQTY11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIQTY12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROQTYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROQTY01DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROQTY02DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROQTY03DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROQTY04DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROQTY05DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROQTY06DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROQTY07DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROQTY08DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROQTY09DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROQTY10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROQTY11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROQTY12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_YEAR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_07 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_09 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WHCombobox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.udYear = New System.Windows.Forms.NumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rbItemName = New System.Windows.Forms.RadioButton()
        Me.rbItemCode = New System.Windows.Forms.RadioButton()
        Me.SearchItem = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_ITEM_BALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarvoZaSummaryDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_WAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YearGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "C:\Program Files\Microsoft Visual Studio 8\Common7\IDE\Dralerel Accounting.chm"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(3, 6)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(83, 13)
        Label1.TabIndex = 2
        Label1.Text = "Warehouse : "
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
        'TRN_ITEM_BALBindingSource
        '
        Me.TRN_ITEM_BALBindingSource.DataMember = "TRN_ITEM_BAL"
        Me.TRN_ITEM_BALBindingSource.DataSource = Me.GarvoZaSummaryDataset
        '
        'GarvoZaSummaryDataset
        '
        Me.GarvoZaSummaryDataset.DataSetName = "GarvoZaSummaryDataset"
        Me.GarvoZaSummaryDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_WAREHOUSEBindingSource
        '
        Me.MST_WAREHOUSEBindingSource.DataMember = "MST_WAREHOUSE"
        Me.MST_WAREHOUSEBindingSource.DataSource = Me.GarvoZaSummaryDataset
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(338, 4)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(73, 20)
        Me.NumericUpDown2.TabIndex = 5
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(301, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Year"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_WAREHOUSEBindingSource, "WH_NAME", True))
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(87, 3)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(193, 21)
        Me.ComboBox1.TabIndex = 3
        '
        'YearGrid
        '
        Me.YearGrid.AllowUserToAddRows = False
        Me.YearGrid.AllowUserToDeleteRows = False
        Me.YearGrid.AutoGenerateColumns = False
        Me.YearGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.YearGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.YearGrid.ColumnHeadersHeight = 20
        Me.YearGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ITEMCODEDataGridViewTextBoxColumn, Me.ITEMNAMEDataGridViewTextBoxColumn, Me.OPENQTYDataGridViewTextBoxColumn, Me.RCQTYDataGridViewTextBoxColumn, Me.RCQTY01DataGridViewTextBoxColumn, Me.RCQTY02DataGridViewTextBoxColumn, Me.RCQTY03DataGridViewTextBoxColumn, Me.RCQTY04DataGridViewTextBoxColumn, Me.RCQTY05DataGridViewTextBoxColumn, Me.RCQTY06DataGridViewTextBoxColumn, Me.RCQTY07DataGridViewTextBoxColumn, Me.RCQTY08DataGridViewTextBoxColumn, Me.RCQTY09DataGridViewTextBoxColumn, Me.RCQTY10DataGridViewTextBoxColumn, Me.RCQTY11DataGridViewTextBoxColumn, Me.RCQTY12DataGridViewTextBoxColumn, Me.DOQTYDataGridViewTextBoxColumn, Me.DOQTY01DataGridViewTextBoxColumn, Me.DOQTY02DataGridViewTextBoxColumn, Me.DOQTY03DataGridViewTextBoxColumn, Me.DOQTY04DataGridViewTextBoxColumn, Me.DOQTY05DataGridViewTextBoxColumn, Me.DOQTY06DataGridViewTextBoxColumn, Me.DOQTY07DataGridViewTextBoxColumn, Me.DOQTY08DataGridViewTextBoxColumn, Me.DOQTY09DataGridViewTextBoxColumn, Me.DOQTY10DataGridViewTextBoxColumn, Me.DOQTY11DataGridViewTextBoxColumn, Me.DOQTY12DataGridViewTextBoxColumn, Me.AJQTYDataGridViewTextBoxColumn, Me.AJQTY01DataGridViewTextBoxColumn, Me.AJQTY02DataGridViewTextBoxColumn, Me.AJQTY03DataGridViewTextBoxColumn, Me.AJQTY04DataGridViewTextBoxColumn, Me.AJQTY05DataGridViewTextBoxColumn, Me.AJQTY06DataGridViewTextBoxColumn, Me.AJQTY07DataGridViewTextBoxColumn, Me.AJQTY08DataGridViewTextBoxColumn, Me.AJQTY09DataGridViewTextBoxColumn, Me.AJQTY10DataGridViewTextBoxColumn, Me.AJQTY11DataGridViewTextBoxColumn, Me.AJQTY12DataGridViewTextBoxColumn, Me.RIQTYDataGridViewTextBoxColumn, Me.RIQTY01DataGridViewTextBoxColumn, Me.RIQTY02DataGridViewTextBoxColumn, Me.RIQTY03DataGridViewTextBoxColumn, Me.RIQTY04DataGridViewTextBoxColumn, Me.RIQTY05DataGridViewTextBoxColumn, Me.RIQTY06DataGridViewTextBoxColumn, Me.RIQTY07DataGridViewTextBoxColumn, Me.RIQTY08DataGridViewTextBoxColumn, Me.RIQTY09DataGridViewTextBoxColumn, Me.RIQTY10DataGridViewTextBoxColumn, Me.RIQTY11DataGridViewTextBoxColumn, Me.RIQTY12DataGridViewTextBoxColumn, Me.ROQTYDataGridViewTextBoxColumn, Me.ROQTY01DataGridViewTextBoxColumn, Me.ROQTY02DataGridViewTextBoxColumn, Me.ROQTY03DataGridViewTextBoxColumn, Me.ROQTY04DataGridViewTextBoxColumn, Me.ROQTY05DataGridViewTextBoxColumn, Me.ROQTY06DataGridViewTextBoxColumn, Me.ROQTY07DataGridViewTextBoxColumn, Me.ROQTY08DataGridViewTextBoxColumn, Me.ROQTY09DataGridViewTextBoxColumn, Me.ROQTY10DataGridViewTextBoxColumn, Me.ROQTY11DataGridViewTextBoxColumn, Me.ROQTY12DataGridViewTextBoxColumn, Me.TOTAL_YEAR, Me.TOTAL_01, Me.TOTAL_02, Me.TOTAL_03, Me.TOTAL_04, Me.TOTAL_05, Me.TOTAL_06, Me.TOTAL_07, Me.TOTAL_08, Me.TOTAL_09, Me.TOTAL_10, Me.TOTAL_11, Me.TOTAL_12})
        Me.YearGrid.DataSource = Me.TRN_ITEM_BALBindingSource
        Me.YearGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.YearGrid.Location = New System.Drawing.Point(0, 102)
        Me.YearGrid.Margin = New System.Windows.Forms.Padding(0)
        Me.YearGrid.Name = "YearGrid"
        Me.YearGrid.ReadOnly = True
        Me.YearGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.YearGrid.RowHeadersWidth = 10
        Me.YearGrid.RowTemplate.Height = 20
        Me.YearGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.YearGrid.Size = New System.Drawing.Size(592, 421)
        Me.YearGrid.TabIndex = 5
        '
        'ITEMCODEDataGridViewTextBoxColumn
        '
        Me.ITEMCODEDataGridViewTextBoxColumn.DataPropertyName = "ITEM_CODE"
        Me.ITEMCODEDataGridViewTextBoxColumn.HeaderText = "Item#"
        Me.ITEMCODEDataGridViewTextBoxColumn.Name = "ITEMCODEDataGridViewTextBoxColumn"
        Me.ITEMCODEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ITEMNAMEDataGridViewTextBoxColumn
        '
        Me.ITEMNAMEDataGridViewTextBoxColumn.DataPropertyName = "ITEM_NAME"
        Me.ITEMNAMEDataGridViewTextBoxColumn.HeaderText = "Item Name"
        Me.ITEMNAMEDataGridViewTextBoxColumn.Name = "ITEMNAMEDataGridViewTextBoxColumn"
        Me.ITEMNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ITEMNAMEDataGridViewTextBoxColumn.Width = 150
        '
        'OPENQTYDataGridViewTextBoxColumn
        '
        Me.OPENQTYDataGridViewTextBoxColumn.DataPropertyName = "OPEN_QTY"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.OPENQTYDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.OPENQTYDataGridViewTextBoxColumn.HeaderText = "OpnQty"
        Me.OPENQTYDataGridViewTextBoxColumn.Name = "OPENQTYDataGridViewTextBoxColumn"
        Me.OPENQTYDataGridViewTextBoxColumn.ReadOnly = True
        Me.OPENQTYDataGridViewTextBoxColumn.Width = 60
        '
        'RCQTYDataGridViewTextBoxColumn
        '
        Me.RCQTYDataGridViewTextBoxColumn.DataPropertyName = "RC_QTY"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.RCQTYDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.RCQTYDataGridViewTextBoxColumn.HeaderText = "RcQty"
        Me.RCQTYDataGridViewTextBoxColumn.Name = "RCQTYDataGridViewTextBoxColumn"
        Me.RCQTYDataGridViewTextBoxColumn.ReadOnly = True
        Me.RCQTYDataGridViewTextBoxColumn.Width = 60
        '
        'RCQTY01DataGridViewTextBoxColumn
        '
        Me.RCQTY01DataGridViewTextBoxColumn.DataPropertyName = "RC_QTY_01"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.RCQTY01DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.RCQTY01DataGridViewTextBoxColumn.HeaderText = "RcQty01"
        Me.RCQTY01DataGridViewTextBoxColumn.Name = "RCQTY01DataGridViewTextBoxColumn"
        Me.RCQTY01DataGridViewTextBoxColumn.ReadOnly = True
        Me.RCQTY01DataGridViewTextBoxColumn.Visible = False
        Me.RCQTY01DataGridViewTextBoxColumn.Width = 60
        '
        'RCQTY02DataGridViewTextBoxColumn
        '
        Me.RCQTY02DataGridViewTextBoxColumn.DataPropertyName = "RC_QTY_02"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.RCQTY02DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.RCQTY02DataGridViewTextBoxColumn.HeaderText = "RcQty02"
        Me.RCQTY02DataGridViewTextBoxColumn.Name = "RCQTY02DataGridViewTextBoxColumn"
        Me.RCQTY02DataGridViewTextBoxColumn.ReadOnly = True
        Me.RCQTY02DataGridViewTextBoxColumn.Visible = False
        Me.RCQTY02DataGridViewTextBoxColumn.Width = 60
        '
        'RCQTY03DataGridViewTextBoxColumn
        '
        Me.RCQTY03DataGridViewTextBoxColumn.DataPropertyName = "RC_QTY_03"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.RCQTY03DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.RCQTY03DataGridViewTextBoxColumn.HeaderText = "RcQty03"
        Me.RCQTY03DataGridViewTextBoxColumn.Name = "RCQTY03DataGridViewTextBoxColumn"
        Me.RCQTY03DataGridViewTextBoxColumn.ReadOnly = True
        Me.RCQTY03DataGridViewTextBoxColumn.Visible = False
        Me.RCQTY03DataGridViewTextBoxColumn.Width = 60
        '
        'RCQTY04DataGridViewTextBoxColumn
        '
        Me.RCQTY04DataGridViewTextBoxColumn.DataPropertyName = "RC_QTY_04"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.RCQTY04DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.RCQTY04DataGridViewTextBoxColumn.HeaderText = "RcQty04"
        Me.RCQTY04DataGridViewTextBoxColumn.Name = "RCQTY04DataGridViewTextBoxColumn"
        Me.RCQTY04DataGridViewTextBoxColumn.ReadOnly = True
        Me.RCQTY04DataGridViewTextBoxColumn.Visible = False
        Me.RCQTY04DataGridViewTextBoxColumn.Width = 60
        '
        'RCQTY05DataGridViewTextBoxColumn
        '
        Me.RCQTY05DataGridViewTextBoxColumn.DataPropertyName = "RC_QTY_05"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.RCQTY05DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.RCQTY05DataGridViewTextBoxColumn.HeaderText = "RcQty05"
        Me.RCQTY05DataGridViewTextBoxColumn.Name = "RCQTY05DataGridViewTextBoxColumn"
        Me.RCQTY05DataGridViewTextBoxColumn.ReadOnly = True
        Me.RCQTY05DataGridViewTextBoxColumn.Visible = False
        Me.RCQTY05DataGridViewTextBoxColumn.Width = 60
        '
        'RCQTY06DataGridViewTextBoxColumn
        '
        Me.RCQTY06DataGridViewTextBoxColumn.DataPropertyName = "RC_QTY_06"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.RCQTY06DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.RCQTY06DataGridViewTextBoxColumn.HeaderText = "RcQty06"
        Me.RCQTY06DataGridViewTextBoxColumn.Name = "RCQTY06DataGridViewTextBoxColumn"
        Me.RCQTY06DataGridViewTextBoxColumn.ReadOnly = True
        Me.RCQTY06DataGridViewTextBoxColumn.Visible = False
        Me.RCQTY06DataGridViewTextBoxColumn.Width = 60
        '
        'RCQTY07DataGridViewTextBoxColumn
        '
        Me.RCQTY07DataGridViewTextBoxColumn.DataPropertyName = "RC_QTY_07"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.RCQTY07DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.RCQTY07DataGridViewTextBoxColumn.HeaderText = "RcQty07"
        Me.RCQTY07DataGridViewTextBoxColumn.Name = "RCQTY07DataGridViewTextBoxColumn"
        Me.RCQTY07DataGridViewTextBoxColumn.ReadOnly = True
        Me.RCQTY07DataGridViewTextBoxColumn.Visible = False
        Me.RCQTY07DataGridViewTextBoxColumn.Width = 60
        '
        'RCQTY08DataGridViewTextBoxColumn
        '
        Me.RCQTY08DataGridViewTextBoxColumn.DataPropertyName = "RC_QTY_08"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.RCQTY08DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.RCQTY08DataGridViewTextBoxColumn.HeaderText = "RcQty08"
        Me.RCQTY08DataGridViewTextBoxColumn.Name = "RCQTY08DataGridViewTextBoxColumn"
        Me.RCQTY08DataGridViewTextBoxColumn.ReadOnly = True
        Me.RCQTY08DataGridViewTextBoxColumn.Visible = False
        Me.RCQTY08DataGridViewTextBoxColumn.Width = 60
        '
        'RCQTY09DataGridViewTextBoxColumn
        '
        Me.RCQTY09DataGridViewTextBoxColumn.DataPropertyName = "RC_QTY_09"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.RCQTY09DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.RCQTY09DataGridViewTextBoxColumn.HeaderText = "RcQty09"
        Me.RCQTY09DataGridViewTextBoxColumn.Name = "RCQTY09DataGridViewTextBoxColumn"
        Me.RCQTY09DataGridViewTextBoxColumn.ReadOnly = True
        Me.RCQTY09DataGridViewTextBoxColumn.Visible = False
        Me.RCQTY09DataGridViewTextBoxColumn.Width = 60
        '
        'RCQTY10DataGridViewTextBoxColumn
        '
        Me.RCQTY10DataGridViewTextBoxColumn.DataPropertyName = "RC_QTY_10"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle13.Format = "N0"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.RCQTY10DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.RCQTY10DataGridViewTextBoxColumn.HeaderText = "RcQty10"
        Me.RCQTY10DataGridViewTextBoxColumn.Name = "RCQTY10DataGridViewTextBoxColumn"
        Me.RCQTY10DataGridViewTextBoxColumn.ReadOnly = True
        Me.RCQTY10DataGridViewTextBoxColumn.Visible = False
        Me.RCQTY10DataGridViewTextBoxColumn.Width = 60
        '
        'RCQTY11DataGridViewTextBoxColumn
        '
        Me.RCQTY11DataGridViewTextBoxColumn.DataPropertyName = "RC_QTY_11"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle14.Format = "N0"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.RCQTY11DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.RCQTY11DataGridViewTextBoxColumn.HeaderText = "RcQty11"
        Me.RCQTY11DataGridViewTextBoxColumn.Name = "RCQTY11DataGridViewTextBoxColumn"
        Me.RCQTY11DataGridViewTextBoxColumn.ReadOnly = True
        Me.RCQTY11DataGridViewTextBoxColumn.Visible = False
        Me.RCQTY11DataGridViewTextBoxColumn.Width = 60
        '
        'RCQTY12DataGridViewTextBoxColumn
        '
        Me.RCQTY12DataGridViewTextBoxColumn.DataPropertyName = "RC_QTY_12"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle15.Format = "N0"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.RCQTY12DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.RCQTY12DataGridViewTextBoxColumn.HeaderText = "RcQty12"
        Me.RCQTY12DataGridViewTextBoxColumn.Name = "RCQTY12DataGridViewTextBoxColumn"
        Me.RCQTY12DataGridViewTextBoxColumn.ReadOnly = True
        Me.RCQTY12DataGridViewTextBoxColumn.Visible = False
        Me.RCQTY12DataGridViewTextBoxColumn.Width = 60
        '
        'DOQTYDataGridViewTextBoxColumn
        '
        Me.DOQTYDataGridViewTextBoxColumn.DataPropertyName = "DO_QTY"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.DOQTYDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.DOQTYDataGridViewTextBoxColumn.HeaderText = "DOQty"
        Me.DOQTYDataGridViewTextBoxColumn.Name = "DOQTYDataGridViewTextBoxColumn"
        Me.DOQTYDataGridViewTextBoxColumn.ReadOnly = True
        Me.DOQTYDataGridViewTextBoxColumn.Width = 60
        '
        'DOQTY01DataGridViewTextBoxColumn
        '
        Me.DOQTY01DataGridViewTextBoxColumn.DataPropertyName = "DO_QTY_01"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle17.Format = "N0"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.DOQTY01DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.DOQTY01DataGridViewTextBoxColumn.HeaderText = "DOQty01"
        Me.DOQTY01DataGridViewTextBoxColumn.Name = "DOQTY01DataGridViewTextBoxColumn"
        Me.DOQTY01DataGridViewTextBoxColumn.ReadOnly = True
        Me.DOQTY01DataGridViewTextBoxColumn.Visible = False
        Me.DOQTY01DataGridViewTextBoxColumn.Width = 60
        '
        'DOQTY02DataGridViewTextBoxColumn
        '
        Me.DOQTY02DataGridViewTextBoxColumn.DataPropertyName = "DO_QTY_02"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle18.Format = "N0"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.DOQTY02DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.DOQTY02DataGridViewTextBoxColumn.HeaderText = "DOQty02"
        Me.DOQTY02DataGridViewTextBoxColumn.Name = "DOQTY02DataGridViewTextBoxColumn"
        Me.DOQTY02DataGridViewTextBoxColumn.ReadOnly = True
        Me.DOQTY02DataGridViewTextBoxColumn.Visible = False
        Me.DOQTY02DataGridViewTextBoxColumn.Width = 60
        '
        'DOQTY03DataGridViewTextBoxColumn
        '
        Me.DOQTY03DataGridViewTextBoxColumn.DataPropertyName = "DO_QTY_03"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle19.Format = "N0"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.DOQTY03DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.DOQTY03DataGridViewTextBoxColumn.HeaderText = "DOQty03"
        Me.DOQTY03DataGridViewTextBoxColumn.Name = "DOQTY03DataGridViewTextBoxColumn"
        Me.DOQTY03DataGridViewTextBoxColumn.ReadOnly = True
        Me.DOQTY03DataGridViewTextBoxColumn.Visible = False
        Me.DOQTY03DataGridViewTextBoxColumn.Width = 60
        '
        'DOQTY04DataGridViewTextBoxColumn
        '
        Me.DOQTY04DataGridViewTextBoxColumn.DataPropertyName = "DO_QTY_04"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle20.Format = "N0"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.DOQTY04DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.DOQTY04DataGridViewTextBoxColumn.HeaderText = "DOQty04"
        Me.DOQTY04DataGridViewTextBoxColumn.Name = "DOQTY04DataGridViewTextBoxColumn"
        Me.DOQTY04DataGridViewTextBoxColumn.ReadOnly = True
        Me.DOQTY04DataGridViewTextBoxColumn.Visible = False
        Me.DOQTY04DataGridViewTextBoxColumn.Width = 60
        '
        'DOQTY05DataGridViewTextBoxColumn
        '
        Me.DOQTY05DataGridViewTextBoxColumn.DataPropertyName = "DO_QTY_05"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle21.Format = "N0"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.DOQTY05DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.DOQTY05DataGridViewTextBoxColumn.HeaderText = "DOQty05"
        Me.DOQTY05DataGridViewTextBoxColumn.Name = "DOQTY05DataGridViewTextBoxColumn"
        Me.DOQTY05DataGridViewTextBoxColumn.ReadOnly = True
        Me.DOQTY05DataGridViewTextBoxColumn.Visible = False
        Me.DOQTY05DataGridViewTextBoxColumn.Width = 60
        '
        'DOQTY06DataGridViewTextBoxColumn
        '
        Me.DOQTY06DataGridViewTextBoxColumn.DataPropertyName = "DO_QTY_06"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle22.Format = "N0"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.DOQTY06DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.DOQTY06DataGridViewTextBoxColumn.HeaderText = "DOQty06"
        Me.DOQTY06DataGridViewTextBoxColumn.Name = "DOQTY06DataGridViewTextBoxColumn"
        Me.DOQTY06DataGridViewTextBoxColumn.ReadOnly = True
        Me.DOQTY06DataGridViewTextBoxColumn.Visible = False
        Me.DOQTY06DataGridViewTextBoxColumn.Width = 60
        '
        'DOQTY07DataGridViewTextBoxColumn
        '
        Me.DOQTY07DataGridViewTextBoxColumn.DataPropertyName = "DO_QTY_07"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle23.Format = "N0"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.DOQTY07DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.DOQTY07DataGridViewTextBoxColumn.HeaderText = "DOQty07"
        Me.DOQTY07DataGridViewTextBoxColumn.Name = "DOQTY07DataGridViewTextBoxColumn"
        Me.DOQTY07DataGridViewTextBoxColumn.ReadOnly = True
        Me.DOQTY07DataGridViewTextBoxColumn.Visible = False
        Me.DOQTY07DataGridViewTextBoxColumn.Width = 60
        '
        'DOQTY08DataGridViewTextBoxColumn
        '
        Me.DOQTY08DataGridViewTextBoxColumn.DataPropertyName = "DO_QTY_08"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle24.Format = "N0"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.DOQTY08DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle24
        Me.DOQTY08DataGridViewTextBoxColumn.HeaderText = "DOQty08"
        Me.DOQTY08DataGridViewTextBoxColumn.Name = "DOQTY08DataGridViewTextBoxColumn"
        Me.DOQTY08DataGridViewTextBoxColumn.ReadOnly = True
        Me.DOQTY08DataGridViewTextBoxColumn.Visible = False
        Me.DOQTY08DataGridViewTextBoxColumn.Width = 60
        '
        'DOQTY09DataGridViewTextBoxColumn
        '
        Me.DOQTY09DataGridViewTextBoxColumn.DataPropertyName = "DO_QTY_09"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle25.Format = "N0"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.DOQTY09DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle25
        Me.DOQTY09DataGridViewTextBoxColumn.HeaderText = "DOQty09"
        Me.DOQTY09DataGridViewTextBoxColumn.Name = "DOQTY09DataGridViewTextBoxColumn"
        Me.DOQTY09DataGridViewTextBoxColumn.ReadOnly = True
        Me.DOQTY09DataGridViewTextBoxColumn.Visible = False
        Me.DOQTY09DataGridViewTextBoxColumn.Width = 60
        '
        'DOQTY10DataGridViewTextBoxColumn
        '
        Me.DOQTY10DataGridViewTextBoxColumn.DataPropertyName = "DO_QTY_10"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle26.Format = "N0"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.DOQTY10DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle26
        Me.DOQTY10DataGridViewTextBoxColumn.HeaderText = "DOQty10"
        Me.DOQTY10DataGridViewTextBoxColumn.Name = "DOQTY10DataGridViewTextBoxColumn"
        Me.DOQTY10DataGridViewTextBoxColumn.ReadOnly = True
        Me.DOQTY10DataGridViewTextBoxColumn.Visible = False
        Me.DOQTY10DataGridViewTextBoxColumn.Width = 60
        '
        'DOQTY11DataGridViewTextBoxColumn
        '
        Me.DOQTY11DataGridViewTextBoxColumn.DataPropertyName = "DO_QTY_11"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle27.Format = "N0"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.DOQTY11DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle27
        Me.DOQTY11DataGridViewTextBoxColumn.HeaderText = "DOQty11"
        Me.DOQTY11DataGridViewTextBoxColumn.Name = "DOQTY11DataGridViewTextBoxColumn"
        Me.DOQTY11DataGridViewTextBoxColumn.ReadOnly = True
        Me.DOQTY11DataGridViewTextBoxColumn.Visible = False
        Me.DOQTY11DataGridViewTextBoxColumn.Width = 60
        '
        'DOQTY12DataGridViewTextBoxColumn
        '
        Me.DOQTY12DataGridViewTextBoxColumn.DataPropertyName = "DO_QTY_12"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle28.Format = "N0"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.DOQTY12DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle28
        Me.DOQTY12DataGridViewTextBoxColumn.HeaderText = "DOQty12"
        Me.DOQTY12DataGridViewTextBoxColumn.Name = "DOQTY12DataGridViewTextBoxColumn"
        Me.DOQTY12DataGridViewTextBoxColumn.ReadOnly = True
        Me.DOQTY12DataGridViewTextBoxColumn.Visible = False
        Me.DOQTY12DataGridViewTextBoxColumn.Width = 60
        '
        'AJQTYDataGridViewTextBoxColumn
        '
        Me.AJQTYDataGridViewTextBoxColumn.DataPropertyName = "AJ_QTY"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N0"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.AJQTYDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle29
        Me.AJQTYDataGridViewTextBoxColumn.HeaderText = "AjQty"
        Me.AJQTYDataGridViewTextBoxColumn.Name = "AJQTYDataGridViewTextBoxColumn"
        Me.AJQTYDataGridViewTextBoxColumn.ReadOnly = True
        Me.AJQTYDataGridViewTextBoxColumn.Width = 60
        '
        'AJQTY01DataGridViewTextBoxColumn
        '
        Me.AJQTY01DataGridViewTextBoxColumn.DataPropertyName = "AJ_QTY_01"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle30.Format = "N0"
        DataGridViewCellStyle30.NullValue = Nothing
        Me.AJQTY01DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle30
        Me.AJQTY01DataGridViewTextBoxColumn.HeaderText = "AjQty01"
        Me.AJQTY01DataGridViewTextBoxColumn.Name = "AJQTY01DataGridViewTextBoxColumn"
        Me.AJQTY01DataGridViewTextBoxColumn.ReadOnly = True
        Me.AJQTY01DataGridViewTextBoxColumn.Visible = False
        Me.AJQTY01DataGridViewTextBoxColumn.Width = 60
        '
        'AJQTY02DataGridViewTextBoxColumn
        '
        Me.AJQTY02DataGridViewTextBoxColumn.DataPropertyName = "AJ_QTY_02"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle31.Format = "N0"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.AJQTY02DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle31
        Me.AJQTY02DataGridViewTextBoxColumn.HeaderText = "AjQty02"
        Me.AJQTY02DataGridViewTextBoxColumn.Name = "AJQTY02DataGridViewTextBoxColumn"
        Me.AJQTY02DataGridViewTextBoxColumn.ReadOnly = True
        Me.AJQTY02DataGridViewTextBoxColumn.Visible = False
        Me.AJQTY02DataGridViewTextBoxColumn.Width = 60
        '
        'AJQTY03DataGridViewTextBoxColumn
        '
        Me.AJQTY03DataGridViewTextBoxColumn.DataPropertyName = "AJ_QTY_03"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle32.Format = "N0"
        DataGridViewCellStyle32.NullValue = Nothing
        Me.AJQTY03DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle32
        Me.AJQTY03DataGridViewTextBoxColumn.HeaderText = "AjQty03"
        Me.AJQTY03DataGridViewTextBoxColumn.Name = "AJQTY03DataGridViewTextBoxColumn"
        Me.AJQTY03DataGridViewTextBoxColumn.ReadOnly = True
        Me.AJQTY03DataGridViewTextBoxColumn.Visible = False
        Me.AJQTY03DataGridViewTextBoxColumn.Width = 60
        '
        'AJQTY04DataGridViewTextBoxColumn
        '
        Me.AJQTY04DataGridViewTextBoxColumn.DataPropertyName = "AJ_QTY_04"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle33.Format = "N0"
        DataGridViewCellStyle33.NullValue = Nothing
        Me.AJQTY04DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle33
        Me.AJQTY04DataGridViewTextBoxColumn.HeaderText = "AjQty04"
        Me.AJQTY04DataGridViewTextBoxColumn.Name = "AJQTY04DataGridViewTextBoxColumn"
        Me.AJQTY04DataGridViewTextBoxColumn.ReadOnly = True
        Me.AJQTY04DataGridViewTextBoxColumn.Visible = False
        Me.AJQTY04DataGridViewTextBoxColumn.Width = 60
        '
        'AJQTY05DataGridViewTextBoxColumn
        '
        Me.AJQTY05DataGridViewTextBoxColumn.DataPropertyName = "AJ_QTY_05"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle34.Format = "N0"
        DataGridViewCellStyle34.NullValue = Nothing
        Me.AJQTY05DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle34
        Me.AJQTY05DataGridViewTextBoxColumn.HeaderText = "AjQty05"
        Me.AJQTY05DataGridViewTextBoxColumn.Name = "AJQTY05DataGridViewTextBoxColumn"
        Me.AJQTY05DataGridViewTextBoxColumn.ReadOnly = True
        Me.AJQTY05DataGridViewTextBoxColumn.Visible = False
        Me.AJQTY05DataGridViewTextBoxColumn.Width = 60
        '
        'AJQTY06DataGridViewTextBoxColumn
        '
        Me.AJQTY06DataGridViewTextBoxColumn.DataPropertyName = "AJ_QTY_06"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle35.Format = "N0"
        DataGridViewCellStyle35.NullValue = Nothing
        Me.AJQTY06DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle35
        Me.AJQTY06DataGridViewTextBoxColumn.HeaderText = "AjQty06"
        Me.AJQTY06DataGridViewTextBoxColumn.Name = "AJQTY06DataGridViewTextBoxColumn"
        Me.AJQTY06DataGridViewTextBoxColumn.ReadOnly = True
        Me.AJQTY06DataGridViewTextBoxColumn.Visible = False
        Me.AJQTY06DataGridViewTextBoxColumn.Width = 60
        '
        'AJQTY07DataGridViewTextBoxColumn
        '
        Me.AJQTY07DataGridViewTextBoxColumn.DataPropertyName = "AJ_QTY_07"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle36.Format = "N0"
        DataGridViewCellStyle36.NullValue = Nothing
        Me.AJQTY07DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle36
        Me.AJQTY07DataGridViewTextBoxColumn.HeaderText = "AjQty07"
        Me.AJQTY07DataGridViewTextBoxColumn.Name = "AJQTY07DataGridViewTextBoxColumn"
        Me.AJQTY07DataGridViewTextBoxColumn.ReadOnly = True
        Me.AJQTY07DataGridViewTextBoxColumn.Visible = False
        Me.AJQTY07DataGridViewTextBoxColumn.Width = 60
        '
        'AJQTY08DataGridViewTextBoxColumn
        '
        Me.AJQTY08DataGridViewTextBoxColumn.DataPropertyName = "AJ_QTY_08"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle37.Format = "N0"
        DataGridViewCellStyle37.NullValue = Nothing
        Me.AJQTY08DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle37
        Me.AJQTY08DataGridViewTextBoxColumn.HeaderText = "AjQty08"
        Me.AJQTY08DataGridViewTextBoxColumn.Name = "AJQTY08DataGridViewTextBoxColumn"
        Me.AJQTY08DataGridViewTextBoxColumn.ReadOnly = True
        Me.AJQTY08DataGridViewTextBoxColumn.Visible = False
        Me.AJQTY08DataGridViewTextBoxColumn.Width = 60
        '
        'AJQTY09DataGridViewTextBoxColumn
        '
        Me.AJQTY09DataGridViewTextBoxColumn.DataPropertyName = "AJ_QTY_09"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle38.Format = "N0"
        DataGridViewCellStyle38.NullValue = Nothing
        Me.AJQTY09DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle38
        Me.AJQTY09DataGridViewTextBoxColumn.HeaderText = "AjQty09"
        Me.AJQTY09DataGridViewTextBoxColumn.Name = "AJQTY09DataGridViewTextBoxColumn"
        Me.AJQTY09DataGridViewTextBoxColumn.ReadOnly = True
        Me.AJQTY09DataGridViewTextBoxColumn.Visible = False
        Me.AJQTY09DataGridViewTextBoxColumn.Width = 60
        '
        'AJQTY10DataGridViewTextBoxColumn
        '
        Me.AJQTY10DataGridViewTextBoxColumn.DataPropertyName = "AJ_QTY_10"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle39.Format = "N0"
        DataGridViewCellStyle39.NullValue = Nothing
        Me.AJQTY10DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle39
        Me.AJQTY10DataGridViewTextBoxColumn.HeaderText = "AjQty10"
        Me.AJQTY10DataGridViewTextBoxColumn.Name = "AJQTY10DataGridViewTextBoxColumn"
        Me.AJQTY10DataGridViewTextBoxColumn.ReadOnly = True
        Me.AJQTY10DataGridViewTextBoxColumn.Visible = False
        Me.AJQTY10DataGridViewTextBoxColumn.Width = 60
        '
        'AJQTY11DataGridViewTextBoxColumn
        '
        Me.AJQTY11DataGridViewTextBoxColumn.DataPropertyName = "AJ_QTY_11"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle40.Format = "N0"
        DataGridViewCellStyle40.NullValue = Nothing
        Me.AJQTY11DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle40
        Me.AJQTY11DataGridViewTextBoxColumn.HeaderText = "AjQty11"
        Me.AJQTY11DataGridViewTextBoxColumn.Name = "AJQTY11DataGridViewTextBoxColumn"
        Me.AJQTY11DataGridViewTextBoxColumn.ReadOnly = True
        Me.AJQTY11DataGridViewTextBoxColumn.Visible = False
        Me.AJQTY11DataGridViewTextBoxColumn.Width = 60
        '
        'AJQTY12DataGridViewTextBoxColumn
        '
        Me.AJQTY12DataGridViewTextBoxColumn.DataPropertyName = "AJ_QTY_12"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle41.Format = "N0"
        DataGridViewCellStyle41.NullValue = Nothing
        Me.AJQTY12DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle41
        Me.AJQTY12DataGridViewTextBoxColumn.HeaderText = "AjQty12"
        Me.AJQTY12DataGridViewTextBoxColumn.Name = "AJQTY12DataGridViewTextBoxColumn"
        Me.AJQTY12DataGridViewTextBoxColumn.ReadOnly = True
        Me.AJQTY12DataGridViewTextBoxColumn.Visible = False
        Me.AJQTY12DataGridViewTextBoxColumn.Width = 60
        '
        'RIQTYDataGridViewTextBoxColumn
        '
        Me.RIQTYDataGridViewTextBoxColumn.DataPropertyName = "RI_QTY"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Format = "N0"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.RIQTYDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle42
        Me.RIQTYDataGridViewTextBoxColumn.HeaderText = "RIQty"
        Me.RIQTYDataGridViewTextBoxColumn.Name = "RIQTYDataGridViewTextBoxColumn"
        Me.RIQTYDataGridViewTextBoxColumn.ReadOnly = True
        Me.RIQTYDataGridViewTextBoxColumn.Width = 60
        '
        'RIQTY01DataGridViewTextBoxColumn
        '
        Me.RIQTY01DataGridViewTextBoxColumn.DataPropertyName = "RI_QTY_01"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle43.Format = "N0"
        DataGridViewCellStyle43.NullValue = Nothing
        Me.RIQTY01DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle43
        Me.RIQTY01DataGridViewTextBoxColumn.HeaderText = "RIQty01"
        Me.RIQTY01DataGridViewTextBoxColumn.Name = "RIQTY01DataGridViewTextBoxColumn"
        Me.RIQTY01DataGridViewTextBoxColumn.ReadOnly = True
        Me.RIQTY01DataGridViewTextBoxColumn.Visible = False
        Me.RIQTY01DataGridViewTextBoxColumn.Width = 60
        '
        'RIQTY02DataGridViewTextBoxColumn
        '
        Me.RIQTY02DataGridViewTextBoxColumn.DataPropertyName = "RI_QTY_02"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle44.Format = "N0"
        DataGridViewCellStyle44.NullValue = Nothing
        Me.RIQTY02DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle44
        Me.RIQTY02DataGridViewTextBoxColumn.HeaderText = "RIQty02"
        Me.RIQTY02DataGridViewTextBoxColumn.Name = "RIQTY02DataGridViewTextBoxColumn"
        Me.RIQTY02DataGridViewTextBoxColumn.ReadOnly = True
        Me.RIQTY02DataGridViewTextBoxColumn.Visible = False
        Me.RIQTY02DataGridViewTextBoxColumn.Width = 60
        '
        'RIQTY03DataGridViewTextBoxColumn
        '
        Me.RIQTY03DataGridViewTextBoxColumn.DataPropertyName = "RI_QTY_03"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle45.Format = "N0"
        DataGridViewCellStyle45.NullValue = Nothing
        Me.RIQTY03DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle45
        Me.RIQTY03DataGridViewTextBoxColumn.HeaderText = "RIQty03"
        Me.RIQTY03DataGridViewTextBoxColumn.Name = "RIQTY03DataGridViewTextBoxColumn"
        Me.RIQTY03DataGridViewTextBoxColumn.ReadOnly = True
        Me.RIQTY03DataGridViewTextBoxColumn.Visible = False
        Me.RIQTY03DataGridViewTextBoxColumn.Width = 60
        '
        'RIQTY04DataGridViewTextBoxColumn
        '
        Me.RIQTY04DataGridViewTextBoxColumn.DataPropertyName = "RI_QTY_04"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle46.Format = "N0"
        DataGridViewCellStyle46.NullValue = Nothing
        Me.RIQTY04DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle46
        Me.RIQTY04DataGridViewTextBoxColumn.HeaderText = "RIQty04"
        Me.RIQTY04DataGridViewTextBoxColumn.Name = "RIQTY04DataGridViewTextBoxColumn"
        Me.RIQTY04DataGridViewTextBoxColumn.ReadOnly = True
        Me.RIQTY04DataGridViewTextBoxColumn.Visible = False
        Me.RIQTY04DataGridViewTextBoxColumn.Width = 60
        '
        'RIQTY05DataGridViewTextBoxColumn
        '
        Me.RIQTY05DataGridViewTextBoxColumn.DataPropertyName = "RI_QTY_05"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle47.Format = "N0"
        DataGridViewCellStyle47.NullValue = Nothing
        Me.RIQTY05DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle47
        Me.RIQTY05DataGridViewTextBoxColumn.HeaderText = "RIQty05"
        Me.RIQTY05DataGridViewTextBoxColumn.Name = "RIQTY05DataGridViewTextBoxColumn"
        Me.RIQTY05DataGridViewTextBoxColumn.ReadOnly = True
        Me.RIQTY05DataGridViewTextBoxColumn.Visible = False
        Me.RIQTY05DataGridViewTextBoxColumn.Width = 60
        '
        'RIQTY06DataGridViewTextBoxColumn
        '
        Me.RIQTY06DataGridViewTextBoxColumn.DataPropertyName = "RI_QTY_06"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle48.Format = "N0"
        DataGridViewCellStyle48.NullValue = Nothing
        Me.RIQTY06DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle48
        Me.RIQTY06DataGridViewTextBoxColumn.HeaderText = "RIQty06"
        Me.RIQTY06DataGridViewTextBoxColumn.Name = "RIQTY06DataGridViewTextBoxColumn"
        Me.RIQTY06DataGridViewTextBoxColumn.ReadOnly = True
        Me.RIQTY06DataGridViewTextBoxColumn.Visible = False
        Me.RIQTY06DataGridViewTextBoxColumn.Width = 60
        '
        'RIQTY07DataGridViewTextBoxColumn
        '
        Me.RIQTY07DataGridViewTextBoxColumn.DataPropertyName = "RI_QTY_07"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle49.Format = "N0"
        DataGridViewCellStyle49.NullValue = Nothing
        Me.RIQTY07DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle49
        Me.RIQTY07DataGridViewTextBoxColumn.HeaderText = "RIQty07"
        Me.RIQTY07DataGridViewTextBoxColumn.Name = "RIQTY07DataGridViewTextBoxColumn"
        Me.RIQTY07DataGridViewTextBoxColumn.ReadOnly = True
        Me.RIQTY07DataGridViewTextBoxColumn.Visible = False
        Me.RIQTY07DataGridViewTextBoxColumn.Width = 60
        '
        'RIQTY08DataGridViewTextBoxColumn
        '
        Me.RIQTY08DataGridViewTextBoxColumn.DataPropertyName = "RI_QTY_08"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle50.Format = "N0"
        DataGridViewCellStyle50.NullValue = Nothing
        Me.RIQTY08DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle50
        Me.RIQTY08DataGridViewTextBoxColumn.HeaderText = "RIQty08"
        Me.RIQTY08DataGridViewTextBoxColumn.Name = "RIQTY08DataGridViewTextBoxColumn"
        Me.RIQTY08DataGridViewTextBoxColumn.ReadOnly = True
        Me.RIQTY08DataGridViewTextBoxColumn.Visible = False
        Me.RIQTY08DataGridViewTextBoxColumn.Width = 60
        '
        'RIQTY09DataGridViewTextBoxColumn
        '
        Me.RIQTY09DataGridViewTextBoxColumn.DataPropertyName = "RI_QTY_09"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle51.Format = "N0"
        DataGridViewCellStyle51.NullValue = Nothing
        Me.RIQTY09DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle51
        Me.RIQTY09DataGridViewTextBoxColumn.HeaderText = "RIQty09"
        Me.RIQTY09DataGridViewTextBoxColumn.Name = "RIQTY09DataGridViewTextBoxColumn"
        Me.RIQTY09DataGridViewTextBoxColumn.ReadOnly = True
        Me.RIQTY09DataGridViewTextBoxColumn.Visible = False
        Me.RIQTY09DataGridViewTextBoxColumn.Width = 60
        '
        'RIQTY10DataGridViewTextBoxColumn
        '
        Me.RIQTY10DataGridViewTextBoxColumn.DataPropertyName = "RI_QTY_10"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle52.Format = "N0"
        DataGridViewCellStyle52.NullValue = Nothing
        Me.RIQTY10DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle52
        Me.RIQTY10DataGridViewTextBoxColumn.HeaderText = "RIQty10"
        Me.RIQTY10DataGridViewTextBoxColumn.Name = "RIQTY10DataGridViewTextBoxColumn"
        Me.RIQTY10DataGridViewTextBoxColumn.ReadOnly = True
        Me.RIQTY10DataGridViewTextBoxColumn.Visible = False
        Me.RIQTY10DataGridViewTextBoxColumn.Width = 60
        '
        'RIQTY11DataGridViewTextBoxColumn
        '
        Me.RIQTY11DataGridViewTextBoxColumn.DataPropertyName = "RI_QTY_11"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle53.Format = "N0"
        DataGridViewCellStyle53.NullValue = Nothing
        Me.RIQTY11DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle53
        Me.RIQTY11DataGridViewTextBoxColumn.HeaderText = "RIQty11"
        Me.RIQTY11DataGridViewTextBoxColumn.Name = "RIQTY11DataGridViewTextBoxColumn"
        Me.RIQTY11DataGridViewTextBoxColumn.ReadOnly = True
        Me.RIQTY11DataGridViewTextBoxColumn.Visible = False
        Me.RIQTY11DataGridViewTextBoxColumn.Width = 60
        '
        'RIQTY12DataGridViewTextBoxColumn
        '
        Me.RIQTY12DataGridViewTextBoxColumn.DataPropertyName = "RI_QTY_12"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle54.Format = "N0"
        DataGridViewCellStyle54.NullValue = Nothing
        Me.RIQTY12DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle54
        Me.RIQTY12DataGridViewTextBoxColumn.HeaderText = "RIQty12"
        Me.RIQTY12DataGridViewTextBoxColumn.Name = "RIQTY12DataGridViewTextBoxColumn"
        Me.RIQTY12DataGridViewTextBoxColumn.ReadOnly = True
        Me.RIQTY12DataGridViewTextBoxColumn.Visible = False
        Me.RIQTY12DataGridViewTextBoxColumn.Width = 60
        '
        'ROQTYDataGridViewTextBoxColumn
        '
        Me.ROQTYDataGridViewTextBoxColumn.DataPropertyName = "RO_QTY"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle55.Format = "N0"
        DataGridViewCellStyle55.NullValue = Nothing
        Me.ROQTYDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle55
        Me.ROQTYDataGridViewTextBoxColumn.HeaderText = "ROQty"
        Me.ROQTYDataGridViewTextBoxColumn.Name = "ROQTYDataGridViewTextBoxColumn"
        Me.ROQTYDataGridViewTextBoxColumn.ReadOnly = True
        Me.ROQTYDataGridViewTextBoxColumn.Width = 60
        '
        'ROQTY01DataGridViewTextBoxColumn
        '
        Me.ROQTY01DataGridViewTextBoxColumn.DataPropertyName = "RO_QTY_01"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle56.Format = "N0"
        DataGridViewCellStyle56.NullValue = Nothing
        Me.ROQTY01DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle56
        Me.ROQTY01DataGridViewTextBoxColumn.HeaderText = "ROQty01"
        Me.ROQTY01DataGridViewTextBoxColumn.Name = "ROQTY01DataGridViewTextBoxColumn"
        Me.ROQTY01DataGridViewTextBoxColumn.ReadOnly = True
        Me.ROQTY01DataGridViewTextBoxColumn.Visible = False
        Me.ROQTY01DataGridViewTextBoxColumn.Width = 60
        '
        'ROQTY02DataGridViewTextBoxColumn
        '
        Me.ROQTY02DataGridViewTextBoxColumn.DataPropertyName = "RO_QTY_02"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle57.Format = "N0"
        DataGridViewCellStyle57.NullValue = Nothing
        Me.ROQTY02DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle57
        Me.ROQTY02DataGridViewTextBoxColumn.HeaderText = "ROQty02"
        Me.ROQTY02DataGridViewTextBoxColumn.Name = "ROQTY02DataGridViewTextBoxColumn"
        Me.ROQTY02DataGridViewTextBoxColumn.ReadOnly = True
        Me.ROQTY02DataGridViewTextBoxColumn.Visible = False
        Me.ROQTY02DataGridViewTextBoxColumn.Width = 60
        '
        'ROQTY03DataGridViewTextBoxColumn
        '
        Me.ROQTY03DataGridViewTextBoxColumn.DataPropertyName = "RO_QTY_03"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle58.Format = "N0"
        DataGridViewCellStyle58.NullValue = Nothing
        Me.ROQTY03DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle58
        Me.ROQTY03DataGridViewTextBoxColumn.HeaderText = "ROQty03"
        Me.ROQTY03DataGridViewTextBoxColumn.Name = "ROQTY03DataGridViewTextBoxColumn"
        Me.ROQTY03DataGridViewTextBoxColumn.ReadOnly = True
        Me.ROQTY03DataGridViewTextBoxColumn.Visible = False
        Me.ROQTY03DataGridViewTextBoxColumn.Width = 60
        '
        'ROQTY04DataGridViewTextBoxColumn
        '
        Me.ROQTY04DataGridViewTextBoxColumn.DataPropertyName = "RO_QTY_04"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle59.Format = "N0"
        DataGridViewCellStyle59.NullValue = Nothing
        Me.ROQTY04DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle59
        Me.ROQTY04DataGridViewTextBoxColumn.HeaderText = "ROQty04"
        Me.ROQTY04DataGridViewTextBoxColumn.Name = "ROQTY04DataGridViewTextBoxColumn"
        Me.ROQTY04DataGridViewTextBoxColumn.ReadOnly = True
        Me.ROQTY04DataGridViewTextBoxColumn.Visible = False
        Me.ROQTY04DataGridViewTextBoxColumn.Width = 60
        '
        'ROQTY05DataGridViewTextBoxColumn
        '
        Me.ROQTY05DataGridViewTextBoxColumn.DataPropertyName = "RO_QTY_05"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle60.Format = "N0"
        DataGridViewCellStyle60.NullValue = Nothing
        Me.ROQTY05DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle60
        Me.ROQTY05DataGridViewTextBoxColumn.HeaderText = "ROQty05"
        Me.ROQTY05DataGridViewTextBoxColumn.Name = "ROQTY05DataGridViewTextBoxColumn"
        Me.ROQTY05DataGridViewTextBoxColumn.ReadOnly = True
        Me.ROQTY05DataGridViewTextBoxColumn.Visible = False
        Me.ROQTY05DataGridViewTextBoxColumn.Width = 60
        '
        'ROQTY06DataGridViewTextBoxColumn
        '
        Me.ROQTY06DataGridViewTextBoxColumn.DataPropertyName = "RO_QTY_06"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle61.Format = "N0"
        DataGridViewCellStyle61.NullValue = Nothing
        Me.ROQTY06DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle61
        Me.ROQTY06DataGridViewTextBoxColumn.HeaderText = "ROQty06"
        Me.ROQTY06DataGridViewTextBoxColumn.Name = "ROQTY06DataGridViewTextBoxColumn"
        Me.ROQTY06DataGridViewTextBoxColumn.ReadOnly = True
        Me.ROQTY06DataGridViewTextBoxColumn.Visible = False
        Me.ROQTY06DataGridViewTextBoxColumn.Width = 60
        '
        'ROQTY07DataGridViewTextBoxColumn
        '
        Me.ROQTY07DataGridViewTextBoxColumn.DataPropertyName = "RO_QTY_07"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle62.Format = "N0"
        DataGridViewCellStyle62.NullValue = Nothing
        Me.ROQTY07DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle62
        Me.ROQTY07DataGridViewTextBoxColumn.HeaderText = "ROQty07"
        Me.ROQTY07DataGridViewTextBoxColumn.Name = "ROQTY07DataGridViewTextBoxColumn"
        Me.ROQTY07DataGridViewTextBoxColumn.ReadOnly = True
        Me.ROQTY07DataGridViewTextBoxColumn.Visible = False
        Me.ROQTY07DataGridViewTextBoxColumn.Width = 60
        '
        'ROQTY08DataGridViewTextBoxColumn
        '
        Me.ROQTY08DataGridViewTextBoxColumn.DataPropertyName = "RO_QTY_08"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle63.Format = "N0"
        DataGridViewCellStyle63.NullValue = Nothing
        Me.ROQTY08DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle63
        Me.ROQTY08DataGridViewTextBoxColumn.HeaderText = "ROQty08"
        Me.ROQTY08DataGridViewTextBoxColumn.Name = "ROQTY08DataGridViewTextBoxColumn"
        Me.ROQTY08DataGridViewTextBoxColumn.ReadOnly = True
        Me.ROQTY08DataGridViewTextBoxColumn.Visible = False
        Me.ROQTY08DataGridViewTextBoxColumn.Width = 60
        '
        'ROQTY09DataGridViewTextBoxColumn
        '
        Me.ROQTY09DataGridViewTextBoxColumn.DataPropertyName = "RO_QTY_09"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle64.Format = "N0"
        DataGridViewCellStyle64.NullValue = Nothing
        Me.ROQTY09DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle64
        Me.ROQTY09DataGridViewTextBoxColumn.HeaderText = "ROQty09"
        Me.ROQTY09DataGridViewTextBoxColumn.Name = "ROQTY09DataGridViewTextBoxColumn"
        Me.ROQTY09DataGridViewTextBoxColumn.ReadOnly = True
        Me.ROQTY09DataGridViewTextBoxColumn.Visible = False
        Me.ROQTY09DataGridViewTextBoxColumn.Width = 60
        '
        'ROQTY10DataGridViewTextBoxColumn
        '
        Me.ROQTY10DataGridViewTextBoxColumn.DataPropertyName = "RO_QTY_10"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle65.Format = "N0"
        DataGridViewCellStyle65.NullValue = Nothing
        Me.ROQTY10DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle65
        Me.ROQTY10DataGridViewTextBoxColumn.HeaderText = "ROQty10"
        Me.ROQTY10DataGridViewTextBoxColumn.Name = "ROQTY10DataGridViewTextBoxColumn"
        Me.ROQTY10DataGridViewTextBoxColumn.ReadOnly = True
        Me.ROQTY10DataGridViewTextBoxColumn.Visible = False
        Me.ROQTY10DataGridViewTextBoxColumn.Width = 60
        '
        'ROQTY11DataGridViewTextBoxColumn
        '
        Me.ROQTY11DataGridViewTextBoxColumn.DataPropertyName = "RO_QTY_11"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle66.Format = "N0"
        DataGridViewCellStyle66.NullValue = Nothing
        Me.ROQTY11DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle66
        Me.ROQTY11DataGridViewTextBoxColumn.HeaderText = "ROQty11"
        Me.ROQTY11DataGridViewTextBoxColumn.Name = "ROQTY11DataGridViewTextBoxColumn"
        Me.ROQTY11DataGridViewTextBoxColumn.ReadOnly = True
        Me.ROQTY11DataGridViewTextBoxColumn.Visible = False
        Me.ROQTY11DataGridViewTextBoxColumn.Width = 60
        '
        'ROQTY12DataGridViewTextBoxColumn
        '
        Me.ROQTY12DataGridViewTextBoxColumn.DataPropertyName = "RO_QTY_12"
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle67.Format = "N0"
        DataGridViewCellStyle67.NullValue = Nothing
        Me.ROQTY12DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle67
        Me.ROQTY12DataGridViewTextBoxColumn.HeaderText = "ROQty12"
        Me.ROQTY12DataGridViewTextBoxColumn.Name = "ROQTY12DataGridViewTextBoxColumn"
        Me.ROQTY12DataGridViewTextBoxColumn.ReadOnly = True
        Me.ROQTY12DataGridViewTextBoxColumn.Visible = False
        Me.ROQTY12DataGridViewTextBoxColumn.Width = 60
        '
        'TOTAL_YEAR
        '
        Me.TOTAL_YEAR.DataPropertyName = "TOTAL_YEAR"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle68.Format = "N0"
        DataGridViewCellStyle68.NullValue = Nothing
        Me.TOTAL_YEAR.DefaultCellStyle = DataGridViewCellStyle68
        Me.TOTAL_YEAR.HeaderText = "Total"
        Me.TOTAL_YEAR.Name = "TOTAL_YEAR"
        Me.TOTAL_YEAR.ReadOnly = True
        '
        'TOTAL_01
        '
        Me.TOTAL_01.DataPropertyName = "TOTAL_01"
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle69.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle69.Format = "N0"
        DataGridViewCellStyle69.NullValue = Nothing
        Me.TOTAL_01.DefaultCellStyle = DataGridViewCellStyle69
        Me.TOTAL_01.HeaderText = "Total01"
        Me.TOTAL_01.Name = "TOTAL_01"
        Me.TOTAL_01.ReadOnly = True
        Me.TOTAL_01.Visible = False
        '
        'TOTAL_02
        '
        Me.TOTAL_02.DataPropertyName = "TOTAL_02"
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle70.Format = "N0"
        DataGridViewCellStyle70.NullValue = Nothing
        Me.TOTAL_02.DefaultCellStyle = DataGridViewCellStyle70
        Me.TOTAL_02.HeaderText = "Total02"
        Me.TOTAL_02.Name = "TOTAL_02"
        Me.TOTAL_02.ReadOnly = True
        Me.TOTAL_02.Visible = False
        '
        'TOTAL_03
        '
        Me.TOTAL_03.DataPropertyName = "TOTAL_03"
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle71.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle71.Format = "N0"
        DataGridViewCellStyle71.NullValue = Nothing
        Me.TOTAL_03.DefaultCellStyle = DataGridViewCellStyle71
        Me.TOTAL_03.HeaderText = "Total03"
        Me.TOTAL_03.Name = "TOTAL_03"
        Me.TOTAL_03.ReadOnly = True
        Me.TOTAL_03.Visible = False
        '
        'TOTAL_04
        '
        Me.TOTAL_04.DataPropertyName = "TOTAL_04"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle72.Format = "N0"
        DataGridViewCellStyle72.NullValue = Nothing
        Me.TOTAL_04.DefaultCellStyle = DataGridViewCellStyle72
        Me.TOTAL_04.HeaderText = "Total04"
        Me.TOTAL_04.Name = "TOTAL_04"
        Me.TOTAL_04.ReadOnly = True
        Me.TOTAL_04.Visible = False
        '
        'TOTAL_05
        '
        Me.TOTAL_05.DataPropertyName = "TOTAL_05"
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle73.Format = "N0"
        DataGridViewCellStyle73.NullValue = Nothing
        Me.TOTAL_05.DefaultCellStyle = DataGridViewCellStyle73
        Me.TOTAL_05.HeaderText = "Total05"
        Me.TOTAL_05.Name = "TOTAL_05"
        Me.TOTAL_05.ReadOnly = True
        Me.TOTAL_05.Visible = False
        '
        'TOTAL_06
        '
        Me.TOTAL_06.DataPropertyName = "TOTAL_06"
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle74.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle74.Format = "N0"
        DataGridViewCellStyle74.NullValue = Nothing
        Me.TOTAL_06.DefaultCellStyle = DataGridViewCellStyle74
        Me.TOTAL_06.HeaderText = "Total06"
        Me.TOTAL_06.Name = "TOTAL_06"
        Me.TOTAL_06.ReadOnly = True
        Me.TOTAL_06.Visible = False
        '
        'TOTAL_07
        '
        Me.TOTAL_07.DataPropertyName = "TOTAL_07"
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle75.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle75.Format = "N0"
        DataGridViewCellStyle75.NullValue = Nothing
        Me.TOTAL_07.DefaultCellStyle = DataGridViewCellStyle75
        Me.TOTAL_07.HeaderText = "Total07"
        Me.TOTAL_07.Name = "TOTAL_07"
        Me.TOTAL_07.ReadOnly = True
        Me.TOTAL_07.Visible = False
        '
        'TOTAL_08
        '
        Me.TOTAL_08.DataPropertyName = "TOTAL_08"
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle76.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle76.Format = "N0"
        DataGridViewCellStyle76.NullValue = Nothing
        Me.TOTAL_08.DefaultCellStyle = DataGridViewCellStyle76
        Me.TOTAL_08.HeaderText = "Total08"
        Me.TOTAL_08.Name = "TOTAL_08"
        Me.TOTAL_08.ReadOnly = True
        Me.TOTAL_08.Visible = False
        '
        'TOTAL_09
        '
        Me.TOTAL_09.DataPropertyName = "TOTAL_09"
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle77.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle77.Format = "N0"
        DataGridViewCellStyle77.NullValue = Nothing
        Me.TOTAL_09.DefaultCellStyle = DataGridViewCellStyle77
        Me.TOTAL_09.HeaderText = "Total09"
        Me.TOTAL_09.Name = "TOTAL_09"
        Me.TOTAL_09.ReadOnly = True
        Me.TOTAL_09.Visible = False
        '
        'TOTAL_10
        '
        Me.TOTAL_10.DataPropertyName = "TOTAL_10"
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle78.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle78.Format = "N0"
        DataGridViewCellStyle78.NullValue = Nothing
        Me.TOTAL_10.DefaultCellStyle = DataGridViewCellStyle78
        Me.TOTAL_10.HeaderText = "Total10"
        Me.TOTAL_10.Name = "TOTAL_10"
        Me.TOTAL_10.ReadOnly = True
        Me.TOTAL_10.Visible = False
        '
        'TOTAL_11
        '
        Me.TOTAL_11.DataPropertyName = "TOTAL_11"
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle79.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle79.Format = "N0"
        DataGridViewCellStyle79.NullValue = Nothing
        Me.TOTAL_11.DefaultCellStyle = DataGridViewCellStyle79
        Me.TOTAL_11.HeaderText = "Total11"
        Me.TOTAL_11.Name = "TOTAL_11"
        Me.TOTAL_11.ReadOnly = True
        Me.TOTAL_11.Visible = False
        '
        'TOTAL_12
        '
        Me.TOTAL_12.DataPropertyName = "TOTAL_12"
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle80.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle80.Format = "N0"
        DataGridViewCellStyle80.NullValue = Nothing
        Me.TOTAL_12.DefaultCellStyle = DataGridViewCellStyle80
        Me.TOTAL_12.HeaderText = "Total12"
        Me.TOTAL_12.Name = "TOTAL_12"
        Me.TOTAL_12.ReadOnly = True
        Me.TOTAL_12.Visible = False
        '
        'WHCombobox
        '
        Me.WHCombobox.DataSource = Me.MST_WAREHOUSEBindingSource
        Me.WHCombobox.DisplayMember = "WH_NAME"
        Me.WHCombobox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WHCombobox.FormattingEnabled = True
        Me.WHCombobox.Location = New System.Drawing.Point(74, 3)
        Me.WHCombobox.Name = "WHCombobox"
        Me.WHCombobox.Size = New System.Drawing.Size(193, 21)
        Me.WHCombobox.TabIndex = 3
        Me.WHCombobox.ValueMember = "WHNO"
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
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(460, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Retrieve"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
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
        Me.Panel2.Size = New System.Drawing.Size(592, 58)
        Me.Panel2.TabIndex = 4
        '
        'rbItemName
        '
        Me.rbItemName.AutoSize = True
        Me.rbItemName.Location = New System.Drawing.Point(331, 32)
        Me.rbItemName.Name = "rbItemName"
        Me.rbItemName.Size = New System.Drawing.Size(76, 17)
        Me.rbItemName.TabIndex = 10
        Me.rbItemName.Text = "Item Name"
        Me.rbItemName.UseVisualStyleBackColor = True
        '
        'rbItemCode
        '
        Me.rbItemCode.AutoSize = True
        Me.rbItemCode.Checked = True
        Me.rbItemCode.Location = New System.Drawing.Point(273, 30)
        Me.rbItemCode.Name = "rbItemCode"
        Me.rbItemCode.Size = New System.Drawing.Size(52, 17)
        Me.rbItemCode.TabIndex = 9
        Me.rbItemCode.TabStop = True
        Me.rbItemCode.Text = "Item#"
        Me.rbItemCode.UseVisualStyleBackColor = True
        '
        'SearchItem
        '
        Me.SearchItem.Location = New System.Drawing.Point(74, 29)
        Me.SearchItem.Name = "SearchItem"
        Me.SearchItem.Size = New System.Drawing.Size(193, 20)
        Me.SearchItem.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(31, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Item# : "
        '
        'FmInvTotal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.Controls.Add(Me.YearGrid)
        Me.Controls.Add(Me.Panel2)
        Me.HelpProvider1.SetHelpKeyword(Me, "80700")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmInvTotal"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.ShowNavigator = False
        Me.Text = "Inventory Total"
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.YearGrid, 0)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_ITEM_BALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarvoZaSummaryDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_WAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YearGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
