Imports System.Data.SqlClient

''' <summary>
''' Payables and receivables: vendors, vendor invoices (APINV) and cheques (APCHQ), customer
''' invoices (ARINV) and receipts (ARCHQ), and the invoice-with-tax report. A document save posts
''' the document again from what is stored, in home currency (amount times CURR_RATE). A cheque
''' save recomputes PAIDAMT and DISCAMT of the invoices it touches from the stored cheque lines;
''' the TRN_APINV/TRN_ARINV rows the cheque screens send are never written.
''' </summary>
Partial Public Class ZalnoTiaServer

    Private m_CSAccPayableDataset As CSAccPayableDataset
    Private m_CSAPChequeDataset As CSAPChequeDataset
    Private m_CSAccReceivableDataset As CSAccReceivableDataset
    Private m_CSARChequeDataset As CSARChequeDataset
    Private m_CSAccReporting As CSAccReporting

    ''' <summary>The tables and accounts of one kind of cheque (AP payment or AR receipt).</summary>
    Private NotInheritable Class APARChequeKind
        Public TranType, Head, HeadNo, HeadCode, Party, Lines, LineNo, Invoice, InvNo, Control, Discount As String
        ''' <summary>Sign of the bank and discount entries: -1 credits the bank (AP), 1 debits it (AR).</summary>
        Public Sign As Integer
    End Class

    Private Shared ReadOnly APCheque As New APARChequeKind With {.TranType = "APCHQ", .Head = "TRN_CHEQUE", .HeadNo = "APCHEQUENO",
        .HeadCode = "APCHEQUE_CODE", .Party = "VENDOR_CODE", .Lines = "TRN_CHEQUED", .LineNo = "APCHEQUEDNO", .Invoice = "TRN_APINV",
        .InvNo = "APINVNO", .Control = "ACC_AP", .Discount = "ACC_APDISC", .Sign = -1}
    Private Shared ReadOnly ARCheque As New APARChequeKind With {.TranType = "ARCHQ", .Head = "TRN_ARCHEQUE", .HeadNo = "ARCHEQUENO",
        .HeadCode = "ARCHEQUE_CODE", .Party = "CUSTOMER_CODE", .Lines = "TRN_ARCHEQUED", .LineNo = "ARCHEQUEDNO", .Invoice = "TRN_ARINV",
        .InvNo = "ARINVNO", .Control = "ACC_AR", .Discount = "ACC_ARDISC", .Sign = 1}

#Region "Payables"
    Public Sub LoadCSAccPayableDataset() Implements IZalnoTia.LoadCSAccPayableDataset
        Dim ds As CSAccPayableDataset = GetCSAccPayableDataset()
        ServerDB.FillTable(ds.MST_VENDOR, "")
        ServerDB.FillTable(ds.MST_CURRENCY, "")
        ServerDB.FillTable(ds.MST_COMPANY, "")
    End Sub

    Public Sub LoadCSAPInvDataset(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadCSAPInvDataset
        Dim ds As CSAccPayableDataset = GetCSAccPayableDataset()
        LoadCSAccPayableDataset()
        Using Adapter As New CSAccPayableDatasetTableAdapters.MST_ACCOUNTTableAdapter
            Adapter.Fill(ds.MST_ACCOUNT)
        End Using
        ServerDB.FillTable(ds.SYS_ACCTYPE, "")
        ServerDB.FillTable(ds.TRN_APINV, "[INVDATE] BETWEEN @STARTDATE AND @ENDDATE", "@STARTDATE", InStartDate, "@ENDDATE", InEndDate)
        Using Adapter As New CSAccPayableDatasetTableAdapters.TRN_APINVDTableAdapter
            Adapter.Fill(ds.TRN_APINVD, InStartDate, InEndDate)
        End Using
    End Sub

    Public Function GetCSAccPayableDataset() As CSAccPayableDataset Implements IZalnoTia.GetCSAccPayableDataset
        If m_CSAccPayableDataset Is Nothing Then m_CSAccPayableDataset = New CSAccPayableDataset
        Return m_CSAccPayableDataset
    End Function

    Public Sub SaveCSAccPayableMasterDataset(ByVal InDataset As CSAccPayableDataset) Implements IZalnoTia.SaveCSAccPayableMasterDataset
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.MST_VENDOR))
    End Sub

    ''' <summary>Saves the invoices and posts each changed one again: its lines' accounts debited, ACC_AP credited.</summary>
    Public Sub SaveCSAPInvDataset(ByVal InDataset As CSAccPayableDataset) Implements IZalnoTia.SaveCSAPInvDataset
        Dim Invoices As SortedSet(Of Integer) = APARChangedKeys("APINVNO", InDataset.TRN_APINV, InDataset.TRN_APINVD)
        ServerDB.RunInTransaction(
            Sub(Conn, Tran)
                ServerDB.SaveTables(Conn, Tran, InDataset.TRN_APINV, InDataset.TRN_APINVD)
                For Each InvNo As Integer In Invoices
                    ServerDB.ReverseLedger(Conn, Tran, "APINV", InvNo)
                    APARPostAPInvoice(Conn, Tran, InvNo)
                Next
            End Sub)
    End Sub

    Public Function CheckAPTranExistsByVendor(ByVal InVendorCode As String) As Boolean Implements IZalnoTia.CheckAPTranExistsByVendor
        For Each Table As String In {"TRN_APINV", "TRN_CHEQUE", "TRN_RC"}
            If APARExists("SELECT [VENDOR_CODE] FROM [" & Table & "] WHERE [VENDOR_CODE] = @CODE", "@CODE", InVendorCode) Then Return True
        Next
        Return False
    End Function

    Public Function CheckAPPaymentExists(ByVal InAPINVNO As Integer) As Boolean Implements IZalnoTia.CheckAPPaymentExists
        Return APARExists("SELECT [APINVNO] FROM [TRN_CHEQUED] WHERE [APINVNO] = @NO", "@NO", InAPINVNO)
    End Function

    Public Function CheckAPInvExists(ByVal InInvoiceNo As String, ByVal InAPINVNO As Integer) As Boolean Implements IZalnoTia.CheckAPInvExists
        Return APARExists("SELECT [INVOICENO] FROM [TRN_APINV] WHERE [INVOICENO] = @INVOICENO AND [APINVNO] <> @NO", "@INVOICENO", InInvoiceNo, "@NO", InAPINVNO)
    End Function

    ''' <summary>
    ''' The cheques of the period with their lines, the invoices those lines pay and every invoice
    ''' still open, and the vendor, bank, currency and company lists.
    ''' </summary>
    Public Sub LoadCSAPChequeDataset(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadCSAPChequeDataset
        Dim ds As CSAPChequeDataset = GetCSAPChequeDataset()
        Using Adapter As New CSAPChequeDatasetTableAdapters.MST_VENDORTableAdapter
            Adapter.Fill(ds.MST_VENDOR)
        End Using
        Using Adapter As New CSAPChequeDatasetTableAdapters.MST_COMPANYTableAdapter
            Adapter.Fill(ds.MST_COMPANY)
        End Using
        ServerDB.FillTable(ds.MST_BANK, "")
        ServerDB.FillTable(ds.MST_CURRENCY, "")
        APARLoadCheques(APCheque, ds.TRN_CHEQUE, ds.TRN_CHEQUED, ds.TRN_APINV, InStartDate, InEndDate)
    End Sub

    Public Function GetCSAPChequeDataset() As CSAPChequeDataset Implements IZalnoTia.GetCSAPChequeDataset
        If m_CSAPChequeDataset Is Nothing Then m_CSAPChequeDataset = New CSAPChequeDataset
        Return m_CSAPChequeDataset
    End Function

    Public Sub SaveCSAPChequeDataset(ByVal InDataset As CSAPChequeDataset) Implements IZalnoTia.SaveCSAPChequeDataset
        APARSaveCheques(APCheque, InDataset.TRN_CHEQUE, InDataset.TRN_CHEQUED)
    End Sub
#End Region

#Region "Receivables"
    Public Sub LoadCSAccReceivable(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadCSAccReceivable
        Dim ds As CSAccReceivableDataset = GetCSAccReceivableDataset()
        ServerDB.FillTable(ds.MST_CUSTOMER, "")
        ServerDB.FillTable(ds.MST_CURRENCY, "")
        ServerDB.FillTable(ds.MST_COMPANY, "")
        ServerDB.FillTable(ds.MST_ACCOUNT, "")
        Using Adapter As New CSAccReceivableDatasetTableAdapters.MST_TAXTableAdapter
            Adapter.Fill(ds.MST_TAX)
        End Using
        ServerDB.FillTable(ds.TRN_ARINV, "[INVDATE] BETWEEN @STARTDATE AND @ENDDATE", "@STARTDATE", InStartDate, "@ENDDATE", InEndDate)
        Using Adapter As New CSAccReceivableDatasetTableAdapters.TRN_ARINVDTableAdapter
            Adapter.Fill(ds.TRN_ARINVD, InStartDate, InEndDate)
        End Using
    End Sub

    Public Function GetCSAccReceivableDataset() As CSAccReceivableDataset Implements IZalnoTia.GetCSAccReceivableDataset
        If m_CSAccReceivableDataset Is Nothing Then m_CSAccReceivableDataset = New CSAccReceivableDataset
        Return m_CSAccReceivableDataset
    End Function

    ''' <summary>
    ''' Saves the invoices, posts each changed one again (ACC_AR debited; ACC_SALES and the tax
    ''' codes' TAX_ACC credited) and points the delivery order an invoice was imported from at it.
    ''' </summary>
    Public Sub SaveCSAccReceivable(ByVal InDataset As CSAccReceivableDataset) Implements IZalnoTia.SaveCSAccReceivable
        Dim Invoices As SortedSet(Of Integer) = APARChangedKeys("ARINVNO", InDataset.TRN_ARINV, InDataset.TRN_ARINVD)
        ServerDB.RunInTransaction(
            Sub(Conn, Tran)
                ServerDB.SaveTables(Conn, Tran, InDataset.TRN_ARINV, InDataset.TRN_ARINVD)
                For Each InvNo As Integer In Invoices
                    ServerDB.ReverseLedger(Conn, Tran, "ARINV", InvNo)
                    APARPostARInvoice(Conn, Tran, InvNo)
                    ServerDB.Execute(Conn, Tran, "UPDATE [TRN_DO] SET [ARINVNO] = NULL WHERE [ARINVNO] = @NO", "@NO", InvNo)
                    ServerDB.Execute(Conn, Tran, "UPDATE [TRN_DO] SET [ARINVNO] = @NO WHERE [DONO] IN (SELECT [DONO] FROM [TRN_ARINV] WHERE [ARINVNO] = @NO)", "@NO", InvNo)
                Next
            End Sub)
    End Sub

    Public Function CheckARPaymentExists(ByVal InARINVNO As Integer) As Boolean Implements IZalnoTia.CheckARPaymentExists
        Return APARExists("SELECT [ARINVNO] FROM [TRN_ARCHEQUED] WHERE [ARINVNO] = @NO", "@NO", InARINVNO)
    End Function

    Public Function CheckARInvExists(ByVal InInvoiceNo As String, ByVal InARINVNO As Integer) As Boolean Implements IZalnoTia.CheckARInvExists
        Return APARExists("SELECT [INVOICENO] FROM [TRN_ARINV] WHERE [INVOICENO] = @INVOICENO AND [ARINVNO] <> @NO", "@INVOICENO", InInvoiceNo, "@NO", InARINVNO)
    End Function

    Public Sub LoadCSARChequeDataset(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadCSARChequeDataset
        Dim ds As CSARChequeDataset = GetCSARChequeDataset()
        ServerDB.FillTable(ds.MST_CUSTOMER, "")
        Using Adapter As New CSARChequeDatasetTableAdapters.MST_BANKTableAdapter
            Adapter.Fill(ds.MST_BANK)
        End Using
        Using Adapter As New CSARChequeDatasetTableAdapters.MST_CURRENCYTableAdapter
            Adapter.Fill(ds.MST_CURRENCY)
        End Using
        Using Adapter As New CSARChequeDatasetTableAdapters.MST_COMPANYTableAdapter
            Adapter.Fill(ds.MST_COMPANY)
        End Using
        APARLoadCheques(ARCheque, ds.TRN_ARCHEQUE, ds.TRN_ARCHEQUED, ds.TRN_ARINV, InStartDate, InEndDate)
    End Sub

    Public Function GetCSARChequeDataset() As CSARChequeDataset Implements IZalnoTia.GetCSARChequeDataset
        If m_CSARChequeDataset Is Nothing Then m_CSARChequeDataset = New CSARChequeDataset
        Return m_CSARChequeDataset
    End Function

    Public Sub SaveCSARChequeDataset(ByVal InDataset As CSARChequeDataset) Implements IZalnoTia.SaveCSARChequeDataset
        APARSaveCheques(ARCheque, InDataset.TRN_ARCHEQUE, InDataset.TRN_ARCHEQUED)
    End Sub

    ''' <summary>The customer invoices of the period with their tax names.</summary>
    Public Sub LoadCSAccReporting_InvoiceWithTax(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadCSAccReporting_InvoiceWithTax
        ServerDB.FillQuery(GetCSAccReporting().InvoiceWithTax,
            "SELECT i.[INVOICENO], i.[INVDESC], i.[INVAMT], i.[CURR_RATE], i.[TAX_CODE1], i.[TAX_CODE2], t1.[TAX_NAME] AS TAX_NAME1, " &
            "t2.[TAX_NAME] AS TAX_NAME2, i.[TAX_AMT1], i.[TAX_AMT2] FROM [TRN_ARINV] i LEFT JOIN [MST_TAX] t1 ON t1.[TAX_CODE] = i.[TAX_CODE1] " &
            "LEFT JOIN [MST_TAX] t2 ON t2.[TAX_CODE] = i.[TAX_CODE2] WHERE i.[INVDATE] BETWEEN @STARTDATE AND @ENDDATE ORDER BY i.[INVDATE], i.[INVOICENO]",
            "@STARTDATE", InStartDate, "@ENDDATE", InEndDate)
    End Sub

    Public Function GetCSAccReporting() As CSAccReporting Implements IZalnoTia.GetCSAccReporting
        If m_CSAccReporting Is Nothing Then m_CSAccReporting = New CSAccReporting
        Return m_CSAccReporting
    End Function
#End Region

#Region "Posting"
    ''' <summary>APINV: each line account debited with its amount, ACC_AP credited with the total.</summary>
    Private Shared Sub APARPostAPInvoice(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal invNo As Integer)
        Dim Inv As DataTable = ServerDB.QueryTable(conn, tran, "SELECT [INVOICENO], [INVDATE], [INVDESC], [CURR_RATE] FROM [TRN_APINV] WHERE [APINVNO] = @NO", "@NO", invNo)
        If Inv.Rows.Count = 0 Then Return
        Dim Head As DataRow = Inv.Rows(0)
        Dim Entries As New Dictionary(Of String, Decimal)
        For Each Line As DataRow In ServerDB.QueryTable(conn, tran, "SELECT [ACC_CODE], SUM([ACC_AMT]) AS AMT FROM [TRN_APINVD] WHERE [APINVNO] = @NO GROUP BY [ACC_CODE]", "@NO", invNo).Rows
            APARAdd(Entries, Line("ACC_CODE"), APARHome(Line("AMT"), Head("CURR_RATE")))
        Next
        APARPost(conn, tran, "APINV", CStr(Head("INVOICENO")), invNo, CDate(Head("INVDATE")), APARText(Head("INVDESC")), "ACC_AP", Entries)
    End Sub

    ''' <summary>
    ''' ARINV: ACC_SALES credited with INVAMT, each line tax code's TAX_ACC with the lines' TAX_AMT1
    ''' and the second tax code's TAX_ACC with TAX_AMT2 (the screen keeps the taxes in home
    ''' currency already), ACC_AR debited with the total.
    ''' </summary>
    Private Shared Sub APARPostARInvoice(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal invNo As Integer)
        Dim Inv As DataTable = ServerDB.QueryTable(conn, tran, "SELECT i.[INVOICENO], i.[INVDATE], i.[INVDESC], i.[INVAMT], i.[CURR_RATE], i.[TAX_AMT2], t.[TAX_ACC] " &
            "FROM [TRN_ARINV] i LEFT JOIN [MST_TAX] t ON t.[TAX_CODE] = i.[TAX_CODE2] WHERE i.[ARINVNO] = @NO", "@NO", invNo)
        If Inv.Rows.Count = 0 Then Return
        Dim Head As DataRow = Inv.Rows(0)
        Dim Entries As New Dictionary(Of String, Decimal)
        Dim Sales As Decimal = APARHome(Head("INVAMT"), Head("CURR_RATE"))
        If Sales <> 0 Then APARAdd(Entries, APARCompanyAccount(conn, tran, "ACC_SALES"), -Sales)
        For Each Tax As DataRow In ServerDB.QueryTable(conn, tran, "SELECT t.[TAX_ACC], SUM(d.[TAX_AMT1]) AS AMT FROM [TRN_ARINVD] d " &
                "INNER JOIN [MST_TAX] t ON t.[TAX_CODE] = d.[TAX_CODE1] WHERE d.[ARINVNO] = @NO GROUP BY t.[TAX_ACC]", "@NO", invNo).Rows
            APARAdd(Entries, Tax("TAX_ACC"), -APARHome(Tax("AMT"), 1D))
        Next
        If Not IsDBNull(Head("TAX_ACC")) Then APARAdd(Entries, Head("TAX_ACC"), -APARHome(Head("TAX_AMT2"), 1D))
        APARPost(conn, tran, "ARINV", CStr(Head("INVOICENO")), invNo, CDate(Head("INVDATE")), APARText(Head("INVDESC")), "ACC_AR", Entries)
    End Sub

    ''' <summary>
    ''' Saves cheques and their lines, then recomputes the invoices the changed lines and changed
    ''' cheques touch and posts again every cheque paying those invoices, because which line earns
    ''' an invoice's early-payment discount depends on the order of its cheques.
    ''' </summary>
    Private Shared Sub APARSaveCheques(ByVal k As APARChequeKind, ByVal head As DataTable, ByVal lines As DataTable)
        Dim Cheques As SortedSet(Of Integer) = APARChangedKeys(k.HeadNo, head, lines)
        Dim Invoices As SortedSet(Of Integer) = APARChangedKeys(k.InvNo, lines)
        ServerDB.RunInTransaction(
            Sub(Conn, Tran)
                ServerDB.SaveTables(Conn, Tran, head, lines)
                For Each ChqNo As Integer In Cheques
                    For Each Line As DataRow In ServerDB.QueryTable(Conn, Tran, "SELECT [" & k.InvNo & "] AS INVNO FROM [" & k.Lines & "] WHERE [" & k.HeadNo & "] = @NO", "@NO", ChqNo).Rows
                        Invoices.Add(CInt(Line("INVNO")))
                    Next
                Next
                Dim Discounts As New Dictionary(Of Integer, Decimal)
                For Each InvNo As Integer In Invoices
                    APARSettleInvoice(Conn, Tran, k, InvNo, Discounts, Cheques)
                Next
                For Each ChqNo As Integer In Cheques
                    ServerDB.ReverseLedger(Conn, Tran, k.TranType, ChqNo)
                    APARPostCheque(Conn, Tran, k, ChqNo, Discounts)
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' PAIDAMT = the sum of the invoice's stored cheque lines. Taking the lines by cheque date, the
    ''' line that brings the paid total up to the discounted amount (INVAMT less DISCRATE percent,
    ''' for a cheque dated on or before DISCDATE) earns the rest of INVAMT as discount; DISCAMT is
    ''' that discount. Every line's discount goes into discounts, every cheque into cheques.
    ''' </summary>
    Private Shared Sub APARSettleInvoice(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal k As APARChequeKind, ByVal invNo As Integer,
                                         ByVal discounts As Dictionary(Of Integer, Decimal), ByVal cheques As SortedSet(Of Integer))
        Dim Inv As DataTable = ServerDB.QueryTable(conn, tran, "SELECT [INVAMT], [DISCRATE], [DISCDATE] FROM [" & k.Invoice & "] WHERE [" & k.InvNo & "] = @NO", "@NO", invNo)
        Dim Lines As DataTable = ServerDB.QueryTable(conn, tran, "SELECT d.[" & k.LineNo & "] AS LNO, d.[" & k.HeadNo & "] AS CNO, d.[CHEQUEAMT], c.[CHEQUE_DATE] FROM [" & k.Lines & "] d " &
            "INNER JOIN [" & k.Head & "] c ON c.[" & k.HeadNo & "] = d.[" & k.HeadNo & "] WHERE d.[" & k.InvNo & "] = @NO ORDER BY c.[CHEQUE_DATE], c.[" & k.HeadNo & "], d.[" & k.LineNo & "]", "@NO", invNo)
        Dim Paid, Disc As Decimal
        For Each Line As DataRow In Lines.Rows
            Dim Amt As Decimal = CDec(Line("CHEQUEAMT"))
            Dim LineDisc As Decimal = 0
            If Inv.Rows.Count > 0 Then
                Dim R As DataRow = Inv.Rows(0)
                If Not IsDBNull(R("DISCDATE")) AndAlso Not IsDBNull(R("DISCRATE")) AndAlso CDate(Line("CHEQUE_DATE")) <= CDate(R("DISCDATE")) Then
                    Dim InvAmt As Decimal = CDec(R("INVAMT"))
                    Dim Due As Decimal = Math.Round(InvAmt - InvAmt * CDec(R("DISCRATE")) / 100, 2)
                    If Math.Round(Paid, 2) < Due AndAlso Math.Round(Paid + Amt, 2) >= Due Then LineDisc = Math.Max(0, InvAmt - Paid - Amt)
                End If
            End If
            Paid += Amt
            Disc += LineDisc
            discounts(CInt(Line("LNO"))) = LineDisc
            cheques.Add(CInt(Line("CNO")))
        Next
        If Inv.Rows.Count > 0 Then
            ServerDB.Execute(conn, tran, "UPDATE [" & k.Invoice & "] SET [PAIDAMT] = @PAID, [DISCAMT] = @DISC WHERE [" & k.InvNo & "] = @NO", "@PAID", Paid, "@DISC", Disc, "@NO", invNo)
        End If
    End Sub

    ''' <summary>
    ''' APCHQ: the bank's account credited with the lines' total and ACC_APDISC with their
    ''' discounts, ACC_AP debited with both. ARCHQ: the bank's account and ACC_ARDISC debited,
    ''' ACC_AR credited.
    ''' </summary>
    Private Shared Sub APARPostCheque(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal k As APARChequeKind, ByVal chqNo As Integer,
                                      ByVal discounts As Dictionary(Of Integer, Decimal))
        Dim Chq As DataTable = ServerDB.QueryTable(conn, tran, "SELECT c.[" & k.HeadCode & "] AS CODE, c.[" & k.Party & "] AS PARTY, c.[CHEQUE_DATE], c.[CURR_RATE], b.[ACC_CODE] " &
            "FROM [" & k.Head & "] c LEFT JOIN [MST_BANK] b ON b.[BANKNO] = c.[BANKNO] WHERE c.[" & k.HeadNo & "] = @NO", "@NO", chqNo)
        If Chq.Rows.Count = 0 Then Return
        Dim Head As DataRow = Chq.Rows(0)
        Dim Paid, Disc As Decimal
        For Each Line As DataRow In ServerDB.QueryTable(conn, tran, "SELECT [" & k.LineNo & "] AS LNO, [" & k.InvNo & "] AS INVNO, [CHEQUEAMT] FROM [" & k.Lines & "] WHERE [" & k.HeadNo & "] = @NO", "@NO", chqNo).Rows
            If Not discounts.ContainsKey(CInt(Line("LNO"))) Then APARSettleInvoice(conn, tran, k, CInt(Line("INVNO")), discounts, New SortedSet(Of Integer))
            Paid += CDec(Line("CHEQUEAMT"))
            Disc += discounts(CInt(Line("LNO")))
        Next
        Dim Entries As New Dictionary(Of String, Decimal)
        APARAdd(Entries, Head("ACC_CODE"), k.Sign * APARHome(Paid, Head("CURR_RATE")))
        Dim HomeDisc As Decimal = APARHome(Disc, Head("CURR_RATE"))
        If HomeDisc <> 0 Then APARAdd(Entries, APARCompanyAccount(conn, tran, k.Discount), k.Sign * HomeDisc)
        APARPost(conn, tran, k.TranType, CStr(Head("CODE")), chqNo, CDate(Head("CHEQUE_DATE")), APARText(Head("PARTY")), k.Control, Entries)
    End Sub

    ''' <summary>Posts entries (account, home amount) and the control account of the company with the balancing amount.</summary>
    Private Shared Sub APARPost(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal tranType As String, ByVal tranCode As String, ByVal tranNo As Integer,
                                ByVal tranDate As Date, ByVal tranDesc As String, ByVal controlColumn As String, ByVal entries As Dictionary(Of String, Decimal))
        Dim Total As Decimal = entries.Values.Sum()
        For Each Entry As KeyValuePair(Of String, Decimal) In entries
            ServerDB.PostLedger(conn, tran, tranType, tranCode, tranNo, tranDate, Entry.Key, Entry.Value, tranDesc)
        Next
        If Total <> 0 Then ServerDB.PostLedger(conn, tran, tranType, tranCode, tranNo, tranDate, APARCompanyAccount(conn, tran, controlColumn), -Total, tranDesc)
    End Sub

    Private Shared Sub APARAdd(ByVal entries As Dictionary(Of String, Decimal), ByVal account As Object, ByVal amount As Decimal)
        If amount = 0 Then Return
        If IsDBNull(account) OrElse account Is Nothing OrElse CStr(account) = "" Then Throw New ApplicationException("A posting account is missing (bank, tax or invoice line account).")
        Dim Sum As Decimal
        entries.TryGetValue(CStr(account), Sum)
        entries(CStr(account)) = Sum + amount
    End Sub

    Private Shared Function APARCompanyAccount(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal column As String) As String
        Dim Value As Object = ServerDB.CompanyValue(conn, tran, column)
        If Value Is Nothing OrElse IsDBNull(Value) OrElse CStr(Value) = "" Then Throw New ApplicationException("The company's account " & column & " is not set.")
        Return CStr(Value)
    End Function

    ''' <summary>An amount in home currency, to the cent.</summary>
    Private Shared Function APARHome(ByVal amount As Object, ByVal rate As Object) As Decimal
        If IsDBNull(amount) Then Return 0
        Return Math.Round(CDec(amount) * CDec(rate), 2)
    End Function

    Private Shared Function APARText(ByVal value As Object) As String
        Return If(IsDBNull(value), Nothing, CStr(value))
    End Function
#End Region

    ''' <summary>
    ''' Fills a cheque table with the cheques dated in the period, the line table with their lines,
    ''' and the invoice table with the invoices those lines pay and every invoice not yet settled
    ''' (TOTAL_AMT and TOTAL_DOMESTIC as the invoice screens compute them).
    ''' </summary>
    Private Shared Sub APARLoadCheques(ByVal k As APARChequeKind, ByVal head As DataTable, ByVal lines As DataTable, ByVal invoices As DataTable, ByVal startDate As Date, ByVal endDate As Date)
        Dim InPeriod As String = "SELECT [" & k.HeadNo & "] FROM [" & k.Head & "] WHERE [CHEQUE_DATE] BETWEEN @STARTDATE AND @ENDDATE"
        ServerDB.FillTable(head, "[CHEQUE_DATE] BETWEEN @STARTDATE AND @ENDDATE", "@STARTDATE", startDate, "@ENDDATE", endDate)
        ServerDB.FillTable(lines, "[" & k.HeadNo & "] IN (" & InPeriod & ")", "@STARTDATE", startDate, "@ENDDATE", endDate)
        ServerDB.FillQuery(invoices, "SELECT *, [INVAMT] AS TOTAL_AMT, [INVAMT] * [CURR_RATE] AS TOTAL_DOMESTIC FROM [" & k.Invoice & "] WHERE [PAIDAMT] < [INVAMT] - [DISCAMT] " &
            "OR [" & k.InvNo & "] IN (SELECT [" & k.InvNo & "] FROM [" & k.Lines & "] WHERE [" & k.HeadNo & "] IN (" & InPeriod & "))", "@STARTDATE", startDate, "@ENDDATE", endDate)
    End Sub

    ''' <summary>The values of column in the pending rows of tables: current values of added and modified rows, original values of modified and deleted rows.</summary>
    Private Shared Function APARChangedKeys(ByVal column As String, ByVal ParamArray tables() As DataTable) As SortedSet(Of Integer)
        Dim Keys As New SortedSet(Of Integer)
        For Each Table As DataTable In tables
            For Each Row As DataRow In Table.Rows
                If (Row.RowState = DataRowState.Added OrElse Row.RowState = DataRowState.Modified) AndAlso Not IsDBNull(Row(column)) Then Keys.Add(CInt(Row(column)))
                If (Row.RowState = DataRowState.Modified OrElse Row.RowState = DataRowState.Deleted) AndAlso Not IsDBNull(Row(column, DataRowVersion.Original)) Then Keys.Add(CInt(Row(column, DataRowVersion.Original)))
            Next
        Next
        Return Keys
    End Function

    Private Shared Function APARExists(ByVal sql As String, ByVal ParamArray args() As Object) As Boolean
        Using Conn As SqlConnection = ServerDB.OpenConnection()
            Return ServerDB.QueryTable(Conn, Nothing, sql, args).Rows.Count > 0
        End Using
    End Function
End Class
