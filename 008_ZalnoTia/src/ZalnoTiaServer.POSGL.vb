Imports System.Data.SqlClient

''' <summary>
''' POS and general ledger members: the POS transactions that the terminals upload and download
''' with their sales inquiries, the POS settings, users, promotions and distribution orders, the
''' posting of POS sales to the ledger, and the ledger screens (history and period totals, report
''' templates, budget, bank reconciliation, general journal).
''' </summary>
Partial Public Class ZalnoTiaServer

    Private m_GALNODEXDataset As GALNODEXDataset
    Private m_GALNODEXMasterDataset As GALNODEXMasterDataset
    Private m_GALNODEXPromoDataset As GALNODEXPromoDataset
    Private m_CSPOSDTODataset As CSPOSDTODataset
    Private m_CSPOSPOSTDataset As CSPOSPOSTDataset
    Private m_CSSummaryDataset As CSSummaryDataset
    Private m_CSAccRptDataset As CSAccRptDataset
    Private m_CSBudgetDataset As CSBudgetDataset
    Private m_CSReconDataset As CSReconDataSet
    Private m_CSGLDataset As CSGLDataset

    ''' <summary>TRANTYPE of the ledger rows that a POS sales posting (TRN_POSTSL) writes.</summary>
    Private Const POSSalesTranType As String = "POSTSL"
    ''' <summary>TRANTYPE of a general journal's ledger rows (FmAccHistory opens FmGL for it).</summary>
    Private Const JournalTranType As String = "GNLJNL"

#Region "POS transactions and sales inquiries"

    ''' <summary>The receipts with their lines and payments dated from InStartDate to InEndDate (POS download).</summary>
    Public Sub LoadGALNODEXDataset(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadGALNODEXDataset
        Dim ds As GALNODEXDataset = GetGALNODEXDataset()
        Call New GALNODEXDatasetTableAdapters.TRN_POSTableAdapter().Fill(ds.TRN_POS, InStartDate, InEndDate)
        Call New GALNODEXDatasetTableAdapters.TRN_POSDTableAdapter().Fill(ds.TRN_POSD, InStartDate, InEndDate)
        ServerDB.FillQuery(ds.TRN_POSPAY, "SELECT Y.PAYNO, Y.POSNO, Y.ORG_CURR_AMT, Y.CURR_AMT, Y.CURR_CODE, Y.CURR_NAME, Y.CURR_RATE, Y.REFNO, Y.MEMO, Y.PAYAMT, " &
                           "Y.CREATEUSERNO, Y.EDITUSERNO, Y.DELUSERNO, Y.IS_DELETED FROM TRN_POSPAY Y INNER JOIN TRN_POS P ON Y.POSNO = P.POSNO " &
                           "WHERE P.TRAN_DATE BETWEEN @STARTDATE AND @ENDDATE", "@STARTDATE", InStartDate, "@ENDDATE", InEndDate)
    End Sub

    Public Function GetGALNODEXDataset() As GALNODEXDataset Implements IZalnoTia.GetGALNODEXDataset
        If m_GALNODEXDataset Is Nothing Then m_GALNODEXDataset = New GALNODEXDataset
        Return m_GALNODEXDataset
    End Function

    ''' <summary>
    ''' The upload of a terminal: its new receipts are inserted and its changed ones (a receipt
    ''' deleted at the terminal keeps its row with IS_DELETED set) updated; rows it did not touch
    ''' arrive Unchanged and are left alone.
    ''' </summary>
    Public Sub SaveGALNODEXDataset(ByVal InDataset As GALNODEXDataset) Implements IZalnoTia.SaveGALNODEXDataset
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.TRN_POS, InDataset.TRN_POSD, InDataset.TRN_POSPAY))
    End Sub

    Public Sub LoadGALNODEXDataset_Warehouse() Implements IZalnoTia.LoadGALNODEXDataset_Warehouse
        Call New GALNODEXDatasetTableAdapters.MST_WAREHOUSETableAdapter().Fill(GetGALNODEXDataset().MST_WAREHOUSE)
    End Sub

    ''' <summary>
    ''' WHNAMES: the outlets InFrWHNO..InToWHNO (at most 20, by WHNO); DailySalesByWarehouses: one
    ''' row per day with sales, WHnnVAL the receipts' TOTALAMT of the nth of those outlets.
    ''' </summary>
    Public Sub LoadGALNODEXDataset_DailySales(ByVal InFrWHNO As Integer, ByVal InToWHNO As Integer, ByVal InFrDate As Date, ByVal InToDate As Date) Implements IZalnoTia.LoadGALNODEXDataset_DailySales
        Dim ds As GALNODEXDataset = GetGALNODEXDataset()
        ServerDB.FillQuery(ds.WHNAMES, "SELECT TOP 20 WHNO, COALESCE(WH_NAME, '') AS WH_NAME FROM MST_WAREHOUSE WHERE WHNO BETWEEN @FRWHNO AND @TOWHNO ORDER BY WHNO",
                           "@FRWHNO", InFrWHNO, "@TOWHNO", InToWHNO)
        Dim Sales As DataTable
        Using Conn As SqlConnection = ServerDB.OpenConnection()
            Sales = ServerDB.QueryTable(Conn, Nothing, "SELECT P.WHNO, P.TRAN_DATE, P.TOTALAMT FROM TRN_POS P WHERE " & POSGLSalesWhere("P.WHNO BETWEEN @FRWHNO AND @TOWHNO"),
                                        POSGLSalesArgs(InFrDate, InToDate, "@FRWHNO", InFrWHNO, "@TOWHNO", InToWHNO))
        End Using
        Dim Columns As New Dictionary(Of Integer, String)
        For i As Integer = 0 To ds.WHNAMES.Rows.Count - 1
            Columns(CInt(ds.WHNAMES.Rows(i)("WHNO"))) = "WH" & (i + 1).ToString("00") & "VAL"
        Next
        Dim Days As New SortedDictionary(Of Date, DataRow)
        ds.DailySalesByWarehouses.Clear()
        For Each Sale As DataRow In Sales.Rows
            Dim Col As String = Nothing
            If Not Columns.TryGetValue(CInt(Sale("WHNO")), Col) Then Continue For
            Dim Day As DataRow = Nothing
            If Not Days.TryGetValue(CDate(Sale("TRAN_DATE")).Date, Day) Then
                Day = ds.DailySalesByWarehouses.NewRow()
                Day("TRAN_DATE") = CDate(Sale("TRAN_DATE")).Date
                For i As Integer = 1 To 20
                    Day("WH" & i.ToString("00") & "VAL") = 0D
                Next
                Days.Add(CDate(Day("TRAN_DATE")), Day)
            End If
            Day(Col) = CDec(Day(Col)) + CDec(Sale("TOTALAMT"))
        Next
        For Each Day As DataRow In Days.Values
            ds.DailySalesByWarehouses.Rows.Add(Day)
        Next
        ds.DailySalesByWarehouses.AcceptChanges()
    End Sub

    ''' <summary>The lines sold at InWHNO in the period, summed per item, price and line discount.</summary>
    Public Sub LoadGALNODEXDataset_DailySalesByItem(ByVal InWHNO As Integer, ByVal InFrDate As Date, ByVal InToDate As Date) Implements IZalnoTia.LoadGALNODEXDataset_DailySalesByItem
        ServerDB.FillQuery(GetGALNODEXDataset().DailySalesByItem,
                           "SELECT D.ITEMNO, D.ITEM_CODE, D.ITEM_NAME, D.PRICE, D.DISCOUNT, SUM(D.QTY) AS QTY, SUM(D.TOTALAMT) AS TOTALAMT " &
                           "FROM TRN_POSD D INNER JOIN TRN_POS P ON D.POSNO = P.POSNO WHERE D.IS_DELETED = 0 AND " & POSGLSalesWhere("P.WHNO = @WHNO") &
                           " GROUP BY D.ITEMNO, D.ITEM_CODE, D.ITEM_NAME, D.PRICE, D.DISCOUNT ORDER BY D.ITEM_CODE",
                           POSGLSalesArgs(InFrDate, InToDate, "@WHNO", InWHNO))
    End Sub

    ''' <summary>The payments taken at InWHNO in the period, summed per currency and rate.</summary>
    Public Sub LoadGALNODEXDataset_DailySalesByTender(ByVal InWHNO As Integer, ByVal InFrDate As Date, ByVal InToDate As Date) Implements IZalnoTia.LoadGALNODEXDataset_DailySalesByTender
        ServerDB.FillQuery(GetGALNODEXDataset().DailySalesByTender,
                           "SELECT Y.CURR_CODE, Y.CURR_NAME, Y.CURR_RATE, SUM(Y.CURR_AMT) AS CURR_AMT, SUM(Y.PAYAMT) AS PAYAMT " &
                           "FROM TRN_POSPAY Y INNER JOIN TRN_POS P ON Y.POSNO = P.POSNO WHERE Y.IS_DELETED = 0 AND " & POSGLSalesWhere("P.WHNO = @WHNO") &
                           " GROUP BY Y.CURR_CODE, Y.CURR_NAME, Y.CURR_RATE ORDER BY Y.CURR_CODE",
                           POSGLSalesArgs(InFrDate, InToDate, "@WHNO", InWHNO))
    End Sub

    ''' <summary>The receipts (TRN_POS as P) that count as sales: not deleted, in the outlets of outletCondition, in the period.</summary>
    Private Shared Function POSGLSalesWhere(ByVal outletCondition As String) As String
        Return "P.IS_DELETED = 0 AND " & outletCondition & " AND P.TRAN_DATE >= @FRDATE AND P.TRAN_DATE < @TODATE"
    End Function

    ''' <summary>The period's parameters (the whole of the last day, as TRAN_DATE holds the time of sale) and the outlet's.</summary>
    Private Shared Function POSGLSalesArgs(ByVal frDate As Date, ByVal toDate As Date, ByVal ParamArray outletArgs() As Object) As Object()
        Return New Object() {"@FRDATE", frDate.Date, "@TODATE", toDate.Date.AddDays(1)}.Concat(outletArgs).ToArray()
    End Function

