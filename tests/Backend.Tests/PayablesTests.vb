Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms
Imports ZalnoTia

''' <summary>
''' The payables jobs (001) through their screens as the back office opens them after the
''' administrator's login, driven through their controls and toolbar; then the rules they rest on.
''' The masters a job does not maintain itself (accounts, banks) are stored through the server.
''' </summary>
<Collection("Server")>
Public Class PayablesTests
    Implements IDisposable

    Private ReadOnly S As ScreenSteps
    Private ReadOnly Today As Date = Date.Today

    Public Sub New(ByVal InServer As TestServer)
        S = New ScreenSteps(InServer, "CSAccPayable")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        S.Dispose()
    End Sub

#Region "Jobs"

    ' Two vendors added with their terms; a third without a name is refused; a vendor without
    ' transactions is deleted.
    <Fact>
    Public Sub MaintainVendors()
        Dim Code As String = "VP" & S.SM.GetKey("TESTAP")
        Dim F As StdDBForm = S.Open("Vendor Settings")
        For Each Suffix As String In {"A", "B"}
            Click(F, "tsbtnNew")
            Ctl(Of TextBox)(F, "VENDOR_CODETextBox").Text = Code & Suffix
            Ctl(Of TextBox)(F, "VENDOR_NAMETextBox").Text = "Vendor " & Code & Suffix
            Ctl(Of TextBox)(F, "DUEDAYTextBox").Text = "30"
            Ctl(Of TextBox)(F, "DISCDAYTextBox").Text = "10"
            Ctl(Of TextBox)(F, "DISCPTGTextBox").Text = "2"
            Ctl(Of TextBox)(F, "ADDR1TextBox").Text = "1 Mill Road"
            S.Save(F)
        Next
        Dim Row As DataRow = S.Query("SELECT * FROM MST_VENDOR WHERE VENDOR_CODE = @P", Code & "B").Rows(0)
        Assert.Equal("Vendor " & Code & "B", Row("VENDOR_NAME"))
        Assert.Equal(30, CInt(Row("DUEDAY")))
        Assert.Equal(2D, CDec(Row("DISCPTG")))
        Assert.Equal("RM", Row("CURR_CODE"))

        Click(F, "tsbtnNew")
        Ctl(Of TextBox)(F, "VENDOR_CODETextBox").Text = Code & "C"
        Click(F, "tsbtnSave")
        Assert.Equal("Vendor Name required !", ErrorOf(F, "VENDOR_NAMETextBox"))
        Click(F, "tsbtnCancel")

        S.Position(F, "MST_VENDORBindingSource", "VENDOR_CODE", Code & "A")
        Click(F, "tsbtnDelete")
        Assert.Equal(0, CInt(S.Scalar("SELECT COUNT(*) FROM MST_VENDOR WHERE VENDOR_CODE = @P", Code & "A")))
        Assert.Equal(1, CInt(S.Scalar("SELECT COUNT(*) FROM MST_VENDOR WHERE VENDOR_CODE = @P", Code & "B")))
    End Sub

    ' An invoice in the vendor's currency (rate 1.5) with two distribution lines, the second
    ' account picked with Space: its dates come from the vendor's terms, its lines and ledger rows
    ' are stored in home currency; a second, unpaid invoice is deleted with its postings.
    <Fact>
    Public Sub EnterVendorInvoice()
        Dim M As Masters = NewMasters()
        Dim F As StdDBForm = S.Open("Vendor Invoice")
        Dim No As Integer = NewInvoice(F, M, "INV" & M.Key, 1000D)
        Assert.Equal(Today.AddDays(30), Ctl(Of DateTimePicker)(F, "DUEDATEDateTimePicker").Value)
        Assert.Equal(Today.AddDays(10), Ctl(Of DateTimePicker)(F, "DISCDATEDateTimePicker").Value)
        AddLine(F, M.Account1, "600")
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_APINVDDataGridView")
        S.Answer(Sub() GridTyping.TypeLine(Grid, "ACC_CODE", "E" & M.Key & " "),
                 InDialog:=Sub(D)
                               Dim Accounts As BindingSource = Member(Of BindingSource)(D, "MST_ACCOUNTBindingSource")
                               Assert.Equal(M.Account1, CType(Accounts.Current, DataRowView)("ACC_CODE"))
                               Assert.Equal(-1, Accounts.Find("ACC_CODE", M.Inactive))
                               Accounts.MoveNext()
                               Key(Ctl(Of DataGridView)(D, "MST_ACCOUNTDataGridView"), Keys.Enter)
                           End Sub)
        Dim Line As DataRowView = CType(Grid.Rows(1).DataBoundItem, DataRowView)
        Assert.Equal(400D, CDec(Line("ACC_AMT")))
        Assert.Equal(M.Account2, Line("ACC_CODE"))
        ' Its account name picked again in its list by Return and saved at once.
        Dim Names As Integer = Grid.Columns("ACC_CODEComboBoxColumn").Index
        GridTyping.MouseClick(Grid, Names, 1)
        GridTyping.MouseClick(Grid, Names, 1)
        DropDownKeys(CType(Grid.EditingControl, ComboBox), Keys.Return)
        S.Save(F)

        Dim Row As DataRow = S.Query("SELECT * FROM TRN_APINV WHERE APINVNO = @P", No).Rows(0)
        Assert.Equal(1000D, CDec(Row("INVAMT")))
        Assert.Equal(1.5D, CDec(Row("CURR_RATE")))
        Assert.Equal(M.Currency, Row("CURR_CODE"))
        Assert.Equal(Today.AddDays(30), CDate(Row("DUEDATE")))
        Assert.Equal(2D, CDec(Row("DISCRATE")))
        Dim Posted As Dictionary(Of String, Decimal) = S.Ledger("APINV", No)
        Assert.Equal(900D, Posted(M.Account1))
        Assert.Equal(600D, Posted(M.Account2))
        Assert.Equal(-1500D, Posted("4100"))

        ' New right after the save: the caret in Invoice#; its line starts from the last account and the amount left.
        Dim Other As Integer = NewInvoice(F, M, "INV" & M.Key & "B", 50D)
        Assert.True(Ctl(Of TextBox)(F, "INVOICENOTextBox").Focused)
        GridTyping.TypeLine(Grid, "ACC_AMT", "50")
        Assert.Equal(M.Account2, CType(Grid.Rows(0).DataBoundItem, DataRowView)("ACC_CODE"))
        S.Save(F)
        Assert.Equal(75D, S.Ledger("APINV", Other)(M.Account2))
        Click(F, "tsbtnDelete")
        Assert.Equal(0, CInt(S.Scalar("SELECT COUNT(*) FROM TRN_APINV WHERE APINVNO = @P", Other)))
        Assert.Empty(S.Ledger("APINV", Other))
        Assert.Equal(1, CInt(S.Scalar("SELECT COUNT(*) FROM TRN_APINV WHERE APINVNO = @P", No)))
        ' Back on the first invoice, its second line takes another account through Edit.
        S.Position(F, "TRN_APINVBindingSource", "APINVNO", No)
        Assert.Equal(M.Account2, Grid.Rows(1).Cells(S.Column(Grid, "ACC_CODE").Index).Value)
        Click(F, "tsbtnEdit")
        GridTyping.EditCell(Grid, 1, "ACC_CODE", M.Account1)
        S.Save(F)
        Assert.Equal(2, CInt(S.Scalar("SELECT COUNT(*) FROM TRN_APINVD WHERE ACC_CODE = '" & M.Account1 & "' AND APINVNO = @P", No)))
        ' A currency not in the list left by Tab: the screen's error goes to the ThreadException
        ' handler through the filter the back office's start adds, and the screen goes on to Cancel.
        Dim Handled As New List(Of Exception)
        Dim Handler As Threading.ThreadExceptionEventHandler = Sub(o, e) Handled.Add(e.Exception)
        Dim Filter As New JalsaLia.KeyErrorFilter
        AddHandler Application.ThreadException, Handler
        Application.AddMessageFilter(Filter)
        Try
            Click(F, "tsbtnNew")
            S.EditPage(F)
            Dim Currency As ComboBox = Ctl(Of ComboBox)(F, "CURR_CODEComboBox")
            GridTyping.Press(Ctl(Of TextBox)(F, "INVOICENOTextBox"), "INV" & M.Key & "C")
            GridTyping.Press(Currency, "^aXYZ")
            Assert.Equal("XYZ", Currency.Text)
            S.Answer(Sub() GridTyping.Press(Currency, "{TAB}"))
        Finally
            Application.RemoveMessageFilter(Filter)
            RemoveHandler Application.ThreadException, Handler
        End Try
        Assert.IsType(Of NoNullAllowedException)(Handled.Single())
        Click(F, "tsbtnCancel")
        Assert.Equal(FormDBStatus.Browse, F.DBStatus)
        Assert.Equal(0, CInt(S.Scalar("SELECT COUNT(*) FROM TRN_APINV WHERE INVOICENO = @P", "INV" & M.Key & "C")))
    End Sub

    ' The first documents of screens opened on empty lists (nothing in the view window the login
    ' gave), their edit page looked at first: an invoice's three typed lines, one account picked with
    ' Space, are stored as typed, so are those of the next New and of an Edit in that window; a
    ' cheque pays three invoices, the first as its line comes, one picked in the drop-down, one with
    ' Space.
    <Fact>
    Public Sub FirstDocumentsOnEmptyLists()
        Dim M As Masters = NewMasters()
        Dim Info As JalsaLia.CSSystemInfo = S.Login.SystemInfo
        Dim Span As Date() = {Info.StartDate, Info.EndDate}
        Info.StartDate = New Date(1990, 1, 1)
        Info.EndDate = New Date(1990, 1, 31)
        Try
            Dim F As StdDBForm = S.Open("Vendor Invoice")
            Assert.Equal(0, Member(Of BindingSource)(F, "TRN_APINVBindingSource").Count)
            S.EditPage(F)
            Application.DoEvents()
            Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_APINVDDataGridView")
            Dim Lines As Func(Of String, Integer, String) = Function(InSql, InNo) String.Join("|", S.Query(InSql, InNo).Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & CDec(r(1)).ToString("0")))
            Dim InvoiceLines As String = "SELECT ACC_CODE, ACC_AMT FROM TRN_APINVD WHERE APINVNO = @P ORDER BY APINVDNO"
            Dim Invoices As New List(Of Integer)
            For Each Suffix As String In {"A", "B"}
                Invoices.Add(NewInvoice(F, M, "INV" & M.Key & Suffix, 1000D))
                AddLine(F, M.Account1, "500")
                S.Answer(Sub() GridTyping.TypeLine(Grid, "ACC_AMT", "300", "ACC_CODE", "E" & M.Key & "2 "),
                         InDialog:=Sub(D) Key(Ctl(Of DataGridView)(D, "MST_ACCOUNTDataGridView"), Keys.Enter))
                AddLine(F, M.Account1, "200")
                S.Save(F)
                Assert.Equal(M.Account1 & " 500|" & M.Account2 & " 300|" & M.Account1 & " 200", Lines(InvoiceLines, Invoices.Last()))
                Assert.Equal(1050D, S.Ledger("APINV", Invoices.Last())(M.Account1))
            Next
            Click(F, "tsbtnEdit")
            GridTyping.EditCell(Grid, 0, "ACC_CODE", M.Account2)
            S.Save(F)
            Assert.Equal(M.Account2 & " 500|" & M.Account2 & " 300|" & M.Account1 & " 200", Lines(InvoiceLines, Invoices.Last()))

            Dim Third As Integer = SaveInvoice(M, 500D, Today.AddDays(-1))
            F = S.Open("Cheque Payment")
            Assert.Equal(0, Member(Of BindingSource)(F, "TRN_CHEQUEBindingSource").Count)
            S.EditPage(F)
            Application.DoEvents()
            Dim No As Integer = NewCheque(F, M, "Q" & M.Key)
            S.EnterLine(F, "TRN_CHEQUEDDataGridView", "APINVNO")
            GridTyping.TypeLine(Ctl(Of DataGridView)(F, "TRN_CHEQUEDDataGridView"), "APINVNO", "INV" & M.Key & "B", "CHEQUEAMT", "500")
            S.PickInvoice(F, "TRN_CHEQUEDDataGridView", "APINVNO", 2, Third)
            S.Save(F)
            Assert.Equal(Invoices(0) & " 980|" & Invoices(1) & " 500|" & Third & " 500", Lines("SELECT APINVNO, CHEQUEAMT FROM TRN_CHEQUED WHERE APCHEQUENO = @P ORDER BY APCHEQUEDNO", No))
        Finally
            Info.StartDate = Span(0)
            Info.EndDate = Span(1)
        End Try
    End Sub

    ' A cheque paying two open invoices of the vendor: the first line defaults to the first open
    ' invoice less its early-payment discount, the second invoice (discount date passed) is picked
    ' with Space; a third line left untyped goes on Escape, and as the grid leaves it (Down); the
    ' invoices' paid amounts and the cheque's ledger rows follow. On another cheque the allocations
    ' are cleared.
    <Fact>
    Public Sub PayInvoicesByCheque()
        Dim M As Masters = NewMasters()
        Dim Early As Integer = SaveInvoice(M, 1000D, Today.AddDays(10))
        Dim Late As Integer = SaveInvoice(M, 500D, Today.AddDays(-1))
        Dim F As StdDBForm = S.Open("Cheque Payment")
        Dim No As Integer = NewCheque(F, M, "Q" & M.Key)
        Dim First As DataRowView = S.EnterLine(F, "TRN_CHEQUEDDataGridView", "APINVNO")
        Assert.Equal(Early, CInt(First("APINVNO")))
        Assert.Equal(980D, CDec(First("CHEQUEAMT")))
        Dim Second As DataRowView = S.PickInvoice(F, "TRN_CHEQUEDDataGridView", "APINVNO", 1, Late)
        Assert.Equal(Late, CInt(Second("APINVNO")))
        Assert.Equal(500D, CDec(Second("CHEQUEAMT")))
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_CHEQUEDDataGridView")
        ' A new line comes with the first invoice, which line 1 has: a click on its amount is refused, as is Tab.
        Dim Row As Integer = Grid.NewRowIndex
        GridTyping.ClickCell(Grid, Row, "APINVNO")
        For Each Leave As Action In {Sub() GridTyping.ClickCell(Grid, Row, "CHEQUEAMT"), Sub() GridTyping.Press(Grid, "{TAB}")}
            Assert.Equal({"Invoice I" & Early & " already exists, please select another invoice !"}, S.Answer(Leave))
            Assert.Equal(New Drawing.Point(S.Column(Grid, "APINVNO").Index, Row), Grid.CurrentCellAddress)
        Next
        Key(Grid, Keys.Escape)
        For Each Leave As Action In {Sub() Key(Grid, Keys.Escape), Sub() GridTyping.Press(Grid, "{DOWN}")}
            S.EnterLine(F, "TRN_CHEQUEDDataGridView", "APINVNO")
            Leave()
            Assert.Equal(2, Member(Of BindingSource)(F, "TRN_CHEQUEDBindingSource").Count)
        Next
        Assert.False(Ctl(Of ComboBox)(F, "VENDOR_CODEComboBox").Enabled)
        ' Saved with the invoice cell of a new line still in its edit, its list opened and closed by Escape: the line goes, no message.
        GridTyping.ClickCell(Grid, Grid.NewRowIndex, "APINVNO")
        If Grid.EditingControl Is Nothing Then GridTyping.Press(Grid, "{F2}")
        DropDownKeys(CType(Grid.EditingControl, ComboBox), Keys.Escape)
        Assert.Empty(S.Save(F))

        Assert.Equal(1480D, CDec(S.Scalar("SELECT CHEQUE_AMT FROM TRN_CHEQUE WHERE APCHEQUENO = @P", No)))
        Assert.Equal(980D, CDec(S.Scalar("SELECT PAIDAMT FROM TRN_APINV WHERE APINVNO = @P", Early)))
        Assert.Equal(20D, CDec(S.Scalar("SELECT DISCAMT FROM TRN_APINV WHERE APINVNO = @P", Early)))
        Assert.Equal(500D, CDec(S.Scalar("SELECT PAIDAMT FROM TRN_APINV WHERE APINVNO = @P", Late)))
        Dim Posted As Dictionary(Of String, Decimal) = S.Ledger("APCHQ", No)
        Assert.Equal(-2220D, Posted(M.BankAccount))
        Assert.Equal(-30D, Posted("6200"))
        Assert.Equal(2250D, Posted("4100"))

        NewCheque(F, M, "Q" & M.Key & "B")
        S.EnterLine(F, "TRN_CHEQUEDDataGridView", "APINVNO")
        Assert.False(Ctl(Of ComboBox)(F, "VENDOR_CODEComboBox").Enabled)
        Ctl(Of Button)(F, "btnClearDetail").PerformClick()
        Assert.Equal(0, Member(Of BindingSource)(F, "TRN_CHEQUEDBindingSource").Count)
        Assert.True(Ctl(Of ComboBox)(F, "VENDOR_CODEComboBox").Enabled)
        Click(F, "tsbtnCancel")
    End Sub

    ' The vendor listing, the invoices and the cheques from the Print buttons of their screens.
    <Fact>
    Public Sub PrintVendorsInvoicesAndCheques()
        Dim M As Masters = NewMasters()
        Dim Inv As Integer = SaveInvoice(M, 700D, Today)
        Dim ChequeCode As String = SaveCheque(M, Inv, 200D)
        Dim F As StdDBForm = S.Open("Vendor Settings")
        Dim Text As String = S.Print(Sub() Click(F, "tsbtnPrint"), "VendorListing")
        Assert.Contains(M.Vendor, Text)
        Assert.Contains("Vendor " & M.Key, Text)
        F = S.Open("Vendor Invoice")
        Text = S.Print(Sub() Click(F, "tsbtnPrint"), "VendorInvoices")
        Assert.Contains("I" & Inv, Text)
        Assert.Contains("700", Text)
        F = S.Open("Cheque Payment")
        Text = S.Print(Sub() Click(F, "tsbtnPrint"), "VendorCheques")
        Assert.Contains(ChequeCode, Text)
        Assert.Contains("Vendor " & M.Key, Text)
    End Sub

    ' The maintenance screens the payables screens open: a vendor added on the vendor screen opened
    ' from the invoice is in the invoice's vendor list at once; currency, account and bank
    ' maintenance open from their buttons.
    <Fact>
    Public Sub OpenMaintenanceFromScreens()
        Dim M As Masters = NewMasters()
        Dim Code As String = M.Vendor & "M"
        Dim F As StdDBForm = S.Open("Vendor Invoice")
        S.EditPage(F)
        S.Answer(Sub() Ctl(Of Button)(F, "btnVendor").PerformClick(),
                 InDialog:=Sub(D)
                               Click(D, "tsbtnNew")
                               Ctl(Of TextBox)(D, "VENDOR_CODETextBox").Text = Code
                               Ctl(Of TextBox)(D, "VENDOR_NAMETextBox").Text = "Vendor " & Code
                               S.Save(CType(D, StdDBForm))
                               D.Close()
                           End Sub)
        Assert.NotEqual(-1, Member(Of BindingSource)(F, "MSTVENDORBindingSource").Find("VENDOR_CODE", Code))
        Assert.Equal("FmCurrency", Called(Sub() Ctl(Of Button)(F, "btnCurrency").PerformClick()))
        NewInvoice(F, M, "INV" & Code, 10D)
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_APINVDDataGridView")
        GridTyping.ClickCell(Grid, Grid.NewRowIndex, "ACC_CODE")
        Assert.Equal("FmAccount", Called(Sub() InvokeOn(Grid, "OnCellContentClick", New DataGridViewCellEventArgs(Grid.Columns("AccButtonColumn").Index, 0))))
        Click(F, "tsbtnCancel")
        F = S.Open("Cheque Payment")
        S.EditPage(F)
        Assert.Equal("FmVendor", Called(Sub() Ctl(Of Button)(F, "btnVendor").PerformClick()))
        Assert.Equal("FmBank", Called(Sub() Ctl(Of Button)(F, "BtnBank").PerformClick()))
        Assert.Equal("FmCurrency", Called(Sub() Ctl(Of Button)(F, "BtnCurrency").PerformClick()))
        F = S.Open("Vendor Settings")
        S.EditPage(F)
        Assert.Equal("FmCurrency", Called(Sub() Ctl(Of Button)(F, "btnCurrency").PerformClick()))
    End Sub

#End Region

#Region "Rules"

    ' The invoice total must equal the sum of its lines (an invoice without lines is refused too),
    ' and a line's account must exist and be active.
    <Fact>
    Public Sub InvoiceTotalMustAgreeWithLines()
        Dim M As Masters = NewMasters()
        Dim F As StdDBForm = S.Open("Vendor Invoice")
        Dim No As Integer = NewInvoice(F, M, "T" & M.Key, 1000D)
        Assert.Contains("Total Amount is not tally !", S.Answer(Sub() Click(F, "tsbtnSave")))
        AddLine(F, M.Account1, "600")
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_APINVDDataGridView")
        Assert.Contains("Account is not active !", S.Answer(Sub() S.EditCell(Grid, 0, "ACC_CODE", M.Inactive)))
        Grid.CancelEdit()
        Assert.Contains("Incorrect Acc# !", S.Answer(Sub() S.EditCell(Grid, 0, "ACC_CODE", "NONE" & M.Key)))
        Grid.CancelEdit()
        AddLine(F, M.Account2, "300")
        Assert.Contains("Total Amount is not tally !", S.Answer(Sub() Click(F, "tsbtnSave")))
        Assert.Equal(FormDBStatus.NewData, F.DBStatus)
        S.EditCell(Grid, 1, "ACC_AMT", "400")
        S.Save(F)
        Assert.Equal(2, CInt(S.Scalar("SELECT COUNT(*) FROM TRN_APINVD WHERE APINVNO = @P", No)))
        Assert.Equal(M.Account1, S.Scalar("SELECT ACC_CODE FROM TRN_APINVD WHERE ACC_AMT = 600 AND APINVNO = " & No, 0))
    End Sub

    ' The due and discount dates are the invoice date plus the vendor's due and discount days,
    ' also when the invoice date changes.
    <Fact>
    Public Sub DueAndDiscountDatesFollowVendorTerms()
        Dim M As Masters = NewMasters()
        Dim F As StdDBForm = S.Open("Vendor Invoice")
        Dim No As Integer = NewInvoice(F, M, "D" & M.Key, 100D)
        Ctl(Of DateTimePicker)(F, "INVDATEDateTimePicker").Value = Today.AddDays(-5)
        For Each Picker As String In {"INVDATEDateTimePicker", "DUEDATEDateTimePicker", "DISCDATEDateTimePicker"}
            S.Leave(F, Picker)
        Next
        AddLine(F, M.Account1, "100")
        S.Save(F)
        Dim Row As DataRow = S.Query("SELECT * FROM TRN_APINV WHERE APINVNO = @P", No).Rows(0)
        Assert.Equal(Today.AddDays(-5), CDate(Row("INVDATE")))
        Assert.Equal(Today.AddDays(25), CDate(Row("DUEDATE")))
        Assert.Equal(Today.AddDays(5), CDate(Row("DISCDATE")))
    End Sub

    ' A cheque dated on or before the invoice's discount date pays it less the discount rate
    ' (covered in PayInvoicesByCheque); dated after, it pays the whole amount and earns no discount.
    ' Its one invoice is picked with Space on the new-row line and saved at once.
    <Fact>
    Public Sub DiscountOnlyOnEarlyPayment()
        Dim M As Masters = NewMasters()
        Dim Inv As Integer = SaveInvoice(M, 1000D, Today.AddDays(3))
        Dim F As StdDBForm = S.Open("Cheque Payment")
        Dim No As Integer = NewCheque(F, M, "L" & M.Key)
        Ctl(Of DateTimePicker)(F, "CHEQUE_DATEDateTimePicker").Value = Today.AddDays(4)
        S.Leave(F, "CHEQUE_DATEDateTimePicker")
        Dim Line As DataRowView = S.PickInvoice(F, "TRN_CHEQUEDDataGridView", "APINVNO", 0, Inv, InLeave:=False)
        Assert.Equal(Inv, CInt(Line("APINVNO")))
        Assert.Equal(1000D, CDec(Line("DISC_INVAMT")))
        Assert.Equal(1000D, CDec(Line("CHEQUEAMT")))
        S.Save(F)
        Assert.Equal(1000D, CDec(S.Scalar("SELECT PAIDAMT FROM TRN_APINV WHERE APINVNO = @P", Inv)))
        Assert.Equal(0D, CDec(S.Scalar("SELECT DISCAMT FROM TRN_APINV WHERE APINVNO = @P", Inv)))
        Assert.False(S.Ledger("APCHQ", No).ContainsKey("6200"))
    End Sub

    ' A cheque line may bring the invoice's paid amount up to its (discounted) amount, not over it.
    <Fact>
    Public Sub OverPaymentIsRefused()
        Dim M As Masters = NewMasters()
        Dim Inv As Integer = SaveInvoice(M, 500D, Today.AddDays(-1))
        SaveCheque(M, Inv, 300D)
        Dim F As StdDBForm = S.Open("Cheque Payment")
        Dim No As Integer = NewCheque(F, M, "O" & M.Key)
        Dim Line As DataRowView = S.EnterLine(F, "TRN_CHEQUEDDataGridView", "APINVNO")
        Assert.Equal(200D, CDec(Line("CHEQUEAMT")))
        S.EditCell(Ctl(Of DataGridView)(F, "TRN_CHEQUEDDataGridView"), 0, "CHEQUEAMT", "250")
        Assert.Contains("Invoice : I" & Inv & " pay amount exceeds bill amount !", S.Answer(Sub() Click(F, "tsbtnSave")))
        Assert.Equal(FormDBStatus.NewData, F.DBStatus)
        Assert.Equal(0, CInt(S.Scalar("SELECT COUNT(*) FROM TRN_CHEQUE WHERE APCHEQUENO = @P", No)))
        S.EditCell(Ctl(Of DataGridView)(F, "TRN_CHEQUEDDataGridView"), 0, "CHEQUEAMT", "200")
        S.Save(F)
        Assert.Equal(500D, CDec(S.Scalar("SELECT PAIDAMT FROM TRN_APINV WHERE APINVNO = @P", Inv)))
    End Sub

    ' Invoices and cheques of a year other than the business year cannot be edited.
    <Fact>
    Public Sub EditingAClosedYearIsRefused()
        Dim M As Masters = NewMasters()
        Dim Inv As Integer = SaveInvoice(M, 100D, Today)
        Dim Chq As String = SaveCheque(M, Inv, 10D)
        Dim LastYear As Integer = S.Login.SystemInfo.BusinessPeriod.AccYear - 1
        S.Exec("UPDATE TRN_APINV SET ACC_YEAR = " & LastYear & " WHERE APINVNO = @P", Inv)
        S.Exec("UPDATE TRN_CHEQUE SET ACC_YEAR = " & LastYear & " WHERE APCHEQUE_CODE = @P", Chq)
        Dim F As StdDBForm = S.Open("Vendor Invoice")
        S.Position(F, "TRN_APINVBindingSource", "APINVNO", Inv)
        Assert.Contains("Cannot edit closed transactions !", S.Answer(Sub() Click(F, "tsbtnEdit")))
        Assert.Equal(FormDBStatus.Browse, F.DBStatus)
        F = S.Open("Cheque Payment")
        S.Position(F, "TRN_CHEQUEBindingSource", "APCHEQUE_CODE", Chq)
        Assert.Contains("Cannot edit closed transactions !", S.Answer(Sub() Click(F, "tsbtnEdit")))
        Assert.Equal(FormDBStatus.Browse, F.DBStatus)
    End Sub

    ' A vendor with transactions keeps its code and cannot be deleted; a paid invoice can be
    ' neither edited nor deleted; a vendor code is unique.
    <Fact>
    Public Sub InUseChecks()
        Dim M As Masters = NewMasters()
        Dim Inv As Integer = SaveInvoice(M, 100D, Today)
        SaveCheque(M, Inv, 10D)
        Dim F As StdDBForm = S.Open("Vendor Settings")
        S.Position(F, "MST_VENDORBindingSource", "VENDOR_CODE", M.Vendor)
        Assert.Contains("Cannot delete Vendor if transaction already exists !", S.Answer(Sub() Click(F, "tsbtnDelete")))
        Click(F, "tsbtnEdit")
        Assert.False(Ctl(Of TextBox)(F, "VENDOR_CODETextBox").Enabled)
        Click(F, "tsbtnCancel")
        Click(F, "tsbtnNew")
        Ctl(Of TextBox)(F, "VENDOR_CODETextBox").Text = M.Vendor
        Ctl(Of TextBox)(F, "VENDOR_NAMETextBox").Text = "Twin"
        Assert.Contains("Vendor# already exists !", S.Answer(Sub() Click(F, "tsbtnSave")))
        Click(F, "tsbtnCancel")
        Assert.Equal(1, CInt(S.Scalar("SELECT COUNT(*) FROM MST_VENDOR WHERE VENDOR_CODE = @P", M.Vendor)))

        F = S.Open("Vendor Invoice")
        S.Position(F, "TRN_APINVBindingSource", "APINVNO", Inv)
        Assert.Contains("Cannot edit invoice already paid !", S.Answer(Sub() Click(F, "tsbtnEdit")))
        Assert.Contains("Cannot delete invoice already paid !", S.Answer(Sub() Click(F, "tsbtnDelete")))
        Assert.Equal(1, CInt(S.Scalar("SELECT COUNT(*) FROM TRN_APINV WHERE APINVNO = @P", Inv)))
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

    Private Class Masters
        Public Key As Integer
        Public Vendor, Other, Currency, Account1, Account2, Inactive, BankAccount As String
        Public Bank As Integer
    End Class

    ''' <summary>
    ''' A currency U&lt;n&gt; at 1.5, a vendor VP&lt;n&gt; in it (due in 30 days, 2% discount within 10)
    ''' and another VQ&lt;n&gt; (due in 45 days, 2.5% within 15), two active expense accounts and an
    ''' inactive one, and a bank.
    ''' </summary>
    Private Function NewMasters() As Masters
        Dim M As New Masters With {.Key = S.SM.GetKey("TESTAP")}
        M.Vendor = "VP" & M.Key
        M.Other = "VQ" & M.Key
        M.Currency = "U" & M.Key
        M.Account1 = "E" & M.Key & "1"
        M.Account2 = "E" & M.Key & "2"
        M.Inactive = "E" & M.Key & "9"
        S.Exec("INSERT INTO MST_CURRENCY (CURR_CODE, CURR_NAME, CURR_RATE) VALUES (@P, 'Dollar', 1.5)", M.Currency)
        For Each Acc As String In {M.Account1, M.Account2, M.Inactive}
            S.Exec("INSERT INTO MST_ACCOUNT (ACC_CODE, ACC_NAME, ACC_TYPE, RETAINED_EARNINGS, IS_ACTIVE) VALUES (@P, 'Expense " & Acc & "', 7, 0, " & If(Acc = M.Inactive, 0, 1) & ")", Acc)
        Next
        M.Bank = S.SM.GetKey("BANKNO")
        M.BankAccount = "K" & M.Key
        S.Exec("INSERT INTO MST_ACCOUNT (ACC_CODE, ACC_NAME, ACC_TYPE, RETAINED_EARNINGS, IS_ACTIVE) VALUES (@P, 'Bank', 2, 0, 1)", M.BankAccount)
        S.Exec("INSERT INTO MST_BANK (BANKNO, BANK_CODE, BANK_NAME, ACC_CODE) VALUES (" & M.Bank & ", 'B" & M.Key & "', 'Bank', @P)", M.BankAccount)
        S.SM.LoadCSAccPayableDataset()
        Dim Pay As CSAccPayableDataset = S.SM.GetCSAccPayableDataset()
        S.AddRow(Pay.MST_VENDOR, "VENDOR_CODE", M.Vendor, "VENDOR_NAME", "Vendor " & M.Key, "CURR_CODE", M.Currency, "DUEDAY", 30, "DISCDAY", 10, "DISCPTG", 2D)
        S.AddRow(Pay.MST_VENDOR, "VENDOR_CODE", M.Other, "VENDOR_NAME", "Other " & M.Key, "CURR_CODE", M.Currency, "DUEDAY", 45, "DISCDAY", 15, "DISCPTG", 2.5D)
        S.SM.SaveCSAccPayableMasterDataset(Pay)
        Return M
    End Function

    ''' <summary>
    ''' New on the invoice screen for the masters' vendor; returns the invoice's key. New is pressed
    ''' with the vendor list on the other vendor (New takes its defaults from there and the other
    ''' tests' vendors have no terms), whose terms choosing the vendor replaces.
    ''' </summary>
    Private Function NewInvoice(ByVal F As StdDBForm, ByVal M As Masters, ByVal InInvoiceNo As String, ByVal InAmount As Decimal) As Integer
        S.Position(F, "MSTVENDORBindingSource", "VENDOR_CODE", M.Other)
        Click(F, "tsbtnNew")
        S.Choose(F, "VENDOR_CODEComboBox", M.Vendor)
        S.Type(F, "INVOICENOTextBox", InInvoiceNo)
        S.Type(F, "TOTAL_AMTTextBox", CStr(InAmount))
        Return CInt(CType(Member(Of BindingSource)(F, "TRN_APINVBindingSource").Current, DataRowView)("APINVNO"))
    End Function

    ''' <summary>An invoice of the masters' vendor in its currency, due in 30 days, 2% discount until InDiscDate; returns its key.</summary>
    Private Function SaveInvoice(ByVal M As Masters, ByVal InAmount As Decimal, ByVal InDiscDate As Date) As Integer
        Dim ds As New CSAccPayableDataset
        Dim No As Integer = S.SM.GetKey("APINVNO")
        S.AddRow(ds.TRN_APINV, "APINVNO", No, "INVOICENO", "I" & No, "INVDATE", Today, "VENDOR_CODE", M.Vendor, "DUEDATE", Today.AddDays(30),
                 "DISCDATE", InDiscDate, "DISCRATE", 2D, "INVAMT", InAmount, "PAIDAMT", 0D, "DISCAMT", 0D, "ACC_YEAR", S.Login.SystemInfo.BusinessPeriod.AccYear,
                 "ACC_PERIOD", S.Login.SystemInfo.BusinessPeriod.AccPeriod, "CURR_CODE", M.Currency, "CURR_RATE", 1.5D)
        S.AddRow(ds.TRN_APINVD, "APINVDNO", S.SM.GetKey("APINVDNO"), "APINVNO", No, "ACC_CODE", M.Account1, "ACC_AMT", InAmount)
        S.SM.SaveCSAPInvDataset(ds)
        Return No
    End Function

    ''' <summary>A cheque of the masters' vendor and bank paying InAmount of invoice InInvoice; returns its number.</summary>
    Private Function SaveCheque(ByVal M As Masters, ByVal InInvoice As Integer, ByVal InAmount As Decimal) As String
        Dim ds As New CSAPChequeDataset
        Dim No As Integer = S.SM.GetKey("CHEQUENO")
        S.AddRow(ds.TRN_CHEQUE, "APCHEQUENO", No, "APCHEQUE_CODE", "Q" & No, "VENDOR_CODE", M.Vendor, "BANKNO", M.Bank, "CHEQUE_DATE", Today,
                 "ACC_YEAR", S.Login.SystemInfo.BusinessPeriod.AccYear, "ACC_PERIOD", S.Login.SystemInfo.BusinessPeriod.AccPeriod, "CHEQUE_AMT", InAmount,
                 "RECONCILED", "False", "CURR_CODE", M.Currency, "CURR_RATE", 1.5D)
        S.AddRow(ds.TRN_CHEQUED, "APCHEQUEDNO", S.SM.GetKey("CHEQUEDNO"), "APCHEQUENO", No, "APINVNO", InInvoice, "CHEQUEAMT", InAmount)
        S.SM.SaveCSAPChequeDataset(ds)
        Return "Q" & No
    End Function

    ''' <summary>New on the cheque screen for the masters' vendor and bank; returns the cheque's key.</summary>
    Private Function NewCheque(ByVal F As StdDBForm, ByVal M As Masters, ByVal InCode As String) As Integer
        Click(F, "tsbtnNew")
        S.Choose(F, "VENDOR_CODEComboBox", M.Vendor)
        S.Choose(F, "BANKNOComboBox", M.Bank)
        S.Type(F, "APCHEQUE_CODETextBox", InCode)
        Return CInt(CType(Member(Of BindingSource)(F, "TRN_CHEQUEBindingSource").Current, DataRowView)("APCHEQUENO"))
    End Function

    ''' <summary>A distribution line of the invoice with its account and amount typed in.</summary>
    Private Sub AddLine(ByVal F As StdDBForm, ByVal InAccount As String, ByVal InAmount As String)
        GridTyping.TypeLine(Ctl(Of DataGridView)(F, "TRN_APINVDDataGridView"), "ACC_AMT", InAmount, "ACC_CODE", InAccount)
    End Sub

#End Region

End Class

''' <summary>
''' What the payables and receivables tests do on the screens: log in as the administrator, open a
''' screen from the back office's menu, press toolbar buttons and keys, answer the modal windows a
''' step opens, and read back what the server stored.
''' </summary>
Friend Class ScreenSteps
    Implements IDisposable

    Public ReadOnly Server As TestServer
    Public ReadOnly SM As IZalnoTia
    Public ReadOnly Main As Backend.FmMain
    Public ReadOnly Login As Backend.FmLogin
    Private ReadOnly ModuleName As String
    ''' <summary>Message boxes shown outside Answer, closed by the watch so that a step never waits for a click.</summary>
    Public ReadOnly Unexpected As New List(Of String)
    Private ReadOnly Watch As New Timer With {.Interval = 250}
    Private Answering As Boolean

    Public Sub New(ByVal InServer As TestServer, ByVal InModule As String)
        Server = InServer
        SM = InServer.SystemManager
        SM.SetConnectionStr(TestServer.CompanyDB)
        ModuleName = InModule
        Login = AdminLogin(SM)
        Main = New Backend.FmMain(Login)
        Main.Show()
        AddHandler Watch.Tick,
            Sub()
                If Answering Then Return
                For Each F As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Modal AndAlso o.Visible).ToList()
                    Dim Text As FieldInfo = F.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    Unexpected.Add(If(Text Is Nothing, F.Text, CStr(Text.GetValue(F))))
                    F.Close()
                Next
            End Sub
        Watch.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Watch.Dispose()
        For Each F As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o IsNot Main AndAlso o IsNot Login).ToList()
            F.Dispose()
        Next
        Main.Dispose()
        Login.Dispose()
    End Sub

    ''' <summary>Opens the screen of the module's menu entry InTitle as the back office does.</summary>
    Public Function Open(ByVal InTitle As String) As StdDBForm
        Dim Entry As ToolStripItem = CType(Main.Controls("MenuStrip1"), MenuStrip).Items.OfType(Of ToolStripMenuItem)() _
            .First(Function(m) m.Text = ModuleName).DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = InTitle)
        Entry.PerformClick()
        Application.DoEvents()
        Return CType(Main.MdiChildren.Last(), StdDBForm)
    End Function

    ''' <summary>Turns a StdDBTranForm to its edit page, where the record's controls are.</summary>
    Public Sub EditPage(ByVal F As Form)
        Dim Tabs As TabControl = Ctl(Of TabControl)(F, "TabControl")
        Tabs.SelectedTab = Tabs.TabPages("EditPage")
    End Sub

    ''' <summary>Saves and expects the screen back in browse; returns the messages shown.</summary>
    Public Function Save(ByVal F As StdDBForm) As List(Of String)
        Dim Messages As List(Of String) = Answer(Sub() Click(F, "tsbtnSave"))
        If F.DBStatus <> FormDBStatus.Browse Then
            Dim EP As ErrorProvider = Member(Of ErrorProvider)(F, "ErrorProvider1")
            For Each C As Control In AllControls(F).Where(Function(x) TypeOf x Is TextBoxBase OrElse TypeOf x Is ComboBox)
                If EP.GetError(C) <> "" Then Messages.Add(C.Name & ": " & EP.GetError(C))
            Next
        End If
        Assert.True(F.DBStatus = FormDBStatus.Browse, F.Text & " not saved: " & String.Join(" | ", Messages.Concat(Unexpected)))
        Return Messages
    End Function

    Public Function AllControls(ByVal C As Control) As IEnumerable(Of Control)
        Return C.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>Moves the list InList of the screen to the row whose InField is InValue.</summary>
    Public Sub Position(ByVal F As Form, ByVal InList As String, ByVal InField As String, ByVal InValue As Object)
        Dim List As BindingSource = Member(Of BindingSource)(F, InList)
        List.Position = List.Find(InField, InValue)
        Assert.Equal(InValue, CType(List.Current, DataRowView)(InField))
    End Sub

    ''' <summary>Types InText into the box InName and leaves it, which writes the value to the row.</summary>
    Public Sub Type(ByVal F As Control, ByVal InName As String, ByVal InText As String)
        Ctl(Of Control)(F, InName).Text = InText
        Leave(F, InName)
    End Sub

    ''' <summary>Chooses InValue in the combo InName and leaves it, which writes the value to the row.</summary>
    Public Sub Choose(ByVal F As Control, ByVal InName As String, ByVal InValue As Object)
        Ctl(Of ComboBox)(F, InName).SelectedValue = InValue
        Leave(F, InName)
    End Sub

    ''' <summary>Leaves the control InName as the user's Tab does: its Validating and Validated run.</summary>
    Public Sub Leave(ByVal F As Control, ByVal InName As String)
        Dim Box As Control = Ctl(Of Control)(F, InName)
        InvokeOn(Box, "OnValidating", New System.ComponentModel.CancelEventArgs)
        InvokeOn(Box, "OnValidated", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Enters the grid's new-row line as a person does: a click on its cell InKey (the screen makes
    ''' the line), then Tab; returns the line.
    ''' </summary>
    Public Function EnterLine(ByVal F As Form, ByVal InGrid As String, ByVal InKey As String) As DataRowView
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, InGrid)
        Dim Row As Integer = Grid.NewRowIndex
        GridTyping.ClickCell(Grid, Row, InKey)
        GridTyping.Press(Grid, "{TAB}")
        Return CType(Grid.Rows(Row).DataBoundItem, DataRowView)
    End Function

    ''' <summary>Types InText into the cell of the grid's row InRow whose column shows InProperty.</summary>
    ''' <summary>
    ''' Space on the Invoice cell (InKey, e.g. APINVNO) of line InRow of InGrid; the invoice InInvoice is
    ''' chosen in the dialog (its list and grid TRN_APINV or TRN_ARINV) with Enter, which writes the
    ''' line; Tab leaves the cell (unless InLeave is False: the cell stays in its edit), which shows
    ''' the invoice's number. Returns the line.
    ''' </summary>
    Public Function PickInvoice(ByVal F As StdDBForm, ByVal InGrid As String, ByVal InKey As String, ByVal InRow As Integer, ByVal InInvoice As Integer, Optional ByVal InLeave As Boolean = True) As DataRowView
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, InGrid)
        Dim Invoices As String = "TRN_" & InKey.Substring(0, 5)
        GridTyping.ClickCell(Grid, InRow, InKey)
        If Grid.EditingControl Is Nothing Then GridTyping.Press(Grid, "{F2}")
        Answer(Sub() GridTyping.Press(Grid, " "),
               InDialog:=Sub(D)
                             Position(D, Invoices & "BindingSource", InKey, InInvoice)
                             Key(Ctl(Of DataGridView)(D, Invoices & "DataGridView"), Keys.Enter)
                         End Sub)
        If InLeave Then GridTyping.Press(Grid, "{TAB}")
        Assert.Equal("I" & InInvoice, Grid.Rows(InRow).Cells(Column(Grid, InKey).Index).FormattedValue)
        Return CType(Grid.Rows(InRow).DataBoundItem, DataRowView)
    End Function

    Public Sub EditCell(ByVal Grid As DataGridView, ByVal InRow As Integer, ByVal InProperty As String, ByVal InText As String)
        Grid.CurrentCell = Grid.Rows(InRow).Cells(Column(Grid, InProperty).Index)
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = InText
        Grid.EndEdit()
    End Sub

    Public Function Column(ByVal Grid As DataGridView, ByVal InProperty As String) As DataGridViewColumn
        Return Grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = InProperty AndAlso c.Visible)
    End Function

    ''' <summary>Prints through InAction (the Print button or a menu item); returns the text the report shows, whose window stays open with InLeaveOpen.</summary>
    Public Function Print(ByVal InAction As Action, ByVal InReport As String, Optional ByVal InLeaveOpen As Boolean = False) As String
        InAction()
        Dim Report As Form = Application.OpenForms.Cast(Of Form)().Last(Function(r) r.Text = InReport)
        Print = Report.Controls(0).Controls.OfType(Of TextBox)().First().Text
        If Not InLeaveOpen Then Report.Close()
    End Function

    ''' <summary>
    ''' Runs InAction while a timer answers the modal windows it opens: a message box is closed with
    ''' InReply and its text returned; any other window is handed to InDialog, which closes it.
    ''' </summary>
    Public Function Answer(ByVal InAction As Action, Optional ByVal InReply As DialogResult = DialogResult.OK, Optional ByVal InDialog As Action(Of Form) = Nothing) As List(Of String)
        Answering = True
        Try
            Return Screens.Answer(InAction, InReply, InDialog)
        Finally
            Answering = False
        End Try
    End Function

    Public Sub AddRow(ByVal InTable As DataTable, ByVal ParamArray InValues() As Object)
        Dim Row As DataRow = InTable.NewRow()
        For i As Integer = 0 To InValues.Length - 2 Step 2
            Row(CStr(InValues(i))) = InValues(i + 1)
        Next
        InTable.Rows.Add(Row)
    End Sub

    ''' <summary>The ledger rows of a document, summed per account.</summary>
    Public Function Ledger(ByVal InType As String, ByVal InNo As Integer) As Dictionary(Of String, Decimal)
        Return Query("SELECT ACC_CODE, SUM(ACC_AMT) AS AMT FROM TRN_ACCHISTORY WHERE TRANTYPE = '" & InType & "' AND TRAN_NO = @P GROUP BY ACC_CODE", InNo) _
            .Rows.Cast(Of DataRow)().ToDictionary(Function(r) CStr(r("ACC_CODE")), Function(r) CDec(r("AMT")))
    End Function

    Public Sub Exec(ByVal InSql As String, ByVal InValue As Object)
        Using Conn As New SqlConnection(Server.CompanyConnectionString), Cmd As New SqlCommand(InSql, Conn)
            Cmd.Parameters.AddWithValue("@P", InValue)
            Conn.Open()
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Scalar(ByVal InSql As String, ByVal InValue As Object) As Object
        Dim Result As DataTable = Query(InSql, InValue)
        Return If(Result.Rows.Count = 0, Nothing, Result.Rows(0)(0))
    End Function

    Public Function Query(ByVal InSql As String, ByVal InValue As Object) As DataTable
        Using Conn As New SqlConnection(Server.CompanyConnectionString), Adapter As New SqlDataAdapter(InSql, Conn)
            Adapter.SelectCommand.Parameters.AddWithValue("@P", InValue)
            Query = New DataTable
            Adapter.Fill(Query)
        End Using
    End Function
