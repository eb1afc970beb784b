Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports ZalnoTia

''' <summary>
''' 003's POS terminal as a cashier uses it: POSDB on the stand-in, made by the program's own start,
''' FmPOS opened as the program opens it (the synchronisation of a first start, then the login) and
''' driven through its own key handling and dialogs, the customer display and the receipt printer
''' being the files the terminal settings name. Each test has an outlet, items and cashiers of its
''' own on the server, as the company database is shared by the collection.
''' </summary>
<Collection("Server")>
Public Class POSTests
    Implements IDisposable

    Private Shared Folder As String
    Private ReadOnly Server As TestServer
    Private ReadOnly SM As IZalnoTia
    Private ReadOnly Outlet As Integer
    ''' <summary>Item codes of two goods (the first with a barcode) and a service item.</summary>
    Private ReadOnly Goods1, Goods2, Service As String
    Private ReadOnly Barcode As String
    ''' <summary>Cashier (role 0, password 1111), supervisor (role 1, 2222) and administrator (role 2, 3333).</summary>
    Private ReadOnly Cashier, Supervisor, Admin As String
    Private ReadOnly AdminNo As Integer
    ''' <summary>A currency of 4.5 to the home currency RM.</summary>
    Private ReadOnly Foreign As String
    Private Pos As Form

    ''' <summary>The texts of the message boxes shown; each is answered Yes or OK at once.</summary>
    Private ReadOnly Messages As New List(Of String)
    ''' <summary>What to do with each dialog, in the order they open: the dialog's class name and the action.</summary>
    Private ReadOnly Steps As New Queue(Of KeyValuePair(Of String, Action(Of Form)))
    Private ReadOnly Errors As New List(Of String)
    Private ReadOnly Answered As New HashSet(Of Form)
    Private ReadOnly Watch As New Timer With {.Interval = 50}
    Private Posted As Boolean
    Private Deadline As Date = Date.MaxValue

    Public Sub New(ByVal InServer As TestServer)
        Server = InServer
        SM = InServer.SystemManager
        SM.SetConnectionStr(TestServer.CompanyDB)
        PreparePOSDB(InServer)
        AddHandler Watch.Tick, AddressOf WatchDialogs
        Watch.Start()

        Dim No As Integer = SM.GetKey("POSTEST")
        SM.LoadGarvoZaDataset()
        Dim Inv As CSAccInvDataset = SM.GetGarvoZaDataset()
        Outlet = SM.GetKey("WHNO")
        AddRow(Inv.MST_WAREHOUSE, "WHNO", Outlet, "WH_NAME", "POS outlet " & No)
        Dim GoodsType As Integer = SM.GetKey("ITEMTYPENO")
        Dim ServiceType As Integer = SM.GetKey("ITEMTYPENO")
        AddRow(Inv.MST_ITEM_TYPE, "ITEM_TYPE_NO", GoodsType, "ITEM_TYPE_NAME", "Goods " & No, "IS_SERVICE", False)
        AddRow(Inv.MST_ITEM_TYPE, "ITEM_TYPE_NO", ServiceType, "ITEM_TYPE_NAME", "Service " & No, "IS_SERVICE", True)
        Goods1 = "PA" & No : Goods2 = "PB" & No : Service = "PS" & No : Barcode = "955" & No.ToString("0000000000")
        For Each Item As Object() In {New Object() {Goods1, 2.5D, GoodsType, Barcode}, New Object() {Goods2, 10D, GoodsType, DBNull.Value}, New Object() {Service, 3D, ServiceType, DBNull.Value}}
            AddRow(Inv.MST_ITEMS, "ITEM_NO", SM.GetKey("ITEMNO"), "ITEM_CODE", Item(0), "ITEM_NAME", "Item " & CStr(Item(0)), "ITEM_TYPE_NO", Item(2),
                   "UNIT_PRICE", Item(1), "STD_COST", 1D, "COGS_ACC", "7200", "INV_ACC", "2100", "ISACTIVE", True, "BARCODE1", Item(3))
        Next
        SM.SaveGarvoZaDataset(Inv)

        SM.LoadGALNODEXMasterDataset_POSUser()
        Dim Users As GALNODEXMasterDataset = SM.GetGALNODEXMasterDataset()
        Dim Crypto As New JalsaLia.CSSimpleCrypto
        Cashier = "CA" & No : Supervisor = "SU" & No : Admin = "AD" & No
        For Each User As Object() In {New Object() {Cashier, 0, "1111"}, New Object() {Supervisor, 1, "2222"}, New Object() {Admin, 2, "3333"}}
            Dim UserNo As Integer = SM.GetKey("POSUSERNO")
            If CInt(User(1)) = 2 Then AdminNo = UserNo
            AddRow(Users.MST_POSUSER, "POSUSERNO", UserNo, "POSUSER_CODE", User(0), "POSUSER_NAME", "User " & CStr(User(0)), "POSUSER_GRP", User(1), "POSUSER_PASS", Crypto.Encrypt(CStr(User(2))))
        Next
        SM.SaveGALNODEXMasterDataset(Users)
        SetPOSSettings(False)

        SM.LoadCSMasterDataset()
        Dim Master As CSMasterDataset = SM.GetCSMasterDataset()
        Foreign = "F" & No
        AddRow(Master.MST_CURRENCY, "CURR_CODE", Foreign, "CURR_NAME", "Foreign " & No, "CURR_RATE", 4.5D)
        SM.SaveCSMasterDataset(Master)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Pos IsNot Nothing AndAlso Not Pos.IsDisposed Then
            Deadline = Now.AddSeconds(30)
            Pos.Close()
            Pos.Dispose()
        End If
        Watch.Dispose()
        For Each Box As Form In Answered
            Box.Dispose()
        Next
    End Sub

    ' On a first start (no cashier in POSDB) the synchronisation opens before the login and brings
    ' the outlets, items, cashiers, POS settings and currencies of the server.
    <Fact>
    Public Sub FirstStartSynchronisesMasters()
        StartPOS(Cashier, "1111")
        Assert.Contains("Operation completed !", Messages)
        Assert.Equal("Item", Ctl(Of TextBox)(Pos, "txtStatus").Text)
        Assert.Equal({"1", "2", "1", "1", "6"},
                     {Local("SELECT COUNT(*) FROM MST_WAREHOUSE WHERE WHNO = @P0", Outlet), Local("SELECT COUNT(*) FROM MST_ITEMS WHERE ITEM_CODE IN (@P0, @P1)", Goods1, Service),
                      Local("SELECT COUNT(*) FROM MST_POSUSER WHERE POSUSER_CODE = @P0", Cashier), Local("SELECT COUNT(*) FROM MST_CURRENCY WHERE CURR_CODE = @P0", Foreign),
                      Local("SELECT POSSET_VALUE FROM MST_POSSET WHERE POSSET_NAME = 'GST/VAT'")})
    End Sub

    ' The login refuses a wrong password, an unknown cashier and a business date outside the
    ' company's fiscal year, then takes the cashier.
    <Fact>
    Public Sub LoginRefusesWrongPasswordUnknownUserAndDateOutsideFiscalYear()
        StartPOS(Cashier, "9999",
                 Sub(d) Login(d, "NOBODY", "1111", Today),
                 Sub(d) Login(d, Cashier, "1111", New Date(Today.Year - 1, 6, 30)),
                 Sub(d) Login(d, Cashier, "1111", Today))
        Assert.Equal({"Incorrect Passoword !", "No such User !", "Business date out of range, Valid Acc Year is " & Today.Year}, Messages.Skip(1))
        Assert.Equal("Item", Ctl(Of TextBox)(Pos, "txtStatus").Text)
        Assert.Equal(Today, CDate(Receipt()("TRAN_DATE")).Date)
        ' After the administrator's login the next start offers his ID with an empty password.
        Pos.Close()
        Steps.Enqueue(Pair("FmPOSLogin", Sub(d) Login(d, "ADMIN", "ADMIN", Today)))
        Open()
        Pos.Close()
        Dim Offered As String = Nothing
        Steps.Enqueue(Pair("FmPOSLogin", Sub(d) Offered = Ctl(Of TextBox)(d, "UserPasswd").Text))
        Steps.Enqueue(Pair("FmPOSLogin", Sub(d) Login(d, Cashier, "1111", Today)))
        Open()
        Assert.Equal("", Offered)
    End Sub

    ' Ctrl+Alt+Shift+S at the login edits the terminal settings; the program then asks to be
    ' started again and closes.
    <Fact>
    Public Sub TerminalSettingsAreEdited()
        FirstStart()
        Steps.Enqueue(Pair("FmPOSLogin", Sub(d) Raise(d, "OnKeyDown", Keys.S Or Keys.Control Or Keys.Alt Or Keys.Shift)))
        Steps.Enqueue(Pair("FmTerminalSettingsDlg",
            Sub(d)
                Dim Row As DataGridViewRow = Ctl(Of DataGridView)(d, "MST_TMLSETTINGDataGridView").Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = "RCPFOOTER3")
                Dim Value As DataRowView = CType(Row.DataBoundItem, DataRowView)
                Value("TMLSET_VALUE") = "Open daily"
                Value.EndEdit()
                Ctl(Of Button)(d, "OK_Button").PerformClick()
            End Sub))
        Steps.Enqueue(Pair("FmConnectionDlg", Sub(d) Ctl(Of Button)(d, "Cancel_Button").PerformClick()))
        Open()
        Assert.Contains("Terminal settings updated, Please Launch the application again !", Messages)
        Assert.Equal("Open daily", Local("SELECT TMLSET_VALUE FROM MST_TMLSETTING WHERE TMLSET_NAME = 'RCPFOOTER3'"))
        Assert.False(Pos.Visible)
        Assert.Empty(Steps)
    End Sub

    ' Items are sold by code, by barcode (a second scan adds to the line) and by the item dialog
    ' (Space, each time it opens); the customer display shows each line.
    <Fact>
    Public Sub ItemsAreSoldByCodeBarcodeAndItemDialog()
        StartPOS(Cashier, "1111")
        Dim Display As Long = Length("display.txt")
        EnterText(Goods1)
        EnterText(Barcode)
        EnterText("NO-SUCH-ITEM")
        Steps.Enqueue(Pair("FmItemDlg",
            Sub(d)
                Ctl(Of TextBox)(d, "TextBox1").Text = Goods2
                Raise(Ctl(Of TextBox)(d, "TextBox1"), "OnKeyDown", Keys.Space Or Keys.Control)
                Ctl(Of Button)(d, "OK_Button").PerformClick()
            End Sub))
        Press(Keys.Space)
        Assert.Equal({Goods1 & " 2 5.00", Goods2 & " 1 10.00"}, Lines())
        Assert.Equal("NO-SUCH-ITEM", Ctl(Of TextBox)(Pos, "txtPOSEdit").Text)
        Assert.Equal(15D, CDec(Receipt()("SUBTOTAL")))
        Assert.Equal({Shown(Goods1, 1), "@   2.50 00%    2.50", Shown(Goods1, 2), "@   2.50 00%    5.00", Shown(Goods1, 2), "@   2.50 00%    5.00", Shown(Goods2, 1), "@  10.00 00%   10.00"},
                     Added("display.txt", Display).Where(Function(l) l <> ""))
        ' The Space as key messages, whose release goes to the list its press opened: the list waits
        ' for the cashier each time it opens, also after a pick by Return (which on Mono leaves its OK
        ' button focused) and after Escape, which adds nothing.
        Dim Pick As Func(Of String, Action(Of Form)) =
            Function(Code) Sub(d)
                               Dim Items As BindingSource = Member(Of BindingSource)(d, "MST_ITEMSBindingSource")
                               Dim Search As TextBox = Ctl(Of TextBox)(d, "TextBox1")
                               Dim Moves As Integer = Items.Find("ITEM_CODE", Code) - Items.Position
                               For i As Integer = 1 To Math.Abs(Moves)
                                   Raise(Search, "OnKeyDown", If(Moves < 0, Keys.Up, Keys.Down))
                               Next
                               ' Return as the message loop pre-processes it.
                               Search.PreProcessControlMessage(Message.Create(Search.Handle, &H100, New IntPtr(Keys.Return), IntPtr.Zero))
                           End Sub
        For Each [Step] As Action(Of Form) In {Pick(Service), Sub(d) Raise(d, "OnKeyDown", Keys.Escape), Pick(Goods1)}
            Steps.Enqueue(Pair("FmItemDlg", [Step]))
            GridTyping.Press(Ctl(Of TextBox)(Pos, "txtPOSEdit"), " ")
            Assert.Empty(Steps)
        Next
        Assert.Equal({Goods1 & " 3 7.50", Goods2 & " 1 10.00", Service & " 1 3.00"}, Lines())
        ' A line whose price was changed (F4), picked again: its tax is 6% of its new total.
        EnterText(Service)
        Press(Keys.F4) : EnterText("4.5")
        Steps.Enqueue(Pair("FmItemDlg", Pick(Service)))
        GridTyping.Press(Ctl(Of TextBox)(Pos, "txtPOSEdit"), " ")
        Dim Line As DataRow = Receipt().GetChildRows("FK_TRN_POSD_TRN_POS").Single(Function(l) CStr(l("ITEM_CODE")) = Service)
        Assert.Equal({13.5D, 0.81D}, {CDec(Line("TOTALAMT")), CDec(Line("TAXAMT"))})
    End Sub

    ' The quantity (F5), the price (F4; an override unless a service item) and the line discount
    ' (F3, with an override) of the current line are changed, and a line is deleted (F8). F8 with
    ' no line yet, or at the total (F10) with no payment yet, removes nothing.
    <Fact>
    Public Sub LinesAreChanged()
        StartPOS(Cashier, "1111")
        Press(Keys.F8)
        EnterText(Goods1)
        EnterText(Goods2)
        EnterText(Service)
        Press(Keys.Up) : Press(Keys.Up)
        Press(Keys.F5) : EnterText("3")
        Press(Keys.F4)
        Override(Admin, "3333")
        EnterText("2")
        Press(Keys.Down)
        Press(Keys.F3)
        Override(Admin, "3333")
        EnterText("10")
        Press(Keys.Down)
        Press(Keys.F4) : EnterText("4.5")
        Assert.Equal({Goods1 & " 3 6.00", Goods2 & " 1 9.00", Service & " 1 4.50"}, Lines())
        Press(Keys.F8)
        Assert.Equal({Goods1 & " 3 6.00", Goods2 & " 1 9.00"}, Lines())
        Assert.Equal({"Confirm to delete current item ?", "Confirm to delete current item ?"}, Messages.Skip(1))
        Assert.Equal(15D, CDec(Receipt()("TOTALAMT")))
        Press(Keys.F10) : Press(Keys.F8)
        Assert.Equal({"Total", "Confirm to delete current payment ?"}, {Ctl(Of TextBox)(Pos, "txtStatus").Text, Messages.Last()})
        Assert.Empty(Steps)
    End Sub

    ' F10 totals; F3 gives a receipt discount (override); a payment in the home currency with its
    ' reference number (F12) and the change are saved, the drawer is kicked and the receipt printed.
    <Fact>
    Public Sub ReceiptIsDiscountedPaidAndPrinted()
        StartPOS(Cashier, "1111")
        EnterText(Goods1)
        EnterText(Goods2)
        Dim Printer As Long = Length("printer.txt")
        Dim Display As Long = Length("display.txt")
        Press(Keys.F10)
        Assert.Equal(13.25D, CDec(Ctl(Of TextBox)(Pos, "txtPOSEdit").Text))
        Press(Keys.F3)
        Override(Admin, "3333")
        EnterText("10")
        EnterText("10")
        Steps.Enqueue(Pair("FmRefNoDlg",
            Sub(d)
                Ctl(Of TextBox)(d, "REFNOTextBox").Text = "CARD-42"
                Ctl(Of Button)(d, "OK_Button").PerformClick()
            End Sub))
        Press(Keys.F12)
        EnterText("20")
        Assert.Equal(-18.07D, CDec(Ctl(Of TextBox)(Pos, "txtPOSEdit").Text))
        Press(Keys.Enter)
        Dim No As Object = Receipt()("POSNO")
        Dim RcpNo As Integer = CInt(Receipt()("RCPNO"))
        Assert.Equal("Payed", Ctl(Of TextBox)(Pos, "txtStatus").Text)
        Press(Keys.Enter)
        Assert.Equal("Item", Ctl(Of TextBox)(Pos, "txtStatus").Text)
        Assert.NotEqual(No, Receipt()("POSNO"))
        Assert.Equal({12.5D, 10D, 11.25D, 0.68D, 30D, -18.07D}, {"SUBTOTAL", "DISCOUNT", "TOTALAMT", "GSTAMT", "PAYAMT", "CHGAMT"}.Select(Function(c) CDec(Local("SELECT " & c & " FROM TRN_POS WHERE POSNO = @P0", No))))
        Assert.Equal({"RM 20.00 ", "RM 10.00 CARD-42", "RM -18.07 "}, Pays(No))
        Dim Printed As String = String.Join(vbLf, Added("printer.txt", Printer))
        Assert.Matches("(?s)^0*" & RcpNo & " .*Item Name.*" & ChrW(27) & "p.*Item " & Goods1 & " +1 +2\.50 +0 +2\.50.*Total Amt +11\.25.*Change Amt +-18\.07.*GST \(%\) +6 +0\.68.*RM +10\.00 +10\.00.*RM +20\.00 +20\.00.*Thank you !.*" & ChrW(29) & "V", Printed)
        Assert.Contains("CHANGE AMT     18.07", Added("display.txt", Display))
    End Sub

    ' F2 browses the receipts (Enter picks one) and Ctrl+P prints the chosen one again.
    <Fact>
    Public Sub ReceiptsAreBrowsedAndReprinted()
        StartPOS(Cashier, "1111")
        Dim First As Object = Sell(Goods1)
        Sell(Goods2)
        Steps.Enqueue(Pair("FmPOSBrowseDlg",
            Sub(d)
                Dim Source As BindingSource = Member(Of BindingSource)(d, "TRN_POSBindingSource")
                Source.Position = Source.Find("POSNO", First)
                Raise(Ctl(Of DataGridView)(d, "TRN_POSDataGridView"), "OnKeyDown", Keys.Enter)
            End Sub))
        Press(Keys.F2)
        Assert.Equal(First, Receipt()("POSNO"))
        Dim Printer As Long = Length("printer.txt")
        Press(Keys.P Or Keys.Control)
        Dim Printed As String = String.Join(vbLf, Added("printer.txt", Printer))
        Assert.Matches("(?s)^0*" & Receipt()("RCPNO").ToString() & " .*Item " & Goods1 & " .*Total Amt +2\.50.*Thank you !", Printed)
        Assert.DoesNotContain(ChrW(27) & "p", Printed)
        Assert.DoesNotContain("Item " & Goods2, Printed)
    End Sub

    ' F8 with nothing in progress deletes the shown receipt, with an override; it is kept, marked
    ' deleted by the overriding user, and no longer browsed.
    <Fact>
    Public Sub ReceiptIsDeletedWithOverride()
        StartPOS(Cashier, "1111")
        Dim No As Object = Sell(Goods1)
        Browse(No)
        Override(Admin, "3333")
        Press(Keys.F8)
        Assert.Equal({"Confirm to delete this receipt ?"}, Messages.Skip(1))
        Assert.True(CBool(Local("SELECT IS_DELETED FROM TRN_POS WHERE POSNO = @P0", No)))
        Assert.Equal(AdminNo, CInt(Local("SELECT DELUSERNO FROM TRN_POS WHERE POSNO = @P0", No)))
        Assert.True(CBool(Local("SELECT IS_DELETED FROM TRN_POSD WHERE POSNO = @P0", No)))
        Assert.Equal(-1, Member(Of BindingSource)(Pos, "TRN_POSBindingSource").Find("POSNO", No))
    End Sub

    ' Ctrl+Alt+Shift+C sends the sales up to the server, which shows them in its daily sales, and
    ' brings the masters and the period's receipts down.
    <Fact>
    Public Sub SynchronisationSendsSalesAndBringsMastersAndReceipts()
        StartPOS(Cashier, "1111")
        Dim No As Object = Sell(Goods1, Goods2)
        Dim Before As Decimal = DailySales(CInt(Receipt(No)("WHNO")))
        SM.LoadGarvoZaDataset()
        Dim Inv As CSAccInvDataset = SM.GetGarvoZaDataset()
        Dim NewItem As String = "PN" & SM.GetKey("POSTEST")
        AddRow(Inv.MST_ITEMS, "ITEM_NO", SM.GetKey("ITEMNO"), "ITEM_CODE", NewItem, "ITEM_NAME", "New item", "ITEM_TYPE_NO", Inv.MST_ITEMS.Rows(0)("ITEM_TYPE_NO"),
               "UNIT_PRICE", 1D, "STD_COST", 1D, "COGS_ACC", "7200", "INV_ACC", "2100", "ISACTIVE", True)
        SM.SaveGarvoZaDataset(Inv)
        SyncNow()
        Assert.Equal(12.5D, CDec(Remote("SELECT TOTALAMT FROM TRN_POS WHERE POSNO = @P0", No)))
        Assert.Equal(Before + 12.5D, DailySales(CInt(Receipt(No)("WHNO"))))
        Assert.Equal({"0", "1", "1"}, {Local("SELECT COUNT(*) FROM TRN_OPERATION"), Local("SELECT COUNT(*) FROM TRN_POS WHERE POSNO = @P0", No), Local("SELECT COUNT(*) FROM MST_ITEMS WHERE ITEM_CODE = @P0", NewItem)})
        Assert.Equal(2, Receipt(No).GetChildRows("FK_TRN_POSD_TRN_POS").Length)
    End Sub

    ' Tax on top of the prices: line = qty x price less the line discount, its tax 6% of that; subtotal, receipt
    ' discount, then 6% of the total is added to what is due.
    <Fact>
    Public Sub TotalsWithTaxExclusivePrices()
        StartPOS(Cashier, "1111")
        EnterText(Goods1) : Press(Keys.F5) : EnterText("3")
        Press(Keys.F3) : Override(Admin, "3333") : EnterText("10")
        EnterText(Goods2)
        Press(Keys.F10)
        Press(Keys.F3) : Override(Admin, "3333") : EnterText("5")
        Dim R As DataRow = Receipt()
        Assert.Equal({6.75D, 10D}, R.GetChildRows("FK_TRN_POSD_TRN_POS").Select(Function(l) CDec(l("TOTALAMT"))))
        Assert.Equal({0.4D, 0.6D}, R.GetChildRows("FK_TRN_POSD_TRN_POS").Select(Function(l) CDec(l("TAXAMT"))))
        Assert.Equal({16.75D, 15.91D, 0.95D}, {CDec(R("SUBTOTAL")), CDec(R("TOTALAMT")), CDec(R("GSTAMT"))})
        EnterText("16.86")
        Assert.Equal("Payed", Ctl(Of TextBox)(Pos, "txtStatus").Text)
    End Sub

    ' Prices with tax (read at the start, so from the second start on): the totals are the same,
    ' the tax is the part of the total above 100/106 of it, and what is due is the total.
    <Fact>
    Public Sub TotalsWithTaxInclusivePrices()
        SetPOSSettings(True)
        StartPOS(Cashier, "1111")
        Pos.Close()
        Steps.Enqueue(Pair("FmPOSLogin", Sub(d) Login(d, Cashier, "1111", Today)))
        Open()
        EnterText(Goods1) : Press(Keys.F5) : EnterText("3")
        Press(Keys.F3) : Override(Admin, "3333") : EnterText("10")
        EnterText(Goods2)
        Press(Keys.F10)
        Press(Keys.F3) : Override(Admin, "3333") : EnterText("5")
        Dim R As DataRow = Receipt()
        Assert.Equal({6.75D, 10D}, R.GetChildRows("FK_TRN_POSD_TRN_POS").Select(Function(l) CDec(l("TOTALAMT"))))
        Assert.Equal({0.38D, 0.57D}, R.GetChildRows("FK_TRN_POSD_TRN_POS").Select(Function(l) CDec(l("TAXAMT"))))
        Assert.Equal({16.75D, 15.91D, 0.9D}, {CDec(R("SUBTOTAL")), CDec(R("TOTALAMT")), CDec(R("GSTAMT"))})
        EnterText("15.91")
        Assert.Equal("Payed", Ctl(Of TextBox)(Pos, "txtStatus").Text)
        ' Part paid, then F10 again: the rest of the total is due, and paying it pays the receipt.
        Press(Keys.Enter)
        EnterText(Goods2) : Press(Keys.F10) : EnterText("4")
        Press(Keys.F10)
        Assert.Equal(6D, CDec(Ctl(Of TextBox)(Pos, "txtPOSEdit").Text))
        Dim No As Object = Receipt()("POSNO")
        Press(Keys.Enter) : Press(Keys.Enter)
        Assert.Equal({10D, 0D}, {"PAYAMT", "CHGAMT"}.Select(Function(c) CDec(Local("SELECT " & c & " FROM TRN_POS WHERE POSNO = @P0", No))))
    End Sub

    ' A payment turned into another currency (F11) counts at its rate; what it pays over is the
    ' change, given in the home currency.
    <Fact>
    Public Sub ChangeInAnotherCurrency()
        StartPOS(Cashier, "1111")
        EnterText(Goods2)
        Press(Keys.F10)
        EnterText("5")
        Steps.Enqueue(Pair("FmCurrencyDlg",
            Sub(d)
                Dim Source As BindingSource = Member(Of BindingSource)(d, "MST_CURRENCYBindingSource")
                Source.Position = Source.Find("CURR_CODE", Foreign)
                Ctl(Of Button)(d, "OK_Button").PerformClick()
            End Sub))
        Press(Keys.F11)
        Assert.Equal(-11.9D, CDec(Ctl(Of TextBox)(Pos, "txtPOSEdit").Text))
        EnterText(Ctl(Of TextBox)(Pos, "txtPOSEdit").Text)
        Dim No As Object = Receipt()("POSNO")
        Press(Keys.Enter)
        Assert.Equal({Foreign & " 5.00 ", "RM -11.90 "}, Pays(No))
        Assert.Equal({22.5D, -11.9D}, {"PAYAMT", "CHGAMT"}.Select(Function(c) CDec(Local("SELECT " & c & " FROM TRN_POS WHERE POSNO = @P0", No))))
    End Sub

    ' Only a user of role 2 (administrator) overrides: a supervisor's login leaves the price as it
    ' was; a service item's price needs no override.
    <Fact>
    Public Sub OnlyTheAdministratorRoleOverrides()
        StartPOS(Cashier, "1111")
        EnterText(Service)
        Press(Keys.F4) : EnterText("5")
        EnterText(Goods2)
        Press(Keys.F4)
        Override(Supervisor, "2222")
        EnterText("8")
        Assert.Equal("Price", Ctl(Of TextBox)(Pos, "txtStatus").Text)
        Override(Admin, "3333")
        Press(Keys.Enter)
        Assert.Equal({"5.00 0", "8.00 " & AdminNo}, Receipt().GetChildRows("FK_TRN_POSD_TRN_POS").Select(Function(l) CDec(l("PRICE")).ToString("0.00") & " " & Convert.ToString(l("EDITUSERNO"))))
        Assert.Empty(Steps)
    End Sub

    ' The upload clears the sales of the terminal only once the server has taken them: a refusal
    ' keeps them (and their log) for the next synchronisation.
    <Fact>
    Public Sub UploadClearsLocalSalesOnlyAfterServerAccepted()
        StartPOS(Cashier, "1111")
        Dim No As Object = Sell(Goods1)
        Using Conn As New SqlConnection(Server.CompanyConnectionString)
            Conn.Open()
            Dim Cmd As New SqlCommand("INSERT INTO TRN_POS (POSNO, WHNO, RCPNO, TRAN_DATE, SUBTOTAL, ORG_DISCOUNT, DISCOUNT, TOTALAMT, PAYAMT, CHGAMT, CREATEUSERNO, IS_DELETED) VALUES (@P0, 0, 0, @P1, 0, 0, 0, 0, 0, 0, 0, 1)", Conn)
            Cmd.Parameters.AddWithValue("@P0", No)
            Cmd.Parameters.AddWithValue("@P1", New Date(2000, 1, 1))
            Cmd.ExecuteNonQuery()
        End Using
        Dim Ops As String = Local("SELECT COUNT(*) FROM TRN_OPERATION")
        SyncNow()
        Assert.NotEqual("0", Ops)
        Assert.Equal({Ops, "1"}, {Local("SELECT COUNT(*) FROM TRN_OPERATION"), Local("SELECT COUNT(*) FROM TRN_POS WHERE POSNO = @P0", No)})
        Remote("DELETE FROM TRN_POS WHERE POSNO = @P0", No)
        SyncNow()
        Assert.Equal({"0", "1"}, {Local("SELECT COUNT(*) FROM TRN_OPERATION"), Remote("SELECT COUNT(*) FROM TRN_POS WHERE POSNO = @P0", No)})
    End Sub

    ' The outlet combo, opened by a click on its arrow and closed by Escape or by Down then Return,
    ' keeps or takes its outlet and gives the keys back to the entry box: each receipt is sold by
    ' keys and stored with the outlet shown.
    <Fact>
    Public Sub OutletComboClosedByKeysGivesTheKeysBack()
        SM.LoadGarvoZaDataset()
        Dim Inv As CSAccInvDataset = SM.GetGarvoZaDataset()
        Dim Other As Integer = SM.GetKey("WHNO")
        AddRow(Inv.MST_WAREHOUSE, "WHNO", Other, "WH_NAME", "POS outlet " & Other)
        SM.SaveGarvoZaDataset(Inv)
        StartPOS(Cashier, "1111")
        Dim Outlets As ComboBox = Ctl(Of ComboBox)(Pos, "WHNOComboBox")
        Dim Edit As TextBox = Ctl(Of TextBox)(Pos, "txtPOSEdit")
        Dim Stored As New List(Of String)
        For Each Close As Keys() In {New Keys() {Keys.Escape}, New Keys() {Keys.Down, Keys.Return}}
            DropDownKeys(Outlets, Close)
            Edit.Focus()
            Application.DoEvents()
            Assert.True(Edit.Focused)
            Stored.Add(Local("SELECT WHNO FROM TRN_POS WHERE POSNO = @P0", Sell(Goods1)))
        Next
        Assert.Equal({CStr(Outlet), CStr(Other)}, Stored)
    End Sub

