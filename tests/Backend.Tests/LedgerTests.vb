Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms
Imports ZalnoTia

''' <summary>
''' The general ledger jobs (009) through their screens as the back office opens them after the
''' administrator's login, driven through their controls and toolbar; then the rules they rest on.
''' While a step runs, a timer answers what the screen opens modally (message boxes, dialogs,
''' called screens). Each test makes its own accounts, so the ledger totals it reads are its own.
''' </summary>
<Collection("Server")>
Public Class LedgerTests
    Implements IDisposable

    Private ReadOnly Server As TestServer
    Private ReadOnly SM As IZalnoTia
    Private ReadOnly Main As Backend.FmMain
    Private ReadOnly Login As Backend.FmLogin
    Private ReadOnly Year As Integer = Today.Year
    Private ReadOnly Period As Integer = Today.Month

    Public Sub New(ByVal InServer As TestServer)
        Server = InServer
        SM = InServer.SystemManager
        SM.SetConnectionStr(TestServer.CompanyDB)
        Login = AdminLogin(SM)
        Main = New Backend.FmMain(Login)
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each F As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o IsNot Main AndAlso o IsNot Login).ToList()
            F.Dispose()
        Next
        Main.Dispose()
        Login.Dispose()
    End Sub

#Region "Jobs"

    ' Two currencies with their rates; a currency added from the vendor screen's "..." reaches its
    ' list (the same table object).
    <Fact>
    Public Sub MaintainCurrencies()
        Dim Code As String = "C" & SM.GetKey("TESTGL")
        Dim F As StdDBForm = Open("Currency Setting")
        For Each Suffix As String In {"A", "B"}
            Click(F, "tsbtnNew")
            Ctl(Of TextBox)(F, "CURR_CODETextBox").Text = Code & Suffix
            Ctl(Of TextBox)(F, "CURR_NAMETextBox").Text = "Dollar " & Suffix
            Ctl(Of TextBox)(F, "CURR_RATETextBox").Text = If(Suffix = "A", "3.25", "4.5")
            Save(F)
        Next
        Assert.Equal(3.25D, CDec(Scalar("SELECT CURR_RATE FROM MST_CURRENCY WHERE CURR_CODE = @P", Code & "A")))
        Assert.Equal("Dollar B", Scalar("SELECT CURR_NAME FROM MST_CURRENCY WHERE CURR_CODE = @P", Code & "B"))

        Dim Vendor As StdDBForm = Open("CSAccPayable", "Vendor Settings")
        Dim Currencies As DataTable = Vendor.Dataset.Tables("MST_CURRENCY")
        Answer(Sub() InvokeOn(Ctl(Of Button)(Vendor, "btnCurrency"), "OnClick", EventArgs.Empty),
               InDialog:=Sub(D)
                             Click(D, "tsbtnNew")
                             Ctl(Of TextBox)(D, "CURR_CODETextBox").Text = Code & "C"
                             Ctl(Of TextBox)(D, "CURR_RATETextBox").Text = "2"
                             Save(CType(D, StdDBForm))
                             D.Close()
                         End Sub)
        Assert.Same(Currencies, Vendor.Dataset.Tables("MST_CURRENCY"))
        Assert.Equal(1, Currencies.Select("CURR_CODE = '" & Code & "C'").Length)
    End Sub

    ' Two accounts of different types; an account added from the tax screen reaches its list.
    <Fact>
    Public Sub MaintainAccounts()
        Dim Code As String = "A" & SM.GetKey("TESTGL")
        Dim F As StdDBForm = Open("Account Setting")
        For Each Kind As Byte In {CByte(2), CByte(7)}
            Click(F, "tsbtnNew")
            Ctl(Of TextBox)(F, "ACC_CODETextBox").Text = Code & Kind
            Ctl(Of TextBox)(F, "ACC_NAMETextBox").Text = "Account " & Kind
            Ctl(Of ComboBox)(F, "ACC_TYPEComboBox").SelectedValue = Kind
            Save(F)
        Next
        Dim Row As DataRow = Query("SELECT * FROM MST_ACCOUNT WHERE ACC_CODE = @P", Code & "7").Rows(0)
        Assert.Equal(7, CInt(Row("ACC_TYPE")))
        Assert.Equal("Account 7", Row("ACC_NAME"))
        Assert.True(CBool(Row("IS_ACTIVE")))
        Assert.Equal(2, CInt(Scalar("SELECT ACC_TYPE FROM MST_ACCOUNT WHERE ACC_CODE = @P", Code & "2")))

        Dim Tax As StdDBForm = Open("CSAccReceivable", "Tax Setup")
        Answer(Sub() InvokeOn(Ctl(Of Button)(Tax, "btnTax"), "OnClick", EventArgs.Empty),
               InDialog:=Sub(D)
                             Click(D, "tsbtnNew")
                             Ctl(Of TextBox)(D, "ACC_CODETextBox").Text = Code & "4"
                             Ctl(Of TextBox)(D, "ACC_NAMETextBox").Text = "Tax payable"
                             Ctl(Of ComboBox)(D, "ACC_TYPEComboBox").SelectedValue = CByte(4)
                             Save(CType(D, StdDBForm))
                             D.Close()
                         End Sub)
        Assert.Equal(1, Tax.Dataset.Tables("MST_ACCOUNT").Select("ACC_CODE = '" & Code & "4'").Length)
    End Sub

    ' Two banks on their ledger accounts; a bank added from the cheque screen's "..." reaches its list.
    <Fact>
    Public Sub MaintainBanks()
        Dim Account As String = NewAccount(2)
        Dim Code As String = "B" & SM.GetKey("TESTGL")
        Dim F As StdDBForm = Open("Bank Setting")
        For Each Suffix As String In {"A", "B"}
            Click(F, "tsbtnNew")
            Ctl(Of TextBox)(F, "BANK_CODETextBox").Text = Code & Suffix
            Ctl(Of TextBox)(F, "BANK_NAMETextBox").Text = "Bank " & Suffix
            Ctl(Of ComboBox)(F, "ACC_CODEComboBox").SelectedValue = Account
            Save(F)
        Next
        Assert.Equal(Account, Scalar("SELECT ACC_CODE FROM MST_BANK WHERE BANK_CODE = @P", Code & "B"))
        Assert.Equal("Bank A", Scalar("SELECT BANK_NAME FROM MST_BANK WHERE BANK_CODE = @P", Code & "A"))

        Dim Cheque As StdDBForm = Open("CSAccPayable", "Cheque Payment")
        Answer(Sub() InvokeOn(Ctl(Of Button)(Cheque, "BtnBank"), "OnClick", EventArgs.Empty),
               InDialog:=Sub(D)
                             Click(D, "tsbtnNew")
                             Ctl(Of TextBox)(D, "BANK_CODETextBox").Text = Code & "C"
                             Ctl(Of TextBox)(D, "BANK_NAMETextBox").Text = "Bank C"
                             Save(CType(D, StdDBForm))
                             D.Close()
                         End Sub)
        Assert.Equal(1, Cheque.Dataset.Tables("MST_BANK").Select("BANK_CODE = '" & Code & "C'").Length)
    End Sub

    ' A journal in a foreign currency with a debit and two credit lines typed into its grid: stored
    ' with its amount, and posted to the ledger at the journal's rate; its second line changed
    ' through Edit, the total boxes following at once, then a second journal entered through New in
    ' the same window; a third with its grid sorted by a click on the Account# header, where a line
    ' typed into the new-row line takes its place as it is left (its default account's before the
    ' last line; its typed one's after it).
    <Fact>
    Public Sub EnterGeneralJournal()
        Dim Expense As String = NewAccount(7), Payable As String = NewAccount(4)
        Dim Before As String = NewAccount(4, "Y"), After As String = NewAccount(7, "Z")
        Dim Currency As String = NewCurrency(2D)
        Dim F As StdDBForm = Open("General Journal")
        Dim No As Integer = NewJournal(F)
        Choose(Ctl(Of ComboBox)(F, "CURR_CODEComboBox"), Currency)
        Assert.Equal(2D, CDec(Ctl(Of TextBox)(F, "CURR_RATETextBox").Text))
        AddLine(F, Expense, 150D)
        AddLine(F, Payable, -100D)
        Dim Credit As DataRowView = AddLine(F, Payable, Nothing)
        Assert.Equal(-50D, CDec(Credit("ACC_AMT")))
        Save(F)
        Dim Row As DataRow = Query("SELECT * FROM TRN_GNLJNL WHERE GNLJNLNO = @P", No).Rows(0)
        Assert.Equal("GJ" & No, Row("JNL_CODE"))
        Assert.Equal(150D, CDec(Row("JNL_AMT")))
        Assert.Equal(Currency, Row("CURR_CODE"))
        Assert.Equal(3, CInt(Scalar("SELECT COUNT(*) FROM TRN_GNLJNLD WHERE GNLJNLNO = @P", No)))
        Dim Posted As Dictionary(Of String, Decimal) = Ledger(No)
        Assert.Equal(300D, Posted(Expense))
        Assert.Equal(-300D, Posted(Payable))

        Click(F, "tsbtnEdit")
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_GNLJNLDDataGridView")
        Assert.Empty(Answer(Sub() GridTyping.EditCell(Grid, 1, "ACC_AMT", "-120")))
        Assert.Equal(170D, CDec(Ctl(Of TextBox)(F, "TOTAL_CREDITTextBox").Text))
        Assert.Equal(20D, CDec(Ctl(Of TextBox)(F, "TOTAL_DIFFTextBox").Text))
        ' Line 3's amount is left by a click into a header box.
        Assert.Empty(Answer(Sub()
                                GridTyping.ClickCell(Grid, 2, "ACC_AMT")
                                GridTyping.Press(Grid, "-30")
                                Ctl(Of TextBox)(F, "JNL_DESCTextBox").Focus()
                                Application.DoEvents()
                            End Sub))
        Save(F)
        Assert.Equal("-120|-30|150", String.Join("|", Query("SELECT ACC_AMT FROM TRN_GNLJNLD WHERE GNLJNLNO = @P ORDER BY ACC_AMT", No).Rows.Cast(Of DataRow)().Select(Function(r) CDec(r(0)).ToString("0"))))

        ' The second: a new line whose account cell is clicked again (its edit) and left by a click
        ' on line 1 with nothing typed (the grid's mouse handling alone: ClickCell's window activation
        ' would leave the grid first) goes; a new line whose account is typed as it shows it (the
        ' balancing line), saved at once, is stored.
        Dim Second As Integer = NewJournal(F)
        AddLine(F, Expense, 10D)
        Dim Added As Integer = Grid.NewRowIndex
        GridTyping.ClickCell(Grid, Added, "ACC_CODE")
        GridTyping.ClickCell(Grid, Added, "ACC_CODE")
        Assert.True(Grid.IsCurrentCellInEditMode)
        GridTyping.MouseClick(Grid, Column(Grid, "ACC_MEMO").Index, 0)
        Application.DoEvents()
        Assert.Equal(1, Grid.NewRowIndex)
        GridTyping.ClickCell(Grid, Grid.NewRowIndex, "ACC_CODE")
        Dim Shown As String = CStr(Grid.CurrentCell.Value)
        GridTyping.Press(Grid, Shown)
        Save(F)
        Assert.Equal(Expense & " 10|" & Shown & " -10", String.Join("|", Query("SELECT ACC_CODE, ACC_AMT FROM TRN_GNLJNLD WHERE GNLJNLNO = @P ORDER BY ACC_AMT DESC", Second).Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & CDec(r(1)).ToString("0"))))
        Dim Journals As BindingSource = Member(Of BindingSource)(F, "TRN_GNLJNLBindingSource")
        Journals.Position = Journals.Find("GNLJNLNO", No)
        Assert.Equal("150|-120|-30", String.Join("|", Grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CDec(r.Cells(Column(Grid, "ACC_AMT").Index).Value).ToString("0"))))

        Dim Third As Integer = NewJournal(F)
        AddLine(F, Expense, 10D)
        AddLine(F, Before, Nothing)
        GridTyping.ClickCell(Grid, -1, "ACC_CODE")
        Assert.Empty(Answer(Sub()
                                GridTyping.ClickCell(Grid, Grid.NewRowIndex, "ACC_CODE")
                                GridTyping.Press(Grid, After)
                                GridTyping.Press(Grid, "{TAB}")
                                GridTyping.ClickCell(Grid, 1, "ACC_MEMO")
                                ' A new line's account in its edit (F2), nothing typed, left by a click into a header box: the line goes.
                                GridTyping.ClickCell(Grid, Grid.NewRowIndex, "ACC_CODE")
                                Key(Grid, Keys.F2)
                                Ctl(Of TextBox)(F, "JNL_DESCTextBox").Focus()
                                Application.DoEvents()
                            End Sub))
        Save(F)
        Assert.Equal(Expense & " 10|" & After & " 0|" & Before & " -10", String.Join("|", Query("SELECT ACC_CODE, ACC_AMT FROM TRN_GNLJNLD WHERE GNLJNLNO = @P ORDER BY ACC_AMT DESC, ACC_CODE", Third).Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & CDec(r(1)).ToString("0"))))
        Assert.Equal({Expense, Before, After}, Grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(Column(Grid, "ACC_CODE").Index).Value)).ToArray())
    End Sub

    ' The history of the last four years: the filter keeps one account's rows, and a journal's
    ' row opens the journal.
    <Fact>
    Public Sub InquireAccountHistory()
        Dim Expense As String = NewAccount(7), Payable As String = NewAccount(4)
        Dim No As Integer = SaveJournal(Today, Expense, 80D, Payable)
        SaveJournal(Today, NewAccount(7), 5D, Payable)
        Dim F As StdDBForm = Open("Account History")
        Dim Rows As BindingSource = Member(Of BindingSource)(F, "TRN_ACCHISTORYBindingSource")
        Assert.Equal(3, Rows.Cast(Of DataRowView)().Count(Function(r) CStr(r("ACC_CODE")) = Payable OrElse CStr(r("TRAN_CODE")) = "GJ" & No))
        Dim Years As String = ""
        Answer(Sub() Member(Of ToolStripMenuItem)(F, "FilterToolStripMenuItem").PerformClick(),
               InDialog:=Sub(D)
                             Years = Ctl(Of NumericUpDown)(D, "FrYear").Value & "-" & Ctl(Of NumericUpDown)(D, "ToYear").Value
                             Ctl(Of ComboBox)(D, "AccType").SelectedValue = "7"
                             Ctl(Of ComboBox)(D, "Account").SelectedValue = Expense
                             Ctl(Of Button)(D, "OK_Button").PerformClick()
                         End Sub)
        Assert.Equal((Year - 3) & "-" & Year, Years)
        Assert.Equal(1, Rows.Count)
        Assert.Equal(80D, CDec(CType(Rows(0), DataRowView)("ACC_AMT")))
        Assert.Equal("Ledger " & Expense, Ctl(Of DataGridView)(F, "TRN_ACCHISTORYDataGridView").Rows(0).Cells("Column1").FormattedValue)
        Dim Opened As Object = Nothing
        Answer(Sub() InvokeOn(Ctl(Of DataGridView)(F, "TRN_ACCHISTORYDataGridView"), "OnDoubleClick", EventArgs.Empty),
               InDialog:=Sub(Journal)
                             Opened = CType(Member(Of BindingSource)(Journal, "TRN_GNLJNLBindingSource").Current, DataRowView)("GNLJNLNO")
                             Journal.Close()
                         End Sub)
        Assert.Equal(No, CInt(Opened))
    End Sub

    ' An account's period totals after two journals, the filter by type, and the account's
    ' history opened from its row.
    <Fact>
    Public Sub InquireAccountPeriodTotals()
        Dim Expense As String = NewAccount(7), Payable As String = NewAccount(4)
        SaveJournal(Today, Expense, 60D, Payable)
        SaveJournal(Today, Expense, 15D, Payable)
        Dim F As StdDBForm = Open("Account Period Total")
        Dim Totals As BindingSource = Member(Of BindingSource)(F, "TRN_ACCPERIODBindingSource")
        Answer(Sub() Member(Of ToolStripMenuItem)(F, "FilterToolStripMenuItem").PerformClick(),
               InDialog:=Sub(D)
                             Ctl(Of ComboBox)(D, "AccType").SelectedValue = "7"
                             Ctl(Of Button)(D, "OK_Button").PerformClick()
                         End Sub)
        Assert.All(Totals.Cast(Of DataRowView)(), Sub(r) Assert.Equal(7, CInt(r("ACC_TYPE"))))
        Totals.Position = Totals.Find("ACC_CODE", Expense)
        Dim Row As DataRowView = CType(Totals.Current, DataRowView)
        Assert.Equal("Ledger " & Expense, Ctl(Of DataGridView)(F, "TRN_ACCPERIODDataGridView").Rows(Totals.Position).Cells("Column1").FormattedValue)
        Assert.Equal(75D, CDec(Row("ACC_PERIOD" & Period.ToString("00"))))
        Assert.Equal(75D, CDec(Row("ACC_TOTAL")))
        Dim Shown As New List(Of String)
        Answer(Sub() InvokeOn(Ctl(Of DataGridView)(F, "TRN_ACCPERIODDataGridView"), "OnDoubleClick", EventArgs.Empty),
               InDialog:=Sub(History)
                             Shown.AddRange(Member(Of BindingSource)(History, "TRN_ACCHISTORYBindingSource").Cast(Of DataRowView)().Select(Function(r) CStr(r("ACC_CODE")) & CDec(r("ACC_AMT")).ToString("0")))
                             History.Close()
                         End Sub)
        Assert.Equal(New String() {Expense & "15", Expense & "60"}, Shown.OrderBy(Function(s) s).ToArray())
    End Sub

    ' The yearly budget of an account, opening and one month.
    <Fact>
    Public Sub EnterYearlyBudget()
        Dim Account As String = NewAccount(6)
        Dim F As StdDBForm = Open("Yearly Budget")
        Assert.Contains("(" & Year & ")", F.Text)
        Click(F, "tsbtnEdit")
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_ACCPERIODDataGridView")
        Dim Rows As BindingSource = Member(Of BindingSource)(F, "TRN_ACCPERIODBindingSource")
        Dim Index As Integer = Rows.Find("ACC_CODE", Account)
        EditCell(Grid, Index, "BDG_OPENING", "1000")
        EditCell(Grid, Index, "BDG_PERIOD03", "250")
        Save(F)
        Dim Row As DataRow = Query("SELECT * FROM TRN_ACCPERIOD WHERE ACC_CODE = @P", Account).Rows(0)
        Assert.Equal(Year, CInt(Row("ACC_YEAR")))
        Assert.Equal(1000D, CDec(Row("BDG_OPENING")))
        Assert.Equal(250D, CDec(Row("BDG_PERIOD03")))
    End Sub

    ' A bank reconciliation of the business month: the cleared rows ticked and a closing amount
    ' that agrees; the ticks are stored on the ledger rows.
    <Fact>
    Public Sub ReconcileBank()
        Dim Bank As Bank = NewBank()
        Dim Other As String = NewAccount(6)
        SaveJournal(Today, Bank.Account, 300D, Other)
        SaveJournal(Today, Other, 120D, Bank.Account)
        SaveJournal(Today, Bank.Account, 40D, Other)
        Dim F As StdDBForm = Open("Bank Reconciliation")
        Dim No As Integer = NewReconciliation(F, Bank, Period)
        Assert.Equal(0D, OpenAmount(F))
        Dim Rows As BindingSource = Member(Of BindingSource)(F, "TRN_ACCHISTORYBindingSource")
        Assert.Equal(3, Rows.Count)
        Tick(F, 300D)
        Tick(F, -120D)
        Ctl(Of TextBox)(F, "CLOSE_AMTTextBox").Text = "180"
        Save(F)
        Dim Row As DataRow = Query("SELECT * FROM TRN_RECON WHERE RECONNO = @P", No).Rows(0)
        Assert.Equal(Bank.No, CInt(Row("BANKNO")))
        Assert.Equal(Period, CInt(Row("ACC_MONTH")))
        Assert.Equal(180D, CDec(Row("CLOSE_AMT")))
        ' Reopened, the reconciliation shows its lines, month and total.
        F.Close()
        F = Open("Bank Reconciliation")
        Dim Saved As BindingSource = Member(Of BindingSource)(F, "TRN_RECONBindingSource")
        Saved.Position = Saved.Find("RECONNO", No)
        Settle()
        Assert.Equal(3, Member(Of BindingSource)(F, "TRN_ACCHISTORYBindingSource").Count)
        Assert.Equal(Period, CInt(Ctl(Of NumericUpDown)(F, "ACC_MONTHNumericUpDown").Value))
        Assert.Equal(180D, CDec(CType(Saved.Current, DataRowView)("TOTAL_RECON")))
        Assert.Equal(180D, CDec(Ctl(Of Label)(F, "TOTAL_RECONLabel1").Text))
        Assert.Equal(New String() {"-120True", "300True", "40False"},
                     Query("SELECT ACC_AMT, RECONCILED FROM TRN_ACCHISTORY WHERE ACC_CODE = @P", Bank.Account).Rows.Cast(Of DataRow)() _
                     .Select(Function(r) CDec(r("ACC_AMT")).ToString("0") & CBool(r("RECONCILED"))).OrderBy(Function(s) s).ToArray())
    End Sub

    ' A balance sheet template with a detail line (typed into the new template's new-row line) over
    ' an account range and a total line that the detail adds into; then copied as a new template.
    <Fact>
    Public Sub MaintainReportTemplates()
        Dim Name As String = "BS" & SM.GetKey("TESTGL")
        Dim F As StdDBForm = Open("Financial Report Template")
        Click(F, "tsbtnNew")
        Ctl(Of TextBox)(F, "ACCRPT_NAMETextBox").Text = Name
        Dim Lines As DataGridView = Ctl(Of DataGridView)(F, "MST_ACCREPORTDDataGridView")
        TypeTemplateLine(F, "Current assets", "1", "Detail", "Accounts Receivable", "Accounts Receivable")
        Assert.Equal("Detail", Lines.Rows(0).Cells("DataGridViewTextBoxColumn7").FormattedValue)
        ' Its To account picked in the drop-down its arrow opens, by Down and Return: Return closes the list with the pick, the grid on the line.
        Dim Ranges As DataGridView = Ctl(Of DataGridView)(F, "MST_ACCREPORTDDDataGridView")
        GridTyping.ClickCell(Ranges, 0, "TOACC")
        DropDownKeys(CType(Ranges.EditingControl, ComboBox), Keys.Down, Keys.Return)
        Assert.Equal({"0", "2", "False", "Accounts Payable"}, {CStr(Ranges.CurrentCellAddress.Y), CStr(Ranges.Rows.Count), CStr(TryCast(Ranges.EditingControl, ComboBox)?.DroppedDown), Ranges.EditingControl?.Text})
        Dim Total As DataRowView = TypeTemplateLine(F, "Total assets", "10", "Total")
        Assert.Equal("TOTAL", Total("RPTTYPE_CODE"))
        Save(F)
        ' New after a Save in the same window: its lines keep the ranges picked.
        Click(F, "tsbtnNew")
        Ctl(Of TextBox)(F, "ACCRPT_NAMETextBox").Text = Name & "B"
        TypeTemplateLine(F, "Sales", "1", "Detail", "Sales", "Sales")
        TypeTemplateLine(F, "Discounts", "2", "Detail", "Discount Received", "Discount Allowed")
        ' A range line entered by a click and left untouched is not stored by an edit in the lines grid.
        GridTyping.ClickCell(Ctl(Of DataGridView)(F, "MST_ACCREPORTDDDataGridView"), 1, "FRACC")
        GridTyping.EditCell(Lines, 1, "SORTORDER", "20")
        Save(F)
        Assert.Equal(New String() {"6100 6100", "6200 7200"}, Query("SELECT D.FRACC, D.TOACC FROM MST_ACCREPORTDD D INNER JOIN MST_ACCREPORTD L ON D.ACCRPTDNO = L.ACCRPTDNO INNER JOIN MST_ACCREPORT R ON L.ACCRPTNO = R.ACCRPTNO WHERE R.ACCRPT_NAME = @P ORDER BY L.SORTORDER", Name & "B").Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & r(1)).ToArray())
        ' Edit, a third line, line 3 clicked, line 1 deleted by its row header and Delete: the grid and the
        ' ranges shown then, and a range typed there, are line 2's.
        Click(F, "tsbtnEdit")
        TypeTemplateLine(F, "Other", "3", "Detail", "Discount Allowed", "Discount Allowed")
        GridTyping.ClickCell(Lines, 2, "PRINTDESC")
        GridTyping.MouseClick(Lines, -1, 0)
        Assert.Equal("6100 6100", Ranges.Rows(0).Cells(0).Value & " " & Ranges.Rows(0).Cells(1).Value)
        Key(Lines, Keys.Delete)
        Application.DoEvents()
        Assert.Equal({"Discounts", "6200 7200"}, {CStr(Lines.CurrentRow.Cells("DataGridViewTextBoxColumn6").Value), Ranges.Rows(0).Cells(0).Value & " " & Ranges.Rows(0).Cells(1).Value})
        GridTyping.TypeLine(Ranges, "FRACC", "Accounts Payable", "TOACC", "Accounts Payable")
        Save(F)
        Assert.Equal(New String() {"Discounts 6200 7200", "Other 7200 7200", "Discounts 4100 4100"}, Query("SELECT L.PRINTDESC, D.FRACC, D.TOACC FROM MST_ACCREPORTD L INNER JOIN MST_ACCREPORTDD D ON D.ACCRPTDNO = L.ACCRPTDNO INNER JOIN MST_ACCREPORT R ON L.ACCRPTNO = R.ACCRPTNO WHERE R.ACCRPT_NAME = @P ORDER BY D.ACCRPTDDNO", Name & "B").Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & r(1) & " " & r(2)).ToArray())
        ' The last line deleted so: the grid and its list stand on the line above, and no line is added.
        Click(F, "tsbtnEdit")
        GridTyping.MouseClick(Lines, -1, 1)
        Key(Lines, Keys.Delete)
        Application.DoEvents()
        Assert.Equal({"Discounts", "Discounts", "2"}, {CStr(Lines.CurrentRow.Cells("DataGridViewTextBoxColumn6").Value), CStr(CType(Member(Of BindingSource)(F, "MST_ACCREPORTDBindingSource").Current, DataRowView)("PRINTDESC")), CStr(Lines.Rows.Count)})
        Click(F, "tsbtnCancel")
        F.Close()
        F = Open("Financial Report Template")
        Dim Templates As BindingSource = Member(Of BindingSource)(F, "MST_ACCREPORTBindingSource")
        Templates.Position = Templates.Find("ACCRPT_NAME", Name)
        Dim Tabs As TabControl = Ctl(Of TabControl)(F, "TabControl")
        Tabs.SelectedTab = Tabs.TabPages("EditPage")
        Lines = Ctl(Of DataGridView)(F, "MST_ACCREPORTDDataGridView")
        Assert.Equal(New String() {"Current assets", "Total assets"}, Enumerable.Range(0, 2).Select(Function(i) CStr(Lines.Rows(i).Cells("DataGridViewTextBoxColumn6").Value)).ToArray())
        ' Its detail's total picked by Return on the total its new line shows, and saved at once.
        Click(F, "tsbtnEdit")
        GridTyping.ClickCell(Lines, 0, "PRINTDESC")
        Dim Totals As DataGridView = Ctl(Of DataGridView)(F, "MST_ACCTOTALDataGridView")
        GridTyping.ClickCell(Totals, Totals.NewRowIndex, "ADDTOTALNO")
        If Totals.EditingControl Is Nothing Then GridTyping.Press(Totals, "{F2}")
        Assert.Equal("Total assets", Totals.EditingControl.Text)
        DropDownKeys(CType(Totals.EditingControl, ComboBox), Keys.Return)
        Save(F)
        Dim No As Integer = CInt(Scalar("SELECT ACCRPTNO FROM MST_ACCREPORT WHERE ACCRPT_NAME = @P", Name))
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM MST_ACCREPORTD WHERE ACCRPTNO = @P", No)))
        Assert.Equal("2100 4100", Query("SELECT D.FRACC, D.TOACC FROM MST_ACCREPORTDD D INNER JOIN MST_ACCREPORTD L ON D.ACCRPTDNO = L.ACCRPTDNO WHERE L.ACCRPTNO = @P", No).Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & r(1)).Single())
        Assert.Equal(CInt(Total("ACCRPTDNO")), CInt(Scalar("SELECT T.ADDTOTALNO FROM MST_ACCTOTAL T INNER JOIN MST_ACCREPORTD L ON T.ACCRPTDNO = L.ACCRPTDNO WHERE L.ACCRPTNO = @P", No)))

        Assert.Contains("New template generated successfully !", Answer(Sub() Ctl(Of Button)(F, "btnCopyNew").PerformClick()))
        Dim Copy As Integer = CInt(Scalar("SELECT ACCRPTNO FROM MST_ACCREPORT WHERE ACCRPT_NAME = @P", Name & "_New"))
        Assert.Equal(New String() {"Current assets DETAIL", "Total assets TOTAL"},
                     Query("SELECT PRINTDESC, RPTTYPE_CODE FROM MST_ACCREPORTD WHERE ACCRPTNO = @P ORDER BY SORTORDER", Copy).Rows.Cast(Of DataRow)() _
                     .Select(Function(r) r(0) & " " & r(1)).ToArray())
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM MST_ACCTOTAL T INNER JOIN MST_ACCREPORTD L ON T.ADDTOTALNO = L.ACCRPTDNO WHERE L.ACCRPTNO = @P", Copy)))

        ' Edit: a range line entered by a click on the new-row line's From cell, deleted by its row
        ' header and Delete, then line 1 the same way; Cancel leaves the template as it was, in browse.
        Templates.Position = Templates.Find("ACCRPT_NAME", Name)
        Click(F, "tsbtnEdit")
        Ranges = Ctl(Of DataGridView)(F, "MST_ACCREPORTDDDataGridView")
        GridTyping.ClickCell(Ranges, Ranges.NewRowIndex, "FRACC")
        For Each Line As Integer In {1, 0}
            GridTyping.MouseClick(Ranges, -1, Line)
            Key(Ranges, Keys.Delete)
            Application.DoEvents()
        Next
        Click(F, "tsbtnCancel")
        Assert.Equal(FormDBStatus.Browse, F.DBStatus)
        Assert.False(F.NeedSave)
        Assert.Equal({"2100", "4100"}, {CStr(Ranges.Rows(0).Cells(0).Value), CStr(Ranges.Rows(0).Cells(1).Value)})
    End Sub

    ' The account history printed: the rows that pass the filter.
    <Fact>
    Public Sub PrintAccountHistory()
        Dim Expense As String = NewAccount(7), Payable As String = NewAccount(4)
        Dim No As Integer = SaveJournal(Today, Expense, 42D, Payable)
        Dim F As StdDBForm = Open("Account History")
        Answer(Sub() Member(Of ToolStripMenuItem)(F, "FilterToolStripMenuItem").PerformClick(),
               InDialog:=Sub(D)
                             Ctl(Of ComboBox)(D, "Account").SelectedValue = Payable
                             Ctl(Of Button)(D, "OK_Button").PerformClick()
                         End Sub)
        Member(Of ToolStripMenuItem)(F, "PrintToolStripMenuItem").PerformClick()
        Dim Report As Form = Application.OpenForms.Cast(Of Form)().Last(Function(r) r.Text = "AccHistoryListing")
        Dim Text As String = Report.Controls(0).Controls.OfType(Of TextBox)().First().Text
        Report.Close()
        Assert.Contains("GJ" & No, Text)
        Assert.Contains(Payable, Text)
        Assert.DoesNotContain(Expense, Text)
    End Sub

