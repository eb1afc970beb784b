' Stand-in for SQL Server, used for development and tests only: this file writes and reads the TDS
' tokens and values that SqlClient exchanges with SQL Server.
Imports System.Data.SqlTypes
Imports System.IO
Imports System.Text

''' <summary>Builds a TDS message body (little-endian).</summary>
Friend Class TdsBuf
    Public ReadOnly S As New MemoryStream()
    ' SQL_Latin1_General_CP1_CI_AS: LCID 1033, ignore case/kana/width, sort id 52 (code page 1252)
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Public Shared ReadOnly Ansi As Encoding

    Shared Sub New()
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Ansi = Encoding.GetEncoding(1252)
    End Sub

    Public Sub B(v As Integer)
        S.WriteByte(CByte(v And &HFF))
    End Sub

    Public Sub U16(v As Integer)
        B(v)
        B(v >> 8)
    End Sub

    Public Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub Bytes(v As Byte())
        S.Write(v, 0, v.Length)
    End Sub

    Public Sub BVarChar(s As String)
        B(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub UsVarChar(s As String)
        U16(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Function ToArray() As Byte()
        Return S.ToArray()
    End Function

    ''' <summary>A token whose body starts with its USHORT length.</summary>
    Public Sub Sized(token As Integer, body As TdsBuf)
        B(token)
        U16(CInt(body.S.Length))
        Bytes(body.ToArray())
    End Sub

    ''' <summary>DONE (FD), DONEPROC (FE) or DONEINPROC (FF).</summary>
    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        B(token)
        U16(status)
        U16(curCmd)
        I64(count)
    End Sub

    ''' <summary>ERROR (AA) or INFO (AB).</summary>
    Public Sub Msg(token As Integer, number As Integer, state As Integer, cls As Integer, text As String)
        Dim m As New TdsBuf()
        m.I32(number)
        m.B(state)
        m.B(cls)
        m.UsVarChar(text)
        m.BVarChar("SQLSERVER-STAND-IN")
        m.BVarChar("")
        ' The server name is fixed text, the procedure name is empty and the line number is always
        ' 1, whereas SQL Server reports its own server name and the procedure and line where the
        ' message arose.
        m.I32(1)
        Sized(token, m)
    End Sub

    Public Sub EnvStr(type As Integer, newValue As String, oldValue As String)
        Dim m As New TdsBuf()
        m.B(type)
        m.BVarChar(newValue)
        m.BVarChar(oldValue)
        Sized(&HE3, m)
    End Sub

    Public Sub EnvBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        Dim m As New TdsBuf()
        m.B(type)
        m.B(newValue.Length)
        m.Bytes(newValue)
        m.B(oldValue.Length)
        m.Bytes(oldValue)
        Sized(&HE3, m)
    End Sub
End Class

