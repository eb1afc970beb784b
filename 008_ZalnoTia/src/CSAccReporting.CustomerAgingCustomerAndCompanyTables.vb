' Defines a typed DataSet with three report tables: an invoice aging table, a customer master
' table and a company table. In the aging table, the domestic-currency amounts and the age-bucket
' amounts are not stored. They are computed by DataColumn expressions from invoice amount,
' discount, payment, currency rate and age. Each table builds its columns in InitClass inside
' BeginInit/EndInit. InitVars rebinds the cached column fields after cloning or deserialization.
' Every row is created as the typed row class through NewRowFromBuilder, which lets the overridden
' row events cast and re-raise as typed events. GetTypedTableSchema supplies XML serialization
' with a schema that points back to the whole DataSet schema.
Option Strict Off
Option Explicit On

Partial Public Class CSAccReporting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SMY_CUSTAGEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Adds the aging columns in a fixed order, which is also the position order that ItemArray
        ''' uses. The calculated columns are only declared here; their formulas are attached in
        ''' InitExpressions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCUSTOMER_CODE = New Global.System.Data.DataColumn("CUSTOMER_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_CODE)
            Me.columnCUSTOMER_NAME = New Global.System.Data.DataColumn("CUSTOMER_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_NAME)
            Me.columnINVOICENO = New Global.System.Data.DataColumn("INVOICENO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICENO)
            Me.columnINVDATE = New Global.System.Data.DataColumn("INVDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVDATE)
            Me.columnINVAMT = New Global.System.Data.DataColumn("INVAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVAMT)
            Me.columnPAIDAMT = New Global.System.Data.DataColumn("PAIDAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDAMT)
            Me.columnCURR_RATE = New Global.System.Data.DataColumn("CURR_RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_RATE)
            Me.columnDOMESTIC_AMT = New Global.System.Data.DataColumn("DOMESTIC_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMESTIC_AMT)
            Me.columnDOMESTIC_PAID = New Global.System.Data.DataColumn("DOMESTIC_PAID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMESTIC_PAID)
            Me.columnDOMESTIC_OW = New Global.System.Data.DataColumn("DOMESTIC_OW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMESTIC_OW)
            Me.columnOW_030 = New Global.System.Data.DataColumn("OW_030", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOW_030)
            Me.columnOW_060 = New Global.System.Data.DataColumn("OW_060", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOW_060)
            Me.columnOW_090 = New Global.System.Data.DataColumn("OW_090", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOW_090)
            Me.columnOW_120 = New Global.System.Data.DataColumn("OW_120", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOW_120)
            Me.columnOW_ABV = New Global.System.Data.DataColumn("OW_ABV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOW_ABV)
            Me.columnAGE = New Global.System.Data.DataColumn("AGE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGE)
            Me.columnDISCAMT = New Global.System.Data.DataColumn("DISCAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCAMT)
            ' Input columns are made non-null so the expression chain has operands. MaxLength
            ' makes assigning a longer string raise an error instead of truncating. For example,
            ' an 11-character customer code is rejected.
            Me.columnCUSTOMER_CODE.AllowDBNull = false
            Me.columnCUSTOMER_CODE.MaxLength = 10
            Me.columnCUSTOMER_NAME.AllowDBNull = false
            Me.columnCUSTOMER_NAME.MaxLength = 50
            Me.columnINVOICENO.AllowDBNull = false
            Me.columnINVOICENO.MaxLength = 15
            Me.columnINVDATE.AllowDBNull = false
            Me.columnINVAMT.AllowDBNull = false
            Me.columnPAIDAMT.AllowDBNull = false
            Me.columnCURR_RATE.AllowDBNull = false
            ' These columns hold computed results, so they are marked read-only to stop direct
            ' assignment from overwriting what the expressions produce.
            Me.columnDOMESTIC_AMT.ReadOnly = true
            Me.columnDOMESTIC_PAID.ReadOnly = true
            Me.columnDOMESTIC_OW.ReadOnly = true
            Me.columnOW_030.ReadOnly = true
            Me.columnOW_060.ReadOnly = true
            Me.columnOW_090.ReadOnly = true
            Me.columnOW_120.ReadOnly = true
            Me.columnOW_ABV.ReadOnly = true
            Me.columnAGE.ReadOnly = true
            ' DISCAMT feeds the DOMESTIC_AMT multiplication, where a null would make the result
            ' null. Requiring a value keeps the net amount defined.
            Me.columnDISCAMT.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has not yet been added to Rows. The cast succeeds because
        ''' NewRow goes through NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSMY_CUSTAGERow() As SMY_CUSTAGERow
            Return CType(Me.NewRow,SMY_CUSTAGERow)
        End Function
        
        ''' <summary>
        ''' The base table calls this for every row it creates, so every row in Rows is an
        ''' SMY_CUSTAGERow. The casts in the event overrides depend on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SMY_CUSTAGERow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class to use when it builds typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SMY_CUSTAGERow)
        End Function
        
        ''' <summary>
        ''' Calculation chain, traced with sample values. INVAMT 1000, DISCAMT 50 and CURR_RATE 1.5
        ''' give DOMESTIC_AMT 1500 − 75 = 1425. PAIDAMT 400 gives DOMESTIC_PAID 600, so DOMESTIC_OW
        ''' is 825. With AGE 45, only OW_060 receives 825 and the other buckets are 0. Because later
        ''' expressions reference earlier computed columns, changing one input recomputes the whole
        ''' chain.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.DOMESTIC_AMTColumn.Expression = "(INVAMT * CURR_RATE) - (DISCAMT * CURR_RATE)"
            ' IsNull turns a missing payment into zero, so an unpaid invoice counts its full
            ' amount as outstanding.
            Me.DOMESTIC_PAIDColumn.Expression = "IsNull(PAIDAMT,0) * CURR_RATE"
            Me.DOMESTIC_OWColumn.Expression = "DOMESTIC_AMT - DOMESTIC_PAID"
            ' The bucket ranges do not overlap and leave no gaps. Age 30 falls in OW_030, 31 in
            ' OW_060, 120 in OW_120 and 121 in OW_ABV. Zero or a negative age also lands in
            ' OW_030, so a non-null age fills exactly one bucket.
            Me.OW_030Column.Expression = "IIF(AGE<=30, DOMESTIC_OW, 0)"
            Me.OW_060Column.Expression = "IIF(AGE > 30 AND AGE <=60, DOMESTIC_OW, 0)"
            Me.OW_090Column.Expression = "IIF(AGE > 60 AND AGE <=90, DOMESTIC_OW, 0)"
            Me.OW_120Column.Expression = "IIF(AGE >90 AND AGE <=120, DOMESTIC_OW, 0)"
            Me.OW_ABVColumn.Expression = "IIF(AGE > 120, DOMESTIC_OW, 0)"
        End Sub
        
        ''' <summary>
        ''' The base handler runs first, so ordinary RowChanged subscribers see the change before
        ''' subscribers to the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SMY_CUSTAGERowChanged(Me, New SMY_CUSTAGERowChangeEvent(CType(e.Row,SMY_CUSTAGERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. A handler that throws here leaves the row
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SMY_CUSTAGERowChanging(Me, New SMY_CUSTAGERowChangeEvent(CType(e.Row,SMY_CUSTAGERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a deletion, with the row already in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SMY_CUSTAGERowDeleted(Me, New SMY_CUSTAGERowChangeEvent(CType(e.Row,SMY_CUSTAGERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's current values can still be
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SMY_CUSTAGERowDeleting(Me, New SMY_CUSTAGERowChangeEvent(CType(e.Row,SMY_CUSTAGERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table immediately instead of marking it Deleted, so
        ''' no pending delete remains for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSMY_CUSTAGERow(ByVal row As SMY_CUSTAGERow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Called when XML serialization needs a schema for this table. It creates a fresh DataSet
        ''' and adds that DataSet's full schema to the set, then describes this table as a sequence
        ''' of open content elements.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSAccReporting = New CSAccReporting()
            xs.Add(ds.GetSchemaSerializable)
            ' Allows zero or more elements from the XML Schema namespace, which covers an inline
            ' schema written ahead of the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model represents an unbounded occurrence
            ' count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Requires exactly one diffgram element, which carries the row data together with its
            ' change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attributes record the DataSet namespace and the typed table name, so a
            ' reader can match the XML to this table type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SMY_CUSTAGEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MST_CUSTOMERDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references. InitClass fills them on normal construction and InitVars fills
        ''' them on clone or deserialization. The Column properties return these fields directly.
        ''' </summary>
        Private columnCUSTOMER_CODE As Global.System.Data.DataColumn
        
        Private columnCUSTOMER_NAME As Global.System.Data.DataColumn
        
        Private columnADDR1 As Global.System.Data.DataColumn
        
        Private columnADDR2 As Global.System.Data.DataColumn
        
        Private columnADDR3 As Global.System.Data.DataColumn
        
        Private columnADDR4 As Global.System.Data.DataColumn
        
        Private columnPHONE As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creating the table runs InitClass between BeginInit and EndInit, so columns and the key
        ''' constraint are set up as one batch before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_CUSTOMER"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table, changing CaseSensitive, Locale and Namespace
        ''' only where they differ from that table's DataSet, so unchanged settings stay inherited.
        ''' The table passed in must belong to a DataSet, or the DataSet comparisons fail. No
        ''' columns are added here, and the column fields stay Nothing until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns from the serialized data, and InitVars then points
        ''' the cached fields at those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designer property browsing; returns the same value as Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count − 1 raises an error from the Rows collection. The cast
        ''' cannot fail because every row is created through NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_CUSTOMERRow
            Get
                Return CType(Me.Rows(index),MST_CUSTOMERRow)
            End Get
        End Property
        
        Public Event MST_CUSTOMERRowChanging As MST_CUSTOMERRowChangeEventHandler
        
        Public Event MST_CUSTOMERRowChanged As MST_CUSTOMERRowChangeEventHandler
        
        Public Event MST_CUSTOMERRowDeleting As MST_CUSTOMERRowChangeEventHandler
        
        Public Event MST_CUSTOMERRowDeleted As MST_CUSTOMERRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewMST_CUSTOMERRow on this same table. Adding a row that
        ''' duplicates an existing customer code fails on the unique key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_CUSTOMERRow(ByVal row As MST_CUSTOMERRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row and adds it in one step. The array positions must follow the column order
        ''' set in InitClass, so reordering the parameters or columns would put values into the
        ''' wrong fields. A missing code or name fails the non-null rules when the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_CUSTOMERRow(ByVal CUSTOMER_CODE As String, ByVal CUSTOMER_NAME As String, ByVal ADDR1 As String, ByVal ADDR2 As String, ByVal ADDR3 As String, ByVal ADDR4 As String, ByVal PHONE As String, ByVal FAX As String) As MST_CUSTOMERRow
            Dim rowMST_CUSTOMERRow As MST_CUSTOMERRow = CType(Me.NewRow,MST_CUSTOMERRow)
            Dim columnValuesArray() As Object = New Object() {CUSTOMER_CODE, CUSTOMER_NAME, ADDR1, ADDR2, ADDR3, ADDR4, PHONE, FAX}
            rowMST_CUSTOMERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_CUSTOMERRow)
            Return rowMST_CUSTOMERRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches by the primary key that InitClass declares on CUSTOMER_CODE, and
        ''' returns Nothing when no row matches. Whether matching ignores letter case follows the
        ''' table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCUSTOMER_CODE(ByVal CUSTOMER_CODE As String) As MST_CUSTOMERRow
            Return CType(Me.Rows.Find(New Object() {CUSTOMER_CODE}),MST_CUSTOMERRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each loop over the table's own rows. Each item is an MST_CUSTOMERRow, returned
        ''' as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' After the base clone, InitVars rebinds the cached fields to the clone's own columns.
        ''' Without this, the Column properties would return Nothing or columns from another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_CUSTOMERDataTable = CType(MyBase.Clone,MST_CUSTOMERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class uses this to create new empty instances of the typed class, as Clone
        ''' does, instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_CUSTOMERDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name. If a column of that name is absent, the field becomes
        ''' Nothing and its Column property returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCUSTOMER_CODE = MyBase.Columns("CUSTOMER_CODE")
            Me.columnCUSTOMER_NAME = MyBase.Columns("CUSTOMER_NAME")
            Me.columnADDR1 = MyBase.Columns("ADDR1")
            Me.columnADDR2 = MyBase.Columns("ADDR2")
            Me.columnADDR3 = MyBase.Columns("ADDR3")
            Me.columnADDR4 = MyBase.Columns("ADDR4")
            Me.columnPHONE = MyBase.Columns("PHONE")
            Me.columnFAX = MyBase.Columns("FAX")
        End Sub
        
        ''' <summary>
        ''' Declares eight string columns in the order that AddMST_CUSTOMERRow fills. It also makes
        ''' CUSTOMER_CODE a required, unique key of at most 10 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCUSTOMER_CODE = New Global.System.Data.DataColumn("CUSTOMER_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_CODE)
            Me.columnCUSTOMER_NAME = New Global.System.Data.DataColumn("CUSTOMER_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_NAME)
            Me.columnADDR1 = New Global.System.Data.DataColumn("ADDR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR1)
            Me.columnADDR2 = New Global.System.Data.DataColumn("ADDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR2)
            Me.columnADDR3 = New Global.System.Data.DataColumn("ADDR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR3)
            Me.columnADDR4 = New Global.System.Data.DataColumn("ADDR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR4)
            Me.columnPHONE = New Global.System.Data.DataColumn("PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            ' The final True makes this unique constraint the table's primary key, which
            ' FindByCUSTOMER_CODE needs in order to work.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCUSTOMER_CODE}, true))
            Me.columnCUSTOMER_CODE.AllowDBNull = false
            Me.columnCUSTOMER_CODE.Unique = true
            Me.columnCUSTOMER_CODE.MaxLength = 10
            ' Only the code and name are required. The address, phone and fax columns accept nulls
            ' but reject strings longer than their limits, 50 characters for address lines and 15
            ' for phone and fax.
            Me.columnCUSTOMER_NAME.AllowDBNull = false
            Me.columnCUSTOMER_NAME.MaxLength = 50
            Me.columnADDR1.MaxLength = 50
            Me.columnADDR2.MaxLength = 50
            Me.columnADDR3.MaxLength = 50
            Me.columnADDR4.MaxLength = 50
            Me.columnPHONE.MaxLength = 15
            Me.columnFAX.MaxLength = 15
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row. Fill it and then pass it to AddMST_CUSTOMERRow to make it
        ''' part of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_CUSTOMERRow() As MST_CUSTOMERRow
            Return CType(Me.NewRow,MST_CUSTOMERRow)
        End Function
        
        ''' <summary>
        ''' Ensures every row the table creates is an MST_CUSTOMERRow, which keeps the typed casts
        ''' in the indexer and the events valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_CUSTOMERRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable so that typed row arrays can be built.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_CUSTOMERRow)
        End Function
        
        ''' <summary>
        ''' Base processing runs first, then the change is re-raised with the row already cast to
        ''' the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MST_CUSTOMERRowChanged(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed. A handler that throws cancels the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MST_CUSTOMERRowChanging(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised once the row has been marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MST_CUSTOMERRowDeleted(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion, while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MST_CUSTOMERRowDeleting(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row at once instead of marking it Deleted, so the table keeps no record that
        ''' the row was removed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_CUSTOMERRow(ByVal row As MST_CUSTOMERRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the aging table's schema provider: it adds the full DataSet
        ''' schema to the set and describes the table as optional inline schema elements plus one
        ''' required diffgram. Only the fixed tableTypeName value differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSAccReporting = New CSAccReporting()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MST_CUSTOMERDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MST_COMPANYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets the table name and builds the company columns inside BeginInit/EndInit, so the
        ''' columns exist before any row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_COMPANY"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies CaseSensitive, Locale and Namespace from the given table only where they differ
        ''' from its DataSet. The given table must therefore already belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns, and InitVars rebinds the cached column fields
        ''' to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column field, which InitClass or InitVars sets. It stays Nothing if
        ''' neither has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMP_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMP_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REG_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREG_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR1
            End Get
        End Property
        
    End Class
    
End Class
