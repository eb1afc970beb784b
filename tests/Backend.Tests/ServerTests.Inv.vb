Imports System.Data.SqlClient
Imports ZalnoTia

''' <summary>
''' The inventory documents on the server: their ledger postings (receiving, delivery order,
''' adjustment), the stock balances and history computed from them, the in-use checks, and a save
''' that fails. Each test uses its own item (with its own accounts) and warehouse.
''' </summary>
<Collection("Server")>
Public Class ServerTestsInv
    Private ReadOnly Server As TestServer
    Private ReadOnly SystemManager As IZalnoTia
    ''' <summary>
    ''' Captured once when the instance is built, so every date, ACC_YEAR, ACC_MONTH and period
    ''' column that a test builds from it names the same day, even if the test runs past midnight.
    ''' </summary>
    Private ReadOnly Today As Date = Date.Today

    Public Sub New(ByVal InServer As TestServer)
        Server = InServer
        SystemManager = InServer.SystemManager
        ' The SystemManager comes from the shared server fixture, so each instance points it at
        ' the company database before any call.
        SystemManager.SetConnectionStr(TestServer.CompanyDB)
    End Sub

    ' A receiving debits the items' inventory account and credits the company's AP account; the
    ' period totals follow, and deleting the receiving takes both back.
    <Fact>
    Public Sub ReceivingPostsInventoryAgainstPayablesAndDeleteReverses()
        ' A standard cost of 2.5 and a receiving of 10 units give the 25 asserted below: 10 × 2.5
        ' is debited to IN plus the item number and credited to 4100.
        Dim Item As Integer = NewItem(2.5D)
        Dim WH As Integer = NewWarehouse()
        ' Account 4100 belongs to the company and other tests post to it, so its total is read
        ' before the receiving and compared against that baseline. The IN account belongs to this
        ' item alone, so its total is compared as an absolute value.
        Dim Ap As Decimal = Period("4100")
        Dim ds As GarvoZaRcvDataset = NewRC(WH, Item, 10)
        Dim RcNo As Integer = ds.TRN_RC(0).RCNO

        Dim Posted As Dictionary(Of String, Decimal) = Ledger("RC", RcNo)
        Assert.Equal(25D, Posted("IN" & Item))
        Assert.Equal(-25D, Posted("4100"))
        Assert.Equal(0D, Posted.Values.Sum())
        Assert.Equal(25D, Period("IN" & Item))
        Assert.Equal(Ap - 25D, Period("4100"))

        ' AcceptChanges marks the saved rows Unchanged, so Delete marks them Deleted and the save
        ' sends deletes. Deleting rows still in the Added state would only drop them from the
        ' dataset.
        ds.AcceptChanges()
        ds.TRN_RCD.Rows(0).Delete()
        ds.TRN_RC.Rows(0).Delete()
        SystemManager.SaveGarvoZaRcvDataset(ds)
        Assert.Empty(Ledger("RC", RcNo))
        Assert.Equal(0D, Period("IN" & Item))
        Assert.Equal(Ap, Period("4100"))
    End Sub

    ' A delivery order posts its lines at cost, cost of goods against inventory; a changed line
    ' quantity re-posts the order.
    <Fact>
    Public Sub DeliveryOrderPostsCostOfGoodsAgainstInventoryAndRepostsAChange()
        Dim Item As Integer = NewItem(4D)
        Dim ds As GarvoZaDODataset = NewDO(NewWarehouse(), Item, 3)
        ' The key is read through the untyped column, and the same number is the TRAN_NO of the
        ' order's ledger rows.
        Dim DoNo As Integer = CInt(ds.TRN_DO.Rows(0)("DONO"))
        ' At cost 4 and quantity 3, 12 is debited to cost of goods and 12 is credited to
        ' inventory. The unit price of 9 that NewDO sets plays no part.
        Assert.Equal(12D, Ledger("DO", DoNo)("CG" & Item))
        Assert.Equal(-12D, Ledger("DO", DoNo)("IN" & Item))

        ' The quantity change has to be a Modified row for the save to send it as an update.
        ds.AcceptChanges()
        ds.TRN_DOD.Rows(0)("QTY") = 5
        SystemManager.SaveGarvoZaDODataset(ds)
        Assert.Equal(20D, Ledger("DO", DoNo)("CG" & Item))
        Assert.Equal(-20D, Ledger("DO", DoNo)("IN" & Item))
        ' The period total is 20, not 12 + 20, so the re-post replaced the first posting instead
        ' of adding to it.
        Assert.Equal(20D, Period("CG" & Item))
        Assert.Equal(-20D, Period("IN" & Item))
    End Sub

    ' An adjustment moves its lines' cost between the inventory and the cost of goods accounts,
    ' with the sign of the quantity.
    <Fact>
    Public Sub AdjustmentPostsInventoryAgainstCostOfGoods()
        Dim Item As Integer = NewItem(3D)
        ' Quantity −2 at cost 3 moves 6 out of inventory and into cost of goods.
        Dim AjNo As Integer = NewAJ(NewWarehouse(), Item, -2)
        Dim Posted As Dictionary(Of String, Decimal) = Ledger("AJ", AjNo)
        Assert.Equal(-6D, Posted("IN" & Item))
        Assert.Equal(6D, Posted("CG" & Item))
        Assert.Equal(-6D, Period("IN" & Item))
    End Sub

    ' The yearly balance of a warehouse: the opening quantity from last year's documents, the month
    ' columns of each kind (a negative delivery line is a return in), and the history of the year
    ' whichever argument carries the warehouse.
    <Fact>
    Public Sub BalancesAndHistoryComeFromTheDocuments()
        Dim Item As Integer = NewItem(1D)
        Dim WH As Integer = NewWarehouse()
        ' The adjustment is dated 1 June of last year, so its 7 units count only as the opening
        ' quantity of this year.
        NewAJ(WH, Item, 7, Today.Year - 1)
        NewRC(WH, Item, 10)
        NewDO(WH, Item, 3)
        ' This negative delivery line shows up as RI_QTY 1, not as DO_QTY −1.
        NewDO(WH, Item, -1)
        NewAJ(WH, Item, -2)

        SystemManager.LoadInvSummaryDataset_Bal(Today.Year, WH)
        Dim Bal As DataRow = SystemManager.GetInvSummaryDataset().TRN_ITEM_BAL.Select("ITEM_NO = " & Item)(0)
        Dim M As String = Today.Month.ToString("00")
        Assert.Equal(7, CInt(Bal("OPEN_QTY")))
        Assert.Equal(10, CInt(Bal("RC_QTY_" & M)))
        Assert.Equal(3, CInt(Bal("DO_QTY_" & M)))
        Assert.Equal(1, CInt(Bal("RI_QTY_" & M)))
        Assert.Equal(-2, CInt(Bal("AJ_QTY_" & M)))
        ' 7 opening + 10 received − 3 delivered + 1 returned − 2 adjusted = 13.
        Assert.Equal(13, CInt(Bal("TOTAL_YEAR")))

        SystemManager.LoadInvSummaryDataset_His(Today.Year, WH, -1, -1)
        ' The history rows become type plus quantity and are sorted. Last year's adjustment is
        ' absent, and the return appears as RI with a positive quantity.
        Dim Types As String() = SystemManager.GetInvSummaryDataset().TRN_ITMHISTORY.Select("ITEM_NO = " & Item).Select(Function(r) CStr(r("TRAN_TYPE")) & CInt(r("QTY"))).OrderBy(Function(t) t).ToArray()
        Assert.Equal(New String() {"AJ-2", "DO-3", "RC10", "RI1"}, Types)
        ' The warehouse now goes in the third argument, together with the item, and the same four
        ' rows come back.
        SystemManager.LoadInvSummaryDataset_His(Today.Year, -1, WH, Item)
        Assert.Equal(4, SystemManager.GetInvSummaryDataset().TRN_ITMHISTORY.Rows.Count)
        ' The result of this call is not read, so it only shows that year 1 with warehouse 0 loads
        ' without an exception.
        SystemManager.LoadInvSummaryDataset_Bal(1, 0)
    End Sub

    ' A taken document number, a warehouse and an item used by a document, a customer type used by
    ' a customer.
    <Fact>
    Public Sub ChecksAnswerFromTheDocumentsAndMasters()
        Dim Item As Integer = NewItem(1D)
        Dim WH As Integer = NewWarehouse()
        ' Before any document exists, the new item and warehouse count as not in use.
        Assert.False(SystemManager.CheckItemExists(Item))
        Assert.False(SystemManager.CheckItmHistoryExistsByWarehouse(WH))
        Dim ds As GarvoZaDODataset = NewDO(WH, Item, 1)
        Dim Code As String = CStr(ds.TRN_DO.Rows(0)("TRAN_CODE"))
        ' Passing −1 as the excluded number matches any order with this code. Passing the order's
        ' own number excludes it, so no other order holds the code.
        Assert.True(SystemManager.CheckDOExists(Code, -1))
        Assert.False(SystemManager.CheckDOExists(Code, CInt(ds.TRN_DO.Rows(0)("DONO"))))
        Assert.True(SystemManager.CheckItemExists(Item))
        Assert.True(SystemManager.CheckItmHistoryExistsByWarehouse(WH))

        SystemManager.LoadCSCustomerMaster()
        Dim Master As CSMasterDataset = SystemManager.GetCSMasterDataset()
        ' GetKey makes the type code unique on each run, so no customer of an earlier run refers
        ' to it.
        Dim TypeCode As String = "T" & SystemManager.GetKey("TESTCUST")
        AddRow(Master.MST_CUSTTYPE, "CUSTTYPE_CODE", TypeCode, "CUSTTYPE_NAME", "Type")
        SystemManager.SaveCSCustTypeMaster(Master)
        ' The type is saved, but no customer uses it yet.
        Assert.False(SystemManager.CheckCustTypeExists(TypeCode))
        AddRow(Master.MST_CUSTOMER, "CUSTOMER_CODE", "C" & TypeCode, "CUSTOMER_NAME", "Customer", "DISCDAY", 0, "DISCPTG", 0D, "DUEDAY", 30,
               "CURR_CODE", "RM", "IS_COD", False, "CREDIT_LIMIT", 0D, "CUSTTYPE_CODE", TypeCode, "IS_SUSPEND", False, "IS_PRINTSTM", False)
        SystemManager.SaveCSCustomerMaster(Master)
        Assert.True(SystemManager.CheckCustTypeExists(TypeCode))
    End Sub

    ' A receiving whose line cannot be stored (its key is taken) leaves neither its header nor
    ' ledger rows behind.
    <Fact>
    Public Sub FailingSaveLeavesNothingWritten()
        Dim Item As Integer = NewItem(1D)
        Dim WH As Integer = NewWarehouse()
        ' The first receiving's line number is reused in the second receiving, while that
        ' receiving's header gets a fresh RCNO. A header count of 0 afterwards shows that the
        ' header insert did not persist either.
        Dim Taken As Integer = NewRC(WH, Item, 1).TRN_RCD(0).RCDNO
        Dim ds As New GarvoZaRcvDataset
        Dim RcNo As Integer = SystemManager.GetKey("RCNO")
        AddRow(ds.TRN_RC, "RCNO", RcNo, "TRAN_CODE", "RC" & RcNo, "TRAN_DATE", Today, "WHNO", WH, "RC_AMT", 1D,
               "ACC_YEAR", Today.Year, "ACC_MONTH", Today.Month, "VENDOR_CODE", "V1")
        AddRow(ds.TRN_RCD, "RCDNO", Taken, "RCNO", RcNo, "WHNO", WH, "ITEM_NO", Item, "ITEM_CODE", "I" & Item, "QTY", 1, "UNIT_PRICE", 1D)
        Assert.ThrowsAny(Of Exception)(Sub() SystemManager.SaveGarvoZaRcvDataset(ds))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TRN_RC WHERE RCNO = @N", RcNo)))
        Assert.Empty(Ledger("RC", RcNo))
    End Sub

    ''' <summary>
    ''' Builds one header with RC_AMT 0 and one line priced at the item's STD_COST, read from
    ''' MST_ITEMS. The posted value is therefore quantity × standard cost, and the saved dataset is
    ''' returned.
    ''' </summary>
    Private Function NewRC(ByVal InWH As Integer, ByVal InItem As Integer, ByVal InQty As Integer) As GarvoZaRcvDataset
        Dim ds As New GarvoZaRcvDataset
        Dim No As Integer = SystemManager.GetKey("RCNO")
        AddRow(ds.TRN_RC, "RCNO", No, "TRAN_CODE", "RC" & No, "TRAN_DATE", Today, "WHNO", InWH, "MEMO", "test", "RC_AMT", 0D,
               "ACC_YEAR", Today.Year, "ACC_MONTH", Today.Month, "VENDOR_CODE", "V1")
        AddRow(ds.TRN_RCD, "RCDNO", SystemManager.GetKey("RCDNO"), "RCNO", No, "WHNO", InWH, "ITEM_NO", InItem, "ITEM_CODE", "I" & InItem,
               "QTY", InQty, "UNIT_PRICE", CDec(Scalar("SELECT STD_COST FROM MST_ITEMS WHERE ITEM_NO = @N", InItem)))
        SystemManager.SaveGarvoZaRcvDataset(ds)
        Return ds
    End Function

    ''' <summary>
    ''' The cost-of-goods and inventory accounts are CG and IN followed by the item number, so each
    ''' item has accounts no other test posts to. The unit price is twice the cost.
    ''' </summary>
    Private Function NewItem(ByVal InCost As Decimal) As Integer
        Dim ds As New CSAccInvDataset
        Dim No As Integer = SystemManager.GetKey("ITEMNO")
        AddRow(ds.MST_ITEMS, "ITEM_NO", No, "ITEM_CODE", "I" & No, "ITEM_NAME", "Item " & No, "ITEM_TYPE_NO", 1, "UNIT_PRICE", InCost * 2,
               "STD_COST", InCost, "COGS_ACC", "CG" & No, "INV_ACC", "IN" & No, "ISACTIVE", True)
        SystemManager.SaveGarvoZaDataset(ds)
        Return No
    End Function

    ''' <summary>
    ''' Saved through the inventory dataset; the returned number is used as WHNO in every document
    ''' of the test.
    ''' </summary>
    Private Function NewWarehouse() As Integer
        Dim ds As New CSAccInvDataset
        Dim No As Integer = SystemManager.GetKey("WHNO")
        AddRow(ds.MST_WAREHOUSE, "WHNO", No, "WH_NAME", "Warehouse " & No)
        SystemManager.SaveGarvoZaDataset(ds)
        Return No
    End Function

    ''' <summary>
    ''' The line carries a sale price of 9 and the item's own STD_COST. The tests assert postings at
    ''' that cost.
    ''' </summary>
    Private Function NewDO(ByVal InWH As Integer, ByVal InItem As Integer, ByVal InQty As Integer) As GarvoZaDODataset
        Dim ds As New GarvoZaDODataset
        Dim No As Integer = SystemManager.GetKey("DONO")
        AddRow(ds.TRN_DO, "DONO", No, "TRAN_CODE", "DO" & No, "ACC_YEAR", Today.Year, "ACC_MONTH", Today.Month, "TRAN_DATE", Today, "WHNO", InWH,
               "CUSTOMER_CODE", "C1", "DO_AMT", 0D)
        AddRow(ds.TRN_DOD, "DODNO", SystemManager.GetKey("DODNO"), "DONO", No, "WHNO", InWH, "ITEM_NO", InItem, "ITEM_CODE", "I" & InItem,
               "QTY", InQty, "UNIT_PRICE", 9D, "STD_COST", CDec(Scalar("SELECT STD_COST FROM MST_ITEMS WHERE ITEM_NO = @N", InItem)))
        SystemManager.SaveGarvoZaDODataset(ds)
        Return ds
    End Function

    ''' <summary>
    ''' InYear 0 means today; any other year dates the adjustment 1 June of that year. The
    ''' adjustment number is returned for ledger lookups.
    ''' </summary>
    Private Function NewAJ(ByVal InWH As Integer, ByVal InItem As Integer, ByVal InQty As Integer, Optional ByVal InYear As Integer = 0) As Integer
        Dim ds As New GarvoZaAJDataset
        Dim No As Integer = SystemManager.GetKey("AJNO")
        Dim TranDate As Date = If(InYear = 0, Today, New Date(InYear, 6, 1))
        AddRow(ds.TRN_AJ, "AJNO", No, "TRAN_CODE", "AJ" & No, "ACC_YEAR", TranDate.Year, "ACC_MONTH", TranDate.Month, "TRAN_DATE", TranDate, "WHNO", InWH,
               "AJ_AMT", 0D, "AJ_TYPE", "Adjustment")
        AddRow(ds.TRN_AJD, "AJDNO", SystemManager.GetKey("AJDNO"), "AJNO", No, "WHNO", InWH, "ITEM_NO", InItem, "ITEM_CODE", "I" & InItem, "QTY", InQty,
               "STD_COST", CDec(Scalar("SELECT STD_COST FROM MST_ITEMS WHERE ITEM_NO = @N", InItem)))
        SystemManager.SaveGarvoZaAJDataset(ds)
        Return No
    End Function

    ''' <summary>
    ''' Takes column name and value pairs and stores Nothing as DBNull. Because the loop stops at
    ''' Length − 2, a trailing name without a value is ignored.
    ''' </summary>
    Private Shared Sub AddRow(ByVal InTable As DataTable, ByVal ParamArray InValues() As Object)
        Dim Row As DataRow = InTable.NewRow()
        For i As Integer = 0 To InValues.Length - 2 Step 2
            Row(CStr(InValues(i))) = If(InValues(i + 1), DBNull.Value)
        Next
        InTable.Rows.Add(Row)
    End Sub

    ''' <summary>The ledger rows of a document, summed per account.</summary>
    Private Function Ledger(ByVal InType As String, ByVal InNo As Integer) As Dictionary(Of String, Decimal)
        ' Several rows of the same account are summed into one entry. A document with no ledger
        ' rows gives an empty dictionary, which the delete and failure tests assert.
        Dim Result As New Dictionary(Of String, Decimal)
        Using Conn As New SqlConnection(Server.CompanyConnectionString), Cmd As New SqlCommand("SELECT ACC_CODE, ACC_AMT FROM TRN_ACCHISTORY WHERE TRANTYPE = @T AND TRAN_NO = @N", Conn)
            Cmd.Parameters.AddWithValue("@T", InType)
            Cmd.Parameters.AddWithValue("@N", InNo)
            Conn.Open()
            Using Reader As SqlDataReader = Cmd.ExecuteReader()
                While Reader.Read()
                    Dim Sum As Decimal = 0
                    ' When the account is not in the dictionary yet, TryGetValue leaves Sum at 0.
                    Result.TryGetValue(Reader.GetString(0), Sum)
                    Result(Reader.GetString(0)) = Sum + Reader.GetDecimal(1)
                End While
            End Using
        End Using
        Return Result
    End Function

    ''' <summary>The account's total of this month's period (the company's year starts in January).</summary>
    Private Function Period(ByVal InAcc As String) As Decimal
        ' The column is ACC_PERIOD followed by the two-digit month; for example, March reads
        ' ACC_PERIOD03. The year is concatenated as an integer. When no row exists, ExecuteScalar
        ' returns Nothing and the result is 0, the same as a stored 0.
        Dim Value As Object = Scalar("SELECT ACC_PERIOD" & Today.Month.ToString("00") & " FROM TRN_ACCPERIOD WHERE ACC_YEAR = " & Today.Year & " AND ACC_CODE = @N", InAcc)
        Return If(Value Is Nothing OrElse IsDBNull(Value), 0D, CDec(Value))
    End Function

    Private Function Scalar(ByVal InSql As String, ByVal InValue As Object) As Object
        Using Conn As New SqlConnection(Server.CompanyConnectionString), Cmd As New SqlCommand(InSql, Conn)
            Cmd.Parameters.AddWithValue("@N", InValue)
            Conn.Open()
            Return Cmd.ExecuteScalar()
        End Using
    End Function
End Class
