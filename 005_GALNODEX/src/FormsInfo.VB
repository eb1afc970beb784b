Option Explicit On 
Option Strict On

Public Class FormsInfo
    Inherits ZalnoTia.FormsInfoDef
    Public Sub New()
        AddForm("Distribution Order", "GALNODEX.FmDTO", GetType(FmDTO), Nothing)
        AddForm("POS User Setting", "GALNODEX.FmPOSUser", GetType(FmPOSUser), Nothing)
        AddForm("Promotion Setting", "GALNODEX.FmPromo", GetType(FmPromo), Nothing)
        AddForm("POS Settings", "GALNODEX.FmPOSSetting", GetType(FmPOSSetting), Nothing)
        AddForm("POS Daily Sales", "GALNODEX.FmDailySales", GetType(FmDailySales), Nothing)
        AddForm("POS Item Sales", "GALNODEX.FmDailySalesByItem", GetType(FmDailySalesByItem), Nothing)
        AddForm("POS Tender Sales", "GALNODEX.FmDailySalesByTender", GetType(FmDailySalesByTender), Nothing)
        AddForm("POS Sales Posting", "GALNODEX.FmPOSTSL", GetType(FmPOSTSL), Nothing)
    End Sub
End Class
