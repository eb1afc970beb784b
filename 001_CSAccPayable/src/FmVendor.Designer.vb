<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmVendor
    Inherits ZalnoTia.StdDBTranForm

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
        Dim VENDOR_CODELabel As System.Windows.Forms.Label
        Dim VENDOR_NAMELabel As System.Windows.Forms.Label
        Dim REG_CODELabel As System.Windows.Forms.Label
        Dim ADDR1Label As System.Windows.Forms.Label
        Dim PHONELabel As System.Windows.Forms.Label
        Dim FAXLabel As System.Windows.Forms.Label
        Dim WEBPAGELabel As System.Windows.Forms.Label
        Dim EMAILLabel As System.Windows.Forms.Label
        Dim CONTACT1Label As System.Windows.Forms.Label
        Dim C1PHONELabel As System.Windows.Forms.Label
        Dim C1FAXLabel As System.Windows.Forms.Label
        Dim TERMDAYLabel As System.Windows.Forms.Label
        Dim DISCDAYLabel As System.Windows.Forms.Label
        Dim DISCPTGLabel As System.Windows.Forms.Label
        Dim DUEDAYLabel As System.Windows.Forms.Label
        Dim CURR_CODELabel As System.Windows.Forms.Label
        Dim INV_DESCLabel As System.Windows.Forms.Label
        Dim NOTESLabel As System.Windows.Forms.Label
        Dim CONTACT2Label As System.Windows.Forms.Label
        Dim C2FAXLabel As System.Windows.Forms.Label
        Dim C2PHONELabel As System.Windows.Forms.Label
        Me.components = New System.ComponentModel.Container()
        Me.CSAccPayableDataset = New ZalnoTia.CSAccPayableDataset()
        Me.MST_VENDORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VENDOR_CODETextBox = New System.Windows.Forms.TextBox()
        Me.VENDOR_NAMETextBox = New System.Windows.Forms.TextBox()
        Me.REG_CODETextBox = New System.Windows.Forms.TextBox()
        Me.ADDR1TextBox = New System.Windows.Forms.TextBox()
        Me.ADDR2TextBox = New System.Windows.Forms.TextBox()
        Me.ADDR3TextBox = New System.Windows.Forms.TextBox()
        Me.ADDR4TextBox = New System.Windows.Forms.TextBox()
        Me.WEBPAGETextBox = New System.Windows.Forms.TextBox()
        Me.EMAILTextBox = New System.Windows.Forms.TextBox()
        Me.CONTACT1TextBox = New System.Windows.Forms.TextBox()
        Me.TERMDAYTextBox = New System.Windows.Forms.TextBox()
        Me.DISCDAYTextBox = New System.Windows.Forms.TextBox()
        Me.DISCPTGTextBox = New System.Windows.Forms.TextBox()
        Me.DUEDAYTextBox = New System.Windows.Forms.TextBox()
        Me.CURR_CODEComboBox = New System.Windows.Forms.ComboBox()
        Me.MSTCURRENCYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.INV_DESCTextBox = New System.Windows.Forms.TextBox()
        Me.NOTESTextBox = New System.Windows.Forms.TextBox()
        Me.AddressGrpBox = New System.Windows.Forms.GroupBox()
        Me.ContactGrpBox = New System.Windows.Forms.GroupBox()
        Me.C2FAXMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.C2PHONEMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.C1FAXMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.C1PHONEMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.CONTACT2TextBox = New System.Windows.Forms.TextBox()
        Me.PHONEMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.FAXMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.btnCurrency = New System.Windows.Forms.Button()
        VENDOR_CODELabel = New System.Windows.Forms.Label()
        VENDOR_NAMELabel = New System.Windows.Forms.Label()
        REG_CODELabel = New System.Windows.Forms.Label()
        ADDR1Label = New System.Windows.Forms.Label()
        PHONELabel = New System.Windows.Forms.Label()
        FAXLabel = New System.Windows.Forms.Label()
        WEBPAGELabel = New System.Windows.Forms.Label()
        EMAILLabel = New System.Windows.Forms.Label()
        CONTACT1Label = New System.Windows.Forms.Label()
        C1PHONELabel = New System.Windows.Forms.Label()
        C1FAXLabel = New System.Windows.Forms.Label()
        TERMDAYLabel = New System.Windows.Forms.Label()
        DISCDAYLabel = New System.Windows.Forms.Label()
        DISCPTGLabel = New System.Windows.Forms.Label()
        DUEDAYLabel = New System.Windows.Forms.Label()
        CURR_CODELabel = New System.Windows.Forms.Label()
        INV_DESCLabel = New System.Windows.Forms.Label()
        NOTESLabel = New System.Windows.Forms.Label()
        CONTACT2Label = New System.Windows.Forms.Label()
        C2FAXLabel = New System.Windows.Forms.Label()
        C2PHONELabel = New System.Windows.Forms.Label()
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSAccPayableDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_VENDORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTCURRENCYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AddressGrpBox.SuspendLayout()
        Me.ContactGrpBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'BrowsePage
        '
        Me.BrowsePage.Controls.Add(Me.BrowseGrid)
        Me.BrowsePage.Controls.SetChildIndex(Me.BrowseGrid, 0)
        Me.BrowsePage.Controls.SetChildIndex(Me.btnOKCancelPanel, 0)
        '
        'EditPage
        '
        Me.EditPage.AutoScroll = True
        Me.EditPage.Controls.Add(Me.btnCurrency)
        Me.EditPage.Controls.Add(Me.FAXMaskedTextBox)
        Me.EditPage.Controls.Add(Me.PHONEMaskedTextBox)
        Me.EditPage.Controls.Add(Me.ContactGrpBox)
        Me.EditPage.Controls.Add(Me.AddressGrpBox)
        Me.EditPage.Controls.Add(VENDOR_CODELabel)
        Me.EditPage.Controls.Add(Me.VENDOR_CODETextBox)
        Me.EditPage.Controls.Add(VENDOR_NAMELabel)
        Me.EditPage.Controls.Add(Me.VENDOR_NAMETextBox)
        Me.EditPage.Controls.Add(REG_CODELabel)
        Me.EditPage.Controls.Add(Me.REG_CODETextBox)
        Me.EditPage.Controls.Add(ADDR1Label)
        Me.EditPage.Controls.Add(PHONELabel)
        Me.EditPage.Controls.Add(FAXLabel)
        Me.EditPage.Controls.Add(WEBPAGELabel)
        Me.EditPage.Controls.Add(Me.WEBPAGETextBox)
        Me.EditPage.Controls.Add(EMAILLabel)
        Me.EditPage.Controls.Add(Me.EMAILTextBox)
        Me.EditPage.Controls.Add(TERMDAYLabel)
        Me.EditPage.Controls.Add(Me.TERMDAYTextBox)
        Me.EditPage.Controls.Add(DISCDAYLabel)
        Me.EditPage.Controls.Add(Me.DISCDAYTextBox)
        Me.EditPage.Controls.Add(DISCPTGLabel)
        Me.EditPage.Controls.Add(Me.DISCPTGTextBox)
        Me.EditPage.Controls.Add(DUEDAYLabel)
        Me.EditPage.Controls.Add(Me.DUEDAYTextBox)
        Me.EditPage.Controls.Add(CURR_CODELabel)
        Me.EditPage.Controls.Add(Me.CURR_CODEComboBox)
        Me.EditPage.Controls.Add(INV_DESCLabel)
        Me.EditPage.Controls.Add(Me.INV_DESCTextBox)
        Me.EditPage.Controls.Add(NOTESLabel)
        Me.EditPage.Controls.Add(Me.NOTESTextBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        Me.TabControl.TabIndex = 0
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.DataSource = Me.MST_VENDORBindingSource
        '
        'VENDOR_CODELabel
        '
        VENDOR_CODELabel.AutoSize = True
        VENDOR_CODELabel.Location = New System.Drawing.Point(27, 14)
        VENDOR_CODELabel.Name = "VENDOR_CODELabel"
        VENDOR_CODELabel.Size = New System.Drawing.Size(57, 13)
        VENDOR_CODELabel.TabIndex = 0
        VENDOR_CODELabel.Text = "Vendor# : "
        '
        'VENDOR_NAMELabel
        '
        VENDOR_NAMELabel.AutoSize = True
        VENDOR_NAMELabel.Location = New System.Drawing.Point(40, 40)
        VENDOR_NAMELabel.Name = "VENDOR_NAMELabel"
        VENDOR_NAMELabel.Size = New System.Drawing.Size(44, 13)
        VENDOR_NAMELabel.TabIndex = 2
        VENDOR_NAMELabel.Text = "Name : "
        '
        'REG_CODELabel
        '
        REG_CODELabel.AutoSize = True
        REG_CODELabel.Location = New System.Drawing.Point(17, 66)
        REG_CODELabel.Name = "REG_CODELabel"
        REG_CODELabel.Size = New System.Drawing.Size(67, 13)
        REG_CODELabel.TabIndex = 4
        REG_CODELabel.Text = "Reg. Code : "
        '
        'ADDR1Label
        '
        ADDR1Label.AutoSize = True
        ADDR1Label.Location = New System.Drawing.Point(30, 103)
        ADDR1Label.Name = "ADDR1Label"
        ADDR1Label.Size = New System.Drawing.Size(54, 13)
        ADDR1Label.TabIndex = 6
        ADDR1Label.Text = "Address : "
        '
        'PHONELabel
        '
        PHONELabel.AutoSize = True
        PHONELabel.Location = New System.Drawing.Point(40, 211)
        PHONELabel.Name = "PHONELabel"
        PHONELabel.Size = New System.Drawing.Size(44, 13)
        PHONELabel.TabIndex = 14
        PHONELabel.Text = "Phone :"
        '
        'FAXLabel
        '
        FAXLabel.AutoSize = True
        FAXLabel.Location = New System.Drawing.Point(199, 211)
        FAXLabel.Name = "FAXLabel"
        FAXLabel.Size = New System.Drawing.Size(33, 13)
        FAXLabel.TabIndex = 16
        FAXLabel.Text = "Fax : "
        '
        'WEBPAGELabel
        '
        WEBPAGELabel.AutoSize = True
        WEBPAGELabel.Location = New System.Drawing.Point(348, 149)
        WEBPAGELabel.Name = "WEBPAGELabel"
        WEBPAGELabel.Size = New System.Drawing.Size(64, 13)
        WEBPAGELabel.TabIndex = 18
        WEBPAGELabel.Text = "WebPage : "
        '
        'EMAILLabel
        '
        EMAILLabel.AutoSize = True
        EMAILLabel.Location = New System.Drawing.Point(348, 194)
        EMAILLabel.Name = "EMAILLabel"
        EMAILLabel.Size = New System.Drawing.Size(41, 13)
        EMAILLabel.TabIndex = 20
        EMAILLabel.Text = "Email : "
        '
        'CONTACT1Label
        '
        CONTACT1Label.AutoSize = True
        CONTACT1Label.Location = New System.Drawing.Point(32, 22)
        CONTACT1Label.Name = "CONTACT1Label"
        CONTACT1Label.Size = New System.Drawing.Size(44, 13)
        CONTACT1Label.TabIndex = 22
        CONTACT1Label.Text = "Name : "
        '
        'C1PHONELabel
        '
        C1PHONELabel.AutoSize = True
        C1PHONELabel.Location = New System.Drawing.Point(31, 49)
        C1PHONELabel.Name = "C1PHONELabel"
        C1PHONELabel.Size = New System.Drawing.Size(47, 13)
        C1PHONELabel.TabIndex = 24
        C1PHONELabel.Text = "Phone : "
        '
        'C1FAXLabel
        '
        C1FAXLabel.AutoSize = True
        C1FAXLabel.Location = New System.Drawing.Point(41, 72)
        C1FAXLabel.Name = "C1FAXLabel"
        C1FAXLabel.Size = New System.Drawing.Size(33, 13)
        C1FAXLabel.TabIndex = 26
        C1FAXLabel.Text = "Fax : "
        '
        'TERMDAYLabel
        '
        TERMDAYLabel.AutoSize = True
        TERMDAYLabel.Location = New System.Drawing.Point(361, 37)
        TERMDAYLabel.Name = "TERMDAYLabel"
        TERMDAYLabel.Size = New System.Drawing.Size(45, 13)
        TERMDAYLabel.TabIndex = 34
        TERMDAYLabel.Text = "Terms : "
        '
        'DISCDAYLabel
        '
        DISCDAYLabel.AutoSize = True
        DISCDAYLabel.Location = New System.Drawing.Point(457, 40)
        DISCDAYLabel.Name = "DISCDAYLabel"
        DISCDAYLabel.Size = New System.Drawing.Size(62, 13)
        DISCDAYLabel.TabIndex = 36
        DISCDAYLabel.Text = "Disc. Day : "
        '
        'DISCPTGLabel
        '
        DISCPTGLabel.AutoSize = True
        DISCPTGLabel.Location = New System.Drawing.Point(444, 68)
        DISCPTGLabel.Name = "DISCPTGLabel"
        DISCPTGLabel.Size = New System.Drawing.Size(75, 13)
        DISCPTGLabel.TabIndex = 38
        DISCPTGLabel.Text = "Discount (%) : "
        '
        'DUEDAYLabel
        '
        DUEDAYLabel.AutoSize = True
        DUEDAYLabel.Location = New System.Drawing.Point(348, 65)
        DUEDAYLabel.Name = "DUEDAYLabel"
        DUEDAYLabel.Size = New System.Drawing.Size(58, 13)
        DUEDAYLabel.TabIndex = 40
        DUEDAYLabel.Text = "Due Day : "
        '
        'CURR_CODELabel
        '
        CURR_CODELabel.AutoSize = True
        CURR_CODELabel.Location = New System.Drawing.Point(348, 99)
        CURR_CODELabel.Name = "CURR_CODELabel"
        CURR_CODELabel.Size = New System.Drawing.Size(58, 13)
        CURR_CODELabel.TabIndex = 42
        CURR_CODELabel.Text = "Currency : "
        '
        'INV_DESCLabel
        '
        INV_DESCLabel.AutoSize = True
        INV_DESCLabel.Location = New System.Drawing.Point(19, 376)
        INV_DESCLabel.Name = "INV_DESCLabel"
        INV_DESCLabel.Size = New System.Drawing.Size(65, 13)
        INV_DESCLabel.TabIndex = 44
        INV_DESCLabel.Text = "Invc Desc : "
        '
        'NOTESLabel
        '
        NOTESLabel.AutoSize = True
        NOTESLabel.Location = New System.Drawing.Point(40, 403)
        NOTESLabel.Name = "NOTESLabel"
        NOTESLabel.Size = New System.Drawing.Size(44, 13)
        NOTESLabel.TabIndex = 46
        NOTESLabel.Text = "Notes : "
        '
        'CONTACT2Label
        '
        CONTACT2Label.AutoSize = True
        CONTACT2Label.Location = New System.Drawing.Point(294, 22)
        CONTACT2Label.Name = "CONTACT2Label"
        CONTACT2Label.Size = New System.Drawing.Size(44, 13)
        CONTACT2Label.TabIndex = 34
        CONTACT2Label.Text = "Name : "
        '
        'C2FAXLabel
        '
        C2FAXLabel.AutoSize = True
        C2FAXLabel.Location = New System.Drawing.Point(301, 75)
        C2FAXLabel.Name = "C2FAXLabel"
        C2FAXLabel.Size = New System.Drawing.Size(33, 13)
        C2FAXLabel.TabIndex = 38
        C2FAXLabel.Text = "Fax : "
        '
        'C2PHONELabel
        '
        C2PHONELabel.AutoSize = True
        C2PHONELabel.Location = New System.Drawing.Point(293, 49)
        C2PHONELabel.Name = "C2PHONELabel"
        C2PHONELabel.Size = New System.Drawing.Size(47, 13)
        C2PHONELabel.TabIndex = 36
        C2PHONELabel.Text = "Phone : "
        '
        'CSAccPayableDataset
        '
        Me.CSAccPayableDataset.DataSetName = "CSAccPayableDataset"
        Me.CSAccPayableDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_VENDORBindingSource
        '
        Me.MST_VENDORBindingSource.DataMember = "MST_VENDOR"
        Me.MST_VENDORBindingSource.DataSource = Me.CSAccPayableDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.BrowseGrid.DataSource = Me.MST_VENDORBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "VENDOR_CODE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Vendor#"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "VENDOR_NAME"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Vendor Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 180
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PHONE"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Phone"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "FAX"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'VENDOR_CODETextBox
        '
        Me.VENDOR_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "VENDOR_CODE", True))
        Me.VENDOR_CODETextBox.Location = New System.Drawing.Point(90, 11)
        Me.VENDOR_CODETextBox.Name = "VENDOR_CODETextBox"
        Me.VENDOR_CODETextBox.Size = New System.Drawing.Size(121, 20)
        Me.VENDOR_CODETextBox.TabIndex = 0
        '
        'VENDOR_NAMETextBox
        '
        Me.VENDOR_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "VENDOR_NAME", True))
        Me.VENDOR_NAMETextBox.Location = New System.Drawing.Point(90, 37)
        Me.VENDOR_NAMETextBox.Name = "VENDOR_NAMETextBox"
        Me.VENDOR_NAMETextBox.Size = New System.Drawing.Size(247, 20)
        Me.VENDOR_NAMETextBox.TabIndex = 1
        '
        'REG_CODETextBox
        '
        Me.REG_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "REG_CODE", True))
        Me.REG_CODETextBox.Location = New System.Drawing.Point(90, 63)
        Me.REG_CODETextBox.Name = "REG_CODETextBox"
        Me.REG_CODETextBox.Size = New System.Drawing.Size(247, 20)
        Me.REG_CODETextBox.TabIndex = 2
        '
        'ADDR1TextBox
        '
        Me.ADDR1TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ADDR1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "ADDR1", True))
        Me.ADDR1TextBox.Location = New System.Drawing.Point(10, 14)
        Me.ADDR1TextBox.Name = "ADDR1TextBox"
        Me.ADDR1TextBox.Size = New System.Drawing.Size(225, 20)
        Me.ADDR1TextBox.TabIndex = 0
        '
        'ADDR2TextBox
        '
        Me.ADDR2TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ADDR2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "ADDR2", True))
        Me.ADDR2TextBox.Location = New System.Drawing.Point(10, 36)
        Me.ADDR2TextBox.Name = "ADDR2TextBox"
        Me.ADDR2TextBox.Size = New System.Drawing.Size(225, 20)
        Me.ADDR2TextBox.TabIndex = 1
        '
        'ADDR3TextBox
        '
        Me.ADDR3TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ADDR3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "ADDR3", True))
        Me.ADDR3TextBox.Location = New System.Drawing.Point(10, 56)
        Me.ADDR3TextBox.Name = "ADDR3TextBox"
        Me.ADDR3TextBox.Size = New System.Drawing.Size(225, 20)
        Me.ADDR3TextBox.TabIndex = 2
        '
        'ADDR4TextBox
        '
        Me.ADDR4TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ADDR4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "ADDR4", True))
        Me.ADDR4TextBox.Location = New System.Drawing.Point(10, 77)
        Me.ADDR4TextBox.Name = "ADDR4TextBox"
        Me.ADDR4TextBox.Size = New System.Drawing.Size(225, 20)
        Me.ADDR4TextBox.TabIndex = 3
        '
        'WEBPAGETextBox
        '
        Me.WEBPAGETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "WEBPAGE", True))
        Me.WEBPAGETextBox.Location = New System.Drawing.Point(351, 165)
        Me.WEBPAGETextBox.Name = "WEBPAGETextBox"
        Me.WEBPAGETextBox.Size = New System.Drawing.Size(200, 20)
        Me.WEBPAGETextBox.TabIndex = 8
        '
        'EMAILTextBox
        '
        Me.EMAILTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "EMAIL", True))
        Me.EMAILTextBox.Location = New System.Drawing.Point(351, 210)
        Me.EMAILTextBox.Name = "EMAILTextBox"
        Me.EMAILTextBox.Size = New System.Drawing.Size(200, 20)
        Me.EMAILTextBox.TabIndex = 9
        '
        'CONTACT1TextBox
        '
        Me.CONTACT1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "CONTACT1", True))
        Me.CONTACT1TextBox.Location = New System.Drawing.Point(80, 19)
        Me.CONTACT1TextBox.Name = "CONTACT1TextBox"
        Me.CONTACT1TextBox.Size = New System.Drawing.Size(195, 20)
        Me.CONTACT1TextBox.TabIndex = 0
        '
        'TERMDAYTextBox
        '
        Me.TERMDAYTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "TERMDAY", True))
        Me.TERMDAYTextBox.Location = New System.Drawing.Point(412, 37)
        Me.TERMDAYTextBox.Name = "TERMDAYTextBox"
        Me.TERMDAYTextBox.Size = New System.Drawing.Size(26, 20)
        Me.TERMDAYTextBox.TabIndex = 3
        Me.TERMDAYTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DISCDAYTextBox
        '
        Me.DISCDAYTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "DISCDAY", True))
        Me.DISCDAYTextBox.Location = New System.Drawing.Point(525, 37)
        Me.DISCDAYTextBox.Name = "DISCDAYTextBox"
        Me.DISCDAYTextBox.Size = New System.Drawing.Size(26, 20)
        Me.DISCDAYTextBox.TabIndex = 5
        Me.DISCDAYTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DISCPTGTextBox
        '
        Me.DISCPTGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "DISCPTG", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DISCPTGTextBox.Location = New System.Drawing.Point(525, 63)
        Me.DISCPTGTextBox.Name = "DISCPTGTextBox"
        Me.DISCPTGTextBox.Size = New System.Drawing.Size(37, 20)
        Me.DISCPTGTextBox.TabIndex = 6
        Me.DISCPTGTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DUEDAYTextBox
        '
        Me.DUEDAYTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "DUEDAY", True))
        Me.DUEDAYTextBox.Location = New System.Drawing.Point(412, 63)
        Me.DUEDAYTextBox.Name = "DUEDAYTextBox"
        Me.DUEDAYTextBox.Size = New System.Drawing.Size(26, 20)
        Me.DUEDAYTextBox.TabIndex = 4
        Me.DUEDAYTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CURR_CODEComboBox
        '
        Me.CURR_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_VENDORBindingSource, "CURR_CODE", True))
        Me.CURR_CODEComboBox.DataSource = Me.MSTCURRENCYBindingSource
        Me.CURR_CODEComboBox.DisplayMember = "CURR_NAME"
        Me.CURR_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CURR_CODEComboBox.FormattingEnabled = True
        Me.CURR_CODEComboBox.Location = New System.Drawing.Point(351, 118)
        Me.CURR_CODEComboBox.Name = "CURR_CODEComboBox"
        Me.CURR_CODEComboBox.Size = New System.Drawing.Size(173, 21)
        Me.CURR_CODEComboBox.TabIndex = 7
        Me.CURR_CODEComboBox.ValueMember = "CURR_CODE"
        '
        'MSTCURRENCYBindingSource
        '
        Me.MSTCURRENCYBindingSource.DataMember = "MST_CURRENCY"
        Me.MSTCURRENCYBindingSource.DataSource = Me.CSAccPayableDataset
        '
        'INV_DESCTextBox
        '
        Me.INV_DESCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "INV_DESC", True))
        Me.INV_DESCTextBox.Location = New System.Drawing.Point(88, 373)
        Me.INV_DESCTextBox.Name = "INV_DESCTextBox"
        Me.INV_DESCTextBox.Size = New System.Drawing.Size(463, 20)
        Me.INV_DESCTextBox.TabIndex = 14
        '
        'NOTESTextBox
        '
        Me.NOTESTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "NOTES", True))
        Me.NOTESTextBox.Location = New System.Drawing.Point(88, 400)
        Me.NOTESTextBox.Name = "NOTESTextBox"
        Me.NOTESTextBox.Size = New System.Drawing.Size(463, 20)
        Me.NOTESTextBox.TabIndex = 15
        '
        'AddressGrpBox
        '
        Me.AddressGrpBox.Controls.Add(Me.ADDR1TextBox)
        Me.AddressGrpBox.Controls.Add(Me.ADDR2TextBox)
        Me.AddressGrpBox.Controls.Add(Me.ADDR3TextBox)
        Me.AddressGrpBox.Controls.Add(Me.ADDR4TextBox)
        Me.AddressGrpBox.Location = New System.Drawing.Point(90, 89)
        Me.AddressGrpBox.Name = "AddressGrpBox"
        Me.AddressGrpBox.Size = New System.Drawing.Size(247, 105)
        Me.AddressGrpBox.TabIndex = 10
        Me.AddressGrpBox.TabStop = False
        '
        'ContactGrpBox
        '
        Me.ContactGrpBox.Controls.Add(Me.C2FAXMaskedTextBox)
        Me.ContactGrpBox.Controls.Add(Me.C2PHONEMaskedTextBox)
        Me.ContactGrpBox.Controls.Add(Me.C1FAXMaskedTextBox)
        Me.ContactGrpBox.Controls.Add(Me.C1PHONEMaskedTextBox)
        Me.ContactGrpBox.Controls.Add(CONTACT2Label)
        Me.ContactGrpBox.Controls.Add(C2FAXLabel)
        Me.ContactGrpBox.Controls.Add(C2PHONELabel)
        Me.ContactGrpBox.Controls.Add(Me.CONTACT2TextBox)
        Me.ContactGrpBox.Controls.Add(CONTACT1Label)
        Me.ContactGrpBox.Controls.Add(Me.CONTACT1TextBox)
        Me.ContactGrpBox.Controls.Add(C1PHONELabel)
        Me.ContactGrpBox.Controls.Add(C1FAXLabel)
        Me.ContactGrpBox.Location = New System.Drawing.Point(8, 245)
        Me.ContactGrpBox.Name = "ContactGrpBox"
        Me.ContactGrpBox.Size = New System.Drawing.Size(568, 111)
        Me.ContactGrpBox.TabIndex = 13
        Me.ContactGrpBox.TabStop = False
        Me.ContactGrpBox.Text = "Contact"
        '
        'C2FAXMaskedTextBox
        '
        Me.C2FAXMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "C2FAX", True))
        Me.C2FAXMaskedTextBox.Location = New System.Drawing.Point(344, 75)
        Me.C2FAXMaskedTextBox.Mask = "(999) 0000-0000"
        Me.C2FAXMaskedTextBox.Name = "C2FAXMaskedTextBox"
        Me.C2FAXMaskedTextBox.Size = New System.Drawing.Size(195, 20)
        Me.C2FAXMaskedTextBox.TabIndex = 5
        '
        'C2PHONEMaskedTextBox
        '
        Me.C2PHONEMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "C2PHONE", True))
        Me.C2PHONEMaskedTextBox.Location = New System.Drawing.Point(344, 47)
        Me.C2PHONEMaskedTextBox.Mask = "(999) 0000-0000"
        Me.C2PHONEMaskedTextBox.Name = "C2PHONEMaskedTextBox"
        Me.C2PHONEMaskedTextBox.Size = New System.Drawing.Size(195, 20)
        Me.C2PHONEMaskedTextBox.TabIndex = 4
        '
        'C1FAXMaskedTextBox
        '
        Me.C1FAXMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "C1FAX", True))
        Me.C1FAXMaskedTextBox.Location = New System.Drawing.Point(80, 75)
        Me.C1FAXMaskedTextBox.Mask = "(999) 0000-0000"
        Me.C1FAXMaskedTextBox.Name = "C1FAXMaskedTextBox"
        Me.C1FAXMaskedTextBox.Size = New System.Drawing.Size(195, 20)
        Me.C1FAXMaskedTextBox.TabIndex = 2
        '
        'C1PHONEMaskedTextBox
        '
        Me.C1PHONEMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "C1PHONE", True))
        Me.C1PHONEMaskedTextBox.Location = New System.Drawing.Point(80, 47)
        Me.C1PHONEMaskedTextBox.Mask = "(999) 0000-0000"
        Me.C1PHONEMaskedTextBox.Name = "C1PHONEMaskedTextBox"
        Me.C1PHONEMaskedTextBox.Size = New System.Drawing.Size(195, 20)
        Me.C1PHONEMaskedTextBox.TabIndex = 1
        '
        'CONTACT2TextBox
        '
        Me.CONTACT2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "CONTACT2", True))
        Me.CONTACT2TextBox.Location = New System.Drawing.Point(344, 19)
        Me.CONTACT2TextBox.Name = "CONTACT2TextBox"
        Me.CONTACT2TextBox.Size = New System.Drawing.Size(195, 20)
        Me.CONTACT2TextBox.TabIndex = 3
        '
        'PHONEMaskedTextBox
        '
        Me.PHONEMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "PHONE", True))
        Me.PHONEMaskedTextBox.Location = New System.Drawing.Point(90, 208)
        Me.PHONEMaskedTextBox.Mask = "(999) 0000-0000"
        Me.PHONEMaskedTextBox.Name = "PHONEMaskedTextBox"
        Me.PHONEMaskedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PHONEMaskedTextBox.TabIndex = 11
        '
        'FAXMaskedTextBox
        '
        Me.FAXMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_VENDORBindingSource, "FAX", True))
        Me.FAXMaskedTextBox.Location = New System.Drawing.Point(237, 208)
        Me.FAXMaskedTextBox.Mask = "(999) 0000-0000"
        Me.FAXMaskedTextBox.Name = "FAXMaskedTextBox"
        Me.FAXMaskedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FAXMaskedTextBox.TabIndex = 12
        '
        'btnCurrency
        '
        Me.btnCurrency.Location = New System.Drawing.Point(526, 118)
        Me.btnCurrency.Name = "btnCurrency"
        Me.btnCurrency.Size = New System.Drawing.Size(25, 20)
        Me.btnCurrency.TabIndex = 8
        Me.btnCurrency.Text = "..."
        Me.btnCurrency.UseVisualStyleBackColor = True
        '
        'FmVendor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "60100")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmVendor"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Vendor Settings"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAccPayableDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_VENDORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTCURRENCYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AddressGrpBox.ResumeLayout(False)
        Me.AddressGrpBox.PerformLayout()
        Me.ContactGrpBox.ResumeLayout(False)
        Me.ContactGrpBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MST_VENDORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSAccPayableDataset As ZalnoTia.CSAccPayableDataset
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressGrpBox As System.Windows.Forms.GroupBox
    Friend WithEvents ADDR1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ADDR2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ADDR3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ADDR4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents VENDOR_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents VENDOR_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents REG_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents WEBPAGETextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMAILTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CONTACT1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TERMDAYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DISCDAYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DISCPTGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DUEDAYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CURR_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents INV_DESCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NOTESTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactGrpBox As System.Windows.Forms.GroupBox
    Friend WithEvents CONTACT2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FAXMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents PHONEMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents C2FAXMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents C2PHONEMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents C1FAXMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents C1PHONEMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MSTCURRENCYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnCurrency As System.Windows.Forms.Button
End Class
