' Modal picker over a dataset's invoice table: the caller assigns Dataset, which binds the grid,
' then shows the dialog and, on an OK result, reads ARINVNO and PayAmt from the row that was
' current.
Imports ZalnoTia
Public Class FmSelARInvDlg
    Inherits ZalnoTia.CSStdDlg

    Public ARINVNO As Integer
    Public PayAmt As Decimal

    Public Overrides Property Dataset() As System.Data.DataSet
        Get
            Return MyBase.Dataset
        End Get
        Set(ByVal value As System.Data.DataSet)
            ' Each assignment rebinds the grid's binding source, so the caller must set Dataset
            ' before showing the form for rows to appear.
            CSARChequeDataset = value
            TRN_ARINVBindingSource.DataSource = CSARChequeDataset
            MyBase.Dataset = value
        End Set
    End Property

    Private Sub FmSelARInvDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TRN_ARINVDataGridView.Select()
    End Sub

    Private Sub TRN_ARINVDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TRN_ARINVDataGridView.KeyDown
        If e.KeyCode = Keys.Return Then
            ' Enter and Escape reuse the button handlers, passing Nothing as event args, which
            ' neither handler reads.
            OK_Button_Click(Me, Nothing)
        ElseIf e.KeyCode = Keys.Escape Then
            Cancel_Button_Click(Me, Nothing)
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' OK is returned even with no current row; the fields then keep earlier values, 0 on first
        ' use.
        Me.DialogResult = Windows.Forms.DialogResult.OK

        If TRN_ARINVBindingSource.Current IsNot Nothing Then
            ARINVNO = DirectCast(TRN_ARINVBindingSource.Current, DataRowView).Item("ARINVNO")
            ' PayAmt is filled from the PAIDAMT column.
            PayAmt = DirectCast(TRN_ARINVBindingSource.Current, DataRowView).Item("PAIDAMT")
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
