' Stand-in for Microsoft's ReportViewer (not served by the package registry here): a control that shows its
' LocalReport as plain text. When the environment variable REPORT_OUTPUT_DIR names a folder, RefreshReport
' also writes that text to <report name>.txt there.
Public Class ReportViewer
    Inherits UserControl

    Private ReadOnly TextView As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9)}
    Public ReadOnly Property LocalReport As New LocalReport

    Public Sub New()
        Controls.Add(TextView)
    End Sub

    Public Sub RefreshReport()
        TextView.Text = LocalReport.RenderText()
        Dim Folder As String = Environment.GetEnvironmentVariable("REPORT_OUTPUT_DIR")
        If Not String.IsNullOrEmpty(Folder) Then
            IO.File.WriteAllText(IO.Path.Combine(Folder, IO.Path.GetFileNameWithoutExtension(LocalReport.ReportPath) & ".txt"), TextView.Text)
        End If
    End Sub
End Class