#End Region

#Region "POS settings, users, promotions, distribution"

    ''' <summary>The POS settings and the accounts their combo boxes offer.</summary>
    Public Sub LoadGALNODEXMasterDataset_POSSet() Implements IZalnoTia.LoadGALNODEXMasterDataset_POSSet
        Dim ds As GALNODEXMasterDataset = GetGALNODEXMasterDataset()
        ServerDB.FillTable(ds.MST_POSSET, "")
        Call New GALNODEXMasterDatasetTableAdapters.MST_ACCOUNTTableAdapter().Fill(ds.MST_ACCOUNT)
    End Sub

    Public Sub LoadGALNODEXMasterDataset_POSUser() Implements IZalnoTia.LoadGALNODEXMasterDataset_POSUser
        ServerDB.FillTable(GetGALNODEXMasterDataset().MST_POSUSER, "")
    End Sub

    Public Function GetGALNODEXMasterDataset() As GALNODEXMasterDataset Implements IZalnoTia.GetGALNODEXMasterDataset
        If m_GALNODEXMasterDataset Is Nothing Then m_GALNODEXMasterDataset = New GALNODEXMasterDataset
        Return m_GALNODEXMasterDataset
    End Function

    Public Sub SaveGALNODEXMasterDataset(ByVal InDataset As GALNODEXMasterDataset) Implements IZalnoTia.SaveGALNODEXMasterDataset
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.MST_POSSET, InDataset.MST_POSUSER))
    End Sub

    ''' <summary>True when the cashier made, changed or deleted a receipt, a line or a payment.</summary>
    Public Function CheckPOSDataExists(ByVal InPOSUSERNO As Integer) As Boolean Implements IZalnoTia.CheckPOSDataExists
        Using Conn As SqlConnection = ServerDB.OpenConnection()
            For Each Table As String In {"TRN_POS", "TRN_POSD", "TRN_POSPAY"}
                If CInt(ServerDB.Scalar(Conn, Nothing, "SELECT COUNT(*) FROM [" & Table & "] WHERE CREATEUSERNO = @USERNO OR EDITUSERNO = @USERNO OR DELUSERNO = @USERNO",
                                        "@USERNO", InPOSUSERNO)) > 0 Then Return True
            Next
        End Using
        Return False
    End Function

    Public Sub LoadGALNODEXPromoDataset() Implements IZalnoTia.LoadGALNODEXPromoDataset
        Dim ds As GALNODEXPromoDataset = GetGALNODEXPromoDataset()
        For Each Table As DataTable In {ds.MST_ITEMS, ds.TRN_PROMO, ds.TRN_PRMRULES, ds.TRN_PROMORP, ds.TRN_PROMOITM}
            ServerDB.FillTable(Table, "")
        Next
    End Sub

    Public Function GetGALNODEXPromoDataset() As GALNODEXPromoDataset Implements IZalnoTia.GetGALNODEXPromoDataset
        If m_GALNODEXPromoDataset Is Nothing Then m_GALNODEXPromoDataset = New GALNODEXPromoDataset
        Return m_GALNODEXPromoDataset
    End Function

    Public Sub SaveGALNODEXPromoDataset(ByVal InDataset As GALNODEXPromoDataset) Implements IZalnoTia.SaveGALNODEXPromoDataset
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.TRN_PROMO, InDataset.TRN_PRMRULES, InDataset.TRN_PROMORP, InDataset.TRN_PROMOITM))
    End Sub

    ''' <summary>The distribution orders of the period with their lines and target outlets, and the warehouses and items a new order picks from.</summary>
    Public Sub LoadCSPOSDTODataset(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadCSPOSDTODataset
        Dim ds As CSPOSDTODataset = GetCSPOSDTODataset()
        Call New CSPOSDTODatasetTableAdapters.TRN_DTOTableAdapter().Fill(ds.TRN_DTO, InStartDate, InEndDate)
        Call New CSPOSDTODatasetTableAdapters.TRN_DTODTableAdapter().Fill(ds.TRN_DTOD, InStartDate, InEndDate)
        ServerDB.FillQuery(ds.TRN_DTOWH, "SELECT W.DTOWHNO, W.DTONO, W.WHNO FROM TRN_DTOWH W INNER JOIN TRN_DTO D ON W.DTONO = D.DTONO " &
                           "WHERE D.TRAN_DATE BETWEEN @STARTDATE AND @ENDDATE", "@STARTDATE", InStartDate, "@ENDDATE", InEndDate)
        ServerDB.FillTable(ds.MST_WAREHOUSE, "")
        ServerDB.FillTable(ds.MST_ITMGRP, "")
        ServerDB.FillQuery(ds.MST_ITEMS, "SELECT I.ITEM_NO, I.ITEM_CODE, I.ITEM_NAME, I.ITEM_TYPE_NO, I.UNIT_PRICE, I.STD_COST, I.COLOR_CODE, I.SIZE_CODE, I.ITMGRP_CODE, " &
                           "C.COLOR_NAME, S.SIZE_NAME, G.ITMGRP_NAME, I.ISACTIVE, I.BARCODE1, I.BARCODE2, I.BARCODE3, I.BARCODE4, I.BARCODE5 FROM MST_ITEMS I " &
                           "LEFT JOIN MST_ITMCOLOR C ON I.COLOR_CODE = C.COLOR_CODE LEFT JOIN MST_ITMSIZE S ON I.SIZE_CODE = S.SIZE_CODE " &
                           "LEFT JOIN MST_ITMGRP G ON I.ITMGRP_CODE = G.ITMGRP_CODE")
    End Sub

    Public Function GetCSPOSDTODataset() As CSPOSDTODataset Implements IZalnoTia.GetCSPOSDTODataset
        If m_CSPOSDTODataset Is Nothing Then m_CSPOSDTODataset = New CSPOSDTODataset
        Return m_CSPOSDTODataset
    End Function

    Public Sub SaveCSPOSDTODataset(ByVal InDataset As CSPOSDTODataset) Implements IZalnoTia.SaveCSPOSDTODataset
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.TRN_DTO, InDataset.TRN_DTOD, InDataset.TRN_DTOWH))
    End Sub

    ''' <summary>True when another distribution order (not InDTONO) has the number InTranCode.</summary>
    Public Function CheckDTOExists(ByVal InTranCode As String, ByVal InDTONO As Integer) As Boolean Implements IZalnoTia.CheckDTOExists
        Using Conn As SqlConnection = ServerDB.OpenConnection()
            Return CInt(ServerDB.Scalar(Conn, Nothing, "SELECT COUNT(*) FROM TRN_DTO WHERE TRAN_CODE = @TRAN_CODE AND DTONO <> @DTONO",
                                        "@TRAN_CODE", InTranCode, "@DTONO", InDTONO)) > 0
        End Using
    End Function

