''' <summary>
''' On construction, passes each of the module's six forms to the inherited AddForm with a display
''' caption, a type-name string, its runtime Type and an image resource.
''' </summary>
Public Class FormsInfo
    Inherits ZalnoTia.FormsInfoDef
    Sub New()
        ' Each name string repeats its GetType argument, so renaming a form class means updating
        ' both.
        MyBase.AddForm("Customer Type", "CSAccReceivable.FmCustType", GetType(CSAccReceivable.FmCustType), My.Resources.custormer_type1)
        MyBase.AddForm("Salesman", "CSAccReceivable.FmSalesman", GetType(CSAccReceivable.FmSalesman), My.Resources.salesman1)
        MyBase.AddForm("Tax Setup", "CSAccReceivable.FmTax", GetType(CSAccReceivable.FmTax), My.Resources.tax_setup1)
        MyBase.AddForm("Customer Setup", "CSAccReceivable.FmCustomer", GetType(CSAccReceivable.FmCustomer), My.Resources.custermer_setup1)
        MyBase.AddForm("Customer Invoice", "CSAccReceivable.FmARInv", GetType(CSAccReceivable.FmARInv), My.Resources.custermer_invoice1)
        MyBase.AddForm("Customer Payment", "CSAccReceivable.FmARCheque", GetType(CSAccReceivable.FmARCheque), My.Resources.custermer_payment1)
    End Sub

End Class
