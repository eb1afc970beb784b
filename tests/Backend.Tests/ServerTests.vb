''' <summary>The application server reached through remoting as the programs reach it.</summary>
<Collection("Server")>
Public Class ServerTests
    Private ReadOnly SystemManager As ZalnoTia.IZalnoTia
    Private ReadOnly Server As TestServer

    Public Sub New(ByVal InServer As TestServer)
        Server = InServer
        SystemManager = InServer.SystemManager
    End Sub

    ' The server's start path created the company database (the key table is in it), and
    ' GetKey hands out the numbers of a key one after the other. The script engine cuts a
    ' script only at a line that is GO, not at a line ending in "go" such as CARGO.
    <Fact>
    Public Sub CompanyDatabaseIsCreatedAndKeysFollowOneAnother()
        SystemManager.SetConnectionStr(TestServer.CompanyDB)
        Dim First As Integer = SystemManager.GetKey("TESTNO")
        Assert.Equal(First + 1, SystemManager.GetKey("TESTNO"))

        Dim Engine As New JalsaLia.SQLScriptEngine
        Dim Messages As New List(Of String)
        Using Watch As Windows.Forms.Timer = WatchMessages(Messages)
            Assert.True(Engine.SetupDatabase(Server.CompanyConnectionString))
            Assert.True(Engine.RunScript("CREATE TABLE SCRIPTCARGO" & vbCrLf & "(ID INT)" & vbCrLf & "GO" & vbCrLf), String.Join(vbCrLf, Messages))
        End Using
        Engine.CloseDatabase()
        Using Conn As New Data.SqlClient.SqlConnection(Server.CompanyConnectionString), Cmd As New Data.SqlClient.SqlCommand("SELECT COUNT(*) FROM SCRIPTCARGO", Conn)
            Conn.Open()
            Assert.Equal(0, CInt(Cmd.ExecuteScalar()))
        End Using
    End Sub
End Class
