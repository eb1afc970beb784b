Partial Public Class FmPOS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim PRICELabel As System.Windows.Forms.Label
        Dim DISCOUNTLabel As System.Windows.Forms.Label
        Dim TOTALAMTLabel As System.Windows.Forms.Label
        Dim TAXAMTLabel As System.Windows.Forms.Label
        Dim TAOTALPAYLabel As System.Windows.Forms.Label
        Dim SUBTOTALLabel As System.Windows.Forms.Label
        Dim DISCOUNTLabel1 As System.Windows.Forms.Label
        Dim TOTALAMTLabel1 As System.Windows.Forms.Label
        Dim BARCODELabel As System.Windows.Forms.Label
        Dim CHGAMTLabel As System.Windows.Forms.Label
        Dim TOTALPAYLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.TRN_POSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDBDataset = New POSDBDataset
        Me.GrpCommand = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.btnSpace = New System.Windows.Forms.Button
        Me.btnF12 = New System.Windows.Forms.Button
        Me.btnF11 = New System.Windows.Forms.Button
        Me.btnF10 = New System.Windows.Forms.Button
        Me.btnF9 = New System.Windows.Forms.Button
        Me.btnF8 = New System.Windows.Forms.Button
        Me.btnF7 = New System.Windows.Forms.Button
        Me.btnF6 = New System.Windows.Forms.Button
        Me.btnF5 = New System.Windows.Forms.Button
        Me.btnF4 = New System.Windows.Forms.Button
        Me.btnF3 = New System.Windows.Forms.Button
        Me.btnF2 = New System.Windows.Forms.Button
        Me.btnF1 = New System.Windows.Forms.Button
        Me.txtPOSEdit = New System.Windows.Forms.TextBox
        Me.TRN_POSDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FKTRNPOSDTRNPOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PRICETextBox = New System.Windows.Forms.TextBox
        Me.DISCOUNTTextBox = New System.Windows.Forms.TextBox
        Me.TOTALAMTTextBox = New System.Windows.Forms.TextBox
        Me.TAXAMTTextBox = New System.Windows.Forms.TextBox
        Me.TRN_POSPAYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FKTRNPOSPAYTRNPOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAOTALPAYTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GALNODEXMasterDataset = New ZalnoTia.GALNODEXMasterDataset
        Me.GALNODEXPromoDataset = New ZalnoTia.GALNODEXPromoDataset
        Me.CSAccInvDataset = New ZalnoTia.CSAccInvDataset
        Me.GarvoZaSummaryDataset = New ZalnoTia.GarvoZaSummaryDataset
        Me.POSNOTextBox = New System.Windows.Forms.TextBox
        Me.WHNOComboBox = New System.Windows.Forms.ComboBox
        Me.MSTWAREHOUSEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRAN_DATEDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.SUBTOTALTextBox = New System.Windows.Forms.TextBox
        Me.DISCOUNTTextBox1 = New System.Windows.Forms.TextBox
        Me.TOTALAMTTextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtStatus = New System.Windows.Forms.TextBox
        Me.BARCODETextBox = New System.Windows.Forms.TextBox
        Me.CSMasterDataset = New ZalnoTia.CSMasterDataset
        Me.MST_CURRENCYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRN_POSDDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ITEM_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRN_POSPAYDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PAYAMTTextBox = New System.Windows.Forms.TextBox
        Me.TOTALPAYTextBox = New System.Windows.Forms.TextBox
        Me.FocusTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        PRICELabel = New System.Windows.Forms.Label
        DISCOUNTLabel = New System.Windows.Forms.Label
        TOTALAMTLabel = New System.Windows.Forms.Label
        TAXAMTLabel = New System.Windows.Forms.Label
        TAOTALPAYLabel = New System.Windows.Forms.Label
        SUBTOTALLabel = New System.Windows.Forms.Label
        DISCOUNTLabel1 = New System.Windows.Forms.Label
        TOTALAMTLabel1 = New System.Windows.Forms.Label
        BARCODELabel = New System.Windows.Forms.Label
        CHGAMTLabel = New System.Windows.Forms.Label
        TOTALPAYLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.TRN_POSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDBDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpCommand.SuspendLayout()
        CType(Me.TRN_POSDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTRNPOSDTRNPOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_POSPAYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTRNPOSPAYTRNPOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GALNODEXMasterDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GALNODEXPromoDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarvoZaSummaryDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTWAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSMasterDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_CURRENCYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_POSDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_POSPAYDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PRICELabel
        '
        PRICELabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PRICELabel.AutoSize = True
        PRICELabel.Location = New System.Drawing.Point(639, 231)
        PRICELabel.Name = "PRICELabel"
        PRICELabel.Size = New System.Drawing.Size(40, 13)
        PRICELabel.TabIndex = 3
        PRICELabel.Text = "Price : "
        '
        'DISCOUNTLabel
        '
        DISCOUNTLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DISCOUNTLabel.AutoSize = True
        DISCOUNTLabel.Location = New System.Drawing.Point(621, 252)
        DISCOUNTLabel.Name = "DISCOUNTLabel"
        DISCOUNTLabel.Size = New System.Drawing.Size(58, 13)
        DISCOUNTLabel.TabIndex = 5
        DISCOUNTLabel.Text = "Discount : "
        '
        'TOTALAMTLabel
        '
        TOTALAMTLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TOTALAMTLabel.AutoSize = True
        TOTALAMTLabel.Location = New System.Drawing.Point(618, 273)
        TOTALAMTLabel.Name = "TOTALAMTLabel"
        TOTALAMTLabel.Size = New System.Drawing.Size(61, 13)
        TOTALAMTLabel.TabIndex = 7
        TOTALAMTLabel.Text = "Total Amt : "
        '
        'TAXAMTLabel
        '
        TAXAMTLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TAXAMTLabel.AutoSize = True
        TAXAMTLabel.Location = New System.Drawing.Point(624, 294)
        TAXAMTLabel.Name = "TAXAMTLabel"
        TAXAMTLabel.Size = New System.Drawing.Size(55, 13)
        TAXAMTLabel.TabIndex = 9
        TAXAMTLabel.Text = "Tax Amt : "
        '
        'TAOTALPAYLabel
        '
        TAOTALPAYLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TAOTALPAYLabel.AutoSize = True
        TAOTALPAYLabel.Location = New System.Drawing.Point(619, 365)
        TAOTALPAYLabel.Name = "TAOTALPAYLabel"
        TAOTALPAYLabel.Size = New System.Drawing.Size(61, 13)
        TAOTALPAYLabel.TabIndex = 14
        TAOTALPAYLabel.Text = "Total Pay : "
        '
        'SUBTOTALLabel
        '
        SUBTOTALLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SUBTOTALLabel.AutoSize = True
        SUBTOTALLabel.Location = New System.Drawing.Point(622, 11)
        SUBTOTALLabel.Name = "SUBTOTALLabel"
        SUBTOTALLabel.Size = New System.Drawing.Size(55, 13)
        SUBTOTALLabel.TabIndex = 25
        SUBTOTALLabel.Text = "Subtotal : "
        '
        'DISCOUNTLabel1
        '
        DISCOUNTLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DISCOUNTLabel1.AutoSize = True
        DISCOUNTLabel1.Location = New System.Drawing.Point(619, 32)
        DISCOUNTLabel1.Name = "DISCOUNTLabel1"
        DISCOUNTLabel1.Size = New System.Drawing.Size(58, 13)
        DISCOUNTLabel1.TabIndex = 27
        DISCOUNTLabel1.Text = "Discount : "
        '
        'TOTALAMTLabel1
        '
        TOTALAMTLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TOTALAMTLabel1.AutoSize = True
        TOTALAMTLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        TOTALAMTLabel1.Location = New System.Drawing.Point(619, 58)
        TOTALAMTLabel1.Name = "TOTALAMTLabel1"
        TOTALAMTLabel1.Size = New System.Drawing.Size(62, 24)
        TOTALAMTLabel1.TabIndex = 29
        TOTALAMTLabel1.Text = "Total "
        '
        'BARCODELabel
        '
        BARCODELabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        BARCODELabel.AutoSize = True
        BARCODELabel.Location = New System.Drawing.Point(613, 180)
        BARCODELabel.Name = "BARCODELabel"
        BARCODELabel.Size = New System.Drawing.Size(56, 13)
        BARCODELabel.TabIndex = 32
        BARCODELabel.Text = "Barcode : "
        '
        'CHGAMTLabel
        '
        CHGAMTLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CHGAMTLabel.AutoSize = True
        CHGAMTLabel.Location = New System.Drawing.Point(621, 134)
        CHGAMTLabel.Name = "CHGAMTLabel"
        CHGAMTLabel.Size = New System.Drawing.Size(56, 13)
        CHGAMTLabel.TabIndex = 35
        CHGAMTLabel.Text = "Chg Amt : "
        '
        'TOTALPAYLabel
        '
        TOTALPAYLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TOTALPAYLabel.AutoSize = True
        TOTALPAYLabel.Location = New System.Drawing.Point(622, 113)
        TOTALPAYLabel.Name = "TOTALPAYLabel"
        TOTALPAYLabel.Size = New System.Drawing.Size(55, 13)
        TOTALPAYLabel.TabIndex = 36
        TOTALPAYLabel.Text = "Pay Amt : "
        '
        'Label2
        '
        Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(616, 91)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(65, 13)
        Label2.TabIndex = 40
        Label2.Text = "Total GST : "
        '
        'TRN_POSBindingSource
        '
        Me.TRN_POSBindingSource.DataMember = "TRN_POS"
        Me.TRN_POSBindingSource.DataSource = Me.POSDBDataset
        Me.TRN_POSBindingSource.Filter = "IS_DELETED = 0"
        '
        'POSDBDataset
        '
        Me.POSDBDataset.DataSetName = "POSDBDataset"
        Me.POSDBDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GrpCommand
        '
        Me.GrpCommand.Controls.Add(Me.Button4)
        Me.GrpCommand.Controls.Add(Me.Button1)
        Me.GrpCommand.Controls.Add(Me.Button3)
        Me.GrpCommand.Controls.Add(Me.Button2)
        Me.GrpCommand.Controls.Add(Me.btnSpace)
        Me.GrpCommand.Controls.Add(Me.btnF12)
        Me.GrpCommand.Controls.Add(Me.btnF11)
        Me.GrpCommand.Controls.Add(Me.btnF10)
        Me.GrpCommand.Controls.Add(Me.btnF9)
        Me.GrpCommand.Controls.Add(Me.btnF8)
        Me.GrpCommand.Controls.Add(Me.btnF7)
        Me.GrpCommand.Controls.Add(Me.btnF6)
        Me.GrpCommand.Controls.Add(Me.btnF5)
        Me.GrpCommand.Controls.Add(Me.btnF4)
        Me.GrpCommand.Controls.Add(Me.btnF3)
        Me.GrpCommand.Controls.Add(Me.btnF2)
        Me.GrpCommand.Controls.Add(Me.btnF1)
        Me.GrpCommand.Dock = System.Windows.Forms.DockStyle.Left
        Me.GrpCommand.Location = New System.Drawing.Point(0, 0)
        Me.GrpCommand.Name = "GrpCommand"
        Me.GrpCommand.Size = New System.Drawing.Size(113, 553)
        Me.GrpCommand.TabIndex = 0
        Me.GrpCommand.TabStop = False
        Me.GrpCommand.Text = "Operation Keys"
        '
        'Button4
        '
        Me.Button4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Location = New System.Drawing.Point(6, 518)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(101, 23)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "  <Ctrl + P> Print"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(6, 452)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 60)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "  <Ctrl+Alt+Shift+C> Synchronize Data"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(6, 423)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(101, 23)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "  <-> - Deduct Qty"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(6, 394)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(101, 23)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "  <+> - Add Qty"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnSpace
        '
        Me.btnSpace.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSpace.Location = New System.Drawing.Point(6, 365)
        Me.btnSpace.Name = "btnSpace"
        Me.btnSpace.Size = New System.Drawing.Size(101, 23)
        Me.btnSpace.TabIndex = 12
        Me.btnSpace.Text = "  <spc> - Item"
        Me.btnSpace.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSpace.UseVisualStyleBackColor = True
        '
        'btnF12
        '
        Me.btnF12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnF12.Location = New System.Drawing.Point(6, 336)
        Me.btnF12.Name = "btnF12"
        Me.btnF12.Size = New System.Drawing.Size(101, 23)
        Me.btnF12.TabIndex = 11
        Me.btnF12.Text = "  F12 - Ref. No."
        Me.btnF12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnF12.UseVisualStyleBackColor = True
        '
        'btnF11
        '
        Me.btnF11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnF11.Location = New System.Drawing.Point(6, 307)
        Me.btnF11.Name = "btnF11"
        Me.btnF11.Size = New System.Drawing.Size(101, 23)
        Me.btnF11.TabIndex = 10
        Me.btnF11.Text = "  F11 - Currency"
        Me.btnF11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnF11.UseVisualStyleBackColor = True
        '
        'btnF10
        '
        Me.btnF10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnF10.Location = New System.Drawing.Point(6, 278)
        Me.btnF10.Name = "btnF10"
        Me.btnF10.Size = New System.Drawing.Size(101, 23)
        Me.btnF10.TabIndex = 9
        Me.btnF10.Text = "  F10 - Total"
        Me.btnF10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnF10.UseVisualStyleBackColor = True
        '
        'btnF9
        '
        Me.btnF9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnF9.Location = New System.Drawing.Point(6, 249)
        Me.btnF9.Name = "btnF9"
        Me.btnF9.Size = New System.Drawing.Size(101, 23)
        Me.btnF9.TabIndex = 8
        Me.btnF9.Text = "  F9 - "
        Me.btnF9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnF9.UseVisualStyleBackColor = True
        '
        'btnF8
        '
        Me.btnF8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnF8.Location = New System.Drawing.Point(6, 220)
        Me.btnF8.Name = "btnF8"
        Me.btnF8.Size = New System.Drawing.Size(101, 23)
        Me.btnF8.TabIndex = 7
        Me.btnF8.Text = "  F8 - Delete"
        Me.btnF8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnF8.UseVisualStyleBackColor = True
        '
        'btnF7
        '
        Me.btnF7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnF7.Location = New System.Drawing.Point(6, 191)
        Me.btnF7.Name = "btnF7"
        Me.btnF7.Size = New System.Drawing.Size(101, 23)
        Me.btnF7.TabIndex = 6
        Me.btnF7.Text = "  F7 -"
        Me.btnF7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnF7.UseVisualStyleBackColor = True
        '
        'btnF6
        '
        Me.btnF6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnF6.Location = New System.Drawing.Point(6, 162)
        Me.btnF6.Name = "btnF6"
        Me.btnF6.Size = New System.Drawing.Size(101, 23)
        Me.btnF6.TabIndex = 5
        Me.btnF6.Text = "  F6 - "
        Me.btnF6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnF6.UseVisualStyleBackColor = True
        '
        'btnF5
        '
        Me.btnF5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnF5.Location = New System.Drawing.Point(6, 133)
        Me.btnF5.Name = "btnF5"
        Me.btnF5.Size = New System.Drawing.Size(101, 23)
        Me.btnF5.TabIndex = 4
        Me.btnF5.Text = "  F5 - Quantity"
        Me.btnF5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnF5.UseVisualStyleBackColor = True
        '
        'btnF4
        '
        Me.btnF4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnF4.Location = New System.Drawing.Point(6, 104)
        Me.btnF4.Name = "btnF4"
        Me.btnF4.Size = New System.Drawing.Size(101, 23)
        Me.btnF4.TabIndex = 3
        Me.btnF4.Text = "  F4 - Price"
        Me.btnF4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnF4.UseVisualStyleBackColor = True
        '
        'btnF3
        '
        Me.btnF3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnF3.Location = New System.Drawing.Point(6, 75)
        Me.btnF3.Name = "btnF3"
        Me.btnF3.Size = New System.Drawing.Size(101, 23)
        Me.btnF3.TabIndex = 2
        Me.btnF3.Text = "  F3 - Discount"
        Me.btnF3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnF3.UseVisualStyleBackColor = True
        '
        'btnF2
        '
        Me.btnF2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnF2.Location = New System.Drawing.Point(6, 46)
        Me.btnF2.Name = "btnF2"
        Me.btnF2.Size = New System.Drawing.Size(101, 23)
        Me.btnF2.TabIndex = 1
        Me.btnF2.Text = "  F2 - Browse"
        Me.btnF2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnF2.UseVisualStyleBackColor = True
        '
        'btnF1
        '
        Me.btnF1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnF1.Location = New System.Drawing.Point(6, 17)
        Me.btnF1.Name = "btnF1"
        Me.btnF1.Size = New System.Drawing.Size(101, 23)
        Me.btnF1.TabIndex = 0
        Me.btnF1.Text = "  F1 - Item"
        Me.btnF1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnF1.UseVisualStyleBackColor = True
        '
        'txtPOSEdit
        '
        Me.txtPOSEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPOSEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.0!)
        Me.txtPOSEdit.Location = New System.Drawing.Point(251, 33)
        Me.txtPOSEdit.Name = "txtPOSEdit"
        Me.txtPOSEdit.Size = New System.Drawing.Size(355, 39)
        Me.txtPOSEdit.TabIndex = 1
        Me.txtPOSEdit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TRN_POSDBindingSource
        '
        Me.TRN_POSDBindingSource.DataSource = Me.FKTRNPOSDTRNPOSBindingSource
        Me.TRN_POSDBindingSource.Filter = "IS_DELETED = 0"
        '
        'FKTRNPOSDTRNPOSBindingSource
        '
        Me.FKTRNPOSDTRNPOSBindingSource.DataSource = Me.TRN_POSBindingSource
        Me.FKTRNPOSDTRNPOSBindingSource.DataMember = "FK_TRN_POSD_TRN_POS"
        '
        'PRICETextBox
        '
        Me.PRICETextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PRICETextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PRICETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSDBindingSource, "PRICE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.PRICETextBox.Enabled = False
        Me.PRICETextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRICETextBox.Location = New System.Drawing.Point(684, 228)
        Me.PRICETextBox.Name = "PRICETextBox"
        Me.PRICETextBox.Size = New System.Drawing.Size(100, 20)
        Me.PRICETextBox.TabIndex = 4
        Me.PRICETextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DISCOUNTTextBox
        '
        Me.DISCOUNTTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DISCOUNTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DISCOUNTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSDBindingSource, "DISCOUNT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DISCOUNTTextBox.Enabled = False
        Me.DISCOUNTTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DISCOUNTTextBox.Location = New System.Drawing.Point(684, 249)
        Me.DISCOUNTTextBox.Name = "DISCOUNTTextBox"
        Me.DISCOUNTTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DISCOUNTTextBox.TabIndex = 6
        Me.DISCOUNTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TOTALAMTTextBox
        '
        Me.TOTALAMTTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TOTALAMTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTALAMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSDBindingSource, "TOTALAMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTALAMTTextBox.Enabled = False
        Me.TOTALAMTTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOTALAMTTextBox.Location = New System.Drawing.Point(684, 270)
        Me.TOTALAMTTextBox.Name = "TOTALAMTTextBox"
        Me.TOTALAMTTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TOTALAMTTextBox.TabIndex = 8
        Me.TOTALAMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAXAMTTextBox
        '
        Me.TAXAMTTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAXAMTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAXAMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSDBindingSource, "TAXAMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TAXAMTTextBox.Enabled = False
        Me.TAXAMTTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAXAMTTextBox.Location = New System.Drawing.Point(684, 291)
        Me.TAXAMTTextBox.Name = "TAXAMTTextBox"
        Me.TAXAMTTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TAXAMTTextBox.TabIndex = 10
        Me.TAXAMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TRN_POSPAYBindingSource
        '
        Me.TRN_POSPAYBindingSource.DataSource = Me.FKTRNPOSPAYTRNPOSBindingSource
        '
        'FKTRNPOSPAYTRNPOSBindingSource
        '
        Me.FKTRNPOSPAYTRNPOSBindingSource.DataSource = Me.TRN_POSBindingSource
        Me.FKTRNPOSPAYTRNPOSBindingSource.DataMember = "FK_TRN_POSPAY_TRN_POS"
        '
        'TAOTALPAYTextBox
        '
        Me.TAOTALPAYTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAOTALPAYTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAOTALPAYTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSBindingSource, "TOTALPAY", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TAOTALPAYTextBox.Enabled = False
        Me.TAOTALPAYTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAOTALPAYTextBox.Location = New System.Drawing.Point(684, 362)
        Me.TAOTALPAYTextBox.Name = "TAOTALPAYTextBox"
        Me.TAOTALPAYTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TAOTALPAYTextBox.TabIndex = 15
        Me.TAOTALPAYTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Location = New System.Drawing.Point(619, 150)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(165, 7)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        '
        'GALNODEXMasterDataset
        '
        Me.GALNODEXMasterDataset.DataSetName = "GALNODEXMasterDataset"
        Me.GALNODEXMasterDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GALNODEXPromoDataset
        '
        Me.GALNODEXPromoDataset.DataSetName = "GALNODEXPromoDataset"
        Me.GALNODEXPromoDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CSAccInvDataset
        '
        Me.CSAccInvDataset.DataSetName = "CSAccInvDataset"
        Me.CSAccInvDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GarvoZaSummaryDataset
        '
        Me.GarvoZaSummaryDataset.DataSetName = "GarvoZaSummaryDataset"
        Me.GarvoZaSummaryDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'POSNOTextBox
        '
        Me.POSNOTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POSNOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSBindingSource, "RCPNO", True))
        Me.POSNOTextBox.Location = New System.Drawing.Point(119, 7)
        Me.POSNOTextBox.Name = "POSNOTextBox"
        Me.POSNOTextBox.Size = New System.Drawing.Size(126, 20)
        Me.POSNOTextBox.TabIndex = 18
        '
        'WHNOComboBox
        '
        Me.WHNOComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TRN_POSBindingSource, "WHNO", True))
        Me.WHNOComboBox.DataSource = Me.MSTWAREHOUSEBindingSource
        Me.WHNOComboBox.DisplayMember = "WH_NAME"
        Me.WHNOComboBox.FormattingEnabled = True
        Me.WHNOComboBox.Location = New System.Drawing.Point(251, 7)
        Me.WHNOComboBox.Name = "WHNOComboBox"
        Me.WHNOComboBox.Size = New System.Drawing.Size(188, 21)
        Me.WHNOComboBox.TabIndex = 20
        Me.WHNOComboBox.ValueMember = "WHNO"
        '
        'MSTWAREHOUSEBindingSource
        '
        Me.MSTWAREHOUSEBindingSource.DataMember = "MST_WAREHOUSE"
        Me.MSTWAREHOUSEBindingSource.DataSource = Me.POSDBDataset
        '
        'TRAN_DATEDateTimePicker
        '
        Me.TRAN_DATEDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TRN_POSBindingSource, "TRAN_DATE", True))
        Me.TRAN_DATEDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TRAN_DATEDateTimePicker.Location = New System.Drawing.Point(517, 8)
        Me.TRAN_DATEDateTimePicker.Name = "TRAN_DATEDateTimePicker"
        Me.TRAN_DATEDateTimePicker.Size = New System.Drawing.Size(89, 20)
        Me.TRAN_DATEDateTimePicker.TabIndex = 22
        '
        'SUBTOTALTextBox
        '
        Me.SUBTOTALTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SUBTOTALTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SUBTOTALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSBindingSource, "SUBTOTAL", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.SUBTOTALTextBox.Enabled = False
        Me.SUBTOTALTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUBTOTALTextBox.Location = New System.Drawing.Point(682, 9)
        Me.SUBTOTALTextBox.Name = "SUBTOTALTextBox"
        Me.SUBTOTALTextBox.Size = New System.Drawing.Size(101, 20)
        Me.SUBTOTALTextBox.TabIndex = 26
        Me.SUBTOTALTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DISCOUNTTextBox1
        '
        Me.DISCOUNTTextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DISCOUNTTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DISCOUNTTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSBindingSource, "DISCOUNT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DISCOUNTTextBox1.Enabled = False
        Me.DISCOUNTTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DISCOUNTTextBox1.Location = New System.Drawing.Point(682, 30)
        Me.DISCOUNTTextBox1.Name = "DISCOUNTTextBox1"
        Me.DISCOUNTTextBox1.Size = New System.Drawing.Size(101, 20)
        Me.DISCOUNTTextBox1.TabIndex = 28
        Me.DISCOUNTTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TOTALAMTTextBox1
        '
        Me.TOTALAMTTextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TOTALAMTTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTALAMTTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSBindingSource, "TOTALAMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTALAMTTextBox1.Enabled = False
        Me.TOTALAMTTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.TOTALAMTTextBox1.ForeColor = System.Drawing.Color.Red
        Me.TOTALAMTTextBox1.Location = New System.Drawing.Point(682, 55)
        Me.TOTALAMTTextBox1.Name = "TOTALAMTTextBox1"
        Me.TOTALAMTTextBox1.Size = New System.Drawing.Size(101, 29)
        Me.TOTALAMTTextBox1.TabIndex = 30
        Me.TOTALAMTTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Location = New System.Drawing.Point(620, 352)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(165, 7)
        Me.GroupBox4.TabIndex = 31
        Me.GroupBox4.TabStop = False
        '
        'txtStatus
        '
        Me.txtStatus.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.ForeColor = System.Drawing.Color.Red
        Me.txtStatus.Location = New System.Drawing.Point(442, 7)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.ReadOnly = True
        Me.txtStatus.Size = New System.Drawing.Size(72, 20)
        Me.txtStatus.TabIndex = 32
        Me.txtStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BARCODETextBox
        '
        Me.BARCODETextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BARCODETextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BARCODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSDBindingSource, "BARCODE", True))
        Me.BARCODETextBox.Enabled = False
        Me.BARCODETextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BARCODETextBox.Location = New System.Drawing.Point(616, 194)
        Me.BARCODETextBox.Name = "BARCODETextBox"
        Me.BARCODETextBox.Size = New System.Drawing.Size(168, 20)
        Me.BARCODETextBox.TabIndex = 33
        '
        'CSMasterDataset
        '
        Me.CSMasterDataset.DataSetName = "CSMasterDataset"
        Me.CSMasterDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_CURRENCYBindingSource
        '
        Me.MST_CURRENCYBindingSource.DataMember = "MST_CURRENCY"
        Me.MST_CURRENCYBindingSource.DataSource = Me.POSDBDataset
        '
        'TRN_POSDDataGridView
        '
        Me.TRN_POSDDataGridView.AllowUserToAddRows = False
        Me.TRN_POSDDataGridView.AllowUserToDeleteRows = False
        Me.TRN_POSDDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TRN_POSDDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TRN_POSDDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.TRN_POSDDataGridView.ColumnHeadersHeight = 18
        Me.TRN_POSDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.ITEM_NAME, Me.DataGridViewTextBoxColumn5})
        Me.TRN_POSDDataGridView.DataSource = Me.TRN_POSDBindingSource
        Me.TRN_POSDDataGridView.Location = New System.Drawing.Point(119, 77)
        Me.TRN_POSDDataGridView.MultiSelect = False
        Me.TRN_POSDDataGridView.Name = "TRN_POSDDataGridView"
        Me.TRN_POSDDataGridView.ReadOnly = True
        Me.TRN_POSDDataGridView.RowHeadersWidth = 10
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRN_POSDDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.TRN_POSDDataGridView.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.TRN_POSDDataGridView.RowTemplate.Height = 18
        Me.TRN_POSDDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TRN_POSDDataGridView.Size = New System.Drawing.Size(487, 307)
        Me.TRN_POSDDataGridView.TabIndex = 34
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ITEM_CODE"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Item#"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'ITEM_NAME
        '
        Me.ITEM_NAME.DataPropertyName = "ITEM_NAME"
        Me.ITEM_NAME.HeaderText = "Item Name"
        Me.ITEM_NAME.Name = "ITEM_NAME"
        Me.ITEM_NAME.ReadOnly = True
        Me.ITEM_NAME.Width = 250
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "QTY"
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn5.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 60
        '
        'TRN_POSPAYDataGridView
        '
        Me.TRN_POSPAYDataGridView.AllowUserToAddRows = False
        Me.TRN_POSPAYDataGridView.AllowUserToDeleteRows = False
        Me.TRN_POSPAYDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TRN_POSPAYDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TRN_POSPAYDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.TRN_POSPAYDataGridView.ColumnHeadersHeight = 18
        Me.TRN_POSPAYDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.TRN_POSPAYDataGridView.DataSource = Me.TRN_POSPAYBindingSource
        Me.TRN_POSPAYDataGridView.Location = New System.Drawing.Point(119, 390)
        Me.TRN_POSPAYDataGridView.Name = "TRN_POSPAYDataGridView"
        Me.TRN_POSPAYDataGridView.ReadOnly = True
        Me.TRN_POSPAYDataGridView.RowHeadersWidth = 10
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.TRN_POSPAYDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.TRN_POSPAYDataGridView.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.TRN_POSPAYDataGridView.RowTemplate.Height = 18
        Me.TRN_POSPAYDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TRN_POSPAYDataGridView.Size = New System.Drawing.Size(665, 155)
        Me.TRN_POSPAYDataGridView.TabIndex = 35
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CURR_AMT"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CURR_NAME"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Currency"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CURR_RATE"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn9.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "REFNO"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Ref#"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "MEMO"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Memo"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 200
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "PAYAMT"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn12.HeaderText = "Pay Amt"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'PAYAMTTextBox
        '
        Me.PAYAMTTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PAYAMTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PAYAMTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSBindingSource, "CHGAMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.PAYAMTTextBox.Enabled = False
        Me.PAYAMTTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAYAMTTextBox.Location = New System.Drawing.Point(682, 131)
        Me.PAYAMTTextBox.Name = "PAYAMTTextBox"
        Me.PAYAMTTextBox.Size = New System.Drawing.Size(101, 20)
        Me.PAYAMTTextBox.TabIndex = 36
        Me.PAYAMTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TOTALPAYTextBox
        '
        Me.TOTALPAYTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TOTALPAYTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TOTALPAYTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSBindingSource, "PAYAMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TOTALPAYTextBox.Enabled = False
        Me.TOTALPAYTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOTALPAYTextBox.Location = New System.Drawing.Point(682, 110)
        Me.TOTALPAYTextBox.Name = "TOTALPAYTextBox"
        Me.TOTALPAYTextBox.Size = New System.Drawing.Size(101, 20)
        Me.TOTALPAYTextBox.TabIndex = 37
        Me.TOTALPAYTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FocusTimer
        '
        Me.FocusTimer.Interval = 5000
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSBindingSource, "GSTAMT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(682, 89)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(101, 20)
        Me.TextBox2.TabIndex = 41
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSDBindingSource, "PRICE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(119, 33)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(126, 39)
        Me.TextBox1.TabIndex = 42
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FmPOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 553)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(TOTALPAYLabel)
        Me.Controls.Add(Me.TOTALPAYTextBox)
        Me.Controls.Add(CHGAMTLabel)
        Me.Controls.Add(Me.PAYAMTTextBox)
        Me.Controls.Add(Me.TRN_POSPAYDataGridView)
        Me.Controls.Add(Me.TRN_POSDDataGridView)
        Me.Controls.Add(BARCODELabel)
        Me.Controls.Add(Me.BARCODETextBox)
        Me.Controls.Add(Me.TOTALAMTTextBox)
        Me.Controls.Add(Me.DISCOUNTTextBox)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(TOTALAMTLabel1)
        Me.Controls.Add(Me.TOTALAMTTextBox1)
        Me.Controls.Add(DISCOUNTLabel1)
        Me.Controls.Add(Me.DISCOUNTTextBox1)
        Me.Controls.Add(SUBTOTALLabel)
        Me.Controls.Add(Me.SUBTOTALTextBox)
        Me.Controls.Add(Me.TRAN_DATEDateTimePicker)
        Me.Controls.Add(Me.WHNOComboBox)
        Me.Controls.Add(Me.POSNOTextBox)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(TAOTALPAYLabel)
        Me.Controls.Add(Me.TAOTALPAYTextBox)
        Me.Controls.Add(TAXAMTLabel)
        Me.Controls.Add(Me.TAXAMTTextBox)
        Me.Controls.Add(TOTALAMTLabel)
        Me.Controls.Add(DISCOUNTLabel)
        Me.Controls.Add(PRICELabel)
        Me.Controls.Add(Me.PRICETextBox)
        Me.Controls.Add(Me.txtPOSEdit)
        Me.Controls.Add(Me.GrpCommand)
        Me.Name = "FmPOS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dralerel Point of Sales"
        CType(Me.TRN_POSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDBDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TRN_POSBindingSource.Sort = "RCPNO"
        Me.GrpCommand.ResumeLayout(False)
        CType(Me.TRN_POSDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTRNPOSDTRNPOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_POSPAYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTRNPOSPAYTRNPOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GALNODEXMasterDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GALNODEXPromoDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarvoZaSummaryDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTWAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSMasterDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_CURRENCYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_POSDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_POSPAYDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
