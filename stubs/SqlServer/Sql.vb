' Stand-in for SQL Server, used for development and tests only: this file reads the T-SQL that the
' project sends, splits a batch into statements and rewrites what SQLite lacks.
Imports System.Data.SqlTypes
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Reads T-SQL text and rewrites it as SQLite SQL. Tokenize turns the text into tokens. Parse
''' groups the tokens into IF, BEGIN ... END and simple statements; a simple statement ends at a
''' semicolon or at a keyword that starts another statement. Translator then rewrites each
''' statement's tokens, mapping functions, types, names and catalog views, and collects the
''' parameter names it meets.
''' </summary>
Friend Enum TK
    Word
    Name
    Str
    Num
    Param
    Op
End Enum

Friend Class Tok
    Public Kind As TK
    Public Text As String

    Public Sub New(kind As TK, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub

    Public Function IsWord(ParamArray words() As String) As Boolean
        If Kind <> TK.Word Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Function IsOp(s As String) As Boolean
        Return Kind = TK.Op AndAlso Text = s
    End Function

    Public ReadOnly Property IsIdent As Boolean
        Get
            Return Kind = TK.Word OrElse Kind = TK.Name
        End Get
    End Property
End Class

''' <summary>A statement: simple (Toks), IF (Cond, Body, ElseBody) or BEGIN ... END block (Body).</summary>
Friend Class Stmt
    Public Toks As List(Of Tok)
    Public Cond As List(Of Tok)
    Public Body As List(Of Stmt)
    Public ElseBody As List(Of Stmt)
End Class

