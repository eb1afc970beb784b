' Dialog for entering a reference number through TRN_POSPAYBindingSource. Focus starts in
' REFNOTextBox, text longer than 25 characters is rejected during validation, and OK commits the
' pending edit before closing with DialogResult.OK.
Imports System.ComponentModel
Public Class FmRefNoDlg

    Private Sub FmRefNoDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        REFNOTextBox.Select()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        TRN_POSPAYBindingSource.EndEdit()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub REFNOTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles REFNOTextBox.Validating
        If REFNOTextBox.Text.Length > 25 Then
            ' Setting e.Cancel keeps focus in the text box until the text is 25 characters or
            ' fewer.
            MsgBox("Ref. No cannot exceed [25] chars !") : e.Cancel = True
        End If
    End Sub
End Class
