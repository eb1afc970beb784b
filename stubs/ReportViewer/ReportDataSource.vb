' Stand-in for Microsoft's ReportViewer (not served by the package registry here): a named table of rows
' (a DataTable or a DataView) bound to the report data set of the same name.
Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object

    Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
        Me.Name = name
        Value = dataSourceValue
    End Sub
End Class