''' <summary>An error sent to the client with SQL Server's number and class.</summary>
Friend Class TsqlError
    Inherits Exception
    Public ReadOnly Number As Integer
    Public ReadOnly Cls As Byte

    Public Sub New(number As Integer, cls As Byte, message As String)
        MyBase.New(message)
        Me.Number = number
        Me.Cls = cls
    End Sub
End Class

Friend Module Sql
    Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Public Function Syntax(near As String) As TsqlError
        Return New TsqlError(102, 15, "Incorrect syntax near '" & near & "'.")
    End Function

    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c OrElse c = "@"c
    End Function

    Public Function Tokenize(s As String) As List(Of Tok)
        Dim r As New List(Of Tok), i = 0, n = s.Length
        While i < n
            Dim c = s(i)
            Dim nx As Char = If(i + 1 < n, s(i + 1), ChrW(0))
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso nx = "-"c Then
                While i < n AndAlso s(i) <> vbLf(0)
                    i += 1
                End While
            ElseIf c = "/"c AndAlso nx = "*"c Then
                Dim j = s.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(j < 0, n, j + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso nx = "'"c) Then
                i += If(c = "'"c, 1, 2)
                Dim sb As New StringBuilder
                Do
                    If i >= n Then Throw New TsqlError(105, 15, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.")
                    If s(i) = "'"c Then
                        If i + 1 < n AndAlso s(i + 1) = "'"c Then
                            sb.Append("'"c)
                            i += 2
                        Else
                            i += 1
                            Exit Do
                        End If
                    Else
                        sb.Append(s(i))
                        i += 1
                    End If
                Loop
                r.Add(New Tok(TK.Str, sb.ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                ' Text in double quotes always becomes a name here. SQL Server does this only with
                ' QUOTED_IDENTIFIER ON; with it OFF, it reads such text as a string.
                Dim close = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder
                i += 1
                While i < n
                    If s(i) = close Then
                        If i + 1 < n AndAlso s(i + 1) = close Then
                            sb.Append(close)
                            i += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    sb.Append(s(i))
                    i += 1
                End While
                i += 1
                r.Add(New Tok(TK.Name, sb.ToString()))
            ElseIf c = "@"c Then
                Dim j = i + 1
                While j < n AndAlso IsWordChar(s(j))
                    j += 1
                End While
                r.Add(New Tok(TK.Param, s.Substring(i, j - i)))
                i = j
            ElseIf c = "0"c AndAlso (nx = "x"c OrElse nx = "X"c) Then
                Dim j = i + 2
                While j < n AndAlso Uri.IsHexDigit(s(j))
                    j += 1
                End While
                Dim hex = s.Substring(i + 2, j - i - 2)
                If hex.Length Mod 2 = 1 Then hex = "0" & hex
                r.Add(New Tok(TK.Num, "X'" & hex & "'"))
                i = j
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(nx)) Then
                Dim j = i
                While j < n AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c)
                    j += 1
                End While
                If j < n AndAlso (s(j) = "e"c OrElse s(j) = "E"c) Then
                    j += 1
                    If j < n AndAlso (s(j) = "+"c OrElse s(j) = "-"c) Then j += 1
                    While j < n AndAlso Char.IsDigit(s(j))
                        j += 1
                    End While
                End If
                r.Add(New Tok(TK.Num, s.Substring(i, j - i)))
                i = j
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim j = i
                While j < n AndAlso IsWordChar(s(j))
                    j += 1
                End While
                r.Add(New Tok(TK.Word, s.Substring(i, j - i)))
                i = j
            Else
                Dim two = If(i + 1 < n, s.Substring(i, 2), "")
                If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "!<" OrElse two = "!>" OrElse two = "||" Then
                    r.Add(New Tok(TK.Op, two))
                    i += 2
                Else
                    r.Add(New Tok(TK.Op, c.ToString()))
                    i += 1
                End If
            End If
        End While
        Return r
    End Function

    ' ---- splitting a batch into statements ----

    Public Function Parse(t As List(Of Tok)) As List(Of Stmt)
        Dim r As New List(Of Stmt), pos = 0
        While pos < t.Count
            Dim s = ParseOne(t, pos)
            If s IsNot Nothing Then r.Add(s)
        End While
        Return r
    End Function

    Private Sub SkipSemis(t As List(Of Tok), ByRef pos As Integer)
        While pos < t.Count AndAlso t(pos).IsOp(";")
            pos += 1
        End While
    End Sub

    Private Function ParseOne(t As List(Of Tok), ByRef pos As Integer) As Stmt
        SkipSemis(t, pos)
        If pos >= t.Count Then Return Nothing
        Dim k = t(pos)
        If k.IsWord("IF") Then
            pos += 1
            Dim start = pos, depth = 0
            While pos < t.Count
                If t(pos).IsOp("(") Then depth += 1
                If t(pos).IsOp(")") Then depth -= 1
                If depth = 0 AndAlso pos > start AndAlso IsStart(t, pos, "") Then Exit While
                pos += 1
            End While
            Dim s As New Stmt With {.Cond = t.GetRange(start, pos - start)}
            Dim body = ParseOne(t, pos)
            If body Is Nothing Then Throw Syntax("IF")
            s.Body = New List(Of Stmt) From {body}
            SkipSemis(t, pos)
            If pos < t.Count AndAlso t(pos).IsWord("ELSE") Then
                pos += 1
                Dim e = ParseOne(t, pos)
                If e Is Nothing Then Throw Syntax("ELSE")
                s.ElseBody = New List(Of Stmt) From {e}
            End If
            Return s
        End If
        If k.IsWord("BEGIN") AndAlso Not (pos + 1 < t.Count AndAlso t(pos + 1).IsWord("TRAN", "TRANSACTION")) Then
            pos += 1
            Dim s As New Stmt With {.Body = New List(Of Stmt)}
            Do
                SkipSemis(t, pos)
                If pos >= t.Count Then Throw Syntax("BEGIN")
                If t(pos).IsWord("END") Then Exit Do
                s.Body.Add(ParseOne(t, pos))
            Loop
            pos += 1
            Return s
        End If
        Dim first = k.Text.ToUpperInvariant()
        Dim begin = pos, d = 0, cases = 0
        pos += 1
        While pos < t.Count
            Dim x = t(pos)
            If x.IsOp("(") Then
                d += 1
            ElseIf x.IsOp(")") Then
                d -= 1
            ElseIf d = 0 Then
                If x.IsOp(";") Then Exit While
                If x.IsWord("CASE") Then
                    cases += 1
                ElseIf x.IsWord("END") Then
                    If cases = 0 Then Exit While
                    cases -= 1
                ElseIf x.IsWord("ELSE") Then
                    If cases = 0 Then Exit While
                ElseIf IsStart(t, pos, first) Then
                    Exit While
                End If
            End If
            pos += 1
        End While
        Return New Stmt With {.Toks = t.GetRange(begin, pos - begin)}
    End Function

    ''' <summary>Whether the word at pos starts a new statement (T-SQL needs no semicolons).</summary>
    Private Function IsStart(t As List(Of Tok), pos As Integer, first As String) As Boolean
        Dim k = t(pos)
        If k.Kind <> TK.Word Then Return False
        Dim prev = If(pos > 0, t(pos - 1), Nothing)
        Select Case k.Text.ToUpperInvariant()
            Case "SELECT"
                If first = "INSERT" OrElse first = "CREATE" OrElse first = "ALTER" OrElse first = "WITH" Then Return False
                Return prev Is Nothing OrElse Not prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT")
            Case "INSERT", "UPDATE", "DELETE"
                Return prev Is Nothing OrElse Not prev.IsWord("ON")
            Case "SET"
                If first = "UPDATE" OrElse first = "ALTER" Then Return False
                Return prev Is Nothing OrElse Not prev.IsWord("DELETE", "UPDATE")
            Case "CREATE", "DROP", "ALTER", "USE", "IF", "EXEC", "EXECUTE", "PRINT", "BEGIN", "COMMIT",
                 "ROLLBACK", "DECLARE", "TRUNCATE", "WHILE", "RETURN", "GRANT", "GO"
                Return True
        End Select
        Return False
    End Function

    ' ---- helpers shared by the translator and the session ----

    Public Function Match(t As List(Of Tok), open As Integer) As Integer
        Dim d = 0
        For i = open To t.Count - 1
            If t(i).IsOp("(") Then d += 1
            If t(i).IsOp(")") Then
                d -= 1
                If d = 0 Then Return i
            End If
        Next
        Throw Syntax("(")
    End Function

    ''' <summary>Indexes of the top-level occurrences of a separator in [a, b).</summary>
    Public Function SplitTop(t As List(Of Tok), a As Integer, b As Integer, isSep As Func(Of Tok, Boolean)) As List(Of Integer)
        Dim r As New List(Of Integer), d = 0
        For i = a To b - 1
            If t(i).IsOp("(") Then d += 1
            If t(i).IsOp(")") Then d -= 1
            If d = 0 AndAlso isSep(t(i)) Then r.Add(i)
        Next
        Return r
    End Function

    Public Function Lit(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    Public Function Ident(s As String) As String
        Return "[" & s & "]"
    End Function

    ''' <summary>The last part of a name such as [dbo].[T] or dbo.T, without brackets.</summary>
    Public Function LastPart(s As String) As String
        Dim p = s.Split("."c)
        Return p(p.Length - 1).Trim().Trim("["c, "]"c, """"c)
    End Function

    ''' <summary>SQL Server type name and arguments as the name declared in SQLite: int, money,
    ''' decimal_18_4, varchar_15, varchar_max ... (SQLite keeps it as the column's declared type).</summary>
    Public Function DeclType(name As String, args As List(Of String)) As String
        Dim b = name.ToLowerInvariant()
        Dim a0 = If(args.Count > 0, args(0).ToLowerInvariant(), Nothing)
        Select Case b
            Case "int", "integer" : Return "int"
            Case "real" : Return "float_24"
            Case "float" : Return If(a0 IsNot Nothing AndAlso a0 <> "max" AndAlso CInt(a0) <= 24, "float_24", "float")
            Case "decimal", "numeric", "dec"
                Return "decimal_" & If(a0, "18") & "_" & If(args.Count > 1, args(1), "0")
            Case "char", "varchar", "nchar", "nvarchar", "binary", "varbinary"
                ' A length left out gives 30 here in every place, column definitions included. SQL
                ' Server uses 30 only in CAST and CONVERT, and 1 in a declaration.
                Return b & "_" & If(a0, "30")
            ' These get the same declared name as datetime, unlike SQL Server, where datetime2
            ' keeps up to 100 ns and datetimeoffset keeps its offset.
            Case "datetime2", "smalldatetime", "datetimeoffset" : Return "datetime"
            Case "sysname" : Return "nvarchar_128"
            Case "xml" : Return "ntext"
            Case "timestamp", "rowversion" : Return "varbinary_8"
        End Select
        Return b
    End Function

    Public Function IsTextType(decl As String) As Boolean
        If decl Is Nothing Then Return False
        Dim b = decl.Split("_"c)(0)
        Return b = "char" OrElse b = "varchar" OrElse b = "nchar" OrElse b = "nvarchar" OrElse b = "text" OrElse b = "ntext"
    End Function

    ''' <summary>The one text form of a datetime in SQLite: yyyy-MM-dd HH:mm:ss.fff, rounded as SQL Server's datetime.</summary>
    Public Function DateText(d As DateTime) As String
        Return New SqlDateTime(d).Value.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    End Function

    Public Function ParseDate(v As Object) As DateTime
        If TypeOf v Is Long Then Return DateTime.ParseExact(v.ToString(), "yyyyMMdd", Inv)
        Return DateTime.Parse(CStr(v), Inv, DateTimeStyles.AllowWhiteSpaces)
    End Function

    Private ReadOnly DateLit As New Regex("^\d{4}-\d{1,2}-\d{1,2}([ T]\d{1,2}:\d{2}(:\d{2}(\.\d{1,7})?)?)?$")

    ''' <summary>A string literal that is a date is stored and compared in the one datetime form.</summary>
    Public Function NormDate(s As String) As String
        If DateLit.IsMatch(s) Then
            Dim d As DateTime
            If DateTime.TryParse(s, Inv, DateTimeStyles.None, d) Then Return DateText(d)
        End If
        Return s
    End Function
End Module

''' <summary>Rewrites one statement's tokens into SQLite SQL; collects the parameters it uses.</summary>
Friend Class Translator
    Private ReadOnly S As Session
    Public ReadOnly Params As New HashSet(Of String)

    Public Sub New(s As Session)
        Me.S = s
    End Sub

    Private Shared Sub Put(o As StringBuilder, s As String)
        If o.Length > 0 AndAlso s <> ")" AndAlso s <> "," AndAlso o(o.Length - 1) <> "("c Then o.Append(" "c)
        o.Append(s)
    End Sub

    Private Shared ReadOnly TextFuncs As String() = {"LTRIM", "RTRIM", "UPPER", "LOWER", "SUBSTRING", "SUBSTR", "REPLACE", "LEFT", "RIGHT", "SPACE", "REPLICATE", "DATENAME", "NEWID"}
    Private Shared ReadOnly Hints As String() = {"NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "TABLOCK", "TABLOCKX", "PAGLOCK", "XLOCK", "READUNCOMMITTED", "READCOMMITTED", "SERIALIZABLE", "REPEATABLEREAD"}

    ''' <summary>Translates tokens [a, b).</summary>
    Public Function Expr(t As List(Of Tok), a As Integer, b As Integer) As String
        Dim o As New StringBuilder
        Dim limits As New Dictionary(Of Integer, String)
        Dim parenText As New Stack(Of Boolean)
        Dim depth = 0, lastText = False, funcText = False
        Dim i = a
        While i < b
            Dim k = t(i)
            Dim call1 = i + 1 < b AndAlso t(i + 1).IsOp("(")
            Select Case k.Kind
                Case TK.Str
                    Put(o, Lit(NormDate(k.Text)))
                    lastText = True
                Case TK.Num
                    Put(o, k.Text)
                    lastText = False
                Case TK.Param
                    Put(o, ParamSql(k.Text))
                    lastText = S.ParamIsText(k.Text)
                Case TK.Op
                    Select Case k.Text
                        Case "("
                            depth += 1
                            parenText.Push(funcText)
                            funcText = False
                            Put(o, "(")
                        Case ")"
                            If limits.ContainsKey(depth) Then
                                Put(o, "LIMIT " & limits(depth))
                                limits.Remove(depth)
                            End If
                            depth -= 1
                            lastText = parenText.Count > 0 AndAlso parenText.Pop()
                            Put(o, ")")
                        Case "+"
                            Put(o, If(lastText OrElse NextIsText(t, i + 1, b), "||", "+"))
                            lastText = False
                        Case Else
                            Put(o, k.Text)
                            lastText = False
                    End Select
                Case Else
                    Dim u = k.Text.ToUpperInvariant()
                    ' Table hints such as WITH (NOLOCK) are skipped whole, so they have no effect
                    ' here, whereas SQL Server applies them.
                    If k.Kind = TK.Word AndAlso u = "WITH" AndAlso call1 AndAlso i + 2 < b AndAlso t(i + 2).IsWord(Hints) Then
                        i = Match(t, i + 1) + 1
                        Continue While
                    End If
                    If k.Kind = TK.Word AndAlso call1 Then
                        Select Case u
                            Case "CAST"
                                Dim j = Match(t, i + 1)
                                Dim asAt = SplitTop(t, i + 2, j, Function(x) x.IsWord("AS"))
                                If asAt.Count = 0 Then Throw Syntax("CAST")
                                Dim ty = TypeOf_(t, asAt(asAt.Count - 1) + 1, j)
                                Put(o, "tsql_convert(" & Lit(ty) & ", " & Expr(t, i + 2, asAt(asAt.Count - 1)) & ")")
                                lastText = IsTextType(ty)
                                i = j + 1
                                Continue While
                            Case "CONVERT"
                                Dim j = Match(t, i + 1)
                                Dim commas = SplitTop(t, i + 2, j, Function(x) x.IsOp(","))
                                If commas.Count = 0 Then Throw Syntax("CONVERT")
                                Dim ty = TypeOf_(t, i + 2, commas(0))
                                Put(o, "tsql_convert(" & Lit(ty) & ", " & Expr(t, commas(0) + 1, j) & ")")
                                lastText = IsTextType(ty)
                                i = j + 1
                                Continue While
                            Case "DATEADD", "DATEDIFF", "DATEPART", "DATENAME"
                                Put(o, u.ToLowerInvariant() & "(" & Lit(t(i + 2).Text))
                                depth += 1
                                parenText.Push(u = "DATENAME")
                                i += 3
                                Continue While
                            Case "OBJECT_ID"
                                Dim j = Match(t, i + 1)
                                ' This yields the table or view name as text, or NULL, rather than
                                ' SQL Server's integer object id. Only tables and views are found,
                                ' and any second argument (the object type) is ignored.
                                Put(o, "(SELECT name FROM sqlite_master WHERE type IN ('table','view') AND name = " & Lit(LastPart(t(i + 2).Text)) & " COLLATE NOCASE)")
                                i = j + 1
                                Continue While
                            Case "DB_ID"
                                Dim j = Match(t, i + 1)
                                ' Gives 1 for any database that exists, where SQL Server gives
                                ' that database's own id.
                                Put(o, If(S.FindCatalog(t(i + 2).Text) Is Nothing, "NULL", "1"))
                                i = j + 1
                                Continue While
                            Case "DB_NAME"
                                ' The argument is ignored and the current database is always
                                ' named, while SQL Server's DB_NAME(id) names the database with
                                ' that id.
                                Put(o, Lit(S.CurDb))
                                i = Match(t, i + 1) + 1
                                Continue While
                            Case "ISNULL" : Put(o, "ifnull")
                            Case "LEFT", "RIGHT" : Put(o, "tsql_" & u.ToLowerInvariant())
                            Case "SCOPE_IDENTITY"
                                ' Same expression as @@IDENTITY, unlike SQL Server, where
                                ' SCOPE_IDENTITY leaves out identity values made by triggers.
                                Put(o, "nullif(last_insert_rowid(), 0)")
                                i = Match(t, i + 1) + 1
                                Continue While
                            Case "GETDATE", "SYSDATETIME", "CURRENT_TIMESTAMP" : Put(o, "getdate")
                            Case Else : Put(o, k.Text)
                        End Select
                        funcText = Array.IndexOf(TextFuncs, u) >= 0
                        lastText = False
                    ElseIf k.Kind = TK.Word AndAlso u = "TOP" Then
                        Dim j = i + 1, n As String
                        If t(j).IsOp("(") Then
                            Dim c = Match(t, j)
                            n = Expr(t, j + 1, c)
                            j = c + 1
                        Else
                            n = If(t(j).Kind = TK.Param, ParamSql(t(j).Text), t(j).Text)
                            j += 1
                        End If
                        ' With PERCENT the limit is dropped, so all rows come back where SQL
                        ' Server returns that share of them. WITH TIES is skipped as well, so rows
                        ' tied with the last one are not added.
                        If j < b AndAlso t(j).IsWord("PERCENT") Then
                            j += 1
                            n = Nothing
                        End If
                        If j + 1 < b AndAlso t(j).IsWord("WITH") AndAlso t(j + 1).IsWord("TIES") Then j += 2
                        If n IsNot Nothing Then limits(depth) = n
                        i = j
                        Continue While
                    ElseIf k.Kind = TK.Word AndAlso u = "CURRENT_TIMESTAMP" Then
                        Put(o, "getdate()")
                        lastText = False
                    Else
                        i = PutName(o, t, i, b, lastText)
                        Continue While
                    End If
            End Select
            i += 1
        End While
        If limits.ContainsKey(0) Then Put(o, "LIMIT " & limits(0))
        Return o.ToString()
    End Function

    ''' <summary>Writes a possibly dotted name; drops database and dbo parts; maps the catalog views.
    ''' Returns the index after the name.</summary>
    Private Function PutName(o As StringBuilder, t As List(Of Tok), i As Integer, b As Integer, ByRef lastText As Boolean) As Integer
        Dim parts As New List(Of Tok) From {t(i)}
        Dim j = i + 1
        While j < b AndAlso t(j).IsOp(".")
            If j + 1 < b AndAlso t(j + 1).IsOp(".") Then
                parts.Add(Nothing)
                j += 1
            ElseIf j + 1 < b AndAlso (t(j + 1).IsIdent OrElse t(j + 1).IsOp("*")) Then
                parts.Add(t(j + 1))
                j += 2
            Else
                Exit While
            End If
        End While
        Dim last = parts(parts.Count - 1)
        Dim lu = last.Text.ToUpperInvariant()
        Dim sysPrefix = parts.Take(parts.Count - 1).Any(Function(p) p IsNot Nothing AndAlso (p.Text.Equals("sys", StringComparison.OrdinalIgnoreCase) OrElse p.Text.Equals("INFORMATION_SCHEMA", StringComparison.OrdinalIgnoreCase)))
        Dim view = S.CatalogView(lu, sysPrefix OrElse lu.StartsWith("SYS"), parts.Count > 1 AndAlso parts(0) IsNot Nothing AndAlso parts(0).Text.Equals("INFORMATION_SCHEMA", StringComparison.OrdinalIgnoreCase))
        If view IsNot Nothing Then
            Put(o, view)
            lastText = False
            Return j
        End If
        Dim keep = 0
        For p = 0 To parts.Count - 2
            If parts(p) Is Nothing OrElse parts(p).Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) Then keep = p + 1
        Next
        If parts.Count - keep = 1 Then
            Put(o, If(last.Kind = TK.Name, Ident(last.Text), last.Text))
        Else
            Put(o, String.Join(".", parts.Skip(keep).Select(Function(p) If(p.IsOp("*"), "*", Ident(p.Text)))))
        End If
        lastText = S.IsTextColumn(last.Text)
        Return j
    End Function

    Private Function NextIsText(t As List(Of Tok), j As Integer, b As Integer) As Boolean
        If j >= b Then Return False
        Dim k = t(j)
        Select Case k.Kind
            Case TK.Str : Return True
            Case TK.Param : Return S.ParamIsText(k.Text)
            Case TK.Word, TK.Name
                If j + 1 < b AndAlso t(j + 1).IsOp("(") Then
                    If k.IsWord("CONVERT") Then
                        Dim c = SplitTop(t, j + 2, Match(t, j + 1), Function(x) x.IsOp(","))
                        Return c.Count > 0 AndAlso IsTextType(TypeOf_(t, j + 2, c(0)))
                    End If
                    If k.IsWord("CAST") Then
                        Dim e = Match(t, j + 1)
                        Dim asAt = SplitTop(t, j + 2, e, Function(x) x.IsWord("AS"))
                        Return asAt.Count > 0 AndAlso IsTextType(TypeOf_(t, asAt(asAt.Count - 1) + 1, e))
                    End If
                    Return Array.IndexOf(TextFuncs, k.Text.ToUpperInvariant()) >= 0
                End If
                Dim n = j
                While n + 2 < b AndAlso t(n + 1).IsOp(".") AndAlso t(n + 2).IsIdent
                    n += 2
                End While
                Return S.IsTextColumn(t(n).Text)
        End Select
        Return False
    End Function

    Private Function ParamSql(p As String) As String
        Select Case p.ToUpperInvariant()
            Case "@@IDENTITY" : Return "nullif(last_insert_rowid(), 0)"
            ' SQLite's changes() counts only rows changed by INSERT, UPDATE or DELETE, while SQL
            ' Server's @@ROWCOUNT also counts rows a SELECT returns.
            Case "@@ROWCOUNT" : Return "changes()"
            Case "@@TRANCOUNT" : Return S.TranCount.ToString(Inv)
            ' Always 0 here, whereas SQL Server gives the number of the error raised by the last
            ' statement.
            Case "@@ERROR" : Return "0"
            Case "@@SPID" : Return S.Spid.ToString(Inv)
            ' A fixed text, not the version string SQL Server reports.
            Case "@@VERSION" : Return Lit("Microsoft SQL Server stand-in (SQLite)")
            ' Only the machine name; for a named instance SQL Server also adds the instance name.
            Case "@@SERVERNAME" : Return Lit(Environment.MachineName)
        End Select
        Dim n = p.ToLowerInvariant()
        Params.Add(n)
        Return n
    End Function

    ''' <summary>A type written as tokens [a, b), such as varchar(10) or [decimal] (18, 2), in the declared form.</summary>
    Public Function TypeOf_(t As List(Of Tok), a As Integer, b As Integer) As String
        Dim args As New List(Of String)
        For i = a + 1 To b - 1
            If t(i).Kind = TK.Num OrElse t(i).Kind = TK.Word Then args.Add(t(i).Text)
        Next
        Return DeclType(t(a).Text, args)
    End Function

    ' ---- statements ----

    Public Function Update(t As List(Of Tok)) As String
        ' UPDATE T SET c = e, ... [FROM ...] [WHERE ...]: a money or decimal column set from an
        ' expression is rounded to its scale, so values stay equal to what a client sends back.
        Dim setAt = SplitTop(t, 0, t.Count, Function(x) x.IsWord("SET"))
        If setAt.Count = 0 Then Throw Syntax("UPDATE")
        Dim table = LastPart(t(setAt(0) - 1).Text)
        Dim endAt = SplitTop(t, setAt(0), t.Count, Function(x) x.IsWord("WHERE", "FROM", "OUTPUT"))
        Dim e = If(endAt.Count > 0, endAt(0), t.Count)
        Dim o As New StringBuilder(Expr(t, 0, setAt(0) + 1))
        Dim starts = New List(Of Integer) From {setAt(0)}
        starts.AddRange(SplitTop(t, setAt(0) + 1, e, Function(x) x.IsOp(",")))
        starts.Add(e)
        For n = 0 To starts.Count - 2
            Dim a = starts(n) + 1, z = starts(n + 1)
            Dim eq = SplitTop(t, a, z, Function(x) x.IsOp("="))
            If eq.Count = 0 Then Throw Syntax("SET")
            Dim rhs = Expr(t, eq(0) + 1, z)
            Dim ty = S.ColumnType(table, t(eq(0) - 1).Text)
            If z - eq(0) > 2 AndAlso ty IsNot Nothing AndAlso (ty = "money" OrElse ty = "smallmoney" OrElse ty.StartsWith("decimal_")) Then
                rhs = "round(" & rhs & ", " & If(ty.StartsWith("decimal_"), ty.Split("_"c)(2), "4") & ")"
            End If
            o.Append(If(n = 0, " ", ", ")).Append(Expr(t, a, eq(0))).Append(" = ").Append(rhs)
        Next
        If e < t.Count Then o.Append(" "c).Append(Expr(t, e, t.Count))
        Return o.ToString()
    End Function

    Public Function Insert(t As List(Of Tok)) As String
        If t.Count > 1 AndAlso Not t(1).IsWord("INTO") Then Return "INSERT INTO " & Expr(t, 1, t.Count)
        Return Expr(t, 0, t.Count)
    End Function

    Public Function Delete(t As List(Of Tok)) As String
        If t.Count > 1 AndAlso Not t(1).IsWord("FROM") Then Return "DELETE FROM " & Expr(t, 1, t.Count)
        Return Expr(t, 0, t.Count)
    End Function

    ''' <summary>The items [a, z) of a SELECT's list; Nothing when one is * (positions unknown).</summary>
    Private Function SelectItems(t As List(Of Tok)) As List(Of Integer())
        Dim i = 1
        While i < t.Count AndAlso t(i).IsWord("DISTINCT", "ALL")
            i += 1
        End While
        If i < t.Count AndAlso t(i).IsWord("TOP") Then i += If(t(i + 1).IsOp("("), Match(t, i + 1) - i + 1, 2)
        Dim ends = SplitTop(t, i, t.Count, Function(x) x.IsWord("FROM", "INTO", "WHERE", "UNION", "ORDER", "GROUP"))
        Dim e = If(ends.Count > 0, ends(0), t.Count)
        Dim starts = New List(Of Integer) From {i - 1}
        starts.AddRange(SplitTop(t, i, e, Function(x) x.IsOp(",")))
        starts.Add(e)
        Dim r As New List(Of Integer())
        For n = 0 To starts.Count - 2
            Dim a = starts(n) + 1, z = starts(n + 1)
            If a >= z OrElse t(z - 1).IsOp("*") Then Return Nothing
            r.Add({a, z})
        Next
        Return r
    End Function

    ''' <summary>Result column types the select list states (CAST/CONVERT, aggregates of a column), by position.</summary>
    Public Function SelectHints(t As List(Of Tok)) As List(Of String)
        Dim items = SelectItems(t)
        Return If(items Is Nothing, Nothing, items.Select(Function(x) ItemType(t, x(0), x(1))).ToList())
    End Function

    ''' <summary>By position, whether a result column is an expression with no alias: SQL Server names it "".</summary>
    Public Function Unnamed(t As List(Of Tok)) As List(Of Boolean)
        Dim items = SelectItems(t)
        If items Is Nothing Then Return Nothing
        Return items.Select(Function(x) Not t(x(1) - 1).IsIdent OrElse (t(x(0)).IsWord("CASE") AndAlso t(x(1) - 1).IsWord("END"))).ToList()
    End Function

    Private Function ItemType(t As List(Of Tok), a As Integer, z As Integer) As String
        Dim k = t(a)
        If k.IsWord("CURRENT_TIMESTAMP") Then Return "datetime"
        If k.Kind <> TK.Word OrElse a + 1 >= z OrElse Not t(a + 1).IsOp("(") Then Return Nothing
        Dim c = Match(t, a + 1)
        Select Case k.Text.ToUpperInvariant()
            Case "CAST"
                Dim asAt = SplitTop(t, a + 2, c, Function(x) x.IsWord("AS"))
                Return If(asAt.Count > 0, TypeOf_(t, asAt(asAt.Count - 1) + 1, c), Nothing)
            Case "CONVERT"
                Dim commas = SplitTop(t, a + 2, c, Function(x) x.IsOp(","))
                Return If(commas.Count > 0, TypeOf_(t, a + 2, commas(0)), Nothing)
            Case "COUNT", "YEAR", "MONTH", "DAY", "DATEPART", "DATEDIFF", "LEN", "CHARINDEX" : Return "int"
            Case "GETDATE", "DATEADD", "SYSDATETIME" : Return "datetime"
            Case "COUNT_BIG" : Return "bigint"
            Case "SUM", "MIN", "MAX", "AVG", "ISNULL", "COALESCE", "ABS", "ROUND"
                For j = a + 2 To c - 1
                    Dim x = t(j)
                    If x.IsIdent AndAlso Not (j + 1 < c AndAlso (t(j + 1).IsOp("(") OrElse t(j + 1).IsOp("."))) AndAlso Not x.IsWord("DISTINCT", "CASE", "WHEN", "THEN", "ELSE", "END", "NULL") Then
                        If x.IsWord("CAST", "CONVERT") Then Return ItemType(t, j, c)
                        Return S.AnyColumnType(x.Text)
                    End If
                    If x.IsWord("CAST", "CONVERT", "COUNT") Then Return ItemType(t, j, c)
                Next
        End Select
        Return Nothing
    End Function

    ''' <summary>CREATE TABLE: SQL Server column types kept as declared names, text columns compared
    ''' without case, an IDENTITY primary key as SQLite's autoincrement rowid.</summary>
    Public Function CreateTable(t As List(Of Tok), identities As List(Of String())) As String
        Dim nameEnd = 2
        While nameEnd < t.Count AndAlso Not t(nameEnd).IsOp("(")
            nameEnd += 1
        End While
        Dim table = t(nameEnd - 1).Text
        Dim close = Match(t, nameEnd)
        Dim seps = SplitTop(t, nameEnd + 1, close, Function(x) x.IsOp(","))
        Dim starts = New List(Of Integer) From {nameEnd}
        starts.AddRange(seps)
        starts.Add(close)
        ' the table's primary key columns, to see whether an IDENTITY column is the whole key
        Dim pkCols As New List(Of String), pkItem = -1
        For n = 0 To starts.Count - 2
            Dim a = starts(n) + 1, z = starts(n + 1)
            If a >= z Then Continue For
            Dim p = SplitTop(t, a, z, Function(x) x.IsWord("PRIMARY"))
            If p.Count > 0 AndAlso (t(a).IsWord("CONSTRAINT", "PRIMARY")) Then
                pkItem = n
                Dim o = p(0) + 2
                While Not t(o).IsOp("(")
                    o += 1
                End While
                For j = o + 1 To Match(t, o) - 1
                    If t(j).IsIdent AndAlso Not t(j).IsWord("ASC", "DESC") Then pkCols.Add(t(j).Text)
                Next
            End If
        Next
        Dim cols As New List(Of String)
        For n = 0 To starts.Count - 2
            Dim a = starts(n) + 1, z = starts(n + 1)
            If a >= z Then Continue For
            If t(a).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK") Then
                If n = pkItem AndAlso pkCols.Count = 1 AndAlso identities.Any(Function(x) x(1).Equals(pkCols(0), StringComparison.OrdinalIgnoreCase)) Then Continue For
                cols.Add(Expr(Filter(t, a, z), 0, Filter(t, a, z).Count))
            Else
                cols.Add(Column(t, a, z, table, pkCols, identities))
            End If
        Next
        Return "CREATE TABLE " & Ident(table) & " (" & String.Join(", ", cols) & ")"
    End Function

    ''' <summary>One column definition [a, b) for CREATE TABLE or ALTER TABLE ADD.</summary>
    Public Function Column(t As List(Of Tok), a As Integer, b As Integer, table As String, pkCols As List(Of String), identities As List(Of String())) As String
        Dim name = t(a).Text
        Dim j = a + 2
        Dim args As New List(Of String)
        If j < b AndAlso t(j).IsOp("(") Then
            Dim c = Match(t, j)
            For q = j + 1 To c - 1
                If Not t(q).IsOp(",") Then args.Add(t(q).Text)
            Next
            j = c + 1
        End If
        Dim decl = DeclType(t(a + 1).Text, args)
        Dim identity = False, inlinePk = False
        Dim rest As New List(Of Tok)
        While j < b
            Dim k = t(j)
            If k.IsWord("IDENTITY") Then
                identity = True
                j += 1
                ' The seed and increment in IDENTITY(seed, increment) are skipped, so numbering
                ' follows SQLite's autoincrement, not the stated values.
                If j < b AndAlso t(j).IsOp("(") Then j = Match(t, j) + 1
                Continue While
            End If
            If k.IsWord("PRIMARY") Then inlinePk = True
            If k.IsWord("DEFAULT") AndAlso j + 2 < b AndAlso t(j + 1).Kind = TK.Word AndAlso t(j + 2).IsOp("(") Then
                Dim c = Match(t, j + 2)
                rest.Add(k)
                rest.Add(New Tok(TK.Op, "("))
                rest.AddRange(t.GetRange(j + 1, c - j))
                rest.Add(New Tok(TK.Op, ")"))
                j = c + 1
                Continue While
            End If
            rest.Add(k)
            j += 1
        End While
        Dim f = Filter(rest, 0, rest.Count)
        If identity Then
            ' SQL Server allows IDENTITY on any one integer column of a table; here it is refused
            ' unless the column is the whole primary key.
            If Not inlinePk AndAlso Not (pkCols.Count = 1 AndAlso pkCols(0).Equals(name, StringComparison.OrdinalIgnoreCase)) Then
                Throw New TsqlError(102, 15, "The stand-in supports IDENTITY only on a one-column primary key ('" & name & "').")
            End If
            identities.Add({table, name, decl})
            Return Ident(name) & " integer PRIMARY KEY AUTOINCREMENT"
        End If
        ' Every text or uniqueidentifier column is compared without case here. Filter drops any
        ' COLLATE clause the column declares, while SQL Server would apply that collation,
        ' case-sensitive ones included.
        Return Ident(name) & " " & decl & If(IsTextType(decl) OrElse decl = "uniqueidentifier", " COLLATE CI", "") &
            If(f.Count > 0, " " & Expr(f, 0, f.Count), "")
    End Function

    ''' <summary>Drops what SQLite does not know from DDL: CLUSTERED, WITH (...) options, ON [PRIMARY],
    ''' COLLATE x, NOT FOR REPLICATION, ROWGUIDCOL.</summary>
    Public Shared Function Filter(t As List(Of Tok), a As Integer, b As Integer) As List(Of Tok)
        Dim r As New List(Of Tok), i = a
        While i < b
            Dim k = t(i)
            If k.IsWord("CLUSTERED", "NONCLUSTERED", "ROWGUIDCOL", "SPARSE") Then
                i += 1
            ElseIf k.IsWord("COLLATE", "TEXTIMAGE_ON") Then
                i += 2
            ElseIf k.IsWord("NOT") AndAlso i + 1 < b AndAlso t(i + 1).IsWord("FOR") Then
                i += 3
            ElseIf k.IsWord("WITH") AndAlso i + 1 < b AndAlso t(i + 1).IsOp("(") Then
                i = Match(t, i + 1) + 1
            ElseIf k.IsWord("ON") AndAlso (i + 1 >= b OrElse Not t(i + 1).IsWord("DELETE", "UPDATE")) AndAlso (r.Count = 0 OrElse r(r.Count - 1).IsOp(")")) Then
                i += 2
            Else
                r.Add(k)
                i += 1
            End If
        End While
        Return r
    End Function
End Class
