Imports System.Windows.Forms
Imports ZalnoTia

''' <summary>
''' The receivables jobs (002) through their screens as the back office opens them after the
''' administrator's login (ScreenSteps in PayablesTests.vb), driven through their controls and
''' toolbar; then the rules they rest on. The masters a job does not maintain itself are stored
''' through the server (accounts, banks, items, warehouses and delivery orders directly).
''' </summary>
<Collection("Server")>
Public Class ReceivablesTests
    Implements IDisposable

    Private ReadOnly S As ScreenSteps
    Private ReadOnly Today As Date = Date.Today

    Public Sub New(ByVal InServer As TestServer)
        S = New ScreenSteps(InServer, "CSAccReceivable")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        S.Dispose()
    End Sub

#Region "Jobs"

    ' Two customer types and two salesmen added on their screens; a blank code is refused; an
    ' unused one is deleted; in a newly opened window, a Job Title typed and saved at once is stored.
    <Fact>
    Public Sub MaintainCustomerTypesAndSalesmen()
        Dim Key As Integer = S.SM.GetKey("TESTAR")
        Dim F As StdDBForm = S.Open("Customer Type")
        For Each Suffix As String In {"A", "B"}
            Click(F, "tsbtnNew")
            Ctl(Of TextBox)(F, "CUSTTYPE_CODETextBox").Text = "CT" & Key & Suffix
            Ctl(Of TextBox)(F, "CUSTTYPE_NAMETextBox").Text = "Type " & Suffix
            S.Save(F)
        Next
        Assert.Equal("Type B", S.Scalar("SELECT CUSTTYPE_NAME FROM MST_CUSTTYPE WHERE CUSTTYPE_CODE = @P", "CT" & Key & "B"))
        Click(F, "tsbtnNew")
        Click(F, "tsbtnSave")
        Assert.Equal("Cust Type Code required !", ErrorOf(F, "CUSTTYPE_CODETextBox"))
        Click(F, "tsbtnCancel")
        S.Position(F, "MST_CUSTTYPEBindingSource", "CUSTTYPE_CODE", "CT" & Key & "A")
        Click(F, "tsbtnDelete")
        Assert.Equal(0, CInt(S.Scalar("SELECT COUNT(*) FROM MST_CUSTTYPE WHERE CUSTTYPE_CODE = @P", "CT" & Key & "A")))

        F = S.Open("Salesman")
        For Each Suffix As String In {"A", "B"}
            Click(F, "tsbtnNew")
            Ctl(Of TextBox)(F, "SALES_CODETextBox").Text = "S" & Key & Suffix
            Ctl(Of TextBox)(F, "LAST_NAMETextBox").Text = "Lee"
            Ctl(Of TextBox)(F, "FIRST_NAMETextBox").Text = "Ann" & Suffix
            Ctl(Of TextBox)(F, "JOBTITLETextBox").Text = "Sales"
            S.Save(F)
        Next
        Assert.Equal("AnnB", S.Scalar("SELECT FIRST_NAME FROM MST_SALESMAN WHERE SALES_CODE = @P", "S" & Key & "B"))
        Click(F, "tsbtnNew")
        Click(F, "tsbtnSave")
        Assert.Equal("Salesman Code required !", ErrorOf(F, "SALES_CODETextBox"))
        Click(F, "tsbtnCancel")
        S.Position(F, "MST_SALESMANBindingSource", "SALES_CODE", "S" & Key & "A")
        Click(F, "tsbtnDelete")
        Assert.Equal(0, CInt(S.Scalar("SELECT COUNT(*) FROM MST_SALESMAN WHERE SALES_CODE = @P", "S" & Key & "A")))
        F = S.Open("Salesman")
        Click(F, "tsbtnEdit")
        Dim Title As String = Ctl(Of TextBox)(F, "JOBTITLETextBox").Text
        GridTyping.Press(Ctl(Of TextBox)(F, "JOBTITLETextBox"), "{END}U")
        S.Save(F)
        Assert.Equal(Title & "U", S.Scalar("SELECT JOBTITLE FROM MST_SALESMAN WHERE SALES_CODE = @P", Ctl(Of TextBox)(F, "SALES_CODETextBox").Text))
    End Sub

    ' A tax code whose account is chosen among the current liability accounts only; a blank name
    ' is refused.
    <Fact>
    Public Sub MaintainTaxCodes()
        Dim M As Masters = NewMasters()
        Dim F As StdDBForm = S.Open("Tax Setup")
        Click(F, "tsbtnNew")
        Dim Accounts As BindingSource = Member(Of BindingSource)(F, "MSTACCOUNTBindingSource")
        Assert.True(Accounts.Cast(Of DataRowView)().All(Function(a) CInt(a("ACC_TYPE")) = 4))
        Assert.NotEqual(-1, Accounts.Find("ACC_CODE", M.TaxAccount))
        Ctl(Of TextBox)(F, "TAX_CODETextBox").Text = "N" & M.Key
        Ctl(Of TextBox)(F, "TAX_RATETextBox").Text = "5"
        S.Choose(F, "TAX_ACCComboBox", M.TaxAccount)
        Click(F, "tsbtnSave")
        Assert.Equal(FormDBStatus.NewData, F.DBStatus)
        Ctl(Of TextBox)(F, "TAX_NAMETextBox").Text = "Service tax"
        S.Save(F)
        Dim Row As DataRow = S.Query("SELECT * FROM MST_TAX WHERE TAX_CODE = @P", "N" & M.Key).Rows(0)
        Assert.Equal(5.0, CDbl(Row("TAX_RATE")))
        Assert.Equal(M.TaxAccount, Row("TAX_ACC"))
    End Sub

    ' A customer with currency, type, salesman, both taxes, terms and a ship-to address; a second
    ' one without a name is refused.
    <Fact>
    Public Sub MaintainCustomers()
        Dim M As Masters = NewMasters()
        Dim F As StdDBForm = S.Open("Customer Setup")
        Click(F, "tsbtnNew")
        Ctl(Of TextBox)(F, "CUSTOMER_CODETextBox").Text = "N" & M.Key
        Ctl(Of TextBox)(F, "CUSTOMER_NAMETextBox").Text = "Customer N" & M.Key
        Ctl(Of TextBox)(F, "DUEDAYTextBox").Text = "45"
        Ctl(Of TextBox)(F, "DISCDAYTextBox").Text = "7"
        Ctl(Of TextBox)(F, "DISCPTGTextBox").Text = "1.5"
        S.Choose(F, "CUSTTYPE_CODEComboBox", M.CustType)
        S.Choose(F, "SALES_CODEComboBox", M.Salesman)
        S.Choose(F, "TAX_CODE1ComboBox", M.Tax)
        S.Choose(F, "TAX_CODE2ComboBox", M.Tax2)
        Ctl(Of TextBox)(F, "SHIPNAMETextBox").Text = "Dock 4"
        Ctl(Of TextBox)(F, "SHIPADDR1TextBox").Text = "4 Quay Street"
        Ctl(Of CheckBox)(F, "IS_CODCheckBox").Checked = True
        S.Save(F)
        Dim Row As DataRow = S.Query("SELECT * FROM MST_CUSTOMER WHERE CUSTOMER_CODE = @P", "N" & M.Key).Rows(0)
        Assert.Equal("RM", Row("CURR_CODE"))
        Assert.Equal(M.CustType, Row("CUSTTYPE_CODE"))
        Assert.Equal(M.Salesman, Row("SALES_CODE"))
        Assert.Equal(M.Tax, Row("TAX_CODE1"))
        Assert.Equal(M.Tax2, Row("TAX_CODE2"))
        Assert.Equal(45, CInt(Row("DUEDAY")))
        Assert.Equal(1.5D, CDec(Row("DISCPTG")))
        Assert.Equal("4 Quay Street", Row("SHIPADDR1"))
        Assert.True(CBool(Row("IS_COD")))
        Assert.False(CBool(Row("IS_SUSPEND")))
        Assert.True(CBool(Row("IS_PRINTSTM")))

        Click(F, "tsbtnNew")
        Ctl(Of TextBox)(F, "CUSTOMER_CODETextBox").Text = "O" & M.Key
        Click(F, "tsbtnSave")
        Assert.Equal("Value required !", ErrorOf(F, "CUSTOMER_NAMETextBox"))
        Click(F, "tsbtnCancel")
        Assert.Equal(0, CInt(S.Scalar("SELECT COUNT(*) FROM MST_CUSTOMER WHERE CUSTOMER_CODE = @P", "O" & M.Key)))
    End Sub

    ' An invoice to the customer with two item lines, the first picked with Space in the item
    ' dialog, with quantities, a line discount, the customer's tax on the lines and a second tax
    ' on the invoice: the totals, the taxes and the ledger rows are stored; the invoice carries the
    ' customer's fax, not the phone.
    <Fact>
    Public Sub EnterCustomerInvoice()
        Dim M As Masters = NewMasters()
        S.Exec("UPDATE MST_CUSTOMER SET PHONE = '555-0100', FAX = '555-0199' WHERE CUSTOMER_CODE = @P", M.Customer)
        Dim F As StdDBForm = S.Open("Customer Invoice")
        Dim No As Integer = NewInvoice(F, M, "AR" & M.Key)
        Assert.Equal(Today.AddDays(30), Ctl(Of DateTimePicker)(F, "DUEDATEDateTimePicker").Value)
        S.Choose(F, "TAX_CODE2ComboBox", M.Tax2)
        Dim First As DataRowView = PickItem(F, M.Item)
        Assert.Equal(M.Tax, First("TAX_CODE1"))
        Assert.Equal(M.Item, First("ITEM_CODE"))
        Assert.Equal("Item " & M.Item, First("ITEM_NAME"))
        Assert.Equal(100D, CDec(First("UNIT_PRICE")))
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_ARINVDDataGridView")
        GridTyping.EditCell(Grid, 0, "QTY", "2")
        GridTyping.EditCell(Grid, 0, "DISCOUNT", "10")
        Assert.Equal(180D, CDec(First("TOTAL_AMT")))
        Assert.Equal(10.8D, CDec(First("TAX_AMT1")))
        Dim Second As DataRowView = AddLine(F, M.Item2, "50")
        Assert.Equal(3D, CDec(Second("TAX_AMT1")))
        S.Save(F)
        Assert.Equal("555-0199", CType(Member(Of BindingSource)(F, "TRN_ARINVBindingSource").Current, DataRowView)("CUST_FAX"))

        Dim Row As DataRow = S.Query("SELECT * FROM TRN_ARINV WHERE ARINVNO = @P", No).Rows(0)
        Assert.Equal(230D, CDec(Row("INVAMT")))
        Assert.Equal(13.8D, CDec(Row("TAX_AMT1")))
        Assert.Equal(23D, CDec(Row("TAX_AMT2")))
        Assert.Equal(M.Customer, Row("CUSTOMER_CODE"))
        Assert.Equal(2D, CDec(Row("DISCRATE")))
        Assert.Equal(2, CInt(S.Scalar("SELECT COUNT(*) FROM TRN_ARINVD WHERE ARINVNO = @P", No)))
        Dim Posted As Dictionary(Of String, Decimal) = S.Ledger("ARINV", No)
        Assert.Equal(-230D, Posted("6100"))
        Assert.Equal(-36.8D, Posted(M.TaxAccount))
        Assert.Equal(266.8D, Posted("2100"))
    End Sub

    ' A delivery order of the customer imported into a new invoice: its lines become the invoice's,
    ' and the saved invoice is the one the delivery order points at. The second tax of a customer
    ' chosen first goes when the customer, who has none, is chosen (both in the open list). Imported
    ' again into the saved invoice, with a taxed line typed in since, the cleared lines go from the
    ' database and the ledger. A line change made before an import answered Cancel goes with the
    ' screen's Cancel, and the stored lines, header and ledger agree. On a new invoice, a line typed
    ' before an import answered Cancel is stored with the imported ones, and a discount typed on an
    ' imported line (without tax code) is taken.
    <Fact>
    Public Sub ImportDeliveryOrder()
        Dim M As Masters = NewMasters()
        Dim DoNo As Integer = SaveDO(M)
        S.SM.LoadCSCustomerMaster()
        Dim ds As CSMasterDataset = S.SM.GetCSMasterDataset()
        ds.MST_CUSTOMER.FindByCUSTOMER_CODE(M.Suspended)("TAX_CODE2") = M.Tax2
        S.SM.SaveCSCustomerMaster(ds)
        Dim F As StdDBForm = S.Open("Customer Invoice")
        Dim No As Integer = NewInvoice(F, M, "DO" & M.Key)
        Ctl(Of ComboBox)(F, "CUSTOMER_CODEComboBox").SelectedValue = M.Suspended
        Assert.Equal(M.Tax2, Ctl(Of ComboBox)(F, "TAX_CODE2ComboBox").SelectedValue)
        S.Choose(F, "CUSTOMER_CODEComboBox", M.Customer)
        Assert.Equal("", Ctl(Of ComboBox)(F, "TAX_CODE2ComboBox").Text)
        S.Answer(Sub() Ctl(Of Button)(F, "btnImpDO").PerformClick(),
                 InDialog:=Sub(D)
                               S.Position(D, "TRN_DOBindingSource", "DONO", DoNo)
                               Ctl(Of Button)(D, "btnOK").PerformClick()
                           End Sub)
        Dim Lines As BindingSource = Member(Of BindingSource)(F, "TRN_ARINVDBindingSource")
        Assert.Equal(2, Lines.Count)
        Assert.Equal("Imported from D.O. - {DO" & DoNo & "}", Ctl(Of TextBox)(F, "INVDESCTextBox").Text)
        S.Save(F)
        Assert.Equal("Imported from D.O. - {DO" & DoNo & "}", S.Scalar("SELECT INVDESC FROM TRN_ARINV WHERE ARINVNO = @P", No))
        Assert.Equal(3 * 100D + 50D, CDec(S.Scalar("SELECT INVAMT FROM TRN_ARINV WHERE ARINVNO = @P", No)))
        Assert.Equal(DoNo, CInt(S.Scalar("SELECT DONO FROM TRN_ARINV WHERE ARINVNO = @P", No)))
        Assert.Equal(2, CInt(S.Scalar("SELECT COUNT(*) FROM TRN_ARINVD WHERE ARINVNO = @P", No)))
        Assert.Equal(DBNull.Value, S.Scalar("SELECT TAX_CODE2 FROM TRN_ARINV WHERE ARINVNO = @P", No))
        Assert.Equal(No, CInt(S.Scalar("SELECT ARINVNO FROM TRN_DO WHERE DONO = @P", DoNo)))
        Assert.Equal(M.Item, S.Scalar("SELECT ITEM_CODE FROM TRN_ARINVD WHERE QTY = 3 AND ARINVNO = " & No, 0))
        Click(F, "tsbtnEdit")
        AddLine(F, M.Item2, "50")
        S.Save(F)
        Assert.Equal(3D, CDec(S.Scalar("SELECT TAX_AMT1 FROM TRN_ARINV WHERE ARINVNO = @P", No)))
        Click(F, "tsbtnEdit")
        Assert.Contains("Need to clear details before importing D.O, please confirm to clear details",
                        S.Answer(Sub() Ctl(Of Button)(F, "btnImpDO").PerformClick(),
                                 InDialog:=Sub(D)
                                               S.Position(D, "TRN_DOBindingSource", "DONO", DoNo)
                                               Ctl(Of Button)(D, "btnOK").PerformClick()
                                           End Sub))
        S.Save(F)
        Assert.Equal(Lines.Cast(Of DataRowView)().Select(Function(l) CInt(l("ARINVDNO"))).OrderBy(Function(k) k),
                     S.Query("SELECT ARINVDNO FROM TRN_ARINVD WHERE ARINVNO = @P ORDER BY ARINVDNO", No).Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(0))))
        Assert.Equal(2, Lines.Count)
        Assert.Equal(0D, CDec(S.Scalar("SELECT TAX_AMT1 FROM TRN_ARINV WHERE ARINVNO = @P", No)))
        Dim Posted As Dictionary(Of String, Decimal) = S.Ledger("ARINV", No)
        Assert.False(Posted.ContainsKey(M.TaxAccount))
        Assert.Equal(350D, Posted("2100"))
        Click(F, "tsbtnEdit")
        GridTyping.EditCell(Ctl(Of DataGridView)(F, "TRN_ARINVDDataGridView"), 0, "QTY", "5")
        S.Answer(Sub() Ctl(Of Button)(F, "btnImpDO").PerformClick(), InReply:=DialogResult.Cancel,
                 InDialog:=Sub(D)
                               S.Position(D, "TRN_DOBindingSource", "DONO", DoNo)
                               Ctl(Of Button)(D, "btnOK").PerformClick()
                           End Sub)
        Click(F, "tsbtnCancel")
        Click(F, "tsbtnEdit")
        S.Save(F)
        Dim Total As Decimal = CDec(S.Scalar("SELECT SUM(UNIT_PRICE * QTY) FROM TRN_ARINVD WHERE ARINVNO = @P", No))
        Assert.Equal(CDec(S.Scalar("SELECT INVAMT FROM TRN_ARINV WHERE ARINVNO = @P", No)), Total)
        Assert.Equal(-Total, S.Ledger("ARINV", No)("6100"))
        Dim Other As Integer = SaveDO(M)
        No = NewInvoice(F, M, "DP" & M.Key)
        AddLine(F, M.Item2, "20")
        S.Answer(Sub() Ctl(Of Button)(F, "btnImpDO").PerformClick(), InReply:=DialogResult.Cancel,
                 InDialog:=Sub(D)
                               S.Position(D, "TRN_DOBindingSource", "DONO", Other)
                               Ctl(Of Button)(D, "btnOK").PerformClick()
                           End Sub)
        Assert.Empty(S.Answer(Sub() GridTyping.EditCell(Ctl(Of DataGridView)(F, "TRN_ARINVDDataGridView"), 1, "DISCOUNT", "10")))
        Assert.Equal(270D, CDec(CType(Lines(1), DataRowView)("TOTAL_AMT")))
        ' An item picked with Space on an imported line (no tax code) takes its place.
        S.Answer(Sub() GridTyping.EditCell(Ctl(Of DataGridView)(F, "TRN_ARINVDDataGridView"), 2, "ITEM_CODE", M.Item.Remove(M.Item.Length - 1) & " "),
                 InDialog:=Sub(D)
                               Ctl(Of TextBox)(D, "TextBox1").Text = M.Item
                               Key(Ctl(Of TextBox)(D, "TextBox1"), Keys.Space Or Keys.Control)
                               Key(D, Keys.Enter)
                           End Sub)
        Assert.Equal(M.Item, CType(Lines(2), DataRowView)("ITEM_CODE"))
        Assert.Equal(100D, CDec(CType(Lines(2), DataRowView)("TOTAL_AMT")))
        S.Save(F)
        Assert.Equal(3, CInt(S.Scalar("SELECT COUNT(*) FROM TRN_ARINVD WHERE ARINVNO = @P", No)))
        Assert.Equal(20D + 270D + 100D, CDec(S.Scalar("SELECT INVAMT FROM TRN_ARINV WHERE ARINVNO = @P", No)))
        Assert.Equal(10D, CDec(S.Scalar("SELECT DISCOUNT FROM TRN_ARINVD WHERE QTY = 3 AND ARINVNO = @P", No)))
    End Sub

    ' A payment of the customer allocated to two open invoices, the first by default less its
    ' early-payment discount, the second picked with Space; the invoices' paid amounts and the
    ' receipt's ledger rows follow. On another payment the allocations are cleared.
    <Fact>
    Public Sub RecordCustomerPayment()
        Dim M As Masters = NewMasters()
        Dim Early As Integer = SaveInvoice(M, 1000D, Today.AddDays(10))
        Dim Late As Integer = SaveInvoice(M, 500D, Today.AddDays(-1))
        Dim F As StdDBForm = S.Open("Customer Payment")
        Dim No As Integer = NewPayment(F, M, M.Customer, "R" & M.Key)
        Dim First As DataRowView = S.EnterLine(F, "TRN_ARCHEQUEDDataGridView", "ARINVNO")
        Assert.Equal(Early, CInt(First("ARINVNO")))
        Assert.Equal(980D, CDec(First("CHEQUEAMT")))
        Dim Second As DataRowView = S.PickInvoice(F, "TRN_ARCHEQUEDDataGridView", "ARINVNO", 1, Late)
        Assert.Equal(Late, CInt(Second("ARINVNO")))
        Assert.Equal(500D, CDec(Second("CHEQUEAMT")))
        Assert.False(Ctl(Of ComboBox)(F, "CUSTOMER_CODEComboBox").Enabled)
        S.Save(F)

        Assert.Equal(1480D, CDec(S.Scalar("SELECT CHEQUE_AMT FROM TRN_ARCHEQUE WHERE ARCHEQUENO = @P", No)))
        Assert.Equal(980D, CDec(S.Scalar("SELECT PAIDAMT FROM TRN_ARINV WHERE ARINVNO = @P", Early)))
        Assert.Equal(20D, CDec(S.Scalar("SELECT DISCAMT FROM TRN_ARINV WHERE ARINVNO = @P", Early)))
        Assert.Equal(500D, CDec(S.Scalar("SELECT PAIDAMT FROM TRN_ARINV WHERE ARINVNO = @P", Late)))
        Dim Posted As Dictionary(Of String, Decimal) = S.Ledger("ARCHQ", No)
        Assert.Equal(1480D, Posted(M.BankAccount))
        Assert.Equal(20D, Posted("7200"))
        Assert.Equal(-1500D, Posted("2100"))

        NewPayment(F, M, M.Customer, "R" & M.Key & "B")
        S.EnterLine(F, "TRN_ARCHEQUEDDataGridView", "ARINVNO")
        Assert.False(Ctl(Of ComboBox)(F, "CUSTOMER_CODEComboBox").Enabled)
        Ctl(Of Button)(F, "btnClearDetail").PerformClick()
        Assert.Equal(0, Member(Of BindingSource)(F, "TRN_ARCHEQUEDBindingSource").Count)
        Assert.True(Ctl(Of ComboBox)(F, "CUSTOMER_CODEComboBox").Enabled)
        Click(F, "tsbtnCancel")
    End Sub

    ' The customer listing, one invoice, the invoices listing, the invoices with their taxes, the
    ' receipts listing and one receipt. With the invoice and the listing still shown, a new invoice
    ' begun for the suspended customer, here in another currency, and moved to the customer is
    ' typed and stored.
    <Fact>
    Public Sub PrintReceivables()
        Dim M As Masters = NewMasters()
        Dim Inv As Integer = SaveInvoice(M, 700D, Today)
        Dim Other As Integer = SaveInvoice(M, 300D, Today)
        Dim Receipt As String = SavePayment(M, Inv, 200D)
        S.Exec("INSERT INTO MST_CURRENCY (CURR_CODE, CURR_NAME, CURR_RATE) VALUES (@P, 'Dollar', 4.5)", M.Suspended)
        S.Exec("UPDATE MST_CUSTOMER SET CURR_CODE = @P WHERE CUSTOMER_CODE = @P", M.Suspended)
        Dim F As StdDBForm = S.Open("Customer Setup")
        Dim Text As String = S.Print(Sub() Click(F, "tsbtnPrint"), "CustomerListing")
        Assert.Contains(M.Customer, Text)
        Assert.Contains("Customer " & M.Customer, Text)
        F = S.Open("Customer Invoice")
        S.Position(F, "TRN_ARINVBindingSource", "ARINVNO", Inv)
        Text = S.Print(Sub() Member(Of ToolStripMenuItem)(F, "CustomerInvoiceToolStripMenuItem").PerformClick(), "CustomerInvoice", True)
        Assert.Contains("I" & Inv, Text)
        Assert.DoesNotContain("I" & Other, Text)
        Assert.Contains(M.Item, Text)
        Text = S.Print(Sub() Member(Of ToolStripMenuItem)(F, "CustomerInvoiceListingToolStripMenuItem").PerformClick(), "CustomerInvoices", True)
        Assert.Contains("I" & Inv, Text)
        Assert.Contains("I" & Other, Text)
        Text = S.Print(Sub() Member(Of ToolStripMenuItem)(F, "CustomerInvoiceWithTaxToolStripMenuItem").PerformClick(), "InvoiceWithTax")
        Assert.Contains("I" & Inv, Text)
        Assert.Contains("Sales tax " & M.Key, Text)
        Dim No As Integer = NewInvoice(F, M, "PR" & M.Key)
        AddLine(F, M.Item2, "50")
        S.Save(F)
        Assert.Equal(M.Customer, S.Scalar("SELECT CUSTOMER_CODE FROM TRN_ARINV WHERE ARINVNO = @P", No))
        Assert.Equal(50D, CDec(S.Scalar("SELECT INVAMT FROM TRN_ARINV WHERE ARINVNO = @P", No)))
        Assert.Equal(M.Item2, S.Scalar("SELECT ITEM_CODE FROM TRN_ARINVD WHERE ARINVNO = @P", No))
        F = S.Open("Customer Payment")
        Text = S.Print(Sub() Member(Of ToolStripMenuItem)(F, "CustomerReceiptListingToolStripMenuItem").PerformClick(), "CustomerPayments")
        Assert.Contains(Receipt, Text)
        S.Position(F, "TRN_ARCHEQUEBindingSource", "ARCHEQUE_CODE", Receipt)
        Text = S.Print(Sub() Member(Of ToolStripMenuItem)(F, "CustomerReceiptToolStripMenuItem").PerformClick(), "CustomerReceipt")
        Assert.Contains(Receipt, Text)
        Assert.Contains("I" & Inv, Text)
        Assert.Contains("200", Text)
    End Sub

    ' The maintenance screens the receivables screens open: a customer type added on its screen
    ' opened from the customer screen is in the customer's list at once; salesman, tax, currency,
    ' customer, account and bank maintenance open from their buttons. The record being edited keeps
    ' what its combos showed.
    <Fact>
    Public Sub OpenMaintenanceFromScreens()
        Dim M As Masters = NewMasters()
        Dim F As StdDBForm = S.Open("Customer Setup")
        S.Position(F, "MST_CUSTOMERBindingSource", "CUSTOMER_CODE", M.Customer)
        Click(F, "tsbtnEdit")
        S.Answer(Sub() Ctl(Of Button)(F, "btnCustType").PerformClick(),
                 InDialog:=Sub(D)
                               Click(D, "tsbtnNew")
                               Ctl(Of TextBox)(D, "CUSTTYPE_CODETextBox").Text = "W" & M.Key
                               Ctl(Of TextBox)(D, "CUSTTYPE_NAMETextBox").Text = "Wholesale"
                               S.Save(CType(D, StdDBForm))
                               D.Close()
                           End Sub)
        Assert.NotEqual(-1, Member(Of BindingSource)(F, "MSTCUSTTYPEBindingSource").Find("CUSTTYPE_CODE", "W" & M.Key))
        Assert.Equal("FmSalesman", Called(Sub() Ctl(Of Button)(F, "btnSalesman").PerformClick()))
        Assert.Equal("FmTax", Called(Sub() Ctl(Of Button)(F, "btnTax1").PerformClick()))
        Assert.Equal("FmCurrency", Called(Sub() Ctl(Of Button)(F, "btnCurrency").PerformClick()))
        S.Save(F)
        Dim Row As DataRow = S.Query("SELECT * FROM MST_CUSTOMER WHERE CUSTOMER_CODE = @P", M.Customer).Rows(0)
        Assert.Equal({M.CustType, M.Salesman, M.Tax, "RM"}, {Row("CUSTTYPE_CODE"), Row("SALES_CODE"), Row("TAX_CODE1"), Row("CURR_CODE")})
        F = S.Open("Tax Setup")
        S.EditPage(F)
        Assert.Equal("FmAccount", Called(Sub() Ctl(Of Button)(F, "btnTax").PerformClick()))
        F = S.Open("Customer Invoice")
        NewInvoice(F, M, "M" & M.Key)
        Assert.Equal("FmCustomer", Called(Sub() Ctl(Of Button)(F, "btnCustomer").PerformClick()))
        Assert.Equal("FmTax", Called(Sub() Ctl(Of Button)(F, "btnTax2").PerformClick()))
        Assert.Equal("FmCurrency", Called(Sub() Ctl(Of Button)(F, "btnCurrency").PerformClick()))
        Assert.Equal({M.Customer, M.Tax, "RM"}, {"CUSTOMER_CODEComboBox", "TAX_CODE1ComboBox", "CURR_CODEComboBox"}.Select(Function(c) Ctl(Of ComboBox)(F, c).SelectedValue))
        Click(F, "tsbtnCancel")
        F = S.Open("Customer Payment")
        S.EditPage(F)
        Assert.Equal("FmCustomer", Called(Sub() Ctl(Of Button)(F, "btnCustomer").PerformClick()))
        Assert.Equal("FmBank", Called(Sub() Ctl(Of Button)(F, "BtnBank").PerformClick()))
        Assert.Equal("FmCurrency", Called(Sub() Ctl(Of Button)(F, "BtnCurrency").PerformClick()))
    End Sub

