Imports System.Data.SqlClient

''' <summary>
''' Masters of receivables (CSMasterDataset) and the inventory: item masters, adjustment, delivery
''' order and receiving with their ledger postings, the inventory print data, and the stock
''' balances and history, which are computed from the stored documents when they are loaded.
''' </summary>
Partial Public Class ZalnoTiaServer

    ''' <summary>
    ''' Each cached dataset below starts as Nothing and is created by its Get method on first use,
    ''' then kept for the life of this server object. The Load methods fill these cached instances,
    ''' while the Save methods work on the dataset the caller passes in.
    ''' </summary>
    Private m_CSMasterDataset As CSMasterDataset
    Private m_GarvoZaItemDataset As GarvoZaItemDataset
    Private m_CSAccInvDataset As CSAccInvDataset
    Private m_GarvoZaAJDataset As GarvoZaAJDataset
    Private m_GarvoZaDODataset As GarvoZaDODataset
    Private m_GarvoZaRcvDataset As GarvoZaRcvDataset
    Private m_GarvoZaReport As GarvoZaReport
    Private m_GarvoZaSummaryDataset As GarvoZaSummaryDataset

    ''' <summary>Items with the names of their colour, size and group.</summary>
    Private Const ItemsSql As String =
        "SELECT i.[ITEM_NO], i.[ITEM_CODE], i.[ITEM_NAME], i.[UNIT_PRICE], i.[STD_COST], i.[ISACTIVE], i.[ITEM_TYPE_NO], " &
        "i.[COLOR_CODE], i.[SIZE_CODE], i.[ITMGRP_CODE], c.[COLOR_NAME], s.[SIZE_NAME], g.[ITMGRP_NAME], " &
        "i.[BARCODE1], i.[BARCODE2], i.[BARCODE3], i.[BARCODE4], i.[BARCODE5] FROM [MST_ITEMS] i " &
        "LEFT JOIN [MST_ITMCOLOR] c ON c.[COLOR_CODE] = i.[COLOR_CODE] LEFT JOIN [MST_ITMSIZE] s ON s.[SIZE_CODE] = i.[SIZE_CODE] " &
        "LEFT JOIN [MST_ITMGRP] g ON g.[ITMGRP_CODE] = i.[ITMGRP_CODE] ORDER BY i.[ITEM_CODE]"

#Region "CSMasterDataset"

    ''' <summary>Currencies, company, accounts and banks (the POS takes the currencies and the company).</summary>
    Public Sub LoadCSMasterDataset() Implements IZalnoTia.LoadCSMasterDataset
        ' FillTable takes a WHERE condition as its second argument, as LoadGarvoZaDODataset shows
        ' for TRN_DO. Here the condition is empty, so no filter is given.
        Dim ds As CSMasterDataset = GetCSMasterDataset()
        ServerDB.FillTable(ds.MST_CURRENCY, "")
        ServerDB.FillTable(ds.MST_COMPANY, "")
        ' Accounts and banks are filled through their generated table adapters rather than through
        ' FillTable.
        Call New CSMasterDatasetTableAdapters.MST_ACCOUNTTableAdapter().Fill(ds.MST_ACCOUNT)
        Call New CSMasterDatasetTableAdapters.MST_BANKTableAdapter().Fill(ds.MST_BANK)
    End Sub

    Public Function GetCSMasterDataset() As CSMasterDataset Implements IZalnoTia.GetCSMasterDataset
        ' Lazily created on the first call. Later calls return the same instance, so every load of
        ' this dataset refills one shared object.
        If m_CSMasterDataset Is Nothing Then m_CSMasterDataset = New CSMasterDataset
        Return m_CSMasterDataset
    End Function

    Public Sub LoadCSCustTypeMaster() Implements IZalnoTia.LoadCSCustTypeMaster
        ' Only the customer types are refilled. The other tables of the cached master dataset keep
        ' whatever an earlier load put there.
        ServerDB.FillTable(GetCSMasterDataset().MST_CUSTTYPE, "")
    End Sub

    Public Sub SaveCSCustTypeMaster(ByVal InDataset As CSMasterDataset) Implements IZalnoTia.SaveCSCustTypeMaster
        ' The save covers only MST_CUSTTYPE. Any other pending changes in InDataset are neither
        ' saved nor discarded here.
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.MST_CUSTTYPE))
    End Sub

    Public Function CheckCustTypeExists(ByVal InCustTypeCode As String) As Boolean Implements IZalnoTia.CheckCustTypeExists
        ' A customer type counts as used as soon as any customer row carries its code.
        Return InUse("[MST_CUSTOMER] WHERE [CUSTTYPE_CODE] = @CODE", "@CODE", InCustTypeCode)
    End Function

    ''' <summary>Customers with the currencies, types, salesmen, taxes and company their screen offers.</summary>
    Public Sub LoadCSCustomerMaster() Implements IZalnoTia.LoadCSCustomerMaster
        ' All six tables land in the same cached CSMasterDataset. LoadCSMasterDataset also refills
        ' two of them, currencies and company.
        Dim ds As CSMasterDataset = GetCSMasterDataset()
        ServerDB.FillTable(ds.MST_CURRENCY, "")
        ServerDB.FillTable(ds.MST_CUSTTYPE, "")
        ServerDB.FillTable(ds.MST_SALESMAN, "")
        ServerDB.FillTable(ds.MST_COMPANY, "")
        Call New CSMasterDatasetTableAdapters.MST_TAXTableAdapter().Fill(ds.MST_TAX)
        Call New CSMasterDatasetTableAdapters.MST_CUSTOMERTableAdapter().Fill(ds.MST_CUSTOMER)
    End Sub

    Public Sub SaveCSCustomerMaster(ByVal InDataset As CSMasterDataset) Implements IZalnoTia.SaveCSCustomerMaster
        ' Only customers are written. The lookup tables loaded alongside them stay untouched on
        ' save.
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.MST_CUSTOMER))
    End Sub

    Public Function CheckARTranExistsByCustomer(ByVal InCustomerCode As String) As Boolean Implements IZalnoTia.CheckARTranExistsByCustomer
        ' The three parts are counted one after another, and InUse stops at the first table that
        ' returns a row.
        Return InUse("[TRN_ARINV] WHERE [CUSTOMER_CODE] = @CODE;[TRN_ARCHEQUE] WHERE [CUSTOMER_CODE] = @CODE;[TRN_DO] WHERE [CUSTOMER_CODE] = @CODE",
                     "@CODE", InCustomerCode)
    End Function

    Public Function CheckARTranExistsByTax(ByVal InTaxCode As String) As Boolean Implements IZalnoTia.CheckARTranExistsByTax
        ' A tax counts once it appears in either header tax code of an invoice, or in the first
        ' tax code of an invoice line.
        Return InUse("[TRN_ARINV] WHERE [TAX_CODE1] = @CODE OR [TAX_CODE2] = @CODE;[TRN_ARINVD] WHERE [TAX_CODE1] = @CODE", "@CODE", InTaxCode)
    End Function

    Public Sub LoadCSSalesManMaster() Implements IZalnoTia.LoadCSSalesManMaster
        ' Refills the salesmen table only, inside the cached master dataset.
        ServerDB.FillTable(GetCSMasterDataset().MST_SALESMAN, "")
    End Sub

    Public Sub SaveCSSalesManMaster(ByVal InDataset As CSMasterDataset) Implements IZalnoTia.SaveCSSalesManMaster
        ' Only MST_SALESMAN is written, in its own transaction.
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.MST_SALESMAN))
    End Sub

    Public Function CheckSalesManExists(ByVal InSalesCode As String) As Boolean Implements IZalnoTia.CheckSalesManExists
        ' Salesmen are checked against customers only. No document table is queried for the
        ' salesman code.
        Return InUse("[MST_CUSTOMER] WHERE [SALES_CODE] = @CODE", "@CODE", InSalesCode)
    End Function

    ''' <summary>Taxes and the accounts a tax may post to.</summary>
    Public Sub LoadCSTaxMaster() Implements IZalnoTia.LoadCSTaxMaster
        ' Accounts are loaded along with taxes, because a tax row's account (TAX_ACC) is chosen
        ' from them.
        Dim ds As CSMasterDataset = GetCSMasterDataset()
        Call New CSMasterDatasetTableAdapters.MST_ACCOUNTTableAdapter().Fill(ds.MST_ACCOUNT)
        Call New CSMasterDatasetTableAdapters.MST_TAXTableAdapter().Fill(ds.MST_TAX)
    End Sub

    Public Sub SaveCSTaxMaster(ByVal InDataset As CSMasterDataset) Implements IZalnoTia.SaveCSTaxMaster
        ' Only MST_TAX is written.
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.MST_TAX))
    End Sub

    ''' <summary>True when an invoice, an invoice line or a customer uses the tax.</summary>
    Public Function CheckTaxExists(ByVal InTaxCode As String) As Boolean Implements IZalnoTia.CheckTaxExists
        ' OrElse short-circuits: the customer query runs only when no invoice or invoice line uses
        ' the tax.
        Return CheckARTranExistsByTax(InTaxCode) OrElse InUse("[MST_CUSTOMER] WHERE [TAX_CODE1] = @CODE OR [TAX_CODE2] = @CODE", "@CODE", InTaxCode)
    End Function

#End Region

#Region "Item masters"

    Public Sub LoadGarvoZaItemDataset() Implements IZalnoTia.LoadGarvoZaItemDataset
        ' Item groups are filled whole. Items come from ItemsSql, so each row also carries its
        ' colour, size and group names, and rows are sorted by item code.
        Dim ds As GarvoZaItemDataset = GetGarvoZaItemDataset()
        ServerDB.FillTable(ds.MST_ITMGRP, "")
        ' Because ItemsSql uses LEFT JOINs, an item with no matching colour, size or group still
        ' appears, with null names.
        ServerDB.FillQuery(ds.MST_ITEMS, ItemsSql)
    End Sub

    Public Function GetGarvoZaItemDataset() As GarvoZaItemDataset Implements IZalnoTia.GetGarvoZaItemDataset
        ' A separate cache from the CSAccInvDataset that GetGarvoZaDataset returns. Both hold an
        ' MST_ITEMS table, filled in different ways.
        If m_GarvoZaItemDataset Is Nothing Then m_GarvoZaItemDataset = New GarvoZaItemDataset
        Return m_GarvoZaItemDataset
    End Function

    ''' <summary>Every inventory master: the screens of 004 and the POS download read them.</summary>
    Public Sub LoadGarvoZaDataset() Implements IZalnoTia.LoadGarvoZaDataset
        ' Each listed table is filled whole with an empty condition. Unlike
        ' LoadGarvoZaItemDataset, items here come straight from MST_ITEMS, without the joined
        ' names.
        Dim ds As CSAccInvDataset = GetGarvoZaDataset()
        For Each Table As DataTable In New DataTable() {ds.MST_ACCOUNT, ds.MST_WAREHOUSE, ds.MST_ITEM_TYPE, ds.MST_ITMSIZE, ds.MST_ITMCOLOR,
                                                        ds.MST_ITMGRP, ds.MST_CLASS1, ds.MST_CLASS2, ds.MST_ITEMS}
            ServerDB.FillTable(Table, "")
        Next
    End Sub

    Public Function GetGarvoZaDataset() As CSAccInvDataset Implements IZalnoTia.GetGarvoZaDataset
        If m_CSAccInvDataset Is Nothing Then m_CSAccInvDataset = New CSAccInvDataset
        Return m_CSAccInvDataset
    End Function

    ''' <summary>Item types, colours, sizes, warehouses and items (lookups before the items).</summary>
    Public Sub SaveGarvoZaDataset(ByVal InDataset As CSAccInvDataset) Implements IZalnoTia.SaveGarvoZaDataset
        ' Five tables are saved in one transaction, in the order given, with items last. Item
        ' groups and classes are not part of this save; they have their own Save methods below.
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.MST_ITEM_TYPE, InDataset.MST_ITMCOLOR,
                                                                      InDataset.MST_ITMSIZE, InDataset.MST_WAREHOUSE, InDataset.MST_ITEMS))
    End Sub

    Public Sub LoadGarvoZaDataset_ItmGrp() Implements IZalnoTia.LoadGarvoZaDataset_ItmGrp
        ' Refreshes only the groups inside the cached CSAccInvDataset, leaving the other master
        ' tables as they are.
        ServerDB.FillTable(GetGarvoZaDataset().MST_ITMGRP, "")
    End Sub

    Public Sub SaveGarvoZaDataset_ItmGrp(ByVal InDataset As CSAccInvDataset) Implements IZalnoTia.SaveGarvoZaDataset_ItmGrp
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.MST_ITMGRP))
    End Sub

    Public Sub LoadGarvoZaDataset_Class() Implements IZalnoTia.LoadGarvoZaDataset_Class
        ' Both class tables are refilled, each read through GetGarvoZaDataset, which returns the
        ' same cached instance both times.
        ServerDB.FillTable(GetGarvoZaDataset().MST_CLASS1, "")
        ServerDB.FillTable(GetGarvoZaDataset().MST_CLASS2, "")
    End Sub

    Public Sub SaveGarvoZaDatset_Class(ByVal InDataset As CSAccInvDataset) Implements IZalnoTia.SaveGarvoZaDatset_Class
        ' The two class tables are written together, in one transaction.
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.MST_CLASS1, InDataset.MST_CLASS2))
    End Sub

    ''' <summary>True when a stock document, a POS sale, a promotion or an invoice line names the item.</summary>
    Public Function CheckItemExists(ByVal InItemNo As Integer) As Boolean Implements IZalnoTia.CheckItemExists
        ' Every part receives @NO, the item number. POS lines name it in the ITEMNO column.
        ' Invoice lines hold only ITEM_CODE, so the number is first turned into the code through
        ' MST_ITEMS.
        Return InUse("[TRN_RCD] WHERE [ITEM_NO] = @NO;[TRN_DOD] WHERE [ITEM_NO] = @NO;[TRN_AJD] WHERE [ITEM_NO] = @NO;[TRN_DTOD] WHERE [ITEM_NO] = @NO;" &
                     "[TRN_POSD] WHERE [ITEMNO] = @NO;[TRN_PROMOITM] WHERE [ITEM_NO] = @NO;" &
                     "[TRN_ARINVD] WHERE [ITEM_CODE] IN (SELECT [ITEM_CODE] FROM [MST_ITEMS] WHERE [ITEM_NO] = @NO)", "@NO", InItemNo)
    End Function

    Public Function CheckItemExistsByColor(ByVal InColorCode As String) As Boolean Implements IZalnoTia.CheckItemExistsByColor
        ' Colours are only checked against the item master, not against documents.
        Return InUse("[MST_ITEMS] WHERE [COLOR_CODE] = @CODE", "@CODE", InColorCode)
    End Function

    Public Function CheckItemExistsBySize(ByVal InSizeCode As String) As Boolean Implements IZalnoTia.CheckItemExistsBySize
        ' Sizes are only checked against the item master.
        Return InUse("[MST_ITEMS] WHERE [SIZE_CODE] = @CODE", "@CODE", InSizeCode)
    End Function

    Public Function CheckItemExistsByItmGrp(ByVal InItmGrpCode As String) As Boolean Implements IZalnoTia.CheckItemExistsByItmGrp
        ' Item groups are only checked against the item master.
        Return InUse("[MST_ITEMS] WHERE [ITMGRP_CODE] = @CODE", "@CODE", InItmGrpCode)
    End Function

    ''' <summary>True when any stock movement (the documents the history is computed from) names the warehouse.</summary>
    Public Function CheckItmHistoryExistsByWarehouse(ByVal InWHNO As Integer) As Boolean Implements IZalnoTia.CheckItmHistoryExistsByWarehouse
        ' Both header and line tables are checked for each document kind. For distributions,
        ' TRN_DTOWH covers the target warehouses and TRN_DTO the source.
        Return InUse("[TRN_RC] WHERE [WHNO] = @NO;[TRN_RCD] WHERE [WHNO] = @NO;[TRN_DO] WHERE [WHNO] = @NO;[TRN_DOD] WHERE [WHNO] = @NO;" &
                     "[TRN_AJ] WHERE [WHNO] = @NO;[TRN_AJD] WHERE [WHNO] = @NO;[TRN_DTO] WHERE [WHNO] = @NO;[TRN_DTOWH] WHERE [WHNO] = @NO;" &
                     "[TRN_POS] WHERE [WHNO] = @NO", "@NO", InWHNO)
    End Function

#End Region

#Region "Stock documents"

    Public Sub LoadGarvoZaAJDataset(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadGarvoZaAJDataset
        ' Warehouses and items are refilled on each call, so the lookups stay current along with
        ' the adjustments of the chosen range.
        Dim ds As GarvoZaAJDataset = GetGarvoZaAJDataset()
        ServerDB.FillTable(ds.MST_WAREHOUSE, "")
        ServerDB.FillQuery(ds.MST_ITEMS, ItemsSql)
        ' Headers and lines are filled by adapters that take the same start and end dates.
        Call New GarvoZaAJDatasetTableAdapters.TRN_AJTableAdapter().Fill(ds.TRN_AJ, InStartDate, InEndDate)
        Call New GarvoZaAJDatasetTableAdapters.TRN_AJDTableAdapter().Fill(ds.TRN_AJD, InStartDate, InEndDate)
    End Sub

    Public Function GetGarvoZaAJDataset() As GarvoZaAJDataset Implements IZalnoTia.GetGarvoZaAJDataset
        ' Lazily created, then shared by every later load and Get.
        If m_GarvoZaAJDataset Is Nothing Then m_GarvoZaAJDataset = New GarvoZaAJDataset
        Return m_GarvoZaAJDataset
    End Function

    ''' <summary>Saves adjustments; each one changed posts its lines' cost: item INV_ACC against item COGS_ACC.</summary>
    Public Sub SaveGarvoZaAJDataset(ByVal InDataset As GarvoZaAJDataset) Implements IZalnoTia.SaveGarvoZaAJDataset
        ' The keys are collected before SaveTables runs, from the pending row states. A deleted
        ' row offers its number only through its Original version.
        Dim Keys As List(Of Integer) = ChangedKeys("AJNO", InDataset.TRN_AJ, InDataset.TRN_AJD)
        ServerDB.RunInTransaction(
            Sub(Conn, Tran)
                ServerDB.SaveTables(Conn, Tran, InDataset.TRN_AJ, InDataset.TRN_AJD)
                ' Nothing is passed as the credit account because the lines query names CR_ACC
                ' itself. Example: a line with QTY 3 and STD_COST 10 debits INV_ACC 30 and credits
                ' COGS_ACC 30. A negative QTY swaps the sides.
                Repost(Conn, Tran, "AJ", "TRN_AJ", "AJNO", Keys, Nothing,
                       "SELECT i.[INV_ACC] AS DR_ACC, i.[COGS_ACC] AS CR_ACC, d.[QTY], d.[STD_COST] AS COST FROM [TRN_AJD] d " &
                       "INNER JOIN [MST_ITEMS] i ON i.[ITEM_NO] = d.[ITEM_NO] WHERE d.[AJNO] = @NO")
            End Sub)
    End Sub

    Public Function CheckAJExists(ByVal InTranCode As String, ByVal InAJNO As Integer) As Boolean Implements IZalnoTia.CheckAJExists
        ' Checks for a duplicate code: another adjustment with the same TRAN_CODE whose AJNO
        ' differs. Passing the document's own number keeps an edit from matching itself.
        Return InUse("[TRN_AJ] WHERE [TRAN_CODE] = @CODE AND [AJNO] <> @NO", "@CODE", InTranCode, "@NO", InAJNO)
    End Function

    Public Sub LoadGarvoZaDODataset(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadGarvoZaDODataset
        Dim ds As GarvoZaDODataset = GetGarvoZaDODataset()
        ' The warehouse and item lookups are refilled along with the customers before the
        ' documents.
        ServerDB.FillTable(ds.MST_WAREHOUSE, "")
        ServerDB.FillQuery(ds.MST_ITEMS, ItemsSql)
        Call New GarvoZaDODatasetTableAdapters.MST_CUSTOMERTableAdapter().Fill(ds.MST_CUSTOMER)
        ' Headers are filtered by TRAN_DATE with the condition shown. Lines come from an adapter
        ' given the same two dates.
        ServerDB.FillTable(ds.TRN_DO, "[TRAN_DATE] BETWEEN @STARTDATE AND @ENDDATE", "@STARTDATE", InStartDate, "@ENDDATE", InEndDate)
        Call New GarvoZaDODatasetTableAdapters.TRN_DODTableAdapter().Fill(ds.TRN_DOD, InStartDate, InEndDate)
    End Sub

    Public Function GetGarvoZaDODataset() As GarvoZaDODataset Implements IZalnoTia.GetGarvoZaDODataset
        ' Lazily created and kept for later loads.
        If m_GarvoZaDODataset Is Nothing Then m_GarvoZaDODataset = New GarvoZaDODataset
        Return m_GarvoZaDODataset
    End Function

    ''' <summary>Saves delivery orders; each one changed posts its lines at cost: COGS_ACC against INV_ACC.</summary>
    Public Sub SaveGarvoZaDODataset(ByVal InDataset As GarvoZaDODataset) Implements IZalnoTia.SaveGarvoZaDODataset
        ' Collected before the save, for the same reason as in SaveGarvoZaAJDataset.
        Dim Keys As List(Of Integer) = ChangedKeys("DONO", InDataset.TRN_DO, InDataset.TRN_DOD)
        ServerDB.RunInTransaction(
            Sub(Conn, Tran)
                ServerDB.SaveTables(Conn, Tran, InDataset.TRN_DO, InDataset.TRN_DOD)
                ' The reverse of an adjustment: COGS_ACC is debited and INV_ACC credited at
                ' standard cost. For example, QTY 4 at cost 2.5 moves 10 from inventory to cost of
                ' goods.
                Repost(Conn, Tran, "DO", "TRN_DO", "DONO", Keys, Nothing,
                       "SELECT i.[COGS_ACC] AS DR_ACC, i.[INV_ACC] AS CR_ACC, d.[QTY], d.[STD_COST] AS COST FROM [TRN_DOD] d " &
                       "INNER JOIN [MST_ITEMS] i ON i.[ITEM_NO] = d.[ITEM_NO] WHERE d.[DONO] = @NO")
            End Sub)
    End Sub

    Public Function CheckDOExists(ByVal InTranCode As String, ByVal InDONO As Integer) As Boolean Implements IZalnoTia.CheckDOExists
        ' Same duplicate-code rule as CheckAJExists, applied to delivery orders.
        Return InUse("[TRN_DO] WHERE [TRAN_CODE] = @CODE AND [DONO] <> @NO", "@CODE", InTranCode, "@NO", InDONO)
    End Function

    Public Sub LoadGarvoZaRcvDataset(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadGarvoZaRcvDataset
        Dim ds As GarvoZaRcvDataset = GetGarvoZaRcvDataset()
        ' Vendors are loaded too, for the receiving header's vendor.
        ServerDB.FillTable(ds.MST_WAREHOUSE, "")
        ServerDB.FillTable(ds.MST_VENDOR, "")
        ServerDB.FillQuery(ds.MST_ITEMS, ItemsSql)
        Call New GarvoZaRcvDatasetTableAdapters.TRN_RCTableAdapter().Fill(ds.TRN_RC, InStartDate, InEndDate)
        ' Lines are fetched with the same date range as the headers.
        Call New GarvoZaRcvDatasetTableAdapters.TRN_RCDTableAdapter().Fill(ds.TRN_RCD, InStartDate, InEndDate)
    End Sub

    Public Function GetGarvoZaRcvDataset() As GarvoZaRcvDataset Implements IZalnoTia.GetGarvoZaRcvDataset
        ' Lazily created and kept for later loads.
        If m_GarvoZaRcvDataset Is Nothing Then m_GarvoZaRcvDataset = New GarvoZaRcvDataset
        Return m_GarvoZaRcvDataset
    End Function

    ''' <summary>Saves receivings; each one changed posts its lines: item INV_ACC against the company's ACC_AP.</summary>
    Public Sub SaveGarvoZaRcvDataset(ByVal InDataset As GarvoZaRcvDataset) Implements IZalnoTia.SaveGarvoZaRcvDataset
        ' Receiving numbers touched by pending rows, read before the save changes the row states.
        Dim Keys As List(Of Integer) = ChangedKeys("RCNO", InDataset.TRN_RC, InDataset.TRN_RCD)
        ServerDB.RunInTransaction(
            Sub(Conn, Tran)
                ServerDB.SaveTables(Conn, Tran, InDataset.TRN_RC, InDataset.TRN_RCD)
                ' ACC_AP is read once, inside the transaction, and used as the credit for every
                ' receiving. The lines query has no CR_ACC column, so Repost falls back to it.
                ' Cost here is the line's UNIT_PRICE, not the item's standard cost.
                Repost(Conn, Tran, "RC", "TRN_RC", "RCNO", Keys, ServerDB.CompanyValue(Conn, Tran, "ACC_AP"),
                       "SELECT i.[INV_ACC] AS DR_ACC, d.[QTY], d.[UNIT_PRICE] AS COST FROM [TRN_RCD] d " &
                       "INNER JOIN [MST_ITEMS] i ON i.[ITEM_NO] = d.[ITEM_NO] WHERE d.[RCNO] = @NO")
            End Sub)
    End Sub

    Public Function CheckRCExists(ByVal InTranCode As String, ByVal InRCNO As Integer) As Boolean Implements IZalnoTia.CheckRCExists
        Return InUse("[TRN_RC] WHERE [TRAN_CODE] = @CODE AND [RCNO] <> @NO", "@CODE", InTranCode, "@NO", InRCNO)
    End Function

#End Region

#Region "GarvoZaReport"

    Public Sub LoadInvReport_AJ(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadInvReport_AJ
        ' The warehouse is LEFT JOINed, so adjustments without a matching warehouse still appear,
        ' with a null WH_NAME.
        ServerDB.FillQuery(GetInvReport().TRN_AJ,
                           "SELECT h.[AJNO], h.[TRAN_CODE], h.[ACC_YEAR], h.[ACC_MONTH], h.[TRAN_DATE], h.[WHNO], h.[MEMO], h.[AJ_AMT], h.[AJ_TYPE], w.[WH_NAME] " &
                           "FROM [TRN_AJ] h LEFT JOIN [MST_WAREHOUSE] w ON w.[WHNO] = h.[WHNO] " &
                           "WHERE h.[TRAN_DATE] BETWEEN @STARTDATE AND @ENDDATE ORDER BY h.[TRAN_DATE], h.[TRAN_CODE]",
                           "@STARTDATE", InStartDate, "@ENDDATE", InEndDate)
    End Sub

    Public Sub LoadInvReport_DO(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadInvReport_DO
        ' The customer is INNER JOINed, so a delivery order whose CUSTOMER_CODE matches no
        ' customer is left out of this list.
        ServerDB.FillQuery(GetInvReport().TRN_DO,
                           "SELECT h.[DONO], h.[TRAN_CODE], h.[ACC_YEAR], h.[ACC_MONTH], h.[TRAN_DATE], h.[WHNO], h.[MEMO], h.[DO_AMT], h.[CUSTOMER_CODE], h.[SHIPADDR1], h.[SHIPADDR2], " &
                           "h.[SHIPADDR3], h.[SHIPADDR4], h.[PHONE], h.[FAX], h.[ARINVNO], w.[WH_NAME], c.[CUSTOMER_NAME] " &
                           "FROM [TRN_DO] h LEFT JOIN [MST_WAREHOUSE] w ON w.[WHNO] = h.[WHNO] " &
                           "INNER JOIN [MST_CUSTOMER] c ON c.[CUSTOMER_CODE] = h.[CUSTOMER_CODE] " &
                           "WHERE h.[TRAN_DATE] BETWEEN @STARTDATE AND @ENDDATE ORDER BY h.[TRAN_DATE], h.[TRAN_CODE]",
                           "@STARTDATE", InStartDate, "@ENDDATE", InEndDate)
    End Sub

    ''' <summary>One delivery order: its header with the customer's ship-to name, and its lines with item names.</summary>
    Public Sub LoadInvReport_PrintDO(ByVal InDONO As Integer) Implements IZalnoTia.LoadInvReport_PrintDO
        ' Both tables are refilled for the single DONO passed in.
        Dim ds As GarvoZaReport = GetInvReport()
        ' The ship-to name comes from the customer master, while the address and phone come from
        ' the delivery order itself.
        ServerDB.FillQuery(ds.PrintDO, "SELECT h.[DONO], h.[TRAN_CODE], h.[TRAN_DATE], h.[MEMO], h.[DO_AMT], c.[SHIPNAME], h.[SHIPADDR1], h.[SHIPADDR2], " &
                           "h.[SHIPADDR3], h.[SHIPADDR4], h.[PHONE], h.[FAX] " &
                           "FROM [TRN_DO] h LEFT JOIN [MST_CUSTOMER] c ON c.[CUSTOMER_CODE] = h.[CUSTOMER_CODE] " &
                           "WHERE h.[DONO] = @DONO", "@DONO", InDONO)
        ' Lines are ordered by DODNO. An item missing from the master yields a null ITEM_NAME
        ' rather than dropping the line.
        ServerDB.FillQuery(ds.PrintDOD, "SELECT d.[DODNO], d.[DONO], d.[ITEM_NO], d.[ITEM_CODE], d.[QTY], d.[UNIT_PRICE], i.[ITEM_NAME] " &
                           "FROM [TRN_DOD] d LEFT JOIN [MST_ITEMS] i ON i.[ITEM_NO] = d.[ITEM_NO] " &
                           "WHERE d.[DONO] = @DONO ORDER BY d.[DODNO]", "@DONO", InDONO)
    End Sub

    Public Sub LoadInvReport_RC(ByVal InStartDate As Date, ByVal InEndDate As Date) Implements IZalnoTia.LoadInvReport_RC
        ' Same shape as the delivery-order list, with the vendor INNER JOINed, so a receiving with
        ' an unknown vendor is omitted.
        ServerDB.FillQuery(GetInvReport().TRN_RC,
                           "SELECT h.[RCNO], h.[TRAN_CODE], h.[ACC_YEAR], h.[ACC_MONTH], h.[TRAN_DATE], h.[WHNO], h.[MEMO], h.[RC_AMT], h.[VENDOR_CODE], w.[WH_NAME], v.[VENDOR_NAME] " &
                           "FROM [TRN_RC] h LEFT JOIN [MST_WAREHOUSE] w ON w.[WHNO] = h.[WHNO] " &
                           "INNER JOIN [MST_VENDOR] v ON v.[VENDOR_CODE] = h.[VENDOR_CODE] " &
                           "WHERE h.[TRAN_DATE] BETWEEN @STARTDATE AND @ENDDATE ORDER BY h.[TRAN_DATE], h.[TRAN_CODE]",
                           "@STARTDATE", InStartDate, "@ENDDATE", InEndDate)
    End Sub

    Public Function GetInvReport() As GarvoZaReport Implements IZalnoTia.GetInvReport
        ' Lazily created. Each report load refills one table of this shared instance.
        If m_GarvoZaReport Is Nothing Then m_GarvoZaReport = New GarvoZaReport
        Return m_GarvoZaReport
    End Function

#End Region

#Region "GarvoZaSummaryDataset"

    Public Sub LoadInvSummaryDataset_WH() Implements IZalnoTia.LoadInvSummaryDataset_WH
        ' Only the warehouse list of the summary dataset is refilled.
        ServerDB.FillTable(GetInvSummaryDataset().MST_WAREHOUSE, "")
    End Sub

    ''' <summary>
    ''' One row per item for the inventory year InYear and the warehouse: the opening quantity
    ''' (every movement of earlier years) and the month columns of each movement kind. RC, RO, DO
    ''' and RI hold positive quantities, AJ the signed adjustment; POS sales and distribution out
    ''' count as DO (a negative sale as RI), distribution in as RC.
    ''' </summary>
    Public Sub LoadInvSummaryDataset_Bal(ByVal InYear As Integer, ByVal InWHNO As Integer) Implements IZalnoTia.LoadInvSummaryDataset_Bal
        ' The cached table is cleared first, so each call replaces the previous year or warehouse
        ' rather than adding to it.
        Dim Bal As GarvoZaSummaryDataset.TRN_ITEM_BALDataTable = GetInvSummaryDataset().TRN_ITEM_BAL
        Bal.Clear()
        Dim Rows As New Dictionary(Of Integer, DataRow)
        Dim Items As DataTable
        Using Conn As SqlConnection = ServerDB.OpenConnection()
            ' Items are read ordered by code, so the balance rows come out in item-code order.
            ' This connection is closed before StockMoves opens its own.
            Items = ServerDB.QueryTable(Conn, Nothing, "SELECT [ITEM_NO], [ITEM_CODE], [ITEM_NAME] FROM [MST_ITEMS] ORDER BY [ITEM_CODE]")
        End Using
        For Each Item As DataRow In Items.Rows
            Dim Row As DataRow = Bal.NewRow()
            For Each Col As DataColumn In Bal.Columns
                ' Stored integer columns start at 0 so that the additions at the end of the loop
                ' can read them. CInt of a DBNull would throw. Expression and auto-increment
                ' columns are left alone.
                If Col.Expression = "" AndAlso Not Col.AutoIncrement AndAlso Col.DataType Is GetType(Integer) Then Row(Col) = 0
            Next
            Row("WHNO") = InWHNO
            Row("ITEM_YEAR") = InYear
            Row("ITEM_NO") = Item("ITEM_NO")
            Row("ITEM_CODE") = Item("ITEM_CODE")
            Row("ITEM_NAME") = Item("ITEM_NAME")
            Bal.Rows.Add(Row)
            ' Maps each item number to its row, so each movement finds its row without a search.
            Rows(CInt(Item("ITEM_NO"))) = Row
        Next
        ' Movements come from every year up to InYear. Deleted POS lines are filtered out. When
        ' InWHNO is -1, StockMoves returns every warehouse, and all of them add into the same
        ' rows.
        For Each Move As DataRow In StockMoves(InWHNO, -1).Select("DELETED = False AND INV_YEAR <= " & InYear)
            Dim Row As DataRow = Nothing
            ' Movements of items that are not in the item master are skipped.
            If Not Rows.TryGetValue(CInt(Move("ITEM_NO")), Row) Then Continue For
            Dim Qty As Integer = CInt(Move("QTY"))
            Dim Type As String = CStr(Move("TRAN_TYPE"))
            Dim Col As String
            ' Any earlier year adds the signed quantity to OPEN_QTY. For example, +10 received and
            ' -4 delivered last year give an opening of 6.
            If CInt(Move("INV_YEAR")) < InYear Then
                Col = "OPEN_QTY"
            ElseIf Type = "AJ" Then
                Col = "AJ_QTY_"
            ElseIf Qty > 0 Then
                ' Positive movements: a negative delivery (RI) or a negative sale (SL) lands in
                ' RI, while receivings and distribution into this warehouse land in RC.
                Col = If(Type = "RI" OrElse Type = "SL", "RI_QTY_", "RC_QTY_")
            Else
                ' Negative movements are stored as positive amounts, in RO for negative receivings
                ' and in DO for everything else, including POS sales and distribution out. A zero
                ' quantity also reaches this branch and adds 0 to DO.
                Col = If(Type = "RO", "RO_QTY_", "DO_QTY_")
                Qty = -Qty
            End If
            ' The month is clamped to 1 through 12 and given two digits. For example, a DO
            ' movement of -5 in month 3 adds 5 to DO_QTY_03, and a month of 0 is counted as 01.
            If Col <> "OPEN_QTY" Then Col &= Math.Min(Math.Max(CInt(Move("INV_MONTH")), 1), 12).ToString("00")
            Row(Col) = CInt(Row(Col)) + Qty
        Next
        ' The rows are marked unchanged, since they are computed for display and not for saving.
        Bal.AcceptChanges()
    End Sub

    ''' <summary>
    ''' The stock movements of the inventory year InYear, one row per document line. FmInvHistory
    ''' passes the warehouse second, FmInvTotal third (with the item fourth); -1 means all.
    ''' QTY is the change of stock: positive in, negative out.
    ''' </summary>
    Public Sub LoadInvSummaryDataset_His(ByVal InYear As Integer, ByVal InWHNO As Integer, ByVal InWHNO2 As Integer, ByVal InItemNo As Integer) Implements IZalnoTia.LoadInvSummaryDataset_His
        Dim History As GarvoZaSummaryDataset.TRN_ITMHISTORYDataTable = GetInvSummaryDataset().TRN_ITMHISTORY
        History.Clear()
        ' The warehouse is InWHNO unless it is -1, in which case InWHNO2 is used. Only the given
        ' year is kept, sorted by date, type and code. Unlike the balance, deleted POS lines are
        ' not filtered out.
        For Each Move As DataRow In StockMoves(If(InWHNO <> -1, InWHNO, InWHNO2), InItemNo).Select("INV_YEAR = " & InYear, "TRAN_DATE, TRAN_TYPE, TRAN_CODE")
            ' ImportRow copies each movement into the cached history table, keeping its DELETED
            ' flag.
            History.ImportRow(Move)
        Next
        History.AcceptChanges()
    End Sub

    Public Function GetInvSummaryDataset() As GarvoZaSummaryDataset Implements IZalnoTia.GetInvSummaryDataset
        ' Lazily created and shared by the balance and history loads.
        If m_GarvoZaSummaryDataset Is Nothing Then m_GarvoZaSummaryDataset = New GarvoZaSummaryDataset
        Return m_GarvoZaSummaryDataset
    End Function

#End Region

#Region "Helpers"

    ''' <summary>
    ''' Every stock movement of the warehouse InWHNO and the item InItemNo (-1 = all), as history
    ''' rows with QTY as the change of stock: receiving lines (RC, or RO when negative), delivery
    ''' lines (DO, or RI when negative), adjustment lines (AJ), POS sale lines (SL, DELETED when the
    ''' receipt or line is) and distribution lines (DTO, out of the source and into each target).
    ''' Documents give their inventory year and month; POS sales the fiscal period of their date.
    ''' </summary>
    Private Shared Function StockMoves(ByVal InWHNO As Integer, ByVal InItemNo As Integer) As GarvoZaSummaryDataset.TRN_ITMHISTORYDataTable
        ' A fresh table is built on every call, so the cached summary dataset is never touched
        ' here.
        Dim Moves As New GarvoZaSummaryDataset.TRN_ITMHISTORYDataTable
        Dim Items As New Dictionary(Of Integer, DataRow)
        Using Conn As SqlConnection = ServerDB.OpenConnection()
            ' The company's first fiscal month. It converts POS sale dates into an inventory year
            ' and month.
            Dim StartMonth As Integer = CInt(ServerDB.CompanyValue(Conn, Nothing, "START_MONTH"))
            For Each Item As DataRow In ServerDB.QueryTable(Conn, Nothing, "SELECT [ITEM_NO], [ITEM_CODE], [ITEM_NAME] FROM [MST_ITEMS]").Rows
                ' The item lookup used to put codes and names on each movement.
                Items(CInt(Item("ITEM_NO"))) = Item
            Next
            Dim AddMove = Sub(WHNO As Object, ItemNo As Object, Type As String, TranNo As Object, Code As Object, Desc As Object, TranDate As Object,
                              Qty As Integer, Year As Object, Month As Object, Deleted As Boolean)
                              Dim Row As DataRow = Moves.NewRow()
                              Dim Item As DataRow = Nothing
                              ' If the item is not in the master, ITEM_CODE and ITEM_NAME stay
                              ' unset on the movement.
                              If Items.TryGetValue(CInt(ItemNo), Item) Then
                                  Row("ITEM_CODE") = Item("ITEM_CODE")
                                  Row("ITEM_NAME") = Item("ITEM_NAME")
                              End If
                              Row("WHNO") = WHNO : Row("ITEM_NO") = ItemNo : Row("TRAN_TYPE") = Type : Row("TRAN_NO") = TranNo
                              Row("TRAN_CODE") = Code : Row("TRAN_DESC") = Desc : Row("TRAN_DATE") = TranDate : Row("QTY") = Qty
                              Row("INV_YEAR") = Year : Row("INV_MONTH") = Month : Row("DELETED") = Deleted
                              Moves.Rows.Add(Row)
                          End Sub
            ' Each array lists the type for a positive stored QTY, the type for a negative one,
            ' the header table, the line table and the key column.
            For Each Doc As String() In {New String() {"RC", "RO", "TRN_RC", "TRN_RCD", "RCNO"}, New String() {"DO", "RI", "TRN_DO", "TRN_DOD", "DONO"},
                                         New String() {"AJ", "AJ", "TRN_AJ", "TRN_AJD", "AJNO"}}
                ' The warehouse comes from the line. ACC_YEAR and ACC_MONTH are stored as the
                ' inventory year and month. The -1 tests let one query serve both the filtered
                ' case and the all case.
                For Each L As DataRow In ServerDB.QueryTable(Conn, Nothing,
                        "SELECT d.[WHNO], d.[ITEM_NO], h.[" & Doc(4) & "] AS TRAN_NO, h.[TRAN_CODE], h.[MEMO], h.[TRAN_DATE], d.[QTY], h.[ACC_YEAR], h.[ACC_MONTH] " &
                        "FROM [" & Doc(3) & "] d INNER JOIN [" & Doc(2) & "] h ON h.[" & Doc(4) & "] = d.[" & Doc(4) & "] " &
                        "WHERE (@WHNO = -1 OR d.[WHNO] = @WHNO) AND (@ITEM_NO = -1 OR d.[ITEM_NO] = @ITEM_NO)", "@WHNO", InWHNO, "@ITEM_NO", InItemNo).Rows
                    Dim Qty As Integer = CInt(L("QTY"))
                    ' The type follows the sign as stored, while the movement's quantity follows
                    ' the stock. A delivery line of 4 becomes DO -4, a delivery line of -2 becomes
                    ' RI +2, and a receiving line of -3 becomes RO -3.
                    AddMove(L("WHNO"), L("ITEM_NO"), If(Qty < 0, Doc(1), Doc(0)), L("TRAN_NO"), L("TRAN_CODE"), L("MEMO"), L("TRAN_DATE"),
                            If(Doc(0) = "DO", -Qty, Qty), L("ACC_YEAR"), L("ACC_MONTH"), False)
                Next
            Next
            ' For POS sales, the warehouse comes from the receipt header, and the receipt number
            ' (RCPNO) stands as the code, with no TRAN_NO.
            For Each L As DataRow In ServerDB.QueryTable(Conn, Nothing,
                    "SELECT h.[WHNO], d.[ITEMNO], h.[RCPNO], h.[MEMO], h.[TRAN_DATE], d.[QTY], h.[IS_DELETED], d.[IS_DELETED] AS LINE_DELETED " &
                    "FROM [TRN_POSD] d INNER JOIN [TRN_POS] h ON h.[POSNO] = d.[POSNO] " &
                    "WHERE (@WHNO = -1 OR h.[WHNO] = @WHNO) AND (@ITEM_NO = -1 OR d.[ITEMNO] = @ITEM_NO)", "@WHNO", InWHNO, "@ITEM_NO", InItemNo).Rows
                Dim TranDate As Date = CDate(L("TRAN_DATE"))
                ' The sale quantity is negated. With START_MONTH 4, a February 2024 sale falls in
                ' year 2023, month (2-4+12) Mod 12 + 1 = 11, while an April sale is month 1 of its
                ' own year. The line is marked deleted if either the receipt or the line is.
                AddMove(L("WHNO"), L("ITEMNO"), "SL", DBNull.Value, CStr(L("RCPNO")), L("MEMO"), TranDate, -CInt(L("QTY")),
                        If(TranDate.Month >= StartMonth, TranDate.Year, TranDate.Year - 1), (TranDate.Month - StartMonth + 12) Mod 12 + 1,
                        CBool(L("IS_DELETED")) OrElse CBool(L("LINE_DELETED")))
            Next
            ' The join gives one row per line and target warehouse. The warehouse filter keeps a
            ' row when either the source or that target matches.
            For Each L As DataRow In ServerDB.QueryTable(Conn, Nothing,
                    "SELECT h.[WHNO], w.[WHNO] AS TO_WHNO, d.[ITEM_NO], h.[DTONO], h.[TRAN_CODE], h.[MEMO], h.[TRAN_DATE], d.[QTY], h.[ACC_YEAR], h.[ACC_MONTH] " &
                    "FROM [TRN_DTOD] d INNER JOIN [TRN_DTO] h ON h.[DTONO] = d.[DTONO] INNER JOIN [TRN_DTOWH] w ON w.[DTONO] = d.[DTONO] " &
                    "WHERE (@WHNO = -1 OR h.[WHNO] = @WHNO OR w.[WHNO] = @WHNO) AND (@ITEM_NO = -1 OR d.[ITEM_NO] = @ITEM_NO)", "@WHNO", InWHNO, "@ITEM_NO", InItemNo).Rows
                For Each WH As String In {"WHNO", "TO_WHNO"}
                    ' With a warehouse given, only the matching side is emitted: -QTY when it is
                    ' the source and +QTY when it is the target. With -1, both sides are emitted
                    ' for each row, so the source's out is added once per target row.
                    If InWHNO = -1 OrElse CInt(L(WH)) = InWHNO Then
                        AddMove(L(WH), L("ITEM_NO"), "DTO", L("DTONO"), L("TRAN_CODE"), L("MEMO"), L("TRAN_DATE"),
                                If(WH = "WHNO", -1, 1) * CInt(L("QTY")), L("ACC_YEAR"), L("ACC_MONTH"), False)
                    End If
                Next
            Next
        End Using
        Return Moves
    End Function

    ''' <summary>
    ''' True when one of the queries finds a row. Each part of InTablesWhere (split on ";") is
    ''' "[TABLE] WHERE ..." with the parameters of args.
    ''' </summary>
    Private Shared Function InUse(ByVal InTablesWhere As String, ByVal ParamArray args() As Object) As Boolean
        ' All parts share this one connection and run outside any transaction.
        Using Conn As SqlConnection = ServerDB.OpenConnection()
            For Each Part As String In InTablesWhere.Split(";"c)
                ' Every part receives the same args, so every part must use only the parameter
                ' names passed. The first count above zero returns True without running the
                ' remaining parts.
                If CInt(ServerDB.Scalar(Conn, Nothing, "SELECT COUNT(*) FROM " & Part, args)) > 0 Then Return True
            Next
        End Using
        Return False
    End Function

    ''' <summary>The document numbers (InKey) that the pending rows of the header and line tables touch.</summary>
    Private Shared Function ChangedKeys(ByVal InKey As String, ByVal ParamArray tables() As DataTable) As List(Of Integer)
        Dim Keys As New List(Of Integer)
        For Each Table As DataTable In tables
            For Each Row As DataRow In Table.Rows
                ' Added and modified rows give their current key. Deleted and modified rows give
                ' their original key, so a document renumbered from 7 to 9 yields both 7 and 9.
                If Row.RowState = DataRowState.Added OrElse Row.RowState = DataRowState.Modified Then Keys.Add(CInt(Row(InKey)))
                If Row.RowState = DataRowState.Deleted OrElse Row.RowState = DataRowState.Modified Then Keys.Add(CInt(Row(InKey, DataRowVersion.Original)))
            Next
        Next
        ' Distinct removes duplicates, so a document touched by both header and lines is reposted
        ' only once.
        Return Keys.Distinct().ToList()
    End Function

    ''' <summary>
    ''' Takes back what each document of InKeys posted and, when it still exists, posts it again:
    ''' per line QTY * COST debited to DR_ACC and credited to CR_ACC (or to InCreditAcc when the
    ''' lines name none), summed per account.
    ''' </summary>
    Private Shared Sub Repost(ByVal Conn As SqlConnection, ByVal Tran As SqlTransaction, ByVal InTranType As String, ByVal InHeader As String,
                              ByVal InKey As String, ByVal InKeys As List(Of Integer), ByVal InCreditAcc As Object, ByVal InLinesSql As String)
        For Each No As Integer In InKeys
            ' Whatever the document posted before is reversed first, for every key. A deleted
            ' document is therefore left with its postings reversed and nothing posted again.
            ServerDB.ReverseLedger(Conn, Tran, InTranType, No)
            Dim Head As DataTable = ServerDB.QueryTable(Conn, Tran, "SELECT [TRAN_CODE], [TRAN_DATE], [MEMO] FROM [" & InHeader & "] WHERE [" & InKey & "] = @NO", "@NO", No)
            ' If no header is found, the document no longer exists, so nothing is reposted after
            ' the reversal.
            If Head.Rows.Count = 0 Then Continue For
            Dim Code As String = CStr(Head.Rows(0)("TRAN_CODE"))
            Dim Totals As New Dictionary(Of String, Decimal)
            For Each Line As DataRow In ServerDB.QueryTable(Conn, Tran, InLinesSql, "@NO", No).Rows
                ' A null COST counts as 0, so such a line adds 0 to its accounts, though its
                ' accounts must still be present.
                Dim Amount As Decimal = CDec(Line("QTY")) * If(IsDBNull(Line("COST")), 0D, CDec(Line("COST")))
                AddToAccount(Totals, Line("DR_ACC"), Amount, InTranType, Code)
                ' The same amount is added as a debit (positive) and as a credit (negative), so
                ' each document's totals sum to zero. If DR_ACC and CR_ACC are the same account,
                ' they net to 0 for it.
                AddToAccount(Totals, If(Line.Table.Columns.Contains("CR_ACC"), Line("CR_ACC"), InCreditAcc), -Amount, InTranType, Code)
            Next
            ' Postings start only after every line has been summed. A missing account on any line
            ' throws before this document posts anything, while its reversal has already run in
            ' the same transaction.
            For Each Acc As KeyValuePair(Of String, Decimal) In Totals
                ' One ledger entry is made per account with its net amount. A null MEMO becomes
                ' Nothing through TryCast.
                ServerDB.PostLedger(Conn, Tran, InTranType, Code, No, CDate(Head.Rows(0)("TRAN_DATE")), Acc.Key, Acc.Value, TryCast(Head.Rows(0)("MEMO"), String))
            Next
        Next
    End Sub

    Private Shared Sub AddToAccount(ByVal Totals As Dictionary(Of String, Decimal), ByVal InAcc As Object, ByVal InAmount As Decimal, ByVal InTranType As String, ByVal InCode As String)
        Dim Acc As String = If(IsDBNull(InAcc), "", CStr(InAcc))
        ' The message names the document type and code, so the user can tell which document lacks
        ' an account.
        If Acc = "" Then Throw New ApplicationException(InTranType & " " & InCode & ": an account to post to is missing (item INV_ACC/COGS_ACC or company ACC_AP).")
        Dim Sum As Decimal = 0
        ' TryGetValue leaves Sum at 0 for an account seen for the first time, so the first amount
        ' starts its total.
        Totals.TryGetValue(Acc, Sum)
        Totals(Acc) = Sum + InAmount
    End Sub

#End Region

End Class
