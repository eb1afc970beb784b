' Stand-in for SQL Server, used for development and tests only: one client connection (login,
' batches, sp_executesql, transactions), executed on the SQLite file of the current catalog.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

''' <summary>
''' Serves one TDS connection. Run reads each message and dispatches prelogin, login, SQL batches,
''' RPC calls and transaction-manager requests, then sends the tokens gathered in a TdsBuf back in
''' packets of the negotiated size. Batches are tokenized, parsed into statements and translated to
''' SQLite SQL, which runs on the connection of the current catalog. Arguments from sp_executesql
''' are kept in Args for parameter binding. Cols and Idents cache the schema and are cleared at each
''' message and after each DDL statement.
''' </summary>
Friend Class Session
    Private Shared LastSpid As Integer = 50
    Private ReadOnly Client As TcpClient
    Private ReadOnly Io As NetworkStream
    Private ReadOnly Folder As String
    Private PacketSize As Integer = 4096
    Private PacketId As Integer = 1
    Public ReadOnly Spid As Integer
    Public CurDb As String
    Private LoginDb As String
    Private Db As SqliteConnection
    Public TranCount As Integer
    Private TranId As Long
    Private NoCount As Boolean
    Private ReadOnly Args As New Dictionary(Of String, Object)
    Private Cols As Dictionary(Of String, Dictionary(Of String, String))
    Private Idents As Dictionary(Of String, String)

    Private Const More = &H1, Failed = &H2, Counted = &H10

    Public Sub New(client As TcpClient, folder As String)
        Me.Client = client
        Io = client.GetStream()
        Me.Folder = folder
        Spid = Threading.Interlocked.Increment(LastSpid)
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim d = ReadMessage(type, status)
                If d Is Nothing Then Exit Do
                Cols = Nothing
                Idents = Nothing
                Dim w As New TdsBuf()
                Try
                    Select Case type
                        Case &H12
                            Prelogin(w)
                        Case &H10
                            If Not Login(d, w) Then
                                Send(w)
                                Exit Do
                            End If
                        Case 1, 3, 14
                            If (status And &H18) <> 0 Then ResetSession(status, w)
                            Dim r As New TdsReader(d, 0)
                            r.SkipHeaders()
                            If type = 1 Then
                                Args.Clear()
                                RunText(Encoding.Unicode.GetString(d, r.Pos, d.Length - r.Pos), w, &HFD)
                                w.Done(&HFD, 0, 0, 0)
                            ElseIf type = 3 Then
                                Rpc(r, w)
                            Else
                                Tm(r, w)
                            End If
                        Case 6
                            w.Done(&HFD, &H20, 0, 0)
                        Case Else
                            Exit Do
                    End Select
                Catch ex As Exception When Not TypeOf ex Is IOException
                    Console.Error.WriteLine(ex)
                    w = New TdsBuf()
                    Dim e = ToError(ex)
                    w.Msg(&HAA, e.Number, 1, e.Cls, e.Message)
                    w.Done(&HFD, Failed, 0, 0)
                End Try
                Send(w)
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Finally
            If Db IsNot Nothing Then Db.Dispose()
            Client.Close()
        End Try
    End Sub

    ' ---- packets ----

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        While got < n
            Dim r = Io.Read(b, got, n - got)
            If r <= 0 Then Return Nothing
            got += r
        End While
        Return b
    End Function

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim data As New MemoryStream()
        Dim first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If first Then
                type = h(0)
                status = h(1)
                first = False
            End If
            Dim len = h(2) * 256 + h(3)
            If len > 8 Then
                Dim p = ReadExact(len - 8)
                If p Is Nothing Then Return Nothing
                data.Write(p, 0, p.Length)
            End If
            If (h(1) And 1) <> 0 Then Return data.ToArray()
        Loop
    End Function

    Private Sub Send(w As TdsBuf)
        Dim d = w.ToArray(), pos = 0, max = PacketSize - 8
        Do
            Dim n = Math.Min(max, d.Length - pos)
            Dim last = pos + n >= d.Length
            Dim h As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), CByte(Spid >> 8), CByte(Spid And 255), CByte(PacketId), 0}
            PacketId = (PacketId + 1) And 255
            Io.Write(h, 0, 8)
            Io.Write(d, pos, n)
            pos += n
        Loop Until pos >= d.Length
    End Sub

    ' ---- login ----

    Private Shared Sub Prelogin(w As TdsBuf)
        ' VERSION, ENCRYPTION (2: not supported, so no TLS at all), INSTOPT, THREADID, MARS
        Dim data As Byte()() = {New Byte() {11, 0, 8, &H34, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim off = data.Length * 5 + 1
        For n = 0 To data.Length - 1
            w.B(n)
            w.B(off >> 8)
            w.B(off)
            w.B(0)
            w.B(data(n).Length)
            off += data(n).Length
        Next
        w.B(&HFF)
        For Each x In data
            w.Bytes(x)
        Next
    End Sub

    Private Shared Function Field(d As Byte(), off As Integer) As String
        Return Encoding.Unicode.GetString(d, BitConverter.ToUInt16(d, off), BitConverter.ToUInt16(d, off + 2) * 2)
    End Function

    ''' <summary>
    ''' Accepts any user and ignores the password, so only the catalog has to exist, unlike SQL
    ''' Server, which authenticates the login.
    ''' </summary>
    Private Function Login(d As Byte(), w As TdsBuf) As Boolean
        Dim ver = BitConverter.ToUInt32(d, 4)
        Dim size = BitConverter.ToInt32(d, 8)
        Dim user = Field(d, 40), name = Field(d, 68)
        If name = "" Then name = "master"
        Dim found = FindCatalog(name)
        If found Is Nothing Then
            w.Msg(&HAA, 4060, 1, 11, "Cannot open database """ & name & """ requested by the login. The login failed.")
            w.Msg(&HAA, 18456, 1, 14, "Login failed for user '" & user & "'.")
            w.Done(&HFD, Failed, 0, 0)
            Return False
        End If
        Open(found)
        LoginDb = found
        w.EnvStr(1, found, "master")
        w.Msg(&HAB, 5701, 2, 0, "Changed database context to '" & found & "'.")
        w.EnvBytes(7, TdsBuf.Collation, Array.Empty(Of Byte)())
        w.EnvStr(2, "us_english", "")
        w.Msg(&HAB, 5703, 1, 0, "Changed language setting to us_english.")
        Dim ack As New TdsBuf()
        ack.B(1)
        ack.Bytes({CByte(ver >> 24), CByte((ver >> 16) And 255), CByte((ver >> 8) And 255), CByte(ver And 255)})
        ack.BVarChar("Microsoft SQL Server")
        ack.Bytes({11, 0, 8, &H34})
        w.Sized(&HAD, ack)
        PacketSize = If(size >= 512 AndAlso size <= 32767, size, 4096)
        w.EnvStr(4, PacketSize.ToString(Inv), "4096")
        w.Done(&HFD, 0, 0, 0)
        Return True
    End Function

    ''' <summary>A pooled connection taken again: back to the login catalog, its transaction rolled back.</summary>
    Private Sub ResetSession(status As Byte, w As TdsBuf)
        If (status And &H8) <> 0 AndAlso TranCount > 0 Then
            TranCount = 0
            Exec("ROLLBACK")
        End If
        If CurDb <> LoginDb Then Open(LoginDb)
        ' Only the catalog, NOCOUNT and the transaction are restored, whereas SQL Server's reset
        ' also restores other SET options and releases temporary objects.
        NoCount = False
        w.EnvBytes(18, Array.Empty(Of Byte)(), Array.Empty(Of Byte)())
    End Sub

    ' ---- catalogs ----

    Private Function PathOf(name As String) As String
        Return Path.Combine(Folder, name & ".db")
    End Function

    Private Function ConnStr(name As String) As String
        Return New SqliteConnectionStringBuilder With {.DataSource = PathOf(name), .Pooling = False, .DefaultTimeout = 30}.ToString()
    End Function

    ''' <summary>The catalog's name as its file has it, or Nothing; master always exists.</summary>
    Public Function FindCatalog(name As String) As String
        name = LastPart(name)
        If name.Equals("master", StringComparison.OrdinalIgnoreCase) Then Return "master"
        For Each f In Directory.GetFiles(Folder, "*.db")
            Dim n = Path.GetFileNameWithoutExtension(f)
            If n.Equals(name, StringComparison.OrdinalIgnoreCase) Then Return n
        Next
        Return Nothing
    End Function

    Private Sub Open(name As String)
        If Db IsNot Nothing Then Db.Dispose()
        Db = New SqliteConnection(ConnStr(name))
        Db.Open()
        Funcs.Register(Db)
        Exec("PRAGMA foreign_keys = ON; PRAGMA journal_mode = WAL; PRAGMA trusted_schema = ON")
        CurDb = name
        Cols = Nothing
        Idents = Nothing
    End Sub

    Private Sub UseDb(name As String, w As TdsBuf)
        Dim found = FindCatalog(name)
        If found Is Nothing Then Throw New TsqlError(911, 16, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
        If TranCount > 0 Then Throw New TsqlError(226, 16, "USE inside a transaction is not supported by the stand-in.")
        Dim old = CurDb
        Open(found)
        w.EnvStr(1, found, old)
        w.Msg(&HAB, 5701, 1, 0, "Changed database context to '" & found & "'.")
    End Sub

    Private Sub CreateDb(name As String)
        If FindCatalog(name) IsNot Nothing Then Throw New TsqlError(1801, 16, "Database '" & name & "' already exists. Choose a different database name.")
        If name = "" OrElse name.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 Then Throw Syntax(name)
        Using c As New SqliteConnection(ConnStr(name))
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = "PRAGMA journal_mode = WAL"
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Sub DropDb(name As String)
        Dim found = FindCatalog(name)
        If found Is Nothing OrElse found = "master" Then Throw New TsqlError(3701, 11, "Cannot drop the database '" & name & "', because it does not exist or you do not have permission.")
        ' Only this session's own catalog counts as in use, whereas SQL Server also refuses the
        ' drop while other connections use the database.
        If found = CurDb Then Throw New TsqlError(3702, 16, "Cannot drop database """ & found & """ because it is currently in use.")
        For Each suffix In {"", "-wal", "-shm"}
            File.Delete(PathOf(found) & suffix)
        Next
    End Sub

    ''' <summary>The catalog views the scripts ask (sys.databases, sysobjects, INFORMATION_SCHEMA.TABLES ...) as subqueries.</summary>
    Public Function CatalogView(name As String, sysLike As Boolean, infoSchema As Boolean) As String
        If Not sysLike Then Return Nothing
        Const Own = " AND name NOT LIKE 'sqlite%' AND name <> '__identity'"
        Select Case name
            Case "DATABASES", "SYSDATABASES"
                Dim names As New List(Of String) From {"master"}
                names.AddRange(Directory.GetFiles(Folder, "*.db").Select(Function(f) Path.GetFileNameWithoutExtension(f)).Where(Function(n) n <> "master"))
                ' database_id and dbid follow the order in which files are listed, so they can
                ' shift as catalogs are created or dropped, unlike SQL Server's fixed ids.
                Return "(" & String.Join(" UNION ALL ", names.Select(Function(n, i) "SELECT " & Lit(n) & " COLLATE CI AS name, " & (i + 1) & " AS database_id, " & (i + 1) & " AS dbid")) & ")"
            Case "TABLES"
                If infoSchema Then Return "(SELECT " & Lit(CurDb) & " AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, name COLLATE CI AS TABLE_NAME, CASE type WHEN 'table' THEN 'BASE TABLE' ELSE 'VIEW' END AS TABLE_TYPE FROM sqlite_master WHERE type IN ('table','view')" & Own & ")"
                ' object_id and id here are the table's name as text, where SQL Server gives
                ' integers.
                Return "(SELECT name COLLATE CI AS name, name COLLATE CI AS object_id, 'U' AS type, 1 AS schema_id FROM sqlite_master WHERE type = 'table'" & Own & ")"
            Case "OBJECTS", "SYSOBJECTS"
                Return "(SELECT name COLLATE CI AS name, name COLLATE CI AS id, name COLLATE CI AS object_id, CASE type WHEN 'table' THEN 'U' ELSE 'V' END AS type, CASE type WHEN 'table' THEN 'U' ELSE 'V' END AS xtype, 1 AS schema_id, 1 AS uid FROM sqlite_master WHERE type IN ('table','view')" & Own & ")"
            Case "COLUMNS", "SYSCOLUMNS"
                If infoSchema Then Return "(SELECT " & Lit(CurDb) & " AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, m.name COLLATE CI AS TABLE_NAME, p.name COLLATE CI AS COLUMN_NAME, p.cid + 1 AS ORDINAL_POSITION, p.type AS DATA_TYPE FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type IN ('table','view')" & Own.Replace("name", "m.name") & ")"
                Return "(SELECT p.name COLLATE CI AS name, m.name COLLATE CI AS id, m.name COLLATE CI AS object_id FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type IN ('table','view'))"
        End Select
        Return Nothing
    End Function

    ' ---- declared column types ----

    Private Function ColMap() As Dictionary(Of String, Dictionary(Of String, String))
        If Cols Is Nothing Then
            Cols = New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
            Using cmd As New SqliteCommand("SELECT m.name, p.name, p.type FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type = 'table'", Db), r = cmd.ExecuteReader()
                While r.Read()
                    Dim t = r.GetString(0)
                    If Not Cols.ContainsKey(t) Then Cols(t) = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                    Cols(t)(r.GetString(1)) = r.GetString(2)
                End While
            End Using
        End If
        Return Cols
    End Function

    Public Function ColumnType(table As String, col As String) As String
        Dim t As Dictionary(Of String, String) = Nothing, ty As String = Nothing
        If ColMap().TryGetValue(table, t) AndAlso t.TryGetValue(col, ty) Then Return ty
        Return Nothing
    End Function

    Public Function AnyColumnType(col As String) As String
        Dim ty As String = Nothing
        For Each t In ColMap().Values
            If t.TryGetValue(col, ty) Then Return ty
        Next
        Return Nothing
    End Function

    Public Function IsTextColumn(col As String) As Boolean
        Return IsTextType(AnyColumnType(col))
    End Function

    Private Shared ReadOnly DateForm As New Regex("^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}\.\d{3}$")

    Public Function ParamIsText(p As String) As Boolean
        Dim v As Object = Nothing
        Return Args.TryGetValue(p.ToLowerInvariant(), v) AndAlso TypeOf v Is String AndAlso Not DateForm.IsMatch(CStr(v))
    End Function

    ''' <summary>The declared type of an identity column (SQLite keeps it as INTEGER), or Nothing.</summary>
    Private Function IdentType(col As String) As String
        If Idents Is Nothing Then
            Idents = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            If ColMap().ContainsKey("__identity") Then
                Using cmd As New SqliteCommand("SELECT col, type FROM __identity", Db), r = cmd.ExecuteReader()
                    While r.Read()
                        Idents(r.GetString(0)) = r.GetString(1)
                    End While
                End Using
            End If
        End If
        Dim ty As String = Nothing
        Return If(Idents.TryGetValue(col, ty), ty, Nothing)
    End Function

    ' ---- requests ----

    Private Sub Rpc(r As TdsReader, w As TdsBuf)
        While Not r.Eof
            Dim nameLen = r.U16()
            Dim proc = If(nameLen = &HFFFF, "#" & r.U16(), r.Chars(nameLen))
            r.U16()
            Dim values As New List(Of KeyValuePair(Of String, Object))
            While Not r.Eof AndAlso r.Peek() <> &H80 AndAlso r.Peek() <> &HFF AndAlso r.Peek() <> &HFE
                Dim name = r.BVarChar()
                r.U8()
                values.Add(New KeyValuePair(Of String, Object)(name, r.Param()))
            End While
            If Not r.Eof Then r.U8()
            Dim ok = False
            ' Only sp_executesql, called by name or by procedure id 10, is run. Any other
            ' procedure gets error 2812, although SQL Server has many system procedures.
            If proc = "#10" OrElse LastPart(proc).Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Args.Clear()
                Dim declared = If(values.Count > 1, Regex.Matches(CStr(values(1).Value), "@\w+").Select(Function(m) m.Value).ToList(), New List(Of String))
                For n = 2 To values.Count - 1
                    Dim key = If(values(n).Key <> "", values(n).Key, If(n - 2 < declared.Count, declared(n - 2), ""))
                    Args(key.ToLowerInvariant()) = values(n).Value
                Next
                ok = values.Count > 0 AndAlso RunText(CStr(values(0).Value), w, &HFF)
            Else
                w.Msg(&HAA, 2812, 62, 16, "Could not find stored procedure '" & proc & "'.")
            End If
            w.B(&H79)
            w.I32(0)
            w.Done(&HFE, If(r.Eof, 0, More) Or If(ok, 0, Failed), 0, 0)
        End While
    End Sub

    ''' <summary>Transaction manager requests of SqlTransaction: begin, commit, rollback, save.</summary>
    Private Sub Tm(r As TdsReader, w As TdsBuf)
        Try
            Select Case r.U16()
                Case 5
                    BeginTran(w)
                Case 7
                    r.BVarChar()
                    Dim f = r.U8()
                    CommitTran(w)
                    If (f And 1) <> 0 Then BeginTran(w)
                Case 8
                    Dim name = r.BVarChar()
                    Dim f = r.U8()
                    If name <> "" AndAlso TranCount > 0 Then Exec("ROLLBACK TO " & Ident(name)) Else RollbackTran(w)
                    If (f And 1) <> 0 Then BeginTran(w)
                Case 9
                    Exec("SAVEPOINT " & Ident(r.BVarChar()))
                Case Else
                    Throw New TsqlError(8525, 16, "Distributed transactions are not supported by the stand-in.")
            End Select
            w.Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            Dim e = ToError(ex)
            w.Msg(&HAA, e.Number, 1, e.Cls, e.Message)
            w.Done(&HFD, Failed, 0, 0)
        End Try
    End Sub

    Private Sub BeginTran(w As TdsBuf)
        If TranCount = 0 Then
            ' BEGIN IMMEDIATE takes SQLite's write lock at once. While one session holds a
            ' transaction, another session's BEGIN waits and may end in error 1222, whereas SQL
            ' Server locks only what is touched.
            Exec("BEGIN IMMEDIATE")
            TranId += 1
            w.EnvBytes(8, BitConverter.GetBytes(TranId), Array.Empty(Of Byte)())
        End If
        TranCount += 1
    End Sub

    Private Sub CommitTran(w As TdsBuf)
        If TranCount = 0 Then Throw New TsqlError(3902, 16, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        If TranCount = 1 Then
            Exec("COMMIT")
            w.EnvBytes(9, Array.Empty(Of Byte)(), BitConverter.GetBytes(TranId))
        End If
        TranCount -= 1
    End Sub

    Private Sub RollbackTran(w As TdsBuf)
        If TranCount = 0 Then Throw New TsqlError(3903, 16, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        TranCount = 0
        Exec("ROLLBACK")
        w.EnvBytes(10, Array.Empty(Of Byte)(), BitConverter.GetBytes(TranId))
    End Sub

    ' ---- statements ----

    ''' <summary>Runs a batch's statements, each with its results and DONE token (FD in a batch,
    ''' FF in sp_executesql); stops at the first error, which goes out as an ERROR token.</summary>
    Private Function RunText(sql As String, w As TdsBuf, tok As Integer) As Boolean
        Try
            Return RunList(Parse(Tokenize(sql)), w, tok)
        Catch ex As TsqlError
            WriteError(w, ex, tok)
            Return False
        End Try
    End Function

    Private Function RunList(list As List(Of Stmt), w As TdsBuf, tok As Integer) As Boolean
        For Each s In list
            If s.Cond IsNot Nothing Then
                Dim go As Boolean
                Try
                    Dim tr As New Translator(Me)
                    Using cmd = Command("SELECT CASE WHEN " & tr.Expr(s.Cond, 0, s.Cond.Count) & " THEN 1 ELSE 0 END", tr)
                        go = CLng(cmd.ExecuteScalar()) = 1
                    End Using
                Catch ex As Exception
                    WriteError(w, ToError(ex), tok)
                    Return False
                End Try
                Dim branch = If(go, s.Body, s.ElseBody)
                If branch IsNot Nothing AndAlso Not RunList(branch, w, tok) Then Return False
            ElseIf s.Body IsNot Nothing Then
                If Not RunList(s.Body, w, tok) Then Return False
            Else
                Dim mark = w.S.Length
                Try
                    RunSimple(s.Toks, w, tok)
                Catch ex As Exception
                    ' The batch stops at the first failing statement, whereas SQL Server goes on
                    ' to the next statement after most statement-level errors, such as a key
                    ' violation.
                    w.S.SetLength(mark)
                    WriteError(w, ToError(ex), tok)
                    Return False
                End Try
            End If
        Next
        Return True
    End Function

    Private Sub WriteError(w As TdsBuf, e As TsqlError, tok As Integer)
        Console.Error.WriteLine("[" & CurDb & "] error " & e.Number & ": " & e.Message)
        w.Msg(&HAA, e.Number, 1, e.Cls, e.Message)
        w.Done(tok, More Or Failed, 0, 0)
    End Sub

    Private Sub RunSimple(t As List(Of Tok), w As TdsBuf, tok As Integer)
        If t(0).Kind <> TK.Word Then Throw Syntax(t(0).Text)
        Dim tr As New Translator(Me)
        Dim k0 = t(0).Text.ToUpperInvariant()
        Dim k1 = If(t.Count > 1, t(1).Text.ToUpperInvariant(), "")
        Select Case k0
            Case "SELECT"
                Query(tr.Expr(t, 0, t.Count), tr, tr.SelectHints(t), w, tok, tr.Unnamed(t))
            Case "WITH"
                Query(tr.Expr(t, 0, t.Count), tr, Nothing, w, tok)
            Case "INSERT"
                Dml(tr.Insert(t), tr, w, tok, &HC3)
            Case "UPDATE"
                Dml(tr.Update(t), tr, w, tok, &HC5)
            Case "DELETE"
                Dml(tr.Delete(t), tr, w, tok, &HC4)
            Case "TRUNCATE"
                Exec("DELETE FROM " & Ident(t(t.Count - 1).Text))
            Case "CREATE"
                Dim kind = t.Skip(1).First(Function(x) Not x.IsWord("UNIQUE", "CLUSTERED", "NONCLUSTERED")).Text.ToUpperInvariant()
                Select Case kind
                    Case "DATABASE"
                        CreateDb(t(2).Text)
                    Case "TABLE"
                        Dim ids As New List(Of String())
                        Exec(tr.CreateTable(t, ids))
                        For Each x In ids
                            Exec("CREATE TABLE IF NOT EXISTS __identity (tbl TEXT COLLATE NOCASE, col TEXT COLLATE NOCASE, type TEXT)")
                            Exec("INSERT INTO __identity VALUES (" & Lit(x(0)) & ", " & Lit(x(1)) & ", " & Lit(x(2)) & ")")
                        Next
                    Case "INDEX", "VIEW"
                        Dim f = Translator.Filter(t, 0, t.Count)
                        Exec(tr.Expr(f, 0, f.Count))
                    Case Else
                        Throw New TsqlError(102, 15, "CREATE " & kind & " is not supported by the stand-in.")
                End Select
            Case "DROP"
                Select Case k1
                    Case "DATABASE"
                        DropDb(t(2).Text)
                    Case "TABLE", "VIEW"
                        Exec(tr.Expr(t, 0, t.Count))
                        If k1 = "TABLE" AndAlso ColMap().ContainsKey("__identity") Then Exec("DELETE FROM __identity WHERE tbl = " & Lit(t(t.Count - 1).Text))
                    Case "INDEX"
                        Exec("DROP INDEX " & Ident(If(t.Count > 3 AndAlso t(3).IsWord("ON"), t(2).Text, t(t.Count - 1).Text)))
                    Case Else
                        Throw New TsqlError(102, 15, "DROP " & k1 & " is not supported by the stand-in.")
                End Select
            Case "ALTER"
                ' ALTER DATABASE is accepted and does nothing.
                If k1 = "TABLE" Then
                    AlterTable(t, tr)
                ElseIf k1 <> "DATABASE" Then
                    Throw Syntax(k1)
                End If
            Case "USE"
                UseDb(t(1).Text, w)
            Case "SET"
                If t(1).Kind = TK.Param Then Throw New TsqlError(102, 15, "Variables are not supported by the stand-in.")
                ' Other SET options are accepted and ignored; only NOCOUNT changes state here.
                If k1 = "NOCOUNT" Then NoCount = t(2).IsWord("ON")
            Case "BEGIN"
                BeginTran(w)
            Case "COMMIT"
                CommitTran(w)
            Case "ROLLBACK"
                RollbackTran(w)
            ' PRINT sends no message, whereas SQL Server returns the text as an informational
            ' message.
            Case "PRINT"
            Case "EXEC", "EXECUTE"
                ' Every EXEC fails with error 2812, and the name reported is the token after EXEC,
                ' uppercased.
                Throw New TsqlError(2812, 16, "Could not find stored procedure '" & k1 & "'.")
            Case Else
                Throw Syntax(t(0).Text)
        End Select
        If k0 = "CREATE" OrElse k0 = "DROP" OrElse k0 = "ALTER" Then
            Cols = Nothing
            Idents = Nothing
        End If
    End Sub

    ''' <summary>ALTER TABLE T ADD column ... | ADD CONSTRAINT ... | [WITH CHECK] CHECK CONSTRAINT x | DROP COLUMN c.</summary>
    Private Sub AlterTable(t As List(Of Tok), tr As Translator)
        Dim i = 2
        While i + 2 < t.Count AndAlso t(i + 1).IsOp(".")
            i += 2
        End While
        Dim table = t(i).Text
        i += 1
        If t(i).IsWord("WITH") Then i += 2
        ' CHECK and NOCHECK CONSTRAINT are ignored, so constraints are never disabled or
        ' re-enabled, unlike SQL Server.
        If t(i).IsWord("CHECK", "NOCHECK") Then Return
        If t(i).IsWord("DROP") Then
            If Not t(i + 1).IsWord("COLUMN") Then Throw New TsqlError(102, 15, "ALTER TABLE DROP CONSTRAINT is not supported by the stand-in.")
            Exec("ALTER TABLE " & Ident(table) & " DROP COLUMN " & Ident(t(i + 2).Text))
            Return
        End If
        If Not t(i).IsWord("ADD") Then Throw Syntax(t(i).Text)
        Dim starts = New List(Of Integer) From {i}
        starts.AddRange(SplitTop(t, i + 1, t.Count, Function(x) x.IsOp(",")))
        starts.Add(t.Count)
        For n = 0 To starts.Count - 2
            Dim a = starts(n) + 1, z = starts(n + 1)
            If t(a).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK") Then
                AddConstraint(table, Translator.Filter(t, a, z), tr)
            Else
                Exec("ALTER TABLE " & Ident(table) & " ADD COLUMN " & tr.Column(t, a, z, table, New List(Of String), New List(Of String())))
            End If
        Next
    End Sub

    ''' <summary>SQLite cannot add a constraint to a table: a key becomes a unique index; a foreign key,
    ''' check or default is written into the table's stored definition (SQLite applies it from there on).</summary>
    Private Sub AddConstraint(table As String, c As List(Of Tok), tr As Translator)
        Dim name = If(c(0).IsWord("CONSTRAINT"), c(1).Text, "C_" & table)
        Dim k = If(c(0).IsWord("CONSTRAINT"), 2, 0)
        If c(k).IsWord("PRIMARY", "UNIQUE") Then
            Dim open = k + 1
            While Not c(open).IsOp("(")
                open += 1
            End While
            ' A unique index admits NULL keys, so a PRIMARY KEY added this way does not make its
            ' columns NOT NULL as it does in SQL Server.
            Exec("CREATE UNIQUE INDEX " & Ident(name) & " ON " & Ident(table) & " " & tr.Expr(c, open, Match(c, open) + 1))
            Return
        End If
        Dim def As String
        Using cmd As New SqliteCommand("SELECT sql FROM sqlite_master WHERE type = 'table' AND name = $n COLLATE NOCASE", Db)
            cmd.Parameters.AddWithValue("$n", table)
            def = TryCast(cmd.ExecuteScalar(), String)
        End Using
        If def Is Nothing Then Throw New TsqlError(4902, 16, "Cannot find the object """ & table & """ because it does not exist or you do not have permissions.")
        If c(k).IsWord("DEFAULT") Then
            ' DEFAULT (value) FOR [column]: written into that column's definition
            Dim forAt = SplitTop(c, k + 1, c.Count, Function(x) x.IsWord("FOR"))
            If forAt.Count = 0 Then Throw Syntax("DEFAULT")
            Dim m = Regex.Match(def, "\[" & Regex.Escape(c(forAt(0) + 1).Text) & "\] \S+( COLLATE CI)?", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New TsqlError(1752, 16, "Column '" & c(forAt(0) + 1).Text & "' is not valid for a DEFAULT constraint.")
            def = def.Insert(m.Index + m.Length, " DEFAULT (" & tr.Expr(c, k + 1, forAt(0)) & ")")
        Else
            ' Rows already in the table are not checked against an added foreign key or check,
            ' whereas SQL Server checks them by default for a new constraint.
            def = def.Substring(0, def.LastIndexOf(")"c)) & ", " & tr.Expr(c, 0, c.Count) & ")"
        End If
        Dim version As Long
        Using cmd As New SqliteCommand("PRAGMA schema_version", Db)
            version = CLng(cmd.ExecuteScalar())
        End Using
        Exec("PRAGMA writable_schema = ON")
        Try
            Using cmd As New SqliteCommand("UPDATE sqlite_master SET sql = $s WHERE type = 'table' AND name = $n COLLATE NOCASE", Db)
                cmd.Parameters.AddWithValue("$s", def)
                cmd.Parameters.AddWithValue("$n", table)
                cmd.ExecuteNonQuery()
            End Using
            Exec("PRAGMA schema_version = " & (version + 1))
        Finally
            Exec("PRAGMA writable_schema = OFF")
        End Try
    End Sub

    Private Sub Exec(sql As String)
        Using cmd As New SqliteCommand(sql, Db)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Command(sql As String, tr As Translator) As SqliteCommand
        Dim cmd As New SqliteCommand(sql, Db)
        For Each p In tr.Params
            Dim v As Object = Nothing
            If Not Args.TryGetValue(p, v) Then
                cmd.Dispose()
                Throw New TsqlError(137, 15, "Must declare the scalar variable """ & p & """.")
            End If
            cmd.Parameters.AddWithValue(p, If(v, DBNull.Value))
        Next
        Return cmd
    End Function

    Private Sub Dml(sql As String, tr As Translator, w As TdsBuf, tok As Integer, curCmd As Integer)
        Using cmd = Command(sql, tr)
            Dim n = cmd.ExecuteNonQuery()
            w.Done(tok, More Or If(NoCount, 0, Counted), curCmd, n)
        End Using
    End Sub

    ''' <summary>A result set: each column with the type its table declares, else the one the select
    ''' list states, else one fitting its values.</summary>
    Private Sub Query(sql As String, tr As Translator, hints As List(Of String), w As TdsBuf, tok As Integer, Optional unnamed As List(Of Boolean) = Nothing)
        Dim names As String(), decls As String(), rows As New List(Of Object())
        Using cmd = Command(sql, tr), r = cmd.ExecuteReader()
            Dim n = r.FieldCount
            ReDim names(n - 1)
            ReDim decls(n - 1)
            For i = 0 To n - 1
                names(i) = If(unnamed IsNot Nothing AndAlso i < unnamed.Count AndAlso unnamed(i), "", r.GetName(i))
                Try
                    decls(i) = r.GetDataTypeName(i)
                Catch ex As InvalidOperationException
                End Try
            Next
            While r.Read()
                Dim v(n - 1) As Object
                r.GetValues(v)
                rows.Add(v)
            End While
        End Using
        Dim types(names.Length - 1) As ColType
        For i = 0 To names.Length - 1
            Dim d = decls(i), c = i
            If String.Equals(d, "integer", StringComparison.OrdinalIgnoreCase) AndAlso IdentType(names(i)) IsNot Nothing Then
                types(i) = ColType.FromDecl(IdentType(names(i)))
                types(i).Identity = True
            ElseIf d IsNot Nothing AndAlso d <> d.ToUpperInvariant() Then
                types(i) = ColType.FromDecl(d)
            End If
            If types(i) Is Nothing AndAlso hints IsNot Nothing AndAlso i < hints.Count Then
                types(i) = ColType.FromDecl(hints(i))
                If types(i) IsNot Nothing AndAlso (types(i).Kind = "int" OrElse types(i).Kind = "bit") AndAlso rows.Any(Function(x) TypeOf x(c) Is Double) Then types(i) = Nothing
            End If
            If types(i) Is Nothing Then types(i) = ColType.Infer(rows, i)
        Next
        Dim body As New TdsBuf()
        body.B(&H81)
        body.U16(names.Length)
        For i = 0 To names.Length - 1
            body.I32(0)
            body.U16(If(types(i).Identity, &H19, &H9))
            types(i).WriteInfo(body)
            body.BVarChar(names(i))
        Next
        For Each row In rows
            body.B(&HD1)
            For i = 0 To names.Length - 1
                types(i).WriteValue(body, row(i))
            Next
        Next
        w.Bytes(body.ToArray())
        w.Done(tok, More Or If(NoCount, 0, Counted), &HC1, rows.Count)
    End Sub

    ''' <summary>SQLite's errors as SQL Server's numbers.</summary>
    Private Function ToError(ex As Exception) As TsqlError
        If TypeOf ex Is TsqlError Then Return CType(ex, TsqlError)
        Dim se = TryCast(ex, SqliteException)
        If se Is Nothing Then Return New TsqlError(8114, 16, "Error converting data type (stand-in: " & ex.Message & ").")
        Dim m = se.Message
        Dim q1 = m.IndexOf("'"c), q2 = m.LastIndexOf("'"c)
        Dim inner = If(q1 >= 0 AndAlso q2 > q1, m.Substring(q1 + 1, q2 - q1 - 1), m)
        Dim obj = inner.Substring(inner.IndexOf(":"c) + 1).Trim().Split(","c)(0)
        Dim table = obj.Split("."c)(0), col = obj.Substring(obj.IndexOf("."c) + 1)
        Select Case se.SqliteExtendedErrorCode
            Case 1555
                ' The constraint name is built from the table name, not the name the constraint
                ' was declared with.
                Return New TsqlError(2627, 14, "Violation of PRIMARY KEY constraint 'PK_" & table & "'. Cannot insert duplicate key in object 'dbo." & table & "'.")
            Case 2067
                Return New TsqlError(2627, 14, "Violation of UNIQUE KEY constraint 'UQ_" & table & "'. Cannot insert duplicate key in object 'dbo." & table & "'.")
            Case 1299
                Return New TsqlError(515, 16, "Cannot insert the value NULL into column '" & col & "', table '" & CurDb & ".dbo." & table & "'; column does not allow nulls.")
            Case 787
                ' The message lacks the constraint, table and column that SQL Server names.
                Return New TsqlError(547, 16, "The statement conflicted with a FOREIGN KEY constraint in database '" & CurDb & "'.")
            Case 275
                Return New TsqlError(547, 16, "The statement conflicted with a CHECK constraint in database '" & CurDb & "'.")
        End Select
        If se.SqliteErrorCode = 5 OrElse se.SqliteErrorCode = 6 Then Return New TsqlError(1222, 16, "Lock request time out period exceeded.")
        If inner.StartsWith("no such table: ") Then Return New TsqlError(208, 16, "Invalid object name '" & LastPart(inner.Substring(15)) & "'.")
        If inner.StartsWith("no such column: ") Then Return New TsqlError(207, 16, "Invalid column name '" & LastPart(inner.Substring(16)) & "'.")
        If inner.Contains("already exists") Then Return New TsqlError(2714, 16, "There is already an object named '" & inner.Split(" "c).Reverse().Skip(2).FirstOrDefault() & "' in the database.")
        Return New TsqlError(102, 15, "Incorrect syntax (stand-in: " & inner & ").")
    End Function
End Class