#Region "The terminal"

    ''' <summary>
    ''' POSDB of this test run: the program's own start makes it on the stand-in (from POSDB.sql),
    ''' then its display and printer ports are set to files of a folder of the run, before the
    ''' terminal settings are first read.
    ''' </summary>
    Private Shared Sub PreparePOSDB(ByVal InServer As TestServer)
        If Folder IsNot Nothing Then Return
        Setting("POSDBConnectionString") = "Data Source=localhost," & InServer.SqlPort & ";Initial Catalog=POSDB;User ID=sa;Password=sa"
        Dim App As Object = GetType(SyroVo.FmPOS).Assembly.GetType("SyroVo.My.MyProject").GetProperty("Application", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
        Dim Start As New ApplicationServices.StartupEventArgs(New ObjectModel.ReadOnlyCollection(Of String)(New String() {}))
        App.GetType().GetMethod("MyApplication_Startup", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(App, {App, Start})
        Assert.False(Start.Cancel)
        Folder = Path.Combine(Path.GetTempPath(), "pos-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Local("UPDATE MST_TMLSETTING SET TMLSET_VALUE = @P0 WHERE TMLSET_NAME = 'DISPLAY_PORT'", Path.Combine(Folder, "display.txt"))
        Local("UPDATE MST_TMLSETTING SET TMLSET_VALUE = @P0 WHERE TMLSET_NAME = 'PRINTER_PORT'", Path.Combine(Folder, "printer.txt"))
    End Sub

    ''' <summary>The POS settings of the server: 6% GST/VAT, prices with or without tax.</summary>
    Private Sub SetPOSSettings(ByVal InPriceTax As Boolean)
        SM.LoadGALNODEXMasterDataset_POSSet()
        Dim ds As GALNODEXMasterDataset = SM.GetGALNODEXMasterDataset()
        For Each Value As String() In {New String() {"GST/VAT", "6"}, New String() {"PRICETAX", InPriceTax.ToString()}}
            Dim Rows As DataRow() = ds.MST_POSSET.Select("POSSET_NAME = '" & Value(0) & "'")
            If Rows.Length = 0 Then
                AddRow(ds.MST_POSSET, "POSSETNO", SM.GetKey("POSSETNO"), "POSSET_NAME", Value(0), "POSSET_VALUE", Value(1))
            Else
                Rows(0)("POSSET_VALUE") = Value(1)
            End If
        Next
        SM.SaveGALNODEXMasterDataset(ds)
    End Sub

    ''' <summary>
    ''' Starts the terminal at this test's outlet as on a first start (no cashier in POSDB): the
    ''' synchronisation, then the login of InUser (more tries on the login dialog in InTries).
    ''' </summary>
    Private Sub StartPOS(ByVal InUser As String, ByVal InPassword As String, ByVal ParamArray InTries As Action(Of Form)())
        FirstStart()
        Steps.Enqueue(Pair("FmPOSLogin", Sub(d) Login(d, InUser, InPassword, Today)))
        For Each Try1 As Action(Of Form) In InTries
            Steps.Enqueue(Pair("FmPOSLogin", Try1))
        Next
        Open()
        Assert.Empty(Steps)
        Assert.Empty(Errors)
    End Sub

    ''' <summary>
    ''' A first start at this test's outlet: POSDB without masters, so the program synchronises
    ''' them (Connect, then Close) before its login.
    ''' </summary>
    Private Sub FirstStart()
        Local("DELETE FROM TRN_PROMORP; DELETE FROM TRN_PRMRULES; DELETE FROM TRN_PROMOITM; DELETE FROM TRN_PROMO; DELETE FROM MST_ITEMS; DELETE FROM MST_ITMCOLOR; DELETE FROM MST_ITMSIZE; DELETE FROM MST_ITMGRP; DELETE FROM MST_ITEM_TYPE; DELETE FROM MST_WAREHOUSE; DELETE FROM MST_POSUSER; DELETE FROM MST_POSSET; DELETE FROM MST_CURRENCY")
        Setting("DEFAULT_WH") = Outlet.ToString()
        Steps.Enqueue(Pair("FmConnectionDlg", Sub(d) Ctl(Of Button)(d, "OK_Button").PerformClick()))
        Steps.Enqueue(Pair("FmConnectionDlg", Sub(d) Ctl(Of Button)(d, "Cancel_Button").PerformClick()))
    End Sub

    Private Sub Open()
        Deadline = Now.AddSeconds(90)
        Pos = New SyroVo.FmPOS()
        Pos.Show()
        Application.DoEvents()
    End Sub

    Private Shared Sub Login(ByVal d As Form, ByVal InUser As String, ByVal InPassword As String, ByVal InDate As Date)
        Ctl(Of TextBox)(d, "UserID").Text = InUser
        Ctl(Of TextBox)(d, "UserPasswd").Text = InPassword
        Ctl(Of DateTimePicker)(d, "BusinessDate").Value = InDate
        Ctl(Of Button)(d, "OK_Button").PerformClick()
    End Sub

    ''' <summary>The next override login (FmOvrLogin) is answered with this user.</summary>
    Private Sub Override(ByVal InUser As String, ByVal InPassword As String)
        Steps.Enqueue(Pair("FmOvrLogin",
            Sub(d)
                Ctl(Of TextBox)(d, "UserID").Text = InUser
                Ctl(Of TextBox)(d, "UserPasswd").Text = InPassword
                Ctl(Of Button)(d, "OK_Button").PerformClick()
            End Sub))
    End Sub

    ''' <summary>Ctrl+Alt+Shift+C: the whole synchronisation, the dialog closed, then F1.</summary>
    Private Sub SyncNow()
        Steps.Enqueue(Pair("FmConnectionDlg", Sub(d) Ctl(Of Button)(d, "OK_Button").PerformClick()))
        Steps.Enqueue(Pair("FmConnectionDlg", Sub(d) Ctl(Of Button)(d, "Cancel_Button").PerformClick()))
        Press(Keys.C Or Keys.Control Or Keys.Alt Or Keys.Shift)
        Assert.Empty(Steps)
        ' A new receipt, as the last one brought down may be of another terminal.
        Press(Keys.F1)
    End Sub

    ''' <summary>Sells one of each item, paid exactly in the home currency; returns the receipt's POSNO.</summary>
    Private Function Sell(ByVal ParamArray InItems As String()) As Object
        For Each Code As String In InItems
            EnterText(Code)
        Next
        Press(Keys.F10)
        Dim No As Object = Receipt()("POSNO")
        Press(Keys.Enter)
        Press(Keys.Enter)
        Assert.NotEqual(No, Receipt()("POSNO"))
        Return No
    End Function

    ''' <summary>Today's sales of an outlet as the server's daily sales show them.</summary>
    Private Function DailySales(ByVal InWHNO As Integer) As Decimal
        SM.LoadGALNODEXDataset_DailySales(InWHNO, InWHNO, Today, Today)
        Return SM.GetGALNODEXDataset().DailySalesByWarehouses.Rows.Cast(Of DataRow)().Sum(Function(r) CDec(r("WH01VAL")))
    End Function

    ''' <summary>F2, Enter on the receipt InPOSNO.</summary>
    Private Sub Browse(ByVal InPOSNO As Object)
        Steps.Enqueue(Pair("FmPOSBrowseDlg",
            Sub(d)
                Dim Source As BindingSource = Member(Of BindingSource)(d, "TRN_POSBindingSource")
                Source.Position = Source.Find("POSNO", InPOSNO)
                Raise(Ctl(Of DataGridView)(d, "TRN_POSDataGridView"), "OnKeyDown", Keys.Enter)
            End Sub))
        Press(Keys.F2)
        Assert.Equal(InPOSNO, Receipt()("POSNO"))
    End Sub

    ''' <summary>A key pressed in the entry box (down and up), as the cashier presses it.</summary>
    Private Sub Press(ByVal InKey As Keys)
        Dim Edit As TextBox = Ctl(Of TextBox)(Pos, "txtPOSEdit")
        Deadline = Now.AddSeconds(90)
        Raise(Edit, "OnKeyDown", InKey)
        Raise(Edit, "OnKeyUp", InKey)
        Application.DoEvents()
        Assert.Empty(Errors)
    End Sub

    Private Sub EnterText(ByVal InText As String)
        Ctl(Of TextBox)(Pos, "txtPOSEdit").Text = InText
        Press(Keys.Enter)
    End Sub

    Private Function Receipt() As DataRow
        Return CType(Member(Of BindingSource)(Pos, "TRN_POSBindingSource").Current, DataRowView).Row
    End Function

    Private Function Receipt(ByVal InPOSNO As Object) As DataRow
        Return Member(Of DataSet)(Pos, "POSDBDataset").Tables("TRN_POS").Rows.Find(InPOSNO)
    End Function

    ''' <summary>The lines of the current receipt: code, quantity, line total.</summary>
    Private Function Lines() As String()
        Return Receipt().GetChildRows("FK_TRN_POSD_TRN_POS").Select(Function(l) CStr(l("ITEM_CODE")) & " " & CInt(l("QTY")) & " " & CDec(l("TOTALAMT")).ToString("0.00")).ToArray()
    End Function

    ''' <summary>The payments saved for a receipt: currency, amount in it, reference.</summary>
    Private Function Pays(ByVal InPOSNO As Object) As String()
        Dim Result As New List(Of String)
        Using Conn As New SqlConnection(CStr(Setting("POSDBConnectionString")))
            Conn.Open()
            Dim Cmd As New SqlCommand("SELECT CURR_CODE, CURR_AMT, REFNO FROM TRN_POSPAY WHERE POSNO = @P0 ORDER BY PAYAMT DESC", Conn)
            Cmd.Parameters.AddWithValue("@P0", InPOSNO)
            Using R As SqlDataReader = Cmd.ExecuteReader()
                Do While R.Read()
                    Result.Add(R.GetString(0) & " " & R.GetDecimal(1).ToString("0.00") & " " & Convert.ToString(R(2)))
                Loop
            End Using
        End Using
        Return Result.ToArray()
    End Function

    ''' <summary>The first display line of an item of this test: name (15), " x", quantity (3).</summary>
    Private Shared Function Shown(ByVal InCode As String, ByVal InQty As Integer) As String
        Return ("Item " & InCode).PadRight(15).Substring(0, 15) & " x" & InQty.ToString().PadLeft(3)
    End Function

    Private Shared Function Length(ByVal InFile As String) As Long
        Dim F As New FileInfo(Path.Combine(Folder, InFile))
        Return If(F.Exists, F.Length, 0L)
    End Function

    ''' <summary>The lines written to a port file since it had InFrom bytes.</summary>
    Private Shared Function Added(ByVal InFile As String, ByVal InFrom As Long) As String()
        Using S As New FileStream(Path.Combine(Folder, InFile), FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            S.Seek(InFrom, SeekOrigin.Begin)
            Return New StreamReader(S, Text.Encoding.GetEncoding("iso-8859-1")).ReadToEnd().Split({vbCrLf, vbLf}, StringSplitOptions.None)
        End Using
    End Function

#End Region

#Region "Dialogs, settings and data"

    Private Shared Function Pair(ByVal InDialog As String, ByVal InAction As Action(Of Form)) As KeyValuePair(Of String, Action(Of Form))
        Return New KeyValuePair(Of String, Action(Of Form))(InDialog, InAction)
    End Function

    ''' <summary>
    ''' Answers the message boxes at once and hands each dialog its step, one step at a time; a step
    ''' runs from the dialog's own message loop, so what it opens is answered in turn.
    ''' </summary>
    Private Sub WatchDialogs(ByVal sender As Object, ByVal e As EventArgs)
        Dim Forms As List(Of Form) = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()
        Dim Boxes As List(Of Form) = Forms.Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
        For Each Box As Form In Boxes.Where(Function(f) Not Answered.Contains(f))
            Answered.Add(Box)
            Messages.Add(Member(Of String)(Box, "msgbox_text"))
            Box.DialogResult = If(Member(Of MessageBoxButtons)(Box, "msgbox_buttons") = MessageBoxButtons.YesNo, DialogResult.Yes, DialogResult.OK)
        Next
        If Now > Deadline Then
            Errors.Add("Timed out with " & String.Join(", ", Forms.Select(Function(f) f.GetType().Name)))
            Deadline = Now.AddSeconds(5)
            For Each Dialog As Form In Forms.Where(Function(f) f IsNot Pos)
                Dialog.DialogResult = DialogResult.Cancel
            Next
        End If
        If Boxes.Count > 0 OrElse Posted OrElse Steps.Count = 0 OrElse Forms.Count = 0 Then Return
        Dim Top As Form = Forms.Last()
        If Top.GetType().Name <> Steps.Peek().Key Then Return
        Dim [Step] As Action(Of Form) = Steps.Dequeue().Value
        Posted = True
        Top.BeginInvoke(New MethodInvoker(
            Sub()
                Posted = False
                Try
                    [Step](Top)
                Catch ex As Exception
                    Errors.Add(ex.ToString())
                End Try
            End Sub))
    End Sub

    Private Shared Sub Raise(ByVal InControl As Control, ByVal InMethod As String, ByVal InKey As Keys)
        GetType(Control).GetMethod(InMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(InControl, {New KeyEventArgs(InKey)})
    End Sub

    Private Shared Function Ctl(Of T As Control)(ByVal InParent As Control, ByVal InName As String) As T
        Return CType(InParent.Controls.Find(InName, True).Single(), T)
    End Function

    ''' <summary>A member of the program that its own code uses (Friend or Private), by reflection.</summary>
    Private Shared Function Member(Of T)(ByVal InObject As Object, ByVal InName As String) As T
        Dim Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly
        Dim Ty As Type = InObject.GetType()
        Do While Ty IsNot Nothing
            Dim P As PropertyInfo = Ty.GetProperty(InName, Flags)
            If P IsNot Nothing Then Return CType(P.GetValue(InObject), T)
            Dim F As FieldInfo = Ty.GetField(InName, Flags)
            If F IsNot Nothing Then Return CType(F.GetValue(InObject), T)
            Ty = Ty.BaseType
        Loop
        Throw New MissingMemberException(InName)
    End Function

    ''' <summary>The program's My.Settings.</summary>
    Private Shared Property Setting(ByVal InName As String) As Object
        Get
            Return Settings()(InName)
        End Get
        Set(ByVal value As Object)
            Settings()(InName) = value
        End Set
    End Property

    Private Shared Function Settings() As ApplicationSettingsBase
        Return CType(GetType(SyroVo.FmPOS).Assembly.GetType("SyroVo.My.MySettings").GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
    End Function

    ''' <summary>Runs a statement on POSDB (parameters @P0, @P1 ...); returns the first value as text.</summary>
    Private Shared Function Local(ByVal InSql As String, ByVal ParamArray InArgs As Object()) As String
        Return Query(CStr(Setting("POSDBConnectionString")), InSql, InArgs)
    End Function

    Private Function Remote(ByVal InSql As String, ByVal ParamArray InArgs As Object()) As String
        Return Query(Server.CompanyConnectionString, InSql, InArgs)
    End Function

    Private Shared Function Query(ByVal InConn As String, ByVal InSql As String, ByVal InArgs As Object()) As String
        Using Conn As New SqlConnection(InConn)
            Conn.Open()
            Dim Cmd As New SqlCommand(InSql, Conn)
            For i As Integer = 0 To InArgs.Length - 1
                Cmd.Parameters.AddWithValue("@P" & i, InArgs(i))
            Next
            Return Convert.ToString(Cmd.ExecuteScalar())
        End Using
    End Function

    Private Shared Sub AddRow(ByVal InTable As DataTable, ByVal ParamArray InValues As Object())
        Dim Row As DataRow = InTable.NewRow()
        For i As Integer = 0 To InValues.Length - 1 Step 2
            Row(CStr(InValues(i))) = InValues(i + 1)
        Next
        InTable.Rows.Add(Row)
    End Sub

#End Region

End Class
