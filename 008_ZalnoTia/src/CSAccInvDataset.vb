' Strongly typed DataTable classes nested inside the CSAccInvDataset DataSet, each wrapping one
' table's rows and columns behind typed members. A table builds its columns and key constraint in
' InitClass during construction and caches the DataColumn objects in private fields. InitVars
' rebinds those fields by column name after Clone or deserialization, when InitClass does not run.
' The typed add, find and remove methods all delegate to the base Rows collection. The row-event
' overrides call the base handler first, then re-raise the notification as a typed event.
' GetTypedTableSchema supplies the XML schema type that XML serialization asks for.
Option Strict Off
Option Explicit On

Partial Public Class CSAccInvDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CheckItmHistoryExistsByWarehouseDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The base call runs first, so ordinary RowDeleting listeners see the deletion before the
        ''' typed event does. The cast assumes every row in this table is a
        ''' CheckItmHistoryExistsByWarehouseRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Testing the backing event field skips building the wrapper event object when no
            ' handler is attached.
            If (Not (Me.CheckItmHistoryExistsByWarehouseRowDeletingEvent) Is Nothing) Then
                RaiseEvent CheckItmHistoryExistsByWarehouseRowDeleting(Me, New CheckItmHistoryExistsByWarehouseRowChangeEvent(CType(e.Row,CheckItmHistoryExistsByWarehouseRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so a later update against a data source has no deletion to send for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCheckItmHistoryExistsByWarehouseRow(ByVal row As CheckItmHistoryExistsByWarehouseRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type for this table: a sequence of any number of XML Schema elements,
        ''' followed by exactly one diffgram element. Two fixed attributes tie the type to the
        ''' dataset namespace and to this table class. The schema of the whole dataset is also added
        ''' to the caller's set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A throwaway dataset is built on every call, only to obtain its serializable schema
            ' and its Namespace.
            Dim ds As CSAccInvDataset = New CSAccInvDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so any1
            ' allows zero or more schema elements.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only when a schema for them is available,
            ' and otherwise accepts them.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default, so exactly one diffgram element is required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' This literal has to match the class name; renaming the class does not update it.
            attribute2.FixedValue = "CheckItmHistoryExistsByWarehouseDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MST_WAREHOUSEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references. InitClass sets them when the table is built, and InitVars sets
        ''' them after Clone or deserialization. Until one of those runs they are Nothing, and so
        ''' are the matching Column properties.
        ''' </summary>
        Private columnWHNO As Global.System.Data.DataColumn
        
        Private columnWH_NAME As Global.System.Data.DataColumn
        
        Private columnWH_ADDR1 As Global.System.Data.DataColumn
        
        Private columnWH_ADDR2 As Global.System.Data.DataColumn
        
        Private columnWH_ADDR3 As Global.System.Data.DataColumn
        
        Private columnWH_ADDR4 As Global.System.Data.DataColumn
        
        Private columnWH_PHONE As Global.System.Data.DataColumn
        
        Private columnWH_FAX As Global.System.Data.DataColumn
        
        Private columnCONTACT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass runs. BeginInit and EndInit put the table into
        ''' initialization mode while the columns and the primary-key constraint are added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_WAREHOUSE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table that belongs to a DataSet; if table.DataSet is
        ''' Nothing, the comparisons throw. CaseSensitive, Locale and Namespace are copied only
        ''' where they differ from the owning dataset's values, so settings that merely match the
        ''' dataset are not fixed on this table. No columns are created here and the column fields
        ''' stay unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two separate CultureInfo objects for the
            ' same culture count as equal and are not copied.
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
        ''' The base constructor restores the columns from the serialized data. InitVars then has to
        ''' bind the cached fields by name, because InitClass is not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWHNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_ADDR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_ADDR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_ADDR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_ADDR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_ADDR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_ADDR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_ADDR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_ADDR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT
            End Get
        End Property
        
        ''' <summary>
        ''' This is the count of the underlying Rows collection, which includes rows marked Deleted
        ''' until changes are accepted. Browsable(false) hides the property from property browsers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes the Rows collection by position and casts the result to the typed row. Deleted
        ''' rows still hold positions here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_WAREHOUSERow
            Get
                Return CType(Me.Rows(index),MST_WAREHOUSERow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised only from the OnRow overrides below, after the base
        ''' DataTable events have fired.
        ''' </summary>
        Public Event MST_WAREHOUSERowChanging As MST_WAREHOUSERowChangeEventHandler
        
        Public Event MST_WAREHOUSERowChanged As MST_WAREHOUSERowChangeEventHandler
        
        Public Event MST_WAREHOUSERowDeleting As MST_WAREHOUSERowChangeEventHandler
        
        Public Event MST_WAREHOUSERowDeleted As MST_WAREHOUSERowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow or NewMST_WAREHOUSERow and must not already
        ''' be in a table; Rows.Add rejects it otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_WAREHOUSERow(ByVal row As MST_WAREHOUSERow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are assigned through ItemArray, so their order must match the column order in
        ''' InitClass. For example, AddMST_WAREHOUSERow(3, "A", ...) stores 3 in WHNO and "A" in
        ''' WH_NAME. A second call with WHNO 3 fails at Rows.Add on the primary-key constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_WAREHOUSERow(ByVal WHNO As Integer, ByVal WH_NAME As String, ByVal WH_ADDR1 As String, ByVal WH_ADDR2 As String, ByVal WH_ADDR3 As String, ByVal WH_ADDR4 As String, ByVal WH_PHONE As String, ByVal WH_FAX As String, ByVal CONTACT As String) As MST_WAREHOUSERow
            Dim rowMST_WAREHOUSERow As MST_WAREHOUSERow = CType(Me.NewRow,MST_WAREHOUSERow)
            Dim columnValuesArray() As Object = New Object() {WHNO, WH_NAME, WH_ADDR1, WH_ADDR2, WH_ADDR3, WH_ADDR4, WH_PHONE, WH_FAX, CONTACT}
            rowMST_WAREHOUSERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_WAREHOUSERow)
            Return rowMST_WAREHOUSERow
        End Function
        
        ''' <summary>
        ''' Rows.Find works only because InitClass makes WHNO the primary key. It returns Nothing
        ''' when no row has the given WHNO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByWHNO(ByVal WHNO As Integer) As MST_WAREHOUSERow
            Return CType(Me.Rows.Find(New Object() {WHNO}),MST_WAREHOUSERow)
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying rows as untyped objects, so a For Each over the table has to
        ''' cast each item to MST_WAREHOUSERow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema through CreateInstance. InitVars then rebinds the
        ''' cached fields by name on the clone, so its Column properties return the clone's own
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_WAREHOUSEDataTable = CType(MyBase.Clone,MST_WAREHOUSEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a new empty table, which makes clones and copies
        ''' this typed class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_WAREHOUSEDataTable
        End Function
        
        ''' <summary>
        ''' Each lookup is by column name. A name that is missing from Columns leaves its field
        ''' Nothing instead of throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnWHNO = MyBase.Columns("WHNO")
            Me.columnWH_NAME = MyBase.Columns("WH_NAME")
            Me.columnWH_ADDR1 = MyBase.Columns("WH_ADDR1")
            Me.columnWH_ADDR2 = MyBase.Columns("WH_ADDR2")
            Me.columnWH_ADDR3 = MyBase.Columns("WH_ADDR3")
            Me.columnWH_ADDR4 = MyBase.Columns("WH_ADDR4")
            Me.columnWH_PHONE = MyBase.Columns("WH_PHONE")
            Me.columnWH_FAX = MyBase.Columns("WH_FAX")
            Me.columnCONTACT = MyBase.Columns("CONTACT")
        End Sub
        
        ''' <summary>
        ''' The order in which columns are added here defines the ItemArray order that
        ''' AddMST_WAREHOUSERow relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWHNO = New Global.System.Data.DataColumn("WHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWHNO)
            Me.columnWH_NAME = New Global.System.Data.DataColumn("WH_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_NAME)
            Me.columnWH_ADDR1 = New Global.System.Data.DataColumn("WH_ADDR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_ADDR1)
            Me.columnWH_ADDR2 = New Global.System.Data.DataColumn("WH_ADDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_ADDR2)
            Me.columnWH_ADDR3 = New Global.System.Data.DataColumn("WH_ADDR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_ADDR3)
            Me.columnWH_ADDR4 = New Global.System.Data.DataColumn("WH_ADDR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_ADDR4)
            Me.columnWH_PHONE = New Global.System.Data.DataColumn("WH_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_PHONE)
            Me.columnWH_FAX = New Global.System.Data.DataColumn("WH_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_FAX)
            Me.columnCONTACT = New Global.System.Data.DataColumn("CONTACT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT)
            ' Passing True as the last argument makes this constraint the table's primary key,
            ' which Rows.Find needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWHNO}, true))
            ' With AllowDBNull off and no default value, a row whose WHNO is never set is rejected
            ' when it is added.
            Me.columnWHNO.AllowDBNull = false
            Me.columnWHNO.Unique = true
            ' MaxLength caps the string length: 50 characters for the name, address and CONTACT
            ' columns, and 15 for WH_PHONE and WH_FAX.
            Me.columnWH_NAME.MaxLength = 50
            Me.columnWH_ADDR1.MaxLength = 50
            Me.columnWH_ADDR2.MaxLength = 50
            Me.columnWH_ADDR3.MaxLength = 50
            Me.columnWH_ADDR4.MaxLength = 50
            Me.columnWH_PHONE.MaxLength = 15
            Me.columnWH_FAX.MaxLength = 15
            Me.columnCONTACT.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row. It becomes part of the table only after it is passed to
        ''' AddMST_WAREHOUSERow, and WHNO must be set first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_WAREHOUSERow() As MST_WAREHOUSERow
            Return CType(Me.NewRow,MST_WAREHOUSERow)
        End Function
        
        ''' <summary>
        ''' NewRow goes through this override, so every row it creates is an MST_WAREHOUSERow; the
        ''' CType casts elsewhere in the class depend on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_WAREHOUSERow(builder)
        End Function
        
        ''' <summary>
        ''' The base class uses this type when it creates row arrays, so those arrays hold
        ''' MST_WAREHOUSERow elements.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_WAREHOUSERow)
        End Function
        
        ''' <summary>
        ''' Same pattern as the other row-event overrides: the base handler runs first, then the
        ''' typed event is raised only if it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_WAREHOUSERowChangedEvent) Is Nothing) Then
                RaiseEvent MST_WAREHOUSERowChanged(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row,MST_WAREHOUSERow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is applied, so handlers see the row in its state before the
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_WAREHOUSERowChangingEvent) Is Nothing) Then
                RaiseEvent MST_WAREHOUSERowChanging(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row,MST_WAREHOUSERow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' After a deletion the row is in the Deleted state, so handlers can no longer read its
        ''' current column values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_WAREHOUSERowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_WAREHOUSERowDeleted(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row,MST_WAREHOUSERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_WAREHOUSERowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_WAREHOUSERowDeleting(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row,MST_WAREHOUSERow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the collection at once instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_WAREHOUSERow(ByVal row As MST_WAREHOUSERow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema construction as the other tables; the only difference is the tableTypeName
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccInvDataset = New CSAccInvDataset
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
            ' This literal has to match the class name; renaming the class does not update it.
            attribute2.FixedValue = "MST_WAREHOUSEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MST_CLASS1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Set by InitClass or InitVars; they remain Nothing until one of those has run.
        ''' </summary>
        Private columnCLASS1_CODE As Global.System.Data.DataColumn
        
        Private columnCLASS1_NAME As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass, and the columns and primary key are added
        ''' between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_CLASS1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies CaseSensitive, Locale and Namespace only where they differ from the owning
        ''' dataset's values, and requires table.DataSet to be set. It creates no columns, so the
        ''' column fields stay unset.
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
        ''' InitClass does not run on this path, so InitVars binds the fields to the columns
        ''' restored from the serialized data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLASS1_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLASS1_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLASS1_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLASS1_NAME
            End Get
        End Property
        
        ''' <summary>
        ''' This is the count of the underlying Rows collection, so rows marked Deleted are counted
        ''' until changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access into Rows, cast to the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_CLASS1Row
            Get
                Return CType(Me.Rows(index),MST_CLASS1Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Of these four events, only MST_CLASS1RowChanged is raised by an override in this class.
        ''' </summary>
        Public Event MST_CLASS1RowChanging As MST_CLASS1RowChangeEventHandler
        
        Public Event MST_CLASS1RowChanged As MST_CLASS1RowChangeEventHandler
        
        Public Event MST_CLASS1RowDeleting As MST_CLASS1RowChangeEventHandler
        
        Public Event MST_CLASS1RowDeleted As MST_CLASS1RowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add rejects a row that already belongs to a table or was created by a different
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_CLASS1Row(ByVal row As MST_CLASS1Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' CLASS1_CODE fills the first column and CLASS1_NAME the second. Both columns disallow
        ''' nulls, so passing Nothing for either makes Rows.Add throw. AddMST_CLASS1Row("A01", "X")
        ''' followed by a second "A01" fails on the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_CLASS1Row(ByVal CLASS1_CODE As String, ByVal CLASS1_NAME As String) As MST_CLASS1Row
            Dim rowMST_CLASS1Row As MST_CLASS1Row = CType(Me.NewRow,MST_CLASS1Row)
            Dim columnValuesArray() As Object = New Object() {CLASS1_CODE, CLASS1_NAME}
            rowMST_CLASS1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_CLASS1Row)
            Return rowMST_CLASS1Row
        End Function
        
        ''' <summary>
        ''' Key matching follows the table's CaseSensitive setting. With the dataset default of
        ''' False, searching for "a01" finds a row keyed "A01". Returns Nothing when there is no
        ''' match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCLASS1_CODE(ByVal CLASS1_CODE As String) As MST_CLASS1Row
            Return CType(Me.Rows.Find(New Object() {CLASS1_CODE}),MST_CLASS1Row)
        End Function
        
        ''' <summary>
        ''' Yields untyped row objects, so callers have to cast each one to MST_CLASS1Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars rebinds the cached fields by name so the clone's Column properties return its
        ''' own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_CLASS1DataTable = CType(MyBase.Clone,MST_CLASS1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create clones and copies as this typed table instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_CLASS1DataTable
        End Function
        
        ''' <summary>
        ''' Names that are missing from Columns leave the matching field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCLASS1_CODE = MyBase.Columns("CLASS1_CODE")
            Me.columnCLASS1_NAME = MyBase.Columns("CLASS1_NAME")
        End Sub
        
        ''' <summary>
        ''' Column order here is the ItemArray order used by AddMST_CLASS1Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCLASS1_CODE = New Global.System.Data.DataColumn("CLASS1_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLASS1_CODE)
            Me.columnCLASS1_NAME = New Global.System.Data.DataColumn("CLASS1_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLASS1_NAME)
            ' CLASS1_CODE becomes the primary key, which FindByCLASS1_CODE depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCLASS1_CODE}, true))
            Me.columnCLASS1_CODE.AllowDBNull = false
            Me.columnCLASS1_CODE.Unique = true
            ' Codes are limited to 10 characters and names to 20, and both columns are required.
            Me.columnCLASS1_CODE.MaxLength = 10
            Me.columnCLASS1_NAME.AllowDBNull = false
            Me.columnCLASS1_NAME.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached row; both columns have to be set before AddMST_CLASS1Row(row) will
        ''' accept it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_CLASS1Row() As MST_CLASS1Row
            Return CType(Me.NewRow,MST_CLASS1Row)
        End Function
        
        ''' <summary>
        ''' Makes NewRow return MST_CLASS1Row instances, so the casts in this class hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_CLASS1Row(builder)
        End Function
        
        ''' <summary>
        ''' Used by the base class for typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_CLASS1Row)
        End Function
        
        ''' <summary>
        ''' The base RowChanged listeners run before the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The wrapper event object is built only when MST_CLASS1RowChanged has a subscriber.
            If (Not (Me.MST_CLASS1RowChangedEvent) Is Nothing) Then
                RaiseEvent MST_CLASS1RowChanged(Me, New MST_CLASS1RowChangeEvent(CType(e.Row,MST_CLASS1Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
