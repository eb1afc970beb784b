' Gives typed access to a DataSet of master records. A customer row exposes its string and Boolean
' columns as properties. It reaches its currency, customer-type, salesman and two tax parent rows
' through relations looked up by name. It offers an IsXxxNull/SetXxxNull pair for each optional
' column it covers. String getters turn a DBNull cell into a StrongTypingException, so callers
' test the matching IsXxxNull first; one event-argument class per master table pairs a typed row
' with its DataRowAction, and the delegates at the top give handlers of those events their
' signature.
Option Strict Off
Option Explicit On

Partial Public Class CSMasterDataset
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Handler signature for MST_ACCOUNT row changes: sender is whatever raises the event, and e
    ''' carries the typed MST_ACCOUNTRow together with the DataRowAction that was applied to it.
    ''' </summary>
    Public Delegate Sub MST_ACCOUNTRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ACCOUNTRowChangeEvent)
    
    ''' <summary>
    ''' Same shape as the account handler but bound to MST_BANKRowChangeEvent, so a handler receives
    ''' an MST_BANKRow without casting from DataRow.
    ''' </summary>
    Public Delegate Sub MST_BANKRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_BANKRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for MST_COMPANY row changes; e.Row is already typed as MST_COMPANYRow.
    ''' </summary>
    Public Delegate Sub MST_COMPANYRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_COMPANYRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for MST_CURRENCY row changes, taking an MST_CURRENCYRowChangeEvent.
    ''' </summary>
    Public Delegate Sub MST_CURRENCYRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_CURRENCYRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for MST_CUSTOMER row changes; e.Row gives the customer row whose typed
    ''' properties follow below.
    ''' </summary>
    Public Delegate Sub MST_CUSTOMERRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_CUSTOMERRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for MST_CUSTTYPE row changes, taking an MST_CUSTTYPERowChangeEvent.
    ''' </summary>
    Public Delegate Sub MST_CUSTTYPERowChangeEventHandler(ByVal sender As Object, ByVal e As MST_CUSTTYPERowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for MST_SALESMAN row changes, taking an MST_SALESMANRowChangeEvent.
    ''' </summary>
    Public Delegate Sub MST_SALESMANRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_SALESMANRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for MST_TAX row changes, taking an MST_TAXRowChangeEvent.
    ''' </summary>
    Public Delegate Sub MST_TAXRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_TAXRowChangeEvent)
    
    Partial Public Class MST_CUSTOMERRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every string property in this row follows one pattern: the getter reads the cell through
        ''' the column object held by tableMST_CUSTOMER and casts it to String, and the setter
        ''' writes the cell directly. DebuggerNonUserCode makes the debugger step over these
        ''' accessors when only user code is being debugged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTTYPE_CODE() As String
            Get
                Try 
                    ' A cell holding DBNull cannot be cast to String, so this line throws
                    ' InvalidCastException when the customer has no type code; reading is only
                    ' safe after IsCUSTTYPE_CODENull returns False.
                    Return CType(Me(Me.tableMST_CUSTOMER.CUSTTYPE_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the failed cast with the column and table names and keeps the
                    ' original exception as InnerException. Example: a customer stored without a
                    ' type code makes this getter throw, while IsCUSTTYPE_CODENull on the same row
                    ' returns True.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTTYPE_CODE' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing goes through the DataRow indexer, so the column's data type and the
                ' table's constraints apply to the new value and column-change events fire; the
                ' setter itself does no checks.
                Me(Me.tableMST_CUSTOMER.CUSTTYPE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAXEXAMPNO1() As String
            Get
                Try 
                    ' TAXEXAMPNO1 and TAXEXAMPNO2 are separate cells with separate null tests; one
                    ' holding a value says nothing about the other.
                    Return CType(Me(Me.tableMST_CUSTOMER.TAXEXAMPNO1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' Any InvalidCastException from the cast above is reported with this DBNull
                    ' message, whatever the cell held.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXEXAMPNO1' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                ' To empty this cell, call SetTAXEXAMPNO1Null; this setter stores whatever string
                ' it is given.
                Me(Me.tableMST_CUSTOMER.TAXEXAMPNO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAXEXAMPNO2() As String
            Get
                Try 
                    ' Same cast-and-rewrap behaviour as TAXEXAMPNO1, applied to the second column.
                    Return CType(Me(Me.tableMST_CUSTOMER.TAXEXAMPNO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXEXAMPNO2' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes only TAXEXAMPNO2; the first column keeps its value.
                Me(Me.tableMST_CUSTOMER.TAXEXAMPNO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIPNAME() As String
            Get
                Try 
                    ' Reading a shipping property on a row whose shipping fields were never filled
                    ' throws, so test IsSHIPNAMENull and its siblings before reading.
                    Return CType(Me(Me.tableMST_CUSTOMER.SHIPNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPNAME' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning here replaces the cell value in the row's current version; the value
                ' held before the change stays available through the row's original version until
                ' AcceptChanges is called.
                Me(Me.tableMST_CUSTOMER.SHIPNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIPADDR1() As String
            Get
                Try 
                    ' The four shipping-address lines are independent cells: a row can hold
                    ' SHIPADDR1 while SHIPADDR2 to SHIPADDR4 are DBNull, so each line needs its
                    ' own null test.
                    Return CType(Me(Me.tableMST_CUSTOMER.SHIPADDR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPADDR1' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes only the first shipping line; the other three lines are left as they
                ' were.
                Me(Me.tableMST_CUSTOMER.SHIPADDR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIPADDR2() As String
            Get
                Try 
                    ' Throws StrongTypingException, not InvalidCastException, when the second
                    ' shipping line is DBNull.
                    Return CType(Me(Me.tableMST_CUSTOMER.SHIPADDR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPADDR2' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                ' To clear this line instead of overwriting it, use SetSHIPADDR2Null.
                Me(Me.tableMST_CUSTOMER.SHIPADDR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIPADDR3() As String
            Get
                Try 
                    ' Same guard as the other shipping lines: check IsSHIPADDR3Null before
                    ' reading.
                    Return CType(Me(Me.tableMST_CUSTOMER.SHIPADDR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPADDR3' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the third shipping line through the DataRow indexer.
                Me(Me.tableMST_CUSTOMER.SHIPADDR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIPADDR4() As String
            Get
                Try 
                    ' Reading the last shipping line throws when it is DBNull; IsSHIPADDR4Null
                    ' tells the caller in advance.
                    Return CType(Me(Me.tableMST_CUSTOMER.SHIPADDR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPADDR4' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the fourth shipping line; clearing it goes through SetSHIPADDR4Null.
                Me(Me.tableMST_CUSTOMER.SHIPADDR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IS_SUSPEND() As Boolean
            Get
                ' Unlike the string properties, this getter has no Try block. If the cell holds
                ' DBNull, the Boolean cast throws InvalidCastException itself rather than
                ' StrongTypingException, so code that catches only StrongTypingException will not
                ' catch it.
                Return CType(Me(Me.tableMST_CUSTOMER.IS_SUSPENDColumn),Boolean)
            End Get
            Set
                ' A Boolean cannot carry Nothing, so this setter always writes True or False and
                ' never DBNull.
                Me(Me.tableMST_CUSTOMER.IS_SUSPENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IS_PRINTSTM() As Boolean
            Get
                ' Same direct cast as IS_SUSPEND: a DBNull cell surfaces as InvalidCastException.
                Return CType(Me(Me.tableMST_CUSTOMER.IS_PRINTSTMColumn),Boolean)
            End Get
            Set
                ' Stores a plain Boolean; the suspend flag in the same row is not touched.
                Me(Me.tableMST_CUSTOMER.IS_PRINTSTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTES() As String
            Get
                Try 
                    ' Same as the other string getters: NOTES must be tested with IsNOTESNull
                    ' before it is read.
                    Return CType(Me(Me.tableMST_CUSTOMER.NOTESColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names NOTES and MST_CUSTOMER so the caller can tell which empty
                    ' field caused the failure.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTES' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Replaces the notes text through the DataRow indexer; SetNOTESNull is the way to
                ' empty the cell.
                Me(Me.tableMST_CUSTOMER.NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_CURRENCYRow() As MST_CURRENCYRow
            Get
                ' Looks up the relation by name in this table's ParentRelations, then GetParentRow
                ' matches this row's foreign-key values against the currency key. The result is
                ' Nothing when no currency row matches, so test it before use.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_CURRENCY")),MST_CURRENCYRow)
            End Get
            Set
                ' SetParentRow copies the given currency row's key values into this row's
                ' foreign-key columns, which is what links the customer to that currency; the row
                ' passed must come from the relation's parent table.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_CURRENCY"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_CUSTTYPERow() As MST_CUSTTYPERow
            Get
                ' Resolves the customer-type parent through FK_MST_CUSTOMER_MST_CUSTTYPE; it
                ' returns Nothing when no type row matches this customer's key values.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_CUSTTYPE")),MST_CUSTTYPERow)
            End Get
            Set
                ' Relinks the customer to another type by copying that type row's key values into
                ' this row.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_CUSTTYPE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_SALESMANRow() As MST_SALESMANRow
            Get
                ' Resolves the salesman parent through FK_MST_CUSTOMER_MST_SALESMAN; it returns
                ' Nothing when no salesman row matches.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_SALESMAN")),MST_SALESMANRow)
            End Get
            Set
                ' Relinks the customer to another salesman via SetParentRow on the salesman
                ' relation.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_SALESMAN"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_TAXRowByFK_MST_CUSTOMER_MST_TAX1() As MST_TAXRow
            Get
                ' MST_TAX is parent through two relations, so each property carries its relation
                ' name. TAX1 and TAX2 can point at different tax rows, and exchanging the relation
                ' strings would link the customer to the wrong one.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_TAX1")),MST_TAXRow)
            End Get
            Set
                ' Changes only the link made by the TAX1 relation; the TAX2 link is left as it is.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_TAX1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_TAXRowByFK_MST_CUSTOMER_MST_TAX2() As MST_TAXRow
            Get
                ' Resolves the second tax parent; like the first, it returns Nothing when this
                ' row's key values match no tax row.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_TAX2")),MST_TAXRow)
            End Get
            Set
                ' Changes only the TAX2 link, by copying the given tax row's key into the columns
                ' used by that relation.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_TAX2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREG_CODENull() As Boolean
            ' DataRow.IsNull is True only when the cell holds DBNull; these pairs let callers test
            ' or clear optional columns without meeting the exception the string getters throw.
            Return Me.IsNull(Me.tableMST_CUSTOMER.REG_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREG_CODENull()
            ' Convert.DBNull is the same object as DBNull.Value; after this write IsREG_CODENull
            ' returns True until a value is assigned again.
            Me(Me.tableMST_CUSTOMER.REG_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR1Null() As Boolean
            ' Example: after SetADDR1Null, this returns True until a string is written to ADDR1
            ' again.
            Return Me.IsNull(Me.tableMST_CUSTOMER.ADDR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR1Null()
            ' Marks the first address line as empty; the other address lines keep their values.
            Me(Me.tableMST_CUSTOMER.ADDR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR2Null() As Boolean
            ' Tests only the second address line.
            Return Me.IsNull(Me.tableMST_CUSTOMER.ADDR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR2Null()
            Me(Me.tableMST_CUSTOMER.ADDR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR3Null() As Boolean
            ' Tests only the third address line.
            Return Me.IsNull(Me.tableMST_CUSTOMER.ADDR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR3Null()
            Me(Me.tableMST_CUSTOMER.ADDR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR4Null() As Boolean
            ' Tests only the fourth address line.
            Return Me.IsNull(Me.tableMST_CUSTOMER.ADDR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR4Null()
            Me(Me.tableMST_CUSTOMER.ADDR4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONENull() As Boolean
            ' True when no phone number is stored.
            Return Me.IsNull(Me.tableMST_CUSTOMER.PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONENull()
            ' Clears the phone number; the fax number in the same row is not touched.
            Me(Me.tableMST_CUSTOMER.PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            ' Clears the fax number only.
            Me(Me.tableMST_CUSTOMER.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWEBPAGENull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.WEBPAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWEBPAGENull()
            ' Clears the web page cell by writing DBNull.
            Me(Me.tableMST_CUSTOMER.WEBPAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMAILNull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMAILNull()
            ' Clears the e-mail cell by writing DBNull.
            Me(Me.tableMST_CUSTOMER.EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACT1Null() As Boolean
            ' The first contact and its phone and fax are separate cells, each with its own null
            ' test.
            Return Me.IsNull(Me.tableMST_CUSTOMER.CONTACT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACT1Null()
            ' Clears only the first contact's name; C1PHONE and C1FAX keep their values.
            Me(Me.tableMST_CUSTOMER.CONTACT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC1PHONENull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.C1PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC1PHONENull()
            ' Clears only the first contact's phone.
            Me(Me.tableMST_CUSTOMER.C1PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC1FAXNull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.C1FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC1FAXNull()
            Me(Me.tableMST_CUSTOMER.C1FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACT2Null() As Boolean
            ' Tests the second contact's name; C2PHONE and C2FAX are tested separately below.
            Return Me.IsNull(Me.tableMST_CUSTOMER.CONTACT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACT2Null()
            Me(Me.tableMST_CUSTOMER.CONTACT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC2PHONENull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.C2PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC2PHONENull()
            ' Clears only the second contact's phone.
            Me(Me.tableMST_CUSTOMER.C2PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC2FAXNull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.C2FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC2FAXNull()
            Me(Me.tableMST_CUSTOMER.C2FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_CODE1Null() As Boolean
            ' Tests the TAX_CODE1 cell itself; the TAX1 parent property above reports a link
            ' through its relation.
            Return Me.IsNull(Me.tableMST_CUSTOMER.TAX_CODE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_CODE1Null()
            Me(Me.tableMST_CUSTOMER.TAX_CODE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_CODE2Null() As Boolean
            ' Tests the TAX_CODE2 cell, independently of TAX_CODE1.
            Return Me.IsNull(Me.tableMST_CUSTOMER.TAX_CODE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_CODE2Null()
            Me(Me.tableMST_CUSTOMER.TAX_CODE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSALES_CODENull() As Boolean
            ' True when the customer has no salesman code stored.
            Return Me.IsNull(Me.tableMST_CUSTOMER.SALES_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSALES_CODENull()
            Me(Me.tableMST_CUSTOMER.SALES_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTTYPE_CODENull() As Boolean
            ' When this returns True, reading CUSTTYPE_CODE throws StrongTypingException.
            Return Me.IsNull(Me.tableMST_CUSTOMER.CUSTTYPE_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTTYPE_CODENull()
            ' After this call the CUSTTYPE_CODE getter throws StrongTypingException until a value
            ' is written again.
            Me(Me.tableMST_CUSTOMER.CUSTTYPE_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAXEXAMPNO1Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.TAXEXAMPNO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAXEXAMPNO1Null()
            ' After this call the TAXEXAMPNO1 getter throws until a value is written again.
            Me(Me.tableMST_CUSTOMER.TAXEXAMPNO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAXEXAMPNO2Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.TAXEXAMPNO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAXEXAMPNO2Null()
            ' After this call the TAXEXAMPNO2 getter throws until a value is written again.
            Me(Me.tableMST_CUSTOMER.TAXEXAMPNO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIPNAMENull() As Boolean
            ' The check to make before reading SHIPNAME.
            Return Me.IsNull(Me.tableMST_CUSTOMER.SHIPNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIPNAMENull()
            ' After this call the SHIPNAME getter throws until a value is written again.
            Me(Me.tableMST_CUSTOMER.SHIPNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIPADDR1Null() As Boolean
            ' The check to make before reading SHIPADDR1; repeat it for each of the other shipping
            ' lines.
            Return Me.IsNull(Me.tableMST_CUSTOMER.SHIPADDR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIPADDR1Null()
            ' Clears only the first shipping line.
            Me(Me.tableMST_CUSTOMER.SHIPADDR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIPADDR2Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.SHIPADDR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIPADDR2Null()
            ' Clears only the second shipping line.
            Me(Me.tableMST_CUSTOMER.SHIPADDR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIPADDR3Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.SHIPADDR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIPADDR3Null()
            ' Clears only the third shipping line.
            Me(Me.tableMST_CUSTOMER.SHIPADDR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIPADDR4Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.SHIPADDR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIPADDR4Null()
            ' Clears only the fourth shipping line.
            Me(Me.tableMST_CUSTOMER.SHIPADDR4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTESNull() As Boolean
            ' The check to make before reading NOTES.
            Return Me.IsNull(Me.tableMST_CUSTOMER.NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTESNull()
            ' After this call the NOTES getter throws until a value is written again.
            Me(Me.tableMST_CUSTOMER.NOTESColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event data for MST_COMPANY row changes. The row and the action are fixed at construction and
    ''' exposed read-only, so every handler of one event sees the same pair.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_COMPANYRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The company row the event is about, typed so handlers need no cast.
        ''' </summary>
        Private eventRow As MST_COMPANYRow
        
        ''' <summary>
        ''' DataRowAction says what happened to the row, such as Add, Change, Delete, Commit or
        ''' Rollback.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_COMPANYRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs needs no arguments; the constructor then stores its two parameters as
            ' given, without checking that row is not Nothing.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_COMPANYRow
            Get
                ' Returns the stored row reference, so changes a handler makes through it affect
                ' the row in its table.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Lets a handler branch on the kind of change, for example skipping everything
                ' except Add.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for MST_CURRENCY row changes, with the same read-only row and action pair as the
    ''' company version.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_CURRENCYRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The currency row the event is about.
        ''' </summary>
        Private eventRow As MST_CURRENCYRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_CURRENCYRow, ByVal action As Global.System.Data.DataRowAction)
            ' Stores its two arguments unchanged.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_CURRENCYRow
            Get
                ' The currency row the event is about.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' What happened to that currency row.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for MST_ACCOUNT row changes, shaped like the other event classes in this file.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ACCOUNTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ACCOUNTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ACCOUNTRow, ByVal action As Global.System.Data.DataRowAction)
            ' Stores the account row and the action unchanged.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ACCOUNTRow
            Get
                ' The account row the event is about.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' What happened to that account row.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for MST_BANK row changes, handled by MST_BANKRowChangeEventHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_BANKRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_BANKRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_BANKRow, ByVal action As Global.System.Data.DataRowAction)
            ' Stores the bank row and the action unchanged.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_BANKRow
            Get
                ' The bank row the event is about.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' What happened to that bank row.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for MST_CUSTTYPE row changes, handled by MST_CUSTTYPERowChangeEventHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_CUSTTYPERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_CUSTTYPERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_CUSTTYPERow, ByVal action As Global.System.Data.DataRowAction)
            ' Stores the customer-type row and the action unchanged.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_CUSTTYPERow
            Get
                ' The customer-type row the event is about.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' What happened to that customer-type row.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for MST_SALESMAN row changes, handled by MST_SALESMANRowChangeEventHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_SALESMANRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_SALESMANRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_SALESMANRow, ByVal action As Global.System.Data.DataRowAction)
            ' Stores the salesman row and the action unchanged.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_SALESMANRow
            Get
                ' The salesman row the event is about.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' What happened to that salesman row.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for MST_TAX row changes. A tax row can be parent to a customer through either tax
    ''' relation, and the event carries only the tax row itself.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_TAXRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_TAXRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_TAXRow, ByVal action As Global.System.Data.DataRowAction)
            ' Stores the tax row and the action unchanged.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_TAXRow
            Get
                ' The tax row the event is about.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' What happened to that tax row.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for MST_CUSTOMER row changes. Row exposes the typed customer properties defined
    ''' above, so handlers can read its fields directly, after the usual null tests.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_CUSTOMERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_CUSTOMERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_CUSTOMERRow, ByVal action As Global.System.Data.DataRowAction)
            ' Stores the customer row and the action unchanged.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_CUSTOMERRow
            Get
                ' The customer row the event is about. Before reading string fields from it, test
                ' them with the IsXxxNull methods, because the getters throw on DBNull.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' When this is Delete, the row's current values are no longer readable, so a
                ' handler should not call the customer getters on it.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