#End Region

#Region "POS sales posting"

    ''' <summary>The postings dated in the period with their lines, and the accounts, outlets and POS settings a new posting takes its defaults from.</summary>
    Public Sub LoadCSPOSPOSTDataset(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadCSPOSPOSTDataset
        Dim ds As CSPOSPOSTDataset = GetCSPOSPOSTDataset()
        ServerDB.FillTable(ds.TRN_POSTSL, "TRAN_DATE BETWEEN @STARTDATE AND @ENDDATE", "@STARTDATE", InStartDate, "@ENDDATE", InEndDate)
        Call New CSPOSPOSTDatasetTableAdapters.TRN_POSTSLDTableAdapter().Fill(ds.TRN_POSTSLD, InStartDate, InEndDate)
        Call New CSPOSPOSTDatasetTableAdapters.MST_ACCOUNTTableAdapter().Fill(ds.MST_ACCOUNT)
        Call New CSPOSPOSTDatasetTableAdapters.MST_WAREHOUSETableAdapter().Fill(ds.MST_WAREHOUSE)
        ServerDB.FillTable(ds.MST_POSSET, "")
    End Sub

    Public Function GetCSPOSPOSTDataset() As CSPOSPOSTDataset Implements IZalnoTia.GetCSPOSPOSTDataset
        If m_CSPOSPOSTDataset Is Nothing Then m_CSPOSPOSTDataset = New CSPOSPOSTDataset
        Return m_CSPOSPOSTDataset
    End Function

    ''' <summary>
    ''' The sales of each outlet InFrWHNO..InToWHNO from InFrDate to the end of InToDate (receipts
    ''' not deleted), one TRN_POS and one TRN_POSD row per outlet. With G the lines' QTY * PRICE,
    ''' S the receipts' SUBTOTAL (lines after their discount), T their TOTALAMT (after the receipt
    ''' discount) and X their GSTAMT: TOTALBFDISCAMT = G, or G - X when prices include tax (the POS
    ''' setting PRICETAX); DISCAMT = G - S; HDISCAMT = S - T; GSTAMT = X; CASHAMT = T + X, or T
    ''' when prices include tax. So cash + discounts = sales + tax for every outlet.
    ''' </summary>
    Public Function GetCSPOSPOSTWHSummary(ByVal InFrDate As Date, ByVal InToDate As Date, ByVal InFrWHNO As Integer, ByVal InToWHNO As Integer) As CSPOSPOSTDataset Implements IZalnoTia.GetCSPOSPOSTWHSummary
        Dim Result As New CSPOSPOSTDataset
        Dim Args() As Object = POSGLSalesArgs(InFrDate, InToDate, "@FRWHNO", InFrWHNO, "@TOWHNO", InToWHNO)
        Dim Outlets As String = "P.WHNO BETWEEN @FRWHNO AND @TOWHNO"
        Dim Receipts, Lines As DataTable
        Dim PriceTax As Boolean
        Using Conn As SqlConnection = ServerDB.OpenConnection()
            Receipts = ServerDB.QueryTable(Conn, Nothing, "SELECT P.WHNO, SUM(P.SUBTOTAL) AS SUBTOTAL, SUM(P.TOTALAMT) AS TOTALAMT, SUM(COALESCE(P.GSTAMT, 0)) AS GSTAMT " &
                                           "FROM TRN_POS P WHERE " & POSGLSalesWhere(Outlets) & " GROUP BY P.WHNO ORDER BY P.WHNO", Args)
            Lines = ServerDB.QueryTable(Conn, Nothing, "SELECT P.WHNO, SUM(ROUND(D.QTY * D.PRICE, 2)) AS GROSS FROM TRN_POSD D INNER JOIN TRN_POS P ON D.POSNO = P.POSNO " &
                                        "WHERE D.IS_DELETED = 0 AND " & POSGLSalesWhere(Outlets) & " GROUP BY P.WHNO", Args)
            PriceTax = String.Equals(Convert.ToString(ServerDB.Scalar(Conn, Nothing, "SELECT POSSET_VALUE FROM MST_POSSET WHERE POSSET_NAME = @NAME", "@NAME", "PRICETAX")),
                                     "TRUE", StringComparison.OrdinalIgnoreCase)
        End Using
        For Each Receipt As DataRow In Receipts.Rows
            Dim SubTotal As Decimal = CDec(Receipt("SUBTOTAL")), Total As Decimal = CDec(Receipt("TOTALAMT")), Tax As Decimal = CDec(Receipt("GSTAMT"))
            Dim Gross As Decimal = SubTotal
            For Each Line As DataRow In Lines.Select("WHNO = " & CInt(Receipt("WHNO")).ToString())
                Gross = CDec(Line("GROSS"))
            Next
            Dim Sums As CSPOSPOSTDataset.TRN_POSRow = Result.TRN_POS.NewTRN_POSRow()
            Sums("WHNO") = Receipt("WHNO")
            Sums("GSTAMT") = Tax
            Sums("CASHAMT") = If(PriceTax, Total, Total + Tax)
            Result.TRN_POS.Rows.Add(Sums)
            Dim LineSums As CSPOSPOSTDataset.TRN_POSDRow = Result.TRN_POSD.NewTRN_POSDRow()
            LineSums("WHNO") = Receipt("WHNO")
            LineSums("TOTALBFDISCAMT") = If(PriceTax, Gross - Tax, Gross)
            LineSums("DISCAMT") = Gross - SubTotal
            LineSums("HDISCAMT") = SubTotal - Total
            Result.TRN_POSD.Rows.Add(LineSums)
        Next
        Result.AcceptChanges()
        Return Result
    End Function

    ''' <summary>
    ''' Saves the postings and their outlet lines (the summary tables TRN_POS/TRN_POSD are not
    ''' stored), then posts each changed posting again: debit CASHACC with the lines' CASHAMT and
    ''' DISCACC with their DISCAMT, credit SALESACC with SALESAMT and TAXACC with TAXAMT. A
    ''' posting whose amounts do not balance is refused.
    ''' </summary>
    Public Sub SaveCSPOSPOSTDataset(ByVal InDataset As CSPOSPOSTDataset) Implements IZalnoTia.SaveCSPOSPOSTDataset
        Dim Changed As List(Of Integer) = POSGLChangedKeys("POSTSLNO", InDataset.TRN_POSTSL, InDataset.TRN_POSTSLD)
        ServerDB.RunInTransaction(
            Sub(Conn, Tran)
                ServerDB.SaveTables(Conn, Tran, InDataset.TRN_POSTSL, InDataset.TRN_POSTSLD)
                For Each PostNo As Integer In Changed
                    POSGLPostSales(Conn, Tran, PostNo)
                Next
            End Sub)
    End Sub

    Private Shared Sub POSGLPostSales(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal postNo As Integer)
        ServerDB.ReverseLedger(conn, tran, POSSalesTranType, postNo)
        Dim Head As DataTable = ServerDB.QueryTable(conn, tran, "SELECT TRAN_DATE, FRDATE, TODATE, CASHACC, SALESACC, DISCACC, TAXACC FROM TRN_POSTSL WHERE POSTSLNO = @POSTSLNO", "@POSTSLNO", postNo)
        If Head.Rows.Count = 0 Then Return
        Dim Sums As DataRow = ServerDB.QueryTable(conn, tran, "SELECT COALESCE(SUM(CASHAMT), 0) AS CASHAMT, COALESCE(SUM(SALESAMT), 0) AS SALESAMT, COALESCE(SUM(DISCAMT), 0) AS DISCAMT, " &
                                                  "COALESCE(SUM(TAXAMT), 0) AS TAXAMT FROM TRN_POSTSLD WHERE POSTSLNO = @POSTSLNO", "@POSTSLNO", postNo).Rows(0)
        Dim H As DataRow = Head.Rows(0)
        Dim Cash As Decimal = CDec(Sums("CASHAMT")), Sales As Decimal = CDec(Sums("SALESAMT")), Disc As Decimal = CDec(Sums("DISCAMT")), Tax As Decimal = CDec(Sums("TAXAMT"))
        If Cash + Disc <> Sales + Tax Then
            Throw New ApplicationException(String.Format("POS sales posting {0} is not balanced: cash {1:N2} + discount {2:N2} <> sales {3:N2} + tax {4:N2}.", postNo, Cash, Disc, Sales, Tax))
        End If
        Dim TranDate As Date = CDate(H("TRAN_DATE"))
        Dim Desc As String = String.Format("POS sales {0:d} - {1:d}", CDate(H("FRDATE")), CDate(H("TODATE")))
        ServerDB.PostLedger(conn, tran, POSSalesTranType, postNo.ToString(), postNo, TranDate, CStr(H("CASHACC")), Cash, Desc)
        ServerDB.PostLedger(conn, tran, POSSalesTranType, postNo.ToString(), postNo, TranDate, CStr(H("DISCACC")), Disc, Desc)
        ServerDB.PostLedger(conn, tran, POSSalesTranType, postNo.ToString(), postNo, TranDate, CStr(H("SALESACC")), -Sales, Desc)
        ServerDB.PostLedger(conn, tran, POSSalesTranType, postNo.ToString(), postNo, TranDate, CStr(H("TAXACC")), -Tax, Desc)
    End Sub

    ''' <summary>The document numbers (keyColumn) of the pending rows of a document's header and line tables.</summary>
    Private Shared Function POSGLChangedKeys(ByVal keyColumn As String, ByVal ParamArray tables() As DataTable) As List(Of Integer)
        Dim Keys As New List(Of Integer)
        For Each Table As DataTable In tables
            For Each Row As DataRow In Table.Rows
                If Row.RowState = DataRowState.Unchanged Then Continue For
                Dim Key As Integer = CInt(Row(keyColumn, If(Row.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Current)))
                If Not Keys.Contains(Key) Then Keys.Add(Key)
            Next
        Next
        Return Keys
    End Function

