Imports ZalnoTia

''' <summary>
''' The filter of FmAccHistory: FmFilterAccTypeYearDlg's account type and years, and an account
''' (the blank first entry means every account) from those of the chosen type.
''' </summary>
Public Class FmFilterAccAccTypeYearDlg

    Private Accounts As DataView

    Public Overrides Property Dataset() As DataSet
        Get
            Return MyBase.Dataset
        End Get
        Set(ByVal value As DataSet)
            Dim List As New DataTable
            List.Columns.Add("ACC_CODE", GetType(String))
            List.Columns.Add("ACC_DESC", GetType(String))
            List.Columns.Add("ACC_TYPE", GetType(String))
            List.Rows.Add("", "", "")
            For Each Row As CSSummaryDataset.MST_ACCOUNTRow In CType(value, CSSummaryDataset).MST_ACCOUNT.Rows
                List.Rows.Add(Row.ACC_CODE, Row.ACC_CODE & " - " & Convert.ToString(Row("ACC_NAME")), Convert.ToString(Row("ACC_TYPE")))
            Next
            Accounts = New DataView(List)
            Account.DisplayMember = "ACC_DESC"
            Account.ValueMember = "ACC_CODE"
            Account.DataSource = Accounts
            MyBase.Dataset = value
        End Set
    End Property

    ''' <summary>Offers only the accounts of the chosen account type (all of them for the blank type).</summary>
    Public Sub FilterAccType()
        If Accounts Is Nothing Then Exit Sub
        Dim TypeCode As String = CStr(AccType.SelectedValue)
        Accounts.RowFilter = If(TypeCode = "", "", "ACC_CODE = '' OR ACC_TYPE = '" & TypeCode.Replace("'", "''") & "'")
    End Sub

    Private Sub AccType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccType.SelectedIndexChanged
        FilterAccType()
    End Sub
End Class
