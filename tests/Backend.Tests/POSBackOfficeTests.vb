Imports System.Reflection
Imports System.Windows.Forms
Imports ZalnoTia

''' <summary>
''' 005's POS back office screens as the administrator uses them from the back office's menu,
''' against the server, with POS receipts uploaded as a terminal uploads them. Each test uses
''' outlets and items of its own, as the database is shared by the collection.
''' </summary>
<Collection("Server")>
Public Class POSBackOfficeTests
    Implements IDisposable

    Private ReadOnly Server As TestServer
    Private ReadOnly SM As IZalnoTia
    Private ReadOnly Opened As New List(Of Form)
    ''' <summary>The texts of the message boxes shown (each closed at once, as if OK were clicked).</summary>
    Private ReadOnly Messages As New List(Of String)
    Private ReadOnly MessageWatch As Timer
    ''' <summary>The day of the test receipts: away from today, whose receipts the terminal's tests download.</summary>
    Private Shared ReadOnly SaleDay As New Date(2031, 5, 12)

    Public Sub New(ByVal InServer As TestServer)
        Server = InServer
        SM = InServer.SystemManager
        SM.SetConnectionStr(TestServer.CompanyDB)
        MessageWatch = WatchMessages(Messages)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MessageWatch.Dispose()
        For Each F As Form In Opened
            F.Dispose()
        Next
    End Sub

    ' Two cashiers entered with their group and password; the password is stored encoded (a group
    ' and password changed, then cancelled, are not stored by the next Edit's Save), and a cashier
    ' with receipts cannot be deleted.
    <Fact>
    Public Sub POSUsersAreMaintained()
        Dim Screen As StdDBForm = OpenFromMenu("POS User Setting")
        Dim Codes As New List(Of String)
        For Each Group As String In {"RadioButton2", "RadioButton3"}
            Dim Code As String = "BOU" & SM.GetKey("POSBOTEST")
            Codes.Add(Code)
            Click(Screen, "tsbtnNew")
            Ctl(Of TextBox)(Screen, "POSUSER_CODETextBox").Text = Code
            Ctl(Of TextBox)(Screen, "POSUSER_NAMETextBox").Text = "Cashier " & Code
            Ctl(Of RadioButton)(Screen, Group).Checked = True
            Ctl(Of TextBox)(Screen, "txtPassword").Text = "pw" & Code
            Click(Screen, "tsbtnSave")
            Assert.Equal(FormDBStatus.Browse, Screen.DBStatus)
        Next
        Click(Screen, "tsbtnEdit")
        Ctl(Of RadioButton)(Screen, "RadioButton1").Checked = True
        Ctl(Of TextBox)(Screen, "txtPassword").Text = "other"
        Click(Screen, "tsbtnCancel")
        Click(Screen, "tsbtnEdit")
        Click(Screen, "tsbtnSave")
        SM.LoadGALNODEXMasterDataset_POSUser()
        Dim Users As GALNODEXMasterDataset = SM.GetGALNODEXMasterDataset()
        Dim Crypto As New JalsaLia.CSSimpleCrypto
        For i As Integer = 0 To 1
            Dim User As DataRow = Users.MST_POSUSER.Select("POSUSER_CODE = '" & Codes(i) & "'").Single()
            Assert.Equal({"Cashier " & Codes(i), CStr(i + 1), "pw" & Codes(i)}, {CStr(User("POSUSER_NAME")), CStr(User("POSUSER_GRP")), Crypto.Decrypt(CType(User("POSUSER_PASS"), Byte()))})
        Next

        UploadSales(NewOutlet(), CInt(Users.MST_POSUSER.Select("POSUSER_CODE = '" & Codes(1) & "'").Single()("POSUSERNO")), {10D})
        Click(Screen, "tsbtnDelete")
        Assert.Equal({"POS data exists, cannot delete record !"}, Messages)
        SM.LoadGALNODEXMasterDataset_POSUser()
        Assert.Single(SM.GetGALNODEXMasterDataset().MST_POSUSER.Select("POSUSER_CODE = '" & Codes(1) & "'"))
    End Sub

    ' A password longer than 15 characters keeps the cashier from being saved.
    <Fact>
    Public Sub POSUserPasswordIsAtMost15Characters()
        Dim Screen As StdDBForm = OpenFromMenu("POS User Setting")
        Dim Code As String = "BOU" & SM.GetKey("POSBOTEST")
        Click(Screen, "tsbtnNew")
        Ctl(Of TextBox)(Screen, "POSUSER_CODETextBox").Text = Code
        Ctl(Of TextBox)(Screen, "POSUSER_NAMETextBox").Text = "Cashier " & Code
        Dim Password As TextBox = Ctl(Of TextBox)(Screen, "txtPassword")
        Password.Text = New String("x"c, 16)
        Click(Screen, "tsbtnSave")
        Assert.Equal(FormDBStatus.NewData, Screen.DBStatus)
        Assert.Equal("Password length exceed limit [15] characters !", ScreenError(Screen, Password))
        SM.LoadGALNODEXMasterDataset_POSUser()
        Assert.Empty(SM.GetGALNODEXMasterDataset().MST_POSUSER.Select("POSUSER_CODE = '" & Code & "'"))
        Password.Text = New String("x"c, 15)
        Click(Screen, "tsbtnSave")
        SM.LoadGALNODEXMasterDataset_POSUser()
        Assert.Single(SM.GetGALNODEXMasterDataset().MST_POSUSER.Select("POSUSER_CODE = '" & Code & "'"))
    End Sub

    ' The GST rate, the four accounts and the two flags are stored under their setting names, also
    ' on a first run (no settings stored yet) cancelled once before; a cancel then brings back what
    ' was saved.
    <Fact>
    Public Sub POSSettingsAreSet()
        SM.LoadGALNODEXMasterDataset_POSSet()
        Dim Stored As GALNODEXMasterDataset = SM.GetGALNODEXMasterDataset()
        Stored.MST_POSSET.Cast(Of DataRow)().ToList().ForEach(Sub(r) r.Delete())
        SM.SaveGALNODEXMasterDataset(Stored)
        Dim Screen As StdDBForm = OpenFromMenu("POS Settings")
        Click(Screen, "tsbtnEdit")
        Click(Screen, "tsbtnCancel")
        Click(Screen, "tsbtnEdit")
        Ctl(Of TextBox)(Screen, "txtGST").Text = "6.5"
        For Each Pair As String() In {({"cbCash", "2100"}), ({"cbSales", "6100"}), ({"cbDiscount", "7200"}), ({"cbTax", "4100"})}
            Ctl(Of ComboBox)(Screen, Pair(0)).SelectedValue = Pair(1)
        Next
        Ctl(Of CheckBox)(Screen, "cxPriceTax").Checked = True
        Ctl(Of CheckBox)(Screen, "cxRoundd").Checked = True
        Click(Screen, "tsbtnSave")
        Assert.Empty(Messages)
        Dim Expected As New Dictionary(Of String, String) From {{"GST/VAT", "6.5"}, {"CASHACC", "2100"}, {"SALESACC", "6100"}, {"DISCACC", "7200"}, {"TAXACC", "4100"}, {"PRICETAX", "True"}, {"ROUNDD", "True"}}
        Assert.Equal(Expected, StoredPOSSettings())

        Click(Screen, "tsbtnEdit")
        Ctl(Of CheckBox)(Screen, "cxPriceTax").Checked = False
        Ctl(Of TextBox)(Screen, "txtGST").Text = "7"
        Click(Screen, "tsbtnCancel")
        Assert.Equal({"6.5", True}, New Object() {Ctl(Of TextBox)(Screen, "txtGST").Text, Ctl(Of CheckBox)(Screen, "cxPriceTax").Checked})

        ' Prices without tax and no rounding again, as the other tests' sales are.
        Click(Screen, "tsbtnEdit")
        Ctl(Of CheckBox)(Screen, "cxPriceTax").Checked = False
        Ctl(Of CheckBox)(Screen, "cxRoundd").Checked = False
        Click(Screen, "tsbtnSave")
        Assert.Equal({"False", "False"}, {StoredPOSSettings()("PRICETAX"), StoredPOSSettings()("ROUNDD")})
    End Sub

    ' The GST/VAT rate must be a number from 0 to 100: anything else is refused with a message.
    <Fact>
    Public Sub GSTRateIsFrom0To100()
        Dim Screen As StdDBForm = OpenFromMenu("POS Settings")
        Click(Screen, "tsbtnEdit")
        For Each Rate As String In {"100.5", "-1", "six"}
            Ctl(Of TextBox)(Screen, "txtGST").Text = Rate
            Click(Screen, "tsbtnSave")
            Assert.Equal(FormDBStatus.EDIT, Screen.DBStatus)
        Next
        Assert.Equal({"Value must between 0 - 100 !", "Value must between 0 - 100 !", "Value must be decimal !"}, Messages)
        Assert.DoesNotContain(StoredPOSSettings().Values, Function(v) v = "100.5" OrElse v = "-1" OrElse v = "six")
        Click(Screen, "tsbtnCancel")
    End Sub

    ' Receipts of two outlets show in one row for the day, a column per outlet titled with its name.
    <Fact>
    Public Sub DailySalesShowPerOutlet()
        Dim Outlets() As Integer = {NewOutlet(), NewOutlet()}
        UploadSales(Outlets(0), 1, {10D, 20D})
        UploadSales(Outlets(1), 1, {5D})
        Dim Screen As StdDBForm = OpenFromMenu("POS Daily Sales")
        Ctl(Of ComboBox)(Screen, "FrWH_NAMEComboBox").SelectedValue = Outlets(0)
        Ctl(Of ComboBox)(Screen, "ToWH_NAMEComboBox").SelectedValue = Outlets(1)
        SetPeriod(Screen, "FrDate", "ToDate")
        Ctl(Of Button)(Screen, "btnRetrieve").PerformClick()
        Dim Grid As DataGridView = Ctl(Of DataGridView)(Screen, "DailySalesByWarehousesDataGridView")
        Dim Day As DataGridViewRow = Grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) Not r.IsNewRow)
        Assert.Equal(SaleDay, CDate(Day.Cells("TranDateColumn").Value))
        Assert.Equal({30D, 5D, 0D}, {"WH01Column", "WH02Column", "WH03Column"}.Select(Function(c) CDec(Day.Cells(c).Value)))
        Assert.Equal({"Outlet " & Outlets(0), "Outlet " & Outlets(1)}, {Grid.Columns("WH01Column").HeaderText, Grid.Columns("WH02Column").HeaderText})
    End Sub

    ' The outlet's sales per item, with the total of the period.
    <Fact>
    Public Sub SalesShowPerItem()
        Dim Outlet As Integer = NewOutlet()
        UploadSales(Outlet, 1, {10D, 20D, 10D})
        Dim Screen As StdDBForm = OpenFromMenu("POS Item Sales")
        Ctl(Of ComboBox)(Screen, "FrWH_NAMEComboBox").SelectedValue = Outlet
        SetPeriod(Screen, "FrDate", "ToDate")
        Ctl(Of Button)(Screen, "btnRetrieve").PerformClick()
        Dim Rows = Ctl(Of DataGridView)(Screen, "DailySalesByWarehousesDataGridView").Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow)
        Assert.Equal({"I1 10", "I2 20", "I3 10"}, Rows.Select(Function(r) CStr(r.Cells("ITEMCODEDataGridViewTextBoxColumn").Value) & " " & CDec(r.Cells("TOTALAMTDataGridViewTextBoxColumn").Value).ToString("0")))
        Assert.Equal("40.00", Ctl(Of Label)(Screen, "lbTotalAmt").Text)
    End Sub

    ' The outlet's payments per currency, in the currency and at home.
    <Fact>
    Public Sub SalesShowPerTender()
        Dim Outlet As Integer = NewOutlet()
        UploadSales(Outlet, 1, {10D, 20D})
        Dim Screen As StdDBForm = OpenFromMenu("POS Tender Sales")
        Ctl(Of ComboBox)(Screen, "FrWH_NAMEComboBox").SelectedValue = Outlet
        SetPeriod(Screen, "FrDate", "ToDate")
        Ctl(Of Button)(Screen, "btnRetrieve").PerformClick()
        Dim Tender As DataGridViewRow = Ctl(Of DataGridView)(Screen, "DailySalesByWarehousesDataGridView").Rows.Cast(Of DataGridViewRow)().Single(Function(r) Not r.IsNewRow)
        Assert.Equal("RM", CStr(Tender.Cells("CURRCODEDataGridViewTextBoxColumn").Value))
        Assert.Equal({31.8D, 31.8D}, {CDec(Tender.Cells("CURRAMTDataGridViewTextBoxColumn").Value), CDec(Tender.Cells("PAYAMTDataGridViewTextBoxColumn").Value)})
    End Sub

    ' The summary of each outlet's month becomes its line; the saved posting, its first line then
    ' edited (cash and tax one more, Save clicked with the tax still in edit), debits cash and
    ' discount and credits sales and tax on the POS settings' accounts, balanced, and its totals
    ' count the line; a new posting follows at once. No posting is begun while the sales account
    ' is not set, the cash account set.
    <Fact>
    Public Sub POSSalesArePosted()
        SetPOSAccounts(InSalesAcc:="")
        Dim Outlets() As Integer = {NewOutlet(), NewOutlet()}
        Dim ds As New GALNODEXDataset
        AddReceipt(ds, Outlets(0), 1, 1D, False, {1D, 2D, 10D, 2D})
        AddReceipt(ds, Outlets(1), 1, 0D, False, {2D, 1D, 5D, 0D})
        SM.SaveGALNODEXDataset(ds)
        Dim Screen As StdDBForm = OpenFromMenu("POS Sales Posting")
        Click(Screen, "tsbtnNew")
        Assert.Equal({"Sales account not yet set !"}, Messages)
        Screen.Close()
        Messages.Clear()
        SetPOSAccounts()
        Screen = OpenFromMenu("POS Sales Posting")
        Click(Screen, "tsbtnNew")
        Ctl(Of ComboBox)(Screen, "FRWHNOComboBox").SelectedValue = Outlets(0)
        Ctl(Of ComboBox)(Screen, "TOWHNOComboBox").SelectedValue = Outlets(1)
        SetPeriod(Screen, "FRDATEDateTimePicker", "TODATEDateTimePicker")
        GenerateSummary(Screen)
        Click(Screen, "tsbtnSave")
        Dim PostNo As Integer = CInt(Ctl(Of TextBox)(Screen, "POSTSLNOTextBox").Text)
        Screen.Close()
        Screen = OpenFromMenu("POS Sales Posting")
        Click(Screen, "BindingNavigatorMoveLastItem")
        Assert.Equal(CStr(PostNo), Ctl(Of TextBox)(Screen, "POSTSLNOTextBox").Text)
        Click(Screen, "tsbtnEdit")
        Dim Lines As DataGridView = Ctl(Of DataGridView)(Screen, "TRN_POSTSLDDataGridView")
        EditCell(Lines, 0, "CASHAMT", "19.02")
        ClickCell(Lines, 0, "TAXAMT")
        Press(Lines, "2.02")
        Click(Screen, "tsbtnSave")
        Assert.Empty(Messages)
        Assert.Equal(FormDBStatus.Browse, Screen.DBStatus)
        Click(Screen, "tsbtnNew")
        Assert.Equal({FormDBStatus.NewData, 0}, New Object() {Screen.DBStatus, Lines.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow)})
        Click(Screen, "tsbtnCancel")

        SM.LoadCSPOSPOSTDataset(Today.AddDays(-1), Today.AddDays(1))
        Dim Saved As CSPOSPOSTDataset = SM.GetCSPOSPOSTDataset()
        Dim Head As DataRow = Saved.TRN_POSTSL.Select("POSTSLNO = " & PostNo).Single()
        Assert.Equal({24.32D, 25D, 3D, 2.32D}, {"TCASHAMT", "TSALESAMT", "TDISCAMT", "TTAXAMT"}.Select(Function(c) CDec(Head(c))))
        Assert.Equal({Outlets(0) & " 19.02", Outlets(1) & " 5.3"}, Saved.TRN_POSTSLD.Select("POSTSLNO = " & PostNo, "POSTSLDNO").Select(Function(r) r("WHNO") & " " & CDec(r("CASHAMT")).ToString("0.##")))
        SM.LoadCSSummaryDataset(Today.Year - 1, Today.Year + 1)
        Dim Ledger = SM.GetCSSummaryDataset().TRN_ACCHISTORY.Select("TRANTYPE = 'POSTSL' AND TRAN_NO = " & PostNo)
        Assert.Equal(New Dictionary(Of String, Decimal) From {{"2100", 24.32D}, {"7200", 3D}, {"6100", -25D}, {"4100", -2.32D}},
                     Ledger.ToDictionary(Function(r) CStr(r("ACC_CODE")), Function(r) CDec(r("ACC_AMT"))))
    End Sub

    ' Each outlet's line shows the outlet's name and holds its receipts' cash, sales before
    ' discount, line plus receipt discounts and tax (a deleted receipt left out); generating again
    ' overwrites the lines.
    <Fact>
    Public Sub PostingSummaryPerOutletFromReceipts()
        SetPOSAccounts()
        Dim Outlets() As Integer = {NewOutlet(), NewOutlet()}
        Dim ds As New GALNODEXDataset
        AddReceipt(ds, Outlets(0), 1, 1D, False, {1D, 2D, 10D, 2D})
        AddReceipt(ds, Outlets(0), 1, 0D, False, {2D, 1D, 5D, 0D})
        AddReceipt(ds, Outlets(0), 1, 0D, True, {1D, 10D, 10D, 0D})
        AddReceipt(ds, Outlets(1), 1, 0D, False, {3D, 3D, 4D, 0D})
        SM.SaveGALNODEXDataset(ds)
        Dim Screen As StdDBForm = OpenFromMenu("POS Sales Posting")
        Click(Screen, "tsbtnNew")
        Ctl(Of ComboBox)(Screen, "FRWHNOComboBox").SelectedValue = Outlets(0)
        Ctl(Of ComboBox)(Screen, "TOWHNOComboBox").SelectedValue = Outlets(1)
        SetPeriod(Screen, "FRDATEDateTimePicker", "TODATEDateTimePicker")
        GenerateSummary(Screen)
        GenerateSummary(Screen)
        Dim Lines = Ctl(Of DataGridView)(Screen, "TRN_POSTSLDDataGridView").Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).
            Select(Function(r) r.Cells("DataGridViewTextBoxColumn9").Value & " " & r.Cells("DataGridViewTextBoxColumn9").FormattedValue & " " & String.Join(" ", {"CASHAMTColumn", "DataGridViewTextBoxColumn10", "DataGridViewTextBoxColumn11", "DataGridViewTextBoxColumn12"}.Select(Function(c) CDec(r.Cells(c).Value).ToString("0.##"))))
        Assert.Equal({Outlets(0) & " Outlet " & Outlets(0) & " 23.32 25 3 1.32", Outlets(1) & " Outlet " & Outlets(1) & " 12.72 12 0 0.72"}, Lines)
        Click(Screen, "tsbtnCancel")
    End Sub

    ' An order from a warehouse to two outlets (a third added, then deleted by its row header and
    ' Delete) with two item lines (each with its item's name) is stored with its amount, the sum of
    ' quantity times price; a third line emptied of its item code is gone, alone.
    <Fact>
    Public Sub DistributionOrderIsSaved()
        Dim Source As Integer = NewOutlet()
        Dim Targets() As Integer = {NewOutlet(), NewOutlet()}
        Dim Items() As String = {NewItem(4D), NewItem(2.5D)}
        Dim Code As String = "BODTO" & SM.GetKey("POSBOTEST")
        Dim Screen As StdDBForm = OpenFromMenu("Distribution Order")
        Click(Screen, "tsbtnNew")
        Ctl(Of TextBox)(Screen, "TRAN_CODETextBox").Text = Code
        Ctl(Of ComboBox)(Screen, "WHNOComboBox").SelectedValue = Source
        For Each Target As Integer In Targets.Concat({NewOutlet()})
            Ctl(Of ComboBox)(Screen, "WH_NAMEComboBox").SelectedValue = Target
            Ctl(Of Button)(Screen, "btnAdd").PerformClick()
        Next
        ' A row header clicked on the target grid never clicked makes that line current.
        Dim Outlets As DataGridView = Ctl(Of DataGridView)(Screen, "TRN_DTOWHDataGridView")
        GridTyping.MouseClick(Outlets, -1, 1)
        Assert.Equal(1, Outlets.CurrentCellAddress.Y)
        GridTyping.MouseClick(Outlets, -1, 2)
        Key(Outlets, Keys.Delete)
        Application.DoEvents()
        Dim Lines As DataGridView = Ctl(Of DataGridView)(Screen, "TRN_DTODDataGridView")
        For i As Integer = 0 To 1
            TypeLine(Lines, "ITEM_CODE", Items(i), "QTY", CStr(3 - i))
        Next
        GridTyping.EmptyItemCode(Lines, Lines.NewRowIndex)
        Click(Screen, "tsbtnSave")
        Assert.Empty(Messages)
        Assert.Equal(FormDBStatus.Browse, Screen.DBStatus)

        SM.LoadCSPOSDTODataset(Today.AddDays(-1), Today.AddDays(1))
        Dim Saved As CSPOSDTODataset = SM.GetCSPOSDTODataset()
        Dim Order As DataRow = Saved.TRN_DTO.Select("TRAN_CODE = '" & Code & "'").Single()
        Assert.Equal({Source, 17}, {CInt(Order("WHNO")), CInt(Order("DTO_AMT"))})
        Assert.Equal(Targets, Saved.TRN_DTOWH.Select("DTONO = " & Order("DTONO"), "WHNO").Select(Function(r) CInt(r("WHNO"))))
        Assert.Equal({Items(0) & " Item " & Items(0).Substring(3) & " 3", Items(1) & " Item " & Items(1).Substring(3) & " 2"},
                     Saved.TRN_DTOD.Select("DTONO = " & Order("DTONO"), "DTODNO").Select(Function(r) r("ITEM_CODE") & " " & r("ITEM_NAME") & " " & r("QTY")))
        Click(Screen, "tsbtnEdit")
        TypeLine(Lines, "ITEM_CODE", NewItem(1D))
        Click(Screen, "tsbtnCancel")
        Assert.Equal(2, Lines.Rows.Count)
    End Sub

    ' An order takes an outlet and an item once: the same outlet or item again is refused.
    <Fact>
    Public Sub DuplicateOutletOrItemIsRefused()
        Dim Outlet As Integer = NewOutlet()
        Dim Item As String = NewItem(1D)
        Dim Screen As StdDBForm = OpenFromMenu("Distribution Order")
        Click(Screen, "tsbtnNew")
        Ctl(Of TextBox)(Screen, "TRAN_CODETextBox").Text = "BODTO" & SM.GetKey("POSBOTEST")
        For i As Integer = 1 To 2
            Ctl(Of ComboBox)(Screen, "WH_NAMEComboBox").SelectedValue = Outlet
            Ctl(Of Button)(Screen, "btnAdd").PerformClick()
        Next
        Assert.Single(Ctl(Of DataGridView)(Screen, "TRN_DTOWHDataGridView").Rows)
        Dim Lines As DataGridView = Ctl(Of DataGridView)(Screen, "TRN_DTODDataGridView")
        TypeLine(Lines, "ITEM_CODE", Item)
        TypeLine(Lines, "ITEM_CODE", Item)
        Assert.Equal(2, Messages.Count)
        Assert.Matches("^Warehouse .*already added !$", Messages(0))
        Assert.Equal("Item already entered !", Messages(1))
        Assert.True(Lines.IsCurrentCellInEditMode)
        Click(Screen, "tsbtnCancel")
    End Sub

    ' A promotion of two items (their codes typed in lines the Down key adds, stored with their
    ' names; a third line emptied of its code is gone) with a quantity-break rule, valid a year from
    ' the business date; then edited, its second item changed and a repurchase tier under the rule;
    ' a new promotion follows at once (an item of the first promotion is taken), and moving back
    ' from it shows the lines again. An Item# picked
    ' again by Space in its edit and saved at once: the code typed next into it is looked up (none:
    ' refused); Cancel drops it at once, as a rule's Qty To typed into its edit, also on a rule line
    ' added in the Edit; an Edit saved untouched then stores the promotion as it was.
    <Fact>
    Public Sub PromotionIsSaved()
        Dim ItemCodes() As String = {NewItem(8D), NewItem(6D), NewItem(4D)}
        Dim Code As String = "BOPRM" & SM.GetKey("POSBOTEST")
        Dim Screen As StdDBForm = OpenFromMenu("Promotion Setting")
        Click(Screen, "tsbtnNew")
        Ctl(Of TextBox)(Screen, "PRM_CODETextBox").Text = Code
        Ctl(Of TextBox)(Screen, "PRM_NAMETextBox").Text = "Buy more of " & ItemCodes(0)
        Screen.ValidateChildren()
        Dim Items As DataGridView = Ctl(Of DataGridView)(Screen, "ItemsGridView")
        For i As Integer = 0 To 1
            GridTyping.Press(Items, "{DOWN}")
            EditCell(Items, i, "ITEM_CODE", ItemCodes(i))
        Next
        GridTyping.Press(Items, "{DOWN}")
        GridTyping.EmptyItemCode(Items, 2)
        Dim Rules As DataGridView = Ctl(Of DataGridView)(Screen, "RulesGridView")
        GridTyping.Press(Rules, "{DOWN}")
        EditCell(Rules, 0, "TOQTY", "5")
        EditCell(Rules, 0, "DISCOUNT", "10")
        Click(Screen, "tsbtnSave")
        Click(Screen, "tsbtnEdit")
        EditCell(Items, 1, "ITEM_CODE", ItemCodes(2))
        Dim Tiers As DataGridView = Ctl(Of DataGridView)(Screen, "RepurchaseGridView")
        GridTyping.Press(Tiers, "{DOWN}")
        EditCell(Tiers, 0, "FRQTY", "6")
        EditCell(Tiers, 0, "TOQTY", "10")
        EditCell(Tiers, 0, "PRICE", "7")
        Click(Screen, "tsbtnSave")
        Assert.Empty(Messages)
        Assert.Equal(FormDBStatus.Browse, Screen.DBStatus)
        Click(Screen, "tsbtnNew")
        Assert.Equal({FormDBStatus.NewData, 0, 0}, New Object() {Screen.DBStatus, Items.RowCount, Rules.RowCount})
        Ctl(Of TextBox)(Screen, "PRM_CODETextBox").Text = Code & "B"
        Screen.ValidateChildren()
        GridTyping.Press(Items, "{DOWN}")
        EditCell(Items, 0, "ITEM_CODE", ItemCodes(0))
        Assert.Equal({"", ItemCodes(0)}, {String.Join(", ", Messages), CStr(Items.Rows(0).Cells(0).FormattedValue)})
        Click(Screen, "tsbtnCancel")
        Click(Screen, "BindingNavigatorMoveFirstItem")
        Assert.Equal({Code, "2 1 1"}, {Ctl(Of TextBox)(Screen, "PRM_CODETextBox").Text, Items.RowCount & " " & Rules.RowCount & " " & Tiers.RowCount})
        Click(Screen, "tsbtnEdit")
        ClickCell(Items, 0, "ITEM_CODE")
        Answer(Sub() GridTyping.Press(Items, "{F2} "), InDialog:=Sub(D) Key(D, Keys.Enter))
        Click(Screen, "tsbtnSave")
        Click(Screen, "tsbtnEdit")
        EditCell(Items, 0, "ITEM_CODE", "NO" & Code)
        Click(Screen, "tsbtnCancel")
        Assert.Equal({"Item not found !"}, Messages)
        Click(Screen, "tsbtnEdit")
        ClickCell(Rules, 0, "TOQTY")
        GridTyping.Press(Rules, "{F2}{BACKSPACE}7")
        Click(Screen, "tsbtnCancel")
        Assert.Equal({ItemCodes(0), "5"}, {Items.Rows(0).Cells(0).FormattedValue, Rules.Rows(0).Cells(1).FormattedValue})
        Click(Screen, "tsbtnEdit")
        GridTyping.Press(Rules, "{DOWN}")
        ClickCell(Rules, 1, "TOQTY")
        GridTyping.Press(Rules, "{F2}{BACKSPACE}7")
        Click(Screen, "tsbtnCancel")
        Assert.Equal({"Item not found !", "1"}, {String.Join(", ", Messages), CStr(Rules.RowCount)})
        Click(Screen, "tsbtnEdit")
        Click(Screen, "tsbtnSave")

        SM.LoadGALNODEXPromoDataset()
        Dim Saved As GALNODEXPromoDataset = SM.GetGALNODEXPromoDataset()
        Dim Promo As DataRow = Saved.TRN_PROMO.Select("PRM_CODE = '" & Code & "'").Single()
        Assert.Equal(Today.AddDays(365), CDate(Promo("ENDDATE")).Date)
        Assert.Equal({ItemCodes(0), ItemCodes(2)}.Select(Function(c) c & " Item " & c.Substring(3)), Saved.TRN_PROMOITM.Select("PRMNO = " & Promo("PRMNO"), "PRMITMNO").Select(Function(r) "BOI" & CInt(r("ITEM_NO")) & " " & CStr(r("ITEM_NAME"))))
        Dim SavedRule As DataRow = Saved.TRN_PRMRULES.Select("PRMNO = " & Promo("PRMNO")).Single()
        Assert.Equal({1D, 5D, 10D}, {"FRQTY", "TOQTY", "DISCOUNT"}.Select(Function(c) CDec(SavedRule(c))))
        Dim SavedTier As DataRow = Saved.TRN_PROMORP.Select("PRMRULENO = " & SavedRule("PRMRULENO")).Single()
        Assert.Equal({6D, 10D, 7D}, {"FRQTY", "TOQTY", "PRICE"}.Select(Function(c) CDec(SavedTier(c))))
    End Sub

#Region "Data of the tests"
    ''' <summary>A new active item of the test's own at InPrice; returns its code.</summary>
    Private Function NewItem(ByVal InPrice As Decimal) As String
        SM.LoadGarvoZaDataset()
        Dim ds As CSAccInvDataset = SM.GetGarvoZaDataset()
        If ds.MST_ITEM_TYPE.Rows.Count = 0 Then AddRow(ds.MST_ITEM_TYPE, "ITEM_TYPE_NO", SM.GetKey("ITEMTYPENO"), "ITEM_TYPE_NAME", "Goods", "IS_SERVICE", False)
        Dim No As Integer = SM.GetKey("ITEMNO")
        AddRow(ds.MST_ITEMS, "ITEM_NO", No, "ITEM_CODE", "BOI" & No, "ITEM_NAME", "Item " & No, "ITEM_TYPE_NO", ds.MST_ITEM_TYPE.Rows(0)("ITEM_TYPE_NO"),
               "UNIT_PRICE", InPrice, "STD_COST", InPrice / 2, "COGS_ACC", "7200", "INV_ACC", "2100", "ISACTIVE", True, "MEMO", "")
        SM.SaveGarvoZaDataset(ds)
        Return "BOI" & No
    End Function


    ''' <summary>The stored POS settings by name.</summary>
    Private Function StoredPOSSettings() As Dictionary(Of String, String)
        SM.LoadGALNODEXMasterDataset_POSSet()
        Return SM.GetGALNODEXMasterDataset().MST_POSSET.Cast(Of DataRow)().ToDictionary(Function(r) CStr(r("POSSET_NAME")), Function(r) Convert.ToString(r("POSSET_VALUE")))
    End Function


    Private Function NewOutlet() As Integer
        SM.LoadGarvoZaDataset()
        Dim ds As CSAccInvDataset = SM.GetGarvoZaDataset()
        Dim No As Integer = SM.GetKey("WHNO")
        AddRow(ds.MST_WAREHOUSE, "WHNO", No, "WH_NAME", "Outlet " & No)
        SM.SaveGarvoZaDataset(ds)
        Return No
    End Function

    ''' <summary>
    ''' Uploads, as a terminal does, one receipt of SaleDay at the outlet per amount of InTotals (before
    ''' tax, 6% tax on top), each one line of an item with that price.
    ''' </summary>
    Private Sub UploadSales(ByVal InWHNO As Integer, ByVal InUserNo As Integer, ByVal InTotals As Decimal())
        Dim ds As New GALNODEXDataset
        For i As Integer = 0 To InTotals.Length - 1
            AddReceipt(ds, InWHNO, InUserNo, 0D, False, {i + 1, 1D, InTotals(i), 0D})
        Next
        SM.SaveGALNODEXDataset(ds)
    End Sub

    ''' <summary>
    ''' A receipt of SaleDay with a receipt discount, 6% tax on top and paid in RM in full; InLines are
    ''' {item, quantity, price, line discount}.
    ''' </summary>
    Private Shared Sub AddReceipt(ByVal ds As GALNODEXDataset, ByVal InWHNO As Integer, ByVal InUserNo As Integer, ByVal InDiscount As Decimal, ByVal InDeleted As Boolean, ByVal ParamArray InLines As Decimal()())
        Dim POSNo As Guid = Guid.NewGuid()
        Dim SubTotal As Decimal = InLines.Sum(Function(l) l(1) * l(2) - l(3))
        Dim Total As Decimal = SubTotal - InDiscount
        Dim Tax As Decimal = Math.Round(Total * 0.06D, 2)
        AddRow(ds.TRN_POS, "POSNO", POSNo, "WHNO", InWHNO, "RCPNO", ds.TRN_POS.Rows.Count + 1, "TRAN_DATE", SaleDay.AddHours(10), "SUBTOTAL", SubTotal,
               "ORG_DISCOUNT", InDiscount, "DISCOUNT", InDiscount, "TOTALAMT", Total, "PAYAMT", Total + Tax, "CHGAMT", 0D, "GSTRATE", 6D, "GSTAMT", Tax,
               "CREATEUSERNO", InUserNo, "IS_DELETED", InDeleted)
        For Each L As Decimal() In InLines
            AddRow(ds.TRN_POSD, "POSDNO", Guid.NewGuid(), "POSNO", POSNo, "ITEMNO", CInt(L(0)), "ITEM_CODE", "I" & L(0), "ITEM_NAME", "Item " & L(0),
                   "QTY", CInt(L(1)), "ORG_PRICE", L(2), "PRICE", L(2), "ORG_DISCOUNT", L(3), "DISCOUNT", L(3), "TOTALAMT", L(1) * L(2) - L(3),
                   "CREATEUSERNO", InUserNo, "IS_DELETED", InDeleted)
        Next
        AddRow(ds.TRN_POSPAY, "PAYNO", Guid.NewGuid(), "POSNO", POSNo, "ORG_CURR_AMT", Total + Tax, "CURR_AMT", Total + Tax, "CURR_CODE", "RM",
               "CURR_NAME", "Ringgit Malaysia", "CURR_RATE", 1D, "PAYAMT", Total + Tax, "CREATEUSERNO", InUserNo, "IS_DELETED", InDeleted)
    End Sub

    ''' <summary>The POS settings that the posting takes its accounts from, stored as the settings screen stores them.</summary>
    Private Sub SetPOSAccounts(Optional ByVal InSalesAcc As String = "6100")
        SM.LoadGALNODEXMasterDataset_POSSet()
        Dim ds As GALNODEXMasterDataset = SM.GetGALNODEXMasterDataset()
        For Each Pair As String() In {({"CASHACC", "2100"}), ({"SALESACC", InSalesAcc}), ({"DISCACC", "7200"}), ({"TAXACC", "4100"}), ({"PRICETAX", "False"})}
            Dim Found As DataRow() = ds.MST_POSSET.Select("POSSET_NAME = '" & Pair(0) & "'")
            If Found.Length = 0 Then
                AddRow(ds.MST_POSSET, "POSSETNO", SM.GetKey("POSSETNO"), "POSSET_NAME", Pair(0), "POSSET_VALUE", Pair(1))
            Else
                Found(0)("POSSET_VALUE") = Pair(1)
            End If
        Next
        SM.SaveGALNODEXMasterDataset(ds)
    End Sub

    Private Shared Function AddRow(ByVal InTable As DataTable, ByVal ParamArray InValues() As Object) As DataRow
        Dim Row As DataRow = InTable.NewRow()
        For i As Integer = 0 To InValues.Length - 2 Step 2
            Row(CStr(InValues(i))) = InValues(i + 1)
        Next
        InTable.Rows.Add(Row)
        Return Row
    End Function
