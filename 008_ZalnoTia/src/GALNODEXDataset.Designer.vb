'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("GALNODEXDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class GALNODEXDataset
    Inherits Global.System.Data.DataSet
    
    Private tableTRN_POS As TRN_POSDataTable
    
    Private tableTRN_POSD As TRN_POSDDataTable
    
    Private tableTRN_POSPAY As TRN_POSPAYDataTable
    
    Private tableDailySalesByWarehouses As DailySalesByWarehousesDataTable
    
    Private tableWHNAMES As WHNAMESDataTable
    
    Private tableMST_WAREHOUSE As MST_WAREHOUSEDataTable
    
    Private tableDailySalesByItem As DailySalesByItemDataTable
    
    Private tableDailySalesByTender As DailySalesByTenderDataTable
    
    Private relationFK_TRN_POSD_TRN_POS As Global.System.Data.DataRelation
    
    Private relationFK_TRN_POSPAY_TRN_POS As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TRN_POS")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSDataTable(ds.Tables("TRN_POS")))
            End If
            If (Not (ds.Tables("TRN_POSD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSDDataTable(ds.Tables("TRN_POSD")))
            End If
            If (Not (ds.Tables("TRN_POSPAY")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSPAYDataTable(ds.Tables("TRN_POSPAY")))
            End If
            If (Not (ds.Tables("DailySalesByWarehouses")) Is Nothing) Then
                MyBase.Tables.Add(New DailySalesByWarehousesDataTable(ds.Tables("DailySalesByWarehouses")))
            End If
            If (Not (ds.Tables("WHNAMES")) Is Nothing) Then
                MyBase.Tables.Add(New WHNAMESDataTable(ds.Tables("WHNAMES")))
            End If
            If (Not (ds.Tables("MST_WAREHOUSE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_WAREHOUSEDataTable(ds.Tables("MST_WAREHOUSE")))
            End If
            If (Not (ds.Tables("DailySalesByItem")) Is Nothing) Then
                MyBase.Tables.Add(New DailySalesByItemDataTable(ds.Tables("DailySalesByItem")))
            End If
            If (Not (ds.Tables("DailySalesByTender")) Is Nothing) Then
                MyBase.Tables.Add(New DailySalesByTenderDataTable(ds.Tables("DailySalesByTender")))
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
    Public ReadOnly Property TRN_POS() As TRN_POSDataTable
        Get
            Return Me.tableTRN_POS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_POSD() As TRN_POSDDataTable
        Get
            Return Me.tableTRN_POSD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_POSPAY() As TRN_POSPAYDataTable
        Get
            Return Me.tableTRN_POSPAY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DailySalesByWarehouses() As DailySalesByWarehousesDataTable
        Get
            Return Me.tableDailySalesByWarehouses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WHNAMES() As WHNAMESDataTable
        Get
            Return Me.tableWHNAMES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_WAREHOUSE() As MST_WAREHOUSEDataTable
        Get
            Return Me.tableMST_WAREHOUSE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DailySalesByItem() As DailySalesByItemDataTable
        Get
            Return Me.tableDailySalesByItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DailySalesByTender() As DailySalesByTenderDataTable
        Get
            Return Me.tableDailySalesByTender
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
        Dim cln As GALNODEXDataset = CType(MyBase.Clone,GALNODEXDataset)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("TRN_POS")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSDataTable(ds.Tables("TRN_POS")))
            End If
            If (Not (ds.Tables("TRN_POSD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSDDataTable(ds.Tables("TRN_POSD")))
            End If
            If (Not (ds.Tables("TRN_POSPAY")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSPAYDataTable(ds.Tables("TRN_POSPAY")))
            End If
            If (Not (ds.Tables("DailySalesByWarehouses")) Is Nothing) Then
                MyBase.Tables.Add(New DailySalesByWarehousesDataTable(ds.Tables("DailySalesByWarehouses")))
            End If
            If (Not (ds.Tables("WHNAMES")) Is Nothing) Then
                MyBase.Tables.Add(New WHNAMESDataTable(ds.Tables("WHNAMES")))
            End If
            If (Not (ds.Tables("MST_WAREHOUSE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_WAREHOUSEDataTable(ds.Tables("MST_WAREHOUSE")))
            End If
            If (Not (ds.Tables("DailySalesByItem")) Is Nothing) Then
                MyBase.Tables.Add(New DailySalesByItemDataTable(ds.Tables("DailySalesByItem")))
            End If
            If (Not (ds.Tables("DailySalesByTender")) Is Nothing) Then
                MyBase.Tables.Add(New DailySalesByTenderDataTable(ds.Tables("DailySalesByTender")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableTRN_POS = CType(MyBase.Tables("TRN_POS"),TRN_POSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_POS) Is Nothing) Then
                Me.tableTRN_POS.InitVars
            End If
        End If
        Me.tableTRN_POSD = CType(MyBase.Tables("TRN_POSD"),TRN_POSDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_POSD) Is Nothing) Then
                Me.tableTRN_POSD.InitVars
            End If
        End If
        Me.tableTRN_POSPAY = CType(MyBase.Tables("TRN_POSPAY"),TRN_POSPAYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_POSPAY) Is Nothing) Then
                Me.tableTRN_POSPAY.InitVars
            End If
        End If
        Me.tableDailySalesByWarehouses = CType(MyBase.Tables("DailySalesByWarehouses"),DailySalesByWarehousesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailySalesByWarehouses) Is Nothing) Then
                Me.tableDailySalesByWarehouses.InitVars
            End If
        End If
        Me.tableWHNAMES = CType(MyBase.Tables("WHNAMES"),WHNAMESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWHNAMES) Is Nothing) Then
                Me.tableWHNAMES.InitVars
            End If
        End If
        Me.tableMST_WAREHOUSE = CType(MyBase.Tables("MST_WAREHOUSE"),MST_WAREHOUSEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_WAREHOUSE) Is Nothing) Then
                Me.tableMST_WAREHOUSE.InitVars
            End If
        End If
        Me.tableDailySalesByItem = CType(MyBase.Tables("DailySalesByItem"),DailySalesByItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailySalesByItem) Is Nothing) Then
                Me.tableDailySalesByItem.InitVars
            End If
        End If
        Me.tableDailySalesByTender = CType(MyBase.Tables("DailySalesByTender"),DailySalesByTenderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailySalesByTender) Is Nothing) Then
                Me.tableDailySalesByTender.InitVars
            End If
        End If
        Me.relationFK_TRN_POSD_TRN_POS = Me.Relations("FK_TRN_POSD_TRN_POS")
        Me.relationFK_TRN_POSPAY_TRN_POS = Me.Relations("FK_TRN_POSPAY_TRN_POS")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "GALNODEXDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/GALNODEXDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTRN_POS = New TRN_POSDataTable
        MyBase.Tables.Add(Me.tableTRN_POS)
        Me.tableTRN_POSD = New TRN_POSDDataTable
        MyBase.Tables.Add(Me.tableTRN_POSD)
        Me.tableTRN_POSPAY = New TRN_POSPAYDataTable
        MyBase.Tables.Add(Me.tableTRN_POSPAY)
        Me.tableDailySalesByWarehouses = New DailySalesByWarehousesDataTable
        MyBase.Tables.Add(Me.tableDailySalesByWarehouses)
        Me.tableWHNAMES = New WHNAMESDataTable
        MyBase.Tables.Add(Me.tableWHNAMES)
        Me.tableMST_WAREHOUSE = New MST_WAREHOUSEDataTable
        MyBase.Tables.Add(Me.tableMST_WAREHOUSE)
        Me.tableDailySalesByItem = New DailySalesByItemDataTable
        MyBase.Tables.Add(Me.tableDailySalesByItem)
        Me.tableDailySalesByTender = New DailySalesByTenderDataTable
        MyBase.Tables.Add(Me.tableDailySalesByTender)
        Me.relationFK_TRN_POSD_TRN_POS = New Global.System.Data.DataRelation("FK_TRN_POSD_TRN_POS", New Global.System.Data.DataColumn() {Me.tableTRN_POS.POSNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_POSD.POSNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_POSD_TRN_POS)
        Me.relationFK_TRN_POSPAY_TRN_POS = New Global.System.Data.DataRelation("FK_TRN_POSPAY_TRN_POS", New Global.System.Data.DataColumn() {Me.tableTRN_POS.POSNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_POSPAY.POSNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_POSPAY_TRN_POS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_POS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_POSD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_POSPAY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDailySalesByWarehouses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWHNAMES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_WAREHOUSE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDailySalesByItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDailySalesByTender() As Boolean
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
        Dim ds As GALNODEXDataset = New GALNODEXDataset
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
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
    Partial Public Class TRN_POSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPOSNO As Global.System.Data.DataColumn
        
        Private columnWHNO As Global.System.Data.DataColumn
        
        Private columnRCPNO As Global.System.Data.DataColumn
        
        Private columnTRAN_DATE As Global.System.Data.DataColumn
        
        Private columnMEMO As Global.System.Data.DataColumn
        
        Private columnSUBTOTAL As Global.System.Data.DataColumn
        
        Private columnORG_DISCOUNT As Global.System.Data.DataColumn
        
        Private columnDISCOUNT As Global.System.Data.DataColumn
        
        Private columnTOTALAMT As Global.System.Data.DataColumn
        
        Private columnCUSTNO As Global.System.Data.DataColumn
        
        Private columnCUSTNAME As Global.System.Data.DataColumn
        
        Private columnPAYAMT As Global.System.Data.DataColumn
        
        Private columnCHGAMT As Global.System.Data.DataColumn
        
        Private columnGSTRATE As Global.System.Data.DataColumn
        
        Private columnGSTAMT As Global.System.Data.DataColumn
        
        Private columnCREATEUSERNO As Global.System.Data.DataColumn
        
        Private columnEDITUSERNO As Global.System.Data.DataColumn
        
        Private columnDELUSERNO As Global.System.Data.DataColumn
        
        Private columnIS_DELETED As Global.System.Data.DataColumn
        
        Private columnTOTALPAY As Global.System.Data.DataColumn
        
        Private columnTOTALSALES As Global.System.Data.DataColumn
        
        Private columnTOTALCHG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRN_POS"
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
        Public ReadOnly Property POSNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWHNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RCPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCPNO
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
        Public ReadOnly Property SUBTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORG_DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORG_DISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAYAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHGAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHGAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GSTRATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTRATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GSTAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREATEUSERNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATEUSERNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EDITUSERNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDITUSERNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DELUSERNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELUSERNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IS_DELETEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIS_DELETED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALPAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALPAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALSALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALSALES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALCHGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALCHG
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_POSRow
            Get
                Return CType(Me.Rows(index),TRN_POSRow)
            End Get
        End Property
        
        Public Event TRN_POSRowChanging As TRN_POSRowChangeEventHandler
        
        Public Event TRN_POSRowChanged As TRN_POSRowChangeEventHandler
        
        Public Event TRN_POSRowDeleting As TRN_POSRowChangeEventHandler
        
        Public Event TRN_POSRowDeleted As TRN_POSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_POSRow(ByVal row As TRN_POSRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
