Partial Public Class StdDBForm
    ''' <summary>
    ''' Shows the report definition InReportName from the Reports folder beside the calling screen's
    ''' assembly, each of its data sets fed by the table of the same name in InDataset. InFilter "" prints
    ''' every row; otherwise it is the key of the one document to print: the value of the primary key of
    ''' the report's first data set, which also selects the rows of the other data sets holding that column.
    ''' </summary>
    Public Sub PrintReport(ByVal InReportName As String, ByVal InDataset As DataSet, ByVal InFilter As Object)
        Dim Viewer As New Microsoft.Reporting.WinForms.ReportViewer With {.Dock = DockStyle.Fill}
        Viewer.LocalReport.ReportPath = IO.Path.Combine(IO.Path.GetDirectoryName(Me.GetType().Assembly.Location), "Reports", InReportName)

        ' Views on the screen's own tables would keep their indexes there, and Mono's System.Data corrupts
        ' those as the screen goes on editing the tables (a customer picked in another currency).
        Dim Data As DataSet = InDataset.Copy()
        Dim Key As String = Convert.ToString(InFilter)
        Dim KeyColumn As String = Nothing
        For Each Name As String In Viewer.LocalReport.GetDataSourceNames()
            Dim View As New DataView(Data.Tables(Name))
            If Key <> "" Then
                If KeyColumn Is Nothing Then KeyColumn = View.Table.PrimaryKey(0).ColumnName
                If View.Table.Columns.Contains(KeyColumn) Then
                    View.RowFilter = String.Format("[{0}] = '{1}'", KeyColumn, Key.Replace("'", "''"))
                End If
            End If
            Viewer.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource(Name, View))
        Next

        Dim ReportForm As New Form With {.Text = IO.Path.GetFileNameWithoutExtension(InReportName), .Size = New Size(800, 600)}
        ReportForm.Controls.Add(Viewer)
        Viewer.RefreshReport()
        ReportForm.Show()
    End Sub
End Class
