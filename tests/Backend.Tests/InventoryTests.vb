Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms
Imports ZalnoTia

''' <summary>
''' The inventory jobs (004) through their screens as the back office opens them after the
''' administrator's login, driven through their controls and toolbar; then the rules they rest on.
''' While a step runs, a timer answers what the screen opens modally (message boxes, dialogs,
''' called screens). The masters the documents need are stored through the server.
''' </summary>
<Collection("Server")>
Public Class InventoryTests
    Implements IDisposable

    Private ReadOnly Server As TestServer
    Private ReadOnly SM As IZalnoTia
    Private ReadOnly Main As Backend.FmMain
    Private ReadOnly Login As Backend.FmLogin
    Private ReadOnly Today As Date = Date.Today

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

    ' Item types, colours, sizes, groups, class 1 and class 2, each added on its own screen from
    ' the menu and stored.
    <Fact>
    Public Sub MaintainItemMasters()
        Dim Code As String = "IM" & SM.GetKey("TESTINV")
        Dim F As StdDBForm = Open("Item Type")
        Click(F, "tsbtnNew")
        Ctl(Of TextBox)(F, "ITEM_TYPE_NAMETextBox").Text = "Type " & Code
        Ctl(Of CheckBox)(F, "IS_SERVICECheckBox").Checked = True
        Save(F)
        Assert.Equal(True, CBool(Scalar("SELECT IS_SERVICE FROM MST_ITEM_TYPE WHERE ITEM_TYPE_NAME = @P", "Type " & Code)))
        For Each Screen As String() In {New String() {"Color", "COLOR", "MST_ITMCOLOR"}, New String() {"Size", "SIZE", "MST_ITMSIZE"},
                                         New String() {"Item Group", "ITMGRP", "MST_ITMGRP"}, New String() {"Class 1", "CLASS1", "MST_CLASS1"},
                                         New String() {"Class 2", "CLASS2", "MST_CLASS2"}}
            F = Open(Screen(0))
            Click(F, "tsbtnNew")
            Ctl(Of TextBox)(F, Screen(1) & "_CODETextBox").Text = Code
            Ctl(Of TextBox)(F, Screen(1) & "_NAMETextBox").Text = Screen(0) & " " & Code
            Save(F)
            Assert.Equal(Screen(0) & " " & Code, Scalar("SELECT " & Screen(1) & "_NAME FROM " & Screen(2) & " WHERE " & Screen(1) & "_CODE = @P", Code))
        Next
    End Sub

    ' A warehouse with its address and contact; a key typed after Save without a click changes no
    ' box (the contact typed last, greyed) and leaves nothing to save, so Edit and Save store the same.
    <Fact>
    Public Sub MaintainWarehouses()
        Dim Name As String = "Depot " & SM.GetKey("TESTINV")
        Dim F As StdDBForm = Open("Warehouse")
        Click(F, "tsbtnNew")
        Ctl(Of TextBox)(F, "WH_NAMETextBox").Text = Name
        Ctl(Of TextBox)(F, "WH_ADDR1TextBox").Text = "1 Harbour Road"
        GridTyping.Press(Ctl(Of TextBox)(F, "CONTACTTextBox"), "Ann")
        Save(F)
        GridTyping.Press(F, "Q")
        Assert.False(F.NeedSave)
        Click(F, "tsbtnEdit")
        Save(F)
        Assert.Equal("Ann", Scalar("SELECT CONTACT FROM MST_WAREHOUSE WHERE WH_ADDR1 = '1 Harbour Road' AND WH_NAME = @P", Name))
    End Sub

    ' An item with its type, accounts (the COGS combo opened by a click on its arrow and closed by
    ' Escape keeps its account), colour, size, group (picked in the group dialog), classes
    ' (class 1 added on the screen its "..." opens) and a barcode; the net price is computed from a
    ' tax-inclusive price; its code then changed through Edit keeps its barcode.
    <Fact>
    Public Sub MaintainItems()
        Dim M As Masters = NewMasters()
        Dim Code As String = "ITM" & SM.GetKey("TESTINV")
        Dim F As StdDBForm = Open("Item Master File")
        Click(F, "tsbtnNew")
        Ctl(Of TextBox)(F, "ITEM_CODETextBox").Text = Code
        Ctl(Of TextBox)(F, "ITEM_NAMETextBox").Text = "Name " & Code
        Ctl(Of TextBox)(F, "STD_COSTTextBox").Text = "60"
        Ctl(Of TextBox)(F, "BARCODE1TextBox").Text = "B" & Code
        Ctl(Of ComboBox)(F, "ITEM_TYPE_NOComboBox").SelectedValue = M.ItemType
        Dim Cogs As ComboBox = Ctl(Of ComboBox)(F, "COGS_ACCComboBox")
        Cogs.SelectedValue = "7200"
        DropDownKeys(Cogs, Keys.Escape)
        Ctl(Of ComboBox)(F, "INV_ACCComboBox").SelectedValue = "2100"
        For Each Pick As String In {"COLOR", "SIZE", "CLASS2"}
            Ctl(Of ComboBox)(F, Pick & "_CODEComboBox").SelectedValue = M.Code
        Next
        Answer(Sub() Ctl(Of Button)(F, "Button1").PerformClick(), InDialog:=Sub(D)
                                                                          Click(D, "tsbtnNew")
                                                                          Ctl(Of TextBox)(D, "CLASS1_CODETextBox").Text = "C" & Code
                                                                          Ctl(Of TextBox)(D, "CLASS1_NAMETextBox").Text = "Class " & Code
                                                                          Save(CType(D, StdDBForm))
                                                                          D.Close()
                                                                      End Sub)
        Ctl(Of ComboBox)(F, "CLASS1_CODEComboBox").SelectedValue = "C" & Code
        Dim Group As TextBox = Ctl(Of TextBox)(F, "ITMGRP_CODETextBox")
        Answer(Sub() Key(Group, Keys.Space), InDialog:=Sub(D)
                                                           Ctl(Of TextBox)(D, "TextBox1").Text = M.Code
                                                           Ctl(Of Button)(D, "OK_Button").PerformClick()
                                                       End Sub)
        Assert.Equal(M.Code, Group.Text)
        Assert.Equal("Group " & M.Code, Ctl(Of Label)(F, "lbItmGrpName").Text)
        Ctl(Of TextBox)(F, "TextBox1").Text = "10"
        Ctl(Of TextBox)(F, "TextBox2").Text = "121"
        Key(Ctl(Of TextBox)(F, "TextBox2"), Keys.Return)
        Assert.Equal("110", Ctl(Of TextBox)(F, "UNIT_PRICETextBox").Text)
        Save(F)
        Dim Row As DataRow = Query("SELECT * FROM MST_ITEMS WHERE ITEM_CODE = @P", Code).Rows(0)
        Assert.Equal(110D, CDec(Row("UNIT_PRICE")))
        Assert.Equal(60D, CDec(Row("STD_COST")))
        Assert.Equal(M.ItemType, CInt(Row("ITEM_TYPE_NO")))
        Assert.Equal("7200", Row("COGS_ACC"))
        Assert.Equal("2100", Row("INV_ACC"))
        Assert.Equal("B" & Code, Row("BARCODE1"))
        Assert.True(CBool(Row("ISACTIVE")))
        For Each Column As String In {"COLOR_CODE", "SIZE_CODE", "ITMGRP_CODE", "CLASS2_CODE"}
            Assert.Equal(M.Code, Row(Column))
        Next
        Assert.Equal("C" & Code, Row("CLASS1_CODE"))
        ' Its code changed in an edit, its own barcode is no clash.
        Click(F, "tsbtnEdit")
        Ctl(Of TextBox)(F, "ITEM_CODETextBox").Text = Code & "R"
        Save(F)
        Assert.Equal("B" & Code, Scalar("SELECT BARCODE1 FROM MST_ITEMS WHERE ITEM_CODE = @P", Code & "R"))
    End Sub

    ' A receipt of three lines of two items into a warehouse, the first picked with Space over
    ' another code typed into the new-row line: its amount, its lines (each with its item's code),
    ' its ledger rows (inventory against payables) and the stock it adds; a second receipt right
    ' after it in the same window, and the first one's second line changed through Edit.
    <Fact>
    Public Sub ReceiveGoods()
        Dim M As Masters = NewMasters()
        Dim Other As String = NewItem(M, 2D)
        Dim F As StdDBForm = Open("Receiving")
        Dim No As Integer = NewDocument(F, "RC", "TRN_RCBindingSource", M)
        Choose(Ctl(Of ComboBox)(F, "VendorCombobox"), M.Vendor)
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_RCDDataGridView")
        PickItem(Grid, Other, M.Item, "10")
        AddLine(F, "TRN_RCD", Other, 5)
        AddLine(F, "TRN_RCD", M.Item, 1)
        Save(F)
        Assert.Equal(11 * 4D + 5 * 2D, CDec(Scalar("SELECT RC_AMT FROM TRN_RC WHERE RCNO = @P", No)))
        Assert.Equal(3, CInt(Scalar("SELECT COUNT(*) FROM TRN_RCD D INNER JOIN MST_ITEMS I ON D.ITEM_NO = I.ITEM_NO AND D.ITEM_CODE = I.ITEM_CODE WHERE RCNO = @P", No)))
        Dim Posted As Dictionary(Of String, Decimal) = Ledger("RC", No)
        Assert.Equal(54D, Posted("2100"))
        Assert.Equal(-54D, Posted("4100"))
        Assert.Equal(11, Balance(M, M.Item)("RC_QTY"))
        ' New right after the save takes its line in the same window.
        Dim Later As Integer = NewDocument(F, "RC", "TRN_RCBindingSource", M)
        Choose(Ctl(Of ComboBox)(F, "VendorCombobox"), M.Vendor)
        AddLine(F, "TRN_RCD", Other, 2)
        Save(F)
        Assert.Equal(2, CInt(Scalar("SELECT SUM(QTY) FROM TRN_RCD WHERE RCNO = @P", Later)))
        ' From the first receipt's third line to the one line of the second and back; the second
        ' line takes a change through Edit.
        Dim Receipts As BindingSource = Member(Of BindingSource)(F, "TRN_RCBindingSource")
        Receipts.Position = Receipts.Find("RCNO", No)
        GridTyping.ClickCell(Grid, 2, "QTY")
        Receipts.Position = Receipts.Find("RCNO", Later)
        Assert.Equal(Other, Grid.Rows(0).Cells(Column(Grid, "ITEM_CODE").Index).FormattedValue)
        Receipts.Position = Receipts.Find("RCNO", No)
        Assert.Equal("5", Grid.Rows(1).Cells(Column(Grid, "QTY").Index).FormattedValue)
        Click(F, "tsbtnEdit")
        GridTyping.EditCell(Grid, 1, "QTY", "6")
        Save(F)
        Assert.Equal(17, CInt(Scalar("SELECT SUM(QTY) FROM TRN_RCD WHERE RCNO = @P", No)))
    End Sub

    ' A delivery order to a customer: the ship-to comes from the customer (who has no phone or fax),
    ' the amount from the lines, the cost goes to the ledger and the stock goes down. Its line's
    ' item is picked with Space over another code typed (minus there takes its quantity down to 1,
    ' no lower); a second line emptied of its code is gone.
    <Fact>
    Public Sub IssueDeliveryOrder()
        Dim M As Masters = NewMasters()
        Dim Earlier As Integer = SaveDO(M, M.Item, 1)
        Dim Other As String = NewItem(M, 1D)
        Dim F As StdDBForm = Open("Delivery Order")
        ' The customer's earlier order is on screen, so the new one starts from this customer.
        Dim Orders As BindingSource = Member(Of BindingSource)(F, "TRN_DOBindingSource")
        Orders.Position = Orders.Find("DONO", Earlier)
        Dim No As Integer = NewDocument(F, "DO", "TRN_DOBindingSource", M)
        Choose(Ctl(Of ComboBox)(F, "CUSTOMER_CODEComboBox"), M.Customer)
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_DODDataGridView")
        PickItem(Grid, "X" & M.Item, M.Item, "3")
        ' Minus in the Item# cell stops at 1, plus raises it again.
        GridTyping.ClickCell(Grid, 0, "ITEM_CODE")
        GridTyping.Press(Grid, "{F2}----")
        Key(Grid.EditingControl, Keys.Add)
        Key(Grid.EditingControl, Keys.Add)
        GridTyping.Press(Grid, "{TAB}")
        Assert.Equal(3, CInt(Cell(Grid.Rows(0), "QTY")))
        AddLine(F, "TRN_DOD", Other, 1)
        Assert.Empty(Answer(Sub() GridTyping.EmptyItemCode(Grid, 1)))
        Save(F)
        Assert.Equal(M.Item, Scalar("SELECT I.ITEM_CODE FROM TRN_DOD D INNER JOIN MST_ITEMS I ON D.ITEM_NO = I.ITEM_NO AND D.ITEM_CODE = I.ITEM_CODE WHERE DONO = @P", No))
        Dim Row As DataRow = Query("SELECT * FROM TRN_DO WHERE DONO = @P", No).Rows(0)
        Assert.Equal(30D, CDec(Row("DO_AMT")))
        Assert.Equal(M.Customer, Row("CUSTOMER_CODE"))
        Assert.Equal("1 Ship Road", Row("SHIPADDR1"))
        Assert.Equal(12D, Ledger("DO", No)("7200"))
        Assert.Equal(-12D, Ledger("DO", No)("2100"))
        Assert.Equal(4, Balance(M, M.Item)("DO_QTY"))
    End Sub

    ' With no delivery order in the view window the login gave, the screen opens and closes.
    <Fact>
    Public Sub DeliveryOrderClosesWithNone()
        Dim Info As JalsaLia.CSSystemInfo = Login.SystemInfo
        Dim Span As Date() = {Info.StartDate, Info.EndDate}
        Info.StartDate = New Date(1990, 1, 1)
        Info.EndDate = New Date(1990, 1, 31)
        Try
            Dim F As StdDBForm = Open("Delivery Order")
            Assert.Equal(0, Member(Of BindingSource)(F, "TRN_DOBindingSource").Count)
            ' The window's close box sends WM_CLOSE, which Mono's form answers by validating its controls.
            Dim CloseBox As Message = Message.Create(F.Handle, &H10, IntPtr.Zero, IntPtr.Zero)
            F.GetType().GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(F, {CloseBox})
            Assert.True(F.IsDisposed)
        Finally
            Info.StartDate = Span(0)
            Info.EndDate = Span(1)
        End Try
    End Sub

    ' The delivery order as a picker (as the customer invoice opens it): OK returns the chosen
    ' order's number and code.
    <Fact>
    Public Sub PickDeliveryOrder()
        Dim M As Masters = NewMasters()
        Dim DoNo As Integer = SaveDO(M, M.Item, 1)
        Dim Caller As StdDBForm = Open("Warehouse")
        AddHandler Caller.BeforeCallForm, AddressOf ShowPickerButtons
        Dim Picked As FormKeyInfo
        Dim Picker As Form = Nothing
        Answer(Sub() Picked = Caller.CallForm("CSAccInventory.FmDO", "", "", ""),
               InDialog:=Sub(D)
                             Picker = D
                             Dim Orders As BindingSource = Member(Of BindingSource)(D, "TRN_DOBindingSource")
                             Orders.Position = Orders.Find("DONO", DoNo)
                             Ctl(Of Button)(D, "btnOK").PerformClick()
                         End Sub)
        Assert.Equal(DialogResult.OK, Picker.DialogResult)
        Assert.Equal(DoNo, Picked.KeyNo)
        Assert.Equal("DO" & DoNo, Picked.KeyCode)
    End Sub

    ' A write-off of two units: its type, cost amount, ledger rows and the stock it takes.
    <Fact>
    Public Sub AdjustStock()
        Dim M As Masters = NewMasters()
        Dim F As StdDBForm = Open("Adjustment")
        Dim No As Integer = NewDocument(F, "AJ", "TRN_AJBindingSource", M)
        Ctl(Of ComboBox)(F, "AJ_TYPEComboBox").Text = "Write Off"
        AddLine(F, "TRN_AJD", M.Item, -2)
        Save(F)
        Dim Row As DataRow = Query("SELECT * FROM TRN_AJ WHERE AJNO = @P", No).Rows(0)
        Assert.Equal("Write Off", Row("AJ_TYPE"))
        Assert.Equal(-8D, CDec(Row("AJ_AMT")))
        Assert.Equal(-8D, Ledger("AJ", No)("2100"))
        Assert.Equal(8D, Ledger("AJ", No)("7200"))
        Assert.Equal(-2, Balance(M, M.Item)("AJ_QTY"))
    End Sub

    ' A line typed into the lines grid's new-row line as a user types it: one line, no error. With
    ' Delivery Order opened and the screen brought back by a click into its lines, the new-row
    ' line's default line in its edit (F2), left by a click on Delivery Order and brought back, is
    ' not stored, and a quantity typed and left the same way is.
    <Fact>
    Public Sub TypeLineIntoNewRow()
        Dim M As Masters = NewMasters()
        Dim F As StdDBForm = Open("Adjustment")
        Dim No As Integer = NewDocument(F, "AJ", "TRN_AJBindingSource", M)
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_AJDDataGridView")
        EditCell(Grid, Grid.NewRowIndex, "ITEM_CODE", M.Item)
        Dim Delivery As StdDBForm = Open("Delivery Order")
        Assert.Empty(Answer(Sub()
                                For Each Row As Integer In {Grid.NewRowIndex, 0}
                                    GridTyping.ClickCell(Grid, Row, "QTY")
                                    If Row = 0 Then GridTyping.Press(Grid, "5") Else Key(Grid, Keys.F2)
                                    Delivery.Activate()
                                Next
                                GridTyping.ClickCell(Grid, 0, "QTY")
                            End Sub))
        Save(F)
        Assert.Equal(5, CInt(Scalar("SELECT SUM(QTY) FROM TRN_AJD WHERE AJNO = @P", No)))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TRN_AJD WHERE AJNO = @P", No)))
    End Sub

    ' The yearly balances of a warehouse after a receipt, a delivery and an adjustment (the screen
    ' opens holding the warehouse it shows, one of two or more); a total column opens its months,
    ' another column the item's history, whose rows open their document.
    <Fact>
    Public Sub InquireStockBalancesAndHistory()
        Dim M As Masters = NewMasters()
        Dim RcNo As Integer = SaveRC(M, 10)
        SaveDO(M, M.Item, 4)
        SaveAJ(M, -1)
        NewMasters()
        Dim F As StdDBForm = Open("Inventory Total")
        Dim Warehouses As ComboBox = Ctl(Of ComboBox)(F, "WHCombobox")
        Assert.Equal(CInt(Scalar("SELECT WHNO FROM MST_WAREHOUSE WHERE WH_NAME = @P", Warehouses.Text)), CInt(Warehouses.SelectedValue))
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "YearGrid")
        Dim Row As DataGridViewRow = Retrieve(F, M, M.Item)
        Dim Month As String = Today.Month.ToString("00")
        Assert.Equal(10, CInt(Cell(Row, "RC_QTY")))
        Assert.Equal(10, CInt(Cell(Row, "RC_QTY_" & Month)))
        Assert.Equal(4, CInt(Cell(Row, "DO_QTY")))
        Assert.Equal(-1, CInt(Cell(Row, "AJ_QTY")))
        Assert.Equal(5, CInt(Cell(Row, "TOTAL_YEAR")))

        Dim MonthColumn As DataGridViewColumn = Column(Grid, "RC_QTY_" & Month)
        Dim Shown As Boolean = MonthColumn.Visible
        DoubleClick(Grid, Row.Index, Column(Grid, "RC_QTY").Index)
        Assert.NotEqual(Shown, MonthColumn.Visible)

        Dim Types As New List(Of String)
        Dim Drilled As Object = Nothing
        Answer(Sub() DoubleClick(Grid, Row.Index, Column(Grid, "ITEM_CODE").Index),
               InDialog:=Sub(History)
                             Dim Moves As BindingSource = Member(Of BindingSource)(History, "TRN_ITMHISTORYBindingSource")
                             Types.AddRange(Moves.Cast(Of DataRowView)().Select(Function(r) CStr(r("TRAN_TYPE")) & CInt(r("QTY"))))
                             Moves.Position = Moves.Find("TRAN_TYPE", "RC")
                             Answer(Sub() InvokeOn(Ctl(Of DataGridView)(History, "HistoryGrid"), "OnDoubleClick", EventArgs.Empty),
                                    InDialog:=Sub(Document)
                                                  Drilled = CType(Member(Of BindingSource)(Document, "TRN_RCBindingSource").Current, DataRowView)("RCNO")
                                                  Document.Close()
                                              End Sub)
                             History.Close()
                         End Sub)
        Assert.Equal(New String() {"AJ-1", "DO-4", "RC10"}, Types.OrderBy(Function(t) t).ToArray())
        Assert.Equal(RcNo, CInt(Drilled))
    End Sub

    ' The receiving, delivery order and adjustment listings and one delivery order, from the Print
    ' menus of their screens.
    <Fact>
    Public Sub PrintListingsAndDeliveryOrder()
        Dim M As Masters = NewMasters()
        Dim RcNo As Integer = SaveRC(M, 1)
        Dim DoNo As Integer = SaveDO(M, M.Item, 2)
        Dim AjNo As Integer = SaveAJ(M, 1)
        Assert.Contains("RC" & RcNo, Print(Open("Receiving"), "RCListingToolStripMenuItem", "RCListing"))
        Assert.Contains("AJ" & AjNo, Print(Open("Adjustment"), "AdjustmentListingToolStripMenuItem", "AJListing"))
        Dim F As StdDBForm = Open("Delivery Order")
        Assert.Contains("DO" & DoNo, Print(F, "DOListingToolStripMenuItem", "DOListing"))
        Dim Orders As BindingSource = Member(Of BindingSource)(F, "TRN_DOBindingSource")
        Orders.Position = Orders.Find("DONO", DoNo)
        Dim Text As String = Print(F, "DOPrintingToolStripMenuItem", "DeliveryOrder")
        Assert.Contains("TRAN_CODE: DO" & DoNo, Text)
        Assert.Contains("SHIPADDR1: 1 Ship Road", Text)
        Assert.Contains(M.Item, Text)
    End Sub

    ' Space in a line's Item# cell opens the item dialog; the item found there fills the line. The
    ' item it holds picked again and saved at once, the code typed next into the cell is looked up.
    <Fact>
    Public Sub PickItemInDialog()
        Dim M As Masters = NewMasters()
        Dim F As StdDBForm = Open("Adjustment")
        Dim No As Integer = NewDocument(F, "AJ", "TRN_AJBindingSource", M)
        Dim Line As DataRowView = AddLine(F, "TRN_AJD", M.Item, 1)
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_AJDDataGridView")
        Dim Other As String = NewItemThroughScreen(F, M)
        Grid.CurrentCell = Grid.Rows(Member(Of BindingSource)(F, "TRN_AJDBindingSource").Position).Cells(Column(Grid, "ITEM_CODE").Index)
        Grid.BeginEdit(True)
        Answer(Sub() Key(Grid.EditingControl, Keys.Space),
               InDialog:=Sub(D)
                             Ctl(Of TextBox)(D, "TextBox1").Text = Other
                             Key(Ctl(Of TextBox)(D, "TextBox1"), Keys.Space Or Keys.Control)
                             Key(D, Keys.Enter)
                         End Sub)
        Grid.EndEdit()
        Assert.Equal(Other, Line("ITEM_CODE"))
        Assert.Equal(7D, CDec(Line("STD_COST")))
        Grid.BeginEdit(True)
        Answer(Sub() Key(Grid.EditingControl, Keys.Space), InDialog:=Sub(D) Key(D, Keys.Enter))
        Save(F)
        Click(F, "tsbtnEdit")
        EditCell(Grid, 0, "ITEM_CODE", M.Item)
        Save(F)
        Assert.Equal(4D, CDec(Scalar("SELECT STD_COST FROM TRN_AJD WHERE AJNO = @P", No)))
    End Sub

