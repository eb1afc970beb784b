''' <summary>
''' The designer binds the reconciliation and bank lists to the dataset's type. Mono then drops
''' their DataMember, so that pointing them at the loaded dataset would list its tables instead of
''' the rows (and fail on the year and month boxes); they are bound to the designer's dataset
''' instance with their tables from the start.
''' </summary>
Partial Class FmRecon

    Public Sub New()
        InitializeComponent()
        BindTable(TRN_RECONBindingSource, "TRN_RECON")
        BindTable(MSTBANKBindingSource, "MST_BANK")
    End Sub

    Private Sub BindTable(ByVal InList As BindingSource, ByVal InTable As String)
        InList.DataSource = Nothing
        InList.DataMember = InTable
        InList.DataSource = CSReconDataSet
    End Sub
End Class
