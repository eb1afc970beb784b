''' <summary>
''' The application server as the screens and the POS see it (their SystemManager). LoadX fills
''' the server's copy of a dataset, GetX returns that copy, SaveX writes the Added, Modified and
''' Deleted rows of the dataset sent and throws when it fails; CheckX answers whether a record is
''' in use or taken. Datasets travel ByVal.
''' </summary>
Public Interface IZalnoTia
    ' --- system
    Sub SetConnectionStr(ByVal InDBName As String)
    Function GetCompsDBs() As CompsDBs
    Sub CloseScriptEngineDatabase()
    Function GetKey(ByVal InKeyName As String) As Integer
    ''' <summary>
    ''' FmSecurity's SystemManager setter catches a SocketException from this load and shows a
    ''' message, so an unreachable server leaves the screen open with nothing loaded; any other
    ''' error is rethrown to the caller.
    ''' </summary>
    Sub LoadCSSystemDBDataset()
    ''' <summary>
    ''' FmSecurity binds its forms and roles lists to the dataset returned here. After each save it
    ''' loads and binds again, then puts the roles list back at the position it had before the save.
    ''' </summary>
    Function GetCSSystemDBDataset() As CSSystemDBDataset
    ''' <summary>
    ''' Before this call FmSecurity ends the edits of all three binding sources, so cells still
    ''' being edited go into the rows sent. It refuses the save if any current user row has a null
    ''' or blank USERID. Cancel sends nothing: FmSecurity rejects the local changes instead.
    ''' </summary>
    Sub SaveCSSystemDBDataset(ByVal InDataset As CSSystemDBDataset)

    ' --- payables
    Sub LoadCSAccPayableDataset()
    Sub LoadCSAPInvDataset(ByVal InStartDate As Date, ByVal InEndDate As Date)
    ''' <summary>
    ''' Both LoadCSAccPayableDataset and LoadCSAPInvDataset fill this dataset. The dated load takes
    ''' a range, and the undated one takes none.
    ''' </summary>
    Function GetCSAccPayableDataset() As CSAccPayableDataset
    ''' <summary>
    ''' This takes the same CSAccPayableDataset type as SaveCSAPInvDataset, so the choice of method,
    ''' not the argument type, decides which tables are written.
    ''' </summary>
    Sub SaveCSAccPayableMasterDataset(ByVal InDataset As CSAccPayableDataset)
    Sub SaveCSAPInvDataset(ByVal InDataset As CSAccPayableDataset)
    Function CheckAPTranExistsByVendor(ByVal InVendorCode As String) As Boolean
    Function CheckAPPaymentExists(ByVal InAPINVNO As Integer) As Boolean
    Function CheckAPInvExists(ByVal InInvoiceNo As String, ByVal InAPINVNO As Integer) As Boolean
    Sub LoadCSAPChequeDataset(ByVal InStartDate As Date, ByVal InEndDate As Date)
    Function GetCSAPChequeDataset() As CSAPChequeDataset
    Sub SaveCSAPChequeDataset(ByVal InDataset As CSAPChequeDataset)

    ' --- receivables
    Sub LoadCSAccReceivable(ByVal InStartDate As Date, ByVal InEndDate As Date)
    Function GetCSAccReceivableDataset() As CSAccReceivableDataset
    Sub SaveCSAccReceivable(ByVal InDataset As CSAccReceivableDataset)
    Function CheckARPaymentExists(ByVal InARINVNO As Integer) As Boolean
    Function CheckARInvExists(ByVal InInvoiceNo As String, ByVal InARINVNO As Integer) As Boolean
    Sub LoadCSARChequeDataset(ByVal InStartDate As Date, ByVal InEndDate As Date)
    Function GetCSARChequeDataset() As CSARChequeDataset
    Sub SaveCSARChequeDataset(ByVal InDataset As CSARChequeDataset)
    Sub LoadCSAccReporting_InvoiceWithTax(ByVal InStartDate As Date, ByVal InEndDate As Date)
    ''' <summary>
    ''' LoadCSAccReporting_InvoiceWithTax is the only load declared for this dataset.
    ''' </summary>
    Function GetCSAccReporting() As CSAccReporting
    Sub LoadCSMasterDataset()
    ''' <summary>
    ''' Each master load below (customer types, customers, salesmen, taxes) fills the
    ''' CSMasterDataset type returned here. Each of their saves takes that type too.
    ''' </summary>
    Function GetCSMasterDataset() As CSMasterDataset
    Sub LoadCSCustTypeMaster()
    Sub SaveCSCustTypeMaster(ByVal InDataset As CSMasterDataset)
    Function CheckCustTypeExists(ByVal InCustTypeCode As String) As Boolean
    Sub LoadCSCustomerMaster()
    Sub SaveCSCustomerMaster(ByVal InDataset As CSMasterDataset)
    Function CheckARTranExistsByCustomer(ByVal InCustomerCode As String) As Boolean
    Function CheckARTranExistsByTax(ByVal InTaxCode As String) As Boolean
    Sub LoadCSSalesManMaster()
    Sub SaveCSSalesManMaster(ByVal InDataset As CSMasterDataset)
    Function CheckSalesManExists(ByVal InSalesCode As String) As Boolean
    Sub LoadCSTaxMaster()
    Sub SaveCSTaxMaster(ByVal InDataset As CSMasterDataset)
    Function CheckTaxExists(ByVal InTaxCode As String) As Boolean

    ' --- inventory
    Sub LoadGarvoZaItemDataset()
    Function GetGarvoZaItemDataset() As GarvoZaItemDataset
    Sub LoadGarvoZaDataset()
    ''' <summary>
    ''' The item, item group and class loads all work on CSAccInvDataset, the type returned here,
    ''' and their saves take it as well.
    ''' </summary>
    Function GetGarvoZaDataset() As CSAccInvDataset
    Sub SaveGarvoZaDataset(ByVal InDataset As CSAccInvDataset)
    Sub LoadGarvoZaDataset_ItmGrp()
    Sub SaveGarvoZaDataset_ItmGrp(ByVal InDataset As CSAccInvDataset)
    Sub LoadGarvoZaDataset_Class()
    Sub SaveGarvoZaDatset_Class(ByVal InDataset As CSAccInvDataset)
    Function CheckItemExists(ByVal InItemNo As Integer) As Boolean
    Function CheckItemExistsByColor(ByVal InColorCode As String) As Boolean
    Function CheckItemExistsBySize(ByVal InSizeCode As String) As Boolean
    Function CheckItemExistsByItmGrp(ByVal InItmGrpCode As String) As Boolean
    Function CheckItmHistoryExistsByWarehouse(ByVal InWHNO As Integer) As Boolean
    Sub LoadGarvoZaAJDataset(ByVal InStartDate As Date, ByVal InEndDate As Date)
    Function GetGarvoZaAJDataset() As GarvoZaAJDataset
    Sub SaveGarvoZaAJDataset(ByVal InDataset As GarvoZaAJDataset)
    Function CheckAJExists(ByVal InTranCode As String, ByVal InAJNO As Integer) As Boolean
    Sub LoadGarvoZaDODataset(ByVal InStartDate As Date, ByVal InEndDate As Date)
    Function GetGarvoZaDODataset() As GarvoZaDODataset
    Sub SaveGarvoZaDODataset(ByVal InDataset As GarvoZaDODataset)
    Function CheckDOExists(ByVal InTranCode As String, ByVal InDONO As Integer) As Boolean
    Sub LoadGarvoZaRcvDataset(ByVal InStartDate As Date, ByVal InEndDate As Date)
    Function GetGarvoZaRcvDataset() As GarvoZaRcvDataset
    Sub SaveGarvoZaRcvDataset(ByVal InDataset As GarvoZaRcvDataset)
    Function CheckRCExists(ByVal InTranCode As String, ByVal InRCNO As Integer) As Boolean
    Sub LoadInvReport_AJ(ByVal InStartDate As Date, ByVal InEndDate As Date)
    Sub LoadInvReport_DO(ByVal InStartDate As Date, ByVal InEndDate As Date)
    Sub LoadInvReport_PrintDO(ByVal InDONO As Integer)
    Sub LoadInvReport_RC(ByVal InStartDate As Date, ByVal InEndDate As Date)
    ''' <summary>
    ''' All four LoadInvReport methods fill this one report dataset. Only the PrintDO load selects
    ''' by a single DONO instead of a date range.
    ''' </summary>
    Function GetInvReport() As GarvoZaReport
    Sub LoadInvSummaryDataset_WH()
    Sub LoadInvSummaryDataset_Bal(ByVal InYear As Integer, ByVal InWHNO As Integer)
    Sub LoadInvSummaryDataset_His(ByVal InYear As Integer, ByVal InWHNO As Integer, ByVal InWHNO2 As Integer, ByVal InItemNo As Integer)
    ''' <summary>
    ''' The warehouse, balance and history loads share this dataset. The history load takes two
    ''' warehouse numbers and one item number.
    ''' </summary>
    Function GetInvSummaryDataset() As GarvoZaSummaryDataset

    ' --- POS
    Sub LoadGALNODEXDataset(ByVal InStartDate As Date, ByVal InEndDate As Date)
    ''' <summary>
    ''' The dated load and the warehouse, daily sales, by-item and by-tender loads all share this
    ''' dataset type.
    ''' </summary>
    Function GetGALNODEXDataset() As GALNODEXDataset
    Sub SaveGALNODEXDataset(ByVal InDataset As GALNODEXDataset)
    Sub LoadGALNODEXDataset_Warehouse()
    Sub LoadGALNODEXDataset_DailySales(ByVal InFrWHNO As Integer, ByVal InToWHNO As Integer, ByVal InFrDate As Date, ByVal InToDate As Date)
    Sub LoadGALNODEXDataset_DailySalesByItem(ByVal InWHNO As Integer, ByVal InFrDate As Date, ByVal InToDate As Date)
    Sub LoadGALNODEXDataset_DailySalesByTender(ByVal InWHNO As Integer, ByVal InFrDate As Date, ByVal InToDate As Date)
    Sub LoadGALNODEXMasterDataset_POSSet()
    Sub LoadGALNODEXMasterDataset_POSUser()
    ''' <summary>
    ''' Both the POS settings load and the POS user load fill this one dataset type.
    ''' </summary>
    Function GetGALNODEXMasterDataset() As GALNODEXMasterDataset
    Sub SaveGALNODEXMasterDataset(ByVal InDataset As GALNODEXMasterDataset)
    Function CheckPOSDataExists(ByVal InPOSUSERNO As Integer) As Boolean
    Sub LoadGALNODEXPromoDataset()
    Function GetGALNODEXPromoDataset() As GALNODEXPromoDataset
    Sub SaveGALNODEXPromoDataset(ByVal InDataset As GALNODEXPromoDataset)
    Sub LoadCSPOSDTODataset(ByVal InStartDate As Date, ByVal InEndDate As Date)
    Function GetCSPOSDTODataset() As CSPOSDTODataset
    Sub SaveCSPOSDTODataset(ByVal InDataset As CSPOSDTODataset)
    Function CheckDTOExists(ByVal InTranCode As String, ByVal InDTONO As Integer) As Boolean
    Sub LoadCSPOSPOSTDataset(ByVal InStartDate As Date, ByVal InEndDate As Date)
    Function GetCSPOSPOSTDataset() As CSPOSPOSTDataset
    ''' <summary>
    ''' Unlike the other Get methods, this one takes its own date and warehouse ranges and returns a
    ''' dataset directly. No separate load comes before it.
    ''' </summary>
    Function GetCSPOSPOSTWHSummary(ByVal InFrDate As Date, ByVal InToDate As Date, ByVal InFrWHNO As Integer, ByVal InToWHNO As Integer) As CSPOSPOSTDataset
    Sub SaveCSPOSPOSTDataset(ByVal InDataset As CSPOSPOSTDataset)

    ' --- general ledger
    Sub LoadCSSummaryDataset(ByVal InFrYear As Integer, ByVal InToYear As Integer)
    Function GetCSSummaryDataset() As CSSummaryDataset
    Sub LoadCSAccRptDataset()
    Function GetCSAccRptDataset() As CSAccRptDataset
    Sub SaveCSAccRptDataset(ByVal InDataset As CSAccRptDataset)
    Sub LoadCSBudgetDataset(ByVal InAccYear As Integer)
    Function GetCSBudgetDataset() As CSBudgetDataset
    Sub SaveCSBudgetDataset(ByVal InDataset As CSBudgetDataset)
    Sub LoadCSReconDataset(ByVal InStartDate As Date, ByVal InEndDate As Date, ByVal InAccYear As Integer)
    Function GetCSReconDataset() As CSReconDataSet
    Sub SaveCSReconDataset(ByVal InDataset As CSReconDataSet)
    ''' <summary>
    ''' Unlike the Load subs, this returns the table itself. In the ledger, ACC_YEAR and ACC_PERIOD
    ''' are fiscal values, as PostLedger derives them from START_MONTH. With START_MONTH 4, a
    ''' posting dated March 2020 gets year 2019 and period (3 - 4 + 12) Mod 12 + 1 = 12.
    ''' TRN_ACCPERIOD keeps one row per year and account, with that period's total in ACC_PERIOD12.
    ''' </summary>
    Function LoadCSReconACCPeriod(ByVal InAccYear As Integer, ByVal InAccMonth As Integer, ByVal InAccCode As String) As CSReconDataSet.TRN_ACCPERIODDataTable
    ''' <summary>
    ''' This returns the TRN_ACCHISTORY rows directly, one per posted amount. Debits are positive
    ''' and credits negative, and each row carries its TRANTYPE, TRAN_NO and fiscal year and period.
    ''' </summary>
    Function LoadCSReconHistory(ByVal InAccYear As Integer, ByVal InAccMonth As Integer, ByVal InAccCode As String) As CSReconDataSet.TRN_ACCHISTORYDataTable
    Sub LoadCSGLDataset(ByVal InStartDate As Date, ByVal InEndDate As Date)
    Function GetCSGLDataset() As CSGLDataset
    Sub SaveCSGLDataset(ByVal InDataset As CSGLDataset)
    ''' <summary>
    ''' This takes the same CSMasterDataset type that the customer-type, customer, salesman and tax
    ''' saves take.
    ''' </summary>
    Sub SaveCSMasterDataset(ByVal InDataset As CSMasterDataset)
    Function CheckCurrencyExists(ByVal InCurrCode As String) As Boolean
    Function CheckAccountExists(ByVal InAccCode As String) As Boolean
    Function CheckBankExists(ByVal InBankNo As Integer) As Boolean
End Interface
