'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CSPOSDTODataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class CSPOSDTODataset
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The seven table fields are the typed handles that the dataset's properties return. InitClass
    ''' fills them with newly built tables. InitVars later reads them back from Tables by name.
    ''' After a deserialization that lacked a table, or after that table is removed, the matching
    ''' field and property are Nothing, so callers of the typed properties should expect Nothing in
    ''' those cases.
    ''' </summary>
    Private tableTRN_DTO As TRN_DTODataTable
    
    ''' <summary>
    ''' Holds the line table. Each line's DTONO points back to TRN_DTO, and each line's TOTAL_PRICE
    ''' feeds the summed TOTAL_PRICE of its header through FK_TRN_DTOD_TRN_DTO.
    ''' </summary>
    Private tableTRN_DTOD As TRN_DTODDataTable
    
    ''' <summary>
    ''' Holds the table that pairs a document number with a warehouse number. It is the child side
    ''' of two relations at once, one from TRN_DTO and one from MST_WAREHOUSE.
    ''' </summary>
    Private tableTRN_DTOWH As TRN_DTOWHDataTable
    
    ''' <summary>
    ''' Holds the warehouse master, keyed on WHNO. It is the parent side of two separate relations:
    ''' to TRN_DTOWH and to TRN_DTO itself.
    ''' </summary>
    Private tableMST_WAREHOUSE As MST_WAREHOUSEDataTable
    
    ''' <summary>
    ''' Holds the item master, keyed on ITEM_NO. Its ITMGRP_CODE makes each item a child of at most
    ''' one MST_ITMGRP row.
    ''' </summary>
    Private tableMST_ITEMS As MST_ITEMSDataTable
    
    ''' <summary>
    ''' Holds the item group master, keyed on the string ITMGRP_CODE, which is the parent of the
    ''' item relation.
    ''' </summary>
    Private tableMST_ITMGRP As MST_ITMGRPDataTable
    
    ''' <summary>
    ''' Holds a one-column table of DTONO values. It has its own key but appears in no relation, so
    ''' its rows are independent of TRN_DTO.
    ''' </summary>
    Private tableCheckDTOExists As CheckDTOExistsDataTable
    
    ''' <summary>
    ''' The relation fields are cached references, filled in InitClass and refreshed in InitVars.
    ''' The row classes never read them: they look relations up by name through ParentRelations and
    ''' ChildRelations. Renaming a relation therefore breaks those lookups as well as the sum
    ''' expression in InitExpressions, not just these fields.
    ''' </summary>
    Private relationFK_TRN_DTOD_TRN_DTO As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' This relation links a header to its TRN_DTOWH rows on DTONO. It is the second child relation
    ''' of TRN_DTO, next to the line relation.
    ''' </summary>
    Private relationFK_TRN_DTOWH_TRN_DTO As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' This relation links a warehouse to the TRN_DTOWH rows that name it, on WHNO.
    ''' </summary>
    Private relationMST_WAREHOUSE_TRN_DTOWH As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' This relation links a group to its items on the string ITMGRP_CODE. It is the only relation
    ''' whose key columns are strings rather than integers.
    ''' </summary>
    Private relationFK_MST_ITEMS_MST_ITMGRP As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' This relation links a warehouse to the headers that name it, on WHNO. The warehouse is the
    ''' parent and TRN_DTO the child, the reverse of the header's role toward its lines.
    ''' </summary>
    Private relationFK_TRN_DTO_MST_WAREHOUSE As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' The default is IncludeSchema, so serialized data carries its own schema unless this is
    ''' changed.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the whole schema in a fixed order: first tables and relations inside an init block,
    ''' then the removal handler, and last the computed-column expressions. The resulting dataset
    ''' holds no rows. Each table's GetTypedTableSchema and GetTypedDataSetSchema also create one
    ''' through this constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' The base constructor leaves Tables and Relations empty. InitClass below therefore starts
        ' from nothing, and its Tables.Add and Relations.Add calls cannot meet a name that already
        ' exists.
        MyBase.New
        ' BeginInit and EndInit group schema construction so constraints and relations are settled
        ' together at EndInit.
        Me.BeginInit
        ' InitClass creates all seven typed tables and all five relations and stores each in its
        ' field. Nothing is computed yet, because the two transaction tables are built with
        ' expressions switched off.
        Me.InitClass
        ' The handler is added after InitClass so that building the tables does not fire it. From
        ' then on, removing a table or relation reruns InitVars.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' A single handler instance serves both the table and the relation collections.
        ' SchemaChanged never looks at the sender, only at the kind of change.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit closes the dataset-level block opened above. Each table constructor has already
        ' opened and closed its own block around its columns by this point.
        Me.EndInit
        ' Expressions are attached only after InitClass has added the relations and EndInit has
        ' run, because the header total names a relation. For the same reason InitClass builds the
        ' two transaction tables with expressions switched off.
        Me.InitExpressions
    End Sub
    
    ''' <summary>
    ''' Runs when a CSPOSDTODataset is rebuilt through runtime serialization. In the binary form,
    ''' the typed tables restore themselves and only the fields are rebound. In the XML form, the
    ''' schema string is replayed into new typed tables, and the row data is read afterwards. In
    ''' both cases the removal handler is attached only at the end.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false stops the base from building the schema itself. The code below builds it
        ' so that the tables are the typed classes.
        MyBase.New(info, context, false)
        ' In binary form the tables come back already typed, through their own serialization
        ' constructors, which bind their columns. Only the dataset's fields need rebinding, hence
        ' InitVars(false).
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            ' In the binary path the handler is attached here, because the Return below skips the
            ' attachment at the end of the constructor. Without it, later table or relation
            ' removals would leave stale fields.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips the XML schema path below.
            Return
        End If
        ' The schema travels as XML text stored under the key "XmlSchema".
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' Tables absent from the incoming schema are skipped, and their typed properties stay
        ' Nothing.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A plain DataSet serves as the staging area. It parses the schema into untyped
            ' tables, whose names and table-level settings decide which typed tables are created
            ' and how they are configured.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The schema string is wrapped in a StringReader and then an XmlTextReader, so
            ' ReadXmlSchema parses it from memory.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each known table name is tested on its own. A schema that carries only some of the
            ' seven tables still yields typed versions of those it contains, and the rest stay
            ' absent.
            If (Not (ds.Tables("TRN_DTO")) Is Nothing) Then
                ' The copy constructor takes table settings only, with no columns. Columns,
                ' constraints and relations arrive through Merge below.
                MyBase.Tables.Add(New TRN_DTODataTable(ds.Tables("TRN_DTO")))
            End If
            ' The line table follows the same test-and-wrap step. The copy constructor reads
            ' table.DataSet, which here is the staging set and so is never Nothing.
            If (Not (ds.Tables("TRN_DTOD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_DTODDataTable(ds.Tables("TRN_DTOD")))
            End If
            ' TRN_DTOWH is recreated only if the incoming schema names it. Otherwise the Merge
            ' below finds no typed table to fill for it.
            If (Not (ds.Tables("TRN_DTOWH")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_DTOWHDataTable(ds.Tables("TRN_DTOWH")))
            End If
            ' The two master tables for warehouses and items follow the same step. A typed table
            ' is created only when the staging set has a table of exactly that name.
            If (Not (ds.Tables("MST_WAREHOUSE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_WAREHOUSEDataTable(ds.Tables("MST_WAREHOUSE")))
            End If
            If (Not (ds.Tables("MST_ITEMS")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITEMSDataTable(ds.Tables("MST_ITEMS")))
            End If
            ' The group table is wrapped the same way. The item relation can be rebuilt by Merge
            ' only when both MST_ITEMS and MST_ITMGRP came through.
            If (Not (ds.Tables("MST_ITMGRP")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITMGRPDataTable(ds.Tables("MST_ITMGRP")))
            End If
            ' CheckDTOExists is wrapped like the others even though it takes part in no relation,
            ' so its typed row class is used after deserialization too.
            If (Not (ds.Tables("CheckDTOExists")) Is Nothing) Then
                MyBase.Tables.Add(New CheckDTOExistsDataTable(ds.Tables("CheckDTOExists")))
            End If
            ' Dataset-level settings come from the incoming schema before merging, so Merge and
            ' the constraint checks run under them.
            Me.DataSetName = ds.DataSetName
            ' Prefix, Namespace and Locale are copied so that they agree with the incoming schema.
            ' The typed tables added above inherit these from the dataset wherever the copy
            ' constructor left them unset.
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            ' CaseSensitive decides how string keys compare. For example, whether MST_ITMGRP codes
            ' "A1" and "a1" collide depends on the value copied here.
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied too. Whether key and null rules are checked once Merge
            ' finishes follows the sender's setting rather than the value InitClass would have
            ' set.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create the columns, constraints and relations in
            ' the typed tables. preserveChanges false means incoming values win.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Fields are rebound only now, because the typed tables had no columns until Merge
            ' added them.
            Me.InitVars
        Else
            ' Under ExcludeSchema the schema text is read straight into this dataset, with no
            ' staging copy and no typed tables created from it.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        ' Row data is read only after the schema exists, so values land in the typed tables.
        Me.GetSerializationData(info, context)
        ' The handlers are hooked last, so building the schema above never triggers InitVars
        ' through SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Relations are watched as well as tables, because removing a relation would otherwise
        ' leave its cached field pointing at a relation that is no longer in the dataset.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed accessor for the header table. Browsable(false) keeps it off property grids. Content
    ''' visibility would let a designer write the table's contents, but ShouldSerializeTRN_DTO
    ''' returns false, so nothing is written. The accessor returns Nothing when the table is
    ''' missing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_DTO() As TRN_DTODataTable
        Get
            Return Me.tableTRN_DTO
        End Get
    End Property
    
    ''' <summary>
    ''' Typed accessor for the line table. The same designer attributes apply, and it returns
    ''' Nothing if a deserialized dataset carried no TRN_DTOD.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_DTOD() As TRN_DTODDataTable
        Get
            Return Me.tableTRN_DTOD
        End Get
    End Property
    
    ''' <summary>
    ''' Typed accessor for TRN_DTOWH. It returns the cached field, which is refreshed only by
    ''' InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_DTOWH() As TRN_DTOWHDataTable
        Get
            Return Me.tableTRN_DTOWH
        End Get
    End Property
    
    ''' <summary>
    ''' Typed accessor for the warehouse master. Rows added through it become available as parents
    ''' to both warehouse relations at once.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_WAREHOUSE() As MST_WAREHOUSEDataTable
        Get
            Return Me.tableMST_WAREHOUSE
        End Get
    End Property
    
    ''' <summary>
    ''' Typed accessor for the item master. It is unrelated to TRN_DTOD except by copied values, so
    ''' lines do not change when items do.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ITEMS() As MST_ITEMSDataTable
        Get
            Return Me.tableMST_ITEMS
        End Get
    End Property
    
    ''' <summary>
    ''' Typed accessor for the group master, which is the parent table of MST_ITEMS.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ITMGRP() As MST_ITMGRPDataTable
        Get
            Return Me.tableMST_ITMGRP
        End Get
    End Property
    
    ''' <summary>
    ''' Typed accessor for CheckDTOExists, the only table outside every relation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CheckDTOExists() As CheckDTOExistsDataTable
        Get
            Return Me.tableCheckDTOExists
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base mode so the value is kept in _schemaSerializationMode. Unlike the table
    ''' properties, BrowsableAttribute(true) and Visible let a designer show and persist it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The mode is kept in this field and read by the serialization code above.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Any enum value is accepted without a check. InitClass sets IncludeSchema, and Clone
            ' carries the source's choice into the copy.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows replaces the base member only for calls made through a CSPOSDTODataset reference.
    ''' Code that holds a plain DataSet reaches the base property, which returns the same
    ''' collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows only hides the collection from designer serialization. It returns the base
            ' collection unchanged.
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' A relation added to this collection from outside InitClass gets no typed field. InitVars
    ''' looks up only the five names it knows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same as Tables: the base relation collection, hidden from designer serialization.
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the schema on this instance without expressions or the removal handler. It requires
    ''' that the seven tables are not already present, because InitClass adds them by fixed name and
    ''' Tables.Add refuses a duplicate name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Builds tables and relations without expressions and without the SchemaChanged handler.
        ' Clone adds the expressions afterwards.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns a copy with the same tables, relations and settings but no rows. Its typed fields
    ''' are rebound and its computed columns reattached before it is handed back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies structure, not rows. The copy's typed fields are then rebound and
        ' the computed columns reattached.
        Dim cln As CSPOSDTODataset = CType(MyBase.Clone,CSPOSDTODataset)
        cln.InitVars
        ' InitExpressions must follow InitVars. It reaches the columns through the TRN_DTO and
        ' TRN_DTOD properties, which on the copy point at the right tables only once InitVars has
        ' rebound them.
        cln.InitExpressions
        ' Carries this instance's serialization mode over to the copy.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' False keeps designer serialization from writing Tables into code. The schema rebuilds
        ' them instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are likewise rebuilt from the schema rather than written out.
        Return false
    End Function
    
    ''' <summary>
    ''' Called when the dataset is read as IXmlSerializable, for example by XmlSerializer. The
    ''' branch depends on whether the stream carries its own schema. Either way the typed fields are
    ''' rebound before returning.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reset drops the current tables, relations and rows, so reading replaces everything held
        ' before.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            ' The staging set takes the whole XML document here, rows included. The serialization
            ' constructor, by contrast, stages the schema alone.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The XML is read into a plain DataSet first. The typed tables are then created from
            ' it and filled through Merge.
            ds.ReadXml(reader)
            ' Only tables present in the document are recreated. A table missing from the XML
            ' stays absent after Reset, and its typed property becomes Nothing after InitVars.
            If (Not (ds.Tables("TRN_DTO")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_DTODataTable(ds.Tables("TRN_DTO")))
            End If
            ' The line table is recreated as a typed table so that Merge fills TRN_DTODRow objects
            ' rather than plain rows.
            If (Not (ds.Tables("TRN_DTOD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_DTODDataTable(ds.Tables("TRN_DTOD")))
            End If
            If (Not (ds.Tables("TRN_DTOWH")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_DTOWHDataTable(ds.Tables("TRN_DTOWH")))
            End If
            If (Not (ds.Tables("MST_WAREHOUSE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_WAREHOUSEDataTable(ds.Tables("MST_WAREHOUSE")))
            End If
            If (Not (ds.Tables("MST_ITEMS")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITEMSDataTable(ds.Tables("MST_ITEMS")))
            End If
            If (Not (ds.Tables("MST_ITMGRP")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITMGRPDataTable(ds.Tables("MST_ITMGRP")))
            End If
            If (Not (ds.Tables("CheckDTOExists")) Is Nothing) Then
                MyBase.Tables.Add(New CheckDTOExistsDataTable(ds.Tables("CheckDTOExists")))
            End If
            ' Dataset-level settings come from the document's schema before Merge, so key
            ' comparison and constraint checks follow the incoming values.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge brings over rows and any missing columns, constraints and relations. Incoming
            ' values replace local ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds every table field and, through InitVars(true), each table's column fields.
            ' Those column fields were empty until Merge added the columns.
            Me.InitVars
        Else
            ' Without a schema in the stream, the XML is read into the existing typed tables and
            ' must match their columns.
            Me.ReadXml(reader)
            ' The typed tables already existed in this branch, so this refresh mainly re-reads the
            ' cached fields after ReadXml has run.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Writes this dataset's schema to memory and parses it back into an XmlSchema object.
    ''' GetTypedDataSetSchema and each table's GetTypedTableSchema call it on a throwaway instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is built entirely in memory, and its size grows with the number of tables and
        ' columns defined in InitClass.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' A Nothing encoding makes XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound. Otherwise XmlSchema.Read starts at the end and finds no
        ' schema.
        stream.Position = 0
        ' Passing Nothing as the validation handler means any error in the written schema surfaces
        ' as an exception rather than being reported through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Overload that rebinds both the tables and their columns. Clone, SchemaChanged and both XML
    ''' reading paths use it, while binary deserialization calls the Boolean form with false.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up each typed table and relation by its fixed name and stores it in its field. When
    ''' initTable is true it also asks each table to rebind its column fields. That step matters
    ''' whenever columns were added after the table object was created, as Merge does.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup returns Nothing when the table is absent. A plain DataTable with this name
        ' would make CType throw InvalidCastException.
        Me.tableTRN_DTO = CType(MyBase.Tables("TRN_DTO"),TRN_DTODataTable)
        ' initTable is false when the tables have already bound their own columns, as after binary
        ' deserialization.
        If (initTable = true) Then
            ' The Nothing check is needed because a deserialized dataset may lack this table.
            ' Calling InitVars through a Nothing field would raise NullReferenceException.
            If (Not (Me.tableTRN_DTO) Is Nothing) Then
                Me.tableTRN_DTO.InitVars
            End If
        End If
        ' The line table gets the same lookup, cast and optional column rebind. If a plain table
        ' named TRN_DTOD were present, the cast would throw.
        Me.tableTRN_DTOD = CType(MyBase.Tables("TRN_DTOD"),TRN_DTODDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_DTOD) Is Nothing) Then
                Me.tableTRN_DTOD.InitVars
            End If
        End If
        ' TRN_DTOWH is rebound the same way. The three integer columns it exposes are then looked
        ' up again by name.
        Me.tableTRN_DTOWH = CType(MyBase.Tables("TRN_DTOWH"),TRN_DTOWHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_DTOWH) Is Nothing) Then
                Me.tableTRN_DTOWH.InitVars
            End If
        End If
        ' The warehouse table is rebound here. Its WHNO column is the parent column of two
        ' relations, which are re-read at the end.
        Me.tableMST_WAREHOUSE = CType(MyBase.Tables("MST_WAREHOUSE"),MST_WAREHOUSEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_WAREHOUSE) Is Nothing) Then
                Me.tableMST_WAREHOUSE.InitVars
            End If
        End If
        ' The item table is rebound here. It has the most column fields, eighteen, all refreshed
        ' by its own InitVars.
        Me.tableMST_ITEMS = CType(MyBase.Tables("MST_ITEMS"),MST_ITEMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ITEMS) Is Nothing) Then
                Me.tableMST_ITEMS.InitVars
            End If
        End If
        ' The group table is rebound. Its string key column is the parent of the item relation.
        Me.tableMST_ITMGRP = CType(MyBase.Tables("MST_ITMGRP"),MST_ITMGRPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ITMGRP) Is Nothing) Then
                Me.tableMST_ITMGRP.InitVars
            End If
        End If
        ' The last table is handled in the same way. Adding a table to the schema would need a
        ' field above, a block here and a matching entry in InitClass.
        Me.tableCheckDTOExists = CType(MyBase.Tables("CheckDTOExists"),CheckDTOExistsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheckDTOExists) Is Nothing) Then
                Me.tableCheckDTOExists.InitVars
            End If
        End If
        ' Relation lookups by name return Nothing when the relation is missing.
        Me.relationFK_TRN_DTOD_TRN_DTO = Me.Relations("FK_TRN_DTOD_TRN_DTO")
        Me.relationFK_TRN_DTOWH_TRN_DTO = Me.Relations("FK_TRN_DTOWH_TRN_DTO")
        Me.relationMST_WAREHOUSE_TRN_DTOWH = Me.Relations("MST_WAREHOUSE_TRN_DTOWH")
        Me.relationFK_MST_ITEMS_MST_ITMGRP = Me.Relations("FK_MST_ITEMS_MST_ITMGRP")
        Me.relationFK_TRN_DTO_MST_WAREHOUSE = Me.Relations("FK_TRN_DTO_MST_WAREHOUSE")
    End Sub
    
    ''' <summary>
    ''' Creates the seven tables and five relations. Every table exists before any relation names
    ''' its columns, because a relation is built from the column objects themselves. Only TRN_DTO
    ''' and TRN_DTOD are constructed with expressions switched off.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' DataSetName becomes the root element name whenever the dataset is written as XML, and it
        ' is what the incoming XML must match.
        Me.DataSetName = "CSPOSDTODataset"
        ' An empty prefix means elements are written without a namespace prefix.
        Me.Prefix = ""
        ' XML read back in must use this namespace, and the typed-table schemas stamp it as a
        ' fixed attribute.
        Me.Namespace = "http://tempuri.org/CSPOSDTODataset.xsd"
        ' With constraints enforced, duplicate keys and nulls in required columns fail at the
        ' moment of change, not later.
        Me.EnforceConstraints = true
        ' IncludeSchema is set through the property, so serialized forms carry the schema that the
        ' deserialization paths expect to read back.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' This table is built without its total expression. InitExpressions attaches it once
        ' FK_TRN_DTOD_TRN_DTO exists.
        Me.tableTRN_DTO = New TRN_DTODataTable(false)
        ' Tables.Add refuses a second table with the same name, so InitClass can run only once on
        ' an instance.
        MyBase.Tables.Add(Me.tableTRN_DTO)
        ' This table is also built without its expression. The dataset sets QTY * UNIT_PRICE in
        ' InitExpressions after the relations exist.
        Me.tableTRN_DTOD = New TRN_DTODDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_DTOD)
        ' TRN_DTOWH and the master tables have no computed columns, so they are built with their
        ' plain constructors.
        Me.tableTRN_DTOWH = New TRN_DTOWHDataTable
        MyBase.Tables.Add(Me.tableTRN_DTOWH)
        Me.tableMST_WAREHOUSE = New MST_WAREHOUSEDataTable
        MyBase.Tables.Add(Me.tableMST_WAREHOUSE)
        ' MST_ITEMS is added before MST_ITMGRP. Order among tables does not matter here, since
        ' both exist before the item relation is created below.
        Me.tableMST_ITEMS = New MST_ITEMSDataTable
        MyBase.Tables.Add(Me.tableMST_ITEMS)
        Me.tableMST_ITMGRP = New MST_ITMGRPDataTable
        MyBase.Tables.Add(Me.tableMST_ITMGRP)
        ' CheckDTOExists is added like the rest, but no relation below refers to it.
        Me.tableCheckDTOExists = New CheckDTOExistsDataTable
        MyBase.Tables.Add(Me.tableCheckDTOExists)
        ' createConstraints is false, so this is a navigation link only, with no foreign key
        ' constraint. A line may carry a DTONO that has no header, and deleting a header neither
        ' cascades to its lines nor is refused.
        Me.relationFK_TRN_DTOD_TRN_DTO = New Global.System.Data.DataRelation("FK_TRN_DTOD_TRN_DTO", New Global.System.Data.DataColumn() {Me.tableTRN_DTO.DTONOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_DTOD.DTONOColumn}, false)
        ' A DataRelation requires parent and child columns of matching type, and both DTONO
        ' columns are Integer. Changing either column's type would make this constructor throw.
        Me.Relations.Add(Me.relationFK_TRN_DTOD_TRN_DTO)
        ' This relation has no constraint either. Rows in TRN_DTOWH can outlive or precede their
        ' TRN_DTO header.
        Me.relationFK_TRN_DTOWH_TRN_DTO = New Global.System.Data.DataRelation("FK_TRN_DTOWH_TRN_DTO", New Global.System.Data.DataColumn() {Me.tableTRN_DTO.DTONOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_DTOWH.DTONOColumn}, false)
        ' TRN_DTO is the parent of two relations, so a header's dependent rows are spread across
        ' TRN_DTOD and TRN_DTOWH and are read through separate accessors.
        Me.Relations.Add(Me.relationFK_TRN_DTOWH_TRN_DTO)
        ' This links warehouse master rows to TRN_DTOWH by WHNO, without a constraint. A WHNO with
        ' no master row simply has no parent.
        Me.relationMST_WAREHOUSE_TRN_DTOWH = New Global.System.Data.DataRelation("MST_WAREHOUSE_TRN_DTOWH", New Global.System.Data.DataColumn() {Me.tableMST_WAREHOUSE.WHNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_DTOWH.WHNOColumn}, false)
        Me.Relations.Add(Me.relationMST_WAREHOUSE_TRN_DTOWH)
        ' Items link to groups by ITMGRP_CODE without a constraint. An item whose code has no
        ' group row, or whose code is DBNull, has no parent.
        Me.relationFK_MST_ITEMS_MST_ITMGRP = New Global.System.Data.DataRelation("FK_MST_ITEMS_MST_ITMGRP", New Global.System.Data.DataColumn() {Me.tableMST_ITMGRP.ITMGRP_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.ITMGRP_CODEColumn}, false)
        ' Both key columns are Strings capped at 10 characters, so any group code that fits
        ' MST_ITMGRP also fits an item's ITMGRP_CODE.
        Me.Relations.Add(Me.relationFK_MST_ITEMS_MST_ITMGRP)
        ' The header's own WHNO and each TRN_DTOWH row's WHNO both point at MST_WAREHOUSE.WHNO
        ' through separate relations. Nothing here requires the two to agree.
        Me.relationFK_TRN_DTO_MST_WAREHOUSE = New Global.System.Data.DataRelation("FK_TRN_DTO_MST_WAREHOUSE", New Global.System.Data.DataColumn() {Me.tableMST_WAREHOUSE.WHNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_DTO.WHNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_DTO_MST_WAREHOUSE)
    End Sub
    
    ''' <summary>
    ''' A designer looks for a method named ShouldSerialize followed by the property name. Returning
    ''' false keeps the TRN_DTO property out of designer-written code, since the schema rebuilds the
    ''' table anyway.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_DTO() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The same designer rule applies to TRN_DTOD. Its contents are never persisted through the
    ''' property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_DTOD() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The same designer rule applies to TRN_DTOWH.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_DTOWH() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The same designer rule applies to MST_WAREHOUSE.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_WAREHOUSE() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The same designer rule applies to MST_ITEMS.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ITEMS() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The same designer rule applies to MST_ITMGRP.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ITMGRP() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The same designer rule applies to CheckDTOExists, the last of the seven tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCheckDTOExists() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps the cached fields consistent with Tables and Relations after a removal. Every
    ''' construction path attaches it only after its own schema building is finished.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter. Adds happen through code that binds fields itself, while a removal
        ' leaves a field pointing at an object no longer in the dataset.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' InitVars looks tables and relations up again by name, so the field for a removed one
            ' becomes Nothing.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named in the class's XmlSchemaProviderAttribute, so XmlSerializer and schema exporters call
    ''' it to describe this type. It adds the full dataset schema to the caller's set and returns a
    ''' small wrapper type that points into it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance is built only to produce the schema.
        Dim ds As CSPOSDTODataset = New CSPOSDTODataset()
        ' The complex type built here holds only a sequence with one any element. All element and
        ' column definitions live in the schema that is added to xs.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The full dataset schema is added to the caller's set. The returned type only refers to
        ' it through an any element.
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The any element is limited to the dataset's namespace, so it matches only this dataset's
        ' XML.
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        ' The document total is the sum of TOTAL_PRICE over the TRN_DTOD rows reached through the
        ' relation named FK_TRN_DTOD_TRN_DTO. That relation must already be in Relations when this
        ' runs, and renaming the relation breaks the expression. Example: lines of 37.50 and 10.00
        ' give a document total of 47.50.
        Me.TRN_DTO.TOTAL_PRICEColumn.Expression = "SUM(CHILD(FK_TRN_DTOD_TRN_DTO).TOTAL_PRICE)"
        ' The line total is QTY times UNIT_PRICE. QTY is Integer and the result is stored as
        ' Decimal, for example 3 × 12.50 = 37.50. Nothing here keeps QTY or UNIT_PRICE positive,
        ' so -2 × 5.00 = -10.00 lowers the document total.
        Me.TRN_DTOD.TOTAL_PRICEColumn.Expression = "QTY * UNIT_PRICE"
    End Sub
    
    ''' <summary>
    ''' Handler signature for the typed TRN_DTO row events. The sender is the table raising them,
    ''' and the argument carries the row already typed.
    ''' </summary>
    Public Delegate Sub TRN_DTORowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_DTORowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for TRN_DTOD row events, used by the four line events of
    ''' TRN_DTODDataTable.
    ''' </summary>
    Public Delegate Sub TRN_DTODRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_DTODRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for TRN_DTOWH row events.
    ''' </summary>
    Public Delegate Sub TRN_DTOWHRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_DTOWHRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for warehouse row events.
    ''' </summary>
    Public Delegate Sub MST_WAREHOUSERowChangeEventHandler(ByVal sender As Object, ByVal e As MST_WAREHOUSERowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for item row events.
    ''' </summary>
    Public Delegate Sub MST_ITEMSRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ITEMSRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for group row events.
    ''' </summary>
    Public Delegate Sub MST_ITMGRPRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ITMGRPRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for CheckDTOExists row events, the last of the seven delegates.
    ''' </summary>
    Public Delegate Sub CheckDTOExistsRowChangeEventHandler(ByVal sender As Object, ByVal e As CheckDTOExistsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TRN_DTODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are set in two ways: directly in InitClass when the table is built,
        ''' and by name in InitVars after cloning, binary deserialization or a Merge that created
        ''' the columns.
        ''' </summary>
        Private columnDTONO As Global.System.Data.DataColumn
        
        Private columnTRAN_CODE As Global.System.Data.DataColumn
        
        Private columnACC_YEAR As Global.System.Data.DataColumn
        
        Private columnACC_MONTH As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TRAN_DATE is a required Date column. Whatever time part a caller stores is kept with it.
        ''' </summary>
        Private columnTRAN_DATE As Global.System.Data.DataColumn
        
        Private columnMEMO As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DTO_AMT is a required stored amount, written by callers and never computed here.
        ''' </summary>
        Private columnDTO_AMT As Global.System.Data.DataColumn
        
        Private columnWHNO As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TOTAL_PRICE is created as an ordinary Decimal column. It only behaves as a sum once an
        ''' expression is attached.
        ''' </summary>
        Private columnTOTAL_PRICE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Public constructor used by CreateInstance and by any caller that wants a standalone
        ''' header table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' A table created on its own gets no total expression, because the relation it sums
            ' through exists only inside a CSPOSDTODataset. Its TOTAL_PRICE stays DBNull unless
            ' data is loaded into it.
            Me.New(false)
        End Sub
        
        ''' <summary>
        ''' Builds the columns inside an init block and optionally attaches the sum expression. The
        ''' dataset passes false and sets the expression itself once the relation exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            ' The fixed name TRN_DTO is what InitVars, the XML element names and the staging
            ' lookups by name all depend on.
            Me.TableName = "TRN_DTO"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor used by the XML paths. It copies table-level settings from an untyped
        ''' staging table but no columns, constraints or rows, which Merge supplies afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet must not be Nothing, since it is read here. Settings are copied only
            ' when they differ from the dataset's, so the new table keeps inheriting them
            ' otherwise.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied unconditionally, unlike the three settings above, which are copied
            ' only when they differ from the dataset's.
            Me.Prefix = table.Prefix
            ' MinimumCapacity is carried over so the typed table reserves the same initial row
            ' space.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization constructor, reached when the table is restored as part of a
        ''' binary-serialized dataset or on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns and rows, and InitVars then binds the typed fields to them
            ' by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached fields. They reflect the last InitClass or
        ''' InitVars and are Nothing if the column was absent when InitVars ran. The dataset's
        ''' relations and expressions reach columns through them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DTONOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTONO
            End Get
        End Property
        
        ''' <summary>
        ''' TRAN_CODE column accessor. The column holds a required string of at most 15 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAN_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAN_CODE
            End Get
        End Property
        
        ''' <summary>
        ''' ACC_YEAR column accessor. The column is a required integer with no range rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_YEAR
            End Get
        End Property
        
        ''' <summary>
        ''' ACC_MONTH column accessor. No check here keeps the value between 1 and 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_MONTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_MONTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAN_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAN_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MEMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DTO_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTO_AMT
            End Get
        End Property
        
        ''' <summary>
        ''' WHNO is the child column of FK_TRN_DTO_MST_WAREHOUSE, through which MST_WAREHOUSERow on
        ''' a header is resolved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWHNO
            End Get
        End Property
        
        ''' <summary>
        ''' The dataset attaches the sum expression to the column returned here. If the field were
        ''' Nothing at that moment, InitExpressions could not set it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_PRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The count includes rows marked Deleted until AcceptChanges. Item(index) can
                ' return such a row, and reading its values raises
                ' DeletedRowInaccessibleException.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows in table order. Position 0 is the first row held, which is not
        ''' necessarily the lowest DTONO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_DTORow
            Get
                ' Index must lie in 0 to Count - 1, or the Rows collection throws.
                Return CType(Me.Rows(index),TRN_DTORow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base RowChanging event, with the row already cast to
        ''' TRN_DTORow and the pending action attached.
        ''' </summary>
        Public Event TRN_DTORowChanging As TRN_DTORowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged once the change has been applied, after any plain RowChanged
        ''' handlers.
        ''' </summary>
        Public Event TRN_DTORowChanged As TRN_DTORowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row is marked Deleted, while its values can still
        ''' be read.
        ''' </summary>
        Public Event TRN_DTORowDeleting As TRN_DTORowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after Delete. Reading the row's current values at that point
        ''' raises DeletedRowInaccessibleException.
        ''' </summary>
        Public Event TRN_DTORowDeleted As TRN_DTORowChangeEventHandler
        
        ''' <summary>
        ''' This overload accepts a row that the caller has already built with NewTRN_DTORow and
        ''' filled field by field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_DTORow(ByVal row As TRN_DTORow)
            ' The row must come from NewTRN_DTORow on this table and must not be in a table
            ' already. Null and uniqueness rules are checked here.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a header in one call from individual values. The warehouse argument
        ''' supplies WHNO. The added row is returned so callers can attach lines or TRN_DTOWH rows
        ''' to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_DTORow(ByVal DTONO As Integer, ByVal TRAN_CODE As String, ByVal ACC_YEAR As Integer, ByVal ACC_MONTH As Integer, ByVal TRAN_DATE As Date, ByVal MEMO As String, ByVal DTO_AMT As Decimal, ByVal parentMST_WAREHOUSERowByFK_TRN_DTO_MST_WAREHOUSE As MST_WAREHOUSERow, ByVal TOTAL_PRICE As Decimal) As TRN_DTORow
            Dim rowTRN_DTORow As TRN_DTORow = CType(Me.NewRow,TRN_DTORow)
            ' Values are placed by position, so this array must follow the column order set in
            ' InitClass. The warehouse argument supplies its column 0, WHNO. Passing Nothing
            ' raises NullReferenceException, and reordering MST_WAREHOUSE columns would put the
            ' wrong value here.
            rowTRN_DTORow.ItemArray = New Object() {DTONO, TRAN_CODE, ACC_YEAR, ACC_MONTH, TRAN_DATE, MEMO, DTO_AMT, parentMST_WAREHOUSERowByFK_TRN_DTO_MST_WAREHOUSE(0), TOTAL_PRICE}
            ' If a key, null or length rule fails here, Rows.Add throws and the row is not added,
            ' so the Return below is reached only on success.
            Me.Rows.Add(rowTRN_DTORow)
            Return rowTRN_DTORow
        End Function
        
        ''' <summary>
        ''' Typed wrapper over Rows.Find using the single-column key. For example, FindByDTONO(7)
        ''' returns the header whose DTONO is 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDTONO(ByVal DTONO As Integer) As TRN_DTORow
            ' Returns Nothing when no header has this DTONO. The lookup relies on the primary key
            ' set in InitClass.
            Return CType(Me.Rows.Find(New Object() {DTONO}),TRN_DTORow)
        End Function
        
        ''' <summary>
        ''' Lets For Each iterate the table. Items come back as Object, so the loop variable needs a
        ''' cast to TRN_DTORow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the Rows collection directly. Adding or removing rows during the loop
            ' makes the enumerator throw.
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Returns an empty table with the same columns and constraints but no rows, typed as
        ''' TRN_DTODataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_DTODataTable = CType(MyBase.Clone,TRN_DTODataTable)
            ' The base copy has columns but unbound fields, so InitVars binds them before use.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base uses this to make copies of the right typed class.
            Return New TRN_DTODataTable
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name. It must run whenever the column objects under the
        ''' table change, or the typed accessors keep pointing at old columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' A name missing from the table leaves the matching field Nothing, and its column
            ' property then returns Nothing.
            Me.columnDTONO = MyBase.Columns("DTONO")
            ' The remaining eight columns are looked up the same way. A renamed column leaves its
            ' field Nothing rather than raising an error here.
            Me.columnTRAN_CODE = MyBase.Columns("TRAN_CODE")
            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")
            Me.columnACC_MONTH = MyBase.Columns("ACC_MONTH")
            Me.columnTRAN_DATE = MyBase.Columns("TRAN_DATE")
            Me.columnMEMO = MyBase.Columns("MEMO")
            Me.columnDTO_AMT = MyBase.Columns("DTO_AMT")
            Me.columnWHNO = MyBase.Columns("WHNO")
            Me.columnTOTAL_PRICE = MyBase.Columns("TOTAL_PRICE")
        End Sub
        
        ''' <summary>
        ''' Defines the nine header columns in the order that AddTRN_DTORow's ItemArray relies on,
        ''' then the key and the per-column rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' DTONO is an Integer element column and becomes the primary key below. Passing
            ' Nothing as the expression leaves the column plain.
            Me.columnDTONO = New Global.System.Data.DataColumn("DTONO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTONO)
            ' TRAN_CODE is a String element column. Its limit and null rule are set further down.
            Me.columnTRAN_CODE = New Global.System.Data.DataColumn("TRAN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAN_CODE)
            ' ACC_YEAR and ACC_MONTH are plain integers. With no range check, a month of 13 or a
            ' year of 0 is accepted.
            Me.columnACC_YEAR = New Global.System.Data.DataColumn("ACC_YEAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_YEAR)
            Me.columnACC_MONTH = New Global.System.Data.DataColumn("ACC_MONTH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_MONTH)
            ' TRAN_DATE is typed Date, so assigning a string that does not parse as a date raises
            ' an exception on assignment.
            Me.columnTRAN_DATE = New Global.System.Data.DataColumn("TRAN_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAN_DATE)
            Me.columnMEMO = New Global.System.Data.DataColumn("MEMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMO)
            ' DTO_AMT is a Decimal, which keeps amounts exact. For example, 0.10 + 0.20 stays
            ' 0.30.
            Me.columnDTO_AMT = New Global.System.Data.DataColumn("DTO_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTO_AMT)
            ' WHNO is an Integer, matching MST_WAREHOUSE.WHNO so the relation in the dataset can
            ' be built.
            Me.columnWHNO = New Global.System.Data.DataColumn("WHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWHNO)
            ' TOTAL_PRICE starts as a plain Decimal. It becomes computed only when an expression
            ' is set, and read-only through the rule below.
            Me.columnTOTAL_PRICE = New Global.System.Data.DataColumn("TOTAL_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_PRICE)
            ' isPrimaryKey true makes DTONO the primary key, which Rows.Find needs. While
            ' EnforceConstraints is on, a second row with the same DTONO raises
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDTONO}, true))
            ' States explicitly the no-null rule that the primary key on DTONO also imposes.
            Me.columnDTONO.AllowDBNull = false
            Me.columnDTONO.Unique = true
            ' TRAN_CODE is required as well as length-limited. An empty string is allowed, DBNull
            ' is not.
            Me.columnTRAN_CODE.AllowDBNull = false
            ' MaxLength is checked on assignment. A TRAN_CODE of 15 characters fits, while 16
            ' raises ArgumentException.
            Me.columnTRAN_CODE.MaxLength = 15
            ' ACC_YEAR, ACC_MONTH, TRAN_DATE, DTO_AMT and WHNO are all required. A row missing any
            ' of them is refused with NoNullAllowedException when added.
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnACC_MONTH.AllowDBNull = false
            Me.columnTRAN_DATE.AllowDBNull = false
            ' MEMO may be DBNull but is capped at 150 characters when set.
            Me.columnMEMO.MaxLength = 150
            Me.columnDTO_AMT.AllowDBNull = false
            Me.columnWHNO.AllowDBNull = false
            ' ReadOnly stops callers from writing a value that the sum would replace. Once the
            ' expression is attached, the column cannot be written at all.
            Me.columnTOTAL_PRICE.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Factory for a detached header. The caller fills it and then passes it to AddTRN_DTORow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_DTORow() As TRN_DTORow
            ' The new row is detached and its fields are DBNull until set. Reading DTONO before
            ' assigning raises InvalidCastException rather than StrongTypingException.
            Return CType(Me.NewRow,TRN_DTORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table makes is a TRN_DTORow, whether created by NewRow, a load or a
            ' merge. The CType casts in the accessors and events rely on this.
            Return New TRN_DTORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Row arrays such as those from GetChildRows are created with this type, so casting
            ' them to TRN_DTORow() succeeds.
            Return GetType(TRN_DTORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            ' This expression names a relation that only the dataset defines. The dataset sets the
            ' same expression itself in its own InitExpressions.
            Me.TOTAL_PRICEColumn.Expression = "SUM(CHILD(FK_TRN_DTOD_TRN_DTO).TOTAL_PRICE)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first, so the plain RowChanged handlers see the change before the
            ' typed ones.
            MyBase.OnRowChanged(e)
            ' When no handler is attached, RaiseEvent does nothing, so the typed event costs only
            ' the wrapper allocation.
            RaiseEvent TRN_DTORowChanged(Me, New TRN_DTORowChangeEvent(CType(e.Row,TRN_DTORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' A handler that throws during RowChanging aborts the change, and the row keeps its
            ' earlier values.
            MyBase.OnRowChanging(e)
            ' The cast to TRN_DTORow holds because NewRowFromBuilder gives every row of this table
            ' that type.
            RaiseEvent TRN_DTORowChanging(Me, New TRN_DTORowChangeEvent(CType(e.Row,TRN_DTORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' For deletions too, the base handlers run before the typed ones.
            MyBase.OnRowDeleted(e)
            RaiseEvent TRN_DTORowDeleted(Me, New TRN_DTORowChangeEvent(CType(e.Row,TRN_DTORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' A handler that throws during RowDeleting stops the deletion.
            MyBase.OnRowDeleting(e)
            RaiseEvent TRN_DTORowDeleting(Me, New TRN_DTORowChangeEvent(CType(e.Row,TRN_DTORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_DTORow(ByVal row As TRN_DTORow)
            ' Remove takes the row out at once without leaving it in the Deleted state. A later
            ' adapter update therefore sends no delete; use the row's Delete for that.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for this table type. It registers the dataset's full schema with xs and
        ''' returns a type whose content is any number of XML Schema elements followed by one
        ''' diffgram element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The wrapper type built here carries no column definitions of its own. Those come
            ' from the schema added to xs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset supplies the schema, so this works without an existing instance.
            Dim ds As CSPOSDTODataset = New CSPOSDTODataset()
            ' Each call builds a whole dataset, so asking for this one table's schema costs as
            ' much as asking for the dataset's.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first any element admits XML Schema definitions, which lets an inline schema
            ' precede the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first any element allows zero or more XML Schema elements; Decimal.MaxValue
            ' stands for unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates content only where a matching definition is known, and lets
            ' the rest through.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The diffgram namespace marks the element that holds the row data together with each
            ' row's change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second any element requires exactly one diffgram element, which carries the
            ' rows.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' The fixed namespace attribute ties the table content to the dataset's namespace.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' The fixed tableTypeName attribute records which typed table class the content
            ' belongs to.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TRN_DTODataTable"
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
    Public Class TRN_DTODDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The nine line column fields are bound the same two ways as in the header table: in
        ''' InitClass, or by name in InitVars.
        ''' </summary>
        Private columnDTODNO As Global.System.Data.DataColumn
        
        Private columnDTONO As Global.System.Data.DataColumn
        
        Private columnITEM_NO As Global.System.Data.DataColumn
        
        Private columnITEM_CODE As Global.System.Data.DataColumn
        
        Private columnQTY As Global.System.Data.DataColumn
        
        Private columnUNIT_PRICE As Global.System.Data.DataColumn
        
        Private columnSTD_COST As Global.System.Data.DataColumn
        
        Private columnITEM_NAME As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The line's TOTAL_PRICE inside the dataset is the product of QTY and UNIT_PRICE. It is
        ''' also the value the header sums.
        ''' </summary>
        Private columnTOTAL_PRICE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' Expressions are off here as well. Only the dataset attaches QTY * UNIT_PRICE, so a
            ' standalone line table has no computed total.
            Me.New(false)
        End Sub
        
        ''' <summary>
        ''' Follows the header table's construction pattern. Here the optional expression uses only
        ''' this table's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_DTOD"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Settings-only copy constructor used by the deserialization and XML paths. Columns and
        ''' rows arrive later through Merge.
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
        
        ''' <summary>
        ''' DTODNO is the line's own key, independent of the document it belongs to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DTODNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTODNO
            End Get
        End Property
        
        ''' <summary>
        ''' DTONO is the child column of FK_TRN_DTOD_TRN_DTO, so it decides which header's sum a
        ''' line counts toward.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DTONOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTONO
            End Get
        End Property
        
        ''' <summary>
        ''' ITEM_NO is stored on the line as a plain number, with no relation to MST_ITEMS.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_CODE
            End Get
        End Property
        
        ''' <summary>
        ''' QTY is the integer operand of the line total expression.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY
            End Get
        End Property
        
        ''' <summary>
        ''' UNIT_PRICE is the Decimal operand of the line total expression.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNIT_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_PRICE
            End Get
        End Property
        
        ''' <summary>
        ''' STD_COST is stored per line and takes no part in either the line total or the header
        ''' total.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STD_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTD_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NAME
            End Get
        End Property
        
        ''' <summary>
        ''' The dataset attaches QTY * UNIT_PRICE to the column this accessor returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_PRICE
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every line in the table across all documents. To get one document's lines, call
        ''' GetTRN_DTODRows on its header.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes by position, not by DTODNO. FindByDTODNO is the lookup by key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_DTODRow
            Get
                Return CType(Me.Rows(index),TRN_DTODRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These are the same four typed events as on the header table, carrying a TRN_DTODRow.
        ''' </summary>
        Public Event TRN_DTODRowChanging As TRN_DTODRowChangeEventHandler
        
        Public Event TRN_DTODRowChanged As TRN_DTODRowChangeEventHandler
        
        Public Event TRN_DTODRowDeleting As TRN_DTODRowChangeEventHandler
        
        Public Event TRN_DTODRowDeleted As TRN_DTODRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a line built with NewTRN_DTODRow. Once it is in the table, its total is part of its
        ''' header's sum.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_DTODRow(ByVal row As TRN_DTODRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a line from values and a parent header. For example, a line with QTY 3
        ''' and UNIT_PRICE 12.50 under header 7 raises header 7's TOTAL_PRICE by 37.50 once it is
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_DTODRow(ByVal DTODNO As Integer, ByVal parentTRN_DTORowByFK_TRN_DTOD_TRN_DTO As TRN_DTORow, ByVal ITEM_NO As Integer, ByVal ITEM_CODE As String, ByVal QTY As Integer, ByVal UNIT_PRICE As Decimal, ByVal STD_COST As Decimal, ByVal ITEM_NAME As String, ByVal TOTAL_PRICE As Decimal) As TRN_DTODRow
            Dim rowTRN_DTODRow As TRN_DTODRow = CType(Me.NewRow,TRN_DTODRow)
            ' The parent header supplies its column 0, which is DTONO. A Nothing parent raises
            ' NullReferenceException before the row is added.
            rowTRN_DTODRow.ItemArray = New Object() {DTODNO, parentTRN_DTORowByFK_TRN_DTOD_TRN_DTO(0), ITEM_NO, ITEM_CODE, QTY, UNIT_PRICE, STD_COST, ITEM_NAME, TOTAL_PRICE}
            ' A duplicate DTODNO or a missing required value makes Rows.Add throw, and the table
            ' is left without the new line.
            Me.Rows.Add(rowTRN_DTODRow)
            Return rowTRN_DTODRow
        End Function
        
        ''' <summary>
        ''' Finds a line by its own number, not by document number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDTODNO(ByVal DTODNO As Integer) As TRN_DTODRow
            ' Returns Nothing when no line has this DTODNO.
            Return CType(Me.Rows.Find(New Object() {DTODNO}),TRN_DTODRow)
        End Function
        
        ''' <summary>
        ''' For Each walks every line of every document in table order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Returns a copy with the line table's structure only. InitVars then rebinds the fields to
        ''' the copy's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_DTODDataTable = CType(MyBase.Clone,TRN_DTODDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_DTODDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the nine line column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDTODNO = MyBase.Columns("DTODNO")
            Me.columnDTONO = MyBase.Columns("DTONO")
            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")
            Me.columnITEM_CODE = MyBase.Columns("ITEM_CODE")
            Me.columnQTY = MyBase.Columns("QTY")
            Me.columnUNIT_PRICE = MyBase.Columns("UNIT_PRICE")
            Me.columnSTD_COST = MyBase.Columns("STD_COST")
            Me.columnITEM_NAME = MyBase.Columns("ITEM_NAME")
            Me.columnTOTAL_PRICE = MyBase.Columns("TOTAL_PRICE")
        End Sub
        
        ''' <summary>
        ''' Defines the line columns in ItemArray order, with DTONO in second position, then the key
        ''' and rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' DTODNO is an Integer and becomes the primary key below.
            Me.columnDTODNO = New Global.System.Data.DataColumn("DTODNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTODNO)
            Me.columnDTONO = New Global.System.Data.DataColumn("DTONO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTONO)
            Me.columnITEM_NO = New Global.System.Data.DataColumn("ITEM_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NO)
            Me.columnITEM_CODE = New Global.System.Data.DataColumn("ITEM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_CODE)
            ' QTY is an Integer while UNIT_PRICE is a Decimal, which is why the line total column
            ' is Decimal.
            Me.columnQTY = New Global.System.Data.DataColumn("QTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY)
            Me.columnUNIT_PRICE = New Global.System.Data.DataColumn("UNIT_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_PRICE)
            Me.columnSTD_COST = New Global.System.Data.DataColumn("STD_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTD_COST)
            Me.columnITEM_NAME = New Global.System.Data.DataColumn("ITEM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NAME)
            Me.columnTOTAL_PRICE = New Global.System.Data.DataColumn("TOTAL_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_PRICE)
            ' DTODNO alone is the key. Two lines of the same document with the same item are
            ' allowed as long as their DTODNO values differ.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDTODNO}, true))
            Me.columnDTODNO.AllowDBNull = false
            Me.columnDTODNO.Unique = true
            ' Every line must carry a DTONO, though no constraint checks that the header exists.
            Me.columnDTONO.AllowDBNull = false
            ' ITEM_NO, ITEM_CODE, QTY, UNIT_PRICE and STD_COST are all required, so a line cannot
            ' be added until each one is set.
            Me.columnITEM_NO.AllowDBNull = false
            Me.columnITEM_CODE.AllowDBNull = false
            ' This limit matches MST_ITEMS.ITEM_CODE, so a code copied from an item always fits.
            Me.columnITEM_CODE.MaxLength = 15
            Me.columnQTY.AllowDBNull = false
            Me.columnUNIT_PRICE.AllowDBNull = false
            Me.columnSTD_COST.AllowDBNull = false
            ' ITEM_NAME has the same 50-character limit as MST_ITEMS.ITEM_NAME, and may be DBNull.
            Me.columnITEM_NAME.MaxLength = 50
            ' The line total is read-only for the same reason: its value comes only from QTY *
            ' UNIT_PRICE.
            Me.columnTOTAL_PRICE.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_DTODRow() As TRN_DTODRow
            ' The new row is detached with all fields DBNull. Non-nullable columns must be set
            ' before AddTRN_DTODRow, or NoNullAllowedException is raised.
            Return CType(Me.NewRow,TRN_DTODRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_DTODRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_DTODRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            ' This expression uses only this table's own columns. It runs only when the table is
            ' built with initExpressions true.
            Me.TOTAL_PRICEColumn.Expression = "QTY * UNIT_PRICE"
        End Sub
        
        ''' <summary>
        ''' The line events follow the same order as the header's: the base event first, then the
        ''' typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TRN_DTODRowChanged(Me, New TRN_DTODRowChangeEvent(CType(e.Row,TRN_DTODRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TRN_DTODRowChanging(Me, New TRN_DTODRowChangeEvent(CType(e.Row,TRN_DTODRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TRN_DTODRowDeleted(Me, New TRN_DTODRowChangeEvent(CType(e.Row,TRN_DTODRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TRN_DTODRowDeleting(Me, New TRN_DTODRowChangeEvent(CType(e.Row,TRN_DTODRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_DTODRow(ByVal row As TRN_DTODRow)
            ' Removing a line drops it from its header's sum immediately.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema provider shape as the header table, with this class's name in tableTypeName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSPOSDTODataset = New CSPOSDTODataset()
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
            attribute2.FixedValue = "TRN_DTODDataTable"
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
    Public Class TRN_DTOWHDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Three integer column fields: the row's own key, the document number and the warehouse
        ''' number.
        ''' </summary>
        Private columnDTOWHNO As Global.System.Data.DataColumn
        
        Private columnDTONO As Global.System.Data.DataColumn
        
        Private columnWHNO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' This table has no computed column, so it takes no expressions flag.
            MyBase.New
            Me.TableName = "TRN_DTOWH"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Settings-only copy, filled in by Merge afterwards.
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
        
        ''' <summary>
        ''' DTOWHNO is the key column and the only one that must be unique.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DTOWHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTOWHNO
            End Get
        End Property
        
        ''' <summary>
        ''' DTONO is the child column of FK_TRN_DTOWH_TRN_DTO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DTONOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTONO
            End Get
        End Property
        
        ''' <summary>
        ''' WHNO is the child column of MST_WAREHOUSE_TRN_DTOWH.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWHNO
            End Get
        End Property
        
        ''' <summary>
        ''' Counts rows for all documents together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_DTOWHRow
            Get
                Return CType(Me.Rows(index),TRN_DTOWHRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events for TRN_DTOWH rows. They are raised in the same order as those of the other
        ''' tables.
        ''' </summary>
        Public Event TRN_DTOWHRowChanging As TRN_DTOWHRowChangeEventHandler
        
        Public Event TRN_DTOWHRowChanged As TRN_DTOWHRowChangeEventHandler
        
        Public Event TRN_DTOWHRowDeleting As TRN_DTOWHRowChangeEventHandler
        
        Public Event TRN_DTOWHRowDeleted As TRN_DTOWHRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_DTOWHRow(ByVal row As TRN_DTOWHRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from a key and two parent rows and takes DTONO and WHNO from them. For
        ''' example, header 7 and warehouse 3 give a row with DTONO 7 and WHNO 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_DTOWHRow(ByVal DTOWHNO As Integer, ByVal parentTRN_DTORowByFK_TRN_DTOWH_TRN_DTO As TRN_DTORow, ByVal parentMST_WAREHOUSERowByMST_WAREHOUSE_TRN_DTOWH As MST_WAREHOUSERow) As TRN_DTOWHRow
            Dim rowTRN_DTOWHRow As TRN_DTOWHRow = CType(Me.NewRow,TRN_DTOWHRow)
            ' Column 0 of the header is DTONO and column 0 of the warehouse is WHNO, so both
            ' parents are required. Nothing for either raises NullReferenceException.
            rowTRN_DTOWHRow.ItemArray = New Object() {DTOWHNO, parentTRN_DTORowByFK_TRN_DTOWH_TRN_DTO(0), parentMST_WAREHOUSERowByMST_WAREHOUSE_TRN_DTOWH(0)}
            ' A duplicate DTOWHNO raises ConstraintException here, and the row is not added.
            Me.Rows.Add(rowTRN_DTOWHRow)
            Return rowTRN_DTOWHRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDTOWHNO(ByVal DTOWHNO As Integer) As TRN_DTOWHRow
            ' Returns Nothing when no row has this DTOWHNO.
            Return CType(Me.Rows.Find(New Object() {DTOWHNO}),TRN_DTOWHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_DTOWHDataTable = CType(MyBase.Clone,TRN_DTOWHDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_DTOWHDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the three column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDTOWHNO = MyBase.Columns("DTOWHNO")
            Me.columnDTONO = MyBase.Columns("DTONO")
            Me.columnWHNO = MyBase.Columns("WHNO")
        End Sub
        
        ''' <summary>
        ''' Defines three Integer columns and makes DTOWHNO the key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDTOWHNO = New Global.System.Data.DataColumn("DTOWHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTOWHNO)
            Me.columnDTONO = New Global.System.Data.DataColumn("DTONO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTONO)
            Me.columnWHNO = New Global.System.Data.DataColumn("WHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWHNO)
            ' DTOWHNO alone is the key. The same DTONO and WHNO pair may appear in more than one
            ' row.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDTOWHNO}, true))
            Me.columnDTOWHNO.AllowDBNull = false
            Me.columnDTOWHNO.Unique = true
            Me.columnDTONO.AllowDBNull = false
            ' Both DTONO and WHNO are required, so every TRN_DTOWH row names one document and one
            ' warehouse.
            Me.columnWHNO.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_DTOWHRow() As TRN_DTOWHRow
            ' Detached and empty. DTOWHNO, DTONO and WHNO must all be set before adding.
            Return CType(Me.NewRow,TRN_DTOWHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_DTOWHRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_DTOWHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TRN_DTOWHRowChanged(Me, New TRN_DTOWHRowChangeEvent(CType(e.Row,TRN_DTOWHRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TRN_DTOWHRowChanging(Me, New TRN_DTOWHRowChangeEvent(CType(e.Row,TRN_DTOWHRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TRN_DTOWHRowDeleted(Me, New TRN_DTOWHRowChangeEvent(CType(e.Row,TRN_DTOWHRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TRN_DTOWHRowDeleting(Me, New TRN_DTOWHRowChangeEvent(CType(e.Row,TRN_DTOWHRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_DTOWHRow(ByVal row As TRN_DTOWHRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema provider shape, with TRN_DTOWHDataTable in tableTypeName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSPOSDTODataset = New CSPOSDTODataset()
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
            attribute2.FixedValue = "TRN_DTOWHDataTable"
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
    Public Class MST_WAREHOUSEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Two column fields: the WHNO key and an optional name.
        ''' </summary>
        Private columnWHNO As Global.System.Data.DataColumn
        
        Private columnWH_NAME As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Plain constructor. The warehouse table has no computed columns, so it takes no
        ''' expressions flag.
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
        ''' Settings-only copy used by the XML paths.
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
        
        ''' <summary>
        ''' WHNO is the parent column of both warehouse relations.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWHNO
            End Get
        End Property
        
        ''' <summary>
        ''' WH_NAME is optional and at most 50 characters long.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WH_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_NAME
            End Get
        End Property
        
        ''' <summary>
        ''' Counts warehouses, including rows marked Deleted until AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_WAREHOUSERow
            Get
                Return CType(Me.Rows(index),MST_WAREHOUSERow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events for warehouse rows.
        ''' </summary>
        Public Event MST_WAREHOUSERowChanging As MST_WAREHOUSERowChangeEventHandler
        
        Public Event MST_WAREHOUSERowChanged As MST_WAREHOUSERowChangeEventHandler
        
        Public Event MST_WAREHOUSERowDeleting As MST_WAREHOUSERowChangeEventHandler
        
        Public Event MST_WAREHOUSERowDeleted As MST_WAREHOUSERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_WAREHOUSERow(ByVal row As MST_WAREHOUSERow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Adds a warehouse from its number and name. No parent relation applies, so unlike the
        ''' transaction Add methods this one takes only plain values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_WAREHOUSERow(ByVal WHNO As Integer, ByVal WH_NAME As String) As MST_WAREHOUSERow
            Dim rowMST_WAREHOUSERow As MST_WAREHOUSERow = CType(Me.NewRow,MST_WAREHOUSERow)
            rowMST_WAREHOUSERow.ItemArray = New Object() {WHNO, WH_NAME}
            Me.Rows.Add(rowMST_WAREHOUSERow)
            Return rowMST_WAREHOUSERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByWHNO(ByVal WHNO As Integer) As MST_WAREHOUSERow
            ' Returns Nothing when no warehouse has this number.
            Return CType(Me.Rows.Find(New Object() {WHNO}),MST_WAREHOUSERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_WAREHOUSEDataTable = CType(MyBase.Clone,MST_WAREHOUSEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_WAREHOUSEDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds WHNO and WH_NAME by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnWHNO = MyBase.Columns("WHNO")
            Me.columnWH_NAME = MyBase.Columns("WH_NAME")
        End Sub
        
        ''' <summary>
        ''' Two columns: the WHNO key and an optional WH_NAME.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWHNO = New Global.System.Data.DataColumn("WHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWHNO)
            Me.columnWH_NAME = New Global.System.Data.DataColumn("WH_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWH_NAME)
            ' WHNO is the key and cannot be DBNull. FindByWHNO depends on this constraint.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWHNO}, true))
            Me.columnWHNO.AllowDBNull = false
            Me.columnWHNO.Unique = true
            ' WH_NAME is capped at 50 characters. It may be DBNull, because its AllowDBNull is
            ' left at the default.
            Me.columnWH_NAME.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_WAREHOUSERow() As MST_WAREHOUSERow
            ' Detached and empty. WHNO must be set before adding.
            Return CType(Me.NewRow,MST_WAREHOUSERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_WAREHOUSERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_WAREHOUSERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MST_WAREHOUSERowChanged(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row,MST_WAREHOUSERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MST_WAREHOUSERowChanging(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row,MST_WAREHOUSERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MST_WAREHOUSERowDeleted(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row,MST_WAREHOUSERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MST_WAREHOUSERowDeleting(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row,MST_WAREHOUSERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removing a warehouse leaves in place the headers and TRN_DTOWH rows that name it,
        ''' because neither relation has a constraint. Their warehouse accessors then return
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_WAREHOUSERow(ByVal row As MST_WAREHOUSERow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema provider shape, with MST_WAREHOUSEDataTable in tableTypeName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSPOSDTODataset = New CSPOSDTODataset()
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
    Public Class MST_ITEMSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Eighteen column fields covering codes, names, prices, an active flag and five barcodes.
        ''' </summary>
        Private columnITEM_NO As Global.System.Data.DataColumn
        
        Private columnITEM_CODE As Global.System.Data.DataColumn
        
        Private columnITEM_NAME As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ITEM_TYPE_NO is a required integer with no relation to any table here.
        ''' </summary>
        Private columnITEM_TYPE_NO As Global.System.Data.DataColumn
        
        Private columnUNIT_PRICE As Global.System.Data.DataColumn
        
        Private columnSTD_COST As Global.System.Data.DataColumn
        
        Private columnCOLOR_CODE As Global.System.Data.DataColumn
        
        Private columnSIZE_CODE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ITMGRP_CODE is the child column of the group relation. Unlike the transaction link
        ''' columns, it may be DBNull.
        ''' </summary>
        Private columnITMGRP_CODE As Global.System.Data.DataColumn
        
        Private columnCOLOR_NAME As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ITMGRP_NAME is stored on the item itself, next to the group code.
        ''' </summary>
        Private columnSIZE_NAME As Global.System.Data.DataColumn
        
        Private columnITMGRP_NAME As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ISACTIVE is a required Boolean flag.
        ''' </summary>
        Private columnISACTIVE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BARCODE1 to BARCODE5 are five independent optional slots.
        ''' </summary>
        Private columnBARCODE1 As Global.System.Data.DataColumn
        
        Private columnBARCODE2 As Global.System.Data.DataColumn
        
        Private columnBARCODE3 As Global.System.Data.DataColumn
        
        Private columnBARCODE4 As Global.System.Data.DataColumn
        
        Private columnBARCODE5 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Plain constructor, since the item table has no computed columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_ITEMS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Settings-only copy used by the XML paths.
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
        
        ''' <summary>
        ''' ITEM_NO is the key column that FindByITEM_NO uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NO
            End Get
        End Property
        
        ''' <summary>
        ''' ITEM_CODE is required and at most 15 characters, but it is not unique.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_TYPE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_TYPE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNIT_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_PRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STD_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTD_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COLOR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLOR_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIZE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIZE_CODE
            End Get
        End Property
        
        ''' <summary>
        ''' ITMGRP_CODE is the column that the group relation matches against MST_ITMGRP.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITMGRP_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITMGRP_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COLOR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLOR_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIZE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIZE_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITMGRP_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITMGRP_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISACTIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISACTIVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BARCODE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BARCODE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BARCODE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BARCODE4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BARCODE5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE5
            End Get
        End Property
        
        ''' <summary>
        ''' Counts items, active and inactive alike. ISACTIVE does not filter anything here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_ITEMSRow
            Get
                Return CType(Me.Rows(index),MST_ITEMSRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events for item rows.
        ''' </summary>
        Public Event MST_ITEMSRowChanging As MST_ITEMSRowChangeEventHandler
        
        Public Event MST_ITEMSRowChanged As MST_ITEMSRowChangeEventHandler
        
        Public Event MST_ITEMSRowDeleting As MST_ITEMSRowChangeEventHandler
        
        Public Event MST_ITEMSRowDeleted As MST_ITEMSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_ITEMSRow(ByVal row As MST_ITEMSRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Adds a full item in one call. The arguments map in order onto the eighteen columns, with
        ''' the group row in ninth position supplying ITMGRP_CODE.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_ITEMSRow(ByVal ITEM_NO As Integer, ByVal ITEM_CODE As String, ByVal ITEM_NAME As String, ByVal ITEM_TYPE_NO As Integer, ByVal UNIT_PRICE As Decimal, ByVal STD_COST As Decimal, ByVal COLOR_CODE As String, ByVal SIZE_CODE As String, ByVal parentMST_ITMGRPRowByFK_MST_ITEMS_MST_ITMGRP As MST_ITMGRPRow, ByVal COLOR_NAME As String, ByVal SIZE_NAME As String, ByVal ITMGRP_NAME As String, ByVal ISACTIVE As Boolean, ByVal BARCODE1 As String, ByVal BARCODE2 As String, ByVal BARCODE3 As String, ByVal BARCODE4 As String, ByVal BARCODE5 As String) As MST_ITEMSRow
            Dim rowMST_ITEMSRow As MST_ITEMSRow = CType(Me.NewRow,MST_ITEMSRow)
            ' The group argument supplies its column 0, ITMGRP_CODE, and Nothing raises
            ' NullReferenceException. An item with no group must be built with NewMST_ITEMSRow and
            ' SetITMGRP_CODENull instead.
            rowMST_ITEMSRow.ItemArray = New Object() {ITEM_NO, ITEM_CODE, ITEM_NAME, ITEM_TYPE_NO, UNIT_PRICE, STD_COST, COLOR_CODE, SIZE_CODE, parentMST_ITMGRPRowByFK_MST_ITEMS_MST_ITMGRP(0), COLOR_NAME, SIZE_NAME, ITMGRP_NAME, ISACTIVE, BARCODE1, BARCODE2, BARCODE3, BARCODE4, BARCODE5}
            ' Length limits were already checked when ItemArray was assigned. Rows.Add adds the
            ' null and key checks, so a duplicate ITEM_NO fails here.
            Me.Rows.Add(rowMST_ITEMSRow)
            Return rowMST_ITEMSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByITEM_NO(ByVal ITEM_NO As Integer) As MST_ITEMSRow
            ' Returns Nothing when no item has this number.
            Return CType(Me.Rows.Find(New Object() {ITEM_NO}),MST_ITEMSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_ITEMSDataTable = CType(MyBase.Clone,MST_ITEMSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_ITEMSDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds all eighteen column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")
            Me.columnITEM_CODE = MyBase.Columns("ITEM_CODE")
            Me.columnITEM_NAME = MyBase.Columns("ITEM_NAME")
            Me.columnITEM_TYPE_NO = MyBase.Columns("ITEM_TYPE_NO")
            Me.columnUNIT_PRICE = MyBase.Columns("UNIT_PRICE")
            Me.columnSTD_COST = MyBase.Columns("STD_COST")
            Me.columnCOLOR_CODE = MyBase.Columns("COLOR_CODE")
            Me.columnSIZE_CODE = MyBase.Columns("SIZE_CODE")
            Me.columnITMGRP_CODE = MyBase.Columns("ITMGRP_CODE")
            Me.columnCOLOR_NAME = MyBase.Columns("COLOR_NAME")
            Me.columnSIZE_NAME = MyBase.Columns("SIZE_NAME")
            Me.columnITMGRP_NAME = MyBase.Columns("ITMGRP_NAME")
            Me.columnISACTIVE = MyBase.Columns("ISACTIVE")
            Me.columnBARCODE1 = MyBase.Columns("BARCODE1")
            Me.columnBARCODE2 = MyBase.Columns("BARCODE2")
            Me.columnBARCODE3 = MyBase.Columns("BARCODE3")
            Me.columnBARCODE4 = MyBase.Columns("BARCODE4")
            Me.columnBARCODE5 = MyBase.Columns("BARCODE5")
        End Sub
        
        ''' <summary>
        ''' Defines the eighteen item columns in ItemArray order, then the key and rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' ITEM_NO is an Integer and becomes the key below.
            Me.columnITEM_NO = New Global.System.Data.DataColumn("ITEM_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NO)
            Me.columnITEM_CODE = New Global.System.Data.DataColumn("ITEM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_CODE)
            Me.columnITEM_NAME = New Global.System.Data.DataColumn("ITEM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NAME)
            Me.columnITEM_TYPE_NO = New Global.System.Data.DataColumn("ITEM_TYPE_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_TYPE_NO)
            ' UNIT_PRICE and STD_COST are Decimals and are required further down.
            Me.columnUNIT_PRICE = New Global.System.Data.DataColumn("UNIT_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_PRICE)
            Me.columnSTD_COST = New Global.System.Data.DataColumn("STD_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTD_COST)
            Me.columnCOLOR_CODE = New Global.System.Data.DataColumn("COLOR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLOR_CODE)
            Me.columnSIZE_CODE = New Global.System.Data.DataColumn("SIZE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIZE_CODE)
            ' ITMGRP_CODE is a String, matching the group table's string key.
            Me.columnITMGRP_CODE = New Global.System.Data.DataColumn("ITMGRP_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITMGRP_CODE)
            Me.columnCOLOR_NAME = New Global.System.Data.DataColumn("COLOR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLOR_NAME)
            Me.columnSIZE_NAME = New Global.System.Data.DataColumn("SIZE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIZE_NAME)
            Me.columnITMGRP_NAME = New Global.System.Data.DataColumn("ITMGRP_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITMGRP_NAME)
            ' ISACTIVE is a required Boolean, so every item states explicitly whether it is
            ' active.
            Me.columnISACTIVE = New Global.System.Data.DataColumn("ISACTIVE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISACTIVE)
            Me.columnBARCODE1 = New Global.System.Data.DataColumn("BARCODE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARCODE1)
            Me.columnBARCODE2 = New Global.System.Data.DataColumn("BARCODE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARCODE2)
            Me.columnBARCODE3 = New Global.System.Data.DataColumn("BARCODE3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARCODE3)
            Me.columnBARCODE4 = New Global.System.Data.DataColumn("BARCODE4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARCODE4)
            Me.columnBARCODE5 = New Global.System.Data.DataColumn("BARCODE5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARCODE5)
            ' ITEM_NO is the key. ITEM_CODE has no uniqueness rule here, so two items may share a
            ' code.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnITEM_NO}, true))
            ' ITEM_NO is the only column with a uniqueness rule in this table.
            Me.columnITEM_NO.AllowDBNull = false
            Me.columnITEM_NO.Unique = true
            ' ITEM_CODE must be set, and it is limited to 15 characters on the next step.
            Me.columnITEM_CODE.AllowDBNull = false
            Me.columnITEM_CODE.MaxLength = 15
            ' ITEM_NAME may be DBNull and is capped at 50 characters.
            Me.columnITEM_NAME.MaxLength = 50
            ' ITEM_TYPE_NO, UNIT_PRICE and STD_COST are required.
            Me.columnITEM_TYPE_NO.AllowDBNull = false
            Me.columnUNIT_PRICE.AllowDBNull = false
            Me.columnSTD_COST.AllowDBNull = false
            ' Color, size and group codes are limited to 10 characters and their names to 20. A
            ' longer value raises ArgumentException when assigned.
            Me.columnCOLOR_CODE.MaxLength = 10
            Me.columnSIZE_CODE.MaxLength = 10
            ' This limit equals the MST_ITMGRP key length, so any group code fits.
            Me.columnITMGRP_CODE.MaxLength = 10
            ' Color, size and group names are each capped at 20 characters.
            Me.columnCOLOR_NAME.MaxLength = 20
            Me.columnSIZE_NAME.MaxLength = 20
            Me.columnITMGRP_NAME.MaxLength = 20
            ' ISACTIVE is required, so an item cannot be added with the flag unset.
            Me.columnISACTIVE.AllowDBNull = false
            ' Each of the five barcode slots is optional and capped at 20 characters. No
            ' uniqueness is enforced across items or slots.
            Me.columnBARCODE1.MaxLength = 20
            Me.columnBARCODE2.MaxLength = 20
            Me.columnBARCODE3.MaxLength = 20
            Me.columnBARCODE4.MaxLength = 20
            Me.columnBARCODE5.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_ITEMSRow() As MST_ITEMSRow
            ' Detached and empty. ITEM_NO, ITEM_CODE, ITEM_TYPE_NO, both prices and ISACTIVE must
            ' be set before adding.
            Return CType(Me.NewRow,MST_ITEMSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_ITEMSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_ITEMSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MST_ITEMSRowChanged(Me, New MST_ITEMSRowChangeEvent(CType(e.Row,MST_ITEMSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MST_ITEMSRowChanging(Me, New MST_ITEMSRowChangeEvent(CType(e.Row,MST_ITEMSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MST_ITEMSRowDeleted(Me, New MST_ITEMSRowChangeEvent(CType(e.Row,MST_ITEMSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MST_ITEMSRowDeleting(Me, New MST_ITEMSRowChangeEvent(CType(e.Row,MST_ITEMSRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removing an item does not touch lines that copied its ITEM_NO, since no relation joins
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_ITEMSRow(ByVal row As MST_ITEMSRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema provider shape, with MST_ITEMSDataTable in tableTypeName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSPOSDTODataset = New CSPOSDTODataset()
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
            attribute2.FixedValue = "MST_ITEMSDataTable"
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
    Public Class MST_ITMGRPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Two column fields: the string key and an optional name.
        ''' </summary>
        Private columnITMGRP_CODE As Global.System.Data.DataColumn
        
        Private columnITMGRP_NAME As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Plain constructor with no computed columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_ITMGRP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Settings-only copy used by the XML paths.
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
        
        ''' <summary>
        ''' ITMGRP_CODE is the key and the parent column of the item relation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITMGRP_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITMGRP_CODE
            End Get
        End Property
        
        ''' <summary>
        ''' ITMGRP_NAME is optional and at most 20 characters long.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITMGRP_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITMGRP_NAME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_ITMGRPRow
            Get
                Return CType(Me.Rows(index),MST_ITMGRPRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events for group rows.
        ''' </summary>
        Public Event MST_ITMGRPRowChanging As MST_ITMGRPRowChangeEventHandler
        
        Public Event MST_ITMGRPRowChanged As MST_ITMGRPRowChangeEventHandler
        
        Public Event MST_ITMGRPRowDeleting As MST_ITMGRPRowChangeEventHandler
        
        Public Event MST_ITMGRPRowDeleted As MST_ITMGRPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_ITMGRPRow(ByVal row As MST_ITMGRPRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Adds a group from its code and name. A code longer than 10 characters is refused before
        ''' the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_ITMGRPRow(ByVal ITMGRP_CODE As String, ByVal ITMGRP_NAME As String) As MST_ITMGRPRow
            Dim rowMST_ITMGRPRow As MST_ITMGRPRow = CType(Me.NewRow,MST_ITMGRPRow)
            rowMST_ITMGRPRow.ItemArray = New Object() {ITMGRP_CODE, ITMGRP_NAME}
            Me.Rows.Add(rowMST_ITMGRPRow)
            Return rowMST_ITMGRPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByITMGRP_CODE(ByVal ITMGRP_CODE As String) As MST_ITMGRPRow
            ' The match follows the table's CaseSensitive setting, so with the default, searching
            ' for "a1" finds the row keyed "A1". This returns Nothing when no group matches.
            Return CType(Me.Rows.Find(New Object() {ITMGRP_CODE}),MST_ITMGRPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_ITMGRPDataTable = CType(MyBase.Clone,MST_ITMGRPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_ITMGRPDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the two column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnITMGRP_CODE = MyBase.Columns("ITMGRP_CODE")
            Me.columnITMGRP_NAME = MyBase.Columns("ITMGRP_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnITMGRP_CODE = New Global.System.Data.DataColumn("ITMGRP_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITMGRP_CODE)
            Me.columnITMGRP_NAME = New Global.System.Data.DataColumn("ITMGRP_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITMGRP_NAME)
            ' The group code string is the primary key. Unless CaseSensitive is set, keys compare
            ' without regard to case, so "A1" and "a1" count as duplicates.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnITMGRP_CODE}, true))
            Me.columnITMGRP_CODE.AllowDBNull = false
            Me.columnITMGRP_CODE.Unique = true
            ' Group codes are capped at 10 characters, matching MST_ITEMS.ITMGRP_CODE.
            Me.columnITMGRP_CODE.MaxLength = 10
            ' The group name may be DBNull and is capped at 20 characters.
            Me.columnITMGRP_NAME.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_ITMGRPRow() As MST_ITMGRPRow
            ' Detached and empty. ITMGRP_CODE must be set before adding.
            Return CType(Me.NewRow,MST_ITMGRPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_ITMGRPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_ITMGRPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MST_ITMGRPRowChanged(Me, New MST_ITMGRPRowChangeEvent(CType(e.Row,MST_ITMGRPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MST_ITMGRPRowChanging(Me, New MST_ITMGRPRowChangeEvent(CType(e.Row,MST_ITMGRPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MST_ITMGRPRowDeleted(Me, New MST_ITMGRPRowChangeEvent(CType(e.Row,MST_ITMGRPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MST_ITMGRPRowDeleting(Me, New MST_ITMGRPRowChangeEvent(CType(e.Row,MST_ITMGRPRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removing a group leaves in place the items that carry its code. Their MST_ITMGRPRow then
        ''' returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_ITMGRPRow(ByVal row As MST_ITMGRPRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema provider shape, with MST_ITMGRPDataTable in tableTypeName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSPOSDTODataset = New CSPOSDTODataset()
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
            attribute2.FixedValue = "MST_ITMGRPDataTable"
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
    Public Class CheckDTOExistsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The only column field: a DTONO value.
        ''' </summary>
        Private columnDTONO As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Plain constructor. The table has one column and nothing computed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CheckDTOExists"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Settings-only copy used by the XML paths.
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
        
        ''' <summary>
        ''' DTONO is both the only column and the key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DTONOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTONO
            End Get
        End Property
        
        ''' <summary>
        ''' This count equals the number of distinct DTONO values held, since the key forbids
        ''' repeats.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CheckDTOExistsRow
            Get
                Return CType(Me.Rows(index),CheckDTOExistsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events for CheckDTOExists rows.
        ''' </summary>
        Public Event CheckDTOExistsRowChanging As CheckDTOExistsRowChangeEventHandler
        
        Public Event CheckDTOExistsRowChanged As CheckDTOExistsRowChangeEventHandler
        
        Public Event CheckDTOExistsRowDeleting As CheckDTOExistsRowChangeEventHandler
        
        Public Event CheckDTOExistsRowDeleted As CheckDTOExistsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCheckDTOExistsRow(ByVal row As CheckDTOExistsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Adds one number. A number already present raises ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCheckDTOExistsRow(ByVal DTONO As Integer) As CheckDTOExistsRow
            Dim rowCheckDTOExistsRow As CheckDTOExistsRow = CType(Me.NewRow,CheckDTOExistsRow)
            rowCheckDTOExistsRow.ItemArray = New Object() {DTONO}
            Me.Rows.Add(rowCheckDTOExistsRow)
            Return rowCheckDTOExistsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDTONO(ByVal DTONO As Integer) As CheckDTOExistsRow
            ' Returns Nothing when the number is absent.
            Return CType(Me.Rows.Find(New Object() {DTONO}),CheckDTOExistsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CheckDTOExistsDataTable = CType(MyBase.Clone,CheckDTOExistsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CheckDTOExistsDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the single column field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDTONO = MyBase.Columns("DTONO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDTONO = New Global.System.Data.DataColumn("DTONO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTONO)
            ' A lone unique DTONO column with no relation to TRN_DTO. Its rows neither require nor
            ' create a matching document row.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDTONO}, true))
            Me.columnDTONO.AllowDBNull = false
            Me.columnDTONO.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCheckDTOExistsRow() As CheckDTOExistsRow
            ' Detached and empty. DTONO must be set before adding.
            Return CType(Me.NewRow,CheckDTOExistsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CheckDTOExistsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CheckDTOExistsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CheckDTOExistsRowChanged(Me, New CheckDTOExistsRowChangeEvent(CType(e.Row,CheckDTOExistsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CheckDTOExistsRowChanging(Me, New CheckDTOExistsRowChangeEvent(CType(e.Row,CheckDTOExistsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CheckDTOExistsRowDeleted(Me, New CheckDTOExistsRowChangeEvent(CType(e.Row,CheckDTOExistsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CheckDTOExistsRowDeleting(Me, New CheckDTOExistsRowChangeEvent(CType(e.Row,CheckDTOExistsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCheckDTOExistsRow(ByVal row As CheckDTOExistsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema provider shape, with CheckDTOExistsDataTable in tableTypeName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSPOSDTODataset = New CSPOSDTODataset()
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
            attribute2.FixedValue = "CheckDTOExistsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_DTORow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference cached when the row is created. Every property reads its column
        ''' through it.
        ''' </summary>
        Private tableTRN_DTO As TRN_DTODataTable
        
        ''' <summary>
        ''' Friend constructor, reached through this table's NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Every accessor goes through this cached table reference, so the row must be created
            ' by its own typed table.
            Me.tableTRN_DTO = CType(Me.Table,TRN_DTODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTONO() As Integer
            Get
                ' A non-nullable column gets no DBNull guard. It can still hold DBNull on a
                ' detached row that was never filled.
                Return CType(Me(Me.tableTRN_DTO.DTONOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_DTO.DTONOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAN_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_DTO.TRAN_CODEColumn),String)
            End Get
            Set
                ' A value longer than 15 characters is refused with ArgumentException by the
                ' column's MaxLength.
                Me(Me.tableTRN_DTO.TRAN_CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ACC_YEAR is returned as stored. Any integer passes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Integer
            Get
                Return CType(Me(Me.tableTRN_DTO.ACC_YEARColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_DTO.ACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_MONTH() As Integer
            Get
                Return CType(Me(Me.tableTRN_DTO.ACC_MONTHColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_DTO.ACC_MONTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAN_DATE() As Date
            Get
                Return CType(Me(Me.tableTRN_DTO.TRAN_DATEColumn),Date)
            End Get
            Set
                ' The full Date, including any time part, is stored as given.
                Me(Me.tableTRN_DTO.TRAN_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MEMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_DTO.MEMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' MEMO may be DBNull, and the cast then fails. Check IsMEMONull before
                    ' reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMO' in table 'TRN_DTO' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value goes straight to the row. Use SetMEMONull to clear MEMO to DBNull.
                Me(Me.tableTRN_DTO.MEMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTO_AMT() As Decimal
            Get
                ' DTO_AMT is stored, not computed. Nothing in this dataset keeps it equal to
                ' TOTAL_PRICE.
                Return CType(Me(Me.tableTRN_DTO.DTO_AMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_DTO.DTO_AMTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Changing WHNO moves the header to another warehouse, which changes what MST_WAREHOUSERow
        ''' returns and which warehouse's GetTRN_DTORows lists it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WHNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_DTO.WHNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_DTO.WHNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_PRICE() As Decimal
            Get
                ' With no TRN_DTOD rows the sum is DBNull, and this getter then throws
                ' StrongTypingException. Call IsTOTAL_PRICENull first for a document that has no
                ' lines yet.
                Try 
                    Return CType(Me(Me.tableTRN_DTO.TOTAL_PRICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_PRICE' in table 'TRN_DTO' is DBNull.", e)
                End Try
            End Get
            Set
                ' TOTAL_PRICE is computed and read-only, so an assignment here raises
                ' ReadOnlyException. Change the line rows instead.
                Me(Me.tableTRN_DTO.TOTAL_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_WAREHOUSERow() As MST_WAREHOUSERow
            Get
                ' Returns Nothing when no warehouse row has this WHNO, since the relation carries
                ' no constraint.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_DTO_MST_WAREHOUSE")),MST_WAREHOUSERow)
            End Get
            Set
                ' Copies the warehouse's WHNO into this row. Passing Nothing sets WHNO to DBNull,
                ' which this column refuses.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_DTO_MST_WAREHOUSE"))
            End Set
        End Property
        
        ''' <summary>
        ''' True both for a MEMO that was never set and for one cleared with SetMEMONull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMEMONull() As Boolean
            Return Me.IsNull(Me.tableTRN_DTO.MEMOColumn)
        End Function
        
        ''' <summary>
        ''' Clears MEMO to DBNull, which the column allows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMEMONull()
            Me(Me.tableTRN_DTO.MEMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the computed total for DBNull without casting, so it never raises
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_PRICENull() As Boolean
            Return Me.IsNull(Me.tableTRN_DTO.TOTAL_PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_PRICENull()
            ' Writing DBNull into the computed, read-only column is refused in the same way as any
            ' other assignment.
            Me(Me.tableTRN_DTO.TOTAL_PRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_DTODRows() As TRN_DTODRow()
            ' Returns an empty array, not Nothing, when the document has no lines.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_DTOD_TRN_DTO")),TRN_DTODRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_DTOWHRows() As TRN_DTOWHRow()
            ' Returns an empty array when no TRN_DTOWH row carries this DTONO.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_DTOWH_TRN_DTO")),TRN_DTOWHRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_DTODRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached line table, set once when the row is created.
        ''' </summary>
        Private tableTRN_DTOD As TRN_DTODDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_DTOD = CType(Me.Table,TRN_DTODDataTable)
        End Sub
        
        ''' <summary>
        ''' DTODNO is the line's key. On an attached line, changing it to another line's number
        ''' raises ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTODNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_DTOD.DTODNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_DTOD.DTODNOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Changing DTONO moves the line to another header's sum. For example, moving a 37.50 line
        ''' from document 7 to document 8 lowers 7's total by 37.50 and raises 8's by the same
        ''' amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTONO() As Integer
            Get
                Return CType(Me(Me.tableTRN_DTOD.DTONOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_DTOD.DTONOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NO() As Integer
            Get
                ' ITEM_NO and ITEM_CODE are copied values, not links. No relation checks that they
                ' name an existing MST_ITEMS row or that they agree with each other.
                Return CType(Me(Me.tableTRN_DTOD.ITEM_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_DTOD.ITEM_NOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ITEM_CODE is at most 15 characters, the same limit as in the item master.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_DTOD.ITEM_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_DTOD.ITEM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY() As Integer
            Get
                ' Changing QTY recomputes this line's TOTAL_PRICE and, through the sum, the
                ' header's TOTAL_PRICE.
                Return CType(Me(Me.tableTRN_DTOD.QTYColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_DTOD.QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT_PRICE() As Decimal
            Get
                ' The line keeps its own price, with no relation to MST_ITEMS. Changing an item's
                ' master price leaves existing lines unchanged.
                Return CType(Me(Me.tableTRN_DTOD.UNIT_PRICEColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_DTOD.UNIT_PRICEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' STD_COST is stored per line and changes neither total.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STD_COST() As Decimal
            Get
                Return CType(Me(Me.tableTRN_DTOD.STD_COSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_DTOD.STD_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_DTOD.ITEM_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' ITEM_NAME on a line may be DBNull. Check IsITEM_NAMENull before reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_NAME' in table 'TRN_DTOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_DTOD.ITEM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_PRICE() As Decimal
            Get
                Try 
                    ' This is DBNull only while the table has no expression attached, for example
                    ' a TRN_DTODDataTable built on its own. Inside the dataset it always reflects
                    ' QTY * UNIT_PRICE.
                    Return CType(Me(Me.tableTRN_DTOD.TOTAL_PRICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_PRICE' in table 'TRN_DTOD' is DBNull.", e)
                End Try
            End Get
            Set
                ' The column is computed and read-only, so assigning raises ReadOnlyException. Set
                ' QTY or UNIT_PRICE to change the total.
                Me(Me.tableTRN_DTOD.TOTAL_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_DTORow() As TRN_DTORow
            Get
                ' Returns Nothing for a line whose DTONO has no header row.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_DTOD_TRN_DTO")),TRN_DTORow)
            End Get
            Set
                ' Copies the header's DTONO into this line and moves the line's total into that
                ' header's sum. Nothing sets DTONO to DBNull, which is refused.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_DTOD_TRN_DTO"))
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when the line has no item name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITEM_NAMENull() As Boolean
            Return Me.IsNull(Me.tableTRN_DTOD.ITEM_NAMEColumn)
        End Function
        
        ''' <summary>
        ''' Clears the line's item name to DBNull, which the column allows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEM_NAMENull()
            Me(Me.tableTRN_DTOD.ITEM_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the line total for DBNull without the typed cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_PRICENull() As Boolean
            Return Me.IsNull(Me.tableTRN_DTOD.TOTAL_PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_PRICENull()
            ' Setting the computed column to DBNull is refused like any other write.
            Me(Me.tableTRN_DTOD.TOTAL_PRICEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_DTOWHRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached TRN_DTOWH table, set when the row is created.
        ''' </summary>
        Private tableTRN_DTOWH As TRN_DTOWHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_DTOWH = CType(Me.Table,TRN_DTOWHDataTable)
        End Sub
        
        ''' <summary>
        ''' DTOWHNO is this row's key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTOWHNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_DTOWH.DTOWHNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_DTOWH.DTOWHNOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Changing DTONO moves this row to another header's GetTRN_DTOWHRows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTONO() As Integer
            Get
                Return CType(Me(Me.tableTRN_DTOWH.DTONOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_DTOWH.DTONOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Changing WHNO changes which warehouse's GetTRN_DTOWHRows lists this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WHNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_DTOWH.WHNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_DTOWH.WHNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_DTORow() As TRN_DTORow
            Get
                ' Returns Nothing when no header carries this DTONO.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_DTOWH_TRN_DTO")),TRN_DTORow)
            End Get
            Set
                ' Nothing sets DTONO to DBNull, which this table refuses.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_DTOWH_TRN_DTO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_WAREHOUSERow() As MST_WAREHOUSERow
            Get
                ' Returns Nothing when WHNO has no warehouse master row.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MST_WAREHOUSE_TRN_DTOWH")),MST_WAREHOUSERow)
            End Get
            Set
                ' Nothing sets WHNO to DBNull, which this table refuses.
                Me.SetParentRow(value, Me.Table.ParentRelations("MST_WAREHOUSE_TRN_DTOWH"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_WAREHOUSERow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached warehouse table reference.
        ''' </summary>
        Private tableMST_WAREHOUSE As MST_WAREHOUSEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_WAREHOUSE = CType(Me.Table,MST_WAREHOUSEDataTable)
        End Sub
        
        ''' <summary>
        ''' Changing a warehouse's WHNO does not rewrite the headers or TRN_DTOWH rows that carry
        ''' the old number, since no constraint exists to cascade it. Those rows lose their parent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WHNO() As Integer
            Get
                Return CType(Me(Me.tableMST_WAREHOUSE.WHNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WHNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Warehouse names are optional. Check IsWH_NAMENull before reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_NAME' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                ' A name longer than 50 characters raises ArgumentException.
                Me(Me.tableMST_WAREHOUSE.WH_NAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when the warehouse has no name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_NAMEColumn)
        End Function
        
        ''' <summary>
        ''' Clears the name to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_NAMENull()
            Me(Me.tableMST_WAREHOUSE.WH_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_DTOWHRows() As TRN_DTOWHRow()
            ' Returns an empty array when no TRN_DTOWH row names this warehouse.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("MST_WAREHOUSE_TRN_DTOWH")),TRN_DTOWHRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_DTORows() As TRN_DTORow()
            ' Returns an empty array when no header names this warehouse.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_DTO_MST_WAREHOUSE")),TRN_DTORow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITEMSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached item table reference.
        ''' </summary>
        Private tableMST_ITEMS As MST_ITEMSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ITEMS = CType(Me.Table,MST_ITEMSDataTable)
        End Sub
        
        ''' <summary>
        ''' ITEM_NO is the key. On an attached row, a duplicate value raises ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NO() As Integer
            Get
                Return CType(Me(Me.tableMST_ITEMS.ITEM_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITEM_NOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ITEM_CODE is required but may repeat across items.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_CODE() As String
            Get
                Return CType(Me(Me.tableMST_ITEMS.ITEM_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITEM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.ITEM_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' All nullable MST_ITEMS columns follow this pattern: reading DBNull throws
                    ' StrongTypingException, so check the matching IsXNull first.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_NAME' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITEM_NAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ITEM_TYPE_NO is required and stored as a plain number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_TYPE_NO() As Integer
            Get
                Return CType(Me(Me.tableMST_ITEMS.ITEM_TYPE_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITEM_TYPE_NOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the item's master price. Lines keep their own copy, so changing it leaves
        ''' existing lines unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT_PRICE() As Decimal
            Get
                Return CType(Me(Me.tableMST_ITEMS.UNIT_PRICEColumn),Decimal)
            End Get
            Set
                Me(Me.tableMST_ITEMS.UNIT_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STD_COST() As Decimal
            Get
                Return CType(Me(Me.tableMST_ITEMS.STD_COSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableMST_ITEMS.STD_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLOR_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.COLOR_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLOR_CODE' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.COLOR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIZE_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.SIZE_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIZE_CODE' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.SIZE_CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting a code that no group row carries leaves MST_ITMGRPRow returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITMGRP_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.ITMGRP_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITMGRP_CODE' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITMGRP_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLOR_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.COLOR_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLOR_NAME' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.COLOR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIZE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.SIZE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIZE_NAME' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.SIZE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITMGRP_NAME() As String
            Get
                Try 
                    ' This group name is stored on the item itself and is not read from
                    ' MST_ITMGRP. It can differ from the related group row's name.
                    Return CType(Me(Me.tableMST_ITEMS.ITMGRP_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITMGRP_NAME' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITMGRP_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISACTIVE() As Boolean
            Get
                ' ISACTIVE cannot be DBNull once the row is in the table, so no guard is needed
                ' here.
                Return CType(Me(Me.tableMST_ITEMS.ISACTIVEColumn),Boolean)
            End Get
            Set
                Me(Me.tableMST_ITEMS.ISACTIVEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' None of the five barcode slots is keyed, so finding an item by barcode means checking
        ''' all five columns of every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE1' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE2' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE3' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE4' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE5' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ITMGRPRow() As MST_ITMGRPRow
            Get
                ' Returns Nothing when ITMGRP_CODE is DBNull or names no group row.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITMGRP")),MST_ITMGRPRow)
            End Get
            Set
                ' Unlike the transaction rows, passing Nothing here is accepted: it sets
                ' ITMGRP_CODE to DBNull and leaves the item without a group.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITMGRP"))
            End Set
        End Property
        
        ''' <summary>
        ''' Each IsXNull method reads its column with IsNull, without the typed cast, and returns
        ''' True for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITEM_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.ITEM_NAMEColumn)
        End Function
        
        ''' <summary>
        ''' Each SetXNull method writes DBNull. Every optional item column allows it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEM_NAMENull()
            Me(Me.tableMST_ITEMS.ITEM_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLOR_CODENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.COLOR_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLOR_CODENull()
            Me(Me.tableMST_ITEMS.COLOR_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIZE_CODENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.SIZE_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIZE_CODENull()
            Me(Me.tableMST_ITEMS.SIZE_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITMGRP_CODENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.ITMGRP_CODEColumn)
        End Function
        
        ''' <summary>
        ''' Clears the group code, which detaches the item from its group just as setting
        ''' MST_ITMGRPRow to Nothing does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITMGRP_CODENull()
            Me(Me.tableMST_ITEMS.ITMGRP_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLOR_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.COLOR_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLOR_NAMENull()
            Me(Me.tableMST_ITEMS.COLOR_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIZE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.SIZE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIZE_NAMENull()
            Me(Me.tableMST_ITEMS.SIZE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITMGRP_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.ITMGRP_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITMGRP_NAMENull()
            Me(Me.tableMST_ITEMS.ITMGRP_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The barcode null checks let callers skip empty slots before reading them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBARCODE1Null() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBARCODE1Null()
            Me(Me.tableMST_ITEMS.BARCODE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBARCODE2Null() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBARCODE2Null()
            Me(Me.tableMST_ITEMS.BARCODE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBARCODE3Null() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBARCODE3Null()
            Me(Me.tableMST_ITEMS.BARCODE3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBARCODE4Null() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBARCODE4Null()
            Me(Me.tableMST_ITEMS.BARCODE4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBARCODE5Null() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBARCODE5Null()
            Me(Me.tableMST_ITEMS.BARCODE5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITMGRPRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached group table reference.
        ''' </summary>
        Private tableMST_ITMGRP As MST_ITMGRPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ITMGRP = CType(Me.Table,MST_ITMGRPDataTable)
        End Sub
        
        ''' <summary>
        ''' Changing a group's code does not update the items carrying the old code, so those items
        ''' lose their parent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITMGRP_CODE() As String
            Get
                Return CType(Me(Me.tableMST_ITMGRP.ITMGRP_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_ITMGRP.ITMGRP_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITMGRP_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITMGRP.ITMGRP_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Group names are optional. Check IsITMGRP_NAMENull before reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITMGRP_NAME' in table 'MST_ITMGRP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITMGRP.ITMGRP_NAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when the group has no name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITMGRP_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITMGRP.ITMGRP_NAMEColumn)
        End Function
        
        ''' <summary>
        ''' Clears the group name to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITMGRP_NAMENull()
            Me(Me.tableMST_ITMGRP.ITMGRP_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ITEMSRows() As MST_ITEMSRow()
            ' Returns an empty array when no item carries this group code.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_ITEMS_MST_ITMGRP")),MST_ITEMSRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckDTOExistsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached CheckDTOExists table reference.
        ''' </summary>
        Private tableCheckDTOExists As CheckDTOExistsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCheckDTOExists = CType(Me.Table,CheckDTOExistsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTONO() As Integer
            Get
                ' DTONO cannot be DBNull once the row is in the table.
                Return CType(Me(Me.tableCheckDTOExists.DTONOColumn),Integer)
            End Get
            Set
                ' On an attached row, setting a value that another row already holds raises
                ' ConstraintException.
                Me(Me.tableCheckDTOExists.DTONOColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_DTORowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, exactly as the table's On* override passed it.
        ''' </summary>
        Private eventRow As TRN_DTORow
        
        ''' <summary>
        ''' The action that triggered the event: for example Add, Change, Delete or Commit.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_DTORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row and action are stored as given. Action tells handlers whether the row was
            ' added, changed, deleted or committed.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' For a Deleted event, the row's current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_DTORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets handlers tell an addition from a change, a deletion or a commit.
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
    Public Class TRN_DTODRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The line row the event concerns.
        ''' </summary>
        Private eventRow As TRN_DTODRow
        
        ''' <summary>
        ''' The action for the line event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_DTODRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The line as passed by the line table's event overrides.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_DTODRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_DTOWHRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The TRN_DTOWH row the event concerns.
        ''' </summary>
        Private eventRow As TRN_DTOWHRow
        
        ''' <summary>
        ''' The action for the TRN_DTOWH event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_DTOWHRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_DTOWHRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_WAREHOUSERowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The warehouse row the event concerns.
        ''' </summary>
        Private eventRow As MST_WAREHOUSERow
        
        ''' <summary>
        ''' The action for the warehouse event.
        ''' </summary>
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITEMSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The item row the event concerns.
        ''' </summary>
        Private eventRow As MST_ITEMSRow
        
        ''' <summary>
        ''' The action for the item event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITMGRPRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The group row the event concerns.
        ''' </summary>
        Private eventRow As MST_ITMGRPRow
        
        ''' <summary>
        ''' The action for the group event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ITMGRPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckDTOExistsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The CheckDTOExists row the event concerns.
        ''' </summary>
        Private eventRow As CheckDTOExistsRow
        
        ''' <summary>
        ''' The action for the CheckDTOExists event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CheckDTOExistsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CheckDTOExistsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action unchanged. This class never modifies it after construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
