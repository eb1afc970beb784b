''' <summary>
''' Picks an account for an invoice line: the caller fills AlviNorDataset, binds the two lists and
''' filters the accounts, SearchText moves to the first account whose code starts with the text
''' typed in the cell, and OK returns the current account in ACC_CODE ("" when none).
''' </summary>
Public Class FmAccountDlg
    Public ACC_CODE As String = ""

    Public Sub SearchText(ByVal InText As String)
        For i As Integer = 0 To MST_ACCOUNTBindingSource.Count - 1
            If CStr(CType(MST_ACCOUNTBindingSource(i), DataRowView)("ACC_CODE")).StartsWith(InText, StringComparison.OrdinalIgnoreCase) Then
                MST_ACCOUNTBindingSource.Position = i
                Exit For
            End If
        Next
    End Sub

    Private Sub MST_ACCOUNTDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MST_ACCOUNTDataGridView.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            e.Handled = True
            OK_Button_Click(Me, Nothing)
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If MST_ACCOUNTBindingSource.Current IsNot Nothing Then
            ACC_CODE = CStr(CType(MST_ACCOUNTBindingSource.Current, DataRowView)("ACC_CODE"))
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
