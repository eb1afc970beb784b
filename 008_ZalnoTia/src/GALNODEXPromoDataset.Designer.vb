Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("GALNODEXPromoDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class GALNODEXPromoDataset
    Inherits Global.System.Data.DataSet
    
    Private tableTRN_PROMO As TRN_PROMODataTable
    
    Private tableTRN_PRMRULES As TRN_PRMRULESDataTable
    
    Private tableTRN_PROMOITM As TRN_PROMOITMDataTable
    
    Private tableTRN_PROMORP As TRN_PROMORPDataTable
    
    Private tableMST_ITEMS As MST_ITEMSDataTable
    
    Private relationFK_TRN_PRMRULES_TRN_PROMO As Global.System.Data.DataRelation
    
    Private relationFK_TRN_PROMOITM_TRN_PROMO As Global.System.Data.DataRelation
    
    Private relationFK_TRN_PROMORP_TRN_PROMORULE As Global.System.Data.DataRelation
    
    Private relationFK_TRN_PROMOITM_MST_ITEMS As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TRN_PROMO")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_PROMODataTable(ds.Tables("TRN_PROMO")))
            End If
            If (Not (ds.Tables("TRN_PRMRULES")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_PRMRULESDataTable(ds.Tables("TRN_PRMRULES")))
            End If
            If (Not (ds.Tables("TRN_PROMOITM")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_PROMOITMDataTable(ds.Tables("TRN_PROMOITM")))
            End If
            If (Not (ds.Tables("TRN_PROMORP")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_PROMORPDataTable(ds.Tables("TRN_PROMORP")))
            End If
            If (Not (ds.Tables("MST_ITEMS")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITEMSDataTable(ds.Tables("MST_ITEMS")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_PROMO() As TRN_PROMODataTable
        Get
            Return Me.tableTRN_PROMO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_PRMRULES() As TRN_PRMRULESDataTable
        Get
            Return Me.tableTRN_PRMRULES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_PROMOITM() As TRN_PROMOITMDataTable
        Get
            Return Me.tableTRN_PROMOITM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_PROMORP() As TRN_PROMORPDataTable
        Get
            Return Me.tableTRN_PROMORP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ITEMS() As MST_ITEMSDataTable
        Get
            Return Me.tableMST_ITEMS
        End Get
    End Property
    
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As GALNODEXPromoDataset = CType(MyBase.Clone,GALNODEXPromoDataset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TRN_PROMO")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_PROMODataTable(ds.Tables("TRN_PROMO")))
            End If
            If (Not (ds.Tables("TRN_PRMRULES")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_PRMRULESDataTable(ds.Tables("TRN_PRMRULES")))
            End If
            If (Not (ds.Tables("TRN_PROMOITM")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_PROMOITMDataTable(ds.Tables("TRN_PROMOITM")))
            End If
            If (Not (ds.Tables("TRN_PROMORP")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_PROMORPDataTable(ds.Tables("TRN_PROMORP")))
            End If
            If (Not (ds.Tables("MST_ITEMS")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITEMSDataTable(ds.Tables("MST_ITEMS")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTRN_PROMO = CType(MyBase.Tables("TRN_PROMO"),TRN_PROMODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_PROMO) Is Nothing) Then
                Me.tableTRN_PROMO.InitVars
            End If
        End If
        Me.tableTRN_PRMRULES = CType(MyBase.Tables("TRN_PRMRULES"),TRN_PRMRULESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_PRMRULES) Is Nothing) Then
                Me.tableTRN_PRMRULES.InitVars
            End If
        End If
        Me.tableTRN_PROMOITM = CType(MyBase.Tables("TRN_PROMOITM"),TRN_PROMOITMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_PROMOITM) Is Nothing) Then
                Me.tableTRN_PROMOITM.InitVars
            End If
        End If
        Me.tableTRN_PROMORP = CType(MyBase.Tables("TRN_PROMORP"),TRN_PROMORPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_PROMORP) Is Nothing) Then
                Me.tableTRN_PROMORP.InitVars
            End If
        End If
        Me.tableMST_ITEMS = CType(MyBase.Tables("MST_ITEMS"),MST_ITEMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ITEMS) Is Nothing) Then
                Me.tableMST_ITEMS.InitVars
            End If
        End If
        Me.relationFK_TRN_PRMRULES_TRN_PROMO = Me.Relations("FK_TRN_PRMRULES_TRN_PROMO")
        Me.relationFK_TRN_PROMOITM_TRN_PROMO = Me.Relations("FK_TRN_PROMOITM_TRN_PROMO")
        Me.relationFK_TRN_PROMORP_TRN_PROMORULE = Me.Relations("FK_TRN_PROMORP_TRN_PROMORULE")
        Me.relationFK_TRN_PROMOITM_MST_ITEMS = Me.Relations("FK_TRN_PROMOITM_MST_ITEMS")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "GALNODEXPromoDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/GALNODEXPromoDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTRN_PROMO = New TRN_PROMODataTable()
        MyBase.Tables.Add(Me.tableTRN_PROMO)
        Me.tableTRN_PRMRULES = New TRN_PRMRULESDataTable()
        MyBase.Tables.Add(Me.tableTRN_PRMRULES)
        Me.tableTRN_PROMOITM = New TRN_PROMOITMDataTable()
        MyBase.Tables.Add(Me.tableTRN_PROMOITM)
        Me.tableTRN_PROMORP = New TRN_PROMORPDataTable()
        MyBase.Tables.Add(Me.tableTRN_PROMORP)
        Me.tableMST_ITEMS = New MST_ITEMSDataTable()
        MyBase.Tables.Add(Me.tableMST_ITEMS)
        Me.relationFK_TRN_PRMRULES_TRN_PROMO = New Global.System.Data.DataRelation("FK_TRN_PRMRULES_TRN_PROMO", New Global.System.Data.DataColumn() {Me.tableTRN_PROMO.PRMNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_PRMRULES.PRMNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_PRMRULES_TRN_PROMO)
        Me.relationFK_TRN_PROMOITM_TRN_PROMO = New Global.System.Data.DataRelation("FK_TRN_PROMOITM_TRN_PROMO", New Global.System.Data.DataColumn() {Me.tableTRN_PROMO.PRMNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_PROMOITM.PRMNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_PROMOITM_TRN_PROMO)
        Me.relationFK_TRN_PROMORP_TRN_PROMORULE = New Global.System.Data.DataRelation("FK_TRN_PROMORP_TRN_PROMORULE", New Global.System.Data.DataColumn() {Me.tableTRN_PRMRULES.PRMRULENOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_PROMORP.PRMRULENOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_PROMORP_TRN_PROMORULE)
        Me.relationFK_TRN_PROMOITM_MST_ITEMS = New Global.System.Data.DataRelation("FK_TRN_PROMOITM_MST_ITEMS", New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.ITEM_NOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_PROMOITM.ITEM_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_PROMOITM_MST_ITEMS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_PROMO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_PRMRULES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_PROMOITM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_PROMORP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ITEMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As GALNODEXPromoDataset = New GALNODEXPromoDataset()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub TRN_PROMORowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_PROMORowChangeEvent)
    
    Public Delegate Sub TRN_PRMRULESRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_PRMRULESRowChangeEvent)
    
    Public Delegate Sub TRN_PROMOITMRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_PROMOITMRowChangeEvent)
    
    Public Delegate Sub TRN_PROMORPRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_PROMORPRowChangeEvent)
    
    Public Delegate Sub MST_ITEMSRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ITEMSRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_PROMODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPRMNO As Global.System.Data.DataColumn
        
        Private columnPRM_CODE As Global.System.Data.DataColumn
        
        Private columnPRM_NAME As Global.System.Data.DataColumn
        
        Private columnMEMO As Global.System.Data.DataColumn
        
        Private columnSTARTDATE As Global.System.Data.DataColumn
        
        Private columnENDDATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRN_PROMO"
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
        Public ReadOnly Property PRMNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRMNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRM_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRM_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRM_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRM_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MEMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STARTDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTARTDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ENDDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENDDATE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_PROMORow
            Get
                Return CType(Me.Rows(index),TRN_PROMORow)
            End Get
        End Property
        
        Public Event TRN_PROMORowChanging As TRN_PROMORowChangeEventHandler
        
        Public Event TRN_PROMORowChanged As TRN_PROMORowChangeEventHandler
        
        Public Event TRN_PROMORowDeleting As TRN_PROMORowChangeEventHandler
        
        Public Event TRN_PROMORowDeleted As TRN_PROMORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_PROMORow(ByVal row As TRN_PROMORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_PROMORow(ByVal PRMNO As Integer, ByVal PRM_CODE As String, ByVal PRM_NAME As String, ByVal MEMO As String, ByVal STARTDATE As Date, ByVal ENDDATE As Date) As TRN_PROMORow
            Dim rowTRN_PROMORow As TRN_PROMORow = CType(Me.NewRow,TRN_PROMORow)
            Dim columnValuesArray() As Object = New Object() {PRMNO, PRM_CODE, PRM_NAME, MEMO, STARTDATE, ENDDATE}
            rowTRN_PROMORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_PROMORow)
            Return rowTRN_PROMORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPRMNO(ByVal PRMNO As Integer) As TRN_PROMORow
            Return CType(Me.Rows.Find(New Object() {PRMNO}),TRN_PROMORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_PROMODataTable = CType(MyBase.Clone,TRN_PROMODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_PROMODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPRMNO = MyBase.Columns("PRMNO")
            Me.columnPRM_CODE = MyBase.Columns("PRM_CODE")
            Me.columnPRM_NAME = MyBase.Columns("PRM_NAME")
            Me.columnMEMO = MyBase.Columns("MEMO")
            Me.columnSTARTDATE = MyBase.Columns("STARTDATE")
            Me.columnENDDATE = MyBase.Columns("ENDDATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPRMNO = New Global.System.Data.DataColumn("PRMNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRMNO)
            Me.columnPRM_CODE = New Global.System.Data.DataColumn("PRM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRM_CODE)
            Me.columnPRM_NAME = New Global.System.Data.DataColumn("PRM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRM_NAME)
            Me.columnMEMO = New Global.System.Data.DataColumn("MEMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMO)
            Me.columnSTARTDATE = New Global.System.Data.DataColumn("STARTDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTARTDATE)
            Me.columnENDDATE = New Global.System.Data.DataColumn("ENDDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENDDATE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPRMNO}, true))
            Me.columnPRMNO.AllowDBNull = false
            Me.columnPRMNO.Unique = true
            Me.columnPRM_CODE.AllowDBNull = false
            Me.columnPRM_CODE.MaxLength = 10
            Me.columnPRM_NAME.AllowDBNull = false
            Me.columnPRM_NAME.MaxLength = 30
            Me.columnMEMO.MaxLength = 150
            Me.columnSTARTDATE.AllowDBNull = false
            Me.columnENDDATE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_PROMORow() As TRN_PROMORow
            Return CType(Me.NewRow,TRN_PROMORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_PROMORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_PROMORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_PROMORowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_PROMORowChanged(Me, New TRN_PROMORowChangeEvent(CType(e.Row,TRN_PROMORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_PROMORowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_PROMORowChanging(Me, New TRN_PROMORowChangeEvent(CType(e.Row,TRN_PROMORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_PROMORowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_PROMORowDeleted(Me, New TRN_PROMORowChangeEvent(CType(e.Row,TRN_PROMORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_PROMORowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_PROMORowDeleting(Me, New TRN_PROMORowChangeEvent(CType(e.Row,TRN_PROMORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_PROMORow(ByVal row As TRN_PROMORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GALNODEXPromoDataset = New GALNODEXPromoDataset()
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
            attribute2.FixedValue = "TRN_PROMODataTable"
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
    Partial Public Class TRN_PRMRULESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPRMRULENO As Global.System.Data.DataColumn
        
        Private columnPRMNO As Global.System.Data.DataColumn
        
        Private columnFRQTY As Global.System.Data.DataColumn
        
        Private columnTOQTY As Global.System.Data.DataColumn
        
        Private columnDISCOUNT As Global.System.Data.DataColumn
        
        Private columnPRICE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRN_PRMRULES"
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
        Public ReadOnly Property PRMRULENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRMRULENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRMNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRMNO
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_PRMRULESRow
            Get
                Return CType(Me.Rows(index),TRN_PRMRULESRow)
            End Get
        End Property
        
        Public Event TRN_PRMRULESRowChanging As TRN_PRMRULESRowChangeEventHandler
        
        Public Event TRN_PRMRULESRowChanged As TRN_PRMRULESRowChangeEventHandler
        
        Public Event TRN_PRMRULESRowDeleting As TRN_PRMRULESRowChangeEventHandler
        
        Public Event TRN_PRMRULESRowDeleted As TRN_PRMRULESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_PRMRULESRow(ByVal row As TRN_PRMRULESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_PRMRULESRow(ByVal PRMRULENO As Integer, ByVal parentTRN_PROMORowByFK_TRN_PRMRULES_TRN_PROMO As TRN_PROMORow, ByVal FRQTY As Integer, ByVal TOQTY As Integer, ByVal DISCOUNT As Decimal, ByVal PRICE As Decimal) As TRN_PRMRULESRow
            Dim rowTRN_PRMRULESRow As TRN_PRMRULESRow = CType(Me.NewRow,TRN_PRMRULESRow)
            Dim columnValuesArray() As Object = New Object() {PRMRULENO, parentTRN_PROMORowByFK_TRN_PRMRULES_TRN_PROMO(0), FRQTY, TOQTY, DISCOUNT, PRICE}
            rowTRN_PRMRULESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_PRMRULESRow)
            Return rowTRN_PRMRULESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPRMRULENO(ByVal PRMRULENO As Integer) As TRN_PRMRULESRow
            Return CType(Me.Rows.Find(New Object() {PRMRULENO}),TRN_PRMRULESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_PRMRULESDataTable = CType(MyBase.Clone,TRN_PRMRULESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_PRMRULESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPRMRULENO = MyBase.Columns("PRMRULENO")
            Me.columnPRMNO = MyBase.Columns("PRMNO")
            Me.columnFRQTY = MyBase.Columns("FRQTY")
            Me.columnTOQTY = MyBase.Columns("TOQTY")
            Me.columnDISCOUNT = MyBase.Columns("DISCOUNT")
            Me.columnPRICE = MyBase.Columns("PRICE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPRMRULENO = New Global.System.Data.DataColumn("PRMRULENO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRMRULENO)
            Me.columnPRMNO = New Global.System.Data.DataColumn("PRMNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRMNO)
            Me.columnFRQTY = New Global.System.Data.DataColumn("FRQTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRQTY)
            Me.columnTOQTY = New Global.System.Data.DataColumn("TOQTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOQTY)
            Me.columnDISCOUNT = New Global.System.Data.DataColumn("DISCOUNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT)
            Me.columnPRICE = New Global.System.Data.DataColumn("PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPRMRULENO}, true))
            Me.columnPRMRULENO.AllowDBNull = false
            Me.columnPRMRULENO.Unique = true
            Me.columnPRMNO.AllowDBNull = false
            Me.columnFRQTY.AllowDBNull = false
            Me.columnTOQTY.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_PRMRULESRow() As TRN_PRMRULESRow
            Return CType(Me.NewRow,TRN_PRMRULESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_PRMRULESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_PRMRULESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_PRMRULESRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_PRMRULESRowChanged(Me, New TRN_PRMRULESRowChangeEvent(CType(e.Row,TRN_PRMRULESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_PRMRULESRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_PRMRULESRowChanging(Me, New TRN_PRMRULESRowChangeEvent(CType(e.Row,TRN_PRMRULESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_PRMRULESRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_PRMRULESRowDeleted(Me, New TRN_PRMRULESRowChangeEvent(CType(e.Row,TRN_PRMRULESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_PRMRULESRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_PRMRULESRowDeleting(Me, New TRN_PRMRULESRowChangeEvent(CType(e.Row,TRN_PRMRULESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_PRMRULESRow(ByVal row As TRN_PRMRULESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GALNODEXPromoDataset = New GALNODEXPromoDataset()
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
            attribute2.FixedValue = "TRN_PRMRULESDataTable"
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
    Partial Public Class TRN_PROMOITMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPRMITMNO As Global.System.Data.DataColumn
        
        Private columnPRMNO As Global.System.Data.DataColumn
        
        Private columnITEM_NO As Global.System.Data.DataColumn
        
        Private columnITEM_CODE As Global.System.Data.DataColumn
        
        Private columnITEM_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRN_PROMOITM"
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
        Public ReadOnly Property PRMITMNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRMITMNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRMNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRMNO
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NAME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_PROMOITMRow
            Get
                Return CType(Me.Rows(index),TRN_PROMOITMRow)
            End Get
        End Property
        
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
            Dim rowTRN_PROMOITMRow As TRN_PROMOITMRow = CType(Me.NewRow,TRN_PROMOITMRow)
            Dim columnValuesArray() As Object = New Object() {PRMITMNO, parentTRN_PROMORowByFK_TRN_PROMOITM_TRN_PROMO(0), parentMST_ITEMSRowByFK_TRN_PROMOITM_MST_ITEMS(0), ITEM_CODE, ITEM_NAME}
            rowTRN_PROMOITMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_PROMOITMRow)
            Return rowTRN_PROMOITMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPRMITMNO(ByVal PRMITMNO As Integer) As TRN_PROMOITMRow
            Return CType(Me.Rows.Find(New Object() {PRMITMNO}),TRN_PROMOITMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_PROMOITMDataTable = CType(MyBase.Clone,TRN_PROMOITMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_PROMOITMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPRMITMNO = MyBase.Columns("PRMITMNO")
            Me.columnPRMNO = MyBase.Columns("PRMNO")
            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")
            Me.columnITEM_CODE = MyBase.Columns("ITEM_CODE")
            Me.columnITEM_NAME = MyBase.Columns("ITEM_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPRMITMNO}, true))
            Me.columnPRMITMNO.AllowDBNull = false
            Me.columnPRMITMNO.Unique = true
            Me.columnPRMNO.AllowDBNull = false
            Me.columnITEM_NO.AllowDBNull = false
            Me.columnITEM_CODE.AllowDBNull = false
            Me.columnITEM_CODE.MaxLength = 15
            Me.columnITEM_NAME.AllowDBNull = false
            Me.columnITEM_NAME.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_PROMOITMRow() As TRN_PROMOITMRow
            Return CType(Me.NewRow,TRN_PROMOITMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_PROMOITMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_PROMOITMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_PROMOITMRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_PROMOITMRowChanged(Me, New TRN_PROMOITMRowChangeEvent(CType(e.Row,TRN_PROMOITMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_PROMOITMRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_PROMOITMRowChanging(Me, New TRN_PROMOITMRowChangeEvent(CType(e.Row,TRN_PROMOITMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_PROMOITMRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_PROMOITMRowDeleted(Me, New TRN_PROMOITMRowChangeEvent(CType(e.Row,TRN_PROMOITMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_PROMOITMRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_PROMOITMRowDeleting(Me, New TRN_PROMOITMRowChangeEvent(CType(e.Row,TRN_PROMOITMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_PROMOITMRow(ByVal row As TRN_PROMOITMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GALNODEXPromoDataset = New GALNODEXPromoDataset()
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
    Partial Public Class TRN_PROMORPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPRMRP As Global.System.Data.DataColumn
        
        Private columnPRMRULENO As Global.System.Data.DataColumn
        
        Private columnFRQTY As Global.System.Data.DataColumn
        
        Private columnTOQTY As Global.System.Data.DataColumn
        
        Private columnDISCOUNT As Global.System.Data.DataColumn
        
        Private columnPRICE As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_PROMORPRow
            Get
                Return CType(Me.Rows(index),TRN_PROMORPRow)
            End Get
        End Property
        
        Public Event TRN_PROMORPRowChanging As TRN_PROMORPRowChangeEventHandler
        
        Public Event TRN_PROMORPRowChanged As TRN_PROMORPRowChangeEventHandler
        
        Public Event TRN_PROMORPRowDeleting As TRN_PROMORPRowChangeEventHandler
        
        Public Event TRN_PROMORPRowDeleted As TRN_PROMORPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_PROMORPRow(ByVal row As TRN_PROMORPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_PROMORPRow(ByVal PRMRP As Integer, ByVal parentTRN_PRMRULESRowByFK_TRN_PROMORP_TRN_PROMORULE As TRN_PRMRULESRow, ByVal FRQTY As Integer, ByVal TOQTY As Integer, ByVal DISCOUNT As Decimal, ByVal PRICE As Decimal) As TRN_PROMORPRow
            Dim rowTRN_PROMORPRow As TRN_PROMORPRow = CType(Me.NewRow,TRN_PROMORPRow)
            Dim columnValuesArray() As Object = New Object() {PRMRP, parentTRN_PRMRULESRowByFK_TRN_PROMORP_TRN_PROMORULE(0), FRQTY, TOQTY, DISCOUNT, PRICE}
            rowTRN_PROMORPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_PROMORPRow)
            Return rowTRN_PROMORPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPRMRP(ByVal PRMRP As Integer) As TRN_PROMORPRow
            Return CType(Me.Rows.Find(New Object() {PRMRP}),TRN_PROMORPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_PROMORPDataTable = CType(MyBase.Clone,TRN_PROMORPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_PROMORPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPRMRP = MyBase.Columns("PRMRP")
            Me.columnPRMRULENO = MyBase.Columns("PRMRULENO")
            Me.columnFRQTY = MyBase.Columns("FRQTY")
            Me.columnTOQTY = MyBase.Columns("TOQTY")
            Me.columnDISCOUNT = MyBase.Columns("DISCOUNT")
            Me.columnPRICE = MyBase.Columns("PRICE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Return New TRN_PROMORPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_PROMORPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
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
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_PROMORPRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_PROMORPRowDeleting(Me, New TRN_PROMORPRowChangeEvent(CType(e.Row,TRN_PROMORPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_PROMORPRow(ByVal row As TRN_PROMORPRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GALNODEXPromoDataset = New GALNODEXPromoDataset()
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
            attribute2.FixedValue = "TRN_PROMORPDataTable"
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
    Partial Public Class MST_ITEMSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnITEM_NO As Global.System.Data.DataColumn
        
        Private columnITEM_CODE As Global.System.Data.DataColumn
        
        Private columnITEM_NAME As Global.System.Data.DataColumn
        
        Private columnITEM_TYPE_NO As Global.System.Data.DataColumn
        
        Private columnUNIT_PRICE As Global.System.Data.DataColumn
        
        Private columnSTD_COST As Global.System.Data.DataColumn
        
        Private columnCOGS_ACC As Global.System.Data.DataColumn
        
        Private columnINV_ACC As Global.System.Data.DataColumn
        
        Private columnMEMO As Global.System.Data.DataColumn
        
        Private columnCOLOR_CODE As Global.System.Data.DataColumn
        
        Private columnSIZE_CODE As Global.System.Data.DataColumn
        
        Private columnITMGRP_CODE As Global.System.Data.DataColumn
        
        Private columnISACTIVE As Global.System.Data.DataColumn
        
        Private columnBARCODE1 As Global.System.Data.DataColumn
        
        Private columnBARCODE2 As Global.System.Data.DataColumn
        
        Private columnBARCODE3 As Global.System.Data.DataColumn
        
        Private columnBARCODE4 As Global.System.Data.DataColumn
        
        Private columnBARCODE5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_ITEMS"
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
        Public ReadOnly Property COGS_ACCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOGS_ACC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INV_ACCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV_ACC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MEMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEMO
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITMGRP_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITMGRP_CODE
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
        
        Public Event MST_ITEMSRowChanging As MST_ITEMSRowChangeEventHandler
        
        Public Event MST_ITEMSRowChanged As MST_ITEMSRowChangeEventHandler
        
        Public Event MST_ITEMSRowDeleting As MST_ITEMSRowChangeEventHandler
        
        Public Event MST_ITEMSRowDeleted As MST_ITEMSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_ITEMSRow(ByVal row As MST_ITEMSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_ITEMSRow(ByVal ITEM_NO As Integer, ByVal ITEM_CODE As String, ByVal ITEM_NAME As String, ByVal ITEM_TYPE_NO As Integer, ByVal UNIT_PRICE As Decimal, ByVal STD_COST As Decimal, ByVal COGS_ACC As String, ByVal INV_ACC As String, ByVal MEMO As String, ByVal COLOR_CODE As String, ByVal SIZE_CODE As String, ByVal ITMGRP_CODE As String, ByVal ISACTIVE As Boolean, ByVal BARCODE1 As String, ByVal BARCODE2 As String, ByVal BARCODE3 As String, ByVal BARCODE4 As String, ByVal BARCODE5 As String) As MST_ITEMSRow
            Dim rowMST_ITEMSRow As MST_ITEMSRow = CType(Me.NewRow,MST_ITEMSRow)
            Dim columnValuesArray() As Object = New Object() {ITEM_NO, ITEM_CODE, ITEM_NAME, ITEM_TYPE_NO, UNIT_PRICE, STD_COST, COGS_ACC, INV_ACC, MEMO, COLOR_CODE, SIZE_CODE, ITMGRP_CODE, ISACTIVE, BARCODE1, BARCODE2, BARCODE3, BARCODE4, BARCODE5}
            rowMST_ITEMSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_ITEMSRow)
            Return rowMST_ITEMSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByITEM_NO(ByVal ITEM_NO As Integer) As MST_ITEMSRow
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
            Return New MST_ITEMSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")
            Me.columnITEM_CODE = MyBase.Columns("ITEM_CODE")
            Me.columnITEM_NAME = MyBase.Columns("ITEM_NAME")
            Me.columnITEM_TYPE_NO = MyBase.Columns("ITEM_TYPE_NO")
            Me.columnUNIT_PRICE = MyBase.Columns("UNIT_PRICE")
            Me.columnSTD_COST = MyBase.Columns("STD_COST")
            Me.columnCOGS_ACC = MyBase.Columns("COGS_ACC")
            Me.columnINV_ACC = MyBase.Columns("INV_ACC")
            Me.columnMEMO = MyBase.Columns("MEMO")
            Me.columnCOLOR_CODE = MyBase.Columns("COLOR_CODE")
            Me.columnSIZE_CODE = MyBase.Columns("SIZE_CODE")
            Me.columnITMGRP_CODE = MyBase.Columns("ITMGRP_CODE")
            Me.columnISACTIVE = MyBase.Columns("ISACTIVE")
            Me.columnBARCODE1 = MyBase.Columns("BARCODE1")
            Me.columnBARCODE2 = MyBase.Columns("BARCODE2")
            Me.columnBARCODE3 = MyBase.Columns("BARCODE3")
            Me.columnBARCODE4 = MyBase.Columns("BARCODE4")
            Me.columnBARCODE5 = MyBase.Columns("BARCODE5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnITEM_NO = New Global.System.Data.DataColumn("ITEM_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NO)
            Me.columnITEM_CODE = New Global.System.Data.DataColumn("ITEM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_CODE)
            Me.columnITEM_NAME = New Global.System.Data.DataColumn("ITEM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NAME)
            Me.columnITEM_TYPE_NO = New Global.System.Data.DataColumn("ITEM_TYPE_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_TYPE_NO)
            Me.columnUNIT_PRICE = New Global.System.Data.DataColumn("UNIT_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_PRICE)
            Me.columnSTD_COST = New Global.System.Data.DataColumn("STD_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTD_COST)
            Me.columnCOGS_ACC = New Global.System.Data.DataColumn("COGS_ACC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOGS_ACC)
            Me.columnINV_ACC = New Global.System.Data.DataColumn("INV_ACC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV_ACC)
            Me.columnMEMO = New Global.System.Data.DataColumn("MEMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMO)
            Me.columnCOLOR_CODE = New Global.System.Data.DataColumn("COLOR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLOR_CODE)
            Me.columnSIZE_CODE = New Global.System.Data.DataColumn("SIZE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIZE_CODE)
            Me.columnITMGRP_CODE = New Global.System.Data.DataColumn("ITMGRP_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITMGRP_CODE)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnITEM_NO}, true))
            Me.columnITEM_NO.AllowDBNull = false
            Me.columnITEM_NO.Unique = true
            Me.columnITEM_CODE.AllowDBNull = false
            Me.columnITEM_CODE.MaxLength = 15
            Me.columnITEM_NAME.MaxLength = 50
            Me.columnITEM_TYPE_NO.AllowDBNull = false
            Me.columnUNIT_PRICE.AllowDBNull = false
            Me.columnSTD_COST.AllowDBNull = false
            Me.columnCOGS_ACC.AllowDBNull = false
            Me.columnCOGS_ACC.MaxLength = 10
            Me.columnINV_ACC.AllowDBNull = false
            Me.columnINV_ACC.MaxLength = 10
            Me.columnMEMO.MaxLength = 255
            Me.columnCOLOR_CODE.MaxLength = 10
            Me.columnSIZE_CODE.MaxLength = 10
            Me.columnITMGRP_CODE.MaxLength = 10
            Me.columnISACTIVE.AllowDBNull = false
            Me.columnBARCODE1.MaxLength = 20
            Me.columnBARCODE2.MaxLength = 20
            Me.columnBARCODE3.MaxLength = 20
            Me.columnBARCODE4.MaxLength = 20
            Me.columnBARCODE5.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_ITEMSRow() As MST_ITEMSRow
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
            If (Not (Me.MST_ITEMSRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_ITEMSRowChanged(Me, New MST_ITEMSRowChangeEvent(CType(e.Row,MST_ITEMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_ITEMSRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_ITEMSRowChanging(Me, New MST_ITEMSRowChangeEvent(CType(e.Row,MST_ITEMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_ITEMSRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_ITEMSRowDeleted(Me, New MST_ITEMSRowChangeEvent(CType(e.Row,MST_ITEMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_ITEMSRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_ITEMSRowDeleting(Me, New MST_ITEMSRowChangeEvent(CType(e.Row,MST_ITEMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_ITEMSRow(ByVal row As MST_ITEMSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GALNODEXPromoDataset = New GALNODEXPromoDataset()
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_PROMORow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_PROMO As TRN_PROMODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_PROMO = CType(Me.Table,TRN_PROMODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMO.PRMNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMO.PRMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRM_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_PROMO.PRM_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_PROMO.PRM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRM_NAME() As String
            Get
                Return CType(Me(Me.tableTRN_PROMO.PRM_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_PROMO.PRM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MEMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_PROMO.MEMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMO' in table 'TRN_PROMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_PROMO.MEMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STARTDATE() As Date
            Get
                Return CType(Me(Me.tableTRN_PROMO.STARTDATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_PROMO.STARTDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENDDATE() As Date
            Get
                Return CType(Me(Me.tableTRN_PROMO.ENDDATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_PROMO.ENDDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMEMONull() As Boolean
            Return Me.IsNull(Me.tableTRN_PROMO.MEMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMEMONull()
            Me(Me.tableTRN_PROMO.MEMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_PRMRULESRows() As TRN_PRMRULESRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TRN_PRMRULES_TRN_PROMO")),TRN_PRMRULESRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_PROMOITMRows() As TRN_PROMOITMRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TRN_PROMOITM_TRN_PROMO")),TRN_PROMOITMRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_PRMRULESRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_PRMRULES As TRN_PRMRULESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_PRMRULES = CType(Me.Table,TRN_PRMRULESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMRULENO() As Integer
            Get
                Return CType(Me(Me.tableTRN_PRMRULES.PRMRULENOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PRMRULES.PRMRULENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_PRMRULES.PRMNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PRMRULES.PRMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRQTY() As Integer
            Get
                Return CType(Me(Me.tableTRN_PRMRULES.FRQTYColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PRMRULES.FRQTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOQTY() As Integer
            Get
                Return CType(Me(Me.tableTRN_PRMRULES.TOQTYColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PRMRULES.TOQTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_PRMRULES.DISCOUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT' in table 'TRN_PRMRULES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_PRMRULES.DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRICE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_PRMRULES.PRICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRICE' in table 'TRN_PRMRULES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_PRMRULES.PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_PROMORow() As TRN_PROMORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_PRMRULES_TRN_PROMO")),TRN_PROMORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_PRMRULES_TRN_PROMO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_PRMRULES.DISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCOUNTNull()
            Me(Me.tableTRN_PRMRULES.DISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRICENull() As Boolean
            Return Me.IsNull(Me.tableTRN_PRMRULES.PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRICENull()
            Me(Me.tableTRN_PRMRULES.PRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_PROMORPRows() As TRN_PROMORPRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TRN_PROMORP_TRN_PROMORULE")),TRN_PROMORPRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_PROMOITMRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_PROMOITM As TRN_PROMOITMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_PROMOITM = CType(Me.Table,TRN_PROMOITMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMITMNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMOITM.PRMITMNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMOITM.PRMITMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMOITM.PRMNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMOITM.PRMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NO() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMOITM.ITEM_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMOITM.ITEM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_PROMOITM.ITEM_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_PROMOITM.ITEM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NAME() As String
            Get
                Return CType(Me(Me.tableTRN_PROMOITM.ITEM_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_PROMOITM.ITEM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_PROMORow() As TRN_PROMORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_PROMOITM_TRN_PROMO")),TRN_PROMORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_PROMOITM_TRN_PROMO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ITEMSRow() As MST_ITEMSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_PROMOITM_MST_ITEMS")),MST_ITEMSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_PROMOITM_MST_ITEMS"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_PROMORPRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_PROMORP As TRN_PROMORPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_PROMORP = CType(Me.Table,TRN_PROMORPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMRP() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMORP.PRMRPColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMORP.PRMRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMRULENO() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMORP.PRMRULENOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMORP.PRMRULENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRQTY() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMORP.FRQTYColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMORP.FRQTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOQTY() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMORP.TOQTYColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMORP.TOQTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_PROMORP.DISCOUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT' in table 'TRN_PROMORP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_PROMORP.DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRICE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_PROMORP.PRICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRICE' in table 'TRN_PROMORP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_PROMORP.PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_PRMRULESRow() As TRN_PRMRULESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_PROMORP_TRN_PROMORULE")),TRN_PRMRULESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_PROMORP_TRN_PROMORULE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_PROMORP.DISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCOUNTNull()
            Me(Me.tableTRN_PROMORP.DISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRICENull() As Boolean
            Return Me.IsNull(Me.tableTRN_PROMORP.PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRICENull()
            Me(Me.tableTRN_PROMORP.PRICEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_ITEMSRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ITEMS As MST_ITEMSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ITEMS = CType(Me.Table,MST_ITEMSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NO() As Integer
            Get
                Return CType(Me(Me.tableMST_ITEMS.ITEM_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITEM_NOColumn) = value
            End Set
        End Property
        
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_NAME' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITEM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_TYPE_NO() As Integer
            Get
                Return CType(Me(Me.tableMST_ITEMS.ITEM_TYPE_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITEM_TYPE_NOColumn) = value
            End Set
        End Property
        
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
        Public Property COGS_ACC() As String
            Get
                Return CType(Me(Me.tableMST_ITEMS.COGS_ACCColumn),String)
            End Get
            Set
                Me(Me.tableMST_ITEMS.COGS_ACCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INV_ACC() As String
            Get
                Return CType(Me(Me.tableMST_ITEMS.INV_ACCColumn),String)
            End Get
            Set
                Me(Me.tableMST_ITEMS.INV_ACCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MEMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.MEMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMO' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.MEMOColumn) = value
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
        Public Property ISACTIVE() As Boolean
            Get
                Return CType(Me(Me.tableMST_ITEMS.ISACTIVEColumn),Boolean)
            End Get
            Set
                Me(Me.tableMST_ITEMS.ISACTIVEColumn) = value
            End Set
        End Property
        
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
        Public Function IsITEM_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.ITEM_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEM_NAMENull()
            Me(Me.tableMST_ITEMS.ITEM_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMEMONull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.MEMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMEMONull()
            Me(Me.tableMST_ITEMS.MEMOColumn) = Global.System.Convert.DBNull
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITMGRP_CODENull()
            Me(Me.tableMST_ITEMS.ITMGRP_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_PROMOITMRows() As TRN_PROMOITMRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TRN_PROMOITM_MST_ITEMS")),TRN_PROMOITMRow())
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_PROMORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_PROMORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_PROMORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_PROMORow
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
    Public Class TRN_PRMRULESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_PRMRULESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_PRMRULESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_PRMRULESRow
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
    Public Class TRN_PROMOITMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_PROMOITMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_PROMOITMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_PROMOITMRow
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
    Public Class TRN_PROMORPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_PROMORPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_PROMORPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_PROMORPRow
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
        
        Private eventRow As MST_ITEMSRow
        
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
End Class
