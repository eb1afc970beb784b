' Defines strongly typed DataTable classes nested in the POSDBDataset DataSet. Each table builds
' its columns and constraints in InitClass and caches the column objects in fields, which InitVars
' rebinds by name after cloning or deserialization. Typed add, find, remove and indexer members
' all work over the base Rows collection. NewRow is routed through NewRowFromBuilder, so rows come
' back as the typed row class and the casts in these members hold. Base row notifications are
' forwarded to typed events that carry the typed row, and a shared schema method describes each
' table for XML serialization.
Option Strict Off
Option Explicit On

Partial Public Class POSDBDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_PROMOITMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Raised from OnRowChanging with the row cast to TRN_PROMOITMRow. Like the three events
        ''' below, it carries the DataRowAction reported by the base table.
        ''' </summary>
        Public Event TRN_PROMOITMRowChanging As TRN_PROMOITMRowChangeEventHandler
        
        Public Event TRN_PROMOITMRowChanged As TRN_PROMOITMRowChangeEventHandler
        
        Public Event TRN_PROMOITMRowDeleting As TRN_PROMOITMRowChangeEventHandler
        
        Public Event TRN_PROMOITMRowDeleted As TRN_PROMOITMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_PROMOITMRow(ByVal row As TRN_PROMOITMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_PROMOITMRow(ByVal PRMITMNO As Integer, ByVal parentTRN_PROMORowByFK_TRN_PROMOITM_TRN_PROMO As TRN_PROMORow, ByVal parentMST_ITEMSRowByFK_TRN_PROMOITM_MST_ITEMS As MST_ITEMSRow, ByVal ITEM_CODE As String, ByVal ITEM_NAME As String) As TRN_PROMOITMRow
            ' NewRow goes through NewRowFromBuilder, so this cast always holds for rows made by
            ' this table.
            Dim rowTRN_PROMOITMRow As TRN_PROMOITMRow = CType(Me.NewRow,TRN_PROMOITMRow)
            ' Values must follow the column order set in InitClass: PRMITMNO, PRMNO, ITEM_NO,
            ' ITEM_CODE, ITEM_NAME. PRMNO and ITEM_NO are read from column 0 of each parent row,
            ' so passing Nothing for either parent throws before anything is added. Example:
            ' PRMITMNO 5 with parents whose first columns hold 12 and 300 gives {5, 12, 300,
            ' ITEM_CODE, ITEM_NAME}.
            Dim columnValuesArray() As Object = New Object() {PRMITMNO, parentTRN_PROMORowByFK_TRN_PROMOITM_TRN_PROMO(0), parentMST_ITEMSRowByFK_TRN_PROMOITM_MST_ITEMS(0), ITEM_CODE, ITEM_NAME}
            rowTRN_PROMOITMRow.ItemArray = columnValuesArray
            ' A PRMITMNO already in the table, or a Nothing value in a non-null column, makes
            ' Rows.Add throw instead of adding the row.
            Me.Rows.Add(rowTRN_PROMOITMRow)
            Return rowTRN_PROMOITMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPRMITMNO(ByVal PRMITMNO As Integer) As TRN_PROMOITMRow
            ' Rows.Find searches the primary key, which InitClass sets to PRMITMNO through the
            ' constraint flagged as primary. It returns Nothing when no row has that key; for
            ' example, FindByPRMITMNO(5) returns the row added above or Nothing.
            Return CType(Me.Rows.Find(New Object() {PRMITMNO}),TRN_PROMOITMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the base Rows collection, so items come out typed as Object and callers
            ' cast them to TRN_PROMOITMRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into an instance obtained from CreateInstance. That
            ' copy's cached column fields must then point at its own columns, which InitVars does
            ' by name.
            Dim cln As TRN_PROMOITMDataTable = CType(MyBase.Clone,TRN_PROMOITMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base class create copies of this exact type, so the cast in Clone succeeds.
            Return New TRN_PROMOITMDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Looks each column up by name in the current Columns collection. A name absent from
            ' the schema leaves its field Nothing.
            Me.columnPRMITMNO = MyBase.Columns("PRMITMNO")
            Me.columnPRMNO = MyBase.Columns("PRMNO")
            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")
            Me.columnITEM_CODE = MyBase.Columns("ITEM_CODE")
            Me.columnITEM_NAME = MyBase.Columns("ITEM_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes the ItemArray positions used in
            ' AddTRN_PROMOITMRow.
            Me.columnPRMITMNO = New Global.System.Data.DataColumn("PRMITMNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRMITMNO)
            Me.columnPRMNO = New Global.System.Data.DataColumn("PRMNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRMNO)
            Me.columnITEM_NO = New Global.System.Data.DataColumn("ITEM_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NO)
            Me.columnITEM_CODE = New Global.System.Data.DataColumn("ITEM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_CODE)
            Me.columnITEM_NAME = New Global.System.Data.DataColumn("ITEM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NAME)
            ' The True argument makes this constraint the table's primary key, which
            ' FindByPRMITMNO relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPRMITMNO}, true))
            Me.columnPRMITMNO.AllowDBNull = false
            Me.columnPRMITMNO.Unique = true
            Me.columnPRMNO.AllowDBNull = false
            Me.columnITEM_NO.AllowDBNull = false
            Me.columnITEM_CODE.AllowDBNull = false
            ' A string longer than 15 characters for ITEM_CODE, or longer than 50 for ITEM_NAME
            ' below, is rejected when assigned.
            Me.columnITEM_CODE.MaxLength = 15
            Me.columnITEM_NAME.AllowDBNull = false
            Me.columnITEM_NAME.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_PROMOITMRow() As TRN_PROMOITMRow
            ' Creates a detached row with this table's schema. It is not in Rows until it is
            ' passed to AddTRN_PROMOITMRow.
            Return CType(Me.NewRow,TRN_PROMOITMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base NewRow, so every row this table creates is a TRN_PROMOITMRow.
            Return New TRN_PROMOITMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, matching the type built in
            ' NewRowFromBuilder.
            Return GetType(TRN_PROMOITMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the untyped RowChanged event see the change
            ' before typed handlers do. Checking the hidden event field skips building event
            ' arguments when nothing is subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_PROMOITMRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_PROMOITMRowChanged(Me, New TRN_PROMOITMRowChangeEvent(CType(e.Row,TRN_PROMOITMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Follows the same order as OnRowChanged: base notification first, then the typed
            ' event only if a handler is attached.
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_PROMOITMRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_PROMOITMRowChanging(Me, New TRN_PROMOITMRowChangeEvent(CType(e.Row,TRN_PROMOITMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row state is Deleted, so a handler that reads the row's
            ' current values gets an exception.
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_PROMOITMRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_PROMOITMRowDeleted(Me, New TRN_PROMOITMRowChangeEvent(CType(e.Row,TRN_PROMOITMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete is applied, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_PROMOITMRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_PROMOITMRowDeleting(Me, New TRN_PROMOITMRowChangeEvent(CType(e.Row,TRN_PROMOITMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_PROMOITMRow(ByVal row As TRN_PROMOITMRow)
            ' Rows.Remove deletes and detaches the row in one step. No Deleted row remains in the
            ' table for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type for this table when it is serialized on its own. The type
            ' holds a sequence open to any XML Schema elements and one diffgram element, plus
            ' fixed attributes giving the dataset namespace and the table class name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A new dataset is created here only to add its full schema to the set and to read its
            ' Namespace.
            Dim ds As POSDBDataset = New POSDBDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of schema elements
            ' appear, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TRN_PROMOITMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_PROMORPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Holds the column object cached by InitClass or InitVars, which the matching Column
        ''' property returns. The fields below work the same way, and each refers only to a column
        ''' of this table instance.
        ''' </summary>
        Private columnPRMRP As Global.System.Data.DataColumn
        
        Private columnPRMRULENO As Global.System.Data.DataColumn
        
        Private columnFRQTY As Global.System.Data.DataColumn
        
        Private columnTOQTY As Global.System.Data.DataColumn
        
        Private columnDISCOUNT As Global.System.Data.DataColumn
        
        Private columnPRICE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set first, and InitClass runs between BeginInit and EndInit, so columns and
        ''' constraints are added as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRN_PROMORP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRMRPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRMRP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRMRULENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRMRULENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FRQTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFRQTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOQTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOQTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted whose deletion has not yet been
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position, so an index outside 0 to Count - 1 throws. Rows marked Deleted
        ''' are still returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_PROMORPRow
            Get
                Return CType(Me.Rows(index),TRN_PROMORPRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events. The On* overrides below raise them with the
        ''' row cast to TRN_PROMORPRow.
        ''' </summary>
        Public Event TRN_PROMORPRowChanging As TRN_PROMORPRowChangeEventHandler
        
        Public Event TRN_PROMORPRowChanged As TRN_PROMORPRowChangeEventHandler
        
        Public Event TRN_PROMORPRowDeleting As TRN_PROMORPRowChangeEventHandler
        
        Public Event TRN_PROMORPRowDeleted As TRN_PROMORPRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row from NewTRN_PROMORPRow. Rows.Add enforces the unique PRMRP and the
        ''' non-null PRMRULENO, FRQTY and TOQTY columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_PROMORPRow(ByVal row As TRN_PROMORPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_PROMORPRow(ByVal PRMRP As Integer, ByVal parentTRN_PRMRULESRowByFK_TRN_PROMORP_TRN_PROMORULE As TRN_PRMRULESRow, ByVal FRQTY As Integer, ByVal TOQTY As Integer, ByVal DISCOUNT As Decimal, ByVal PRICE As Decimal) As TRN_PROMORPRow
            Dim rowTRN_PROMORPRow As TRN_PROMORPRow = CType(Me.NewRow,TRN_PROMORPRow)
            ' The order matches InitClass: PRMRP, PRMRULENO, FRQTY, TOQTY, DISCOUNT, PRICE.
            ' PRMRULENO is read from column 0 of the parent row, so a Nothing parent throws.
            ' Example: arguments (3, rule, 1, 10, 5.5D, 0D), where the rule row's first column
            ' holds 8, store {3, 8, 1, 10, 5.5, 0}.
            Dim columnValuesArray() As Object = New Object() {PRMRP, parentTRN_PRMRULESRowByFK_TRN_PROMORP_TRN_PROMORULE(0), FRQTY, TOQTY, DISCOUNT, PRICE}
            rowTRN_PROMORPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_PROMORPRow)
            Return rowTRN_PROMORPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPRMRP(ByVal PRMRP As Integer) As TRN_PROMORPRow
            ' Searches the PRMRP primary key set in InitClass and returns Nothing when no row has
            ' that key.
            Return CType(Me.Rows.Find(New Object() {PRMRP}),TRN_PROMORPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars must run on the copy so that its Column properties return the clone's own
            ' columns, not Nothing.
            Dim cln As TRN_PROMORPDataTable = CType(MyBase.Clone,TRN_PROMORPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_PROMORPDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Runs after cloning or deserialization, when the columns already exist but the fields
            ' do not yet point at them.
            Me.columnPRMRP = MyBase.Columns("PRMRP")
            Me.columnPRMRULENO = MyBase.Columns("PRMRULENO")
            Me.columnFRQTY = MyBase.Columns("FRQTY")
            Me.columnTOQTY = MyBase.Columns("TOQTY")
            Me.columnDISCOUNT = MyBase.Columns("DISCOUNT")
            Me.columnPRICE = MyBase.Columns("PRICE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' This column order fixes the ItemArray positions. DISCOUNT and PRICE are Decimal and,
            ' unlike the other four columns, are left nullable below.
            Me.columnPRMRP = New Global.System.Data.DataColumn("PRMRP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRMRP)
            Me.columnPRMRULENO = New Global.System.Data.DataColumn("PRMRULENO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRMRULENO)
            Me.columnFRQTY = New Global.System.Data.DataColumn("FRQTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRQTY)
            Me.columnTOQTY = New Global.System.Data.DataColumn("TOQTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOQTY)
            Me.columnDISCOUNT = New Global.System.Data.DataColumn("DISCOUNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT)
            Me.columnPRICE = New Global.System.Data.DataColumn("PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE)
            ' The True argument makes PRMRP the primary key that FindByPRMRP searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPRMRP}, true))
            Me.columnPRMRP.AllowDBNull = false
            Me.columnPRMRP.Unique = true
            Me.columnPRMRULENO.AllowDBNull = false
            Me.columnFRQTY.AllowDBNull = false
            Me.columnTOQTY.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_PROMORPRow() As TRN_PROMORPRow
            Return CType(Me.NewRow,TRN_PROMORPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row created through NewRow or NewTRN_PROMORPRow comes from here, which keeps
            ' the casts to TRN_PROMORPRow valid.
            Return New TRN_PROMORPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_PROMORPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Base handlers run before typed ones. The check on the hidden event field skips the
            ' allocation when no typed handler is attached.
            If (Not (Me.TRN_PROMORPRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_PROMORPRowChanged(Me, New TRN_PROMORPRowChangeEvent(CType(e.Row,TRN_PROMORPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_PROMORPRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_PROMORPRowChanging(Me, New TRN_PROMORPRowChangeEvent(CType(e.Row,TRN_PROMORPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_PROMORPRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_PROMORPRowDeleted(Me, New TRN_PROMORPRowChangeEvent(CType(e.Row,TRN_PROMORPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed Deleting event fires before the delete is applied, so handlers can still
            ' read the row's values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_PROMORPRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_PROMORPRowDeleting(Me, New TRN_PROMORPRowChangeEvent(CType(e.Row,TRN_PROMORPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_PROMORPRow(ByVal row As TRN_PROMORPRow)
            ' Removes the row outright rather than marking it Deleted, so the change cannot be
            ' undone through RejectChanges.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As POSDBDataset = New POSDBDataset
            ' Each call adds the whole dataset schema to the given set, not just this table's
            ' part.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TRN_PROMORPDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_POSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Delegates with initExpressions False, so tables created this way skip InitExpressions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_POS"
            Me.BeginInit
            Me.InitClass
            ' InitExpressions runs only after InitClass has created the columns and before EndInit
            ' completes initialization. Callers that need that step must use this overload with
            ' True.
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
    End Class
    
End Class