''' <summary>The SQL Server type of a result column and how its values are written.</summary>
Friend Class ColType
    Public Kind As String          ' int, bit, money, decimal, float, datetime, varchar, nvarchar, varbinary, guid
    Public Size As Integer         ' bytes of int/float; max length of strings and binaries (-1: max)
    Public Prec As Byte = 18
    Public Scale As Byte
    Public Identity As Boolean

    ''' <summary>From a declared name as DeclType gives it (int, decimal_18_4, varchar_15 ...); Nothing if unknown.</summary>
    Public Shared Function FromDecl(decl As String) As ColType
        If decl Is Nothing Then Return Nothing
        Dim p = decl.ToLowerInvariant().Split("_"c)
        Dim n = If(p.Length > 1, If(p(1) = "max", -1, CInt(p(1))), -1)
        Select Case p(0)
            Case "int" : Return New ColType With {.Kind = "int", .Size = 4}
            Case "bigint" : Return New ColType With {.Kind = "int", .Size = 8}
            Case "smallint" : Return New ColType With {.Kind = "int", .Size = 2}
            Case "tinyint" : Return New ColType With {.Kind = "int", .Size = 1}
            Case "bit" : Return New ColType With {.Kind = "bit", .Size = 1}
            ' Smallmoney is sent as 8-byte money here, while SQL Server sends smallmoney columns
            ' as 4-byte values.
            Case "money", "smallmoney" : Return New ColType With {.Kind = "money", .Size = 8}
            Case "decimal", "numeric"
                Return New ColType With {.Kind = "decimal", .Prec = CByte(p(1)), .Scale = CByte(p(2))}
            Case "float" : Return New ColType With {.Kind = "float", .Size = If(n = 24, 4, 8)}
            ' Date, smalldatetime and datetime2 are all reported as 8-byte datetime, so clients
            ' see datetime's precision and range, and values before 1753 fail in WriteValue. SQL
            ' Server sends each of these with its own TDS type.
            Case "datetime", "smalldatetime", "date", "datetime2" : Return New ColType With {.Kind = "datetime", .Size = 8}
            ' Char is reported as varchar, and text, ntext and image as max-length variable types.
            ' SQL Server sends fixed-length char and binary, and the legacy text, ntext and image
            ' types.
            Case "char", "varchar" : Return New ColType With {.Kind = "varchar", .Size = If(n > 8000, -1, n)}
            Case "text" : Return New ColType With {.Kind = "varchar", .Size = -1}
            Case "nchar", "nvarchar" : Return New ColType With {.Kind = "nvarchar", .Size = If(n > 4000, -1, n)}
            Case "ntext" : Return New ColType With {.Kind = "nvarchar", .Size = -1}
            Case "binary", "varbinary" : Return New ColType With {.Kind = "varbinary", .Size = If(n > 8000, -1, n)}
            Case "image" : Return New ColType With {.Kind = "varbinary", .Size = -1}
            Case "uniqueidentifier" : Return New ColType With {.Kind = "guid", .Size = 16}
        End Select
        Return Nothing
    End Function

    ''' <summary>For an expression column: from the values it holds.</summary>
    Public Shared Function Infer(rows As List(Of Object()), i As Integer) As ColType
        Dim hasReal = False, hasText = False, hasBlob = False, big = False, longest = 0
        For Each r In rows
            Dim v = r(i)
            If TypeOf v Is Long Then
                If CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue Then big = True
            ElseIf TypeOf v Is Double Then
                hasReal = True
            ElseIf TypeOf v Is String Then
                hasText = True
                longest = Math.Max(longest, CStr(v).Length)
            ElseIf TypeOf v Is Byte() Then
                hasBlob = True
                longest = Math.Max(longest, CType(v, Byte()).Length)
            End If
        Next
        If hasBlob Then Return New ColType With {.Kind = "varbinary", .Size = If(longest > 8000, -1, 8000)}
        If hasText Then Return New ColType With {.Kind = "nvarchar", .Size = If(longest > 4000, -1, 4000)}
        If hasReal Then Return New ColType With {.Kind = "float", .Size = 8}
        Return New ColType With {.Kind = "int", .Size = If(big, 8, 4)}
    End Function

    Private ReadOnly Property DecLen As Integer
        Get
            Return If(Prec <= 9, 5, If(Prec <= 19, 9, If(Prec <= 28, 13, 17)))
        End Get
    End Property

    Public Sub WriteInfo(w As TdsBuf)
        Select Case Kind
            Case "int" : w.B(&H26) : w.B(Size)
            Case "bit" : w.B(&H68) : w.B(1)
            Case "money" : w.B(&H6E) : w.B(8)
            Case "decimal" : w.B(&H6A) : w.B(DecLen) : w.B(Prec) : w.B(Scale)
            Case "float" : w.B(&H6D) : w.B(Size)
            Case "datetime" : w.B(&H6F) : w.B(8)
            Case "guid" : w.B(&H24) : w.B(16)
            Case "varchar"
                ' Every string column carries the same fixed collation, whatever it was declared
                ' with, unlike SQL Server, which reports each column's own collation.
                w.B(&HA7) : w.U16(If(Size < 0, &HFFFF, Math.Max(Size, 1))) : w.Bytes(TdsBuf.Collation)
            Case "nvarchar"
                w.B(&HE7) : w.U16(If(Size < 0, &HFFFF, Math.Max(Size, 1) * 2)) : w.Bytes(TdsBuf.Collation)
            Case "varbinary"
                w.B(&HA5) : w.U16(If(Size < 0, &HFFFF, Math.Max(Size, 1)))
        End Select
    End Sub

    Private Shared Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Public Shared Function ToDec(v As Object) As Decimal
        If TypeOf v Is String Then Return Decimal.Parse(CStr(v), Globalization.NumberStyles.Float, Inv)
        Return Convert.ToDecimal(v, Inv)
    End Function

    Public Shared Function ToStr(v As Object) As String
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", Inv)
        If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
        Return Convert.ToString(v, Inv)
    End Function

    ''' <summary>Writes one value of a ROW; the value comes as SQLite holds it.</summary>
    Public Sub WriteValue(w As TdsBuf, v As Object)
        Dim isMax = Size < 0
        If IsNull(v) Then
            If Kind = "varchar" OrElse Kind = "nvarchar" OrElse Kind = "varbinary" Then
                If isMax Then w.I64(-1) Else w.U16(&HFFFF)
            Else
                w.B(0)
            End If
            Return
        End If
        Select Case Kind
            Case "int"
                Dim x = If(TypeOf v Is String, Long.Parse(CStr(v), Inv), Convert.ToInt64(v, Inv))
                w.B(Size)
                Select Case Size
                    Case 1 : w.B(CByte(x))
                    Case 2 : w.U16(CShort(x))
                    Case 4 : w.I32(CInt(x))
                    Case Else : w.I64(x)
                End Select
            Case "bit"
                w.B(1)
                w.B(If(TypeOf v Is String, If(CStr(v).Equals("true", StringComparison.OrdinalIgnoreCase) OrElse CStr(v) = "1", 1, 0), If(Convert.ToDouble(v, Inv) <> 0, 1, 0)))
            Case "money"
                Dim m = CLng(Decimal.Round(ToDec(v) * 10000D))
                w.B(8)
                w.I32(CInt(m >> 32))
                w.Bytes(BitConverter.GetBytes(CUInt(m And &HFFFFFFFFL)))
            Case "decimal"
                Dim d = SqlDecimal.ConvertToPrecScale(New SqlDecimal(Decimal.Round(ToDec(v), Scale)), Prec, Scale)
                w.B(DecLen)
                w.B(If(d.IsPositive, 1, 0))
                For q = 0 To (DecLen - 1) \ 4 - 1
                    w.I32(d.Data(q))
                Next
            Case "float"
                Dim x = If(TypeOf v Is String, Double.Parse(CStr(v), Inv), Convert.ToDouble(v, Inv))
                w.B(Size)
                If Size = 4 Then w.Bytes(BitConverter.GetBytes(CSng(x))) Else w.Bytes(BitConverter.GetBytes(x))
            Case "datetime"
                Dim d = New SqlDateTime(ParseDate(v))
                w.B(8)
                w.I32(d.DayTicks)
                w.I32(d.TimeTicks)
            Case "guid"
                Dim g = If(TypeOf v Is Byte(), New Guid(CType(v, Byte())), Guid.Parse(CStr(v)))
                w.B(16)
                w.Bytes(g.ToByteArray())
            Case Else
                Dim data As Byte()
                If Kind = "varbinary" Then
                    data = If(TypeOf v Is Byte(), CType(v, Byte()), Encoding.UTF8.GetBytes(ToStr(v)))
                ElseIf Kind = "varchar" Then
                    data = TdsBuf.Ansi.GetBytes(ToStr(v))
                Else
                    data = Encoding.Unicode.GetBytes(ToStr(v))
                End If
                If isMax Then
                    w.I64(data.Length)
                    If data.Length > 0 Then
                        w.I32(data.Length)
                        w.Bytes(data)
                    End If
                    w.I32(0)
                Else
                    w.U16(data.Length)
                    w.Bytes(data)
                End If
        End Select
    End Sub
