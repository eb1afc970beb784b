Imports ZalnoTia

''' <summary>
''' The filter of FmAccPeriodTotal: an account type (the blank first entry means every type) and
''' a range of years, both ends included. The caller sets SystemInfo, then Dataset (its
''' CSSummaryDataset); the years start at the business year and the three before it.
''' </summary>
Public Class FmFilterAccTypeYearDlg

    Public Overrides Property Dataset() As DataSet
        Get
            Return MyBase.Dataset
        End Get
        Set(ByVal value As DataSet)
            MyBase.Dataset = value
            Dim Types As New DataTable
            Types.Columns.Add("ACC_TYPE", GetType(String))
            Types.Columns.Add("TYPE_NAME", GetType(String))
            Types.Rows.Add("", "")
            For Each Row As CSSummaryDataset.SYS_ACCTYPERow In CType(value, CSSummaryDataset).SYS_ACCTYPE.Rows
                Types.Rows.Add(CStr(Row.ACC_TYPE), Row("TYPE_NAME"))
            Next
            AccType.DisplayMember = "TYPE_NAME"
            AccType.ValueMember = "ACC_TYPE"
            AccType.DataSource = Types
            If SystemInfo IsNot Nothing Then
                ToYear.Value = SystemInfo.BusinessPeriod.AccYear
                FrYear.Value = ToYear.Value - 3
            End If
        End Set
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
