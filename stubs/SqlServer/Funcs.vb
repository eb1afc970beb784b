' Stand-in for SQL Server, used for development and tests only: the T-SQL functions and the
' case-insensitive collation that SQLite lacks, registered on each SQLite connection.
Imports System.Globalization
Imports System.Text
Imports Microsoft.Data.Sqlite

''' <summary>
''' Adds to a SQLite connection a collation named CI and scalar functions with T-SQL names, so
''' translated queries can call them; Register must run on each newly opened connection. Date
''' arguments pass through ParseDate and date results return as text from DateText, while Part folds
''' datepart names into short codes shared by DATEPART, DATENAME, DATEADD and DATEDIFF.
''' </summary>
Friend Module Funcs
    Private Function Null(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Public Sub Register(c As SqliteConnection)
        ' SQL Server's default collation: case ignored, trailing spaces ignored
        c.CreateCollation("CI", Function(x As String, y As String) String.Compare(x.TrimEnd(" "c), y.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase))
        c.CreateFunction("getdate", Function() DateText(DateTime.Now))
        ' Gives lowercase text, whereas SQL Server shows a uniqueidentifier converted to text in
        ' uppercase.
        c.CreateFunction("newid", Function() Guid.NewGuid().ToString())
        c.CreateFunction(Of Object, Object)("year", Function(d) If(Null(d), Nothing, CObj(CLng(ParseDate(d).Year))), True)
        c.CreateFunction(Of Object, Object)("month", Function(d) If(Null(d), Nothing, CObj(CLng(ParseDate(d).Month))), True)
        c.CreateFunction(Of Object, Object)("day", Function(d) If(Null(d), Nothing, CObj(CLng(ParseDate(d).Day))), True)
        c.CreateFunction(Of Object, Object)("len", Function(s) If(Null(s), Nothing, CObj(CLng(ColType.ToStr(s).TrimEnd(" "c).Length))), True)
        c.CreateFunction(Of Object, Object, Object)("tsql_left", Function(s, n) If(Null(s) OrElse Null(n), Nothing, CObj(Left(ColType.ToStr(s), CInt(n)))), True)
        c.CreateFunction(Of Object, Object, Object)("tsql_right", Function(s, n) If(Null(s) OrElse Null(n), Nothing, CObj(Right(ColType.ToStr(s), CInt(n)))), True)
        c.CreateFunction(Of Object, Object, Object)("charindex", Function(f, s) If(Null(f) OrElse Null(s), Nothing, CObj(CLng(ColType.ToStr(s).IndexOf(ColType.ToStr(f), StringComparison.OrdinalIgnoreCase) + 1))), True)
        ' Returns 1 for any non-null id whatever property is asked, unlike SQL Server, which looks
        ' the property up.
        c.CreateFunction(Of Object, Object, Object)("objectproperty", Function(id, p) If(Null(id), Nothing, CObj(1L)), True)
        c.CreateFunction(Of Object, Object, Object)("datepart", Function(p, d) If(Null(d), Nothing, CObj(DatePart_(Part(p), ParseDate(d)))), True)
        c.CreateFunction(Of Object, Object, Object)("datename", Function(p, d) If(Null(d), Nothing, CObj(DateName_(Part(p), ParseDate(d)))), True)
        c.CreateFunction(Of Object, Object, Object, Object)("dateadd", Function(p, n, d) If(Null(n) OrElse Null(d), Nothing, CObj(DateText(DateAdd_(Part(p), CInt(n), ParseDate(d))))), True)
        c.CreateFunction(Of Object, Object, Object, Object)("datediff", Function(p, a, b) If(Null(a) OrElse Null(b), Nothing, CObj(DateDiff_(Part(p), ParseDate(a), ParseDate(b)))), True)
        c.CreateFunction(Of Object, Object)("space", Function(n) If(Null(n), Nothing, CObj(New String(" "c, CInt(n)))), True)
        c.CreateFunction(Of Object, Object, Object)("replicate", Function(s, n) If(Null(s) OrElse Null(n), Nothing, CObj(String.Concat(Enumerable.Repeat(ColType.ToStr(s), CInt(n))))), True)
        c.CreateFunction("tsql_convert", Function(a As Object()) Conv(a), True)
    End Sub

    Private Function Part(p As Object) As String
        Select Case CStr(p).ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return "y"
            Case "quarter", "qq", "q" : Return "q"
            Case "month", "mm", "m" : Return "m"
            Case "dayofyear", "dy", "y" : Return "dy"
            Case "day", "dd", "d" : Return "d"
            Case "week", "wk", "ww" : Return "wk"
            Case "weekday", "dw", "w" : Return "dw"
            Case "hour", "hh" : Return "h"
            Case "minute", "mi", "n" : Return "mi"
            Case "second", "ss", "s" : Return "s"
            Case "millisecond", "ms" : Return "ms"
        End Select
        Throw New TsqlError(155, 15, "'" & CStr(p) & "' is not a recognized datepart option.")
    End Function

    Private Function DatePart_(p As String, d As DateTime) As Long
        Select Case p
            Case "y" : Return d.Year
            Case "q" : Return (d.Month - 1) \ 3 + 1
            Case "m" : Return d.Month
            Case "dy" : Return d.DayOfYear
            Case "d" : Return d.Day
            Case "wk" : Return (d.DayOfYear + CInt(New DateTime(d.Year, 1, 1).DayOfWeek) - 1) \ 7 + 1
            Case "dw" : Return CInt(d.DayOfWeek) + 1
            Case "h" : Return d.Hour
            Case "mi" : Return d.Minute
            Case "s" : Return d.Second
        End Select
        Return d.Millisecond
    End Function

    Private Function DateName_(p As String, d As DateTime) As String
        If p = "m" Then Return d.ToString("MMMM", CultureInfo.InvariantCulture)
        If p = "dw" Then Return d.DayOfWeek.ToString()
        Return DatePart_(p, d).ToString(CultureInfo.InvariantCulture)
    End Function

    Private Function DateAdd_(p As String, n As Integer, d As DateTime) As DateTime
        Select Case p
            Case "y" : Return d.AddYears(n)
            Case "q" : Return d.AddMonths(3 * n)
            Case "m" : Return d.AddMonths(n)
            Case "wk" : Return d.AddDays(7 * n)
            Case "h" : Return d.AddHours(n)
            Case "mi" : Return d.AddMinutes(n)
            Case "s" : Return d.AddSeconds(n)
            Case "ms" : Return d.AddMilliseconds(n)
        End Select
        Return d.AddDays(n)
    End Function

    ''' <summary>DATEDIFF counts the boundaries crossed, as SQL Server does.</summary>
    Private Function DateDiff_(p As String, a As DateTime, b As DateTime) As Long
        Select Case p
            Case "y" : Return b.Year - a.Year
            Case "q" : Return (b.Year * 4 + (b.Month - 1) \ 3) - (a.Year * 4 + (a.Month - 1) \ 3)
            Case "m" : Return (b.Year * 12 + b.Month) - (a.Year * 12 + a.Month)
            Case "wk" : Return (b.Date.AddDays(-CInt(b.DayOfWeek)) - a.Date.AddDays(-CInt(a.DayOfWeek))).Days \ 7
            Case "h" : Return b.Ticks \ TimeSpan.TicksPerHour - a.Ticks \ TimeSpan.TicksPerHour
            Case "mi" : Return b.Ticks \ TimeSpan.TicksPerMinute - a.Ticks \ TimeSpan.TicksPerMinute
            Case "s" : Return b.Ticks \ TimeSpan.TicksPerSecond - a.Ticks \ TimeSpan.TicksPerSecond
            Case "ms" : Return b.Ticks \ TimeSpan.TicksPerMillisecond - a.Ticks \ TimeSpan.TicksPerMillisecond
        End Select
        Return (b.Date - a.Date).Days
    End Function

    ''' <summary>CONVERT(type, value[, style]) and CAST(value AS type).</summary>
    Private Function Conv(a As Object()) As Object
        Dim v = a(1)
        If Null(v) Then Return Nothing
        Dim style = If(a.Length > 2 AndAlso Not Null(a(2)), CInt(a(2)), 0)
        Dim ct = ColType.FromDecl(CStr(a(0)))
        If ct Is Nothing Then Return v
        Select Case ct.Kind
            Case "int"
                ' A string such as '1.5' is truncated to 1 here, whereas SQL Server fails to
                ' convert a varchar with a decimal point to int.
                Return CLng(Decimal.Truncate(ColType.ToDec(If(TypeOf v Is String, CStr(v).Trim(), v))))
            Case "bit"
                Return If(ColType.ToDec(v) <> 0, 1L, 0L)
            Case "money", "decimal"
                Return CDbl(Decimal.Round(ColType.ToDec(v), If(ct.Kind = "money", 4, CInt(ct.Scale))))
            Case "float"
                Return CDbl(ColType.ToDec(v))
            Case "datetime"
                If TypeOf v Is String Then
                    Dim s = CStr(v).Trim()
                    If style = 103 Then Return DateText(DateTime.ParseExact(s, "d/M/yyyy", CultureInfo.InvariantCulture))
                    If style = 101 Then Return DateText(DateTime.ParseExact(s, "M/d/yyyy", CultureInfo.InvariantCulture))
                    If s.Length = 8 AndAlso IsNumeric(s) Then Return DateText(DateTime.ParseExact(s, "yyyyMMdd", CultureInfo.InvariantCulture))
                    v = s
                End If
                Dim d = ParseDate(v)
                Return DateText(If(CStr(a(0)) = "date", d.Date, d))
            Case "guid"
                Return ColType.ToStr(v).ToLowerInvariant()
            Case "varbinary"
                Return If(TypeOf v Is Byte(), v, Encoding.UTF8.GetBytes(ColType.ToStr(v)))
        End Select
        Dim text = ColType.ToStr(v)
        If style <> 0 AndAlso TypeOf v Is String Then
            Dim d As DateTime
            If DateTime.TryParse(text, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
                Dim f = DateStyle(style)
                If f IsNot Nothing Then text = d.ToString(f, CultureInfo.InvariantCulture)
            End If
        End If
        If ct.Size > 0 AndAlso text.Length > ct.Size Then text = text.Substring(0, ct.Size)
        Return text
    End Function

    Private Function DateStyle(style As Integer) As String
        Select Case style
            Case 101 : Return "MM/dd/yyyy"
            Case 103 : Return "dd/MM/yyyy"
            Case 104 : Return "dd.MM.yyyy"
            Case 105 : Return "dd-MM-yyyy"
            Case 108 : Return "HH:mm:ss"
            Case 111 : Return "yyyy/MM/dd"
            Case 112 : Return "yyyyMMdd"
            Case 23 : Return "yyyy-MM-dd"
            Case 120 : Return "yyyy-MM-dd HH:mm:ss"
            Case 121 : Return "yyyy-MM-dd HH:mm:ss.fff"
        End Select
        Return Nothing
    End Function
End Module
