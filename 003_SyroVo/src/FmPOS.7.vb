Partial Public Class FmPOS
    Inherits System.Windows.Forms.Form

    Dim RefreshPending As Boolean = False

    ''' <summary>
    ''' Mono shows a change of the current receipt, line or payment only when the lists are reset,
    ''' and a grid finds its columns only when it is bound, so after a change the screen is bound
    ''' again once the handler that made it has finished. The current rows stay where they are.
    ''' </summary>
    Private Sub POS_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TRN_POSBindingSource.ListChanged, TRN_POSDBindingSource.ListChanged, TRN_POSPAYBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset OrElse RefreshPending OrElse Not IsHandleCreated Then Exit Sub
        RefreshPending = True
        BeginInvoke(New MethodInvoker(AddressOf RefreshScreen))
    End Sub

    Private Sub RefreshScreen()
        RefreshPending = False
        TRN_POSBindingSource.ResetBindings(False)
        TRN_POSDDataGridView.DataSource = Nothing
        TRN_POSDDataGridView.DataSource = TRN_POSDBindingSource
        TRN_POSPAYDataGridView.DataSource = Nothing
        TRN_POSPAYDataGridView.DataSource = TRN_POSPAYBindingSource
    End Sub

End Class