#End Region

#Region "Rules"

    ' Item codes and names are unique; a barcode may not repeat one of the item's own or another
    ' item's. Item type and warehouse names are unique.
    <Fact>
    Public Sub CodesNamesAndBarcodesAreUnique()
        Dim M As Masters = NewMasters()
        Dim F As StdDBForm = Open("Item Master File")
        Click(F, "tsbtnNew")
        Ctl(Of TextBox)(F, "ITEM_CODETextBox").Text = M.Item
        Ctl(Of TextBox)(F, "ITEM_NAMETextBox").Text = "Unique " & M.Code
        Assert.Contains("Item# or Item Name already exists, please use another Item# or Item Name !", Answer(Sub() Click(F, "tsbtnSave")))
        Ctl(Of TextBox)(F, "ITEM_CODETextBox").Text = "U" & M.Code
        Ctl(Of TextBox)(F, "ITEM_NAMETextBox").Text = "Item " & M.Item
        Assert.Contains("Item# or Item Name already exists, please use another Item# or Item Name !", Answer(Sub() Click(F, "tsbtnSave")))
        Ctl(Of TextBox)(F, "ITEM_NAMETextBox").Text = "Unique " & M.Code
        Ctl(Of TextBox)(F, "BARCODE1TextBox").Text = "BC" & M.Item
        Click(F, "tsbtnSave")
        Assert.Equal("Barcode already exists !", ErrorOf(F, "BARCODE1TextBox"))
        Ctl(Of TextBox)(F, "BARCODE1TextBox").Text = "Own" & M.Code
        Ctl(Of TextBox)(F, "BARCODE2TextBox").Text = "Own" & M.Code
        Click(F, "tsbtnSave")
        Assert.Equal("Barcode already exists !", ErrorOf(F, "BARCODE2TextBox"))
        Ctl(Of TextBox)(F, "BARCODE2TextBox").Text = ""
        Save(F)
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM MST_ITEMS WHERE ITEM_CODE = @P", "U" & M.Code)))

        F = Open("Item Type")
        Click(F, "tsbtnNew")
        Ctl(Of TextBox)(F, "ITEM_TYPE_NAMETextBox").Text = "Goods " & M.Code
        Assert.Contains("Item Type Name Exists, please use another name !", Answer(Sub() Click(F, "tsbtnSave")))
        F = Open("Warehouse")
        Click(F, "tsbtnNew")
        Ctl(Of TextBox)(F, "WH_NAMETextBox").Text = "Store " & M.Warehouse
        Assert.Contains("Warehouse Name exists, please use another name !", Answer(Sub() Click(F, "tsbtnSave")))
    End Sub

    ' A document number is unique per document kind, and a document needs at least one line.
    <Fact>
    Public Sub DocumentsNeedAUniqueNumberAndALine()
        Dim M As Masters = NewMasters()
        For Each Doc As String() In {New String() {"Delivery Order", "DO", CStr(SaveDO(M, M.Item, 1)), "DO#", "D.O. must at least have 1 item !"},
                                      New String() {"Receiving", "RC", CStr(SaveRC(M, 1)), "Rcv#", "Receiving must at least have 1 item !"},
                                      New String() {"Adjustment", "AJ", CStr(SaveAJ(M, 1)), "AJ#", "Adjustment must at least have 1 item !"}}
            Dim F As StdDBForm = Open(Doc(0))
            NewDocument(F, Doc(1), "TRN_" & Doc(1) & "BindingSource", M)
            Dim Number As TextBox = Ctl(Of TextBox)(F, "TRAN_CODETextBox")
            Dim Mine As String = Number.Text
            Number.Text = Doc(1) & Doc(2)
            Click(F, "tsbtnSave")
            Assert.Equal(Doc(3) & " already exists, please key in another no. !", ErrorOf(F, "TRAN_CODETextBox"))
            Number.Text = Mine
            Assert.Contains(Doc(4), Answer(Sub() Click(F, "tsbtnSave")))
            Assert.Equal(FormDBStatus.NewData, F.DBStatus)
        Next
    End Sub

    ' An item already on a delivery order is refused on a second line of it.
    <Fact>
    Public Sub DeliveryOrderRefusesADuplicateItem()
        Dim M As Masters = NewMasters()
        Dim F As StdDBForm = Open("Delivery Order")
        NewDocument(F, "DO", "TRN_DOBindingSource", M)
        AddLine(F, "TRN_DOD", M.Item, 1)
        Dim Messages As List(Of String) = Answer(Sub() TypeLine(Ctl(Of DataGridView)(F, "TRN_DODDataGridView"), "ITEM_CODE", M.Item, "QTY", "1"))
        Assert.Contains("Item already entered !", Messages)
    End Sub

    ' The amount of a document is the sum of its lines, also after a line changes in an edit; the
    ' total shown follows a line deleted by its row header in an edit.
    <Fact>
    Public Sub DocumentTotalsAreTheSumOfTheLines()
        Dim M As Masters = NewMasters()
        Dim Other As String = NewItem(M, 3D)
        Dim F As StdDBForm = Open("Delivery Order")
        Dim No As Integer = NewDocument(F, "DO", "TRN_DOBindingSource", M)
        AddLine(F, "TRN_DOD", M.Item, 2)
        Dim Line As DataRowView = AddLine(F, "TRN_DOD", Other, 1)
        Save(F)
        Assert.Equal(2 * 10D + 7.5D, CDec(Scalar("SELECT DO_AMT FROM TRN_DO WHERE DONO = @P", No)))
        Click(F, "tsbtnEdit")
        EditCell(Ctl(Of DataGridView)(F, "TRN_DODDataGridView"), Member(Of BindingSource)(F, "TRN_DODBindingSource").Find("DODNO", Line("DODNO")), "QTY", "4")
        Save(F)
        Assert.Equal(2 * 10D + 4 * 7.5D, CDec(Scalar("SELECT DO_AMT FROM TRN_DO WHERE DONO = @P", No)))
        Assert.Equal(2 * 4D + 4 * 3D, Ledger("DO", No)("7200"))
        ' Edit, line 1 clicked, line 2 deleted by its row header and Delete: the total shown follows.
        Click(F, "tsbtnEdit")
        Dim Lines As DataGridView = Ctl(Of DataGridView)(F, "TRN_DODDataGridView")
        ClickCell(Lines, 0, "QTY")
        GridTyping.MouseClick(Lines, -1, 1)
        Key(Lines, Keys.Delete)
        Application.DoEvents()
        Assert.Equal(2 * 10D, CDec(Ctl(Of TextBox)(F, "TOTAL_PRICETextBox").Text))
        Click(F, "tsbtnCancel")
    End Sub

    ' Masters in use cannot be deleted: an item with documents, its colour, size and group, a
    ' warehouse with stock movements and an item type with items.
    <Fact>
    Public Sub MastersInUseAreNotDeleted()
        Dim M As Masters = NewMasters()
        SaveRC(M, 1)
        For Each Check As String() In {New String() {"Item Master File", "MST_ITEMSBindingSource", "ITEM_CODE", M.Item, "Cannot delete item if transaction exists !"},
                                        New String() {"Color", "MST_ITMCOLORBindingSource", "COLOR_CODE", M.Code, "Cannot delete record because Color# exists in items master !"},
                                        New String() {"Size", "MST_ITMSIZEBindingSource", "SIZE_CODE", M.Code, "Cannot delete record because Size# exists in items master !"},
                                        New String() {"Item Group", "MST_ITMGRPBindingSource", "ITMGRP_CODE", M.Code, "Cannot delete record because Item group exists in items master !"},
                                        New String() {"Warehouse", "MST_WAREHOUSEBindingSource", "WHNO", CStr(M.Warehouse), "Cannot delete warehouse with transaction !"},
                                        New String() {"Item Type", "MST_ITEM_TYPEBindingSource", "ITEM_TYPE_NO", CStr(M.ItemType), "Cannot delete item type if item record(s) exists !"}}
            Dim F As StdDBForm = Open(Check(0))
            Dim List As BindingSource = Member(Of BindingSource)(F, Check(1))
            List.Position = List.Find(Check(2), If(Check(2) = "WHNO" OrElse Check(2) = "ITEM_TYPE_NO", CObj(CInt(Check(3))), Check(3)))
            Assert.Contains(Check(4), Answer(Sub() Click(F, "tsbtnDelete")))
            Assert.Equal(FormDBStatus.Browse, F.DBStatus)
        Next
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM MST_ITEMS WHERE ITEM_CODE = @P", M.Item)))
    End Sub

    ' Deleting a document takes back its ledger rows, also when it is the last one in the list.
    <Fact>
    Public Sub DeletingADocumentTakesBackItsPosting()
        Dim M As Masters = NewMasters()
        Dim No As Integer = SaveAJ(M, 3)
        Dim F As StdDBForm = Open("Adjustment")
        Dim List As BindingSource = Member(Of BindingSource)(F, "TRN_AJBindingSource")
        ' Only this adjustment is listed, so the delete leaves no document on the screen.
        List.Filter = "AJNO = " & No
        Click(F, "tsbtnDelete")
        Assert.Equal(FormDBStatus.NoData, F.DBStatus)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TRN_AJ WHERE AJNO = @P", No)))
        Assert.Empty(Ledger("AJ", No))
    End Sub

