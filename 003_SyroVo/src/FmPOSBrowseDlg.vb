' Lets the user confirm a POS grid row with Enter, which closes the dialog with an OK result;
' focus starts on the grid.
Imports ZalnoTia.AlviNorDatabase
Imports ZalnoTia.CSStdDlg

Public Class FmPOSBrowseDlg

  Private Sub TRN_POSDataGridView_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles TRN_POSDataGridView.PreviewKeyDown
    If e.KeyCode = Keys.Enter Then
      ' Without this, Enter is handled as a dialog key and never reaches the KeyDown handler
      ' below.
      e.IsInputKey = True
    End If
  End Sub

  Private Sub TRN_POSDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TRN_POSDataGridView.KeyDown
    If e.KeyCode = Keys.Enter Then
      Me.DialogResult = Windows.Forms.DialogResult.OK
      Me.Close()
      ' Stops the grid's own Enter handling, which would move the current row down.
      e.SuppressKeyPress = True
      ' Mono's grid moves all the same; unbound, it leaves the chosen receipt current.
      TRN_POSDataGridView.DataSource = Nothing
    End If
  End Sub

  Private Sub FmPOSBrowseDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    TRN_POSDataGridView.Select()
  End Sub

End Class