#End Region

#Region "Rules"

    ' A journal whose lines do not sum to zero, or that has no line, is refused; balanced, it is
    ' stored. The server refuses an unbalanced journal sent to it.
    <Fact>
    Public Sub JournalMustBalance()
        Dim Expense As String = NewAccount(7), Payable As String = NewAccount(4)
        Dim F As StdDBForm = Open("General Journal")
        Dim No As Integer = NewJournal(F)
        Assert.Contains("General journal must at least have 1 line !", Answer(Sub() Click(F, "tsbtnSave")))
        AddLine(F, Expense, 100D)
        AddLine(F, Payable, -60D)
        Assert.Contains("Debit and credit are not balanced, difference -40.00 !", Answer(Sub() Click(F, "tsbtnSave")))
        Assert.Equal(FormDBStatus.NewData, F.DBStatus)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TRN_GNLJNL WHERE GNLJNLNO = @P", No)))
        EditCell(Ctl(Of DataGridView)(F, "TRN_GNLJNLDDataGridView"), 1, "ACC_AMT", "-100")
        Save(F)
        Assert.Equal(100D, Ledger(No)(Expense))

        Dim ds As New CSGLDataset
        Dim Bad As Integer = SM.GetKey("GNLJNLNO")
        AddRow(ds.TRN_GNLJNL, "GNLJNLNO", Bad, "JNL_CODE", "GJ" & Bad, "JNL_DATE", Today, "JNL_AMT", 10D, "ACC_YEAR", Year, "ACC_PERIOD", Period, "CURR_CODE", "RM", "CURR_RATE", 1D)
        AddRow(ds.TRN_GNLJNLD, "GNLJNLDNO", SM.GetKey("GNLJNLDNO"), "GNLJNLNO", Bad, "ACC_CODE", Expense, "ACC_AMT", 10D)
        Assert.ThrowsAny(Of Exception)(Sub() SM.SaveCSGLDataset(ds))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TRN_GNLJNL WHERE GNLJNLNO = @P", Bad)))
    End Sub

    ' The period totals follow a journal: its period gets the amounts, a change replaces them and
    ' a delete takes them back.
    <Fact>
    Public Sub PeriodTotalsFollowTheJournal()
        Dim Expense As String = NewAccount(7), Payable As String = NewAccount(4)
        Dim No As Integer = SaveJournal(Today, Expense, 70D, Payable)
        Dim Column As String = "ACC_PERIOD" & Period.ToString("00")
        Assert.Equal(70D, CDec(Scalar("SELECT " & Column & " FROM TRN_ACCPERIOD WHERE ACC_CODE = @P", Expense)))
        Assert.Equal(-70D, CDec(Scalar("SELECT " & Column & " FROM TRN_ACCPERIOD WHERE ACC_CODE = @P", Payable)))
        Dim F As StdDBForm = Open("General Journal")
        Dim Journals As BindingSource = Member(Of BindingSource)(F, "TRN_GNLJNLBindingSource")
        Journals.Position = Journals.Find("GNLJNLNO", No)
        Click(F, "tsbtnEdit")
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_GNLJNLDDataGridView")
        EditCell(Grid, 0, "ACC_AMT", "90")
        EditCell(Grid, 1, "ACC_AMT", "-90")
        Save(F)
        Assert.Equal(90D, CDec(Scalar("SELECT " & Column & " FROM TRN_ACCPERIOD WHERE ACC_CODE = @P", Expense)))
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM TRN_ACCHISTORY WHERE TRANTYPE = 'GNLJNL' AND TRAN_NO = @P", No)))
        Journals.Position = Journals.Find("GNLJNLNO", No)
        Click(F, "tsbtnDelete")
        Assert.Equal(0D, CDec(Scalar("SELECT " & Column & " FROM TRN_ACCPERIOD WHERE ACC_CODE = @P", Expense)))
        Assert.Empty(Ledger(No))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TRN_GNLJNLD WHERE GNLJNLNO = @P", No)))
    End Sub

    ' The opening of a month is the year's opening plus the months before it; a closing amount
    ' that the ticked rows do not reach is refused, and a bank has one reconciliation a month.
    ' A month browsed to after a journal changed its opening keeps its stored opening when
    ' another month is saved.
    <Fact>
    Public Sub ReconciliationOpeningAndClosing()
        Dim Bank As Bank = NewBank()
        Dim Other As String = NewAccount(6)
        SaveJournal(New Date(Year, 1, 10), Bank.Account, 500D, Other)
        SaveJournal(New Date(Year, 1, 20), Other, 75D, Bank.Account)
        SaveJournal(New Date(Year, 2, 5), Bank.Account, 60D, Other)
        Dim F As StdDBForm = Open("Bank Reconciliation")
        Dim February As Integer = NewReconciliation(F, Bank, 2)
        Assert.Equal(425D, OpenAmount(F))
        Tick(F, 60D)
        Ctl(Of TextBox)(F, "CLOSE_AMTTextBox").Text = "500"
        Assert.Contains("Reconcile amount is different than Closing Amount !", Answer(Sub() Click(F, "tsbtnSave")))
        Assert.Equal(FormDBStatus.NewData, F.DBStatus)
        Ctl(Of TextBox)(F, "CLOSE_AMTTextBox").Text = "485"
        Save(F)

        ' The month's cleared row is ticked already.
        NewReconciliation(F, Bank, 2)
        Ctl(Of TextBox)(F, "CLOSE_AMTTextBox").Text = "485"
        Assert.Contains("Bank reconciliation for current Year and Month already exists !", Answer(Sub() Click(F, "tsbtnSave")))
        Click(F, "tsbtnCancel")
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TRN_RECON WHERE BANKNO = @P", Bank.No)))

        SaveJournal(New Date(Year, 1, 25), Bank.Account, 100D, Other)
        Dim March As Integer = NewReconciliation(F, Bank, 3)
        Save(F)
        Dim Saved As BindingSource = Member(Of BindingSource)(F, "TRN_RECONBindingSource")
        Saved.Position = Saved.Find("RECONNO", February)
        Settle()
        Assert.Equal(525D, OpenAmount(F))
        Saved.Position = Saved.Find("RECONNO", March)
        Settle()
        Click(F, "tsbtnEdit")
        Save(F)
        Assert.Equal(425D, CDec(Scalar("SELECT OPEN_AMT FROM TRN_RECON WHERE RECONNO = @P", February)))
    End Sub

    ' A template with a name needs a line; a detail line needs an account range; a line that a
    ' total adds into can neither be deleted (by its row header and Delete: the line stays) nor stop
    ' being a total (its type picked in the line's drop-down; another total type passes); a line's
    ' name has at most 40 characters and its print order is a whole number, as is its default 9999
    ' (shown 9,999), left by a click and by keys, also from its edit (a second click) with nothing typed,
    ' and from its edit by a click into the range grid or a box, or by another screen opened from the menu,
    ' also after a click brought the template back from Delivery Order, opened from the menu meanwhile.
    <Fact>
    Public Sub TemplateLineChecks()
        Dim F As StdDBForm = Open("Financial Report Template")
        Click(F, "tsbtnNew")
        Ctl(Of TextBox)(F, "ACCRPT_NAMETextBox").Text = "PL" & SM.GetKey("TESTGL")
        Dim Lines As DataGridView = Ctl(Of DataGridView)(F, "MST_ACCREPORTDDataGridView")
        Assert.Contains("Detail Name required !", Answer(Sub() Validate(Lines)))
        Dim Ranges As DataGridView = Ctl(Of DataGridView)(F, "MST_ACCREPORTDDDataGridView")
        TypeTemplateLine(F, "Sales", "1", "Detail", "Sales", "Sales",
                         Sub() Assert.Contains("Please setup account range to add up for current detail name !", Answer(Sub() Validate(Ranges))))
        Dim Total As DataRowView = TypeTemplateLine(F, "Net", "2", "Total")
        GridTyping.ClickCell(Lines, 0, "PRINTDESC")
        GridTyping.TypeLine(Ctl(Of DataGridView)(F, "MST_ACCTOTALDataGridView"), "ADDTOTALNO", "Net")
        GridTyping.MouseClick(Lines, -1, 1)
        Assert.Contains("Cannot delete row if data exists in "" Add to Total "" !", Answer(Sub() Key(Lines, Keys.Delete)))
        Assert.Same(Total.Row, CType(Lines.Rows(1).DataBoundItem, DataRowView).Row)
        Assert.Contains("Only Type ""Total"" allowed to change if data exists in "" Add to Total "" !", Answer(Sub() GridTyping.PickCombo(Lines, 1, "RPTTYPE_CODE", "Detail")))
        Assert.Equal("TOTAL", Total("RPTTYPE_CODE"))
        ' The refused pick stays in the cell's drop-down, where another type is picked.
        Assert.Empty(Answer(Sub() GridTyping.Press(Lines, "{HOME}{DOWN}{DOWN}{DOWN}{TAB}")))
        Assert.Equal("TOTALR", Total("RPTTYPE_CODE"))
        Dim Checks As New List(Of String)
        For Each Entry As String() In {New String() {"PRINTDESC", New String("x"c, 41)}, New String() {"SORTORDER", "first"}}
            Dim Args As DataGridViewCellValidatingEventArgs = CellValidating(Column(Lines, Entry(0)).Index, 1, Entry(1))
            Checks.AddRange(Answer(Sub() InvokeOn(Lines, "OnCellValidating", Args)))
            Assert.True(Args.Cancel)
        Next
        Assert.Equal(New String() {"Detail Name exceed limit [40] char(s)", "Integer value required !"}, Checks.ToArray())
        Dim Row As Integer = Lines.NewRowIndex
        Assert.Empty(Answer(Sub()
                                Open("CSAccInventory", "Delivery Order")
                                GridTyping.ClickCell(Lines, Row, "PRINTDESC")
                                GridTyping.Press(Lines, "Costs")
                                For Each Leave As Action In {Sub() GridTyping.MouseClick(Lines, Column(Lines, "PRINTDESC").Index, Row), Sub() GridTyping.Press(Lines, "{TAB}")}
                                    For Each InEdit As Boolean In {False, True}
                                        GridTyping.ClickCell(Lines, Row, "SORTORDER")
                                        If InEdit AndAlso Not Lines.IsCurrentCellInEditMode Then GridTyping.ClickCell(Lines, Row, "SORTORDER")
                                        Assert.Equal(InEdit, Lines.IsCurrentCellInEditMode)
                                        Leave()
                                    Next
                                Next
                                For Each Other As Control In {Ranges, Ctl(Of TextBox)(F, "ACCRPT_NAMETextBox"), Main}
                                    GridTyping.ClickCell(Lines, Row, "SORTORDER")
                                    If Not Lines.IsCurrentCellInEditMode Then GridTyping.ClickCell(Lines, Row, "SORTORDER")
                                    Assert.True(Lines.IsCurrentCellInEditMode)
                                    If Other Is Main Then Open("Account Setting") : Continue For
                                    Other.Focus()
                                    If Other Is Ranges Then GridTyping.MouseClick(Ranges, Column(Ranges, "FRACC").Index, Ranges.NewRowIndex) : Assert.Equal("FRACC", Ranges.CurrentCell.OwningColumn.DataPropertyName)
                                    Application.DoEvents()
                                    Assert.True(Other.ContainsFocus)
                                Next
                            End Sub))
        Assert.Equal(9999, CInt(CType(Lines.Rows(Row).DataBoundItem, DataRowView)("SORTORDER")))
        ' Sales by its row header and Net too, as a Shift+click on its row header selects it, Delete: Net alone refused, once.
        GridTyping.MouseClick(Lines, -1, 0)
        Lines.Rows(1).Selected = True
        Assert.Equal({"Cannot delete row if data exists in "" Add to Total "" !"}, Answer(Sub() Key(Lines, Keys.Delete)))
        Assert.Same(Total.Row, CType(Lines.Rows(0).DataBoundItem, DataRowView).Row)
        Click(F, "tsbtnCancel")
    End Sub

    ' Masters in use are not deleted and keep their codes, unused ones are deleted; a code is
    ' required and unique.
    <Fact>
    Public Sub MastersInUseAreKept()
        Dim Bank As Bank = NewBank()
        Dim Used As String = NewCurrency(1.5D)
        SM.LoadCSAccPayableDataset()
        Dim Pay As CSAccPayableDataset = SM.GetCSAccPayableDataset()
        AddRow(Pay.MST_VENDOR, "VENDOR_CODE", "V" & Used, "VENDOR_NAME", "Vendor " & Used, "CURR_CODE", Used)
        SM.SaveCSAccPayableMasterDataset(Pay)
        SaveRecon(Bank)
        For Each Check As String() In {New String() {"Currency Setting", "MST_CURRENCYBindingSource", "CURR_CODE", Used, "Cannot delete currency if it is used by the company, vendors, customers or transactions !"},
                                        New String() {"Account Setting", "MST_ACCOUNTBindingSource", "ACC_CODE", Bank.Account, "Cannot delete account if transactions, the company, banks, taxes or items use it !"},
                                        New String() {"Bank Setting", "MST_BANKBindingSource", "BANK_CODE", Bank.Code, "Cannot delete bank if cheques, payments or reconciliations use it !"}}
            Dim F As StdDBForm = Open(Check(0))
            Dim List As BindingSource = Member(Of BindingSource)(F, Check(1))
            List.Position = List.Find(Check(2), Check(3))
            Assert.Contains(Check(4), Answer(Sub() Click(F, "tsbtnDelete")))
            Assert.Equal(FormDBStatus.Browse, F.DBStatus)
            If Check(2) <> "BANK_CODE" Then
                Click(F, "tsbtnEdit")
                Assert.False(Ctl(Of TextBox)(F, Check(2) & "TextBox").Enabled)
                Click(F, "tsbtnCancel")
            End If
        Next
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM MST_ACCOUNT WHERE ACC_CODE = @P", Bank.Account)))

        Dim Accounts As StdDBForm = Open("Account Setting")
        Click(Accounts, "tsbtnNew")
        Ctl(Of TextBox)(Accounts, "ACC_CODETextBox").Text = Bank.Account
        Ctl(Of TextBox)(Accounts, "ACC_NAMETextBox").Text = "Twin"
        Click(Accounts, "tsbtnSave")
        Assert.Equal("Account# already exists !", ErrorOf(Accounts, "ACC_CODETextBox"))
        Ctl(Of TextBox)(Accounts, "ACC_CODETextBox").Text = ""
        Click(Accounts, "tsbtnSave")
        Assert.Equal("Account# required !", ErrorOf(Accounts, "ACC_CODETextBox"))
        Assert.Equal(FormDBStatus.NewData, Accounts.DBStatus)
        Click(Accounts, "tsbtnCancel")

        For Each Unused As String() In {New String() {"Currency Setting", "MST_CURRENCY", "CURR_CODE", NewCurrency(1D)},
                                        New String() {"Account Setting", "MST_ACCOUNT", "ACC_CODE", NewAccount(7)}}
            Dim F As StdDBForm = Open(Unused(0))
            Dim Rows As BindingSource = Member(Of BindingSource)(F, Unused(1) & "BindingSource")
            Rows.Position = Rows.Find(Unused(2), Unused(3))
            Click(F, "tsbtnDelete")
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM " & Unused(1) & " WHERE " & Unused(2) & " = @P", Unused(3))))
        Next
    End Sub