End Class

''' <summary>Reads a client message: RPC names, parameters and their typed values.</summary>
Friend Class TdsReader
    Private ReadOnly D As Byte()
    Public Pos As Integer

    Public Sub New(d As Byte(), pos As Integer)
        Me.D = d
        Me.Pos = pos
    End Sub

    Public ReadOnly Property Eof As Boolean
        Get
            Return Pos >= D.Length
        End Get
    End Property

    Public Function Peek() As Integer
        Return D(Pos)
    End Function

    Public Function U8() As Integer
        Pos += 1
        Return D(Pos - 1)
    End Function

    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(D, Pos - 2)
    End Function

    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(D, Pos - 4)
    End Function

    Public Function Take(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(D, Pos, r, 0, n)
        Pos += n
        Return r
    End Function

    Public Function Chars(n As Integer) As String
        Return Encoding.Unicode.GetString(Take(n * 2))
    End Function

    Public Function BVarChar() As String
        Return Chars(U8())
    End Function

    ''' <summary>Skips ALL_HEADERS at the start of a batch, RPC or transaction request.</summary>
    Public Sub SkipHeaders()
        If D.Length >= 4 Then
            Dim n = BitConverter.ToInt32(D, 0)
            If n >= 4 AndAlso n <= D.Length Then Pos = n
        End If
    End Sub

    ''' <summary>Reads TYPE_INFO and the value of an RPC parameter; returns it as SQLite binds it.</summary>
    Public Function Param() As Object
        Dim type = U8()
        Dim len As Integer, prec = 0, scale = 0, maxLen = 0
        Select Case type
            Case &H30, &H32 : len = 1
            Case &H34 : len = 2
            Case &H38, &H3B, &H7A, &H3A : len = 4
            Case &H7F, &H3E, &H3C, &H3D : len = 8
            Case &H1F : len = 0
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 : U8()
            Case &H6A, &H6C, &H37, &H3F : U8() : prec = U8() : scale = U8()
            Case &HA7, &HAF, &HE7, &HEF : maxLen = U16() : Take(5)
            Case &HA5, &HAD : maxLen = U16()
            Case &H23, &H63 : I32() : Take(5)
            Case &H22 : I32()
            Case &H28
            Case &H29, &H2A, &H2B : scale = U8()
            Case Else : Throw New TsqlError(8016, 16, "The stand-in does not know TDS type " & type.ToString("X2") & ".")
        End Select
        Select Case type
            Case &H30, &H32, &H34, &H38, &H3B, &H7A, &H3A, &H7F, &H3E, &H3C, &H3D, &H1F
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim data = If(maxLen = &HFFFF, Plp(), Short16())
                If data Is Nothing Then Return DBNull.Value
                If type = &HA5 OrElse type = &HAD Then Return data
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode.GetString(data), TdsBuf.Ansi.GetString(data))
            Case &H23, &H63, &H22
                Dim n = I32()
                If n < 0 Then Return DBNull.Value
                Dim data = Take(n)
                If type = &H22 Then Return data
                Return If(type = &H63, Encoding.Unicode.GetString(data), TdsBuf.Ansi.GetString(data))
            Case Else
                len = U8()
        End Select
        If len = 0 Then Return DBNull.Value
        Select Case type
            Case &H30, &H34, &H38, &H7F, &H26
                Select Case len
                    Case 1 : Return CLng(U8())
                    Case 2 : Return CLng(BitConverter.ToInt16(Take(2), 0))
                    Case 4 : Return CLng(I32())
                    Case Else : Return BitConverter.ToInt64(Take(8), 0)
                End Select
            Case &H32, &H68 : Return CLng(If(U8() <> 0, 1, 0))
            Case &H3B, &H3E, &H6D : Return If(len = 4, CDbl(BitConverter.ToSingle(Take(4), 0)), BitConverter.ToDouble(Take(8), 0))
            ' Money parameters become Double, so large amounts can lose their exact four decimal
            ' places, which SQL Server keeps exact.
            Case &H7A, &H3C, &H6E
                If len = 4 Then Return CDbl(I32() / 10000D)
                Dim hi = CLng(I32()), lo = CLng(BitConverter.ToUInt32(Take(4), 0))
                Return CDbl(((hi << 32) Or lo) / 10000D)
            ' Decimal and numeric parameters are returned as Double, so digits beyond about
            ' fifteen significant figures are lost, unlike SQL Server, which keeps the declared
            ' precision exactly.
            Case &H6A, &H6C, &H37, &H3F
                Dim positive = U8() = 1
                Dim bytes(15) As Byte
                Array.Copy(Take(len - 1), bytes, len - 1)
                Dim parts(3) As Integer
                For q = 0 To 3
                    parts(q) = BitConverter.ToInt32(bytes, q * 4)
                Next
                Return CDbl(New SqlDecimal(CByte(prec), CByte(scale), positive, parts).Value)
            Case &H3D, &H3A, &H6F
                If len = 4 Then
                    Dim days = U16(), mins = U16()
                    Return DateText(New DateTime(1900, 1, 1).AddDays(days).AddMinutes(mins))
                End If
                Dim dayTicks = I32(), timeTicks = I32()
                Return DateText(New SqlDateTime(dayTicks, timeTicks).Value)
            Case &H24 : Return New Guid(Take(16)).ToString()
            Case &H28 : Return DateText(DateFrom3(Take(3)))
            Case &H29, &H2A, &H2B
                Dim tb = Take(If(scale <= 2, 3, If(scale <= 4, 4, 5)))
                Dim units = 0L
                For q = tb.Length - 1 To 0 Step -1
                    units = units * 256 + tb(q)
                Next
                Dim time = TimeSpan.FromTicks(units * CLng(Math.Pow(10, 7 - scale)))
                If type = &H29 Then Return DateText(New DateTime(1900, 1, 1) + time)
                Dim d = DateFrom3(Take(3)) + time
                ' The two offset bytes of a datetimeoffset are read and dropped, so the value is
                ' returned without its offset, while SQL Server keeps it.
                If type = &H2B Then Take(2)
                Return DateText(d)
        End Select
        Throw New TsqlError(8016, 16, "The stand-in does not read TDS type " & type.ToString("X2") & ".")
    End Function

    Private Shared Function DateFrom3(b As Byte()) As DateTime
        Return New DateTime(1, 1, 1).AddDays(b(0) + b(1) * 256 + b(2) * 65536)
    End Function

    Private Function Short16() As Byte()
        Dim n = U16()
        If n = &HFFFF Then Return Nothing
        Return Take(n)
    End Function

    Private Function Plp() As Byte()
        Dim total = BitConverter.ToInt64(D, Pos)
        Pos += 8
        If total = -1 Then Return Nothing
        Dim m As New MemoryStream()
        Do
            Dim n = I32()
            If n = 0 Then Exit Do
            m.Write(Take(n), 0, n)
        Loop
        Return m.ToArray()
    End Function
End Class
