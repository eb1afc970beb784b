Imports System.Data.SqlClient

''' <summary>
''' Data access of the application server for the tables that have no TableAdapter: SELECT,
''' INSERT, UPDATE and DELETE built from a typed DataTable's columns and primary key, with every
''' value passed as a parameter; and the ledger (TRN_ACCHISTORY with its period totals in
''' TRN_ACCPERIOD). The connection is the company database that SetConnectionStr chose.
''' </summary>
Friend Module ServerDB

    ''' <summary>The columns of each database table, per catalog (read once).</summary>
    Private ReadOnly DbColumnCache As New Dictionary(Of String, HashSet(Of String))(StringComparer.OrdinalIgnoreCase)

    Function OpenConnection() As SqlConnection
        Dim Conn As New SqlConnection(My.MySettings.Default.AlviNorDBConnectionString)
        Conn.Open()
        Return Conn
    End Function

    ''' <summary>Clears table and fills it with the rows of the database table of the same name.</summary>
    Sub FillTable(ByVal table As DataTable, ByVal whereClause As String, ByVal ParamArray args() As Object)
        Using Conn As SqlConnection = OpenConnection()
            Dim Names As New List(Of String)
            For Each Col As DataColumn In DataColumns(Conn, Nothing, table)
                Names.Add("[" & Col.ColumnName & "]")
            Next
            Dim Sql As String = "SELECT " & String.Join(", ", Names) & " FROM [" & table.TableName & "]"
            If Not String.IsNullOrEmpty(whereClause) Then Sql &= " WHERE " & whereClause
            Fill(Conn, table, Sql, args)
        End Using
    End Sub

    ''' <summary>Clears table and loads the result of a SELECT by column name; other columns are ignored.</summary>
    Sub FillQuery(ByVal table As DataTable, ByVal sql As String, ByVal ParamArray args() As Object)
        Using Conn As SqlConnection = OpenConnection()
            Fill(Conn, table, sql, args)
        End Using
    End Sub

    Function QueryTable(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal sql As String, ByVal ParamArray args() As Object) As DataTable
        Dim Result As New DataTable
        Using Adapter As New SqlDataAdapter(NewCommand(conn, tran, sql, args))
            Adapter.Fill(Result)
        End Using
        Return Result
    End Function

    Function Execute(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal sql As String, ByVal ParamArray args() As Object) As Integer
        Using Cmd As SqlCommand = NewCommand(conn, tran, sql, args)
            Return Cmd.ExecuteNonQuery()
        End Using
    End Function

    Function Scalar(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal sql As String, ByVal ParamArray args() As Object) As Object
        Using Cmd As SqlCommand = NewCommand(conn, tran, sql, args)
            Return Cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Writes the pending rows of tables (given parents first): inserts and updates table by
    ''' table, then deletes in reverse table order. An identity column is read back into its row
    ''' (and into the child rows of the relations that use it). Changes are not accepted here.
    ''' </summary>
    Sub SaveTables(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal ParamArray tables() As DataTable)
        For Each Table As DataTable In tables
            Dim Cols As List(Of DataColumn) = DataColumns(conn, tran, Table)
            For Each Row As DataRow In Table.Select("", "", DataViewRowState.Added)
                InsertRow(conn, tran, Row, Cols)
            Next
            For Each Row As DataRow In Table.Select("", "", DataViewRowState.ModifiedCurrent)
                Dim Args As New List(Of Object)
                Dim Sets As New List(Of String)
                For Each Col As DataColumn In Cols
                    If Not Col.AutoIncrement Then
                        Sets.Add("[" & Col.ColumnName & "] = @p" & Args.Count \ 2)
                        Args.Add("@p" & Args.Count \ 2) : Args.Add(Row(Col))
                    End If
                Next
                Dim Sql As String = "UPDATE [" & Table.TableName & "] SET " & String.Join(", ", Sets) & KeyWhere(Row, Cols, Args)
                If Execute(conn, tran, Sql, Args.ToArray()) = 0 Then Throw New DBConcurrencyException("Concurrency violation: the UPDATE of " & Table.TableName & " affected 0 rows.")
            Next
        Next
        For i As Integer = tables.Length - 1 To 0 Step -1
            Dim Cols As List(Of DataColumn) = DataColumns(conn, tran, tables(i))
            For Each Row As DataRow In tables(i).Select("", "", DataViewRowState.Deleted)
                Dim Args As New List(Of Object)
                Dim Sql As String = "DELETE FROM [" & tables(i).TableName & "]" & KeyWhere(Row, Cols, Args)
                If Execute(conn, tran, Sql, Args.ToArray()) = 0 Then Throw New DBConcurrencyException("Concurrency violation: the DELETE of " & tables(i).TableName & " affected 0 rows.")
            Next
        Next
    End Sub

    Sub RunInTransaction(ByVal work As Action(Of SqlConnection, SqlTransaction))
        Using Conn As SqlConnection = OpenConnection()
            Dim Tran As SqlTransaction = Conn.BeginTransaction()
            Try
                work(Conn, Tran)
                Tran.Commit()
            Catch
                Tran.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' One ledger row (debit positive, credit negative) in the fiscal period of tranDate, added to
    ''' that account's period total of the year.
    ''' </summary>
    Sub PostLedger(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal tranType As String, ByVal tranCode As String,
                   ByVal tranNo As Integer, ByVal tranDate As Date, ByVal accCode As String, ByVal amount As Decimal, ByVal tranDesc As String)
        If amount = 0 Then Return
        Dim StartMonth As Integer = CInt(CompanyValue(conn, tran, "START_MONTH"))
        Dim AccYear As Short = CShort(If(tranDate.Month >= StartMonth, tranDate.Year, tranDate.Year - 1))
        Dim AccPeriod As Byte = CByte((tranDate.Month - StartMonth + 12) Mod 12 + 1)
        Execute(conn, tran, "INSERT INTO [TRN_ACCHISTORY] ([ACC_CODE], [ACC_YEAR], [ACC_PERIOD], [TRANTYPE], [TRAN_CODE], [TRAN_NO], [TRAN_DATE], [ACC_AMT], [TRAN_DESC]) " &
                "VALUES (@ACC_CODE, @ACC_YEAR, @ACC_PERIOD, @TRANTYPE, @TRAN_CODE, @TRAN_NO, @TRAN_DATE, @ACC_AMT, @TRAN_DESC)",
                "@ACC_CODE", accCode, "@ACC_YEAR", AccYear, "@ACC_PERIOD", AccPeriod, "@TRANTYPE", tranType, "@TRAN_CODE", tranCode,
                "@TRAN_NO", tranNo, "@TRAN_DATE", tranDate, "@ACC_AMT", amount, "@TRAN_DESC", tranDesc)
        AddToPeriod(conn, tran, accCode, AccYear, AccPeriod, amount)
    End Sub

    ''' <summary>Takes back what (tranType, tranNo) posted: period totals and history rows.</summary>
    Sub ReverseLedger(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal tranType As String, ByVal tranNo As Integer)
        Dim Posted As DataTable = QueryTable(conn, tran, "SELECT [ACC_CODE], [ACC_YEAR], [ACC_PERIOD], [ACC_AMT] FROM [TRN_ACCHISTORY] WHERE [TRANTYPE] = @TRANTYPE AND [TRAN_NO] = @TRAN_NO",
                                             "@TRANTYPE", tranType, "@TRAN_NO", tranNo)
        For Each Row As DataRow In Posted.Rows
            AddToPeriod(conn, tran, CStr(Row("ACC_CODE")), CShort(Row("ACC_YEAR")), CByte(Row("ACC_PERIOD")), -CDec(Row("ACC_AMT")))
        Next
        Execute(conn, tran, "DELETE FROM [TRN_ACCHISTORY] WHERE [TRANTYPE] = @TRANTYPE AND [TRAN_NO] = @TRAN_NO", "@TRANTYPE", tranType, "@TRAN_NO", tranNo)
    End Sub

    Function CompanyValue(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal column As String) As Object
        Return Scalar(conn, tran, "SELECT [" & column & "] FROM [MST_COMPANY]")
    End Function

    ''' <summary>Adds amount to a period total; a missing (year, account) row is created (other totals default to 0).</summary>
    Private Sub AddToPeriod(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal accCode As String, ByVal accYear As Short, ByVal accPeriod As Byte, ByVal amount As Decimal)
        Dim Col As String = "[ACC_PERIOD" & accPeriod.ToString("00") & "]"
        If Execute(conn, tran, "UPDATE [TRN_ACCPERIOD] SET " & Col & " = " & Col & " + @AMT WHERE [ACC_YEAR] = @ACC_YEAR AND [ACC_CODE] = @ACC_CODE",
                   "@AMT", amount, "@ACC_YEAR", accYear, "@ACC_CODE", accCode) > 0 Then Return
        Execute(conn, tran, "INSERT INTO [TRN_ACCPERIOD] ([ACC_YEAR], [ACC_CODE], " & Col & ") VALUES (@ACC_YEAR, @ACC_CODE, @AMT)",
                "@AMT", amount, "@ACC_YEAR", accYear, "@ACC_CODE", accCode)
    End Sub

    Private Sub Fill(ByVal conn As SqlConnection, ByVal table As DataTable, ByVal sql As String, ByVal args() As Object)
        Using Adapter As New SqlDataAdapter(NewCommand(conn, Nothing, sql, args))
            Adapter.MissingSchemaAction = MissingSchemaAction.Ignore
            table.Clear()
            Adapter.Fill(table)
        End Using
    End Sub

    Private Sub InsertRow(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal row As DataRow, ByVal cols As List(Of DataColumn))
        Dim Args As New List(Of Object)
        Dim Names As New List(Of String)
        Dim Identity As DataColumn = Nothing
        For Each Col As DataColumn In cols
            If Col.AutoIncrement Then
                Identity = Col
            Else
                Names.Add("[" & Col.ColumnName & "]")
                Args.Add("@p" & Args.Count \ 2) : Args.Add(row(Col))
            End If
        Next
        Dim Sql As String = "INSERT INTO [" & row.Table.TableName & "] (" & String.Join(", ", Names) & ") VALUES (" &
            String.Join(", ", Enumerable.Range(0, Names.Count).Select(Function(i) "@p" & i)) & ")"
        If Identity Is Nothing Then
            Execute(conn, tran, Sql, Args.ToArray())
            Return
        End If
        Dim NewKey As Object = Scalar(conn, tran, Sql & "; SELECT SCOPE_IDENTITY()", Args.ToArray())
        ' The datasets number new rows 0, 1, 2 ...: an added row still to be written may hold NewKey, so it moves to -NewKey first.
        Dim Clash As DataRow = row.Table.Select("", "", DataViewRowState.Added).FirstOrDefault(Function(r) r IsNot row AndAlso Convert.ToDecimal(r(Identity)) = Convert.ToDecimal(NewKey))
        If Clash IsNot Nothing Then SetIdentity(Clash, Identity, -Convert.ToDecimal(NewKey))
        SetIdentity(row, Identity, NewKey)
    End Sub

    ''' <summary>Sets the identity of row, and of its added child rows.</summary>
    Private Sub SetIdentity(ByVal row As DataRow, ByVal Identity As DataColumn, ByVal NewKey As Object)
        Dim OldKey As Object = row(Identity)
        For Each Rel As DataRelation In row.Table.ChildRelations
            If Rel.ParentColumns.Length = 1 AndAlso Rel.ParentColumns(0) Is Identity Then
                For Each Child As DataRow In Rel.ChildTable.Select("", "", DataViewRowState.Added)
                    If Child(Rel.ChildColumns(0)).Equals(OldKey) Then Child(Rel.ChildColumns(0)) = NewKey
                Next
            End If
        Next
        Dim WasReadOnly As Boolean = Identity.ReadOnly
        Identity.ReadOnly = False
        row(Identity) = NewKey
        Identity.ReadOnly = WasReadOnly
    End Sub

    ''' <summary>" WHERE" on the original values of the primary key (of every column when the table has none).</summary>
    Private Function KeyWhere(ByVal row As DataRow, ByVal cols As List(Of DataColumn), ByVal args As List(Of Object)) As String
        Dim Keys As IEnumerable(Of DataColumn) = If(row.Table.PrimaryKey.Length > 0, row.Table.PrimaryKey, cols)
        Dim Conds As New List(Of String)
        For Each Col As DataColumn In Keys
            Dim Value As Object = row(Col, DataRowVersion.Original)
            If Value Is DBNull.Value Then
                Conds.Add("[" & Col.ColumnName & "] IS NULL")
            Else
                Conds.Add("[" & Col.ColumnName & "] = @p" & args.Count \ 2)
                args.Add("@p" & args.Count \ 2) : args.Add(Value)
            End If
        Next
        Return " WHERE " & String.Join(" AND ", Conds)
    End Function

    ''' <summary>The columns of table that are stored: no expression, present in the database table.</summary>
    Private Function DataColumns(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal table As DataTable) As List(Of DataColumn)
        Dim Key As String = conn.DataSource & "|" & conn.Database & "|" & table.TableName
        Dim Names As HashSet(Of String) = Nothing
        SyncLock DbColumnCache
            DbColumnCache.TryGetValue(Key, Names)
        End SyncLock
        If Names Is Nothing Then
            Names = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            Using Cmd As SqlCommand = NewCommand(conn, tran, "SELECT * FROM [" & table.TableName & "] WHERE 1 = 0", New Object() {}), Reader As SqlDataReader = Cmd.ExecuteReader()
                For i As Integer = 0 To Reader.FieldCount - 1
                    Names.Add(Reader.GetName(i))
                Next
            End Using
            SyncLock DbColumnCache
                DbColumnCache(Key) = Names
            End SyncLock
        End If
        Return table.Columns.Cast(Of DataColumn)().Where(Function(c) c.Expression = "" AndAlso Names.Contains(c.ColumnName)).ToList()
    End Function

    Private Function NewCommand(ByVal conn As SqlConnection, ByVal tran As SqlTransaction, ByVal sql As String, ByVal args() As Object) As SqlCommand
        Dim Cmd As New SqlCommand(sql, conn, tran)
        For i As Integer = 0 To args.Length - 2 Step 2
            Dim Value As Object = If(args(i + 1), DBNull.Value)
            Dim Param As New SqlParameter(CStr(args(i)), SqlTypeOf(Value.GetType()))
            Param.Value = Value
            Cmd.Parameters.Add(Param)
        Next
        Return Cmd
    End Function

    ''' <summary>The SQL Server type of a .NET value (text is varchar, as the schema declares it).</summary>
    Private Function SqlTypeOf(ByVal t As Type) As SqlDbType
        Select Case Type.GetTypeCode(t)
            Case TypeCode.Int32 : Return SqlDbType.Int
            Case TypeCode.Int16 : Return SqlDbType.SmallInt
            Case TypeCode.Byte : Return SqlDbType.TinyInt
            Case TypeCode.Int64 : Return SqlDbType.BigInt
            Case TypeCode.Boolean : Return SqlDbType.Bit
            Case TypeCode.Decimal : Return SqlDbType.Decimal
            Case TypeCode.Double, TypeCode.Single : Return SqlDbType.Float
            Case TypeCode.DateTime : Return SqlDbType.DateTime
        End Select
        If t Is GetType(Byte()) Then Return SqlDbType.VarBinary
        If t Is GetType(Guid) Then Return SqlDbType.UniqueIdentifier
        Return SqlDbType.VarChar
    End Function
End Module