#End Region

#Region "Screens"

    ''' <summary>Opens the screen of the menu entry InTitle of the module InModule as the back office does.</summary>
    Private Function Open(ByVal InModule As String, ByVal InTitle As String) As StdDBForm
        Dim Entry As ToolStripItem = CType(Main.Controls("MenuStrip1"), MenuStrip).Items.OfType(Of ToolStripMenuItem)() _
            .First(Function(m) m.Text = InModule).DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = InTitle)
        Entry.PerformClick()
        Application.DoEvents()
        Return CType(Main.MdiChildren.Last(), StdDBForm)
    End Function

    Private Function Open(ByVal InTitle As String) As StdDBForm
        Return Open("IxveRio", InTitle)
    End Function

    ''' <summary>Picks InValue in a combo box as the user does: enter it, choose, leave it.</summary>
    Private Shared Sub Choose(ByVal InBox As ComboBox, ByVal InValue As Object)
        InvokeOn(InBox, "OnEnter", EventArgs.Empty)
        InBox.SelectedValue = InValue
        InvokeOn(InBox, "OnValidating", New System.ComponentModel.CancelEventArgs)
        InvokeOn(InBox, "OnValidated", EventArgs.Empty)
    End Sub

    ''' <summary>Saves and expects the screen back in browse.</summary>
    Private Shared Sub Save(ByVal F As StdDBForm)
        Dim Messages As List(Of String) = Answer(Sub() Click(F, "tsbtnSave"))
        Assert.True(F.DBStatus = FormDBStatus.Browse, F.Text & " not saved: " & String.Join(" | ", Messages))
    End Sub

    ''' <summary>New on the general journal with a journal number; returns the journal's key.</summary>
    Private Shared Function NewJournal(ByVal F As StdDBForm) As Integer
        Click(F, "tsbtnNew")
        Dim No As Integer = CInt(CType(Member(Of BindingSource)(F, "TRN_GNLJNLBindingSource").Current, DataRowView)("GNLJNLNO"))
        Ctl(Of TextBox)(F, "JNL_CODETextBox").Text = "GJ" & No
        Ctl(Of TextBox)(F, "JNL_DESCTextBox").Text = "Journal " & No
        Return No
    End Function

    ''' <summary>Types a journal line into the grid's new-row line: the account and (unless Nothing) the amount.</summary>
    Private Shared Function AddLine(ByVal F As Form, ByVal InAccount As String, ByVal InAmount As Decimal?) As DataRowView
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_GNLJNLDDataGridView")
        Dim Row As Integer
        Dim Messages As List(Of String) = Answer(Sub() Row = If(InAmount.HasValue, TypeLine(Grid, "ACC_CODE", InAccount, "ACC_AMT", InAmount.Value.ToString()), TypeLine(Grid, "ACC_CODE", InAccount)))
        Assert.Empty(Messages)
        Return CType(Grid.Rows(Row).DataBoundItem, DataRowView)
    End Function

    ''' <summary>
    ''' A report template line typed into the lines grid's new-row line as a person does: its name;
    ''' a detail line's account range (From InFrom To InTo, after InOnRanges) picked into the range
    ''' grid's new-row line, as a detail line leaves that grid only with a range; its print order;
    ''' its type picked.
    ''' </summary>
    Private Shared Function TypeTemplateLine(ByVal F As Form, ByVal InName As String, ByVal InOrder As String, ByVal InType As String,
                                             Optional ByVal InFrom As String = Nothing, Optional ByVal InTo As String = Nothing, Optional ByVal InOnRanges As Action = Nothing) As DataRowView
        Dim Lines As DataGridView = Ctl(Of DataGridView)(F, "MST_ACCREPORTDDataGridView")
        Dim Row As Integer = Lines.NewRowIndex
        Dim Messages As List(Of String) = Answer(Sub()
                                                     GridTyping.ClickCell(Lines, Row, "PRINTDESC")
                                                     GridTyping.Press(Lines, InName)
                                                 End Sub)
        If InFrom IsNot Nothing Then
            If InOnRanges IsNot Nothing Then InOnRanges()
            Messages.AddRange(Answer(Sub() GridTyping.TypeLine(Ctl(Of DataGridView)(F, "MST_ACCREPORTDDDataGridView"), "FRACC", InFrom, "TOACC", InTo)))
        End If
        Messages.AddRange(Answer(Sub()
                                     GridTyping.ClickCell(Lines, Row, "SORTORDER")
                                     GridTyping.Press(Lines, InOrder)
                                     GridTyping.PickCombo(Lines, Row, "RPTTYPE_CODE", InType)
                                 End Sub))
        Assert.Empty(Messages)
        Return CType(Lines.Rows(Row).DataBoundItem, DataRowView)
    End Function

    Private Shared Sub EditCell(ByVal Grid As DataGridView, ByVal InRow As Integer, ByVal InProperty As String, ByVal InText As String)
        Grid.CurrentCell = Grid.Rows(InRow).Cells(Column(Grid, InProperty).Index)
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = InText
        Grid.EndEdit()
    End Sub

    Private Shared Function Column(ByVal Grid As DataGridView, ByVal InProperty As String) As DataGridViewColumn
        Return Grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = InProperty)
    End Function

    Private Shared Function CellValidating(ByVal InColumn As Integer, ByVal InRow As Integer, ByVal InValue As Object) As DataGridViewCellValidatingEventArgs
        Return CType(Activator.CreateInstance(GetType(DataGridViewCellValidatingEventArgs), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing,
                                              New Object() {InColumn, InRow, InValue}, Nothing), DataGridViewCellValidatingEventArgs)
    End Function

    ''' <summary>New on the reconciliation screen for the bank and month (of the business year); returns its key.</summary>
    Private Shared Function NewReconciliation(ByVal F As StdDBForm, ByVal InBank As Bank, ByVal InMonth As Integer) As Integer
        Click(F, "tsbtnNew")
        Settle()
        Ctl(Of ComboBox)(F, "BANKNOComboBox").SelectedValue = InBank.No
        Dim Month As NumericUpDown = Ctl(Of NumericUpDown)(F, "ACC_MONTHNumericUpDown")
        If Month.Value <> InMonth Then Month.Value = InMonth
        Settle()
        Return CInt(CType(Member(Of BindingSource)(F, "TRN_RECONBindingSource").Current, DataRowView)("RECONNO"))
    End Function

    Private Shared Function OpenAmount(ByVal F As StdDBForm) As Decimal
        Return CDec(CType(Member(Of BindingSource)(F, "TRN_RECONBindingSource").Current, DataRowView)("OPEN_AMT"))
    End Function

    ''' <summary>Ticks the ledger row of the amount as cleared, clicking its Reconciled cell.</summary>
    Private Shared Sub Tick(ByVal F As StdDBForm, ByVal InAmount As Decimal)
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_ACCHISTORYDataGridView")
        Dim Rows As BindingSource = Member(Of BindingSource)(F, "TRN_ACCHISTORYBindingSource")
        Dim Index As Integer = Rows.Cast(Of DataRowView)().ToList().FindIndex(Function(r) CDec(r("ACC_AMT")) = InAmount)
        Dim Ticks As Integer = Column(Grid, "RECONCILED").Index
        Grid.CurrentCell = Grid.Rows(Index).Cells(Ticks)
        InvokeOn(Grid, "OnCellClick", New DataGridViewCellEventArgs(Ticks, Index))
    End Sub

    ''' <summary>Lets the screen's timers run, as they do while the user looks at it.</summary>
    Private Shared Sub Settle()
        Dim Until As Date = Now.AddMilliseconds(400)
        While Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Validates a control as leaving it does.</summary>
    Private Shared Sub Validate(ByVal InControl As Control)
        InvokeOn(InControl, "OnValidating", New System.ComponentModel.CancelEventArgs)
    End Sub

