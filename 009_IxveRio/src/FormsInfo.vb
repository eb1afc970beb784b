''' <summary>
''' Registers the general ledger screens with the host, each with a title and icon.
''' </summary>
Public Class FormsInfo
    Inherits ZalnoTia.FormsInfoDef

    ''' <summary>
    ''' The second argument of each entry is the "Assembly.Class" name. FmMain.RegisterForms adds an
    ''' MST_FORMS row for each name the table lacks. GetRights and OpenScreen match it ignoring
    ''' case.
    ''' </summary>
    Sub New()
        AddForm("Currency Setting", "IxveRio.FmCurrency", GetType(FmCurrency), My.Resources.currency_setting1)
        AddForm("Account Setting", "IxveRio.FmAccount", GetType(FmAccount), My.Resources.account_setting1)
        AddForm("Bank Setting", "IxveRio.FmBank", GetType(FmBank), My.Resources.bank_setting1)
        ' A user sees a screen only when their role has an MST_ROLEFORM row for it. The
        ' administrator sees every screen.
        AddForm("General Journal", "IxveRio.FmGL", GetType(FmGL), My.Resources.general_ledger1)
        AddForm("Yearly Budget", "IxveRio.FmBudget", GetType(FmBudget), My.Resources.yearly_budget1)
        AddForm("Bank Reconciliation", "IxveRio.FmRecon", GetType(FmRecon), My.Resources.bank_reconcition1)
        AddForm("Financial Report Template", "IxveRio.FmAccReportTemp", GetType(FmAccReportTemp), My.Resources.finacail_repot_template1)
        AddForm("Account Period Total", "IxveRio.FmAccPeriodTotal", GetType(FmAccPeriodTotal), My.Resources.accout_period_total1)
        AddForm("Account History", "IxveRio.FmAccHistory", GetType(FmAccHistory), My.Resources.accout_history1)
    End Sub
End Class
