Option Explicit On
Option Strict On
Partial Class CSAccSimpleFinanceRptDataset
    Partial Class SIMPLEFINANCERPTDataTable

    End Class

End Class