#End Region

#Region "Screens"

    ''' <summary>Opens the screen of the menu entry InTitle as the back office does.</summary>
    Private Function Open(ByVal InTitle As String) As StdDBForm
        Dim Entry As ToolStripItem = CType(Main.Controls("MenuStrip1"), MenuStrip).Items.OfType(Of ToolStripMenuItem)() _
            .First(Function(m) m.Text = "CSAccInventory").DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = InTitle)
        Entry.PerformClick()
        Application.DoEvents()
        Return CType(Main.MdiChildren.Last(), StdDBForm)
    End Function

    ''' <summary>Picks InValue in a combo box as the user does: enter it, choose, leave it.</summary>
    Private Shared Sub Choose(ByVal InBox As ComboBox, ByVal InValue As Object)
        InvokeOn(InBox, "OnEnter", EventArgs.Empty)
        InBox.SelectedValue = InValue
        InvokeOn(InBox, "OnValidating", New System.ComponentModel.CancelEventArgs)
        InvokeOn(InBox, "OnValidated", EventArgs.Empty)
    End Sub

    ''' <summary>Saves and expects the screen back in browse.</summary>
    Private Sub Save(ByVal F As StdDBForm)
        Dim Messages As List(Of String) = Answer(Sub() Click(F, "tsbtnSave"))
        Assert.True(F.DBStatus = FormDBStatus.Browse, F.Text & " not saved: " & String.Join(" | ", Messages))
    End Sub

    ''' <summary>New on a document screen: a number, the masters' warehouse; returns the document's key.</summary>
    Private Function NewDocument(ByVal F As StdDBForm, ByVal InKind As String, ByVal InList As String, ByVal M As Masters) As Integer
        Click(F, "tsbtnNew")
        Dim Current As DataRowView = CType(Member(Of BindingSource)(F, InList).Current, DataRowView)
        Dim No As Integer = CInt(Current(InKind & "NO"))
        Ctl(Of TextBox)(F, "TRAN_CODETextBox").Text = InKind & No
        Choose(Ctl(Of ComboBox)(F, "WHNOComboBox"), M.Warehouse)
        Return No
    End Function

    ''' <summary>Types a line into the grid's new-row line: the item code and the quantity.</summary>
    Private Function AddLine(ByVal F As Form, ByVal InTable As String, ByVal InItemCode As String, ByVal InQty As Integer) As DataRowView
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, InTable & "DataGridView")
        Dim Row As Integer
        Assert.Empty(Answer(Sub() Row = TypeLine(Grid, "ITEM_CODE", InItemCode, "QTY", CStr(InQty))))
        Return CType(Grid.Rows(Row).DataBoundItem, DataRowView)
    End Function

    Private Shared Sub EditCell(ByVal Grid As DataGridView, ByVal InRow As Integer, ByVal InProperty As String, ByVal InText As String)
        Grid.CurrentCell = Grid.Rows(InRow).Cells(Column(Grid, InProperty).Index)
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = InText
        Grid.EndEdit()
    End Sub

    ''' <summary>
    ''' A line typed into the new-row line: InTyped in its Item# cell, then Space, and the item dialog
    ''' finds InItem, taken with Enter; then the quantity.
    ''' </summary>
    Private Shared Sub PickItem(ByVal Grid As DataGridView, ByVal InTyped As String, ByVal InItem As String, ByVal InQty As String)
        Answer(Sub() GridTyping.TypeLine(Grid, "ITEM_CODE", InTyped & " ", "QTY", InQty),
               InDialog:=Sub(D)
                             Ctl(Of TextBox)(D, "TextBox1").Text = InItem
                             Key(Ctl(Of TextBox)(D, "TextBox1"), Keys.Space Or Keys.Control)
                             Key(D, Keys.Enter)
                         End Sub)
    End Sub

    Private Shared Function Column(ByVal Grid As DataGridView, ByVal InProperty As String) As DataGridViewColumn
        Return Grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = InProperty)
    End Function

    Private Shared Function Cell(ByVal Row As DataGridViewRow, ByVal InProperty As String) As Object
        Return Row.Cells(Column(Row.DataGridView, InProperty).Index).Value
    End Function

    ''' <summary>The item's row of FmInvTotal after Retrieve for the masters' warehouse and this year.</summary>
    Private Function Retrieve(ByVal F As StdDBForm, ByVal M As Masters, ByVal InItemCode As String) As DataGridViewRow
        Ctl(Of ComboBox)(F, "WHCombobox").SelectedValue = M.Warehouse
        Ctl(Of Button)(F, "Button1").PerformClick()
        Application.DoEvents()
        Return Ctl(Of DataGridView)(F, "YearGrid").Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(Cell(r, "ITEM_CODE")) = InItemCode)
    End Function

    ''' <summary>The balance columns of the item for the masters' warehouse, read on FmInvTotal.</summary>
    Private Function Balance(ByVal M As Masters, ByVal InItemCode As String) As Dictionary(Of String, Integer)
        Dim F As StdDBForm = Open("Inventory Total")
        Dim Row As DataGridViewRow = Retrieve(F, M, InItemCode)
        Dim Result As New Dictionary(Of String, Integer)
        For Each Name As String In {"OPEN_QTY", "RC_QTY", "DO_QTY", "AJ_QTY", "TOTAL_YEAR"}
            Result(Name) = CInt(Cell(Row, Name))
        Next
        F.Close()
        Return Result
    End Function

    ''' <summary>Prints through the Print button's menu item InItem; returns the text the report shows.</summary>
    Private Function Print(ByVal F As StdDBForm, ByVal InItem As String, ByVal InReport As String) As String
        Click(F, "tsbtnPrint")
        Member(Of ToolStripMenuItem)(F, InItem).PerformClick()
        Dim Report As Form = Application.OpenForms.Cast(Of Form)().Last(Function(r) r.Text = InReport)
        Print = Report.Controls(0).Controls.OfType(Of TextBox)().First().Text
        Report.Close()
    End Function

    ''' <summary>Adds an item on the item master that a document screen's "..." opens; returns its code.</summary>
    Private Function NewItemThroughScreen(ByVal F As StdDBForm, ByVal M As Masters) As String
        Dim Code As String = "IN" & SM.GetKey("TESTINV")
        Dim Grid As DataGridView = Ctl(Of DataGridView)(F, "TRN_AJDDataGridView")
        Answer(Sub() InvokeOn(Grid, "OnCellContentClick", New DataGridViewCellEventArgs(Grid.Columns("ItemButtonColumn").Index, 0)),
               InDialog:=Sub(Items)
                             Click(Items, "tsbtnNew")
                             Ctl(Of TextBox)(Items, "ITEM_CODETextBox").Text = Code
                             Ctl(Of TextBox)(Items, "ITEM_NAMETextBox").Text = "Name " & Code
                             Ctl(Of TextBox)(Items, "STD_COSTTextBox").Text = "7"
                             Save(CType(Items, StdDBForm))
                             Items.Close()
                         End Sub)
        Return Code
    End Function

    Private Shared Sub ShowPickerButtons(ByVal CurrentForm As StdDBForm, ByRef InFormKeyInfo As FormKeyInfo, ByRef InDataset As DataSet)
        CType(CurrentForm, StdDBTranForm).btnOKCancelPanel.Visible = True
    End Sub

    Private Shared Sub DoubleClick(ByVal Grid As DataGridView, ByVal InRow As Integer, ByVal InColumn As Integer)
        Grid.CurrentCell = Grid.Rows(InRow).Cells(InColumn)
        InvokeOn(Grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(InColumn, InRow))
    End Sub

#End Region

#Region "Data"

    ''' <summary>Masters stored through the server for one test: all named after Code.</summary>
    Private Class Masters
        Public Code As String
        Public ItemType As Integer
        Public Warehouse As Integer
        Public Item As String
        Public Customer As String
        Public Vendor As String
    End Class

    ''' <summary>
    ''' An item type, a colour, size, group and classes, a warehouse, a customer, a vendor and an
    ''' item (price 10, cost 4) with the seeded accounts 7200 (cost of goods) and 2100 (inventory).
    ''' </summary>
    Private Function NewMasters() As Masters
        Dim M As New Masters With {.Code = "IV" & SM.GetKey("TESTINV")}
        SM.LoadGarvoZaDataset()
        Dim Inv As CSAccInvDataset = SM.GetGarvoZaDataset()
        M.ItemType = SM.GetKey("ITEMTYPENO")
        AddRow(Inv.MST_ITEM_TYPE, "ITEM_TYPE_NO", M.ItemType, "ITEM_TYPE_NAME", "Goods " & M.Code, "IS_SERVICE", False)
        AddRow(Inv.MST_ITMCOLOR, "COLOR_CODE", M.Code, "COLOR_NAME", "Color " & M.Code)
        AddRow(Inv.MST_ITMSIZE, "SIZE_CODE", M.Code, "SIZE_NAME", "Size " & M.Code)
        AddRow(Inv.MST_ITMGRP, "ITMGRP_CODE", M.Code, "ITMGRP_NAME", "Group " & M.Code)
        AddRow(Inv.MST_CLASS1, "CLASS1_CODE", M.Code, "CLASS1_NAME", "Class1 " & M.Code)
        AddRow(Inv.MST_CLASS2, "CLASS2_CODE", M.Code, "CLASS2_NAME", "Class2 " & M.Code)
        M.Warehouse = SM.GetKey("WHNO")
        AddRow(Inv.MST_WAREHOUSE, "WHNO", M.Warehouse, "WH_NAME", "Store " & M.Warehouse)
        SM.SaveGarvoZaDataset(Inv)
        SM.SaveGarvoZaDataset_ItmGrp(Inv)
        SM.SaveGarvoZaDatset_Class(Inv)
        M.Item = NewItem(M, 4D)

        SM.LoadCSCustomerMaster()
        Dim Cust As CSMasterDataset = SM.GetCSMasterDataset()
        M.Customer = "C" & M.Code
        AddRow(Cust.MST_CUSTOMER, "CUSTOMER_CODE", M.Customer, "CUSTOMER_NAME", "Customer " & M.Code, "DISCDAY", 0, "DISCPTG", 0D, "DUEDAY", 30,
               "CURR_CODE", "RM", "IS_COD", False, "CREDIT_LIMIT", 0D, "IS_SUSPEND", False, "IS_PRINTSTM", False, "SHIPNAME", "Ship " & M.Code,
               "SHIPADDR1", "1 Ship Road")
        SM.SaveCSCustomerMaster(Cust)

        SM.LoadCSAccPayableDataset()
        Dim Pay As CSAccPayableDataset = SM.GetCSAccPayableDataset()
        M.Vendor = "V" & M.Code
        AddRow(Pay.MST_VENDOR, "VENDOR_CODE", M.Vendor, "VENDOR_NAME", "Vendor " & M.Code, "CURR_CODE", "RM")
        SM.SaveCSAccPayableMasterDataset(Pay)
        Return M
    End Function

    ''' <summary>An active item of the masters' type with price 2.5 x cost; returns its code.</summary>
    Private Function NewItem(ByVal M As Masters, ByVal InCost As Decimal) As String
        Dim ds As New CSAccInvDataset
        Dim No As Integer = SM.GetKey("ITEMNO")
        AddRow(ds.MST_ITEMS, "ITEM_NO", No, "ITEM_CODE", "I" & No, "ITEM_NAME", "Item I" & No, "ITEM_TYPE_NO", M.ItemType, "UNIT_PRICE", InCost * 2.5D,
               "STD_COST", InCost, "COGS_ACC", "7200", "INV_ACC", "2100", "ISACTIVE", True, "MEMO", "", "COLOR_CODE", M.Code, "SIZE_CODE", M.Code,
               "ITMGRP_CODE", M.Code, "BARCODE1", "BC" & "I" & No)
        SM.SaveGarvoZaDataset(ds)
        Return "I" & No
    End Function

    Private Function SaveRC(ByVal M As Masters, ByVal InQty As Integer) As Integer
        Dim ds As New GarvoZaRcvDataset
        Dim No As Integer = SM.GetKey("RCNO")
        AddRow(ds.TRN_RC, "RCNO", No, "TRAN_CODE", "RC" & No, "TRAN_DATE", Today, "WHNO", M.Warehouse, "MEMO", "", "RC_AMT", InQty * 4D,
               "ACC_YEAR", Today.Year, "ACC_MONTH", Today.Month, "VENDOR_CODE", M.Vendor)
        AddRow(ds.TRN_RCD, "RCDNO", SM.GetKey("RCDNO"), "RCNO", No, "WHNO", M.Warehouse, "ITEM_NO", ItemNo(M.Item), "ITEM_CODE", M.Item,
               "QTY", InQty, "UNIT_PRICE", 4D)
        SM.SaveGarvoZaRcvDataset(ds)
        Return No
    End Function

    Private Function SaveDO(ByVal M As Masters, ByVal InItemCode As String, ByVal InQty As Integer) As Integer
        Dim ds As New GarvoZaDODataset
        Dim No As Integer = SM.GetKey("DONO")
        AddRow(ds.TRN_DO, "DONO", No, "TRAN_CODE", "DO" & No, "ACC_YEAR", Today.Year, "ACC_MONTH", Today.Month, "TRAN_DATE", Today, "WHNO", M.Warehouse,
               "CUSTOMER_CODE", M.Customer, "DO_AMT", InQty * 10D, "MEMO", "", "SHIPADDR1", "1 Ship Road")
        AddRow(ds.TRN_DOD, "DODNO", SM.GetKey("DODNO"), "DONO", No, "WHNO", M.Warehouse, "ITEM_NO", ItemNo(InItemCode), "ITEM_CODE", InItemCode,
               "QTY", InQty, "UNIT_PRICE", 10D, "STD_COST", 4D)
        SM.SaveGarvoZaDODataset(ds)
        Return No
    End Function

    Private Function SaveAJ(ByVal M As Masters, ByVal InQty As Integer) As Integer
        Dim ds As New GarvoZaAJDataset
        Dim No As Integer = SM.GetKey("AJNO")
        AddRow(ds.TRN_AJ, "AJNO", No, "TRAN_CODE", "AJ" & No, "ACC_YEAR", Today.Year, "ACC_MONTH", Today.Month, "TRAN_DATE", Today, "WHNO", M.Warehouse,
               "AJ_AMT", InQty * 4D, "AJ_TYPE", "Adjustment", "MEMO", "")
        AddRow(ds.TRN_AJD, "AJDNO", SM.GetKey("AJDNO"), "AJNO", No, "WHNO", M.Warehouse, "ITEM_NO", ItemNo(M.Item), "ITEM_CODE", M.Item, "QTY", InQty,
               "STD_COST", 4D)
        SM.SaveGarvoZaAJDataset(ds)
        Return No
    End Function

    Private Function ItemNo(ByVal InItemCode As String) As Integer
        Return CInt(Scalar("SELECT ITEM_NO FROM MST_ITEMS WHERE ITEM_CODE = @P", InItemCode))
    End Function

    Private Shared Sub AddRow(ByVal InTable As DataTable, ByVal ParamArray InValues() As Object)
        Dim Row As DataRow = InTable.NewRow()
        For i As Integer = 0 To InValues.Length - 2 Step 2
            Row(CStr(InValues(i))) = InValues(i + 1)
        Next
        InTable.Rows.Add(Row)
    End Sub

    ''' <summary>The ledger rows of a document, summed per account.</summary>
    Private Function Ledger(ByVal InType As String, ByVal InNo As Integer) As Dictionary(Of String, Decimal)
        Return Query("SELECT ACC_CODE, SUM(ACC_AMT) AS AMT FROM TRN_ACCHISTORY WHERE TRANTYPE = '" & InType & "' AND TRAN_NO = @P GROUP BY ACC_CODE", InNo) _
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
