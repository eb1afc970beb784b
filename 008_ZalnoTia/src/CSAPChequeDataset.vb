' Defines a typed DataSet with a strongly typed company table and typed rows for bank, currency
' and payable-invoice records, so callers use named, typed members instead of raw column lookups.
' The table's InitClass builds the columns and key constraint, and InitVars rebinds the column
' fields by name. NewRow goes through NewRowFromBuilder, so every row the table creates is a typed
' row, and each row keeps a reference to its owning typed table for its column accessors. Parent
' and child navigation goes through relations looked up by name. The table's row-event overrides
' run the base handling first and then raise typed events.
Option Strict Off
Option Explicit On

Partial Public Class CSAPChequeDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_COMPANYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Hidden from designer property grids by Browsable(false); it reports every row in the
        ''' Rows collection, including rows only marked as deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional default indexer over Rows; an index outside 0 to Count-1 throws from the
        ''' underlying collection, and the cast holds because NewRowFromBuilder makes every row a
        ''' MST_COMPANYRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As MST_COMPANYRow
            Get
                Return CType(Me.Rows(index),MST_COMPANYRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed row events are raised only by the On* overrides below, each after the
        ''' matching base handler has run, and carry the typed row plus the DataRowAction from the
        ''' base event arguments.
        ''' </summary>
        Public Event MST_COMPANYRowChanging As MST_COMPANYRowChangeEventHandler
        
        Public Event MST_COMPANYRowChanged As MST_COMPANYRowChangeEventHandler
        
        Public Event MST_COMPANYRowDeleting As MST_COMPANYRowChangeEventHandler
        
        Public Event MST_COMPANYRowDeleted As MST_COMPANYRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_COMPANYRow(ByVal row As MST_COMPANYRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_COMPANYRow( _
                    ByVal COMP_NAME As String,  _
                    ByVal REG_CODE As String,  _
                    ByVal ACC_YEAR As Short,  _
                    ByVal parentMST_CURRENCYRowByFK_MST_COMPANY_MST_CURRENCY As MST_CURRENCYRow,  _
                    ByVal ADDR1 As String,  _
                    ByVal ADDR2 As String,  _
                    ByVal ADDR3 As String,  _
                    ByVal ADDR4 As String,  _
                    ByVal PHONENO As String,  _
                    ByVal FAXNO As String,  _
                    ByVal ACC_AP As String,  _
                    ByVal ACC_APDISC As String,  _
                    ByVal ACC_AR As String,  _
                    ByVal ACC_ARDISC As String,  _
                    ByVal ACC_SALES As String) As MST_COMPANYRow
            ' NewRow is used rather than a constructor so the row gets this table's schema and the
            ' typed class from NewRowFromBuilder.
            Dim rowMST_COMPANYRow As MST_COMPANYRow = CType(Me.NewRow,MST_COMPANYRow)
            ' The array order must match the column order set by InitClass: 16 entries for 16
            ' columns. Nothing in the first slot leaves COMPNO to its auto-increment value. The
            ' currency row supplies its first column as CURR_CODE, so a Nothing parent fails here
            ' before any row is added.
            Dim columnValuesArray() As Object = New Object() {Nothing, COMP_NAME, REG_CODE, ACC_YEAR, parentMST_CURRENCYRowByFK_MST_COMPANY_MST_CURRENCY(0), ADDR1, ADDR2, ADDR3, ADDR4, PHONENO, FAXNO, ACC_AP, ACC_APDISC, ACC_AR, ACC_ARDISC, ACC_SALES}
            ' Assigning ItemArray checks each value against its column, so a COMP_NAME over 50
            ' characters or a wrong-typed value throws at this step.
            rowMST_COMPANYRow.ItemArray = columnValuesArray
            ' The row becomes visible to Find, Count and the row events only once it is added
            ' here, and a null COMP_NAME makes the add fail.
            Me.Rows.Add(rowMST_COMPANYRow)
            Return rowMST_COMPANYRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCOMPNO(ByVal COMPNO As Integer) As MST_COMPANYRow
            ' Searches the primary key made by Constraint1 in InitClass and returns Nothing when
            ' no row has that COMPNO; the key must be set, or Find throws.
            Return CType(Me.Rows.Find(New Object() {COMPNO}),MST_COMPANYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance from CreateInstance, so the
            ' result really is a MST_COMPANYDataTable.
            Dim cln As MST_COMPANYDataTable = CType(MyBase.Clone,MST_COMPANYDataTable)
            ' The clone's column fields must be rebound to the clone's own columns, so its typed
            ' accessors and row casts work on the copy and not on the source table.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base Clone and Copy machinery so copies keep this subclass instead of
            ' a plain DataTable.
            Return New MST_COMPANYDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Looks each column up by name in an already built schema, as after Clone; a name
            ' missing from Columns leaves that field as Nothing.
            Me.columnCOMPNO = MyBase.Columns("COMPNO")
            Me.columnCOMP_NAME = MyBase.Columns("COMP_NAME")
            Me.columnREG_CODE = MyBase.Columns("REG_CODE")
            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")
            Me.columnCURR_CODE = MyBase.Columns("CURR_CODE")
            Me.columnADDR1 = MyBase.Columns("ADDR1")
            Me.columnADDR2 = MyBase.Columns("ADDR2")
            Me.columnADDR3 = MyBase.Columns("ADDR3")
            Me.columnADDR4 = MyBase.Columns("ADDR4")
            Me.columnPHONENO = MyBase.Columns("PHONENO")
            Me.columnFAXNO = MyBase.Columns("FAXNO")
            Me.columnACC_AP = MyBase.Columns("ACC_AP")
            Me.columnACC_APDISC = MyBase.Columns("ACC_APDISC")
            Me.columnACC_AR = MyBase.Columns("ACC_AR")
            Me.columnACC_ARDISC = MyBase.Columns("ACC_ARDISC")
            Me.columnACC_SALES = MyBase.Columns("ACC_SALES")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Columns are added in ordinal order COMPNO first, then COMP_NAME through ACC_SALES,
            ' and AddMST_COMPANYRow's value array depends on this order.
            Me.columnCOMPNO = New Global.System.Data.DataColumn("COMPNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPNO)
            Me.columnCOMP_NAME = New Global.System.Data.DataColumn("COMP_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMP_NAME)
            Me.columnREG_CODE = New Global.System.Data.DataColumn("REG_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_CODE)
            Me.columnACC_YEAR = New Global.System.Data.DataColumn("ACC_YEAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_YEAR)
            Me.columnCURR_CODE = New Global.System.Data.DataColumn("CURR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_CODE)
            Me.columnADDR1 = New Global.System.Data.DataColumn("ADDR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR1)
            Me.columnADDR2 = New Global.System.Data.DataColumn("ADDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR2)
            Me.columnADDR3 = New Global.System.Data.DataColumn("ADDR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR3)
            Me.columnADDR4 = New Global.System.Data.DataColumn("ADDR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR4)
            Me.columnPHONENO = New Global.System.Data.DataColumn("PHONENO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONENO)
            Me.columnFAXNO = New Global.System.Data.DataColumn("FAXNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAXNO)
            Me.columnACC_AP = New Global.System.Data.DataColumn("ACC_AP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_AP)
            Me.columnACC_APDISC = New Global.System.Data.DataColumn("ACC_APDISC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_APDISC)
            Me.columnACC_AR = New Global.System.Data.DataColumn("ACC_AR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_AR)
            Me.columnACC_ARDISC = New Global.System.Data.DataColumn("ACC_ARDISC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_ARDISC)
            Me.columnACC_SALES = New Global.System.Data.DataColumn("ACC_SALES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_SALES)
            ' The final True makes this unique constraint the table's primary key, which
            ' FindByCOMPNO needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCOMPNO}, true))
            ' With the default seed and step of the data library, new rows get COMPNO values
            ' counting upward in this table; these are local values until stored elsewhere.
            Me.columnCOMPNO.AutoIncrement = true
            Me.columnCOMPNO.AllowDBNull = false
            ' ReadOnly blocks edits to COMPNO once a row holds a value, so the key stays stable
            ' after insertion.
            Me.columnCOMPNO.ReadOnly = true
            Me.columnCOMPNO.Unique = true
            ' COMP_NAME, ACC_YEAR and CURR_CODE are the only columns here that reject DBNull, so
            ' an add fails without them; MaxLength limits such as 50 here are checked on every
            ' string assignment.
            Me.columnCOMP_NAME.AllowDBNull = false
            Me.columnCOMP_NAME.MaxLength = 50
            Me.columnREG_CODE.MaxLength = 15
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnCURR_CODE.AllowDBNull = false
            Me.columnCURR_CODE.MaxLength = 10
            Me.columnADDR1.MaxLength = 50
            Me.columnADDR2.MaxLength = 50
            Me.columnADDR3.MaxLength = 50
            Me.columnADDR4.MaxLength = 50
            Me.columnPHONENO.MaxLength = 15
            Me.columnFAXNO.MaxLength = 15
            Me.columnACC_AP.MaxLength = 10
            Me.columnACC_APDISC.MaxLength = 10
            Me.columnACC_AR.MaxLength = 10
            Me.columnACC_ARDISC.MaxLength = 10
            Me.columnACC_SALES.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_COMPANYRow() As MST_COMPANYRow
            ' Returns a detached typed row with defaults and an auto-increment key; it joins the
            ' table only through AddMST_COMPANYRow or Rows.Add.
            Return CType(Me.NewRow,MST_COMPANYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this hook, which is what makes every row of this table a
            ' MST_COMPANYRow and lets the typed casts elsewhere succeed.
            Return New MST_COMPANYRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type to use when it creates row arrays, so such
            ' arrays can be cast to MST_COMPANYRow().
            Return GetType(MST_COMPANYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handling runs first so ordinary RowChanged subscribers and internal bookkeeping
            ' see the change before typed listeners.
            MyBase.OnRowChanged(e)
            ' Reads the event's backing delegate so that event arguments are allocated only when a
            ' handler is attached.
            If (Not (Me.MST_COMPANYRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_COMPANYRowChanged(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed; an exception thrown from a handler here
            ' cancels the pending change.
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_COMPANYRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_COMPANYRowChanging(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so handlers can read only the
            ' original versions of its values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_COMPANYRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_COMPANYRowDeleted(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete takes effect, in the same base-then-typed order as the
            ' other three overrides.
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_COMPANYRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_COMPANYRowDeleting(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_COMPANYRow(ByVal row As MST_COMPANYRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so no pending delete stays behind for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type that represents this table when it is serialized on its
            ' own, wrapping the whole dataset schema.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAPChequeDataset = New CSAPChequeDataset
            ' A fresh dataset instance is used only for its schema, which is added to the caller's
            ' schema set so the referenced types resolve.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded occurrence count, so zero or more elements
            ' from the XML Schema namespace are allowed.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one element from the diffgram namespace is required after the schema
            ' content, and lax processing validates it only where a definition is known.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixed-value attributes bind the serialized content to this dataset's namespace and
            ' to the table class name, so a reader can find the right typed table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MST_COMPANYDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_BANKRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor; every property below reads its column through this typed
        ''' table reference.
        ''' </summary>
        Private tableMST_BANK As MST_BANKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is available once the base constructor has run, and the cast holds because
            ' this row is created only by its own typed table.
            Me.tableMST_BANK = CType(Me.Table,MST_BANKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKNO() As Integer
            Get
                ' BANKNO, BANK_CODE, BANK_NAME and ACC_CODE have no DBNull guard, so a null in one
                ' of these columns fails the cast as a plain InvalidCastException.
                Return CType(Me(Me.tableMST_BANK.BANKNOColumn),Integer)
            End Get
            Set
                ' Writing through the row indexer goes through the table's column checks and
                ' raises the table's row change events.
                Me(Me.tableMST_BANK.BANKNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANK_CODE() As String
            Get
                Return CType(Me(Me.tableMST_BANK.BANK_CODEColumn),String)
            End Get
            Set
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
        Public Function GetTRN_CHEQUERows() As TRN_CHEQUERow()
            ' Follows the relation named TRN_CHEQUE_MST_BANK from this row's table; it returns an
            ' empty array when no child rows refer to this bank.
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TRN_CHEQUE_MST_BANK")),TRN_CHEQUERow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_CURRENCYRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_CURRENCY As MST_CURRENCYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Keeps the typed currency table for the column accessors; the cast depends on the row
            ' being made by that table.
            Me.tableMST_CURRENCY = CType(Me.Table,MST_CURRENCYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_CODE() As String
            Get
                Return CType(Me(Me.tableMST_CURRENCY.CURR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_CURRENCY.CURR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_NAME() As String
            Get
                ' CURR_NAME may be DBNull, so the failed cast is turned into a
                ' StrongTypingException that names the column and table and keeps the original
                ' error as its inner exception.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_RATE() As Decimal
            Get
                Return CType(Me(Me.tableMST_CURRENCY.CURR_RATEColumn),Decimal)
            End Get
            Set
                Me(Me.tableMST_CURRENCY.CURR_RATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Call before reading CURR_NAME to avoid the exception thrown by its getter for a null
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURR_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_CURRENCY.CURR_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURR_NAMENull()
            ' Writes DBNull directly, which a String-typed setter cannot express, and raises the
            ' same change events as any other edit.
            Me(Me.tableMST_CURRENCY.CURR_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_APINVRows() As TRN_APINVRow()
            ' GetTRN_APINVRows, GetMST_VENDORRows and GetMST_COMPANYRows each follow a named
            ' relation from this currency row to the rows that refer to it.
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TRN_APINV_MST_CURRENCY")),TRN_APINVRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_VENDORRows() As MST_VENDORRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_VENDOR_MST_CURRENCY")),MST_VENDORRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_COMPANYRows() As MST_COMPANYRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_COMPANY_MST_CURRENCY")),MST_COMPANYRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_APINVRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The table field is declared in another part of this partial class; every accessor
            ' below depends on it being set here.
            Me.tableTRN_APINV = CType(Me.Table,TRN_APINVDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APINVNO() As Integer
            Get
                ' APINVNO, INVOICENO, INVDATE, VENDOR_CODE, the amounts, ACC_YEAR, ACC_PERIOD and
                ' the currency fields are read without a DBNull guard.
                Return CType(Me(Me.tableTRN_APINV.APINVNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_APINV.APINVNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVOICENO() As String
            Get
                Return CType(Me(Me.tableTRN_APINV.INVOICENOColumn),String)
            End Get
            Set
                Me(Me.tableTRN_APINV.INVOICENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVDESC() As String
            Get
                ' INVDESC, DUEDATE, DISCDATE, DISCRATE, PONO and PAIDDATE are the optional columns
                ' here, and each getter rethrows a cast failure as a StrongTypingException naming
                ' the column.
                Try 
                    Return CType(Me(Me.tableTRN_APINV.INVDESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVDESC' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.INVDESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVDATE() As Date
            Get
                Return CType(Me(Me.tableTRN_APINV.INVDATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_APINV.INVDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDOR_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_APINV.VENDOR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_APINV.VENDOR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUEDATE() As Date
            Get
                Try 
                    ' For a Date column, a stored DBNull ends up as the StrongTypingException and
                    ' not as a default date, so callers must test for null first.
                    Return CType(Me(Me.tableTRN_APINV.DUEDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUEDATE' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.DUEDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTRN_APINV.DISCDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCDATE' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.DISCDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCRATE() As Decimal
            Get
                Try 
                    ' A null DISCRATE surfaces as this exception and not as zero, so discount
                    ' calculations must handle the null case before reading.
                    Return CType(Me(Me.tableTRN_APINV.DISCRATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCRATE' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.DISCRATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_APINV.INVAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_APINV.INVAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIDAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_APINV.PAIDAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_APINV.PAIDAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_APINV.DISCAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_APINV.DISCAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PONO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_APINV.PONOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PONO' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.PONOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Integer
            Get
                ' CType converts the stored value to Integer, so the getter fails if the column
                ' holds a value that cannot be read as an integer.
                Return CType(Me(Me.tableTRN_APINV.ACC_YEARColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_APINV.ACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD() As Integer
            Get
                Return CType(Me(Me.tableTRN_APINV.ACC_PERIODColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_APINV.ACC_PERIODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_APINV.CURR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_APINV.CURR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_RATE() As Decimal
            Get
                Return CType(Me(Me.tableTRN_APINV.CURR_RATEColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_APINV.CURR_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIDDATE() As Date
            Get
                Try 
                    ' PAIDDATE behaves like the other optional dates: the getter throws on DBNull
                    ' instead of returning a default.
                    Return CType(Me(Me.tableTRN_APINV.PAIDDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAIDDATE' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.PAIDDATEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
