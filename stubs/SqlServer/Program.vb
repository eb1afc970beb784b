' Stand-in for SQL Server, used for development and tests only: it speaks TDS to SqlClient on the
' loopback address and keeps each catalog in a SQLite file of the data folder.
' Usage: dotnet run --project stubs/SqlServer -- <port> <data folder>   (port 0: any free port)
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Sub Main(args As String())
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 1433)
        Dim folder = Path.GetFullPath(If(args.Length > 1, args(1), "data"))
        Directory.CreateDirectory(folder)
        CultureInfo.DefaultThreadCurrentCulture = CultureInfo.InvariantCulture
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        port = CType(listener.LocalEndpoint, IPEndPoint).Port
        Try
            Dim v6 As New TcpListener(IPAddress.IPv6Loopback, port)
            v6.Start()
            Call New Thread(Sub() Accept(v6, folder)) With {.IsBackground = True}.Start()
        Catch ex As SocketException
        End Try
        Console.WriteLine("SQL Server stand-in listening on localhost," & port & "; data folder " & folder)
        Accept(listener, folder)
    End Sub

    Private Sub Accept(listener As TcpListener, folder As String)
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim s As New Session(client, folder)
            Call New Thread(AddressOf s.Run) With {.IsBackground = True}.Start()
        Loop
    End Sub
End Module
