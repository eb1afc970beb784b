Imports System.IO
Imports System.Windows.Forms

Public Class POSTests
    <Fact>
    Public Sub Diag()
        Dim F As String = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile
        File.WriteAllText("/tmp/pos/diag.txt", "config=" & F & " exists=" & File.Exists(F) & vbLf & "base=" & AppDomain.CurrentDomain.BaseDirectory & " sql=" & File.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "POSDB.sql")) & vbLf & "thread=" & Threading.Thread.CurrentThread.GetApartmentState().ToString())
    End Sub
End Class