#End Region

#Region "Rules"

    ' A line's tax is its rate on the price times quantity less the line discount; a price with
    ' tax gives the price back; the invoice's amount is the sum of its lines and its second tax
    ' the rate on that amount. A price that is not a number is refused.
    <Fact>
    Public Sub LineAndHeaderTaxAndDiscount()
        Dim M As Masters = NewMasters()
        Dim F As StdDBForm = S.Open("Customer Invoice")
        Dim No As Integer = NewInvoice(F, M, "TX" & M.Key)
        S.Choose(F, "TAX_CODE2ComboBox", M.Tax2)
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_ARINVDDataGridView")
        ' The price typed on the taxed line, left with Tab, gives its tax and the price with tax.
        GridTyping.TypeLine(Grid, "ITEM_CODE", M.Item, "UNIT_PRICE", "100")
        Dim Line As DataRowView = CType(Member(Of BindingSource)(F, "TRN_ARINVDBindingSource")(0), DataRowView)
        Assert.Equal(6D, CDec(Line("TAX_AMT1")))
        Assert.Equal(106D, CDec(Line("PRICEWTAX")))
        ' A tax code chosen in the line's cell gives the price with that code's rate.
        GridTyping.EditCell(Grid, 0, "TAX_CODE1", M.Tax2)
        Assert.Equal(110D, CDec(Line("PRICEWTAX")))
        GridTyping.EditCell(Grid, 0, "TAX_CODE1", M.Tax)
        Assert.Equal(106D, CDec(Line("PRICEWTAX")))
        ' The screen answers "Decimal value required !"; Mono's grid refuses the text with its own message first.
        Assert.NotEmpty(S.Answer(Sub() S.EditCell(Grid, 0, "UNIT_PRICE", "ten")))
        Grid.CancelEdit()
        Assert.Equal(100D, CDec(Line("UNIT_PRICE")))
        S.EditCell(Grid, 0, "PRICEWTAX", "106")
        Assert.Equal(100D, CDec(Line("UNIT_PRICE")))
        Assert.Equal(6D, CDec(Line("TAX_AMT1")))
        S.EditCell(Grid, 0, "QTY", "3")
        S.EditCell(Grid, 0, "DISCOUNT", "10")
        Assert.Equal(270D, CDec(Line("TOTAL_AMT")))
        Assert.Equal(16.2D, CDec(Line("TAX_AMT1")))
        S.Save(F)
        Dim Row As DataRow = S.Query("SELECT * FROM TRN_ARINV WHERE ARINVNO = @P", No).Rows(0)
        Assert.Equal(270D, CDec(Row("INVAMT")))
        Assert.Equal(16.2D, CDec(Row("TAX_AMT1")))
        Assert.Equal(27D, CDec(Row("TAX_AMT2")))
        Assert.Equal(16.2D, CDec(S.Scalar("SELECT TAX_AMT1 FROM TRN_ARINVD WHERE ARINVNO = @P", No)))
    End Sub

    ' An invoice in another currency (rate 1.5): the lines' tax is in home currency (the picked
    ' line's price with tax stays in the invoice's), and the invoice's tax, the invoices-with-tax
    ' report and the ledger take it once.
    <Fact>
    Public Sub ForeignCurrencyInvoiceTax()
        Dim M As Masters = NewMasters()
        S.Exec("INSERT INTO MST_CURRENCY (CURR_CODE, CURR_NAME, CURR_RATE) VALUES (@P, 'Dollar', 1.5)", "UR" & M.Key)
        Dim F As StdDBForm = S.Open("Customer Invoice")
        Dim No As Integer = NewInvoice(F, M, "FX" & M.Key)
        S.Choose(F, "CURR_CODEComboBox", "UR" & M.Key)
        S.Choose(F, "TAX_CODE2ComboBox", M.Tax2)
        Dim Line As DataRowView = PickItem(F, M.Item)
        Assert.Equal(9D, CDec(Line("TAX_AMT1")))
        Assert.Equal(106D, CDec(Line("PRICEWTAX")))
        S.Save(F)
        Assert.Equal({9D, 15D}, {"TAX_AMT1", "TAX_AMT2"}.Select(Function(c) CDec(S.Scalar("SELECT " & c & " FROM TRN_ARINV WHERE ARINVNO = @P", No))))
        Dim Text As String = S.Print(Sub() Member(Of ToolStripMenuItem)(F, "CustomerInvoiceWithTaxToolStripMenuItem").PerformClick(), "InvoiceWithTax")
        Assert.Matches("FX" & M.Key & " .*9\.00 .*15\.00 +1\.50 +150\.00 +9\.00 +15\.00", Text)
        Assert.Equal(-24D, S.Ledger("ARINV", No)(M.TaxAccount))
    End Sub

    ' A payment dated after the invoice's discount date pays the whole amount; a line may not
    ' bring the paid amount over the (discounted) amount; a suspended customer is refused, on the
    ' payment and on the invoice.
    <Fact>
    Public Sub PaymentDiscountDateOverPaymentAndSuspendedCustomer()
        Dim M As Masters = NewMasters()
        Dim Inv As Integer = SaveInvoice(M, 500D, Today.AddDays(2))
        Dim F As StdDBForm = S.Open("Customer Payment")
        Dim No As Integer = NewPayment(F, M, M.Customer, "P" & M.Key)
        Ctl(Of DateTimePicker)(F, "CHEQUE_DATEDateTimePicker").Value = Today.AddDays(3)
        S.Leave(F, "CHEQUE_DATEDateTimePicker")
        Dim Line As DataRowView = S.EnterLine(F, "TRN_ARCHEQUEDDataGridView", "ARINVNO")
        Assert.Equal(Inv, CInt(Line("ARINVNO")))
        Assert.Equal(500D, CDec(Line("CHEQUEAMT")))
        S.EditCell(Ctl(Of DataGridView)(F, "TRN_ARCHEQUEDDataGridView"), 0, "CHEQUEAMT", "501")
        Assert.Contains("Invoice : I" & Inv & " pay amount exceeds bill amount, please enter amount equal or less than bill amount.", S.Answer(Sub() Click(F, "tsbtnSave")))
        Assert.Equal(FormDBStatus.NewData, F.DBStatus)
        S.EditCell(Ctl(Of DataGridView)(F, "TRN_ARCHEQUEDDataGridView"), 0, "CHEQUEAMT", "500")
        S.Save(F)
        Assert.Equal(500D, CDec(S.Scalar("SELECT PAIDAMT FROM TRN_ARINV WHERE ARINVNO = @P", Inv)))
        Assert.Equal(0D, CDec(S.Scalar("SELECT DISCAMT FROM TRN_ARINV WHERE ARINVNO = @P", Inv)))
        Assert.False(S.Ledger("ARCHQ", No).ContainsKey("7200"))

        NewPayment(F, M, M.Suspended, "Z" & M.Key)
        Click(F, "tsbtnSave")
        Assert.Equal("Customer suspended !", ErrorOf(F, "CUSTOMER_CODEComboBox"))
        Assert.Equal(FormDBStatus.NewData, F.DBStatus)
        Click(F, "tsbtnCancel")
        F = S.Open("Customer Invoice")
        NewInvoice(F, M, "Z" & M.Key)
        S.Choose(F, "CUSTOMER_CODEComboBox", M.Suspended)
        Click(F, "tsbtnSave")
        Assert.Equal("Customer suspended !", ErrorOf(F, "CUSTOMER_CODEComboBox"))
        Assert.Equal(FormDBStatus.NewData, F.DBStatus)
        Click(F, "tsbtnCancel")
        Assert.Equal(0, CInt(S.Scalar("SELECT COUNT(*) FROM TRN_ARINV WHERE INVOICENO = @P", "Z" & M.Key)))
    End Sub

    ' Masters in use: a customer type or salesman of a customer, a tax code on an invoice, a
    ' customer with an invoice keep their codes and cannot be deleted; a paid invoice can be
    ' neither edited nor deleted.
    <Fact>
    Public Sub InUseChecksOnDelete()
        Dim M As Masters = NewMasters()
        Dim Inv As Integer = SaveInvoice(M, 100D, Today)
        SavePayment(M, Inv, 10D)
        For Each Check As String() In {New String() {"Customer Type", "MST_CUSTTYPEBindingSource", "CUSTTYPE_CODE", M.CustType, "Cannot delete Cust. Type if data exists in customer master file !", "CUSTTYPE_CODETextBox"},
                                        New String() {"Salesman", "MST_SALESMANBindingSource", "SALES_CODE", M.Salesman, "Cannot delete salesman if data exists in customer master file !", "SALES_CODETextBox"},
                                        New String() {"Tax Setup", "MST_TAXBindingSource", "TAX_CODE", M.Tax, "Cannot delete tax record if transaction exists !", "TAX_ACCComboBox"},
                                        New String() {"Customer Setup", "MST_CUSTOMERBindingSource", "CUSTOMER_CODE", M.Customer, "Cannot delete customer if transaction already exists !", "CUSTOMER_CODETextBox"}}
            Dim F As StdDBForm = S.Open(Check(0))
            S.Position(F, Check(1), Check(2), Check(3))
            Assert.Contains(Check(4), S.Answer(Sub() Click(F, "tsbtnDelete")))
            Assert.Equal(FormDBStatus.Browse, F.DBStatus)
            Click(F, "tsbtnEdit")
            Assert.False(Ctl(Of Control)(F, Check(5)).Enabled, Check(0))
            Click(F, "tsbtnCancel")
        Next
        Assert.Equal(1, CInt(S.Scalar("SELECT COUNT(*) FROM MST_TAX WHERE TAX_CODE = @P", M.Tax)))
        Dim Inv2 As StdDBForm = S.Open("Customer Invoice")
        S.Position(Inv2, "TRN_ARINVBindingSource", "ARINVNO", Inv)
        Assert.Contains("Cannot edit invoice already paid !", S.Answer(Sub() Click(Inv2, "tsbtnEdit")))
        Assert.Contains("Cannot delete invoice already paid !", S.Answer(Sub() Click(Inv2, "tsbtnDelete")))
        Assert.Equal(1, CInt(S.Scalar("SELECT COUNT(*) FROM TRN_ARINV WHERE ARINVNO = @P", Inv)))
    End Sub

    ' Invoices and payments of a year other than the business year cannot be edited.
    <Fact>
    Public Sub EditingAClosedYearIsRefused()
        Dim M As Masters = NewMasters()
        Dim Inv As Integer = SaveInvoice(M, 100D, Today)
        Dim Receipt As String = SavePayment(M, SaveInvoice(M, 50D, Today), 10D)
        Dim LastYear As Integer = S.Login.SystemInfo.BusinessPeriod.AccYear - 1
        S.Exec("UPDATE TRN_ARINV SET ACC_YEAR = " & LastYear & " WHERE ARINVNO = @P", Inv)
        S.Exec("UPDATE TRN_ARCHEQUE SET ACC_YEAR = " & LastYear & " WHERE ARCHEQUE_CODE = @P", Receipt)
        Dim F As StdDBForm = S.Open("Customer Invoice")
        S.Position(F, "TRN_ARINVBindingSource", "ARINVNO", Inv)
        Assert.Contains("Cannot edit closed transactions !", S.Answer(Sub() Click(F, "tsbtnEdit")))
        Assert.Equal(FormDBStatus.Browse, F.DBStatus)
        F = S.Open("Customer Payment")
        S.Position(F, "TRN_ARCHEQUEBindingSource", "ARCHEQUE_CODE", Receipt)
        Assert.Contains("Cannot edit closed transactions !", S.Answer(Sub() Click(F, "tsbtnEdit")))
        Assert.Equal(FormDBStatus.Browse, F.DBStatus)
    End Sub

#End Region

#Region "Steps"

    ''' <summary>The class of the screen that InAction opens (closed at once).</summary>
    Private Function Called(ByVal InAction As Action) As String
        Dim Name As String = Nothing
        S.Answer(InAction, InDialog:=Sub(D)
                                         Name = D.GetType().Name
                                         D.Close()
                                     End Sub)
        Return Name
    End Function

    ''' <summary>
    ''' New on the invoice screen for the masters' customer; returns the invoice's key. New is
    ''' pressed with the customer list on the other customer (no discount), whose terms choosing
    ''' the customer replaces.
    ''' </summary>
    Private Function NewInvoice(ByVal F As StdDBForm, ByVal M As Masters, ByVal InInvoiceNo As String) As Integer
        S.Position(F, "MSTCUSTOMERBindingSource", "CUSTOMER_CODE", M.Suspended)
        Click(F, "tsbtnNew")
        S.Choose(F, "CUSTOMER_CODEComboBox", M.Customer)
        S.Type(F, "INVOICENOTextBox", InInvoiceNo)
        Return CInt(CType(Member(Of BindingSource)(F, "TRN_ARINVBindingSource").Current, DataRowView)("ARINVNO"))
    End Function

    ''' <summary>An item line with its code and price typed in.</summary>
    Private Function AddLine(ByVal F As StdDBForm, ByVal InItem As String, ByVal InPrice As String) As DataRowView
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_ARINVDDataGridView")
        Return CType(Grid.Rows(GridTyping.TypeLine(Grid, "ITEM_CODE", InItem, "UNIT_PRICE", InPrice)).DataBoundItem, DataRowView)
    End Function

    ''' <summary>A line typed into the new-row line: the code but its last letter, then Space on its Item# cell; the item is found in the dialog by its code and taken with Enter.</summary>
    Private Function PickItem(ByVal F As StdDBForm, ByVal InItem As String) As DataRowView
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_ARINVDDataGridView")
        Dim Row As Integer
        S.Answer(Sub() Row = GridTyping.TypeLine(Grid, "ITEM_CODE", InItem.Remove(InItem.Length - 1) & " "),
                 InDialog:=Sub(D)
                               Ctl(Of TextBox)(D, "TextBox1").Text = InItem
                               Key(Ctl(Of TextBox)(D, "TextBox1"), Keys.Space Or Keys.Control)
                               Key(D, Keys.Enter)
                           End Sub)
        Return CType(Grid.Rows(Row).DataBoundItem, DataRowView)
    End Function

    ''' <summary>New on the payment screen for the customer InCustomer and the masters' bank; returns the payment's key.</summary>
    Private Function NewPayment(ByVal F As StdDBForm, ByVal M As Masters, ByVal InCustomer As String, ByVal InCode As String) As Integer
        Click(F, "tsbtnNew")
        S.Choose(F, "CUSTOMER_CODEComboBox", InCustomer)
        S.Choose(F, "BANKNOComboBox", M.Bank)
        S.Type(F, "ARCHEQUE_CODETextBox", InCode)
        Return CInt(CType(Member(Of BindingSource)(F, "TRN_ARCHEQUEBindingSource").Current, DataRowView)("ARCHEQUENO"))
    End Function

    ''' <summary>An invoice of the masters' customer: one line of the item at InAmount with the 6% tax, 2% discount until InDiscDate; returns its key.</summary>
    Private Function SaveInvoice(ByVal M As Masters, ByVal InAmount As Decimal, ByVal InDiscDate As Date) As Integer
        Dim ds As New CSAccReceivableDataset
        Dim No As Integer = S.SM.GetKey("ARINVNO")
        Dim Tax As Decimal = Math.Round(InAmount * 0.06D, 2)
        S.AddRow(ds.TRN_ARINV, "ARINVNO", No, "INVOICENO", "I" & No, "INVDATE", Today, "CUSTOMER_CODE", M.Customer, "DUEDATE", Today.AddDays(30),
                 "DISCDATE", InDiscDate, "DISCRATE", 2D, "INVAMT", InAmount, "PAIDAMT", 0D, "DISCAMT", 0D, "ACC_YEAR", S.Login.SystemInfo.BusinessPeriod.AccYear,
                 "ACC_PERIOD", S.Login.SystemInfo.BusinessPeriod.AccPeriod, "CURR_CODE", "RM", "CURR_RATE", 1D, "TAX_CODE1", M.Tax, "TAX_AMT1", Tax,
                 "TAX_AMT2", 0D, "IS_CASHBILL", False)
        S.AddRow(ds.TRN_ARINVD, "ARINVDNO", S.SM.GetKey("ARINVDNO"), "ARINVNO", No, "ITEM_CODE", M.Item, "ITEM_NAME", "Item " & M.Item, "UNIT_PRICE", InAmount,
                 "QTY", 1, "DISCOUNT", 0D, "TAX_CODE1", M.Tax, "TAX_RATE1", 6.0, "TAX_AMT1", Tax, "PRICEWTAX", InAmount + Tax)
        S.SM.SaveCSAccReceivable(ds)
        Return No
    End Function

    ''' <summary>A payment of the masters' customer into the masters' bank paying InAmount of invoice InInvoice; returns its number.</summary>
    Private Function SavePayment(ByVal M As Masters, ByVal InInvoice As Integer, ByVal InAmount As Decimal) As String
        Dim ds As New CSARChequeDataset
        Dim No As Integer = S.SM.GetKey("ARCHQNO")
        S.AddRow(ds.TRN_ARCHEQUE, "ARCHEQUENO", No, "ARCHEQUE_CODE", "R" & No, "CUSTOMER_CODE", M.Customer, "BANKNO", M.Bank, "CHEQUE_DATE", Today,
                 "ACC_YEAR", S.Login.SystemInfo.BusinessPeriod.AccYear, "ACC_PERIOD", S.Login.SystemInfo.BusinessPeriod.AccPeriod, "CHEQUE_AMT", InAmount,
                 "RECONCILED", False, "CURR_CODE", "RM", "CURR_RATE", 1D)
        S.AddRow(ds.TRN_ARCHEQUED, "ARCHEQUEDNO", S.SM.GetKey("ARCHQDNO"), "ARCHEQUENO", No, "ARINVNO", InInvoice, "CHEQUEAMT", InAmount)
        S.SM.SaveCSARChequeDataset(ds)
        Return "R" & No
    End Function

    ''' <summary>A delivery order to the masters' customer of 3 of the item at 100 and 1 of the second item at 50; returns its key.</summary>
    Private Function SaveDO(ByVal M As Masters) As Integer
        Dim ds As New GarvoZaDODataset
        Dim No As Integer = S.SM.GetKey("DONO")
        S.AddRow(ds.TRN_DO, "DONO", No, "TRAN_CODE", "DO" & No, "ACC_YEAR", Today.Year, "ACC_MONTH", Today.Month, "TRAN_DATE", Today, "WHNO", M.Warehouse,
                 "CUSTOMER_CODE", M.Customer, "DO_AMT", 350D, "MEMO", "")
        S.AddRow(ds.TRN_DOD, "DODNO", S.SM.GetKey("DODNO"), "DONO", No, "WHNO", M.Warehouse, "ITEM_NO", M.ItemNo, "ITEM_CODE", M.Item, "QTY", 3, "UNIT_PRICE", 100D, "STD_COST", 40D)
        S.AddRow(ds.TRN_DOD, "DODNO", S.SM.GetKey("DODNO"), "DONO", No, "WHNO", M.Warehouse, "ITEM_NO", M.ItemNo2, "ITEM_CODE", M.Item2, "QTY", 1, "UNIT_PRICE", 50D, "STD_COST", 20D)
        S.SM.SaveGarvoZaDODataset(ds)
        Return No
    End Function

    Private Class Masters
        Public Key As Integer
        Public CustType, Salesman, Tax, Tax2, TaxAccount, Customer, Suspended, BankAccount, Item, Item2 As String
        Public Bank, Warehouse, ItemNo, ItemNo2 As Integer
    End Class

    ''' <summary>
    ''' A customer type, a salesman, a current liability account with a 6% and a 10% tax code on it,
    ''' a customer CR&lt;n&gt; with the 6% tax (due in 30 days, 2% discount within 10), a suspended
    ''' customer without discount, a bank, a warehouse and two items (price 100 and 50).
    ''' </summary>
    Private Function NewMasters() As Masters
        Dim M As New Masters With {.Key = S.SM.GetKey("TESTAR")}
        M.CustType = "CT" & M.Key
        M.Salesman = "S" & M.Key
        M.Tax = "T" & M.Key
        M.Tax2 = "U" & M.Key
        M.TaxAccount = "XR" & M.Key
        M.Customer = "CR" & M.Key
        M.Suspended = "ZR" & M.Key
        M.BankAccount = "KR" & M.Key
        S.Exec("INSERT INTO MST_ACCOUNT (ACC_CODE, ACC_NAME, ACC_TYPE, RETAINED_EARNINGS, IS_ACTIVE) VALUES (@P, 'Tax payable', 4, 0, 1)", M.TaxAccount)
        S.Exec("INSERT INTO MST_ACCOUNT (ACC_CODE, ACC_NAME, ACC_TYPE, RETAINED_EARNINGS, IS_ACTIVE) VALUES (@P, 'Bank', 2, 0, 1)", M.BankAccount)
        M.Bank = S.SM.GetKey("BANKNO")
        S.Exec("INSERT INTO MST_BANK (BANKNO, BANK_CODE, BANK_NAME, ACC_CODE) VALUES (" & M.Bank & ", 'B" & M.Key & "', 'Bank', @P)", M.BankAccount)
        S.SM.LoadCSCustomerMaster()
        Dim ds As CSMasterDataset = S.SM.GetCSMasterDataset()
        S.AddRow(ds.MST_CUSTTYPE, "CUSTTYPE_CODE", M.CustType, "CUSTTYPE_NAME", "Retail " & M.Key)
        S.SM.SaveCSCustTypeMaster(ds)
        S.AddRow(ds.MST_SALESMAN, "SALES_CODE", M.Salesman, "LAST_NAME", "Tan", "FIRST_NAME", "Bo")
        S.SM.SaveCSSalesManMaster(ds)
        S.AddRow(ds.MST_TAX, "TAX_CODE", M.Tax, "TAX_NAME", "Sales tax " & M.Key, "TAX_RATE", 6.0, "TAX_ACC", M.TaxAccount)
        S.AddRow(ds.MST_TAX, "TAX_CODE", M.Tax2, "TAX_NAME", "Levy " & M.Key, "TAX_RATE", 10.0, "TAX_ACC", M.TaxAccount)
        S.SM.SaveCSTaxMaster(ds)
        For Each Code As String In {M.Customer, M.Suspended}
            S.AddRow(ds.MST_CUSTOMER, "CUSTOMER_CODE", Code, "CUSTOMER_NAME", "Customer " & Code, "DISCDAY", 10, "DISCPTG", If(Code = M.Suspended, 0D, 2D), "DUEDAY", 30,
                     "CURR_CODE", "RM", "IS_COD", False, "CREDIT_LIMIT", 0D, "IS_SUSPEND", Code = M.Suspended, "IS_PRINTSTM", True,
                     "TAX_CODE1", M.Tax, "SALES_CODE", M.Salesman, "CUSTTYPE_CODE", M.CustType)
        Next
        S.SM.SaveCSCustomerMaster(ds)
        M.Warehouse = S.SM.GetKey("WHNO")
        S.Exec("INSERT INTO MST_WAREHOUSE (WHNO, WH_NAME) VALUES (" & M.Warehouse & ", @P)", "Store " & M.Key)
        M.Item = "I" & M.Key & "A"
        M.Item2 = "I" & M.Key & "B"
        M.ItemNo = S.SM.GetKey("ITEMNO")
        M.ItemNo2 = S.SM.GetKey("ITEMNO")
        For Each Item As Object() In {New Object() {M.ItemNo, M.Item, 100D}, New Object() {M.ItemNo2, M.Item2, 50D}}
            S.Exec("INSERT INTO MST_ITEMS (ITEM_NO, ITEM_CODE, ITEM_NAME, ITEM_TYPE_NO, UNIT_PRICE, STD_COST, COGS_ACC, INV_ACC, ISACTIVE) VALUES (" &
                   CStr(Item(0)) & ", @P, 'Item " & CStr(Item(1)) & "', 0, " & CStr(Item(2)) & ", 10, '7200', '2100', 1)", Item(1))
        Next
        Return M
    End Function

#End Region

End Class
