Imports System.Data.SqlClient

''' <summary>
''' The server's POS and general ledger members through remoting: POS sales uploaded by a
''' terminal in the inquiries and the posting summary, the ledger rows of a POS sales posting
''' and of a general journal, the refusal of unbalanced ones, and the in-use checks. Each test
''' uses outlets, accounts and documents of its own, as the database is shared by the collection.
''' </summary>
<Collection("Server")>
Public Class ServerTestsPOSGL
    Private ReadOnly Server As TestServer
    Private ReadOnly SystemManager As ZalnoTia.IZalnoTia
    Private Shared ReadOnly Day1 As New Date(2030, 3, 10)

    Public Sub New(ByVal InServer As TestServer)
        Server = InServer
        SystemManager = InServer.SystemManager
        SystemManager.SetConnectionStr(TestServer.CompanyDB)
    End Sub

    ' Two receipts of an outlet (tax on top of the price) and one deleted receipt, uploaded as
    ' the terminal uploads them, show in the daily sales by outlet, by item and by tender, and in
    ' the posting summary: sales before discount 35, discounts 2 + 1, tax 1.92, cash 33.92.
    <Fact>
    Public Sub UploadedSalesShowInTheInquiriesAndThePostingSummary()
        Dim WH As Integer = NewOutlet()
        UploadSales(WH, SystemManager.GetKey("POSUSERNO"))

        SystemManager.LoadGALNODEXDataset_DailySales(WH, WH, Day1, Day1.AddDays(1))
        SystemManager.LoadGALNODEXDataset_DailySalesByItem(WH, Day1, Day1.AddDays(1))
        SystemManager.LoadGALNODEXDataset_DailySalesByTender(WH, Day1, Day1.AddDays(1))
        Dim ds As ZalnoTia.GALNODEXDataset = SystemManager.GetGALNODEXDataset()
        Assert.Equal(WH, CInt(ds.WHNAMES.Rows.Cast(Of DataRow).Single()("WHNO")))
        Assert.Equal({23D, 9D}, ds.DailySalesByWarehouses.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("WH01VAL"))).ToArray())
        Assert.Equal(3, ds.DailySalesByItem.Rows.Count)
        Assert.Equal(33D, ds.DailySalesByItem.Rows.Cast(Of DataRow).Sum(Function(r) CDec(r("TOTALAMT"))))
        Assert.Equal(33.92D, CDec(ds.DailySalesByTender.Rows.Cast(Of DataRow).Single()("PAYAMT")))

        Dim Summary As ZalnoTia.CSPOSPOSTDataset = SystemManager.GetCSPOSPOSTWHSummary(Day1, Day1.AddDays(1), WH, WH)
        Dim Line As DataRow = Summary.TRN_POSD.Rows.Cast(Of DataRow).Single()
        Assert.Equal({35D, 2D, 1D, 1.92D, 33.92D}, {"TOTALBFDISCAMT", "DISCAMT", "HDISCAMT", "GSTAMT", "CASHAMT"}.Select(Function(c) CDec(Line(c))).ToArray())
    End Sub

    ' A posting debits cash and discount and credits sales and tax with the sums of its outlet
    ' lines, in the period of its date, and deleting it takes the rows and totals back.
    <Fact>
    Public Sub POSSalesPostingIsBalancedAndReversedOnDelete()
        Dim Acc() As String = NewAccounts(4)
        Dim ds As New ZalnoTia.CSPOSPOSTDataset
        Dim PostNo As Integer = AddPosting(ds, Acc, {24.38D, 25D, 2D, 1.38D}, {9.54D, 10D, 1D, 0.54D})
        SystemManager.SaveCSPOSPOSTDataset(ds)
        ds.AcceptChanges()

        Assert.Equal({33.92D, -35D, 3D, -1.92D}, Acc.Select(Function(a) Posted("POSTSL", PostNo, a)).ToArray())
        Assert.Equal({33.92D, -35D, 3D, -1.92D}, Acc.Select(Function(a) PeriodTotal(a, Day1)).ToArray())

        For Each Row As DataRow In ds.TRN_POSTSLD.Rows.Cast(Of DataRow).Concat(ds.TRN_POSTSL.Rows.Cast(Of DataRow)).ToList()
            Row.Delete()
        Next
        SystemManager.SaveCSPOSPOSTDataset(ds)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TRN_ACCHISTORY WHERE TRANTYPE = 'POSTSL' AND TRAN_NO = @NO", "@NO", PostNo)))
        Assert.Equal({0D, 0D, 0D, 0D}, Acc.Select(Function(a) PeriodTotal(a, Day1)).ToArray())
    End Sub

    ' A journal posts each line to its account at the journal's rate; a changed journal is
    ' posted again in place of what it posted before.
    <Fact>
    Public Sub GeneralJournalPostsEachLineAtItsRate()
        Dim Acc() As String = NewAccounts(3)
        Dim ds As New ZalnoTia.CSGLDataset
        Dim JournalNo As Integer = AddJournal(ds, 2D, {Acc(0), 100D}, {Acc(1), -60D}, {Acc(2), -40D})
        SystemManager.SaveCSGLDataset(ds)
        ds.AcceptChanges()
        Assert.Equal({200D, -120D, -80D}, Acc.Select(Function(a) Posted("GNLJNL", JournalNo, a)).ToArray())

        ds.TRN_GNLJNLD.Rows(1)("ACC_AMT") = -100D
        ds.TRN_GNLJNLD.Rows(2).Delete()
        SystemManager.SaveCSGLDataset(ds)
        Assert.Equal({200D, -200D, 0D}, Acc.Select(Function(a) PeriodTotal(a, Day1)).ToArray())
    End Sub

    ' An unbalanced journal or POS posting is refused, and none of its rows is written.
    <Fact>
    Public Sub UnbalancedDocumentsAreRefusedAndNothingIsWritten()
        Dim Acc() As String = NewAccounts(4)
        Dim Journal As New ZalnoTia.CSGLDataset
        Dim JournalNo As Integer = AddJournal(Journal, 1D, {Acc(0), 100D}, {Acc(1), -90D})
        Assert.ThrowsAny(Of Exception)(Sub() SystemManager.SaveCSGLDataset(Journal))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TRN_GNLJNL WHERE GNLJNLNO = @NO", "@NO", JournalNo)))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TRN_GNLJNLD WHERE GNLJNLNO = @NO", "@NO", JournalNo)))

        Dim Posting As New ZalnoTia.CSPOSPOSTDataset
        Dim PostNo As Integer = AddPosting(Posting, Acc, {10D, 5D, 0D, 0D})
        Assert.ThrowsAny(Of Exception)(Sub() SystemManager.SaveCSPOSPOSTDataset(Posting))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TRN_POSTSL WHERE POSTSLNO = @NO", "@NO", PostNo)))
        Assert.Equal(0D, Acc.Sum(Function(a) PeriodTotal(a, Day1)))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TRN_ACCHISTORY WHERE ACC_CODE IN (@A0, @A1)", "@A0", Acc(0), "@A1", Acc(1))))
    End Sub

    ' A cashier with receipts is in use, one without is not; a distribution order number is
    ' taken by another order but not by the order itself.
    <Fact>
    Public Sub ChecksAnswerFromTheStoredDocuments()
        Dim User As Integer = SystemManager.GetKey("POSUSERNO")
        UploadSales(NewOutlet(), User)
        Assert.True(SystemManager.CheckPOSDataExists(User))
        Assert.False(SystemManager.CheckPOSDataExists(SystemManager.GetKey("POSUSERNO")))

        Dim DTO As New ZalnoTia.CSPOSDTODataset
        Dim DTONo As Integer = SystemManager.GetKey("DTONO")
        Dim Code As String = "DTO" & DTONo
        AddRow(DTO.TRN_DTO, "DTONO", DTONo, "TRAN_CODE", Code, "ACC_YEAR", 2030, "ACC_MONTH", 3, "TRAN_DATE", Day1, "DTO_AMT", 0D, "WHNO", NewOutlet())
        SystemManager.SaveCSPOSDTODataset(DTO)
        Assert.True(SystemManager.CheckDTOExists(Code, DTONo + 1))
        Assert.False(SystemManager.CheckDTOExists(Code, DTONo))
    End Sub

    ''' <summary>
    ''' Uploads, as a terminal does, two receipts of Day1 and the next day with prices before tax
    ''' (6%) and one deleted receipt: 2 x 10.00 less 10% and 1 x 5.00 (23.00 + 1.38 tax), and
    ''' 1 x 10.00 less a receipt discount of 10% (9.00 + 0.54 tax), each paid in RM.
    ''' </summary>
    Private Sub UploadSales(ByVal WH As Integer, ByVal User As Integer)
        Dim ds As New ZalnoTia.GALNODEXDataset
        Dim Receipt = Sub(Day As Date, SubTotal As Decimal, Disc As Decimal, Total As Decimal, Tax As Decimal, Deleted As Boolean, Lines As Decimal()())
                          Dim POSNo As Guid = Guid.NewGuid()
                          AddRow(ds.TRN_POS, "POSNO", POSNo, "WHNO", WH, "RCPNO", ds.TRN_POS.Rows.Count + 1, "TRAN_DATE", Day.AddHours(10), "SUBTOTAL", SubTotal,
                                 "ORG_DISCOUNT", 0D, "DISCOUNT", Disc, "TOTALAMT", Total, "PAYAMT", Total + Tax, "CHGAMT", 0D, "GSTRATE", 6D, "GSTAMT", Tax,
                                 "CREATEUSERNO", User, "IS_DELETED", Deleted)
                          For Each L As Decimal() In Lines
                              AddRow(ds.TRN_POSD, "POSDNO", Guid.NewGuid(), "POSNO", POSNo, "ITEMNO", CInt(L(0)), "ITEM_CODE", "I" & L(0), "ITEM_NAME", "Item " & L(0),
                                     "QTY", CInt(L(1)), "ORG_PRICE", L(2), "PRICE", L(2), "ORG_DISCOUNT", 0D, "DISCOUNT", L(3), "TOTALAMT", L(4),
                                     "CREATEUSERNO", User, "IS_DELETED", Deleted)
                          Next
                          AddRow(ds.TRN_POSPAY, "PAYNO", Guid.NewGuid(), "POSNO", POSNo, "ORG_CURR_AMT", Total + Tax, "CURR_AMT", Total + Tax, "CURR_CODE", "RM",
                                 "CURR_NAME", "Ringgit Malaysia", "CURR_RATE", 1D, "PAYAMT", Total + Tax, "CREATEUSERNO", User, "IS_DELETED", Deleted)
                      End Sub
        Receipt(Day1, 23D, 0D, 23D, 1.38D, False, {New Decimal() {1, 2, 10D, 10D, 18D}, New Decimal() {2, 1, 5D, 0D, 5D}})
        Receipt(Day1.AddDays(1), 10D, 10D, 9D, 0.54D, False, {New Decimal() {1, 1, 10D, 0D, 10D}})
        Receipt(Day1, 100D, 0D, 100D, 6D, True, {New Decimal() {1, 10, 10D, 0D, 100D}})
        SystemManager.SaveGALNODEXDataset(ds)
    End Sub

    ''' <summary>A posting of Day1 to the accounts cash, sales, discount, tax (Acc 0..3), one line per amounts {cash, sales, discount, tax}.</summary>
    Private Function AddPosting(ByVal ds As ZalnoTia.CSPOSPOSTDataset, ByVal Acc() As String, ByVal ParamArray Lines As Decimal()()) As Integer
        Dim PostNo As Integer = SystemManager.GetKey("POSTSLNO")
        AddRow(ds.TRN_POSTSL, "POSTSLNO", PostNo, "TRAN_DATE", Day1, "FRWHNO", 1, "TOWHNO", 1, "FRDATE", Day1, "TODATE", Day1, "CASHACC", Acc(0), "SALESACC", Acc(1),
               "DISCACC", Acc(2), "TAXACC", Acc(3), "ACC_YEAR", 2030, "ACC_PERIOD", 3, "TCASHAMT", 0D, "TSALESAMT", 0D, "TDISCAMT", 0D, "TTAXAMT", 0D)
        For Each L As Decimal() In Lines
            AddRow(ds.TRN_POSTSLD, "POSTSLDNO", SystemManager.GetKey("POSTSLDNO"), "POSTSLNO", PostNo, "WHNO", 1, "CASHAMT", L(0), "SALESAMT", L(1), "DISCAMT", L(2), "TAXAMT", L(3))
        Next
        Return PostNo
    End Function

    ''' <summary>A journal of Day1 in a currency at Rate, one line per {account, amount}.</summary>
    Private Function AddJournal(ByVal ds As ZalnoTia.CSGLDataset, ByVal Rate As Decimal, ByVal ParamArray Lines As Object()()) As Integer
        Dim JournalNo As Integer = SystemManager.GetKey("GNLJNLNO")
        AddRow(ds.TRN_GNLJNL, "GNLJNLNO", JournalNo, "JNL_CODE", "JV" & JournalNo, "JNL_DESC", "Test journal", "JNL_DATE", Day1, "JNL_AMT", 0D,
               "ACC_YEAR", CShort(2030), "ACC_PERIOD", CByte(3), "CURR_CODE", "RM", "CURR_RATE", Rate)
        For Each L As Object() In Lines
            AddRow(ds.TRN_GNLJNLD, "GNLJNLDNO", SystemManager.GetKey("GNLJNLDNO"), "GNLJNLNO", JournalNo, "ACC_CODE", L(0), "ACC_AMT", L(1))
        Next
        Return JournalNo
    End Function

    Private Function NewOutlet() As Integer
        Dim WH As Integer = SystemManager.GetKey("WHNO")
        Execute("INSERT INTO MST_WAREHOUSE (WHNO, WH_NAME) VALUES (@WHNO, @NAME)", "@WHNO", WH, "@NAME", "Outlet " & WH)
        Return WH
    End Function

    ''' <summary>Account codes of the test's own (no other test posts to them).</summary>
    Private Function NewAccounts(ByVal Count As Integer) As String()
        Dim No As Integer = SystemManager.GetKey("POSGLTESTACC")
        Return Enumerable.Range(1, Count).Select(Function(i) "T" & No & "-" & i).ToArray()
    End Function

    ''' <summary>The sum of the ledger rows that the document posted to the account.</summary>
    Private Function Posted(ByVal TranType As String, ByVal TranNo As Integer, ByVal AccCode As String) As Decimal
        Return CDec(Scalar("SELECT COALESCE(SUM(ACC_AMT), 0) FROM TRN_ACCHISTORY WHERE TRANTYPE = @TYPE AND TRAN_NO = @NO AND ACC_CODE = @ACC",
                           "@TYPE", TranType, "@NO", TranNo, "@ACC", AccCode))
    End Function

    ''' <summary>The account's period total for the fiscal period of TranDate (the company's start month).</summary>
    Private Function PeriodTotal(ByVal AccCode As String, ByVal TranDate As Date) As Decimal
        Dim StartMonth As Integer = CInt(Scalar("SELECT START_MONTH FROM MST_COMPANY"))
        Dim Year As Integer = If(TranDate.Month >= StartMonth, TranDate.Year, TranDate.Year - 1)
        Dim Period As Integer = (TranDate.Month - StartMonth + 12) Mod 12 + 1
        Return CDec(If(Scalar("SELECT ACC_PERIOD" & Period.ToString("00") & " FROM TRN_ACCPERIOD WHERE ACC_CODE = @ACC AND ACC_YEAR = @YEAR", "@ACC", AccCode, "@YEAR", Year), 0D))
    End Function

    Private Shared Sub AddRow(ByVal Table As DataTable, ByVal ParamArray Pairs() As Object)
        Dim Row As DataRow = Table.NewRow()
        For i As Integer = 0 To Pairs.Length - 1 Step 2
            Row(CStr(Pairs(i))) = Pairs(i + 1)
        Next
        Table.Rows.Add(Row)
    End Sub

    Private Function Scalar(ByVal Sql As String, ByVal ParamArray Args() As Object) As Object
        Using Conn As New SqlConnection(Server.CompanyConnectionString), Cmd As SqlCommand = NewCommand(Conn, Sql, Args)
            Conn.Open()
            Dim Result As Object = Cmd.ExecuteScalar()
            Return If(Result Is DBNull.Value, Nothing, Result)
        End Using
    End Function

    Private Sub Execute(ByVal Sql As String, ByVal ParamArray Args() As Object)
        Using Conn As New SqlConnection(Server.CompanyConnectionString), Cmd As SqlCommand = NewCommand(Conn, Sql, Args)
            Conn.Open()
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function NewCommand(ByVal Conn As SqlConnection, ByVal Sql As String, ByVal Args() As Object) As SqlCommand
        Dim Cmd As New SqlCommand(Sql, Conn)
        For i As Integer = 0 To Args.Length - 1 Step 2
            Cmd.Parameters.AddWithValue(CStr(Args(i)), Args(i + 1))
        Next
        Return Cmd
    End Function
End Class
