''' <summary>
''' Holds two in-memory tables, MST_ACCOUNT and SYS_ACCTYPE, as a strongly typed DataSet, with typed
''' table, row, event-argument and delegate classes nested inside it. Every way of getting an
''' instance (construction, binary or XML deserialization, XML reading, cloning) ends by binding the
''' private table fields to the tables found by name in the base Tables collection. Each table then
''' binds its own column fields by name, and the typed rows reach their values only through those
''' column fields. The typed tables raise their own row events after the matching base DataTable
''' events, carrying typed rows. Shared schema-provider methods publish the dataset schema for XML
''' serialization.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AlviNorDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class AlviNorDataset
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the MST_ACCOUNT table in Tables. It is set by InitClass, or by InitVars
    ''' after any path that may rebuild the tables. The MST_ACCOUNT property returns it unchanged,
    ''' so the property gives Nothing whenever the last lookup found no table of that name.
    ''' </summary>
    Private tableMST_ACCOUNT As MST_ACCOUNTDataTable
    
    ''' <summary>
    ''' Same role as tableMST_ACCOUNT, for the table named SYS_ACCTYPE.
    ''' </summary>
    Private tableSYS_ACCTYPE As SYS_ACCTYPEDataTable
    
    ''' <summary>
    ''' Backs the overridden SchemaSerializationMode property. It starts as IncludeSchema, InitClass
    ''' sets the same value again, and Clone copies it onto the copy.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, so the tables and constraints are set up as
    ''' one initialisation batch. It then attaches SchemaChanged to both the table and relation
    ''' collections, so later removals rebind the typed fields. The handler is attached after
    ''' InitClass, so the two table additions made there never reach it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. Passing False to the base constructor stops it from building
    ''' the schema itself, so this constructor restores it. For a binary payload only the dataset's
    ''' table fields are rebound. For an XML payload, the schema string is either turned into typed
    ''' tables (IncludeSchema mode) or read straight onto this dataset, and row data is loaded
    ''' afterwards.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' False rebinds only tableMST_ACCOUNT and tableSYS_ACCTYPE; each table's column fields
            ' are left as they are.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path expects the schema as a string stored under the key "XmlSchema".
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reading into a plain DataSet first gives plain tables whose names can be tested.
            ' Only tables named MST_ACCOUNT or SYS_ACCTYPE are wrapped in the typed classes. Any
            ' other table in the schema arrives later through Merge as an ordinary DataTable.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("MST_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCOUNTDataTable(ds.Tables("MST_ACCOUNT")))
            End If
            If (Not (ds.Tables("SYS_ACCTYPE")) Is Nothing) Then
                MyBase.Tables.Add(New SYS_ACCTYPEDataTable(ds.Tables("SYS_ACCTYPE")))
            End If
            ' Dataset-level settings come from the parsed schema, not from the defaults that
            ' InitClass would have set.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The wrapping constructors add no columns, so this Merge, with preserveChanges False
            ' and MissingSchemaAction.Add, is what copies the columns and constraints into the
            ' still-empty typed tables. InitVars then binds the typed fields to them. Swapping
            ' these two steps would leave every column field Nothing.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' In ExcludeSchema mode, the schema text is applied directly onto this dataset.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place, because rows need their columns to
        ' exist.
        Me.GetSerializationData(info, context)
        ' The handler is attached last, so the table additions made above do not fire
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than doing a fresh lookup, so it reflects Tables only as of
    ''' the last InitClass or InitVars. Browsable(False) hides it from property grids. Content
    ''' visibility tells designers to serialize the table's contents rather than the reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ACCOUNT() As MST_ACCOUNTDataTable
        Get
            Return Me.tableMST_ACCOUNT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SYS_ACCTYPE() As SYS_ACCTYPEDataTable
        Get
            Return Me.tableSYS_ACCTYPE
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden to keep the value in a field of this class, which Clone copies explicitly to the
    ''' new instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base collection only to mark it Hidden for designer serialization; the same base
    ''' collection object is returned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Called by the base DataSet when it needs this class to build its own schema. It repeats the
    ''' constructor's InitClass inside BeginInit and EndInit, but it does not attach SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone produces an instance of this class that carries the schema but no rows.
    ''' InitVars then points the copy's fields at the copy's own tables, and the serialization mode
    ''' is carried across by hand.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AlviNorDataset = CType(MyBase.Clone,AlviNorDataset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer code serialization from writing out Tables and Relations;
    ''' InitClass already recreates both.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Called when the dataset is read through IXmlSerializable. With an embedded schema, Reset
    ''' first removes all tables, which fires SchemaChanged and leaves both fields Nothing until the
    ''' InitVars call at the end. The same wrap-and-merge steps as the deserialization constructor
    ''' follow. Without an embedded schema, ReadXml fills the existing typed tables and InitVars
    ''' rebinds them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the plain dataset reads both the schema and the data from the reader.
            ds.ReadXml(reader)
            If (Not (ds.Tables("MST_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCOUNTDataTable(ds.Tables("MST_ACCOUNT")))
            End If
            If (Not (ds.Tables("SYS_ACCTYPE")) Is Nothing) Then
                MyBase.Tables.Add(New SYS_ACCTYPEDataTable(ds.Tables("SYS_ACCTYPE")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Round-trips the schema through an in-memory buffer: WriteXmlSchema writes it as XSD text,
    ''' and XmlSchema.Read parses it back into an object model. Resetting Position to 0 is required;
    ''' otherwise the reader starts at the end of the written data and finds nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full rebind: the table fields and each found table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks each table up by name. A missing table gives Nothing. A table of that name that is not
    ''' the typed class makes CType throw InvalidCastException. With initTable False only the two
    ''' dataset fields change, which is the form the binary deserialization path uses.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMST_ACCOUNT = CType(MyBase.Tables("MST_ACCOUNT"),MST_ACCOUNTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ACCOUNT) Is Nothing) Then
                Me.tableMST_ACCOUNT.InitVars
            End If
        End If
        Me.tableSYS_ACCTYPE = CType(MyBase.Tables("SYS_ACCTYPE"),SYS_ACCTYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSYS_ACCTYPE) Is Nothing) Then
                Me.tableSYS_ACCTYPE.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the default schema: two tables and no DataRelation between them. Nothing ties a
    ''' MST_ACCOUNT.ACC_TYPE value to a SYS_ACCTYPE row, so callers join them by hand, for example
    ''' SYS_ACCTYPE.FindByACC_TYPE(accountRow.ACC_TYPE), which returns Nothing for an unmatched
    ''' value. EnforceConstraints True means each table's key is checked on every add and change.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AlviNorDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AlviNorDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMST_ACCOUNT = New MST_ACCOUNTDataTable()
        MyBase.Tables.Add(Me.tableMST_ACCOUNT)
        Me.tableSYS_ACCTYPE = New SYS_ACCTYPEDataTable()
        MyBase.Tables.Add(Me.tableSYS_ACCTYPE)
    End Sub
    
    ''' <summary>
    ''' Designer hook: returning False stops the typed table property from being written out by
    ''' designer code serialization. The SYS_ACCTYPE version below does the same.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ACCOUNT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSYS_ACCTYPE() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals trigger a rebind. After Tables.Remove("SYS_ACCTYPE"), InitVars finds no such
    ''' table, and the SYS_ACCTYPE property returns Nothing. An added table is not picked up here;
    ''' it is seen only at the next InitVars call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class attribute. It adds the full dataset schema to xs and
    ''' describes the root as a sequence of any element in the dataset's namespace. Each call builds
    ''' a new AlviNorDataset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AlviNorDataset = New AlviNorDataset()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The schema is taken from a freshly built instance, so it always reflects InitClass and
        ' never the runtime state of another dataset.
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MST_ACCOUNTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references, set by InitClass or InitVars. The typed row properties read
        ''' and write through these fields, so they must be bound before any row value is used.
        ''' </summary>
        Private columnACC_CODE As Global.System.Data.DataColumn
        
        Private columnACC_NAME As Global.System.Data.DataColumn
        
        Private columnACC_TYPE As Global.System.Data.DataColumn
        
        Private columnRETAINED_EARNINGS As Global.System.Data.DataColumn
        
        Private columnIS_ACTIVE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass, so the columns and the key constraint are
        ''' created on a table already named MST_ACCOUNT. The dataset's InitVars looks the table up
        ''' by that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_ACCOUNT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps the schema of a table read from XML. It copies the name, prefix and minimum
        ''' capacity. Case sensitivity, locale and namespace are copied only where they differ from
        ''' the source table's DataSet, so otherwise the new table follows its new parent. No
        ''' columns are added here; the caller's Merge supplies them. The source table must belong
        ''' to a DataSet, since that DataSet's properties are read.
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
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' binds the column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RETAINED_EARNINGSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRETAINED_EARNINGS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IS_ACTIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIS_ACTIVE
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, which includes rows marked Deleted that have not yet been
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
        ''' Casts the row at that position in Rows; an index outside 0 to Count - 1 throws from
        ''' Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_ACCOUNTRow
            Get
                Return CType(Me.Rows(index),MST_ACCOUNTRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events fire from the OnRow overrides below, each after the base DataTable
        ''' event of the same kind.
        ''' </summary>
        Public Event MST_ACCOUNTRowChanging As MST_ACCOUNTRowChangeEventHandler
        
        Public Event MST_ACCOUNTRowChanged As MST_ACCOUNTRowChangeEventHandler
        
        Public Event MST_ACCOUNTRowDeleting As MST_ACCOUNTRowChangeEventHandler
        
        Public Event MST_ACCOUNTRowDeleted As MST_ACCOUNTRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewMST_ACCOUNTRow on this table. Rows.Add enforces the ACC_CODE
        ''' primary key, so adding a second row whose ACC_CODE is "A1" throws ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_ACCOUNTRow(ByVal row As MST_ACCOUNTRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The array order must match the column order created in InitClass: ACC_CODE, ACC_NAME,
        ''' ACC_TYPE, RETAINED_EARNINGS, IS_ACTIVE. ItemArray assigns by position, so reordering the
        ''' columns in InitClass requires changing this array as well. An ACC_CODE longer than its
        ''' MaxLength of 10 characters, for example 11 characters, is rejected with an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_ACCOUNTRow(ByVal ACC_CODE As String, ByVal ACC_NAME As String, ByVal ACC_TYPE As Byte, ByVal RETAINED_EARNINGS As Boolean, ByVal IS_ACTIVE As Boolean) As MST_ACCOUNTRow
            Dim rowMST_ACCOUNTRow As MST_ACCOUNTRow = CType(Me.NewRow,MST_ACCOUNTRow)
            Dim columnValuesArray() As Object = New Object() {ACC_CODE, ACC_NAME, ACC_TYPE, RETAINED_EARNINGS, IS_ACTIVE}
            rowMST_ACCOUNTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_ACCOUNTRow)
            Return rowMST_ACCOUNTRow
        End Function
        
        ''' <summary>
        ''' Rows.Find uses the primary key set by the constraint in InitClass and returns Nothing
        ''' when no row has that code. String matching follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByACC_CODE(ByVal ACC_CODE As String) As MST_ACCOUNTRow
            Return CType(Me.Rows.Find(New Object() {ACC_CODE}),MST_ACCOUNTRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, with items typed as Object; callers cast each item to MST_ACCOUNTRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema without rows into a new table from CreateInstance.
        ''' InitVars binds that copy's column fields to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_ACCOUNTDataTable = CType(MyBase.Clone,MST_ACCOUNTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a new empty table of this class, as
        ''' Clone does, so copies stay typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_ACCOUNTDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the column fields by name. A column missing from Columns leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACC_CODE = MyBase.Columns("ACC_CODE")
            Me.columnACC_NAME = MyBase.Columns("ACC_NAME")
            Me.columnACC_TYPE = MyBase.Columns("ACC_TYPE")
            Me.columnRETAINED_EARNINGS = MyBase.Columns("RETAINED_EARNINGS")
            Me.columnIS_ACTIVE = MyBase.Columns("IS_ACTIVE")
        End Sub
        
        ''' <summary>
        ''' The order in which columns are added fixes the ItemArray order. The UniqueConstraint
        ''' flagged as primary key makes ACC_CODE the key that FindByACC_CODE uses. ACC_CODE must be
        ''' non-null and at most 10 characters, and ACC_NAME at most 75. The other columns allow
        ''' DBNull, which is why their row getters guard against it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACC_CODE = New Global.System.Data.DataColumn("ACC_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_CODE)
            Me.columnACC_NAME = New Global.System.Data.DataColumn("ACC_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_NAME)
            Me.columnACC_TYPE = New Global.System.Data.DataColumn("ACC_TYPE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_TYPE)
            Me.columnRETAINED_EARNINGS = New Global.System.Data.DataColumn("RETAINED_EARNINGS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRETAINED_EARNINGS)
            Me.columnIS_ACTIVE = New Global.System.Data.DataColumn("IS_ACTIVE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_ACTIVE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnACC_CODE}, true))
            Me.columnACC_CODE.AllowDBNull = false
            Me.columnACC_CODE.Unique = true
            Me.columnACC_CODE.MaxLength = 10
            Me.columnACC_NAME.MaxLength = 75
        End Sub
        
        ''' <summary>
        ''' The new row stays detached until it is passed to AddMST_ACCOUNTRow. The cast succeeds
        ''' because NewRowFromBuilder creates MST_ACCOUNTRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_ACCOUNTRow() As MST_ACCOUNTRow
            Return CType(Me.NewRow,MST_ACCOUNTRow)
        End Function
        
        ''' <summary>
        ''' Row factory used by the base NewRow and by row loading, so every row in this table is an
        ''' MST_ACCOUNTRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_ACCOUNTRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class the row type, so the row arrays it creates, such as those from
        ''' Select, can hold typed rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_ACCOUNTRow)
        End Function
        
        ''' <summary>
        ''' The base event runs first, so plain RowChanged subscribers see the change before the
        ''' typed subscribers do. Casting e.Row is valid because this table only creates
        ''' MST_ACCOUNTRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MST_ACCOUNTRowChanged(Me, New MST_ACCOUNTRowChangeEvent(CType(e.Row,MST_ACCOUNTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MST_ACCOUNTRowChanging(Me, New MST_ACCOUNTRowChangeEvent(CType(e.Row,MST_ACCOUNTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' In handlers of the Deleted event the row is in the Deleted state, so its current values
        ''' cannot be read; use DataRowVersion.Original instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MST_ACCOUNTRowDeleted(Me, New MST_ACCOUNTRowChangeEvent(CType(e.Row,MST_ACCOUNTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MST_ACCOUNTRowDeleting(Me, New MST_ACCOUNTRowChangeEvent(CType(e.Row,MST_ACCOUNTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out entirely instead of marking it Deleted, so no pending
        ''' deletion is left for a later update; row.Delete() keeps one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_ACCOUNTRow(ByVal row As MST_ACCOUNTRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table. It adds the whole dataset schema to xs. It then describes
        ''' the table as any number of XML Schema elements (MaxOccurs Decimal.MaxValue means
        ''' unbounded) followed by exactly one diffgram element, both processed laxly. Fixed
        ''' namespace and tableTypeName attributes name this dataset's namespace and this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AlviNorDataset = New AlviNorDataset()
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
            attribute2.FixedValue = "MST_ACCOUNTDataTable"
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
    Public Class SYS_ACCTYPEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields bound by InitClass or InitVars; SYS_ACCTYPERow reads and writes through
        ''' them.
        ''' </summary>
        Private columnACC_TYPE As Global.System.Data.DataColumn
        
        Private columnTYPE_NAME As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' As in MST_ACCOUNTDataTable, the name is set first so that the dataset's name lookup
        ''' finds this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SYS_ACCTYPE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same wrapping rules as the MST_ACCOUNTDataTable constructor: no columns are added here,
        ''' and the source table must belong to a DataSet.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TYPE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SYS_ACCTYPERow
            Get
                Return CType(Me.Rows(index),SYS_ACCTYPERow)
            End Get
        End Property
        
        Public Event SYS_ACCTYPERowChanging As SYS_ACCTYPERowChangeEventHandler
        
        Public Event SYS_ACCTYPERowChanged As SYS_ACCTYPERowChangeEventHandler
        
        Public Event SYS_ACCTYPERowDeleting As SYS_ACCTYPERowChangeEventHandler
        
        Public Event SYS_ACCTYPERowDeleted As SYS_ACCTYPERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSYS_ACCTYPERow(ByVal row As SYS_ACCTYPERow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are placed in column order: ACC_TYPE, then TYPE_NAME. A TYPE_NAME longer than
        ''' 20 characters throws. A duplicate ACC_TYPE throws ConstraintException on Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSYS_ACCTYPERow(ByVal ACC_TYPE As Byte, ByVal TYPE_NAME As String) As SYS_ACCTYPERow
            Dim rowSYS_ACCTYPERow As SYS_ACCTYPERow = CType(Me.NewRow,SYS_ACCTYPERow)
            Dim columnValuesArray() As Object = New Object() {ACC_TYPE, TYPE_NAME}
            rowSYS_ACCTYPERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSYS_ACCTYPERow)
            Return rowSYS_ACCTYPERow
        End Function
        
        ''' <summary>
        ''' ACC_TYPE is the Byte primary key, so keys run from 0 to 255 and the table can hold at
        ''' most 256 rows. Nothing is returned for an unused key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByACC_TYPE(ByVal ACC_TYPE As Byte) As SYS_ACCTYPERow
            Return CType(Me.Rows.Find(New Object() {ACC_TYPE}),SYS_ACCTYPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Same as MST_ACCOUNTDataTable.Clone: the copy comes from CreateInstance and then has its
        ''' own column fields bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SYS_ACCTYPEDataTable = CType(MyBase.Clone,SYS_ACCTYPEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SYS_ACCTYPEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACC_TYPE = MyBase.Columns("ACC_TYPE")
            Me.columnTYPE_NAME = MyBase.Columns("TYPE_NAME")
        End Sub
        
        ''' <summary>
        ''' The constraint flagged as primary key makes ACC_TYPE the key for FindByACC_TYPE.
        ''' TYPE_NAME may be DBNull and is limited to 20 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACC_TYPE = New Global.System.Data.DataColumn("ACC_TYPE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_TYPE)
            Me.columnTYPE_NAME = New Global.System.Data.DataColumn("TYPE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_NAME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnACC_TYPE}, true))
            Me.columnACC_TYPE.AllowDBNull = false
            Me.columnACC_TYPE.Unique = true
            Me.columnTYPE_NAME.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSYS_ACCTYPERow() As SYS_ACCTYPERow
            Return CType(Me.NewRow,SYS_ACCTYPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SYS_ACCTYPERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SYS_ACCTYPERow)
        End Function
        
        ''' <summary>
        ''' As in MST_ACCOUNTDataTable, the base event fires first and then the typed event with the
        ''' cast row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SYS_ACCTYPERowChanged(Me, New SYS_ACCTYPERowChangeEvent(CType(e.Row,SYS_ACCTYPERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SYS_ACCTYPERowChanging(Me, New SYS_ACCTYPERowChangeEvent(CType(e.Row,SYS_ACCTYPERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SYS_ACCTYPERowDeleted(Me, New SYS_ACCTYPERowChangeEvent(CType(e.Row,SYS_ACCTYPERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SYS_ACCTYPERowDeleting(Me, New SYS_ACCTYPERowChangeEvent(CType(e.Row,SYS_ACCTYPERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row outright, leaving no pending deletion; use row.Delete() to keep one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSYS_ACCTYPERow(ByVal row As SYS_ACCTYPERow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema description as MST_ACCOUNTDataTable.GetTypedTableSchema, except that
        ''' tableTypeName is fixed to this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AlviNorDataset = New AlviNorDataset()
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
            attribute2.FixedValue = "SYS_ACCTYPEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ACCOUNTRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once from Table when the row is built by NewRowFromBuilder. Every property reaches
        ''' its column through this table's bound column fields.
        ''' </summary>
        Private tableMST_ACCOUNT As MST_ACCOUNTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ACCOUNT = CType(Me.Table,MST_ACCOUNTDataTable)
        End Sub
        
        ''' <summary>
        ''' There is no DBNull guard here because the column disallows nulls. A new row whose
        ''' ACC_CODE has not been assigned still holds DBNull, and reading it throws
        ''' InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_CODE() As String
            Get
                Return CType(Me(Me.tableMST_ACCOUNT.ACC_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.ACC_CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull value fails the cast and is rethrown as StrongTypingException naming the
        ''' column, so call IsACC_NAMENull first. The setter rejects strings longer than 75
        ''' characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ACCOUNT.ACC_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_NAME' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.ACC_NAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Byte cast matches the column type, so only DBNull fails, and it is reported as
        ''' StrongTypingException; check IsACC_TYPENull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMST_ACCOUNT.ACC_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_TYPE' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.ACC_TYPEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull guard as the other nullable getters; a stored True or False is returned
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RETAINED_EARNINGS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RETAINED_EARNINGS' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull guard; use IsIS_ACTIVENull to tell "not set" apart from False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IS_ACTIVE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMST_ACCOUNT.IS_ACTIVEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IS_ACTIVE' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.IS_ACTIVEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the row's current value for DBNull; it pairs with the ACC_NAME getter, which
        ''' throws in exactly that case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.ACC_NAMEColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull is allowed here because InitClass leaves AllowDBNull at True for this
        ''' column. Like any assignment, it raises the change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_NAMENull()
            Me(Me.tableMST_ACCOUNT.ACC_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_TYPENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.ACC_TYPEColumn)
        End Function
        
        ''' <summary>
        ''' Clears ACC_TYPE to DBNull; the value then matches no SYS_ACCTYPE key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_TYPENull()
            Me(Me.tableMST_ACCOUNT.ACC_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRETAINED_EARNINGSNull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRETAINED_EARNINGSNull()
            Me(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIS_ACTIVENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.IS_ACTIVEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIS_ACTIVENull()
            Me(Me.tableMST_ACCOUNT.IS_ACTIVEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SYS_ACCTYPERow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once from Table at construction; the properties use its ACC_TYPEColumn and
        ''' TYPE_NAMEColumn fields.
        ''' </summary>
        Private tableSYS_ACCTYPE As SYS_ACCTYPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSYS_ACCTYPE = CType(Me.Table,SYS_ACCTYPEDataTable)
        End Sub
        
        ''' <summary>
        ''' There is no DBNull guard here, as the key column disallows nulls; on a new row whose
        ''' ACC_TYPE is unassigned, the cast throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_TYPE() As Byte
            Get
                Return CType(Me(Me.tableSYS_ACCTYPE.ACC_TYPEColumn),Byte)
            End Get
            Set
                Me(Me.tableSYS_ACCTYPE.ACC_TYPEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull value is rethrown as StrongTypingException; check IsTYPE_NAMENull first.
        ''' Strings longer than 20 characters are rejected on set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYS_ACCTYPE.TYPE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE_NAME' in table 'SYS_ACCTYPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYS_ACCTYPE.TYPE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableSYS_ACCTYPE.TYPE_NAMEColumn)
        End Function
        
        ''' <summary>
        ''' Clears TYPE_NAME to DBNull, which the column allows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_NAMENull()
            Me(Me.tableSYS_ACCTYPE.TYPE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ACCOUNTRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row that the event concerns, passed in by the table's OnRow overrides.
        ''' </summary>
        Private eventRow As MST_ACCOUNTRow
        
        ''' <summary>
        ''' The DataRowAction the base event reported, for example Add, Change, Delete or Commit.
        ''' </summary>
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
        
        ''' <summary>
        ''' Copied unchanged from the base DataRowChangeEventArgs, so it matches the action the
        ''' untyped handlers see.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SYS_ACCTYPERowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed row passed in by SYS_ACCTYPEDataTable's OnRow overrides.
        ''' </summary>
        Private eventRow As SYS_ACCTYPERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SYS_ACCTYPERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SYS_ACCTYPERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Same DataRowAction value as the base event carried.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the four MST_ACCOUNT row events. The sender is the table that raised
    ''' the event.
    ''' </summary>
    Public Delegate Sub MST_ACCOUNTRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ACCOUNTRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for the four SYS_ACCTYPE row events. The sender is the raising table.
    ''' </summary>
    Public Delegate Sub SYS_ACCTYPERowChangeEventHandler(ByVal sender As Object, ByVal e As SYS_ACCTYPERowChangeEvent)
    
End Class
