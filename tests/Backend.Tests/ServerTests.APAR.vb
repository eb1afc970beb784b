Imports System.Data.SqlClient
Imports ZalnoTia

''' <summary>
''' Payables and receivables on the server: the postings of vendor invoices, cheques, customer
''' invoices and receipts (balanced, in home currency, with the period totals, reversed on delete),
''' the invoices' paid amounts kept from the stored cheque lines, the checks, and a failing save.
''' The company's accounts are those of the company script: AP 4100, AP discount 6200, AR 2100,
''' sales 6100. Each test uses accounts of its own for the rest.
''' </summary>
<Collection("Server")>
Public Class ServerTestsAPAR
    Private ReadOnly Server As TestServer
    Private ReadOnly SystemManager As IZalnoTia
    Private ReadOnly Today As Date = Date.Today

    Public Sub New(ByVal InServer As TestServer)
        Server = InServer
        SystemManager = InServer.SystemManager
        SystemManager.SetConnectionStr(TestServer.CompanyDB)
    End Sub

    ' A vendor invoice at rate 1.5 debits its lines' accounts and credits AP in home currency;
    ' the period totals follow and deleting the invoice takes both back.
    <Fact>
    Public Sub VendorInvoicePostsLinesAgainstPayablesAndDeleteReverses()
        Dim Ap As Decimal = Period("4100")
        Dim ds As CSAccPayableDataset = NewAPInv(1.5D, Nothing, 0D, {"AX", 100D}, {"AY", 60D})
        Dim No As Integer = ds.TRN_APINV(0).APINVNO
        Dim Posted As Dictionary(Of String, Decimal) = Ledger("APINV", No)
        Assert.Equal(150D, Posted("AX" & No))
        Assert.Equal(90D, Posted("AY" & No))
        Assert.Equal(-240D, Posted("4100"))
        Assert.Equal(0D, Posted.Values.Sum())
        Assert.Equal(150D, Period("AX" & No))
        Assert.Equal(Ap - 240D, Period("4100"))

        ds.AcceptChanges()
        For Each Row As DataRow In ds.TRN_APINVD.Rows
            Row.Delete()
        Next
        ds.TRN_APINV(0).Delete()
        SystemManager.SaveCSAPInvDataset(ds)
        Assert.Empty(Ledger("APINV", No))
        Assert.Equal(0D, Period("AX" & No))
        Assert.Equal(Ap, Period("4100"))
    End Sub

    ' A cheque paying the discounted amount before the discount date settles the invoice: paid
    ' 980 and discount 20 of 1000, bank and AP discount credited, AP debited with the whole 1000.
    ' Edited as the screen sends it (its invoice row carrying the paid amount less this cheque),
    ' the cheque's new line amount alone is paid; deleted, nothing is.
    <Fact>
    Public Sub ChequeKeepsPaidAmountAndPostsBankDiscountAndPayables()
        Dim Inv As CSAccPayableDataset = NewAPInv(1D, Today.AddDays(10), 2D, {"AX", 1000D})
        Dim InvNo As Integer = Inv.TRN_APINV(0).APINVNO
        Dim Bank As Integer = NewBank()
        Dim ds As New CSAPChequeDataset
        Dim No As Integer = SystemManager.GetKey("CHEQUENO")
        AddRow(ds.TRN_CHEQUE, "APCHEQUENO", No, "APCHEQUE_CODE", "Q" & No, "VENDOR_CODE", "V1", "BANKNO", Bank, "CHEQUE_DATE", Today,
               "ACC_YEAR", Today.Year, "ACC_PERIOD", Today.Month, "CHEQUE_AMT", 980D, "RECONCILED", "False", "CURR_CODE", "RM", "CURR_RATE", 1D)
        AddRow(ds.TRN_CHEQUED, "APCHEQUEDNO", SystemManager.GetKey("CHEQUEDNO"), "APCHEQUENO", No, "APINVNO", InvNo, "CHEQUEAMT", 980D)
        SystemManager.SaveCSAPChequeDataset(ds)
        Assert.Equal(980D, CDec(Scalar("SELECT PAIDAMT FROM TRN_APINV WHERE APINVNO = @N", InvNo)))
        Assert.Equal(20D, CDec(Scalar("SELECT DISCAMT FROM TRN_APINV WHERE APINVNO = @N", InvNo)))
        Dim Posted As Dictionary(Of String, Decimal) = Ledger("APCHQ", No)
        Assert.Equal(-980D, Posted("BK" & Bank))
        Assert.Equal(-20D, Posted("6200"))
        Assert.Equal(1000D, Posted("4100"))
        Assert.True(SystemManager.CheckAPPaymentExists(InvNo))

        SystemManager.LoadCSAPChequeDataset(Today, Today)
        ds = SystemManager.GetCSAPChequeDataset()
        Dim InvRow As DataRow = ds.TRN_APINV.FindByAPINVNO(InvNo)
        InvRow("PAIDAMT") = 0D
        ds.TRN_CHEQUED.Select("APCHEQUENO = " & No)(0)("CHEQUEAMT") = 500D
        SystemManager.SaveCSAPChequeDataset(ds)
        Assert.Equal(500D, CDec(Scalar("SELECT PAIDAMT FROM TRN_APINV WHERE APINVNO = @N", InvNo)))
        Assert.Equal(0D, CDec(Scalar("SELECT DISCAMT FROM TRN_APINV WHERE APINVNO = @N", InvNo)))
        Assert.Equal(500D, Ledger("APCHQ", No)("4100"))
        Assert.Equal(-500D, Period("BK" & Bank))

        ds.AcceptChanges()
        ds.TRN_CHEQUED.Select("APCHEQUENO = " & No)(0).Delete()
        ds.TRN_CHEQUE.FindByAPCHEQUENO(No).Delete()
        SystemManager.SaveCSAPChequeDataset(ds)
        Assert.Equal(0D, CDec(Scalar("SELECT PAIDAMT FROM TRN_APINV WHERE APINVNO = @N", InvNo)))
        Assert.Empty(Ledger("APCHQ", No))
        Assert.Equal(0D, Period("BK" & Bank))
        Assert.False(SystemManager.CheckAPPaymentExists(InvNo))
    End Sub

    ' A customer invoice credits sales with its amount and each tax code's account with its tax,
    ' and debits AR with the total; the delivery order it was imported from points at it, and the
    ' invoice-with-tax report lists it with the tax name.
    <Fact>
    Public Sub CustomerInvoicePostsSalesAndTaxAgainstReceivables()
        Dim Tax As String = NewTax()
        Dim DoNo As Integer = SystemManager.GetKey("DONO")
        Exec("INSERT INTO TRN_DO (DONO, TRAN_CODE, ACC_YEAR, ACC_MONTH, TRAN_DATE, WHNO, CUSTOMER_CODE, DO_AMT) VALUES (@N, @C, @Y, 1, @D, 1, 'C1', 0)",
             "@N", DoNo, "@C", "DO" & DoNo, "@Y", Today.Year, "@D", Today)
        Dim Ar As Decimal = Period("2100")
        Dim Sales As Decimal = Period("6100")
        Dim ds As CSAccReceivableDataset = NewARInv(200D, Tax, 12D, DoNo)
        Dim No As Integer = ds.TRN_ARINV(0).ARINVNO
        Dim Posted As Dictionary(Of String, Decimal) = Ledger("ARINV", No)
        Assert.Equal(-200D, Posted("6100"))
        Assert.Equal(-12D, Posted("TX" & Tax))
        Assert.Equal(212D, Posted("2100"))
        Assert.Equal(Ar + 212D, Period("2100"))
        Assert.Equal(Sales - 200D, Period("6100"))
        Assert.Equal(No, CInt(Scalar("SELECT ARINVNO FROM TRN_DO WHERE DONO = @N", DoNo)))

        SystemManager.LoadCSAccReporting_InvoiceWithTax(Today, Today)
        Dim Report As DataRow = SystemManager.GetCSAccReporting().InvoiceWithTax.Select("INVOICENO = 'I" & No & "'")(0)
        Assert.Equal("Tax " & Tax, CStr(Report("TAX_NAME1")))
        Assert.Equal(200D, CDec(Report("INVAMT")))
    End Sub

    ' A receipt debits the bank and credits AR, and the invoice's paid amount is what the stored
    ' receipt lines pay; deleting the receipt takes both back.
    <Fact>
    Public Sub ReceiptKeepsPaidAmountAndPostsBankAgainstReceivables()
        Dim InvNo As Integer = NewARInv(500D, Nothing, 0D, Nothing).TRN_ARINV(0).ARINVNO
        Dim Bank As Integer = NewBank()
        Dim ds As New CSARChequeDataset
        Dim No As Integer = SystemManager.GetKey("ARCHQNO")
        AddRow(ds.TRN_ARCHEQUE, "ARCHEQUENO", No, "ARCHEQUE_CODE", "R" & No, "CUSTOMER_CODE", "C1", "BANKNO", Bank, "CHEQUE_DATE", Today,
               "ACC_YEAR", Today.Year, "ACC_PERIOD", Today.Month, "CHEQUE_AMT", 300D, "RECONCILED", False, "CURR_CODE", "RM", "CURR_RATE", 1D)
        AddRow(ds.TRN_ARCHEQUED, "ARCHEQUEDNO", SystemManager.GetKey("ARCHQDNO"), "ARCHEQUENO", No, "ARINVNO", InvNo, "CHEQUEAMT", 300D)
        SystemManager.SaveCSARChequeDataset(ds)
        Assert.Equal(300D, CDec(Scalar("SELECT PAIDAMT FROM TRN_ARINV WHERE ARINVNO = @N", InvNo)))
        Dim Posted As Dictionary(Of String, Decimal) = Ledger("ARCHQ", No)
        Assert.Equal(300D, Posted("BK" & Bank))
        Assert.Equal(-300D, Posted("2100"))
        Assert.True(SystemManager.CheckARPaymentExists(InvNo))

        SystemManager.LoadCSARChequeDataset(Today, Today)
        ds = SystemManager.GetCSARChequeDataset()
        Assert.NotNull(ds.TRN_ARINV.FindByARINVNO(InvNo))
        ds.TRN_ARCHEQUED.Select("ARCHEQUENO = " & No)(0).Delete()
        ds.TRN_ARCHEQUE.FindByARCHEQUENO(No).Delete()
        SystemManager.SaveCSARChequeDataset(ds)
        Assert.Equal(0D, CDec(Scalar("SELECT PAIDAMT FROM TRN_ARINV WHERE ARINVNO = @N", InvNo)))
        Assert.Empty(Ledger("ARCHQ", No))
        Assert.Equal(0D, Period("BK" & Bank))
    End Sub

    ' A vendor with an invoice is in use; an invoice number is taken by another invoice only.
    <Fact>
    Public Sub ChecksAnswerFromTheStoredDocuments()
        Dim Vendors As New CSAccPayableDataset
        Dim Vendor As String = "SV" & SystemManager.GetKey("TESTVENDOR")
        AddRow(Vendors.MST_VENDOR, "VENDOR_CODE", Vendor, "VENDOR_NAME", "Vendor", "CURR_CODE", "RM")
        SystemManager.SaveCSAccPayableMasterDataset(Vendors)
        Assert.False(SystemManager.CheckAPTranExistsByVendor(Vendor))
        Dim Inv As CSAccPayableDataset = NewAPInv(1D, Nothing, 0D, {"AX", 1D})
        Dim InvRow As CSAccPayableDataset.TRN_APINVRow = Inv.TRN_APINV(0)
        Exec("UPDATE TRN_APINV SET VENDOR_CODE = @V WHERE APINVNO = @N", "@V", Vendor, "@N", InvRow.APINVNO)
        Assert.True(SystemManager.CheckAPTranExistsByVendor(Vendor))
        Assert.True(SystemManager.CheckAPInvExists(InvRow.INVOICENO, -1))
        Assert.False(SystemManager.CheckAPInvExists(InvRow.INVOICENO, InvRow.APINVNO))

        Dim ArRow As CSAccReceivableDataset.TRN_ARINVRow = NewARInv(1D, Nothing, 0D, Nothing).TRN_ARINV(0)
        Assert.True(SystemManager.CheckARInvExists(ArRow.INVOICENO, -1))
        Assert.False(SystemManager.CheckARInvExists(ArRow.INVOICENO, ArRow.ARINVNO))
        Assert.False(SystemManager.CheckARPaymentExists(ArRow.ARINVNO))
    End Sub

    ' An invoice whose line cannot be stored (its key is taken) leaves neither the invoice nor
    ' ledger rows behind.
    <Fact>
    Public Sub FailingSaveLeavesNothingWritten()
        Dim Taken As Integer = NewAPInv(1D, Nothing, 0D, {"AX", 1D}).TRN_APINVD(0).APINVDNO
        Dim ds As New CSAccPayableDataset
        Dim No As Integer = SystemManager.GetKey("APINVNO")
        AddAPInvRow(ds, No, 1D, Nothing, 0D, 5D)
        AddRow(ds.TRN_APINVD, "APINVDNO", Taken, "APINVNO", No, "ACC_CODE", "AX" & No, "ACC_AMT", 5D)
        Assert.ThrowsAny(Of Exception)(Sub() SystemManager.SaveCSAPInvDataset(ds))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TRN_APINV WHERE APINVNO = @N", No)))
        Assert.Empty(Ledger("APINV", No))
    End Sub

    ''' <summary>A saved vendor invoice; each line is {account prefix, amount}, the account being the prefix and the invoice number.</summary>
    Private Function NewAPInv(ByVal InRate As Decimal, ByVal InDiscDate As Object, ByVal InDiscRate As Decimal, ByVal ParamArray InLines()() As Object) As CSAccPayableDataset
        Dim ds As New CSAccPayableDataset
        Dim No As Integer = SystemManager.GetKey("APINVNO")
        AddAPInvRow(ds, No, InRate, InDiscDate, InDiscRate, InLines.Sum(Function(l) CDec(l(1))))
        For Each Line As Object() In InLines
            AddRow(ds.TRN_APINVD, "APINVDNO", SystemManager.GetKey("APINVDNO"), "APINVNO", No, "ACC_CODE", CStr(Line(0)) & No, "ACC_AMT", Line(1))
        Next
        SystemManager.SaveCSAPInvDataset(ds)
        Return ds
    End Function

    Private Sub AddAPInvRow(ByVal ds As CSAccPayableDataset, ByVal InNo As Integer, ByVal InRate As Decimal, ByVal InDiscDate As Object, ByVal InDiscRate As Decimal, ByVal InAmt As Decimal)
        AddRow(ds.TRN_APINV, "APINVNO", InNo, "INVOICENO", "P" & InNo, "INVDESC", "Invoice " & InNo, "INVDATE", Today, "VENDOR_CODE", "V1",
               "DISCDATE", InDiscDate, "DISCRATE", InDiscRate, "INVAMT", InAmt, "PAIDAMT", 0D, "DISCAMT", 0D, "ACC_YEAR", Today.Year,
               "ACC_PERIOD", Today.Month, "CURR_CODE", "RM", "CURR_RATE", InRate)
    End Sub

    ''' <summary>A saved customer invoice of one line (no discount) with an optional line tax and delivery order.</summary>
    Private Function NewARInv(ByVal InAmt As Decimal, ByVal InTax As String, ByVal InTaxAmt As Decimal, ByVal InDONO As Object) As CSAccReceivableDataset
        Dim ds As New CSAccReceivableDataset
        Dim No As Integer = SystemManager.GetKey("ARINVNO")
        AddRow(ds.TRN_ARINV, "ARINVNO", No, "INVOICENO", "I" & No, "INVDATE", Today, "CUSTOMER_CODE", "C1", "INVAMT", InAmt, "PAIDAMT", 0D,
               "DISCAMT", 0D, "DISCRATE", 0D, "ACC_YEAR", Today.Year, "ACC_PERIOD", Today.Month, "CURR_CODE", "RM", "CURR_RATE", 1D,
               "TAX_CODE1", InTax, "TAX_AMT1", InTaxAmt, "DONO", InDONO, "IS_CASHBILL", False)
        AddRow(ds.TRN_ARINVD, "ARINVDNO", SystemManager.GetKey("ARINVDNO"), "ARINVNO", No, "ITEM_CODE", "X", "UNIT_PRICE", InAmt, "QTY", 1,
               "DISCOUNT", 0D, "TAX_CODE1", InTax, "TAX_RATE1", 6.0, "TAX_AMT1", InTaxAmt)
        SystemManager.SaveCSAccReceivable(ds)
        Return ds
    End Function

    ''' <summary>A bank whose account is BK and its number.</summary>
    Private Function NewBank() As Integer
        Dim No As Integer = SystemManager.GetKey("BANKNO")
        Exec("INSERT INTO MST_BANK (BANKNO, BANK_CODE, BANK_NAME, ACC_CODE) VALUES (@N, @C, 'Bank', @A)", "@N", No, "@C", "B" & No, "@A", "BK" & No)
        Return No
    End Function

    ''' <summary>A 6% tax code T&lt;n&gt; whose account is TX&lt;n&gt;; returns n.</summary>
    Private Function NewTax() As String
        Dim No As String = CStr(SystemManager.GetKey("TESTTAX"))
        Exec("INSERT INTO MST_TAX (TAX_CODE, TAX_NAME, TAX_RATE, TAX_ACC) VALUES (@N, @T, 6, @A)", "@N", No, "@T", "Tax " & No, "@A", "TX" & No)
        Return No
    End Function

    Private Shared Sub AddRow(ByVal InTable As DataTable, ByVal ParamArray InValues() As Object)
        Dim Row As DataRow = InTable.NewRow()
        For i As Integer = 0 To InValues.Length - 2 Step 2
            Row(CStr(InValues(i))) = If(InValues(i + 1), DBNull.Value)
        Next
        InTable.Rows.Add(Row)
    End Sub

    ''' <summary>The ledger rows of a document, summed per account.</summary>
    Private Function Ledger(ByVal InType As String, ByVal InNo As Integer) As Dictionary(Of String, Decimal)
        Dim Result As New Dictionary(Of String, Decimal)
        Using Conn As New SqlConnection(Server.CompanyConnectionString), Cmd As New SqlCommand("SELECT ACC_CODE, ACC_AMT FROM TRN_ACCHISTORY WHERE TRANTYPE = @T AND TRAN_NO = @N", Conn)
            Cmd.Parameters.AddWithValue("@T", InType)
            Cmd.Parameters.AddWithValue("@N", InNo)
            Conn.Open()
            Using Reader As SqlDataReader = Cmd.ExecuteReader()
                While Reader.Read()
                    Dim Sum As Decimal = 0
                    Result.TryGetValue(Reader.GetString(0), Sum)
                    Result(Reader.GetString(0)) = Sum + Reader.GetDecimal(1)
                End While
            End Using
        End Using
        Return Result
    End Function

    ''' <summary>The account's total of this month's period (the company's year starts in January).</summary>
    Private Function Period(ByVal InAcc As String) As Decimal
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

    Private Sub Exec(ByVal InSql As String, ByVal ParamArray InArgs() As Object)
        Using Conn As New SqlConnection(Server.CompanyConnectionString), Cmd As New SqlCommand(InSql, Conn)
            For i As Integer = 0 To InArgs.Length - 2 Step 2
                Cmd.Parameters.AddWithValue(CStr(InArgs(i)), InArgs(i + 1))
            Next
            Conn.Open()
            Cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class
