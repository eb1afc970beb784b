Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Runtime.Remoting
Imports System.Text.RegularExpressions

''' <summary>
''' The parts joined as the programs join them, started once per test run for the tests of the
''' collection "Server": the SQL Server stand-in on a free loopback port with a fresh data
''' folder, the server program (Server.exe, which creates the company database on its start path)
''' in a child process, and this process configured as a remoting client of it. SystemManager is
''' the proxy that JalsaLia.CSProxy returns, already connected to CompanyDB. Both processes are
''' stopped when the collection has run.
''' </summary>
Public Class TestServer
    Implements IDisposable

    Public Const CompanyDB As String = "DEMO1DB"

    Public ReadOnly SqlPort As Integer
    Public ReadOnly ServerPort As Integer
    ''' <summary>The client config of the test process (RemotingConfiguration.Configure has run on it).</summary>
    Public ReadOnly ClientConfigFile As String
    ''' <summary>SqlClient connection string of CompanyDB on the stand-in, to read back what the server wrote.</summary>
    Public ReadOnly CompanyConnectionString As String
    Public ReadOnly SystemManager As ZalnoTia.IZalnoTia
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "zalnotia-tests-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Children As New List(Of Process)

    Public Sub New()
        Try
            Dim Programs As String() = File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "programs.txt"))
            Dim StandIn As String = Programs.First(Function(p) p.EndsWith("SqlServer.dll", StringComparison.OrdinalIgnoreCase))
            Dim ServerExe As String = Programs.First(Function(p) p.EndsWith("Server.exe", StringComparison.OrdinalIgnoreCase))

            Dim Line As String = Start("dotnet", """" & StandIn & """ 0 """ & Path.Combine(Folder, "data") & """", "listening on")
            SqlPort = Integer.Parse(Regex.Match(Line, "localhost,(\d+)").Groups(1).Value)
            CompanyConnectionString = "Data Source=localhost," & SqlPort & ";Initial Catalog=" & CompanyDB & ";User ID=sa;Password=sa"

            ' The server runs from a copy of its folder, whose config names the ports of this run.
            Dim ServerFolder As String = Path.Combine(Folder, "server")
            For Each f As String In Directory.GetFiles(Path.GetDirectoryName(ServerExe), "*", SearchOption.AllDirectories)
                Dim Target As String = Path.Combine(ServerFolder, f.Substring(Path.GetDirectoryName(ServerExe).Length + 1))
                Directory.CreateDirectory(Path.GetDirectoryName(Target))
                File.Copy(f, Target)
            Next
            ServerPort = FreePort()
            Dim Config As XDocument = XDocument.Parse(Regex.Replace(File.ReadAllText(ServerExe & ".config"), "Data Source=localhost,\d+", "Data Source=localhost," & SqlPort))
            Config.Descendants("channel").First().@port = ServerPort.ToString()
            Config.Save(Path.Combine(ServerFolder, "Server.exe.config"))
            Dim Exe As String = Path.Combine(ServerFolder, "Server.exe")
            If Type.GetType("Mono.Runtime") IsNot Nothing Then
                Start("mono", """" & Exe & """", "ready")
            Else
                Start(Exe, "", "ready")
            End If

            ClientConfigFile = Path.Combine(Folder, "client.config")
            File.WriteAllText(ClientConfigFile,
                "<configuration><system.runtime.remoting><application><client>" &
                "<wellknown type=""ZalnoTia.IZalnoTia, ZalnoTia"" url=""tcp://localhost:" & ServerPort & "/ZalnoTia"" />" &
                "</client></application></system.runtime.remoting></configuration>")
            RemotingConfiguration.Configure(ClientConfigFile, False)
            SystemManager = CType(New JalsaLia.CSProxy().CreateProxy(GetType(ZalnoTia.IZalnoTia)), ZalnoTia.IZalnoTia)
            SystemManager.SetConnectionStr(CompanyDB)
        Catch
            Dispose()
            Throw
        End Try
    End Sub

    ''' <summary>Starts a child process and waits for the line of its output that says it is ready.</summary>
    Private Function Start(ByVal FileName As String, ByVal Args As String, ByVal ReadyText As String) As String
        Dim Info As New ProcessStartInfo(FileName, Args) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Dim P As Process = Process.Start(Info)
        Children.Add(P)
        Dim Ready As String = Nothing
        Dim Output As New Text.StringBuilder
        Dim Signal As New Threading.ManualResetEventSlim()
        Dim Collect As DataReceivedEventHandler =
            Sub(s, e)
                If e.Data Is Nothing Then Return
                SyncLock Output
                    Output.AppendLine(e.Data)
                    If Ready Is Nothing AndAlso e.Data.Contains(ReadyText) Then Ready = e.Data : Signal.Set()
                End SyncLock
            End Sub
        AddHandler P.OutputDataReceived, Collect
        AddHandler P.ErrorDataReceived, Collect
        AddHandler P.Exited, Sub() Signal.Set()
        P.EnableRaisingEvents = True
        P.BeginOutputReadLine()
        P.BeginErrorReadLine()
        Signal.Wait(TimeSpan.FromSeconds(120))
        If Ready Is Nothing Then Throw New InvalidOperationException(FileName & " " & Args & " did not start:" & vbCrLf & Output.ToString())
        Return Ready
    End Function

    Private Shared Function FreePort() As Integer
        Dim Listener As New TcpListener(IPAddress.Loopback, 0)
        Listener.Start()
        FreePort = CType(Listener.LocalEndpoint, IPEndPoint).Port
        Listener.Stop()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each P As Process In Children
            Try
                If Not P.HasExited Then P.Kill()
                P.WaitForExit(5000)
            Catch ex As InvalidOperationException
            End Try
        Next
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class

''' <summary>The tests that use the server: &lt;Collection("Server")&gt;, with a TestServer constructor parameter.</summary>
<CollectionDefinition("Server")>
Public Class ServerCollection
    Implements ICollectionFixture(Of TestServer)
End Class
