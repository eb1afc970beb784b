' Passes three forms to the inherited AddForm when constructed, each with a caption, a qualified
' type-name string, its matching Type and an icon resource.
Imports System.Windows.Forms
Imports ZalnoTia

Public Class FormsInfo
    Inherits FormsInfoDef

    Sub New()
        AddForm("Vendor Settings", "CSAccPayable.FmVendor", GetType(FmVendor), My.Resources.vendor_setting1)
        AddForm("Vendor Invoice", "CSAccPayable.FmAPInv", GetType(FmAPInv), My.Resources.vendor_invoice1)
        AddForm("Cheque Payment", "CSAccPayable.FmCheque", GetType(FmCheque), My.Resources.cheque_payment1)
    End Sub
End Class
