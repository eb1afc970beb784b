Option Strict Off
Partial Public Class GALNODEXPromoDataset
End Class
