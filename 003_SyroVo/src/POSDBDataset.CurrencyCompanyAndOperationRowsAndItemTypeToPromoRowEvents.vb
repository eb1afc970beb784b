' Gives typed, column-by-column access to rows of a point-of-sale dataset, plus event-argument
' classes for row-change notifications. Each typed row keeps a reference to its owning typed
' table, set once in its constructor. Every accessor goes through the DataRow indexer using column
' objects from that table, so reads and writes follow ADO.NET's versioning, validation and
' change-event rules. Nullable columns come in groups of three: a getter that turns a DBNull cast
' failure into a StrongTypingException, an IsXNull test and a SetXNull writer. Callers should call
' IsXNull before reading such a column. The event classes only pair a typed row with the
' DataRowAction that was applied to it.
Option Strict Off
Option Explicit On

Partial Public Class POSDBDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_POSPAYRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Finds the DELUSERNO column through the row's table reference rather than by name, and
        ''' relies on DataRow.IsNull, which is True when the current value is DBNull.Value. Call
        ''' this before reading the typed DELUSERNO value, because a DBNull cell cannot be cast to
        ''' the property's type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDELUSERNONull() As Boolean
            Return Me.IsNull(Me.tableTRN_POSPAY.DELUSERNOColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value, so this stores a database null
        ''' through the normal indexer. Column-changing events still fire. A column whose
        ''' AllowDBNull is False rejects the write with NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDELUSERNONull()
            Me(Me.tableTRN_POSPAY.DELUSERNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same test as for DELUSERNO, applied to CHGAMT. A True result means a read of the typed
        ''' CHGAMT value would fail its cast, so callers should check here first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHGAMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_POSPAY.CHGAMTColumn)
        End Function
        
        ''' <summary>
        ''' Clears CHGAMT to DBNull through the indexer. Because it uses the indexer, the row's
        ''' RowState and change events behave exactly as for any other assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHGAMTNull()
            Me(Me.tableTRN_POSPAY.CHGAMTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed row for MST_CURRENCY. CURR_CODE and CURR_RATE have no null helpers. CURR_NAME is the
    ''' only column here that gets the full nullable trio of getter wrapper, IsCURR_NAMENull and
    ''' SetCURR_NAMENull.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_CURRENCYRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor and never reassigned. Every property reads its DataColumn
        ''' from here, so lookups use column objects instead of string names.
        ''' </summary>
        Private tableMST_CURRENCY As MST_CURRENCYDataTable
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build rows, normally through the table's
        ''' NewRow path that supplies the DataRowBuilder. MyBase.New must run first because it is
        ''' what sets Me.Table. The cast succeeds only when the builder belongs to an
        ''' MST_CURRENCYDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_CURRENCY = CType(Me.Table,MST_CURRENCYDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no Try block. If the cell ever held DBNull, CType would raise a plain
        ''' InvalidCastException rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_CODE() As String
            Get
                Return CType(Me(Me.tableMST_CURRENCY.CURR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_CURRENCY.CURR_CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, if CURR_NAME is DBNull, CType fails with InvalidCastException. The Catch
        ''' rethrows it as a StrongTypingException naming the column and table, and keeps the
        ''' original as the inner exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CURRENCY.CURR_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURR_NAME' in table 'MST_CURRENCY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CURRENCY.CURR_NAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType unboxes the stored object to Decimal. The rate is returned exactly as stored;
        ''' nothing here rounds it or checks its range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_RATE() As Decimal
            Get
                Return CType(Me(Me.tableMST_CURRENCY.CURR_RATEColumn),Decimal)
            End Get
            Set
                ' The Decimal is boxed into the cell. The DataColumn's DataType decides whether it
                ' is accepted or converted.
                Me(Me.tableMST_CURRENCY.CURR_RATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for CURR_NAME. The CURR_NAME getter throws whenever this returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURR_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_CURRENCY.CURR_NAMEColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in CURR_NAME. After this, IsCURR_NAMENull returns True and the CURR_NAME
        ''' getter throws until a string is written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURR_NAMENull()
            Me(Me.tableMST_CURRENCY.CURR_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed row for MST_COMPANY. COMPNO, COMP_NAME, ACC_YEAR, START_MONTH and CURR_CODE are read
    ''' with bare casts and have no null helpers. REG_CODE, the four address lines, the phone and
    ''' fax numbers and the five ACC_ columns use the throwing-getter pattern with paired
    ''' IsXNull/SetXNull methods.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_COMPANYRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table, assigned only in the constructor. Each property and null helper
        ''' takes its column object from here.
        ''' </summary>
        Private tableMST_COMPANY As MST_COMPANYDataTable
        
        ''' <summary>
        ''' Same construction rule as the other rows: the base constructor attaches the row to its
        ''' table, then the table is cast to MST_COMPANYDataTable. A builder from any other table
        ''' type would make that cast fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_COMPANY = CType(Me.Table,MST_COMPANYDataTable)
        End Sub
        
        ''' <summary>
        ''' Unboxes to Integer with no Try block. A DBNull cell would surface as a plain
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPNO() As Integer
            Get
                Return CType(Me(Me.tableMST_COMPANY.COMPNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_COMPANY.COMPNOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bare String cast with no DBNull wrapper and no null helpers, so code using this row
        ''' treats the company name as always present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMP_NAME() As String
            Get
                Return CType(Me(Me.tableMST_COMPANY.COMP_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_COMPANY.COMP_NAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If REG_CODE is DBNull, the cast failure is caught and rethrown as StrongTypingException,
        ''' with the cause kept as the inner exception. Check IsREG_CODENull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REG_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_COMPANY.REG_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REG_CODE' in table 'MST_COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_COMPANY.REG_CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as Short. Under Option Strict Off, a caller that passes an Integer such as 40000
        ''' gets an OverflowException from the implicit narrowing before the setter runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Short
            Get
                Return CType(Me(Me.tableMST_COMPANY.ACC_YEARColumn),Short)
            End Get
            Set
                Me(Me.tableMST_COMPANY.ACC_YEARColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also a Short with a bare unboxing cast. Nothing in this property checks that the stored
        ''' number lies in any particular range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property START_MONTH() As Short
            Get
                Return CType(Me(Me.tableMST_COMPANY.START_MONTHColumn),Short)
            End Get
            Set
                Me(Me.tableMST_COMPANY.START_MONTHColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String column read without a DBNull wrapper. Sharing the CURR_CODE name with
        ''' MST_CURRENCYRow creates no link between the rows in this code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_CODE() As String
            Get
                Return CType(Me(Me.tableMST_COMPANY.CURR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_COMPANY.CURR_CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of four address-line columns that use identical logic. Each getter converts a
        ''' DBNull cast failure into a StrongTypingException that names its own column, and each has
        ''' matching IsADDRnNull and SetADDRnNull methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_COMPANY.ADDR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDR1' in table 'MST_COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_COMPANY.ADDR1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as ADDR1. An empty string and DBNull are different states: only DBNull
        ''' makes the getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_COMPANY.ADDR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDR2' in table 'MST_COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_COMPANY.ADDR2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nullable pattern. Test with IsADDR3Null before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_COMPANY.ADDR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDR3' in table 'MST_COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_COMPANY.ADDR3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last address line, with the same nullable pattern. Test with IsADDR4Null before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDR4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_COMPANY.ADDR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDR4' in table 'MST_COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_COMPANY.ADDR4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text column. A DBNull value makes the getter throw StrongTypingException, so
        ''' test with IsPHONENONull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHONENO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_COMPANY.PHONENOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONENO' in table 'MST_COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_COMPANY.PHONENOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text column with the same guard. Test with IsFAXNONull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAXNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_COMPANY.FAXNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAXNO' in table 'MST_COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_COMPANY.FAXNOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of five ACC_ string columns that share the nullable pattern. A null cell means
        ''' only "no value stored"; nothing here supplies a default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_AP() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_COMPANY.ACC_APColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_AP' in table 'MST_COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_COMPANY.ACC_APColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper as ACC_AP. The exception message names ACC_APDISC so callers can tell which
        ''' column was null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_APDISC() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_COMPANY.ACC_APDISCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_APDISC' in table 'MST_COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_COMPANY.ACC_APDISCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable string column. Test with IsACC_ARNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_AR() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_COMPANY.ACC_ARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_AR' in table 'MST_COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_COMPANY.ACC_ARColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable string column. Test with IsACC_ARDISCNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_ARDISC() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_COMPANY.ACC_ARDISCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_ARDISC' in table 'MST_COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_COMPANY.ACC_ARDISCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last nullable column of this row. Test with IsACC_SALESNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_SALES() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_COMPANY.ACC_SALESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_SALES' in table 'MST_COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_COMPANY.ACC_SALESColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each IsXNull below reads the current row version through DataRow.IsNull. On a deleted
        ''' row, that call throws rather than returning a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREG_CODENull() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.REG_CODEColumn)
        End Function
        
        ''' <summary>
        ''' Each SetXNull below writes DBNull through the indexer. If this happens inside
        ''' BeginEdit/EndEdit, the change can be discarded with CancelEdit like any other edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREG_CODENull()
            Me(Me.tableMST_COMPANY.REG_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ADDR1. Its getter throws whenever this returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR1Null() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.ADDR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR1Null()
            Me(Me.tableMST_COMPANY.ADDR1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ADDR2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR2Null() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.ADDR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR2Null()
            Me(Me.tableMST_COMPANY.ADDR2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ADDR3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR3Null() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.ADDR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR3Null()
            Me(Me.tableMST_COMPANY.ADDR3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ADDR4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR4Null() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.ADDR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR4Null()
            Me(Me.tableMST_COMPANY.ADDR4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for PHONENO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONENONull() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.PHONENOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONENONull()
            Me(Me.tableMST_COMPANY.PHONENOColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for FAXNO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNONull() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.FAXNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNONull()
            Me(Me.tableMST_COMPANY.FAXNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ACC_AP. The matching setter below it clears the value to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_APNull() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.ACC_APColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_APNull()
            Me(Me.tableMST_COMPANY.ACC_APColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_APDISCNull() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.ACC_APDISCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_APDISCNull()
            Me(Me.tableMST_COMPANY.ACC_APDISCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ACC_AR.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_ARNull() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.ACC_ARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_ARNull()
            Me(Me.tableMST_COMPANY.ACC_ARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_ARDISCNull() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.ACC_ARDISCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_ARDISCNull()
            Me(Me.tableMST_COMPANY.ACC_ARDISCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ACC_SALES, the last null pair of MST_COMPANYRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_SALESNull() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.ACC_SALESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_SALESNull()
            Me(Me.tableMST_COMPANY.ACC_SALESColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed row for TRN_OPERATION. A row holds a Guid of its own, a table name string, a Guid key
    ''' and a Short operation code, all read with bare casts and none with null helpers.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_OPERATIONRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference that every accessor of this row uses. It is assigned once in the
        ''' constructor.
        ''' </summary>
        Private tableTRN_OPERATION As TRN_OPERATIONDataTable
        
        ''' <summary>
        ''' The base constructor binds the row to its table before the cast. The cast requires the
        ''' table to be a TRN_OPERATIONDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_OPERATION = CType(Me.Table,TRN_OPERATIONDataTable)
        End Sub
        
        ''' <summary>
        ''' CType unboxes the stored value to System.Guid. A DBNull cell would raise
        ''' InvalidCastException, because Guid is a value type and nothing here wraps the failure.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OP_CODE() As System.Guid
            Get
                Return CType(Me(Me.tableTRN_OPERATION.OP_CODEColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTRN_OPERATION.OP_CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TABLENAME is stored together with TABLEKEY. This code does not check that the name
        ''' matches any table in the dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TABLENAME() As String
            Get
                Return CType(Me(Me.tableTRN_OPERATION.TABLENAMEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_OPERATION.TABLENAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guid-typed key stored beside TABLENAME. It is unboxed the same way as OP_CODE, with no
        ''' null handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TABLEKEY() As System.Guid
            Get
                Return CType(Me(Me.tableTRN_OPERATION.TABLEKEYColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTRN_OPERATION.TABLEKEYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short code stored as given. This row neither limits nor interprets its values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPERATION() As Short
            Get
                Return CType(Me(Me.tableTRN_OPERATION.OPERATIONColumn),Short)
            End Get
            Set
                Me(Me.tableTRN_OPERATION.OPERATIONColumn) = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for an MST_ITEM_TYPE row change. Both fields are private and set only in the
    ''' constructor, and both properties are ReadOnly, so a handler cannot alter what it receives.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITEM_TYPERowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The affected row, held by reference. Handlers that read Row see the row's live values,
        ''' not a snapshot.
        ''' </summary>
        Private eventRow As MST_ITEM_TYPERow
        
        ''' <summary>
        ''' One of System.Data's DataRowAction values, such as Add, Change, Delete, Commit or
        ''' Rollback.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Takes both values as given. A Nothing row is accepted and returned later from Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ITEM_TYPERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row passed to the constructor, typed as MST_ITEM_TYPERow so handlers need no
        ''' cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ITEM_TYPERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets a handler branch on the kind of change, for example to skip Commit notifications.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for MST_ITEMS changes, built the same way: the row and action are fixed at
    ''' construction and exposed read-only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITEMSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ITEMSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row reference and the action, with no checks on either.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ITEMSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ITEMSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for MST_ITMCOLOR row changes. The row and action are fixed once built.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITMCOLORRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ITMCOLORRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and action for handlers. Nothing is validated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ITMCOLORRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ITMCOLORRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for MST_ITMGRP row changes, following the same immutable two-field design.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITMGRPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ITMGRPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ITMGRPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the typed MST_ITMGRPRow captured at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ITMGRPRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for MST_ITMSIZE row changes.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITMSIZERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ITMSIZERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records which MST_ITMSIZE row changed and how.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ITMSIZERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ITMSIZERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for MST_POSSET row changes. The row and action cannot be replaced after
    ''' construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_POSSETRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_POSSETRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_POSSETRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_POSSETRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Reports the DataRowAction captured for this MST_POSSET notification.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for MST_POSUSER row changes, with the same row and action pairing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_POSUSERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_POSUSERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the MST_POSUSER row and the action exactly as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_POSUSERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_POSUSERRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for MST_WAREHOUSE row changes.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_WAREHOUSERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_WAREHOUSERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the row by reference, so the row's values can change after the event is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_WAREHOUSERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_WAREHOUSERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for TRN_ITEM_BAL row changes.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_ITEM_BALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_ITEM_BALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a TRN_ITEM_BAL row with its action. No other state is kept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_ITEM_BALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_ITEM_BALRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for TRN_PRMRULES row changes, using the same read-only row and action
    ''' pairing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_PRMRULESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_PRMRULESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the TRN_PRMRULES row and the action for handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_PRMRULESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_PRMRULESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for TRN_PROMO row changes.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_PROMORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_PROMORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the TRN_PROMO row and the DataRowAction. Both are exposed through the ReadOnly
        ''' Row and Action properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_PROMORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_PROMORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_PROMOITMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_PROMOITMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
    End Class
    
End Class
