''' <summary>
''' Shows rows bound from the supplied dataset in a grid and returns the chosen row's APINVNO and
''' PAIDAMT values in the public fields. The caller must assign Dataset before showing the form so
''' the binding source has data, then read the fields once OK closes it. Enter and Escape in the
''' grid route to the OK and Cancel handlers.
''' </summary>
Public Class FmSelAPinvDlg
    Public APINVNO As Integer
    Public PayAmt As Decimal

    Public Overrides Property Dataset() As System.Data.DataSet
        Get
            Return MyBase.Dataset
        End Get
        Set(ByVal value As System.Data.DataSet)
            ' The value must be a ZalnoTia.CSAPChequeDataset or CType throws an
            ' InvalidCastException.
            CSAPChequeDataset = CType(value, ZalnoTia.CSAPChequeDataset)
            TRN_APINVBindingSource.DataSource = CSAPChequeDataset

            MyBase.Dataset = value
        End Set

    End Property

    Private Sub FmSelAPinvDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Giving the grid focus lets its KeyDown handler receive Enter and Escape right away.
        TRN_APINVDataGridView.Select()
    End Sub

    Private Sub TRN_APINVDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TRN_APINVDataGridView.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            OK_Button_Click(Me, Nothing)
        ElseIf e.KeyCode = Windows.Forms.Keys.Escape Then
            Cancel_Button_Click(Me, Nothing)
        End If

    End Sub


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' With no current row, the dialog still returns OK and both fields keep their earlier
        ' values, which are zero unless set before.
        If TRN_APINVBindingSource.Current IsNot Nothing Then
            APINVNO = CInt(CType(TRN_APINVBindingSource.Current, DataRowView).Item("APINVNO"))
            PayAmt = CDec(CType(TRN_APINVBindingSource.Current, DataRowView).Item("PAIDAMT"))

        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

End Class
