' Currency picker dialog that returns the chosen row of the bound currency grid. The OK button or
' Enter copies the row's code, rate and name into public fields and closes with DialogResult.OK,
' so callers read the fields after checking that result.
Imports ZalnoTia
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Globalization.DateTimeFormatInfo
Imports JalsaLia.Resources
Imports JalsaLia.CSLanguage

Public Class FmCurrencyDlg

    Public CurrCode As String
    Public CurrRate As Decimal
    Public CurrName As String


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim dr As DataRowView
        dr = MST_CURRENCYBindingSource.Current

        ' With no current row, the fields keep their old values and the dialog stays open.
        If Not dr Is Nothing Then
            CurrCode = dr("CURR_CODE")
            CurrRate = dr("CURR_RATE")
            CurrName = dr("CURR_NAME").ToString
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()

        End If

    End Sub

    Private Sub FmCurrencyDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Focusing the grid lets Enter reach its key handlers straight away.
        MST_CURRENCYDataGridView.Select()
    End Sub

    Private Sub MST_CURRENCYDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MST_CURRENCYDataGridView.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Enter confirms the current row, and suppressing the key keeps the grid from moving
            ' to the next row.
            OK_Button_Click(OK_Button, Nothing)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub MST_CURRENCYDataGridView_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles MST_CURRENCYDataGridView.PreviewKeyDown

        If e.KeyCode = Keys.Enter Then
            ' Marking Enter as an input key sends it to the grid's KeyDown.
            e.IsInputKey = True
        End If
    End Sub

    Private Sub MST_CURRENCYDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MST_CURRENCYDataGridView.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True ' Dont make a beep
        End If
    End Sub
End Class