#End Region

#Region "General ledger: history and period totals, report templates, budget"

    ''' <summary>Ledger rows and period totals of the years InFrYear..InToYear (with their account's type), the accounts and account types.</summary>
    Public Sub LoadCSSummaryDataset(ByVal InFrYear As Integer, ByVal InToYear As Integer) Implements IZalnoTia.LoadCSSummaryDataset
        Dim ds As CSSummaryDataset = GetCSSummaryDataset()
        ServerDB.FillTable(ds.MST_ACCOUNT, "")
        ServerDB.FillTable(ds.SYS_ACCTYPE, "")
        ServerDB.FillQuery(ds.TRN_ACCHISTORY, "SELECT H.HISTORYNO, H.ACC_CODE, H.ACC_YEAR, H.ACC_PERIOD, H.TRANTYPE, H.TRAN_CODE, H.TRAN_NO, H.TRAND_NO, H.TRAN_DATE, H.ACC_AMT, " &
                           "H.TRAN_DESC, H.DEL_AMT, H.RECONCILED, A.ACC_TYPE FROM TRN_ACCHISTORY H LEFT JOIN MST_ACCOUNT A ON H.ACC_CODE = A.ACC_CODE " &
                           "WHERE H.ACC_YEAR BETWEEN @FRYEAR AND @TOYEAR ORDER BY H.HISTORYNO", "@FRYEAR", InFrYear, "@TOYEAR", InToYear)
        ServerDB.FillQuery(ds.TRN_ACCPERIOD, "SELECT P.*, A.ACC_TYPE FROM TRN_ACCPERIOD P LEFT JOIN MST_ACCOUNT A ON P.ACC_CODE = A.ACC_CODE " &
                           "WHERE P.ACC_YEAR BETWEEN @FRYEAR AND @TOYEAR ORDER BY P.ACC_YEAR, P.ACC_CODE", "@FRYEAR", InFrYear, "@TOYEAR", InToYear)
    End Sub

    Public Function GetCSSummaryDataset() As CSSummaryDataset Implements IZalnoTia.GetCSSummaryDataset
        If m_CSSummaryDataset Is Nothing Then m_CSSummaryDataset = New CSSummaryDataset
        Return m_CSSummaryDataset
    End Function

    Public Sub LoadCSAccRptDataset() Implements IZalnoTia.LoadCSAccRptDataset
        Dim ds As CSAccRptDataset = GetCSAccRptDataset()
        Call New CSAccRptDatasetTableAdapters.MST_ACCOUNTTableAdapter().Fill(ds.MST_ACCOUNT)
        For Each Table As DataTable In {ds.MST_TEMPLATE, ds.SYS_RPTTYPE, ds.MST_ACCREPORT, ds.MST_ACCREPORTD, ds.MST_ACCREPORTDD, ds.MST_ACCTOTAL}
            ServerDB.FillTable(Table, "")
        Next
    End Sub

    Public Function GetCSAccRptDataset() As CSAccRptDataset Implements IZalnoTia.GetCSAccRptDataset
        If m_CSAccRptDataset Is Nothing Then m_CSAccRptDataset = New CSAccRptDataset
        Return m_CSAccRptDataset
    End Function

    Public Sub SaveCSAccRptDataset(ByVal InDataset As CSAccRptDataset) Implements IZalnoTia.SaveCSAccRptDataset
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.MST_ACCREPORT, InDataset.MST_ACCREPORTD, InDataset.MST_ACCREPORTDD, InDataset.MST_ACCTOTAL))
    End Sub

    ''' <summary>
    ''' The budget columns of InAccYear's period rows, one per account: the screen can neither add
    ''' nor delete rows, so an account without a row for the year is given one first (its amounts
    ''' take the table's default, zero).
    ''' </summary>
    Public Sub LoadCSBudgetDataset(ByVal InAccYear As Integer) Implements IZalnoTia.LoadCSBudgetDataset
        ServerDB.RunInTransaction(
            Sub(Conn, Tran)
                Dim Missing As DataTable = ServerDB.QueryTable(Conn, Tran, "SELECT ACC_CODE FROM MST_ACCOUNT WHERE ACC_CODE NOT IN (SELECT ACC_CODE FROM TRN_ACCPERIOD WHERE ACC_YEAR = @ACC_YEAR)",
                                                               "@ACC_YEAR", CShort(InAccYear))
                For Each Account As DataRow In Missing.Rows
                    ServerDB.Execute(Conn, Tran, "INSERT INTO TRN_ACCPERIOD (ACC_YEAR, ACC_CODE) VALUES (@ACC_YEAR, @ACC_CODE)", "@ACC_YEAR", CShort(InAccYear), "@ACC_CODE", Account("ACC_CODE"))
                Next
            End Sub)
        Dim ds As CSBudgetDataset = GetCSBudgetDataset()
        ServerDB.FillTable(ds.MST_ACCOUNT, "")
        ServerDB.FillTable(ds.TRN_ACCPERIOD, "ACC_YEAR = @ACC_YEAR", "@ACC_YEAR", CShort(InAccYear))
    End Sub

    Public Function GetCSBudgetDataset() As CSBudgetDataset Implements IZalnoTia.GetCSBudgetDataset
        If m_CSBudgetDataset Is Nothing Then m_CSBudgetDataset = New CSBudgetDataset
        Return m_CSBudgetDataset
    End Function

    ''' <summary>Stores the budget columns (the dataset's period rows hold no ACC_ amounts, so the posted totals stay as they are).</summary>
    Public Sub SaveCSBudgetDataset(ByVal InDataset As CSBudgetDataset) Implements IZalnoTia.SaveCSBudgetDataset
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.TRN_ACCPERIOD))
    End Sub

#End Region

#Region "Bank reconciliation"

    ''' <summary>The reconciliations of InAccYear, the banks and the accounts; the month's rows come from LoadCSReconACCPeriod and LoadCSReconHistory.</summary>
    Public Sub LoadCSReconDataset(ByVal InStartDate As Date, ByVal InEndDate As Date, ByVal InAccYear As Integer) Implements IZalnoTia.LoadCSReconDataset
        Dim ds As CSReconDataSet = GetCSReconDataset()
        Call New CSReconDataSetTableAdapters.MST_ACCOUNTTableAdapter().Fill(ds.MST_ACCOUNT)
        Call New CSReconDataSetTableAdapters.MST_BANKTableAdapter().Fill(ds.MST_BANK)
        ServerDB.FillTable(ds.TRN_RECON, "ACC_YEAR = @ACC_YEAR", "@ACC_YEAR", InAccYear)
    End Sub

    Public Function GetCSReconDataset() As CSReconDataSet Implements IZalnoTia.GetCSReconDataset
        If m_CSReconDataset Is Nothing Then m_CSReconDataset = New CSReconDataSet
        Return m_CSReconDataset
    End Function

    ''' <summary>Stores the reconciliations and, of the ledger rows, only their RECONCILED ticks.</summary>
    Public Sub SaveCSReconDataset(ByVal InDataset As CSReconDataSet) Implements IZalnoTia.SaveCSReconDataset
        ServerDB.RunInTransaction(
            Sub(Conn, Tran)
                ServerDB.SaveTables(Conn, Tran, InDataset.TRN_RECON)
                For Each Row As DataRow In InDataset.TRN_ACCHISTORY.Select("", "", DataViewRowState.ModifiedCurrent)
                    ServerDB.Execute(Conn, Tran, "UPDATE TRN_ACCHISTORY SET RECONCILED = @RECONCILED WHERE HISTORYNO = @HISTORYNO",
                                     "@RECONCILED", CBool(Row("RECONCILED")), "@HISTORYNO", CLng(Row("HISTORYNO")))
                Next
            End Sub)
    End Sub

    ''' <summary>The account's period totals of the year (the client adds the months before InAccMonth to the opening).</summary>
    Public Function LoadCSReconACCPeriod(ByVal InAccYear As Integer, ByVal InAccMonth As Integer, ByVal InAccCode As String) As CSReconDataSet.TRN_ACCPERIODDataTable Implements IZalnoTia.LoadCSReconACCPeriod
        Dim Result As New CSReconDataSet.TRN_ACCPERIODDataTable
        ServerDB.FillTable(Result, "ACC_YEAR = @ACC_YEAR AND ACC_CODE = @ACC_CODE", "@ACC_YEAR", CShort(InAccYear), "@ACC_CODE", InAccCode)
        Return Result
    End Function

    ''' <summary>The account's ledger rows of the fiscal period InAccMonth of InAccYear, in the order they were posted.</summary>
    Public Function LoadCSReconHistory(ByVal InAccYear As Integer, ByVal InAccMonth As Integer, ByVal InAccCode As String) As CSReconDataSet.TRN_ACCHISTORYDataTable Implements IZalnoTia.LoadCSReconHistory
        Dim Result As New CSReconDataSet.TRN_ACCHISTORYDataTable(True)
        ServerDB.FillQuery(Result, "SELECT HISTORYNO, ACC_CODE, ACC_YEAR, ACC_PERIOD, TRANTYPE, TRAN_CODE, TRAN_NO, TRAND_NO, TRAN_DATE, ACC_AMT, TRAN_DESC, DEL_AMT, RECONCILED " &
                           "FROM TRN_ACCHISTORY WHERE ACC_YEAR = @ACC_YEAR AND ACC_PERIOD = @ACC_PERIOD AND ACC_CODE = @ACC_CODE ORDER BY HISTORYNO",
                           "@ACC_YEAR", CShort(InAccYear), "@ACC_PERIOD", CByte(InAccMonth), "@ACC_CODE", InAccCode)
        Return Result
    End Function

#End Region

#Region "General journal"

    ''' <summary>The journals dated in the period with their lines, the accounts, account types and currencies.</summary>
    Public Sub LoadCSGLDataset(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadCSGLDataset
        Dim ds As CSGLDataset = GetCSGLDataset()
        Call New CSGLDatasetTableAdapters.TRN_GNLJNLTableAdapter().Fill(ds.TRN_GNLJNL, InStartDate, InEndDate)
        ServerDB.FillQuery(ds.TRN_GNLJNLD, "SELECT D.GNLJNLDNO, D.GNLJNLNO, D.ACC_CODE, D.ACC_MEMO, D.ACC_AMT FROM TRN_GNLJNLD D INNER JOIN TRN_GNLJNL J ON D.GNLJNLNO = J.GNLJNLNO " &
                           "WHERE J.JNL_DATE BETWEEN @STARTDATE AND @ENDDATE", "@STARTDATE", InStartDate, "@ENDDATE", InEndDate)
        For Each Table As DataTable In {ds.MST_ACCOUNT, ds.SYS_ACCTYPE, ds.MST_CURRENCY}
            ServerDB.FillTable(Table, "")
        Next
    End Sub

    Public Function GetCSGLDataset() As CSGLDataset Implements IZalnoTia.GetCSGLDataset
        If m_CSGLDataset Is Nothing Then m_CSGLDataset = New CSGLDataset
        Return m_CSGLDataset
    End Function

    ''' <summary>
    ''' Saves the journals and their lines, then posts each changed journal again: every line to its
    ''' account, ACC_AMT (debit positive, credit negative) at the journal's CURR_RATE. A journal
    ''' whose lines do not sum to zero is refused.
    ''' </summary>
    Public Sub SaveCSGLDataset(ByVal InDataset As CSGLDataset) Implements IZalnoTia.SaveCSGLDataset
        Dim Changed As List(Of Integer) = POSGLChangedKeys("GNLJNLNO", InDataset.TRN_GNLJNL, InDataset.TRN_GNLJNLD)
        ServerDB.RunInTransaction(
            Sub(Conn, Tran)
                ServerDB.SaveTables(Conn, Tran, InDataset.TRN_GNLJNL, InDataset.TRN_GNLJNLD)
                For Each JournalNo As Integer In Changed
                    POSGLPostJournal(Conn, Tran, JournalNo)
                Next
            End Sub)
    End Sub

    Private Shared Sub POSGLPostJournal(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal journalNo As Integer)
        ServerDB.ReverseLedger(conn, tran, JournalTranType, journalNo)
        Dim Head As DataTable = ServerDB.QueryTable(conn, tran, "SELECT JNL_CODE, JNL_DESC, JNL_DATE, CURR_RATE FROM TRN_GNLJNL WHERE GNLJNLNO = @GNLJNLNO", "@GNLJNLNO", journalNo)
        If Head.Rows.Count = 0 Then Return
        Dim H As DataRow = Head.Rows(0)
        Dim Lines As DataTable = ServerDB.QueryTable(conn, tran, "SELECT ACC_CODE, ACC_MEMO, ACC_AMT FROM TRN_GNLJNLD WHERE GNLJNLNO = @GNLJNLNO ORDER BY GNLJNLDNO", "@GNLJNLNO", journalNo)
        Dim Code As String = If(IsDBNull(H("JNL_CODE")), journalNo.ToString(), CStr(H("JNL_CODE")))
        If Lines.AsEnumerable().Sum(Function(l) CDec(l("ACC_AMT"))) <> 0 Then
            Throw New ApplicationException("General journal " & Code & " is not balanced.")
        End If
        ' Amounts in the home currency, rounded per line; the last line takes any rounding
        ' difference so that the entry stays balanced.
        Dim Amounts As List(Of Decimal) = Lines.AsEnumerable().Select(Function(l) Math.Round(CDec(l("ACC_AMT")) * CDec(H("CURR_RATE")), 2)).ToList()
        If Amounts.Count > 0 Then Amounts(Amounts.Count - 1) -= Amounts.Sum()
        For i As Integer = 0 To Lines.Rows.Count - 1
            Dim Memo As Object = Lines.Rows(i)("ACC_MEMO")
            If IsDBNull(Memo) OrElse CStr(Memo) = "" Then Memo = H("JNL_DESC")
            ServerDB.PostLedger(conn, tran, JournalTranType, Code, journalNo, CDate(H("JNL_DATE")), CStr(Lines.Rows(i)("ACC_CODE")), Amounts(i), If(IsDBNull(Memo), Nothing, CStr(Memo)))
        Next
    End Sub

#End Region

End Class