#End Region

#Region "Data"

    Private Class Bank
        Public No As Integer
        Public Code As String
        Public Account As String
    End Class

    ''' <summary>A new active account of the type (its code starting with InPrefix), stored through the server; returns its code.</summary>
    Private Function NewAccount(ByVal InType As Byte, Optional ByVal InPrefix As String = "L") As String
        Dim ds As New CSMasterDataset
        Dim Code As String = InPrefix & SM.GetKey("TESTGL")
        AddRow(ds.MST_ACCOUNT, "ACC_CODE", Code, "ACC_NAME", "Ledger " & Code, "ACC_TYPE", InType, "RETAINED_EARNINGS", False, "IS_ACTIVE", True)
        SM.SaveCSMasterDataset(ds)
        Return Code
    End Function

    Private Function NewCurrency(ByVal InRate As Decimal) As String
        Dim ds As New CSMasterDataset
        Dim Code As String = "X" & SM.GetKey("TESTGL")
        AddRow(ds.MST_CURRENCY, "CURR_CODE", Code, "CURR_NAME", "Currency " & Code, "CURR_RATE", InRate)
        SM.SaveCSMasterDataset(ds)
        Return Code
    End Function

    ''' <summary>A bank on a new current asset account.</summary>
    Private Function NewBank() As Bank
        Dim B As New Bank With {.Account = NewAccount(2), .No = SM.GetKey("BANKNO")}
        B.Code = "K" & B.No
        Dim ds As New CSMasterDataset
        AddRow(ds.MST_BANK, "BANKNO", B.No, "BANK_CODE", B.Code, "BANK_NAME", "Bank " & B.Code, "ACC_CODE", B.Account)
        SM.SaveCSMasterDataset(ds)
        Return B
    End Function

    Private Sub SaveRecon(ByVal B As Bank)
        Dim ds As New CSReconDataSet
        AddRow(ds.TRN_RECON, "RECONNO", SM.GetKey("RECONNO"), "BANKNO", B.No, "ACC_YEAR", Year, "ACC_MONTH", 1, "OPEN_AMT", 0D, "CLOSE_AMT", 0D)
        SM.SaveCSReconDataset(ds)
    End Sub

    ''' <summary>A journal in the home currency debiting InDebit and crediting InCredit with InAmount; returns its key.</summary>
    Private Function SaveJournal(ByVal InDate As Date, ByVal InDebit As String, ByVal InAmount As Decimal, ByVal InCredit As String) As Integer
        Dim ds As New CSGLDataset
        Dim No As Integer = SM.GetKey("GNLJNLNO")
        AddRow(ds.TRN_GNLJNL, "GNLJNLNO", No, "JNL_CODE", "GJ" & No, "JNL_DESC", "Journal " & No, "JNL_DATE", InDate, "JNL_AMT", InAmount,
               "ACC_YEAR", Year, "ACC_PERIOD", InDate.Month, "CURR_CODE", "RM", "CURR_RATE", 1D)
        AddRow(ds.TRN_GNLJNLD, "GNLJNLDNO", SM.GetKey("GNLJNLDNO"), "GNLJNLNO", No, "ACC_CODE", InDebit, "ACC_AMT", InAmount)
        AddRow(ds.TRN_GNLJNLD, "GNLJNLDNO", SM.GetKey("GNLJNLDNO"), "GNLJNLNO", No, "ACC_CODE", InCredit, "ACC_AMT", -InAmount)
        SM.SaveCSGLDataset(ds)
        Return No
    End Function

    Private Shared Sub AddRow(ByVal InTable As DataTable, ByVal ParamArray InValues() As Object)
        Dim Row As DataRow = InTable.NewRow()
        For i As Integer = 0 To InValues.Length - 2 Step 2
            Row(CStr(InValues(i))) = InValues(i + 1)
        Next
        InTable.Rows.Add(Row)
    End Sub

    ''' <summary>The ledger rows of a journal, summed per account.</summary>
    Private Function Ledger(ByVal InNo As Integer) As Dictionary(Of String, Decimal)
        Return Query("SELECT ACC_CODE, SUM(ACC_AMT) AS AMT FROM TRN_ACCHISTORY WHERE TRANTYPE = 'GNLJNL' AND TRAN_NO = @P GROUP BY ACC_CODE", InNo) _
            .Rows.Cast(Of DataRow)().ToDictionary(Function(r) CStr(r("ACC_CODE")), Function(r) CDec(r("AMT")))
    End Function

    Private Function Scalar(ByVal InSql As String, ByVal InValue As Object) As Object
        Dim Result As DataTable = Query(InSql, InValue)
        Return If(Result.Rows.Count = 0, Nothing, Result.Rows(0)(0))
    End Function

    Private Function Query(ByVal InSql As String, ByVal InValue As Object) As DataTable
        Using Conn As New SqlConnection(Server.CompanyConnectionString), Adapter As New SqlDataAdapter(InSql, Conn)
            Adapter.SelectCommand.Parameters.AddWithValue("@P", InValue)
            Query = New DataTable
            Adapter.Fill(Query)
        End Using
    End Function

#End Region

End Class
