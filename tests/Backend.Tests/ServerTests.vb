''' <summary>The application server reached through remoting as the programs reach it.</summary>
<Collection("Server")>
Public Class ServerTests
    Private ReadOnly SystemManager As ZalnoTia.IZalnoTia

    Public Sub New(ByVal Server As TestServer)
        SystemManager = Server.SystemManager
    End Sub

    ' The server's start path created the company database (the key table is in it), and
    ' GetKey hands out the numbers of a key one after the other.
    <Fact>
    Public Sub CompanyDatabaseIsCreatedAndKeysFollowOneAnother()
        SystemManager.SetConnectionStr(TestServer.CompanyDB)
        Dim First As Integer = SystemManager.GetKey("TESTNO")
        Assert.Equal(First + 1, SystemManager.GetKey("TESTNO"))
    End Sub
End Class
