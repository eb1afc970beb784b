' Adds to an accounts-receivable typed DataSet: null tests and null setters for the contact and
' tax columns of the invoice header row, a lookup from that header to its detail rows through a
' named relation, and one event-argument class per table with a typed handler delegate. Each null
' pair goes through the table's column object, so the check and the clear act on the same column.
' The event-argument classes take a row and a DataRowAction once, in the constructor, and only
' expose them afterwards. Handlers of the matching delegate therefore get a typed row instead of a
' plain DataRow.
Option Strict Off
Option Explicit On

Partial Public Class CSAccReceivableDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_ARINVRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True when the phone cell holds DBNull, which is a different state from an empty
        ''' string, so callers can tell a missing phone from a blank one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUST_PHONENull() As Boolean
            ' IsNull with a DataColumn reads the row's default version, so for a row in the middle
            ' of an edit it reports on the proposed value rather than the stored one.
            Return Me.IsNull(Me.tableTRN_ARINV.CUST_PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUST_PHONENull()
            ' Writing DBNull through the indexer is an ordinary DataRow assignment: an Unchanged
            ' row becomes Modified, column-change events fire, and a column whose AllowDBNull is
            ' False rejects the value with an exception.
            Me(Me.tableTRN_ARINV.CUST_PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Fax follows the same rule as phone: DBNull means no value was stored, and callers check
        ''' that separately from an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUST_FAXNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.CUST_FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUST_FAXNull()
            ' Only the fax cell is cleared; each Set...Null method here touches exactly one column
            ' and leaves the rest of the row as it was.
            Me(Me.tableTRN_ARINV.CUST_FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The calculated tax amount can be DBNull, and an unset amount is not the same as zero, so
        ''' totals built from this column need this check before treating the value as a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALC_TAX_AMT1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.CALC_TAX_AMT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALC_TAX_AMT1Null()
            ' After this call IsCALC_TAX_AMT1Null returns True until a value is written to the
            ' column again.
            Me(Me.tableTRN_ARINV.CALC_TAX_AMT1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tax names and rates come in two numbered slots, 1 and 2, and each column is nullable on
        ''' its own, so the first slot can be filled while the second stays empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_NAME1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TAX_NAME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_NAME1Null()
            Me(Me.tableTRN_ARINV.TAX_NAME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TAX_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_NAME2Null()
            Me(Me.tableTRN_ARINV.TAX_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_RATE1Null() As Boolean
            ' Rate slot 1 is tested separately from name slot 1, so a named tax with a DBNull rate
            ' is a state this row can hold.
            Return Me.IsNull(Me.tableTRN_ARINV.TAX_RATE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_RATE1Null()
            Me(Me.tableTRN_ARINV.TAX_RATE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_RATE2Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TAX_RATE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_RATE2Null()
            ' Clearing rate 2 while TAX_NAME2 stays set is allowed; nothing in these setters keeps
            ' a name and its rate in step.
            Me(Me.tableTRN_ARINV.TAX_RATE2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the detail rows that belong to this header through the relation named
        ''' FK_TRN_ARINVD_TRN_ARINV; a header with no details gives an empty array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_ARINVDRows() As TRN_ARINVDRow()
            ' The relation is fetched by name from the row's own table on every call, so renaming
            ' it in the schema breaks this at run time, not at compile time. The array cast works
            ' because the child table builds its result as a TRN_ARINVDRow array.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_ARINVD_TRN_ARINV")),TRN_ARINVDRow())
        End Function
    End Class
    
    ''' <summary>
    ''' Event arguments for an account row: the row that changed and the DataRowAction describing
    ''' the change, such as Add, Change, Delete or Commit.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ACCOUNTRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once in the constructor and never reassigned, so Row keeps returning the row passed
        ''' in, even if that row is later deleted or detached.
        ''' </summary>
        Private eventRow As MST_ACCOUNTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ACCOUNTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access spares handlers a cast from DataRow to MST_ACCOUNTRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ACCOUNTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' When the action is Delete, a handler that reads column values should ask for the
        ''' Original version, since the current values of a deleted row cannot be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the account event arguments, carrying a currency row and its action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_CURRENCYRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_CURRENCYRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_CURRENCYRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_CURRENCYRow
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
    ''' Customer-row event arguments, with the same fixed row-and-action pair.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_CUSTOMERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_CUSTOMERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_CUSTOMERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_CUSTOMERRow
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
    ''' Tax-row event arguments; the row and the action are both read-only once built.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_TAXRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_TAXRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_TAXRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_TAXRow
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
    ''' Company-row event arguments, following the same pattern as the other tables.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_COMPANYRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_COMPANYRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_COMPANYRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_COMPANYRow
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
    ''' Same row-and-action pair for rows of the CheckARInvExists table.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckARInvExistsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CheckARInvExistsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CheckARInvExistsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CheckARInvExistsRow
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
    ''' Detail-row event arguments; the rows they carry are the type GetTRN_ARINVDRows returns.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_ARINVDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_ARINVDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_ARINVDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_ARINVDRow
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
    ''' Header-row event arguments, carrying the TRN_ARINVRow type that the null helpers at the top
    ''' extend.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_ARINVRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_ARINVRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_ARINVRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' A handler can call GetTRN_ARINVDRows on this row to reach the header's detail lines.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_ARINVRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action fixed at construction, so a given event object always reports
                ' the same action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub CheckARInvExistsRowChangeEventHandler(ByVal sender As Object, ByVal e As CheckARInvExistsRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub MST_ACCOUNTRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ACCOUNTRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub MST_COMPANYRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_COMPANYRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub MST_CURRENCYRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_CURRENCYRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub MST_CUSTOMERRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_CUSTOMERRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub MST_TAXRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_TAXRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TRN_ARINVDRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_ARINVDRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TRN_ARINVRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_ARINVRowChangeEvent)
    
End Class
