''' <summary>
''' The ledger's masters: currencies, accounts and banks (CSMasterDataset, loaded by
''' LoadCSMasterDataset), and whether one is in use, so that its screen refuses the delete and
''' locks its code.
''' </summary>
Partial Public Class ZalnoTiaServer

    ''' <summary>Saves the currencies, accounts and banks of InDataset (the other tables are left alone).</summary>
    Public Sub SaveCSMasterDataset(ByVal InDataset As CSMasterDataset) Implements IZalnoTia.SaveCSMasterDataset
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, InDataset.MST_CURRENCY, InDataset.MST_ACCOUNT, InDataset.MST_BANK))
    End Sub

    ''' <summary>True when the company, a vendor, a customer or a document uses the currency.</summary>
    Public Function CheckCurrencyExists(ByVal InCurrCode As String) As Boolean Implements IZalnoTia.CheckCurrencyExists
        Return InUse(String.Join(";", {"MST_COMPANY", "MST_VENDOR", "MST_CUSTOMER", "TRN_APINV", "TRN_ARINV", "TRN_CHEQUE", "TRN_ARCHEQUE", "TRN_GNLJNL"}.Select(Function(t) "[" & t & "] WHERE [CURR_CODE] = @CODE")), "@CODE", InCurrCode)
    End Function

    ''' <summary>
    ''' True when the account has ledger rows or document lines, or the company, a bank, a tax or
    ''' an item names it.
    ''' </summary>
    Public Function CheckAccountExists(ByVal InAccCode As String) As Boolean Implements IZalnoTia.CheckAccountExists
        Return InUse("[TRN_ACCHISTORY] WHERE [ACC_CODE] = @CODE;[TRN_APINVD] WHERE [ACC_CODE] = @CODE;[TRN_GNLJNLD] WHERE [ACC_CODE] = @CODE;" &
                     "[MST_BANK] WHERE [ACC_CODE] = @CODE;[MST_TAX] WHERE [TAX_ACC] = @CODE;[MST_ITEMS] WHERE [COGS_ACC] = @CODE OR [INV_ACC] = @CODE;" &
                     "[MST_COMPANY] WHERE @CODE IN ([ACC_AP], [ACC_APDISC], [ACC_AR], [ACC_ARDISC], [ACC_SALES])", "@CODE", InAccCode)
    End Function

    ''' <summary>True when a cheque, a customer payment or a reconciliation uses the bank.</summary>
    Public Function CheckBankExists(ByVal InBankNo As Integer) As Boolean Implements IZalnoTia.CheckBankExists
        Return InUse("[TRN_CHEQUE] WHERE [BANKNO] = @BANKNO;[TRN_ARCHEQUE] WHERE [BANKNO] = @BANKNO;[TRN_RECON] WHERE [BANKNO] = @BANKNO", "@BANKNO", InBankNo)
    End Function

End Class