End Class

''' <summary>
''' The steps every screen test takes: log in as the administrator, find a screen's controls and
''' members, press its toolbar and keys, and answer the modal windows a step opens.
''' </summary>
Public Module Screens

    ''' <summary>The back office's login window, logged in as the company's administrator.</summary>
    Public Function AdminLogin(ByVal SM As IZalnoTia) As Backend.FmLogin
        Dim Crypto As New JalsaLia.CSSimpleCrypto
        Dim Admin As CompsDBs.AdminDataRow = SM.GetCompsDBs().AdminData(0)
        AdminLogin = New Backend.FmLogin With {.SystemManager = SM}
        AdminLogin.InitControls()
        AdminLogin.Show()
        Ctl(Of TextBox)(AdminLogin, "UserID").Text = Crypto.Decrypt(Admin.AdminName)
        Ctl(Of TextBox)(AdminLogin, "UserPasswd").Text = Crypto.Decrypt(Admin.AdminPass)
        Ctl(Of Button)(AdminLogin, "OK_Button").PerformClick()
        AdminLogin.Hide()
    End Function

    ''' <summary>A timer that closes each message box at once, as if OK were clicked, its text added to InMessages.</summary>
    Public Function WatchMessages(ByVal InMessages As List(Of String)) As Timer
        WatchMessages = New Timer With {.Interval = 100}
        AddHandler WatchMessages.Tick,
            Sub()
                For Each Box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    InMessages.Add(CStr(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box)))
                    Box.Close()
                Next
            End Sub
        WatchMessages.Start()
    End Function

    Public Sub Click(ByVal F As Form, ByVal InName As String)
        CType(F.Controls("BindingNavigator1"), ToolStrip).Items(InName).PerformClick()
    End Sub

    Public Function Ctl(Of T As Control)(ByVal F As Control, ByVal InName As String) As T
        Return CType(F.Controls.Find(InName, True)(0), T)
    End Function

    ''' <summary>A Friend member (designer field or property) of a screen.</summary>
    Public Function Member(Of T)(ByVal InObject As Object, ByVal InName As String) As T
        Dim Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Dim Prop As PropertyInfo = InObject.GetType().GetProperty(InName, Flags)
        If Prop IsNot Nothing Then Return CType(Prop.GetValue(InObject), T)
        Return CType(InObject.GetType().GetField(InName, Flags).GetValue(InObject), T)
    End Function

    Public Function ErrorOf(ByVal F As StdDBForm, ByVal InControl As String) As String
        Return Member(Of ErrorProvider)(F, "ErrorProvider1").GetError(Ctl(Of Control)(F, InControl))
    End Function

    ''' <summary>Calls a protected On... method of a control, as the control does on user input.</summary>
    Public Sub InvokeOn(ByVal InControl As Control, ByVal InMethod As String, ByVal InArgs As EventArgs)
        InControl.GetType().GetMethod(InMethod, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {InArgs.GetType()}, Nothing).Invoke(InControl, {InArgs})
    End Sub

    ''' <summary>
    ''' Opens a combo's list by a click on its arrow, then hands it the keys InKeys, each key down
    ''' (and the character of Escape and Return) as Mono's message loop hands them to the focused
    ''' combo (Mono's SendKeys finds no X key for Escape), until a grid's combo ends its edit.
    ''' </summary>
    Public Sub DropDownKeys(ByVal InBox As ComboBox, ByVal ParamArray InKeys() As Keys)
        Dim Arrow As New MouseEventArgs(MouseButtons.Left, 1, InBox.Width - 8, InBox.Height \ 2, 0)
        InBox.Focus()
        InvokeOn(InBox, "OnMouseDown", Arrow)
        InvokeOn(InBox, "OnMouseUp", Arrow)
        Assert.True(InBox.DroppedDown)
        For Each K As Keys In InKeys
            For Each Msg As Message In {Message.Create(InBox.Handle, &H100, New IntPtr(K), IntPtr.Zero), Message.Create(InBox.Handle, &H102, New IntPtr(K), IntPtr.Zero)}.Take(If(K = Keys.Escape OrElse K = Keys.Return, 2, 1))
                If InBox.IsDisposed Then Exit For
                If InBox.PreProcessControlMessage(Msg) <> PreProcessControlState.MessageProcessed Then GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(InBox, {Msg})
            Next
        Next
        Assert.False(Not InBox.IsDisposed AndAlso InBox.DroppedDown)
    End Sub

    Public Sub Key(ByVal InControl As Control, ByVal InKey As Keys)
        InvokeOn(InControl, "OnKeyDown", New KeyEventArgs(InKey))
    End Sub

    ''' <summary>
    ''' Runs InAction while a timer answers the modal windows it opens: a message box is closed with
    ''' InReply and its text returned; any other window is handed to InDialog, which closes it.
    ''' </summary>
    Public Function Answer(ByVal InAction As Action, Optional ByVal InReply As DialogResult = DialogResult.OK, Optional ByVal InDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim Messages As New List(Of String)
        Dim Known As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim Ticker As New Timer With {.Interval = 50}
        AddHandler Ticker.Tick,
            Sub()
                For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Known.Contains(F) OrElse Not F.Visible OrElse Not F.Modal Then Continue For
                    Known.Add(F)
                    Dim Text As FieldInfo = F.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    If Text IsNot Nothing Then
                        Messages.Add(CStr(Text.GetValue(F)))
                        F.DialogResult = InReply
                    ElseIf InDialog IsNot Nothing Then
                        InDialog(F)
                    Else
                        F.Close()
                    End If
                Next
            End Sub
        Ticker.Start()
        Try
            InAction()
        Finally
            Ticker.Dispose()
        End Try
        Return Messages
    End Function
End Module
