' Defines part of a typed ADO.NET DataSet for receivable cheques: the cheque detail table, plus
' typed rows for banks, companies and currencies. The detail table builds its eight columns and
' primary-key constraint in InitClass. InitExpressions then binds four read-only columns to
' expressions that read invoice and cheque values through named parent relations, so those
' relations must exist before it runs. Row events pass through the base DataTable first and are
' then re-raised as typed events. Each typed row caches its owning table to reach column objects
' and moves between parent and child rows by relation name; nullable columns pair a throwing
' getter with IsXNull/SetXNull helpers.
Option Strict Off
Option Explicit On

Partial Public Class CSARChequeDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_ARCHEQUEDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Key of the detail table. InitClass makes it the primary key, non-null and unique, so a
        ''' second row with the same number is rejected when it is added.
        ''' </summary>
        Private columnARCHEQUEDNO As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Non-null integer that each detail row must carry before it can be added to the table.
        ''' </summary>
        Private columnARCHEQUENO As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Invoice number copied from the parent invoice row by an expression set in
        ''' InitExpressions; it is read-only, so assigning it directly throws.
        ''' </summary>
        Private columnINVOICENO As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Invoice description, filled by the same parent-invoice lookup as INVOICENO and read-only
        ''' for the same reason.
        ''' </summary>
        Private columnINVDESC As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Non-null integer that must be set on every detail row before it is added.
        ''' </summary>
        Private columnARINVNO As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Non-null amount typed in per detail line; DOMESTICAMT is derived from it, so changing it
        ''' recomputes that column.
        ''' </summary>
        Private columnCHEQUEAMT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Computed as CHEQUEAMT times the parent cheque's CURR_RATE; never written directly.
        ''' </summary>
        Private columnDOMESTICAMT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Computed invoice amount, discounted only when the cheque is dated on or before the
        ''' invoice's discount date; see InitExpressions for the formula.
        ''' </summary>
        Private columnDISC_INVAMT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events, raised by the OnRow* overrides below
        ''' with the row already cast to TRN_ARCHEQUEDRow.
        ''' </summary>
        Public Event TRN_ARCHEQUEDRowChanging As TRN_ARCHEQUEDRowChangeEventHandler
        
        Public Event TRN_ARCHEQUEDRowChanged As TRN_ARCHEQUEDRowChangeEventHandler
        
        Public Event TRN_ARCHEQUEDRowDeleting As TRN_ARCHEQUEDRowChangeEventHandler
        
        Public Event TRN_ARCHEQUEDRowDeleted As TRN_ARCHEQUEDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnARCHEQUEDNO = New Global.System.Data.DataColumn("ARCHEQUEDNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARCHEQUEDNO)
            Me.columnARCHEQUENO = New Global.System.Data.DataColumn("ARCHEQUENO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARCHEQUENO)
            Me.columnINVOICENO = New Global.System.Data.DataColumn("INVOICENO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICENO)
            Me.columnINVDESC = New Global.System.Data.DataColumn("INVDESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVDESC)
            Me.columnARINVNO = New Global.System.Data.DataColumn("ARINVNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARINVNO)
            Me.columnCHEQUEAMT = New Global.System.Data.DataColumn("CHEQUEAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHEQUEAMT)
            Me.columnDOMESTICAMT = New Global.System.Data.DataColumn("DOMESTICAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMESTICAMT)
            Me.columnDISC_INVAMT = New Global.System.Data.DataColumn("DISC_INVAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_INVAMT)
            ' Passing True makes this constraint the table's primary key, so Rows.Find works on
            ' ARCHEQUEDNO and a duplicate key raises ConstraintException on add.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnARCHEQUEDNO}, true))
            Me.columnARCHEQUEDNO.AllowDBNull = false
            Me.columnARCHEQUEDNO.Unique = true
            Me.columnARCHEQUENO.AllowDBNull = false
            ' The four ReadOnly columns are the ones InitExpressions computes, so their values
            ' always come from parent rows or from CHEQUEAMT.
            Me.columnINVOICENO.ReadOnly = true
            Me.columnINVOICENO.MaxLength = 15
            Me.columnINVDESC.ReadOnly = true
            Me.columnINVDESC.MaxLength = 50
            ' ARINVNO and CHEQUEAMT must be set before Rows.Add; a DBNull in either makes the add
            ' fail.
            Me.columnARINVNO.AllowDBNull = false
            Me.columnCHEQUEAMT.AllowDBNull = false
            Me.columnDOMESTICAMT.ReadOnly = true
            Me.columnDISC_INVAMT.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_ARCHEQUEDRow() As TRN_ARCHEQUEDRow
            Return CType(Me.NewRow,TRN_ARCHEQUEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_ARCHEQUEDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_ARCHEQUEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.INVOICENOColumn.Expression = "PARENT(FK_TRN_ARCHEQUED_TRN_ARINV).INVOICENO"
            Me.INVDESCColumn.Expression = "PARENT(FK_TRN_ARCHEQUED_TRN_ARINV).INVDESC"
            ' Example: CHEQUEAMT 200 on a cheque whose CURR_RATE is 3.5 gives DOMESTICAMT 700.
            Me.DOMESTICAMTColumn.Expression = "CHEQUEAMT * (PARENT(FK_TRN_ARCHEQUED_TRN_ARCHEQUE).CURR_RATE)"
            ' Example: INVAMT 1000 and DISCRATE 2. If the cheque date is on or before DISCDATE,
            ' the result is 1000 - 1000 * (2 / 100) = 980. If the cheque date is later, the result
            ' stays 1000.
            Me.DISC_INVAMTColumn.Expression = "IIF(PARENT(FK_TRN_ARCHEQUED_TRN_ARCHEQUE).CHEQUE_DATE <= PARENT(FK_TRN_ARCHEQUED_TRN_AR"& _ 
                "INV).DISCDATE,PARENT(FK_TRN_ARCHEQUED_TRN_ARINV).INVAMT - (PARENT(FK_TRN_ARCHEQU"& _ 
                "ED_TRN_ARINV).INVAMT * (PARENT(FK_TRN_ARCHEQUED_TRN_ARINV).DISCRATE/100)),PARENT"& _ 
                "(FK_TRN_ARCHEQUED_TRN_ARINV).INVAMT)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers see the change before
            ' the typed event fires.
            MyBase.OnRowChanged(e)
            ' TRN_ARCHEQUEDRowChangedEvent is the delegate field VB declares behind the event.
            ' Checking it skips building the event args when nobody has subscribed.
            If (Not (Me.TRN_ARCHEQUEDRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_ARCHEQUEDRowChanged(Me, New TRN_ARCHEQUEDRowChangeEvent(CType(e.Row,TRN_ARCHEQUEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception thrown by a RowChanging handler, typed or not, propagates out and stops
            ' the pending change to the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_ARCHEQUEDRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_ARCHEQUEDRowChanging(Me, New TRN_ARCHEQUEDRowChangeEvent(CType(e.Row,TRN_ARCHEQUEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Deleted fires after the row's state becomes Deleted, so handlers can read only its
            ' original version, not its current values.
            If (Not (Me.TRN_ARCHEQUEDRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_ARCHEQUEDRowDeleted(Me, New TRN_ARCHEQUEDRowChangeEvent(CType(e.Row,TRN_ARCHEQUEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row is marked deleted, so handlers here can still read its
            ' current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_ARCHEQUEDRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_ARCHEQUEDRowDeleting(Me, New TRN_ARCHEQUEDRowChangeEvent(CType(e.Row,TRN_ARCHEQUEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_ARCHEQUEDRow(ByVal row As TRN_ARCHEQUEDRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted. A
            ' data adapter update will therefore issue no delete for it; row.Delete is the call
            ' that keeps the deletion pending.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset instance is created only to obtain its schema and namespace; none of
            ' its data is used.
            Dim ds As CSARChequeDataset = New CSARChequeDataset()
            ' Registers the full dataset schema in the caller's set, so the returned type can be
            ' resolved against it.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs means the schema elements may repeat without limit;
            ' MinOccurs 0 lets them be absent.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values mean a reader can accept only this dataset's namespace and
            ' the table type name "TRN_ARCHEQUEDDataTable".
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TRN_ARCHEQUEDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_BANKRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table, cached once in the constructor so every property reaches its column
        ''' object without recasting Me.Table.
        ''' </summary>
        Private tableMST_BANK As MST_BANKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_BANK = CType(Me.Table,MST_BANKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKNO() As Integer
            Get
                ' No DBNull guard here, unlike the nullable columns in MST_COMPANYRow; a DBNull in
                ' BANKNO surfaces as a plain InvalidCastException.
                Return CType(Me(Me.tableMST_BANK.BANKNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_BANK.BANKNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANK_CODE() As String
            Get
                Return CType(Me(Me.tableMST_BANK.BANK_CODEColumn),String)
            End Get
            Set
                ' Assigning Nothing to a String column stores DBNull; the getter then throws
                ' InvalidCastException.
                Me(Me.tableMST_BANK.BANK_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANK_NAME() As String
            Get
                Return CType(Me(Me.tableMST_BANK.BANK_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_BANK.BANK_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_CODE() As String
            Get
                Return CType(Me(Me.tableMST_BANK.ACC_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_BANK.ACC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_ARCHEQUERows() As TRN_ARCHEQUERow()
            ' Returns the cheque rows joined to this bank through the relation named
            ' FK_TRN_ARCHEQUE_MST_BANKNO, or an empty array when there are none. The cast works
            ' because the child table allocates typed arrays.
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TRN_ARCHEQUE_MST_BANKNO")),TRN_ARCHEQUERow())
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_COMPANYRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed owning table; all column lookups in this class go through it.
        ''' </summary>
        Private tableMST_COMPANY As MST_COMPANYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' As with MST_BANKRow, the cast assumes the builder belongs to an
            ' MST_COMPANYDataTable.
            Me.tableMST_COMPANY = CType(Me.Table,MST_COMPANYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPNO() As Integer
            Get
                Return CType(Me(Me.tableMST_COMPANY.COMPNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_COMPANY.COMPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMP_NAME() As String
            Get
                Return CType(Me(Me.tableMST_COMPANY.COMP_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_COMPANY.COMP_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REG_CODE() As String
            Get
                ' When REG_CODE holds DBNull, the cast throws InvalidCastException, which is
                ' rethrown as StrongTypingException with the column and table named. Call
                ' IsREG_CODENull first to avoid the exception.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Short
            Get
                ' ACC_YEAR is read as a Short, so the stored value must fit in -32768 to 32767 for
                ' the cast to succeed.
                Return CType(Me(Me.tableMST_COMPANY.ACC_YEARColumn),Short)
            End Get
            Set
                Me(Me.tableMST_COMPANY.ACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_CODE() As String
            Get
                ' CURR_CODE has no null guard or null helpers, so callers must keep it non-null
                ' for this getter to work.
                Return CType(Me(Me.tableMST_COMPANY.CURR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_COMPANY.CURR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDR1() As String
            Get
                Try 
                    ' ADDR1 to ADDR4, PHONENO, FAXNO and the ACC_* accounts all use the REG_CODE
                    ' pattern: a DBNull read throws StrongTypingException.
                    Return CType(Me(Me.tableMST_COMPANY.ADDR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDR1' in table 'MST_COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_COMPANY.ADDR1Column) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_AP() As String
            Get
                Try 
                    ' The account-code properties from here to ACC_SALES differ only in the column
                    ' they read; each can hold DBNull.
                    Return CType(Me(Me.tableMST_COMPANY.ACC_APColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_AP' in table 'MST_COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_COMPANY.ACC_APColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_CURRENCYRow() As MST_CURRENCYRow
            Get
                ' Looks up the currency row through the relation named FK_MST_COMPANY_MST_CURRENCY
                ' and returns Nothing when no currency matches this company.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_COMPANY_MST_CURRENCY")),MST_CURRENCYRow)
            End Get
            Set
                ' SetParentRow copies the given currency's key values into this row's foreign-key
                ' columns, so assigning a currency row changes the company's stored link.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_COMPANY_MST_CURRENCY"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREG_CODENull() As Boolean
            ' Use this before reading REG_CODE; it is the only way to test for null without
            ' triggering the exception.
            Return Me.IsNull(Me.tableMST_COMPANY.REG_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREG_CODENull()
            ' Stores DBNull.Value in REG_CODE; after this call IsREG_CODENull returns True and the
            ' REG_CODE getter throws.
            Me(Me.tableMST_COMPANY.REG_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR1Null() As Boolean
            ' IsNull checks the current version of the row, so a pending edit that cleared ADDR1
            ' already counts as null.
            Return Me.IsNull(Me.tableMST_COMPANY.ADDR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR1Null()
            Me(Me.tableMST_COMPANY.ADDR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR2Null() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.ADDR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR2Null()
            Me(Me.tableMST_COMPANY.ADDR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR3Null() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.ADDR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR3Null()
            Me(Me.tableMST_COMPANY.ADDR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR4Null() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.ADDR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR4Null()
            ' Setting DBNull raises the table's RowChanging and RowChanged events like any other
            ' column write.
            Me(Me.tableMST_COMPANY.ADDR4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONENONull() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.PHONENOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONENONull()
            Me(Me.tableMST_COMPANY.PHONENOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNONull() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.FAXNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNONull()
            Me(Me.tableMST_COMPANY.FAXNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_APNull() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.ACC_APColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_APNull()
            ' Every Set…Null method in this class writes Convert.DBNull, which is DBNull.Value, so
            ' each one pairs with its Is…Null test.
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
            ' A later ordinary assignment to ACC_ARDISC replaces the DBNull written here.
            Me(Me.tableMST_COMPANY.ACC_ARDISCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_SALESNull() As Boolean
            Return Me.IsNull(Me.tableMST_COMPANY.ACC_SALESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_SALESNull()
            ' Last of the null setters; ACC_SALES then reads back as DBNull until it is assigned
            ' again.
            Me(Me.tableMST_COMPANY.ACC_SALESColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_CURRENCYRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed owning table for the currency row, set once by the constructor.
        ''' </summary>
        Private tableMST_CURRENCY As MST_CURRENCYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_CURRENCY = CType(Me.Table,MST_CURRENCYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_CODE() As String
            Get
                ' CURR_CODE and CURR_RATE have no null guard; a DBNull in either shows up as
                ' InvalidCastException.
                Return CType(Me(Me.tableMST_CURRENCY.CURR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_CURRENCY.CURR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_NAME() As String
            Get
                Try 
                    ' CURR_NAME is nullable and follows the same StrongTypingException wrapping as
                    ' the company columns.
                    Return CType(Me(Me.tableMST_CURRENCY.CURR_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURR_NAME' in table 'MST_CURRENCY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CURRENCY.CURR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_RATE() As Decimal
            Get
                ' Read as Decimal. This is the currency table's own rate, separate from the
                ' cheque-level CURR_RATE that DOMESTICAMT uses.
                Return CType(Me(Me.tableMST_CURRENCY.CURR_RATEColumn),Decimal)
            End Get
            Set
                Me(Me.tableMST_CURRENCY.CURR_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURR_NAMENull() As Boolean
            ' Test this before reading CURR_NAME to avoid the StrongTypingException.
            Return Me.IsNull(Me.tableMST_CURRENCY.CURR_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURR_NAMENull()
            ' Stores DBNull.Value in CURR_NAME, so IsCURR_NAMENull returns True afterwards.
            Me(Me.tableMST_CURRENCY.CURR_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_COMPANYRows() As MST_COMPANYRow()
            ' Returns the companies linked to this currency through FK_MST_COMPANY_MST_CURRENCY,
            ' which is the child side of the MST_CURRENCYRow property above.
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_COMPANY_MST_CURRENCY")),MST_COMPANYRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_CUSTOMERRows() As MST_CUSTOMERRow()
            ' Returns the customer rows linked through FK_MST_CUSTOMER_MST_CURRENCY, or an empty
            ' array when no customer uses this currency.
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_CUSTOMER_MST_CURRENCY")),MST_CUSTOMERRow())
        End Function
    End Class
    
End Class
