Partial Public Class FmPOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mono shows a change of the current receipt, line or payment only when the lists are reset,
    ''' and a grid finds its columns only when it is bound, so the screen is bound again after each
    ''' key. The current receipt, line and payment stay where they are.
    ''' </summary>
    Private Sub txtPOSEdit_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPOSEdit.KeyUp
        TRN_POSBindingSource.ResetBindings(False)
        TRN_POSDDataGridView.DataSource = Nothing
        TRN_POSDDataGridView.DataSource = TRN_POSDBindingSource
        TRN_POSPAYDataGridView.DataSource = Nothing
        TRN_POSPAYDataGridView.DataSource = TRN_POSPAYBindingSource
    End Sub

End Class
