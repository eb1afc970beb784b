' Stand-in for Microsoft's ReportViewer (not served by the package registry here). It reads only the data
' sets of the .rdlc at ReportPath and their fields, and renders the bound rows as plain text: in a report
' with several data sets the first is the document's header (one "field: value" line per field), every
' other data set, and the only one of a listing, prints one line per row under a line of field names.
Imports System.Globalization
Imports System.Text

Public Class LocalReport
    Public Property ReportPath As String
    Public ReadOnly Property DataSources As New List(Of ReportDataSource)

    Private Function DataSetElements() As List(Of XElement)
        Return XDocument.Load(ReportPath).Descendants().Where(Function(e) e.Name.LocalName = "DataSet").ToList()
    End Function

    Public Function GetDataSourceNames() As IList(Of String)
        Return DataSetElements().Select(Function(e) e.@Name).ToList()
    End Function

    Friend Function RenderText() As String
        Dim Out As New StringBuilder(IO.Path.GetFileNameWithoutExtension(ReportPath) & vbCrLf)
        Dim Sets = DataSetElements()
        For I As Integer = 0 To Sets.Count - 1
            Dim SetName As String = Sets(I).@Name
            Dim Source = DataSources.FirstOrDefault(Function(s) s.Name = SetName)
            If Source Is Nothing Then Throw New InvalidOperationException("No data source was supplied for the data set '" & SetName & "'.")
            Dim View As DataView = If(TryCast(Source.Value, DataView), New DataView(CType(Source.Value, DataTable)))
            Dim Fields = Sets(I).Descendants().Where(Function(e) e.Name.LocalName = "Field").ToList()
            Dim Names = Fields.Select(Function(f) f.@Name).ToList()
            Dim Rows = View.Cast(Of DataRowView)().Select(Function(r) Fields.Select(Function(f) Show(r(f.Elements().First(Function(e) e.Name.LocalName = "DataField").Value))).ToList()).ToList()
            Out.Append(vbCrLf)
            If I = 0 AndAlso Sets.Count > 1 Then
                For Each Row In Rows
                    For J As Integer = 0 To Names.Count - 1
                        Out.Append(Names(J) & ": " & Row(J) & vbCrLf)
                    Next
                Next
            Else
                Dim Widths = Names.Select(Function(n, j) Math.Max(n.Length, Rows.Select(Function(r) r(j).Length).DefaultIfEmpty(0).Max())).ToList()
                For Each Line In {Names}.Concat(Rows)
                    Out.Append(String.Join("  ", Line.Select(Function(v, j) v.PadRight(Widths(j)))).TrimEnd() & vbCrLf)
                Next
            End If
        Next
        Return Out.ToString()
    End Function

    Private Shared Function Show(ByVal value As Object) As String
        If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
        If TypeOf value Is Decimal OrElse TypeOf value Is Double OrElse TypeOf value Is Single Then Return String.Format(CultureInfo.InvariantCulture, "{0:0.00##}", value)
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function
End Class
