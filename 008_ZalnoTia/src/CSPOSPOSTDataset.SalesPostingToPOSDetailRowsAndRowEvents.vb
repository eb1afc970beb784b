' Declares the row-change delegates, event-argument classes and typed row classes for several
' tables of the CSPOSPOSTDataset DataSet. Each typed row wraps a DataRow and exposes its columns
' as strongly typed properties, reading and writing through the column objects of its owning
' table, which the row caches when it is constructed. Each column that may hold DBNull comes with
' a guarded getter and with IsXNull and SetXNull helpers, so callers test for DBNull before they
' read. Relation properties follow named DataRelations: TRN_POSDRow goes up to its TRN_POSRow
' parent, TRN_POSRow and TRN_POSTSLRow go down to their detail rows, and TRN_POSTSLRow goes up to
' account and warehouse rows. Each event-argument class carries a row and its DataRowAction to
' handlers of the matching delegate.
Option Strict Off
Option Explicit On

Partial Public Class CSPOSPOSTDataset
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Every delegate below has the same shape: the object that raised the event and an argument
    ''' class that pairs one typed row with the DataRowAction applied to it. A handler attached
    ''' through one delegate only receives rows of that one table.
    ''' </summary>
    Public Delegate Sub TRN_POSTSLRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_POSTSLRowChangeEvent)
    
    Public Delegate Sub MST_ACCOUNTRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ACCOUNTRowChangeEvent)
    
    Public Delegate Sub MST_WAREHOUSERowChangeEventHandler(ByVal sender As Object, ByVal e As MST_WAREHOUSERowChangeEvent)
    
    Public Delegate Sub TRN_POSTSLDRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_POSTSLDRowChangeEvent)
    
    Public Delegate Sub TRN_POSDRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_POSDRowChangeEvent)
    
    Public Delegate Sub MST_POSSETRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_POSSETRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for TRN_POS row events; the argument is the TRN_POSRowChangeEvent class
    ''' declared at the end of this class.
    ''' </summary>
    Public Delegate Sub TRN_POSRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_POSRowChangeEvent)
    
    ''' <summary>
    ''' Event arguments for TRN_POSTSL rows. The row and the action are fixed in the constructor and
    ''' exposed only through read-only properties, so a handler cannot point the event at another
    ''' row, though it can still edit the row it is given.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_POSTSLRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns; the constructor stores whatever it is passed without a
        ''' check, so a Nothing passed in comes back out of Row.
        ''' </summary>
        Private eventRow As TRN_POSTSLRow
        
        ''' <summary>
        ''' Tells the handler what happened to the row, for example Add, Change, Delete or Commit,
        ''' so one handler can branch on the kind of change.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_POSTSLRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_POSTSLRow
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
    ''' Event arguments for MST_ACCOUNT rows, with the same fixed row-and-action pair as the
    ''' TRN_POSTSL version above.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ACCOUNTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ACCOUNTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ACCOUNTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ACCOUNTRow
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
    ''' Event arguments for MST_WAREHOUSE rows, built and read the same way as the other
    ''' event-argument classes here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_WAREHOUSERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_WAREHOUSERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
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
    
    Partial Public Class TRN_POSTSLRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns the MST_ACCOUNT row whose key matches this row's columns under relation
        ''' FK_TRN_POSTSL_MST_ACCOUNT3, or Nothing when no account matches. The setter copies the
        ''' given account's key values into this row's columns for that relation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCOUNTRowByFK_TRN_POSTSL_MST_ACCOUNT3() As MST_ACCOUNTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_POSTSL_MST_ACCOUNT3")),MST_ACCOUNTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_POSTSL_MST_ACCOUNT3"))
            End Set
        End Property
        
        ''' <summary>
        ''' Reaches the same parent table through a different relation, FK_TRN_POSTSL_MST_ACCOUNT4.
        ''' Which account comes back depends only on the relation name, so code that sets an account
        ''' must use the property whose relation covers the column it means to change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCOUNTRowByFK_TRN_POSTSL_MST_ACCOUNT4() As MST_ACCOUNTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_POSTSL_MST_ACCOUNT4")),MST_ACCOUNTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_POSTSL_MST_ACCOUNT4"))
            End Set
        End Property
        
        ''' <summary>
        ''' Warehouse parent through relation FK_TRN_POSTSL_MST_WAREHOUSE1. Like the account pair,
        ''' the getter yields Nothing when the key matches no warehouse row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_WAREHOUSERowByFK_TRN_POSTSL_MST_WAREHOUSE1() As MST_WAREHOUSERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_POSTSL_MST_WAREHOUSE1")),MST_WAREHOUSERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_POSTSL_MST_WAREHOUSE1"))
            End Set
        End Property
        
        ''' <summary>
        ''' Second warehouse parent, through FK_TRN_POSTSL_MST_WAREHOUSE2. Reading or setting it
        ''' involves only that relation, never the WAREHOUSE1 one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_WAREHOUSERowByFK_TRN_POSTSL_MST_WAREHOUSE2() As MST_WAREHOUSERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_POSTSL_MST_WAREHOUSE2")),MST_WAREHOUSERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_POSTSL_MST_WAREHOUSE2"))
            End Set
        End Property
        
        ''' <summary>
        ''' True when TOTALSALES holds DBNull. A DBNull cannot be cast to a number, so test this
        ''' before reading the column as a typed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALSALESNull() As Boolean
            Return Me.IsNull(Me.tableTRN_POSTSL.TOTALSALESColumn)
        End Function
        
        ''' <summary>
        ''' Stores Convert.DBNull through the row indexer, which makes IsTOTALSALESNull return True.
        ''' Because the write goes through the indexer, column-change events fire and an Unchanged
        ''' row becomes Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALSALESNull()
            Me(Me.tableTRN_POSTSL.TOTALSALESColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for TOTALDISC, used the same way as the TOTALSALES pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALDISCNull() As Boolean
            Return Me.IsNull(Me.tableTRN_POSTSL.TOTALDISCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALDISCNull()
            ' Clears TOTALDISC to DBNull; the row then reports IsTOTALDISCNull as True until a
            ' value is written again.
            Me(Me.tableTRN_POSTSL.TOTALDISCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALTAXNull() As Boolean
            ' Null test for TOTALTAX, read directly from the row's current version.
            Return Me.IsNull(Me.tableTRN_POSTSL.TOTALTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALTAXNull()
            ' Clears TOTALTAX to DBNull through the indexer, with the same events and row-state
            ' change as the other Set…Null methods.
            Me(Me.tableTRN_POSTSL.TOTALTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALCASHNull() As Boolean
            ' Null test for TOTALCASH.
            Return Me.IsNull(Me.tableTRN_POSTSL.TOTALCASHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALCASHNull()
            ' Clears TOTALCASH to DBNull.
            Me(Me.tableTRN_POSTSL.TOTALCASHColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Gets the detail rows whose key matches this row under FK_TRN_POSTSLD_TRN_POSTSL and
        ''' casts the result to the typed array. A header with no details yields an empty array
        ''' rather than Nothing, so callers can loop over it without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_POSTSLDRows() As TRN_POSTSLDRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TRN_POSTSLD_TRN_POSTSL")),TRN_POSTSLDRow())
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_POSTSLDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_POSTSLDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_POSTSLDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_POSTSLDRow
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
    Public Class TRN_POSDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_POSDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_POSDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_POSDRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed row over MST_POSSET. POSSETNO and POSSET_NAME are read with a plain cast, while
    ''' POSSET_VALUE may hold DBNull and therefore has a guarded getter and null helpers.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_POSSETRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cached once so each accessor can reach its column object without
        ''' casting Me.Table again.
        ''' </summary>
        Private tableMST_POSSET As MST_POSSETDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_POSSET = CType(Me.Table,MST_POSSETDataTable)
        End Sub
        
        ''' <summary>
        ''' Has no DBNull guard: if the column held DBNull, CType would raise InvalidCastException
        ''' directly. Read it only where a value is present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSSETNO() As Integer
            Get
                Return CType(Me(Me.tableMST_POSSET.POSSETNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_POSSET.POSSETNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSSET_NAME() As String
            Get
                ' Also read without a guard, so the same rule holds: a DBNull here surfaces as a
                ' plain InvalidCastException rather than a StrongTypingException.
                Return CType(Me(Me.tableMST_POSSET.POSSET_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_POSSET.POSSET_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSSET_VALUE() As String
            Get
                ' CType from DBNull to String throws InvalidCastException. Catching it and
                ' rethrowing as StrongTypingException names the column and table and keeps the
                ' original exception as the inner one. For example, after SetPOSSET_VALUENull,
                ' reading this property throws the message below while IsPOSSET_VALUENull returns
                ' True.
                Try 
                    Return CType(Me(Me.tableMST_POSSET.POSSET_VALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSSET_VALUE' in table 'MST_POSSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_POSSET.POSSET_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSSET_VALUENull() As Boolean
            Return Me.IsNull(Me.tableMST_POSSET.POSSET_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSSET_VALUENull()
            ' Writes DBNull, which is the only state in which the getter above throws.
            Me(Me.tableMST_POSSET.POSSET_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed row over TRN_POS, the parent side of relation TRN_POS_TRN_POSD. WHNO is read without a
    ''' guard, while GSTAMT and CASHAMT may be DBNull.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_POSRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_POS As TRN_POSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as TRN_POSDataTable; this cast fails if the builder belongs
            ' to a table of any other type.
            Me.tableTRN_POS = CType(Me.Table,TRN_POSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WHNO() As Integer
            Get
                ' Read without a DBNull guard, so a DBNull here raises InvalidCastException from
                ' the CType itself.
                Return CType(Me(Me.tableTRN_POS.WHNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_POS.WHNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSTAMT() As Decimal
            Get
                ' A DBNull in GSTAMT cannot convert to Decimal. The resulting InvalidCastException
                ' is rethrown as StrongTypingException naming TRN_POS.GSTAMT. A stored 12.50, by
                ' contrast, comes back as 12.50D.
                Try 
                    Return CType(Me(Me.tableTRN_POS.GSTAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTAMT' in table 'TRN_POS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POS.GSTAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CASHAMT() As Decimal
            Get
                Try 
                    ' Same guard for CASHAMT: call IsCASHAMTNull first and treat True as "no
                    ' amount", because reading the property at that point throws.
                    Return CType(Me(Me.tableTRN_POS.CASHAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CASHAMT' in table 'TRN_POS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POS.CASHAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSTAMTNull() As Boolean
            ' Null test for GSTAMT on this header row; it is separate from the GSTAMT column of
            ' the detail rows.
            Return Me.IsNull(Me.tableTRN_POS.GSTAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSTAMTNull()
            ' Sets GSTAMT to DBNull, after which the GSTAMT getter throws until a Decimal is
            ' assigned.
            Me(Me.tableTRN_POS.GSTAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCASHAMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_POS.CASHAMTColumn)
        End Function
        
        ''' <summary>
        ''' Sets CASHAMT to DBNull through the indexer, raising the usual column-change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCASHAMTNull()
            Me(Me.tableTRN_POS.CASHAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Gets the TRN_POSD rows linked to this row through TRN_POS_TRN_POSD. The result is empty,
        ''' not Nothing, when the row has no details.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_POSDRows() As TRN_POSDRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TRN_POS_TRN_POSD")),TRN_POSDRow())
        End Function
    End Class
    
    ''' <summary>
    ''' Typed row over TRN_POSD. WHNO is mandatory, the five amount columns may each be DBNull, and
    ''' TRN_POSRow leads back to the header.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_POSDRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_POSD As TRN_POSDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as TRN_POSDDataTable for the accessors below; this needs the
            ' row to belong to that table type.
            Me.tableTRN_POSD = CType(Me.Table,TRN_POSDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WHNO() As Integer
            Get
                ' Read without a guard, unlike the amount columns that follow, so a DBNull here is
                ' reported as InvalidCastException.
                Return CType(Me(Me.tableTRN_POSD.WHNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_POSD.WHNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTALBFDISCAMT() As Decimal
            Get
                ' Guarded read: a DBNull in TOTALBFDISCAMT is turned into a StrongTypingException
                ' that names the column, with the cast failure kept as the inner exception.
                Try 
                    Return CType(Me(Me.tableTRN_POSD.TOTALBFDISCAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALBFDISCAMT' in table 'TRN_POSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSD.TOTALBFDISCAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCAMT() As Decimal
            Get
                ' Same guarded pattern for DISCAMT; it is read on its own and never combined with
                ' the other amounts here.
                Try 
                    Return CType(Me(Me.tableTRN_POSD.DISCAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCAMT' in table 'TRN_POSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSD.DISCAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HDISCAMT() As Decimal
            Get
                ' Guarded read of HDISCAMT. Test IsHDISCAMTNull before reading, as with the other
                ' amount columns.
                Try 
                    Return CType(Me(Me.tableTRN_POSD.HDISCAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HDISCAMT' in table 'TRN_POSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSD.HDISCAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSTAMT() As Decimal
            Get
                ' Guarded read of the detail row's own GSTAMT, which is a different column from
                ' the header's GSTAMT.
                Try 
                    Return CType(Me(Me.tableTRN_POSD.GSTAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTAMT' in table 'TRN_POSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSD.GSTAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CASHAMT() As Decimal
            Get
                ' Guarded read of the detail CASHAMT; a DBNull raises StrongTypingException naming
                ' TRN_POSD.
                Try 
                    Return CType(Me(Me.tableTRN_POSD.CASHAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CASHAMT' in table 'TRN_POSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSD.CASHAMTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the header row through TRN_POS_TRN_POSD, or Nothing when no header has a
        ''' matching key. The setter copies the header's key into this row, which moves the row
        ''' under that header, so it then appears in that header's GetTRN_POSDRows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_POSRow() As TRN_POSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TRN_POS_TRN_POSD")),TRN_POSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TRN_POS_TRN_POSD"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALBFDISCAMTNull() As Boolean
            ' Null test for TOTALBFDISCAMT, to call before the guarded getter.
            Return Me.IsNull(Me.tableTRN_POSD.TOTALBFDISCAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALBFDISCAMTNull()
            ' Stores DBNull in TOTALBFDISCAMT, so IsTOTALBFDISCAMTNull returns True afterwards.
            Me(Me.tableTRN_POSD.TOTALBFDISCAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCAMTNull() As Boolean
            ' Null test for DISCAMT.
            Return Me.IsNull(Me.tableTRN_POSD.DISCAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCAMTNull()
            ' Clears DISCAMT to DBNull.
            Me(Me.tableTRN_POSD.DISCAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHDISCAMTNull() As Boolean
            ' Null test for HDISCAMT.
            Return Me.IsNull(Me.tableTRN_POSD.HDISCAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHDISCAMTNull()
            ' Clears HDISCAMT to DBNull.
            Me(Me.tableTRN_POSD.HDISCAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSTAMTNull() As Boolean
            ' Null test for the detail GSTAMT; it says nothing about the header's GSTAMT.
            Return Me.IsNull(Me.tableTRN_POSD.GSTAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSTAMTNull()
            ' Clears the detail GSTAMT to DBNull.
            Me(Me.tableTRN_POSD.GSTAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCASHAMTNull() As Boolean
            ' Null test for the detail CASHAMT.
            Return Me.IsNull(Me.tableTRN_POSD.CASHAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCASHAMTNull()
            ' Clears the detail CASHAMT to DBNull, raising the same column-change events as any
            ' indexer write.
            Me(Me.tableTRN_POSD.CASHAMTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event arguments for TRN_POS header rows, passed to handlers of TRN_POSRowChangeEventHandler
    ''' with the row and action fixed at construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_POSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_POSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_POSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_POSRow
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
End Class
