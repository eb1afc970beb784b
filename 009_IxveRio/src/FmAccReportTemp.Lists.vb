''' <summary>
''' Three differences of Mono's data binding that would leave the template's lists unusable: a
''' grid column keeps the ReadOnly that the designer sets after its grid is made read-only (.NET
''' ignores it); the account range and total lists lose their relation while the template has no
''' line, so it is set again once a line is current; and a CurrencyManager keeps its position when
''' its list is replaced by an empty one, which fails the grid's next move, so the lists under a
''' line or template that is left start again from their first row.
''' </summary>
Partial Class FmAccReportTemp

    Private Shared ReadOnly MonoListPosition As Reflection.FieldInfo = If(Type.GetType("Mono.Runtime") Is Nothing, Nothing, GetType(CurrencyManager).GetField("listposition", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic))

    Private Sub FmAccReportTemp_LoadColumns(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each Grid As DataGridView In {MST_ACCREPORTDDataGridView, MST_ACCREPORTDDDataGridView, MST_ACCTOTALDataGridView}
            For Each Column As DataGridViewColumn In Grid.Columns
                Column.ReadOnly = False
            Next
        Next
    End Sub

    Private Sub MST_ACCREPORTBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MST_ACCREPORTBindingSource.CurrentChanged
        LeaveList(MST_ACCREPORTDBindingSource, MST_ACCREPORTBindingSource, "FK_MST_ACCREPORTD_MST_ACCREPORT")
        LeaveList(MSTACCREPORTDBindingSource, MST_ACCREPORTBindingSource, "FK_MST_ACCREPORTD_MST_ACCREPORT")
    End Sub

    Private Sub MST_ACCREPORTDBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MST_ACCREPORTDBindingSource.CurrentChanged
        LeaveList(MST_ACCREPORTDDBindingSource, MST_ACCREPORTDBindingSource, "FK_MST_ACCREPORTDD_MST_ACCREPORTD")
        LeaveList(MST_ACCTOTALBindingSource, MST_ACCREPORTDBindingSource, "FK_MST_ACCTOTAL_MST_ACCREPORTD")
        If MST_ACCREPORTDBindingSource.Current Is Nothing Then Return
        MST_ACCREPORTDDBindingSource.DataMember = "FK_MST_ACCREPORTDD_MST_ACCREPORTD"
        MST_ACCTOTALBindingSource.DataMember = "FK_MST_ACCTOTAL_MST_ACCREPORTD"
    End Sub

    ''' <summary>
    ''' As its master moves, on Mono: the list's pending edit is ended (not while it has lost its
    ''' relation and lists its master, whose new row a grid is still adding) and its position set to
    ''' the first of the rows it is about to show, or to none.
    ''' </summary>
    Private Shared Sub LeaveList(ByVal InList As BindingSource, ByVal InMaster As BindingSource, ByVal InRelation As String)
        If MonoListPosition Is Nothing Then Return
        If InList.Position < InList.Count AndAlso InList.DataMember <> "" Then InList.EndEdit()
        Dim Master As DataRowView = TryCast(InMaster.Current, DataRowView)
        Dim Rows As DataView = If(Master Is Nothing, Nothing, Master.CreateChildView(InRelation))
        If Rows IsNot Nothing Then Rows.RowFilter = InList.Filter
        MonoListPosition.SetValue(InList.CurrencyManager, If(Rows Is Nothing OrElse Rows.Count = 0, -1, 0))
    End Sub
End Class
