Imports ZalnoTia
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmCustomer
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
        Me.components = New System.ComponentModel.Container
        Dim CUSTOMER_NAMELabel As System.Windows.Forms.Label
        Dim C2FAXLabel As System.Windows.Forms.Label
        Dim C2PHONELabel As System.Windows.Forms.Label
        Dim CONTACT2Label As System.Windows.Forms.Label
        Dim C1FAXLabel As System.Windows.Forms.Label
        Dim C1PHONELabel As System.Windows.Forms.Label
        Dim CONTACT1Label As System.Windows.Forms.Label
        Dim EMAILLabel As System.Windows.Forms.Label
        Dim WEBPAGELabel As System.Windows.Forms.Label
        Dim FAXLabel As System.Windows.Forms.Label
        Dim PHONELabel As System.Windows.Forms.Label
        Dim CREDIT_LIMITLabel As System.Windows.Forms.Label
        Dim IS_CODLabel As System.Windows.Forms.Label
        Dim DUEDAYLabel As System.Windows.Forms.Label
        Dim DISCPTGLabel As System.Windows.Forms.Label
        Dim DISCDAYLabel As System.Windows.Forms.Label
        Dim REG_CODELabel As System.Windows.Forms.Label
        Dim CUSTOMER_CODELabel As System.Windows.Forms.Label
        Dim TAX_CODE2Label As System.Windows.Forms.Label
        Dim TAX_CODE1Label As System.Windows.Forms.Label
        Dim CUSTTYPE_CODELabel As System.Windows.Forms.Label
        Dim SALES_CODELabel As System.Windows.Forms.Label
        Dim TAXEXAMPNO2Label As System.Windows.Forms.Label
        Dim TAXEXAMPNO1Label As System.Windows.Forms.Label
        Dim SHIPNAMELabel As System.Windows.Forms.Label
        Dim SHIPADDR1Label As System.Windows.Forms.Label
        Dim IS_PRINTSTMLabel As System.Windows.Forms.Label
        Dim IS_SUSPENDLabel As System.Windows.Forms.Label
        Dim CURR_CODELabel As System.Windows.Forms.Label
        Dim NOTESLabel As System.Windows.Forms.Label
        Dim ADDR1Label As System.Windows.Forms.Label
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.CSMasterDataset = New ZalnoTia.CSMasterDataset
        Me.MST_CUSTOMERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.CUSTOMER_CODETextBox = New System.Windows.Forms.TextBox
        Me.CUSTOMER_NAMETextBox = New System.Windows.Forms.TextBox
        Me.REG_CODETextBox = New System.Windows.Forms.TextBox
        Me.ADDR1TextBox = New System.Windows.Forms.TextBox
        Me.ADDR2TextBox = New System.Windows.Forms.TextBox
        Me.ADDR3TextBox = New System.Windows.Forms.TextBox
        Me.ADDR4TextBox = New System.Windows.Forms.TextBox
        Me.PHONEMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.FAXMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.WEBPAGETextBox = New System.Windows.Forms.TextBox
        Me.EMAILTextBox = New System.Windows.Forms.TextBox
        Me.CONTACT1TextBox = New System.Windows.Forms.TextBox
        Me.C1PHONEMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.C1FAXMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.CONTACT2TextBox = New System.Windows.Forms.TextBox
        Me.C2PHONEMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.C2FAXMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.DISCDAYTextBox = New System.Windows.Forms.TextBox
        Me.DISCPTGTextBox = New System.Windows.Forms.TextBox
        Me.DUEDAYTextBox = New System.Windows.Forms.TextBox
        Me.IS_CODCheckBox = New System.Windows.Forms.CheckBox
        Me.CREDIT_LIMITTextBox = New System.Windows.Forms.TextBox
        Me.TAXEXAMPNO1TextBox = New System.Windows.Forms.TextBox
        Me.TAXEXAMPNO2TextBox = New System.Windows.Forms.TextBox
        Me.SHIPNAMETextBox = New System.Windows.Forms.TextBox
        Me.SHIPADDR1TextBox = New System.Windows.Forms.TextBox
        Me.SHIPADDR2TextBox = New System.Windows.Forms.TextBox
        Me.SHIPADDR3TextBox = New System.Windows.Forms.TextBox
        Me.SHIPADDR4TextBox = New System.Windows.Forms.TextBox
        Me.IS_SUSPENDCheckBox = New System.Windows.Forms.CheckBox
        Me.IS_PRINTSTMCheckBox = New System.Windows.Forms.CheckBox
        Me.grpboxAddress = New System.Windows.Forms.GroupBox
        Me.CURR_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.MSTCURRENCYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAX_CODE1ComboBox = New System.Windows.Forms.ComboBox
        Me.MSTTAXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAX_CODE2ComboBox = New System.Windows.Forms.ComboBox
        Me.MSTTAXBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SALES_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.MSTSALESMANBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CUSTTYPE_CODEComboBox = New System.Windows.Forms.ComboBox
        Me.MSTCUSTTYPEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grpbxShipAddress = New System.Windows.Forms.GroupBox
        Me.GrpbxContact = New System.Windows.Forms.GroupBox
        Me.btnCurrency = New System.Windows.Forms.Button
        Me.btnTax1 = New System.Windows.Forms.Button
        Me.btnTax2 = New System.Windows.Forms.Button
        Me.btnSalesman = New System.Windows.Forms.Button
        Me.btnCustType = New System.Windows.Forms.Button
        Me.GrpBxTax = New System.Windows.Forms.GroupBox
        Me.GrpBoxShipInfo = New System.Windows.Forms.GroupBox
        Me.NOTESTextBox = New System.Windows.Forms.TextBox
        CUSTOMER_CODELabel = New System.Windows.Forms.Label
        CUSTOMER_NAMELabel = New System.Windows.Forms.Label
        REG_CODELabel = New System.Windows.Forms.Label
        ADDR1Label = New System.Windows.Forms.Label
        PHONELabel = New System.Windows.Forms.Label
        FAXLabel = New System.Windows.Forms.Label
        WEBPAGELabel = New System.Windows.Forms.Label
        EMAILLabel = New System.Windows.Forms.Label
        CONTACT1Label = New System.Windows.Forms.Label
        C1PHONELabel = New System.Windows.Forms.Label
        C1FAXLabel = New System.Windows.Forms.Label
        CONTACT2Label = New System.Windows.Forms.Label
        C2PHONELabel = New System.Windows.Forms.Label
        C2FAXLabel = New System.Windows.Forms.Label
        DISCDAYLabel = New System.Windows.Forms.Label
        DISCPTGLabel = New System.Windows.Forms.Label
        DUEDAYLabel = New System.Windows.Forms.Label
        IS_CODLabel = New System.Windows.Forms.Label
        CREDIT_LIMITLabel = New System.Windows.Forms.Label
        TAX_CODE1Label = New System.Windows.Forms.Label
        TAX_CODE2Label = New System.Windows.Forms.Label
        SALES_CODELabel = New System.Windows.Forms.Label
        CUSTTYPE_CODELabel = New System.Windows.Forms.Label
        TAXEXAMPNO1Label = New System.Windows.Forms.Label
        TAXEXAMPNO2Label = New System.Windows.Forms.Label
        SHIPNAMELabel = New System.Windows.Forms.Label
        SHIPADDR1Label = New System.Windows.Forms.Label
        IS_SUSPENDLabel = New System.Windows.Forms.Label
        IS_PRINTSTMLabel = New System.Windows.Forms.Label
        CURR_CODELabel = New System.Windows.Forms.Label
        NOTESLabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSMasterDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_CUSTOMERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpboxAddress.SuspendLayout()
        CType(Me.MSTCURRENCYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTTAXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTTAXBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTSALESMANBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTCUSTTYPEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpbxShipAddress.SuspendLayout()
        Me.GrpbxContact.SuspendLayout()
        Me.GrpBxTax.SuspendLayout()
        Me.GrpBoxShipInfo.SuspendLayout()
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
        Me.EditPage.AutoScrollMargin = New System.Drawing.Size(0, 10)
        Me.EditPage.Controls.Add(NOTESLabel)
        Me.EditPage.Controls.Add(Me.NOTESTextBox)
        Me.EditPage.Controls.Add(Me.GrpBoxShipInfo)
        Me.EditPage.Controls.Add(Me.btnSalesman)
        Me.EditPage.Controls.Add(Me.GrpBxTax)
        Me.EditPage.Controls.Add(Me.btnCustType)
        Me.EditPage.Controls.Add(Me.CUSTTYPE_CODEComboBox)
        Me.EditPage.Controls.Add(Me.GrpbxContact)
        Me.EditPage.Controls.Add(Me.grpboxAddress)
        Me.EditPage.Controls.Add(CUSTOMER_CODELabel)
        Me.EditPage.Controls.Add(Me.CUSTOMER_CODETextBox)
        Me.EditPage.Controls.Add(SALES_CODELabel)
        Me.EditPage.Controls.Add(Me.btnCurrency)
        Me.EditPage.Controls.Add(CUSTOMER_NAMELabel)
        Me.EditPage.Controls.Add(Me.IS_CODCheckBox)
        Me.EditPage.Controls.Add(Me.CUSTOMER_NAMETextBox)
        Me.EditPage.Controls.Add(CUSTTYPE_CODELabel)
        Me.EditPage.Controls.Add(Me.SALES_CODEComboBox)
        Me.EditPage.Controls.Add(REG_CODELabel)
        Me.EditPage.Controls.Add(Me.REG_CODETextBox)
        Me.EditPage.Controls.Add(ADDR1Label)
        Me.EditPage.Controls.Add(PHONELabel)
        Me.EditPage.Controls.Add(CURR_CODELabel)
        Me.EditPage.Controls.Add(Me.PHONEMaskedTextBox)
        Me.EditPage.Controls.Add(FAXLabel)
        Me.EditPage.Controls.Add(Me.FAXMaskedTextBox)
        Me.EditPage.Controls.Add(Me.CURR_CODEComboBox)
        Me.EditPage.Controls.Add(WEBPAGELabel)
        Me.EditPage.Controls.Add(Me.WEBPAGETextBox)
        Me.EditPage.Controls.Add(EMAILLabel)
        Me.EditPage.Controls.Add(Me.EMAILTextBox)
        Me.EditPage.Controls.Add(DISCDAYLabel)
        Me.EditPage.Controls.Add(Me.DISCDAYTextBox)
        Me.EditPage.Controls.Add(DISCPTGLabel)
        Me.EditPage.Controls.Add(Me.DISCPTGTextBox)
        Me.EditPage.Controls.Add(DUEDAYLabel)
        Me.EditPage.Controls.Add(Me.DUEDAYTextBox)
        Me.EditPage.Controls.Add(IS_CODLabel)
        Me.EditPage.Controls.Add(CREDIT_LIMITLabel)
        Me.EditPage.Controls.Add(Me.CREDIT_LIMITTextBox)
        Me.EditPage.Controls.Add(IS_SUSPENDLabel)
        Me.EditPage.Controls.Add(Me.IS_SUSPENDCheckBox)
        Me.EditPage.Controls.Add(IS_PRINTSTMLabel)
        Me.EditPage.Controls.Add(Me.IS_PRINTSTMCheckBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        Me.TabControl.TabIndex = 0
        '
        'CUSTOMER_CODELabel
        '
        CUSTOMER_CODELabel.AutoSize = True
        CUSTOMER_CODELabel.Location = New System.Drawing.Point(24, 18)
        CUSTOMER_CODELabel.Name = "CUSTOMER_CODELabel"
        CUSTOMER_CODELabel.Size = New System.Drawing.Size(67, 13)
        CUSTOMER_CODELabel.TabIndex = 0
        CUSTOMER_CODELabel.Text = "Customer# : "
        '
        'CUSTOMER_NAMELabel
        '
        CUSTOMER_NAMELabel.AutoSize = True
        CUSTOMER_NAMELabel.Location = New System.Drawing.Point(47, 44)
        CUSTOMER_NAMELabel.Name = "CUSTOMER_NAMELabel"
        CUSTOMER_NAMELabel.Size = New System.Drawing.Size(44, 13)
        CUSTOMER_NAMELabel.TabIndex = 2
        CUSTOMER_NAMELabel.Text = "Name : "
        '
        'C2FAXLabel
        '
        C2FAXLabel.AutoSize = True
        C2FAXLabel.Location = New System.Drawing.Point(289, 75)
        C2FAXLabel.Name = "C2FAXLabel"
        C2FAXLabel.Size = New System.Drawing.Size(33, 13)
        C2FAXLabel.TabIndex = 32
        C2FAXLabel.Text = "Fax : "
        '
        'C2PHONELabel
        '
        C2PHONELabel.AutoSize = True
        C2PHONELabel.Location = New System.Drawing.Point(273, 50)
        C2PHONELabel.Name = "C2PHONELabel"
        C2PHONELabel.Size = New System.Drawing.Size(47, 13)
        C2PHONELabel.TabIndex = 30
        C2PHONELabel.Text = "Phone : "
        '
        'CONTACT2Label
        '
        CONTACT2Label.AutoSize = True
        CONTACT2Label.Location = New System.Drawing.Point(276, 22)
        CONTACT2Label.Name = "CONTACT2Label"
        CONTACT2Label.Size = New System.Drawing.Size(44, 13)
        CONTACT2Label.TabIndex = 28
        CONTACT2Label.Text = "Name : "
        '
        'C1FAXLabel
        '
        C1FAXLabel.AutoSize = True
        C1FAXLabel.Location = New System.Drawing.Point(35, 75)
        C1FAXLabel.Name = "C1FAXLabel"
        C1FAXLabel.Size = New System.Drawing.Size(33, 13)
        C1FAXLabel.TabIndex = 26
        C1FAXLabel.Text = "Fax : "
        '
        'C1PHONELabel
        '
        C1PHONELabel.AutoSize = True
        C1PHONELabel.Location = New System.Drawing.Point(21, 50)
        C1PHONELabel.Name = "C1PHONELabel"
        C1PHONELabel.Size = New System.Drawing.Size(47, 13)
        C1PHONELabel.TabIndex = 24
        C1PHONELabel.Text = "Phone : "
        '
        'CONTACT1Label
        '
        CONTACT1Label.AutoSize = True
        CONTACT1Label.Location = New System.Drawing.Point(23, 22)
        CONTACT1Label.Name = "CONTACT1Label"
        CONTACT1Label.Size = New System.Drawing.Size(44, 13)
        CONTACT1Label.TabIndex = 22
        CONTACT1Label.Text = "Name : "
        '
        'EMAILLabel
        '
        EMAILLabel.AutoSize = True
        EMAILLabel.Location = New System.Drawing.Point(53, 297)
        EMAILLabel.Name = "EMAILLabel"
        EMAILLabel.Size = New System.Drawing.Size(41, 13)
        EMAILLabel.TabIndex = 20
        EMAILLabel.Text = "Email : "
        '
        'WEBPAGELabel
        '
        WEBPAGELabel.AutoSize = True
        WEBPAGELabel.Location = New System.Drawing.Point(30, 322)
        WEBPAGELabel.Name = "WEBPAGELabel"
        WEBPAGELabel.Size = New System.Drawing.Size(64, 13)
        WEBPAGELabel.TabIndex = 18
        WEBPAGELabel.Text = "WebPage : "
        '
        'FAXLabel
        '
        FAXLabel.AutoSize = True
        FAXLabel.Location = New System.Drawing.Point(58, 238)
        FAXLabel.Name = "FAXLabel"
        FAXLabel.Size = New System.Drawing.Size(33, 13)
        FAXLabel.TabIndex = 16
        FAXLabel.Text = "Fax : "
        '
        'PHONELabel
        '
        PHONELabel.AutoSize = True
        PHONELabel.Location = New System.Drawing.Point(44, 213)
        PHONELabel.Name = "PHONELabel"
        PHONELabel.Size = New System.Drawing.Size(47, 13)
        PHONELabel.TabIndex = 14
        PHONELabel.Text = "Phone : "
        '
        'CREDIT_LIMITLabel
        '
        CREDIT_LIMITLabel.AutoSize = True
        CREDIT_LIMITLabel.Location = New System.Drawing.Point(374, 179)
        CREDIT_LIMITLabel.Name = "CREDIT_LIMITLabel"
        CREDIT_LIMITLabel.Size = New System.Drawing.Size(67, 13)
        CREDIT_LIMITLabel.TabIndex = 46
        CREDIT_LIMITLabel.Text = "Credit Limit : "
        '
        'IS_CODLabel
        '
        IS_CODLabel.AutoSize = True
        IS_CODLabel.Location = New System.Drawing.Point(450, 118)
        IS_CODLabel.Name = "IS_CODLabel"
        IS_CODLabel.Size = New System.Drawing.Size(48, 13)
        IS_CODLabel.TabIndex = 44
        IS_CODLabel.Text = "C.O.D. : "
        '
        'DUEDAYLabel
        '
        DUEDAYLabel.AutoSize = True
        DUEDAYLabel.Location = New System.Drawing.Point(440, 95)
        DUEDAYLabel.Name = "DUEDAYLabel"
        DUEDAYLabel.Size = New System.Drawing.Size(58, 13)
        DUEDAYLabel.TabIndex = 40
        DUEDAYLabel.Text = "Due Day : "
        '
        'DISCPTGLabel
        '
        DISCPTGLabel.AutoSize = True
        DISCPTGLabel.Location = New System.Drawing.Point(444, 70)
        DISCPTGLabel.Name = "DISCPTGLabel"
        DISCPTGLabel.Size = New System.Drawing.Size(54, 13)
        DISCPTGLabel.TabIndex = 38
        DISCPTGLabel.Text = "Disc (%) : "
        '
        'DISCDAYLabel
        '
        DISCDAYLabel.AutoSize = True
        DISCDAYLabel.Location = New System.Drawing.Point(439, 44)
        DISCDAYLabel.Name = "DISCDAYLabel"
        DISCDAYLabel.Size = New System.Drawing.Size(59, 13)
        DISCDAYLabel.TabIndex = 36
        DISCDAYLabel.Text = "Disc Day : "
        '
        'REG_CODELabel
        '
        REG_CODELabel.AutoSize = True
        REG_CODELabel.Location = New System.Drawing.Point(24, 70)
        REG_CODELabel.Name = "REG_CODELabel"
        REG_CODELabel.Size = New System.Drawing.Size(67, 13)
        REG_CODELabel.TabIndex = 4
        REG_CODELabel.Text = "Reg. Code : "
        '
        'ADDR1Label
        '
        ADDR1Label.AutoSize = True
        ADDR1Label.Location = New System.Drawing.Point(37, 96)
        ADDR1Label.Name = "ADDR1Label"
        ADDR1Label.Size = New System.Drawing.Size(54, 13)
        ADDR1Label.TabIndex = 6
        ADDR1Label.Text = "Address : "
        '
        'TAX_CODE2Label
        '
        TAX_CODE2Label.AutoSize = True
        TAX_CODE2Label.Location = New System.Drawing.Point(5, 57)
        TAX_CODE2Label.Name = "TAX_CODE2Label"
        TAX_CODE2Label.Size = New System.Drawing.Size(62, 13)
        TAX_CODE2Label.TabIndex = 50
        TAX_CODE2Label.Text = "Tax Code : "
        '
        'TAX_CODE1Label
        '
        TAX_CODE1Label.AutoSize = True
        TAX_CODE1Label.Location = New System.Drawing.Point(5, 28)
        TAX_CODE1Label.Name = "TAX_CODE1Label"
        TAX_CODE1Label.Size = New System.Drawing.Size(62, 13)
        TAX_CODE1Label.TabIndex = 48
        TAX_CODE1Label.Text = "Tax Code : "
        '
        'CUSTTYPE_CODELabel
        '
        CUSTTYPE_CODELabel.AutoSize = True
        CUSTTYPE_CODELabel.Location = New System.Drawing.Point(202, 264)
        CUSTTYPE_CODELabel.Name = "CUSTTYPE_CODELabel"
        CUSTTYPE_CODELabel.Size = New System.Drawing.Size(74, 13)
        CUSTTYPE_CODELabel.TabIndex = 54
        CUSTTYPE_CODELabel.Text = "Cust. Type# : "
        '
        'SALES_CODELabel
        '
        SALES_CODELabel.AutoSize = True
        SALES_CODELabel.Location = New System.Drawing.Point(227, 239)
        SALES_CODELabel.Name = "SALES_CODELabel"
        SALES_CODELabel.Size = New System.Drawing.Size(49, 13)
        SALES_CODELabel.TabIndex = 52
        SALES_CODELabel.Text = "Sales# : "
        '
        'TAXEXAMPNO2Label
        '
        TAXEXAMPNO2Label.AutoSize = True
        TAXEXAMPNO2Label.Location = New System.Drawing.Point(240, 57)
        TAXEXAMPNO2Label.Name = "TAXEXAMPNO2Label"
        TAXEXAMPNO2Label.Size = New System.Drawing.Size(99, 13)
        TAXEXAMPNO2Label.TabIndex = 58
        TAXEXAMPNO2Label.Text = "Tax Examption# 2 :"
        '
        'TAXEXAMPNO1Label
        '
        TAXEXAMPNO1Label.AutoSize = True
        TAXEXAMPNO1Label.Location = New System.Drawing.Point(240, 32)
        TAXEXAMPNO1Label.Name = "TAXEXAMPNO1Label"
        TAXEXAMPNO1Label.Size = New System.Drawing.Size(105, 13)
        TAXEXAMPNO1Label.TabIndex = 56
        TAXEXAMPNO1Label.Text = "Tax Examption#  1 : "
        '
        'SHIPNAMELabel
        '
        SHIPNAMELabel.AutoSize = True
        SHIPNAMELabel.Location = New System.Drawing.Point(17, 22)
        SHIPNAMELabel.Name = "SHIPNAMELabel"
        SHIPNAMELabel.Size = New System.Drawing.Size(44, 13)
        SHIPNAMELabel.TabIndex = 60
        SHIPNAMELabel.Text = "Name : "
        '
        'SHIPADDR1Label
        '
        SHIPADDR1Label.AutoSize = True
        SHIPADDR1Label.Location = New System.Drawing.Point(7, 52)
        SHIPADDR1Label.Name = "SHIPADDR1Label"
        SHIPADDR1Label.Size = New System.Drawing.Size(54, 13)
        SHIPADDR1Label.TabIndex = 62
        SHIPADDR1Label.Text = "Address : "
        '
        'IS_SUSPENDLabel
        '
        IS_SUSPENDLabel.AutoSize = True
        IS_SUSPENDLabel.Location = New System.Drawing.Point(428, 137)
        IS_SUSPENDLabel.Name = "IS_SUSPENDLabel"
        IS_SUSPENDLabel.Size = New System.Drawing.Size(70, 13)
        IS_SUSPENDLabel.TabIndex = 70
        IS_SUSPENDLabel.Text = "Suspended : "
        '
        'IS_PRINTSTMLabel
        '
        IS_PRINTSTMLabel.AutoSize = True
        IS_PRINTSTMLabel.Location = New System.Drawing.Point(410, 157)
        IS_PRINTSTMLabel.Name = "IS_PRINTSTMLabel"
        IS_PRINTSTMLabel.Size = New System.Drawing.Size(88, 13)
        IS_PRINTSTMLabel.TabIndex = 72
        IS_PRINTSTMLabel.Text = "Print Statement : "
        '
        'CURR_CODELabel
        '
        CURR_CODELabel.AutoSize = True
        CURR_CODELabel.Location = New System.Drawing.Point(218, 213)
        CURR_CODELabel.Name = "CURR_CODELabel"
        CURR_CODELabel.Size = New System.Drawing.Size(58, 13)
        CURR_CODELabel.TabIndex = 74
        CURR_CODELabel.Text = "Currency : "
        '
        'NOTESLabel
        '
        NOTESLabel.AutoSize = True
        NOTESLabel.Location = New System.Drawing.Point(50, 349)
        NOTESLabel.Name = "NOTESLabel"
        NOTESLabel.Size = New System.Drawing.Size(44, 13)
        NOTESLabel.TabIndex = 88
        NOTESLabel.Text = "Notes : "
        '
        'CSMasterDataset
        '
        Me.CSMasterDataset.DataSetName = "CSMasterDataset"
        Me.CSMasterDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_CUSTOMERBindingSource
        '
        Me.MST_CUSTOMERBindingSource.DataMember = "MST_CUSTOMER"
        Me.MST_CUSTOMERBindingSource.DataSource = Me.CSMasterDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.ColumnHeadersHeight = 35
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn23, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3})
        Me.BrowseGrid.DataSource = Me.MST_CUSTOMERBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.RowHeadersWidth = 15
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CUSTOMER_CODE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Customer#"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CUSTOMER_NAME"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Customer Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 130
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "DISCDAY"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn19.HeaderText = "Disc. Day"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 40
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "DISCPTG"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn20.HeaderText = "Disc. (%)"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 40
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "DUEDAY"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Due Day"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 40
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "IS_COD"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "C.O.D."
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ToolTipText = "Cash on Delivery"
        Me.DataGridViewCheckBoxColumn1.Width = 40
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "CREDIT_LIMIT"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Credit Limit"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 40
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "IS_SUSPEND"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Suspended"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Width = 65
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "IS_PRINTSTM"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Print Statement"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.Width = 60
        '
        'CUSTOMER_CODETextBox
        '
        Me.CUSTOMER_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "CUSTOMER_CODE", True))
        Me.CUSTOMER_CODETextBox.Location = New System.Drawing.Point(97, 15)
        Me.CUSTOMER_CODETextBox.Name = "CUSTOMER_CODETextBox"
        Me.CUSTOMER_CODETextBox.Size = New System.Drawing.Size(72, 20)
        Me.CUSTOMER_CODETextBox.TabIndex = 0
        '
        'CUSTOMER_NAMETextBox
        '
        Me.CUSTOMER_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "CUSTOMER_NAME", True))
        Me.CUSTOMER_NAMETextBox.Location = New System.Drawing.Point(97, 41)
        Me.CUSTOMER_NAMETextBox.Name = "CUSTOMER_NAMETextBox"
        Me.CUSTOMER_NAMETextBox.Size = New System.Drawing.Size(253, 20)
        Me.CUSTOMER_NAMETextBox.TabIndex = 1
        '
        'REG_CODETextBox
        '
        Me.REG_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "REG_CODE", True))
        Me.REG_CODETextBox.Location = New System.Drawing.Point(97, 67)
        Me.REG_CODETextBox.Name = "REG_CODETextBox"
        Me.REG_CODETextBox.Size = New System.Drawing.Size(117, 20)
        Me.REG_CODETextBox.TabIndex = 2
        '
        'ADDR1TextBox
        '
        Me.ADDR1TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ADDR1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "ADDR1", True))
        Me.ADDR1TextBox.Location = New System.Drawing.Point(11, 15)
        Me.ADDR1TextBox.Name = "ADDR1TextBox"
        Me.ADDR1TextBox.Size = New System.Drawing.Size(229, 20)
        Me.ADDR1TextBox.TabIndex = 0
        '
        'ADDR2TextBox
        '
        Me.ADDR2TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ADDR2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "ADDR2", True))
        Me.ADDR2TextBox.Location = New System.Drawing.Point(11, 36)
        Me.ADDR2TextBox.Name = "ADDR2TextBox"
        Me.ADDR2TextBox.Size = New System.Drawing.Size(229, 20)
        Me.ADDR2TextBox.TabIndex = 1
        '
        'ADDR3TextBox
        '
        Me.ADDR3TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ADDR3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "ADDR3", True))
        Me.ADDR3TextBox.Location = New System.Drawing.Point(11, 56)
        Me.ADDR3TextBox.Name = "ADDR3TextBox"
        Me.ADDR3TextBox.Size = New System.Drawing.Size(229, 20)
        Me.ADDR3TextBox.TabIndex = 2
        '
        'ADDR4TextBox
        '
        Me.ADDR4TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ADDR4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "ADDR4", True))
        Me.ADDR4TextBox.Location = New System.Drawing.Point(11, 76)
        Me.ADDR4TextBox.Name = "ADDR4TextBox"
        Me.ADDR4TextBox.Size = New System.Drawing.Size(229, 20)
        Me.ADDR4TextBox.TabIndex = 3
        '
        'PHONEMaskedTextBox
        '
        Me.PHONEMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "PHONE", True))
        Me.PHONEMaskedTextBox.Location = New System.Drawing.Point(97, 210)
        Me.PHONEMaskedTextBox.Mask = "(999) 0000-0000"
        Me.PHONEMaskedTextBox.Name = "PHONEMaskedTextBox"
        Me.PHONEMaskedTextBox.Size = New System.Drawing.Size(117, 20)
        Me.PHONEMaskedTextBox.TabIndex = 11
        '
        'FAXMaskedTextBox
        '
        Me.FAXMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "FAX", True))
        Me.FAXMaskedTextBox.Location = New System.Drawing.Point(97, 235)
        Me.FAXMaskedTextBox.Mask = "(999) 0000-0000"
        Me.FAXMaskedTextBox.Name = "FAXMaskedTextBox"
        Me.FAXMaskedTextBox.Size = New System.Drawing.Size(117, 20)
        Me.FAXMaskedTextBox.TabIndex = 12
        '
        'WEBPAGETextBox
        '
        Me.WEBPAGETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "WEBPAGE", True))
        Me.WEBPAGETextBox.Location = New System.Drawing.Point(97, 320)
        Me.WEBPAGETextBox.Name = "WEBPAGETextBox"
        Me.WEBPAGETextBox.Size = New System.Drawing.Size(438, 20)
        Me.WEBPAGETextBox.TabIndex = 20
        '
        'EMAILTextBox
        '
        Me.EMAILTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "EMAIL", True))
        Me.EMAILTextBox.Location = New System.Drawing.Point(97, 294)
        Me.EMAILTextBox.Name = "EMAILTextBox"
        Me.EMAILTextBox.Size = New System.Drawing.Size(438, 20)
        Me.EMAILTextBox.TabIndex = 19
        '
        'CONTACT1TextBox
        '
        Me.CONTACT1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "CONTACT1", True))
        Me.CONTACT1TextBox.Location = New System.Drawing.Point(74, 19)
        Me.CONTACT1TextBox.Name = "CONTACT1TextBox"
        Me.CONTACT1TextBox.Size = New System.Drawing.Size(166, 20)
        Me.CONTACT1TextBox.TabIndex = 0
        '
        'C1PHONEMaskedTextBox
        '
        Me.C1PHONEMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "C1PHONE", True))
        Me.C1PHONEMaskedTextBox.Location = New System.Drawing.Point(74, 46)
        Me.C1PHONEMaskedTextBox.Mask = "(999) 0000-0000"
        Me.C1PHONEMaskedTextBox.Name = "C1PHONEMaskedTextBox"
        Me.C1PHONEMaskedTextBox.Size = New System.Drawing.Size(166, 20)
        Me.C1PHONEMaskedTextBox.TabIndex = 1
        '
        'C1FAXMaskedTextBox
        '
        Me.C1FAXMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "C1FAX", True))
        Me.C1FAXMaskedTextBox.Location = New System.Drawing.Point(74, 71)
        Me.C1FAXMaskedTextBox.Mask = "(999) 0000-0000"
        Me.C1FAXMaskedTextBox.Name = "C1FAXMaskedTextBox"
        Me.C1FAXMaskedTextBox.Size = New System.Drawing.Size(166, 20)
        Me.C1FAXMaskedTextBox.TabIndex = 2
        '
        'CONTACT2TextBox
        '
        Me.CONTACT2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "CONTACT2", True))
        Me.CONTACT2TextBox.Location = New System.Drawing.Point(331, 19)
        Me.CONTACT2TextBox.Name = "CONTACT2TextBox"
        Me.CONTACT2TextBox.Size = New System.Drawing.Size(166, 20)
        Me.CONTACT2TextBox.TabIndex = 3
        '
        'C2PHONEMaskedTextBox
        '
        Me.C2PHONEMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "C2PHONE", True))
        Me.C2PHONEMaskedTextBox.Location = New System.Drawing.Point(331, 45)
        Me.C2PHONEMaskedTextBox.Mask = "(999) 0000-0000"
        Me.C2PHONEMaskedTextBox.Name = "C2PHONEMaskedTextBox"
        Me.C2PHONEMaskedTextBox.Size = New System.Drawing.Size(166, 20)
        Me.C2PHONEMaskedTextBox.TabIndex = 4
        '
        'C2FAXMaskedTextBox
        '
        Me.C2FAXMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "C2FAX", True))
        Me.C2FAXMaskedTextBox.Location = New System.Drawing.Point(331, 71)
        Me.C2FAXMaskedTextBox.Mask = "(999) 0000-0000"
        Me.C2FAXMaskedTextBox.Name = "C2FAXMaskedTextBox"
        Me.C2FAXMaskedTextBox.Size = New System.Drawing.Size(166, 20)
        Me.C2FAXMaskedTextBox.TabIndex = 5
        '
        'DISCDAYTextBox
        '
        Me.DISCDAYTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "DISCDAY", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.DISCDAYTextBox.Location = New System.Drawing.Point(504, 41)
        Me.DISCDAYTextBox.Name = "DISCDAYTextBox"
        Me.DISCDAYTextBox.Size = New System.Drawing.Size(31, 20)
        Me.DISCDAYTextBox.TabIndex = 4
        '
        'DISCPTGTextBox
        '
        Me.DISCPTGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "DISCPTG", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N4"))
        Me.DISCPTGTextBox.Location = New System.Drawing.Point(504, 67)
        Me.DISCPTGTextBox.Name = "DISCPTGTextBox"
        Me.DISCPTGTextBox.Size = New System.Drawing.Size(48, 20)
        Me.DISCPTGTextBox.TabIndex = 5
        '
        'DUEDAYTextBox
        '
        Me.DUEDAYTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "DUEDAY", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.DUEDAYTextBox.Location = New System.Drawing.Point(504, 92)
        Me.DUEDAYTextBox.Name = "DUEDAYTextBox"
        Me.DUEDAYTextBox.Size = New System.Drawing.Size(31, 20)
        Me.DUEDAYTextBox.TabIndex = 6
        '
        'IS_CODCheckBox
        '
        Me.IS_CODCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MST_CUSTOMERBindingSource, "IS_COD", True))
        Me.IS_CODCheckBox.Location = New System.Drawing.Point(504, 119)
        Me.IS_CODCheckBox.Name = "IS_CODCheckBox"
        Me.IS_CODCheckBox.Size = New System.Drawing.Size(31, 13)
        Me.IS_CODCheckBox.TabIndex = 7
        '
        'CREDIT_LIMITTextBox
        '
        Me.CREDIT_LIMITTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "CREDIT_LIMIT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.CREDIT_LIMITTextBox.Location = New System.Drawing.Point(447, 176)
        Me.CREDIT_LIMITTextBox.Name = "CREDIT_LIMITTextBox"
        Me.CREDIT_LIMITTextBox.Size = New System.Drawing.Size(88, 20)
        Me.CREDIT_LIMITTextBox.TabIndex = 10
        Me.CREDIT_LIMITTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAXEXAMPNO1TextBox
        '
        Me.TAXEXAMPNO1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "TAXEXAMPNO1", True))
        Me.TAXEXAMPNO1TextBox.Location = New System.Drawing.Point(346, 25)
        Me.TAXEXAMPNO1TextBox.Name = "TAXEXAMPNO1TextBox"
        Me.TAXEXAMPNO1TextBox.Size = New System.Drawing.Size(147, 20)
        Me.TAXEXAMPNO1TextBox.TabIndex = 2
        '
        'TAXEXAMPNO2TextBox
        '
        Me.TAXEXAMPNO2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "TAXEXAMPNO2", True))
        Me.TAXEXAMPNO2TextBox.Location = New System.Drawing.Point(346, 50)
        Me.TAXEXAMPNO2TextBox.Name = "TAXEXAMPNO2TextBox"
        Me.TAXEXAMPNO2TextBox.Size = New System.Drawing.Size(147, 20)
        Me.TAXEXAMPNO2TextBox.TabIndex = 5
        '
        'SHIPNAMETextBox
        '
        Me.SHIPNAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "SHIPNAME", True))
        Me.SHIPNAMETextBox.Location = New System.Drawing.Point(74, 19)
        Me.SHIPNAMETextBox.Name = "SHIPNAMETextBox"
        Me.SHIPNAMETextBox.Size = New System.Drawing.Size(251, 20)
        Me.SHIPNAMETextBox.TabIndex = 0
        '
        'SHIPADDR1TextBox
        '
        Me.SHIPADDR1TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SHIPADDR1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "SHIPADDR1", True))
        Me.SHIPADDR1TextBox.Location = New System.Drawing.Point(10, 15)
        Me.SHIPADDR1TextBox.Name = "SHIPADDR1TextBox"
        Me.SHIPADDR1TextBox.Size = New System.Drawing.Size(231, 20)
        Me.SHIPADDR1TextBox.TabIndex = 0
        '
        'SHIPADDR2TextBox
        '
        Me.SHIPADDR2TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SHIPADDR2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "SHIPADDR2", True))
        Me.SHIPADDR2TextBox.Location = New System.Drawing.Point(10, 37)
        Me.SHIPADDR2TextBox.Name = "SHIPADDR2TextBox"
        Me.SHIPADDR2TextBox.Size = New System.Drawing.Size(231, 20)
        Me.SHIPADDR2TextBox.TabIndex = 1
        '
        'SHIPADDR3TextBox
        '
        Me.SHIPADDR3TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SHIPADDR3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "SHIPADDR3", True))
        Me.SHIPADDR3TextBox.Location = New System.Drawing.Point(10, 58)
        Me.SHIPADDR3TextBox.Name = "SHIPADDR3TextBox"
        Me.SHIPADDR3TextBox.Size = New System.Drawing.Size(231, 20)
        Me.SHIPADDR3TextBox.TabIndex = 2
        '
        'SHIPADDR4TextBox
        '
        Me.SHIPADDR4TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SHIPADDR4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "SHIPADDR4", True))
        Me.SHIPADDR4TextBox.Location = New System.Drawing.Point(10, 78)
        Me.SHIPADDR4TextBox.Name = "SHIPADDR4TextBox"
        Me.SHIPADDR4TextBox.Size = New System.Drawing.Size(231, 20)
        Me.SHIPADDR4TextBox.TabIndex = 3
        '
        'IS_SUSPENDCheckBox
        '
        Me.IS_SUSPENDCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MST_CUSTOMERBindingSource, "IS_SUSPEND", True))
        Me.IS_SUSPENDCheckBox.Location = New System.Drawing.Point(504, 138)
        Me.IS_SUSPENDCheckBox.Name = "IS_SUSPENDCheckBox"
        Me.IS_SUSPENDCheckBox.Size = New System.Drawing.Size(31, 13)
        Me.IS_SUSPENDCheckBox.TabIndex = 8
        '
        'IS_PRINTSTMCheckBox
        '
        Me.IS_PRINTSTMCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MST_CUSTOMERBindingSource, "IS_PRINTSTM", True))
        Me.IS_PRINTSTMCheckBox.Location = New System.Drawing.Point(504, 157)
        Me.IS_PRINTSTMCheckBox.Name = "IS_PRINTSTMCheckBox"
        Me.IS_PRINTSTMCheckBox.Size = New System.Drawing.Size(31, 13)
        Me.IS_PRINTSTMCheckBox.TabIndex = 9
        '
        'grpboxAddress
        '
        Me.grpboxAddress.Controls.Add(Me.ADDR1TextBox)
        Me.grpboxAddress.Controls.Add(Me.ADDR2TextBox)
        Me.grpboxAddress.Controls.Add(Me.ADDR3TextBox)
        Me.grpboxAddress.Controls.Add(Me.ADDR4TextBox)
        Me.grpboxAddress.Location = New System.Drawing.Point(97, 93)
        Me.grpboxAddress.Name = "grpboxAddress"
        Me.grpboxAddress.Size = New System.Drawing.Size(253, 106)
        Me.grpboxAddress.TabIndex = 74
        Me.grpboxAddress.TabStop = False
        '
        'CURR_CODEComboBox
        '
        Me.CURR_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_CUSTOMERBindingSource, "CURR_CODE", True))
        Me.CURR_CODEComboBox.DataSource = Me.MSTCURRENCYBindingSource
        Me.CURR_CODEComboBox.DisplayMember = "CURR_NAME"
        Me.CURR_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CURR_CODEComboBox.FormattingEnabled = True
        Me.CURR_CODEComboBox.Location = New System.Drawing.Point(282, 210)
        Me.CURR_CODEComboBox.Name = "CURR_CODEComboBox"
        Me.CURR_CODEComboBox.Size = New System.Drawing.Size(227, 21)
        Me.CURR_CODEComboBox.TabIndex = 13
        Me.CURR_CODEComboBox.ValueMember = "CURR_CODE"
        '
        'MSTCURRENCYBindingSource
        '
        Me.MSTCURRENCYBindingSource.DataMember = "MST_CURRENCY"
        Me.MSTCURRENCYBindingSource.DataSource = GetType(ZalnoTia.CSMasterDataset)
        '
        'TAX_CODE1ComboBox
        '
        Me.TAX_CODE1ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_CUSTOMERBindingSource, "TAX_CODE1", True))
        Me.TAX_CODE1ComboBox.DataSource = Me.MSTTAXBindingSource
        Me.TAX_CODE1ComboBox.DisplayMember = "TAX_NAME"
        Me.TAX_CODE1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TAX_CODE1ComboBox.FormattingEnabled = True
        Me.TAX_CODE1ComboBox.Location = New System.Drawing.Point(73, 24)
        Me.TAX_CODE1ComboBox.Name = "TAX_CODE1ComboBox"
        Me.TAX_CODE1ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.TAX_CODE1ComboBox.TabIndex = 0
        Me.TAX_CODE1ComboBox.ValueMember = "TAX_CODE"
        '
        'MSTTAXBindingSource
        '
        Me.MSTTAXBindingSource.DataMember = "MST_TAX"
        Me.MSTTAXBindingSource.DataSource = GetType(ZalnoTia.CSMasterDataset)
        '
        'TAX_CODE2ComboBox
        '
        Me.TAX_CODE2ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_CUSTOMERBindingSource, "TAX_CODE2", True))
        Me.TAX_CODE2ComboBox.DataSource = Me.MSTTAXBindingSource1
        Me.TAX_CODE2ComboBox.DisplayMember = "TAX_NAME"
        Me.TAX_CODE2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TAX_CODE2ComboBox.FormattingEnabled = True
        Me.TAX_CODE2ComboBox.Location = New System.Drawing.Point(73, 49)
        Me.TAX_CODE2ComboBox.Name = "TAX_CODE2ComboBox"
        Me.TAX_CODE2ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.TAX_CODE2ComboBox.TabIndex = 3
        Me.TAX_CODE2ComboBox.ValueMember = "TAX_CODE"
        '
        'MSTTAXBindingSource1
        '
        Me.MSTTAXBindingSource1.DataMember = "MST_TAX"
        Me.MSTTAXBindingSource1.DataSource = GetType(ZalnoTia.CSMasterDataset)
        '
        'SALES_CODEComboBox
        '
        Me.SALES_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_CUSTOMERBindingSource, "SALES_CODE", True))
        Me.SALES_CODEComboBox.DataSource = Me.MSTSALESMANBindingSource
        Me.SALES_CODEComboBox.DisplayMember = "SALES_NAME"
        Me.SALES_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SALES_CODEComboBox.FormattingEnabled = True
        Me.SALES_CODEComboBox.Location = New System.Drawing.Point(282, 236)
        Me.SALES_CODEComboBox.Name = "SALES_CODEComboBox"
        Me.SALES_CODEComboBox.Size = New System.Drawing.Size(227, 21)
        Me.SALES_CODEComboBox.TabIndex = 15
        Me.SALES_CODEComboBox.ValueMember = "SALES_CODE"
        '
        'MSTSALESMANBindingSource
        '
        Me.MSTSALESMANBindingSource.DataMember = "MST_SALESMAN"
        Me.MSTSALESMANBindingSource.DataSource = GetType(ZalnoTia.CSMasterDataset)
        '
        'CUSTTYPE_CODEComboBox
        '
        Me.CUSTTYPE_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MST_CUSTOMERBindingSource, "CUSTTYPE_CODE", True))
        Me.CUSTTYPE_CODEComboBox.DataSource = Me.MSTCUSTTYPEBindingSource
        Me.CUSTTYPE_CODEComboBox.DisplayMember = "CUSTTYPE_NAME"
        Me.CUSTTYPE_CODEComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CUSTTYPE_CODEComboBox.FormattingEnabled = True
        Me.CUSTTYPE_CODEComboBox.Location = New System.Drawing.Point(282, 260)
        Me.CUSTTYPE_CODEComboBox.Name = "CUSTTYPE_CODEComboBox"
        Me.CUSTTYPE_CODEComboBox.Size = New System.Drawing.Size(227, 21)
        Me.CUSTTYPE_CODEComboBox.TabIndex = 17
        Me.CUSTTYPE_CODEComboBox.ValueMember = "CUSTTYPE_CODE"
        '
        'MSTCUSTTYPEBindingSource
        '
        Me.MSTCUSTTYPEBindingSource.DataMember = "MST_CUSTTYPE"
        Me.MSTCUSTTYPEBindingSource.DataSource = GetType(ZalnoTia.CSMasterDataset)
        '
        'grpbxShipAddress
        '
        Me.grpbxShipAddress.Controls.Add(Me.SHIPADDR1TextBox)
        Me.grpbxShipAddress.Controls.Add(Me.SHIPADDR2TextBox)
        Me.grpbxShipAddress.Controls.Add(Me.SHIPADDR3TextBox)
        Me.grpbxShipAddress.Controls.Add(Me.SHIPADDR4TextBox)
        Me.grpbxShipAddress.Location = New System.Drawing.Point(74, 45)
        Me.grpbxShipAddress.Name = "grpbxShipAddress"
        Me.grpbxShipAddress.Size = New System.Drawing.Size(251, 110)
        Me.grpbxShipAddress.TabIndex = 80
        Me.grpbxShipAddress.TabStop = False
        '
        'GrpbxContact
        '
        Me.GrpbxContact.Controls.Add(Me.CONTACT1TextBox)
        Me.GrpbxContact.Controls.Add(Me.C1FAXMaskedTextBox)
        Me.GrpbxContact.Controls.Add(CONTACT1Label)
        Me.GrpbxContact.Controls.Add(C1FAXLabel)
        Me.GrpbxContact.Controls.Add(Me.C1PHONEMaskedTextBox)
        Me.GrpbxContact.Controls.Add(Me.C2FAXMaskedTextBox)
        Me.GrpbxContact.Controls.Add(C2FAXLabel)
        Me.GrpbxContact.Controls.Add(C1PHONELabel)
        Me.GrpbxContact.Controls.Add(Me.C2PHONEMaskedTextBox)
        Me.GrpbxContact.Controls.Add(C2PHONELabel)
        Me.GrpbxContact.Controls.Add(Me.CONTACT2TextBox)
        Me.GrpbxContact.Controls.Add(CONTACT2Label)
        Me.GrpbxContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpbxContact.Location = New System.Drawing.Point(20, 381)
        Me.GrpbxContact.Name = "GrpbxContact"
        Me.GrpbxContact.Size = New System.Drawing.Size(532, 107)
        Me.GrpbxContact.TabIndex = 81
        Me.GrpbxContact.TabStop = False
        Me.GrpbxContact.Text = "Contact"
        '
        'btnCurrency
        '
        Me.btnCurrency.Location = New System.Drawing.Point(510, 210)
        Me.btnCurrency.Name = "btnCurrency"
        Me.btnCurrency.Size = New System.Drawing.Size(25, 20)
        Me.btnCurrency.TabIndex = 14
        Me.btnCurrency.Text = "..."
        Me.btnCurrency.UseVisualStyleBackColor = True
        '
        'btnTax1
        '
        Me.btnTax1.Location = New System.Drawing.Point(195, 24)
        Me.btnTax1.Name = "btnTax1"
        Me.btnTax1.Size = New System.Drawing.Size(25, 20)
        Me.btnTax1.TabIndex = 1
        Me.btnTax1.Text = "..."
        Me.btnTax1.UseVisualStyleBackColor = True
        '
        'btnTax2
        '
        Me.btnTax2.Location = New System.Drawing.Point(195, 49)
        Me.btnTax2.Name = "btnTax2"
        Me.btnTax2.Size = New System.Drawing.Size(25, 20)
        Me.btnTax2.TabIndex = 4
        Me.btnTax2.Text = "..."
        Me.btnTax2.UseVisualStyleBackColor = True
        '
        'btnSalesman
        '
        Me.btnSalesman.Location = New System.Drawing.Point(510, 236)
        Me.btnSalesman.Name = "btnSalesman"
        Me.btnSalesman.Size = New System.Drawing.Size(25, 20)
        Me.btnSalesman.TabIndex = 16
        Me.btnSalesman.Text = "..."
        Me.btnSalesman.UseVisualStyleBackColor = True
        '
        'btnCustType
        '
        Me.btnCustType.Location = New System.Drawing.Point(510, 260)
        Me.btnCustType.Name = "btnCustType"
        Me.btnCustType.Size = New System.Drawing.Size(25, 20)
        Me.btnCustType.TabIndex = 18
        Me.btnCustType.Text = "..."
        Me.btnCustType.UseVisualStyleBackColor = True
        '
        'GrpBxTax
        '
        Me.GrpBxTax.Controls.Add(TAX_CODE1Label)
        Me.GrpBxTax.Controls.Add(TAX_CODE2Label)
        Me.GrpBxTax.Controls.Add(Me.TAX_CODE1ComboBox)
        Me.GrpBxTax.Controls.Add(Me.btnTax2)
        Me.GrpBxTax.Controls.Add(Me.TAX_CODE2ComboBox)
        Me.GrpBxTax.Controls.Add(Me.btnTax1)
        Me.GrpBxTax.Controls.Add(TAXEXAMPNO1Label)
        Me.GrpBxTax.Controls.Add(Me.TAXEXAMPNO2TextBox)
        Me.GrpBxTax.Controls.Add(TAXEXAMPNO2Label)
        Me.GrpBxTax.Controls.Add(Me.TAXEXAMPNO1TextBox)
        Me.GrpBxTax.Location = New System.Drawing.Point(20, 500)
        Me.GrpBxTax.Name = "GrpBxTax"
        Me.GrpBxTax.Size = New System.Drawing.Size(532, 84)
        Me.GrpBxTax.TabIndex = 87
        Me.GrpBxTax.TabStop = False
        Me.GrpBxTax.Text = "Tax Related"
        '
        'GrpBoxShipInfo
        '
        Me.GrpBoxShipInfo.Controls.Add(SHIPNAMELabel)
        Me.GrpBoxShipInfo.Controls.Add(Me.SHIPNAMETextBox)
        Me.GrpBoxShipInfo.Controls.Add(Me.grpbxShipAddress)
        Me.GrpBoxShipInfo.Controls.Add(SHIPADDR1Label)
        Me.GrpBoxShipInfo.Location = New System.Drawing.Point(20, 593)
        Me.GrpBoxShipInfo.Name = "GrpBoxShipInfo"
        Me.GrpBoxShipInfo.Size = New System.Drawing.Size(532, 165)
        Me.GrpBoxShipInfo.TabIndex = 88
        Me.GrpBoxShipInfo.TabStop = False
        Me.GrpBoxShipInfo.Text = "Ship Info"
        '
        'NOTESTextBox
        '
        Me.NOTESTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_CUSTOMERBindingSource, "NOTES", True))
        Me.NOTESTextBox.Location = New System.Drawing.Point(97, 346)
        Me.NOTESTextBox.Name = "NOTESTextBox"
        Me.NOTESTextBox.Size = New System.Drawing.Size(438, 20)
        Me.NOTESTextBox.TabIndex = 21
        '
        'FmCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "50400")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmCustomer"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Customer Settings"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSMasterDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_CUSTOMERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpboxAddress.ResumeLayout(False)
        Me.grpboxAddress.PerformLayout()
        CType(Me.MSTCURRENCYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTTAXBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTTAXBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTSALESMANBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTCUSTTYPEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpbxShipAddress.ResumeLayout(False)
        Me.grpbxShipAddress.PerformLayout()
        Me.GrpbxContact.ResumeLayout(False)
        Me.GrpbxContact.PerformLayout()
        Me.GrpBxTax.ResumeLayout(False)
        Me.GrpBxTax.PerformLayout()
        Me.GrpBoxShipInfo.ResumeLayout(False)
        Me.GrpBoxShipInfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MST_CUSTOMERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSMasterDataset As ZalnoTia.CSMasterDataset
    Friend WithEvents grpboxAddress As System.Windows.Forms.GroupBox
    Friend WithEvents ADDR1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ADDR2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ADDR3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ADDR4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMER_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMER_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents REG_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents PHONEMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents FAXMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents WEBPAGETextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMAILTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CONTACT1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C1PHONEMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents C1FAXMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CONTACT2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C2PHONEMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents C2FAXMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DISCDAYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DISCPTGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DUEDAYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IS_CODCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CREDIT_LIMITTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TAXEXAMPNO1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TAXEXAMPNO2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SHIPNAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents SHIPADDR1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SHIPADDR2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SHIPADDR3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SHIPADDR4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IS_SUSPENDCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IS_PRINTSTMCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CURR_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TAX_CODE2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TAX_CODE1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTTYPE_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SALES_CODEComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents grpbxShipAddress As System.Windows.Forms.GroupBox
    Friend WithEvents GrpbxContact As System.Windows.Forms.GroupBox
    Friend WithEvents btnCurrency As System.Windows.Forms.Button
    Friend WithEvents btnCustType As System.Windows.Forms.Button
    Friend WithEvents btnSalesman As System.Windows.Forms.Button
    Friend WithEvents btnTax2 As System.Windows.Forms.Button
    Friend WithEvents btnTax1 As System.Windows.Forms.Button
    Friend WithEvents GrpBxTax As System.Windows.Forms.GroupBox
    Friend WithEvents GrpBoxShipInfo As System.Windows.Forms.GroupBox
    Friend WithEvents NOTESTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MSTSALESMANBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTCURRENCYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTCUSTTYPEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTTAXBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTTAXBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