#End Region

#Region "Driving the back office"
    ''' <summary>Logs in as the administrator and clicks the menu entry InText; returns the screen it opened.</summary>
    Private Function OpenFromMenu(ByVal InText As String) As StdDBForm
        Dim Dlg As Backend.FmLogin = AdminLogin(SM)
        Opened.Add(Dlg)
        Dim Main As New Backend.FmMain(Dlg)
        Opened.Insert(0, Main)
        Main.Show()
        Main.MainMenuStrip.Items.Cast(Of ToolStripMenuItem)().SelectMany(Function(m) m.DropDownItems.Cast(Of ToolStripItem)()).Single(Function(i) i.Text = InText).PerformClick()
        Application.DoEvents()
        Return CType(Main.MdiChildren.Last(), StdDBForm)
    End Function

    ''' <summary>The period of an inquiry or a posting: the day before SaleDay and SaleDay.</summary>
    Private Shared Sub SetPeriod(ByVal InScreen As StdDBForm, ByVal InFrom As String, ByVal InTo As String)
        Ctl(Of DateTimePicker)(InScreen, InFrom).Value = SaleDay.AddDays(-1)
        Ctl(Of DateTimePicker)(InScreen, InTo).Value = SaleDay
    End Sub

    ''' <summary>
    ''' Leaves the posting's fields (their values go into the row) and clicks "Generate Sales Summary".
    ''' </summary>
    Private Shared Sub GenerateSummary(ByVal InScreen As StdDBForm)
        InScreen.ValidateChildren()
        Ctl(Of Button)(InScreen, "btnGenSales").PerformClick()
    End Sub

    ''' <summary>The error the screen shows beside InControl.</summary>
    Private Shared Function ScreenError(ByVal InScreen As StdDBForm, ByVal InControl As Control) As String
        Return CType(GetType(StdDBForm).GetProperty("ErrorProvider1", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(InScreen), ErrorProvider).GetError(InControl)
    End Function
#End Region
End Class
