Imports System.Data.SqlClient

''' <summary>
''' System members: the company databases (CompsDBs.xml beside the server program), the
''' connection, the key numbers and the security tables of CSSystemDBDataset.
''' </summary>
Partial Public Class ZalnoTiaServer

    Private Shared ReadOnly ScriptEngine As New JalsaLia.SQLScriptEngine
    Private m_CSSystemDBDataset As CSSystemDBDataset

    ''' <summary>
    ''' Run by the server program at start: each company database of CompsDBs that cannot be
    ''' opened (error 4060) is created by running the company script through the script engine.
    ''' </summary>
    Public Shared Sub CreateMissingDatabases(ByVal InScript As String)
        For Each Comp As CompsDBs.CompDBRow In ReadCompsDBs().CompDB
            Dim Probe As New SqlConnectionStringBuilder(CatalogConnectionString(Comp.DBName))
            Probe.Pooling = False
            Try
                Using Conn As New SqlConnection(Probe.ConnectionString)
                    Conn.Open()
                End Using
            Catch ex As SqlException When ex.Number = 4060
                If Not ScriptEngine.SetupDatabase(CatalogConnectionString("master")) OrElse Not ScriptEngine.RunScript(InScript, Comp.DBName) Then
                    Throw New ApplicationException("The database " & Comp.DBName & " could not be created.")
                End If
                ScriptEngine.CloseDatabase()
            End Try
        Next
    End Sub

    Public Sub SetConnectionStr(ByVal InDBName As String) Implements IZalnoTia.SetConnectionStr
        ShareData.DataBaseName = CatalogConnectionString(InDBName)
    End Sub

    Public Function GetCompsDBs() As CompsDBs Implements IZalnoTia.GetCompsDBs
        Return ReadCompsDBs()
    End Function

    Public Sub CloseScriptEngineDatabase() Implements IZalnoTia.CloseScriptEngineDatabase
        ScriptEngine.CloseDatabase()
    End Sub

    ''' <summary>The next number of the key InKeyName in the company database (SYS_KEYS).</summary>
    Public Function GetKey(ByVal InKeyName As String) As Integer Implements IZalnoTia.GetKey
        Dim Result As Integer
        ServerDB.RunInTransaction(
            Sub(Conn, Tran)
                If ServerDB.Execute(Conn, Tran, "UPDATE [SYS_KEYS] SET [LASTNO] = [LASTNO] + 1 WHERE [KEYNAME] = @KEYNAME", "@KEYNAME", InKeyName) = 0 Then
                    ServerDB.Execute(Conn, Tran, "INSERT INTO [SYS_KEYS] ([KEYNAME], [LASTNO]) VALUES (@KEYNAME, 1)", "@KEYNAME", InKeyName)
                End If
                Result = CInt(ServerDB.Scalar(Conn, Tran, "SELECT [LASTNO] FROM [SYS_KEYS] WHERE [KEYNAME] = @KEYNAME", "@KEYNAME", InKeyName))
            End Sub)
        Return Result
    End Function

    Public Sub LoadCSSystemDBDataset() Implements IZalnoTia.LoadCSSystemDBDataset
        Dim ds As CSSystemDBDataset = GetCSSystemDBDataset()
        For Each Table As DataTable In SystemDBTables(ds)
            ServerDB.FillTable(Table, "")
        Next
    End Sub

    Public Function GetCSSystemDBDataset() As CSSystemDBDataset Implements IZalnoTia.GetCSSystemDBDataset
        If m_CSSystemDBDataset Is Nothing Then m_CSSystemDBDataset = New CSSystemDBDataset
        Return m_CSSystemDBDataset
    End Function

    Public Sub SaveCSSystemDBDataset(ByVal InDataset As CSSystemDBDataset) Implements IZalnoTia.SaveCSSystemDBDataset
        ServerDB.RunInTransaction(Sub(Conn, Tran) ServerDB.SaveTables(Conn, Tran, SystemDBTables(InDataset)))
    End Sub

    ''' <summary>The stored tables of CSSystemDBDataset, parents first.</summary>
    Private Shared Function SystemDBTables(ByVal ds As CSSystemDBDataset) As DataTable()
        Return New DataTable() {ds.MST_COMPANY, ds.MST_ROLES, ds.MST_FORMS, ds.MST_GRPS, ds.MST_USER, ds.MST_ROLEFORM, ds.MST_GRPFORM}
    End Function

    Private Shared Function ReadCompsDBs() As CompsDBs
        Dim Result As New CompsDBs
        Result.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CompsDBs.xml"))
        Return Result
    End Function

    ''' <summary>AlviNorDBConnectionString with its Initial Catalog set to InDBName.</summary>
    Private Shared Function CatalogConnectionString(ByVal InDBName As String) As String
        Dim Builder As New SqlConnectionStringBuilder(My.MySettings.Default.AlviNorDBConnectionString)
        Builder.InitialCatalog = InDBName
        Return Builder.ConnectionString
    End Function
End Class
