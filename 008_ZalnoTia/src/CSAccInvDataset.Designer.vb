Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CSAccInvDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class CSAccInvDataset
    Inherits Global.System.Data.DataSet
    
    Private tableMST_ACCOUNT As MST_ACCOUNTDataTable
    
    Private tableMST_ITEM_TYPE As MST_ITEM_TYPEDataTable
    
    Private tableMST_ITEMS As MST_ITEMSDataTable
    
    Private tableMST_ITMCOLOR As MST_ITMCOLORDataTable
    
    Private tableMST_ITMSIZE As MST_ITMSIZEDataTable
    
    Private tableMST_ITMGRP As MST_ITMGRPDataTable
    
    Private tableCheckItemExistsByItmGrp As CheckItemExistsByItmGrpDataTable
    
    Private tableCheckItemExistsByColor As CheckItemExistsByColorDataTable
    
    Private tableCheckItemExistsBySize As CheckItemExistsBySizeDataTable
    
    Private tableCheckItmHistoryExistsByWarehouse As CheckItmHistoryExistsByWarehouseDataTable
    
    Private tableMST_WAREHOUSE As MST_WAREHOUSEDataTable
    
    Private tableMST_CLASS1 As MST_CLASS1DataTable
    
    Private tableMST_CLASS2 As MST_CLASS2DataTable
    
    Private relationFK_MST_ITEMS_COGS_ACC As Global.System.Data.DataRelation
    
    Private relationFK_MST_ITEMS_INV_ACC As Global.System.Data.DataRelation
    
    Private relationFK_MST_ITEMS_MST_ITEM_TYPE As Global.System.Data.DataRelation
    
    Private relationFK_MST_ITEMS_MST_ITMCOLOR As Global.System.Data.DataRelation
    
    Private relationFK_MST_ITEMS_MST_ITMSIZE As Global.System.Data.DataRelation
    
    Private relationFK_MST_ITEMS_MST_ITMGRP As Global.System.Data.DataRelation
    
    Private relationFK_MST_ITEMS_MST_CLASS1 As Global.System.Data.DataRelation
    
    Private relationFK_MST_ITEMS_MST_CLASS2 As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("MST_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCOUNTDataTable(ds.Tables("MST_ACCOUNT")))
            End If
            If (Not (ds.Tables("MST_ITEM_TYPE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITEM_TYPEDataTable(ds.Tables("MST_ITEM_TYPE")))
            End If
            If (Not (ds.Tables("MST_ITEMS")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITEMSDataTable(ds.Tables("MST_ITEMS")))
            End If
            If (Not (ds.Tables("MST_ITMCOLOR")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITMCOLORDataTable(ds.Tables("MST_ITMCOLOR")))
            End If
            If (Not (ds.Tables("MST_ITMSIZE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITMSIZEDataTable(ds.Tables("MST_ITMSIZE")))
            End If
            If (Not (ds.Tables("MST_ITMGRP")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITMGRPDataTable(ds.Tables("MST_ITMGRP")))
            End If
            If (Not (ds.Tables("CheckItemExistsByItmGrp")) Is Nothing) Then
                MyBase.Tables.Add(New CheckItemExistsByItmGrpDataTable(ds.Tables("CheckItemExistsByItmGrp")))
            End If
            If (Not (ds.Tables("CheckItemExistsByColor")) Is Nothing) Then
                MyBase.Tables.Add(New CheckItemExistsByColorDataTable(ds.Tables("CheckItemExistsByColor")))
            End If
            If (Not (ds.Tables("CheckItemExistsBySize")) Is Nothing) Then
                MyBase.Tables.Add(New CheckItemExistsBySizeDataTable(ds.Tables("CheckItemExistsBySize")))
            End If
            If (Not (ds.Tables("CheckItmHistoryExistsByWarehouse")) Is Nothing) Then
                MyBase.Tables.Add(New CheckItmHistoryExistsByWarehouseDataTable(ds.Tables("CheckItmHistoryExistsByWarehouse")))
            End If
            If (Not (ds.Tables("MST_WAREHOUSE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_WAREHOUSEDataTable(ds.Tables("MST_WAREHOUSE")))
            End If
            If (Not (ds.Tables("MST_CLASS1")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CLASS1DataTable(ds.Tables("MST_CLASS1")))
            End If
            If (Not (ds.Tables("MST_CLASS2")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CLASS2DataTable(ds.Tables("MST_CLASS2")))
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
    Public ReadOnly Property MST_ACCOUNT() As MST_ACCOUNTDataTable
        Get
            Return Me.tableMST_ACCOUNT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ITEM_TYPE() As MST_ITEM_TYPEDataTable
        Get
            Return Me.tableMST_ITEM_TYPE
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ITMCOLOR() As MST_ITMCOLORDataTable
        Get
            Return Me.tableMST_ITMCOLOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ITMSIZE() As MST_ITMSIZEDataTable
        Get
            Return Me.tableMST_ITMSIZE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ITMGRP() As MST_ITMGRPDataTable
        Get
            Return Me.tableMST_ITMGRP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CheckItemExistsByItmGrp() As CheckItemExistsByItmGrpDataTable
        Get
            Return Me.tableCheckItemExistsByItmGrp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CheckItemExistsByColor() As CheckItemExistsByColorDataTable
        Get
            Return Me.tableCheckItemExistsByColor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CheckItemExistsBySize() As CheckItemExistsBySizeDataTable
        Get
            Return Me.tableCheckItemExistsBySize
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CheckItmHistoryExistsByWarehouse() As CheckItmHistoryExistsByWarehouseDataTable
        Get
            Return Me.tableCheckItmHistoryExistsByWarehouse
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
    Public ReadOnly Property MST_CLASS1() As MST_CLASS1DataTable
        Get
            Return Me.tableMST_CLASS1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_CLASS2() As MST_CLASS2DataTable
        Get
            Return Me.tableMST_CLASS2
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
        Dim cln As CSAccInvDataset = CType(MyBase.Clone,CSAccInvDataset)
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
            If (Not (ds.Tables("MST_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCOUNTDataTable(ds.Tables("MST_ACCOUNT")))
            End If
            If (Not (ds.Tables("MST_ITEM_TYPE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITEM_TYPEDataTable(ds.Tables("MST_ITEM_TYPE")))
            End If
            If (Not (ds.Tables("MST_ITEMS")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITEMSDataTable(ds.Tables("MST_ITEMS")))
            End If
            If (Not (ds.Tables("MST_ITMCOLOR")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITMCOLORDataTable(ds.Tables("MST_ITMCOLOR")))
            End If
            If (Not (ds.Tables("MST_ITMSIZE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITMSIZEDataTable(ds.Tables("MST_ITMSIZE")))
            End If
            If (Not (ds.Tables("MST_ITMGRP")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITMGRPDataTable(ds.Tables("MST_ITMGRP")))
            End If
            If (Not (ds.Tables("CheckItemExistsByItmGrp")) Is Nothing) Then
                MyBase.Tables.Add(New CheckItemExistsByItmGrpDataTable(ds.Tables("CheckItemExistsByItmGrp")))
            End If
            If (Not (ds.Tables("CheckItemExistsByColor")) Is Nothing) Then
                MyBase.Tables.Add(New CheckItemExistsByColorDataTable(ds.Tables("CheckItemExistsByColor")))
            End If
            If (Not (ds.Tables("CheckItemExistsBySize")) Is Nothing) Then
                MyBase.Tables.Add(New CheckItemExistsBySizeDataTable(ds.Tables("CheckItemExistsBySize")))
            End If
            If (Not (ds.Tables("CheckItmHistoryExistsByWarehouse")) Is Nothing) Then
                MyBase.Tables.Add(New CheckItmHistoryExistsByWarehouseDataTable(ds.Tables("CheckItmHistoryExistsByWarehouse")))
            End If
            If (Not (ds.Tables("MST_WAREHOUSE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_WAREHOUSEDataTable(ds.Tables("MST_WAREHOUSE")))
            End If
            If (Not (ds.Tables("MST_CLASS1")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CLASS1DataTable(ds.Tables("MST_CLASS1")))
            End If
            If (Not (ds.Tables("MST_CLASS2")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CLASS2DataTable(ds.Tables("MST_CLASS2")))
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
        Me.tableMST_ACCOUNT = CType(MyBase.Tables("MST_ACCOUNT"),MST_ACCOUNTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ACCOUNT) Is Nothing) Then
                Me.tableMST_ACCOUNT.InitVars
            End If
        End If
        Me.tableMST_ITEM_TYPE = CType(MyBase.Tables("MST_ITEM_TYPE"),MST_ITEM_TYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ITEM_TYPE) Is Nothing) Then
                Me.tableMST_ITEM_TYPE.InitVars
            End If
        End If
        Me.tableMST_ITEMS = CType(MyBase.Tables("MST_ITEMS"),MST_ITEMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ITEMS) Is Nothing) Then
                Me.tableMST_ITEMS.InitVars
            End If
        End If
        Me.tableMST_ITMCOLOR = CType(MyBase.Tables("MST_ITMCOLOR"),MST_ITMCOLORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ITMCOLOR) Is Nothing) Then
                Me.tableMST_ITMCOLOR.InitVars
            End If
        End If
        Me.tableMST_ITMSIZE = CType(MyBase.Tables("MST_ITMSIZE"),MST_ITMSIZEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ITMSIZE) Is Nothing) Then
                Me.tableMST_ITMSIZE.InitVars
            End If
        End If
        Me.tableMST_ITMGRP = CType(MyBase.Tables("MST_ITMGRP"),MST_ITMGRPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ITMGRP) Is Nothing) Then
                Me.tableMST_ITMGRP.InitVars
            End If
        End If
        Me.tableCheckItemExistsByItmGrp = CType(MyBase.Tables("CheckItemExistsByItmGrp"),CheckItemExistsByItmGrpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheckItemExistsByItmGrp) Is Nothing) Then
                Me.tableCheckItemExistsByItmGrp.InitVars
            End If
        End If
        Me.tableCheckItemExistsByColor = CType(MyBase.Tables("CheckItemExistsByColor"),CheckItemExistsByColorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheckItemExistsByColor) Is Nothing) Then
                Me.tableCheckItemExistsByColor.InitVars
            End If
        End If
        Me.tableCheckItemExistsBySize = CType(MyBase.Tables("CheckItemExistsBySize"),CheckItemExistsBySizeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheckItemExistsBySize) Is Nothing) Then
                Me.tableCheckItemExistsBySize.InitVars
            End If
        End If
        Me.tableCheckItmHistoryExistsByWarehouse = CType(MyBase.Tables("CheckItmHistoryExistsByWarehouse"),CheckItmHistoryExistsByWarehouseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheckItmHistoryExistsByWarehouse) Is Nothing) Then
                Me.tableCheckItmHistoryExistsByWarehouse.InitVars
            End If
        End If
        Me.tableMST_WAREHOUSE = CType(MyBase.Tables("MST_WAREHOUSE"),MST_WAREHOUSEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_WAREHOUSE) Is Nothing) Then
                Me.tableMST_WAREHOUSE.InitVars
            End If
        End If
        Me.tableMST_CLASS1 = CType(MyBase.Tables("MST_CLASS1"),MST_CLASS1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_CLASS1) Is Nothing) Then
                Me.tableMST_CLASS1.InitVars
            End If
        End If
        Me.tableMST_CLASS2 = CType(MyBase.Tables("MST_CLASS2"),MST_CLASS2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_CLASS2) Is Nothing) Then
                Me.tableMST_CLASS2.InitVars
            End If
        End If
        Me.relationFK_MST_ITEMS_COGS_ACC = Me.Relations("FK_MST_ITEMS_COGS_ACC")
        Me.relationFK_MST_ITEMS_INV_ACC = Me.Relations("FK_MST_ITEMS_INV_ACC")
        Me.relationFK_MST_ITEMS_MST_ITEM_TYPE = Me.Relations("FK_MST_ITEMS_MST_ITEM_TYPE")
        Me.relationFK_MST_ITEMS_MST_ITMCOLOR = Me.Relations("FK_MST_ITEMS_MST_ITMCOLOR")
        Me.relationFK_MST_ITEMS_MST_ITMSIZE = Me.Relations("FK_MST_ITEMS_MST_ITMSIZE")
        Me.relationFK_MST_ITEMS_MST_ITMGRP = Me.Relations("FK_MST_ITEMS_MST_ITMGRP")
        Me.relationFK_MST_ITEMS_MST_CLASS1 = Me.Relations("FK_MST_ITEMS_MST_CLASS1")
        Me.relationFK_MST_ITEMS_MST_CLASS2 = Me.Relations("FK_MST_ITEMS_MST_CLASS2")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CSAccInvDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CSAccInvDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMST_ACCOUNT = New MST_ACCOUNTDataTable()
        MyBase.Tables.Add(Me.tableMST_ACCOUNT)
        Me.tableMST_ITEM_TYPE = New MST_ITEM_TYPEDataTable()
        MyBase.Tables.Add(Me.tableMST_ITEM_TYPE)
        Me.tableMST_ITEMS = New MST_ITEMSDataTable()
        MyBase.Tables.Add(Me.tableMST_ITEMS)
        Me.tableMST_ITMCOLOR = New MST_ITMCOLORDataTable()
        MyBase.Tables.Add(Me.tableMST_ITMCOLOR)
        Me.tableMST_ITMSIZE = New MST_ITMSIZEDataTable()
        MyBase.Tables.Add(Me.tableMST_ITMSIZE)
        Me.tableMST_ITMGRP = New MST_ITMGRPDataTable()
        MyBase.Tables.Add(Me.tableMST_ITMGRP)
        Me.tableCheckItemExistsByItmGrp = New CheckItemExistsByItmGrpDataTable()
        MyBase.Tables.Add(Me.tableCheckItemExistsByItmGrp)
        Me.tableCheckItemExistsByColor = New CheckItemExistsByColorDataTable()
        MyBase.Tables.Add(Me.tableCheckItemExistsByColor)
        Me.tableCheckItemExistsBySize = New CheckItemExistsBySizeDataTable()
        MyBase.Tables.Add(Me.tableCheckItemExistsBySize)
        Me.tableCheckItmHistoryExistsByWarehouse = New CheckItmHistoryExistsByWarehouseDataTable()
        MyBase.Tables.Add(Me.tableCheckItmHistoryExistsByWarehouse)
        Me.tableMST_WAREHOUSE = New MST_WAREHOUSEDataTable()
        MyBase.Tables.Add(Me.tableMST_WAREHOUSE)
        Me.tableMST_CLASS1 = New MST_CLASS1DataTable()
        MyBase.Tables.Add(Me.tableMST_CLASS1)
        Me.tableMST_CLASS2 = New MST_CLASS2DataTable()
        MyBase.Tables.Add(Me.tableMST_CLASS2)
        Me.relationFK_MST_ITEMS_COGS_ACC = New Global.System.Data.DataRelation("FK_MST_ITEMS_COGS_ACC", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.COGS_ACCColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ITEMS_COGS_ACC)
        Me.relationFK_MST_ITEMS_INV_ACC = New Global.System.Data.DataRelation("FK_MST_ITEMS_INV_ACC", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.INV_ACCColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ITEMS_INV_ACC)
        Me.relationFK_MST_ITEMS_MST_ITEM_TYPE = New Global.System.Data.DataRelation("FK_MST_ITEMS_MST_ITEM_TYPE", New Global.System.Data.DataColumn() {Me.tableMST_ITEM_TYPE.ITEM_TYPE_NOColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.ITEM_TYPE_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ITEMS_MST_ITEM_TYPE)
        Me.relationFK_MST_ITEMS_MST_ITMCOLOR = New Global.System.Data.DataRelation("FK_MST_ITEMS_MST_ITMCOLOR", New Global.System.Data.DataColumn() {Me.tableMST_ITMCOLOR.COLOR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.COLOR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ITEMS_MST_ITMCOLOR)
        Me.relationFK_MST_ITEMS_MST_ITMSIZE = New Global.System.Data.DataRelation("FK_MST_ITEMS_MST_ITMSIZE", New Global.System.Data.DataColumn() {Me.tableMST_ITMSIZE.SIZE_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.SIZE_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ITEMS_MST_ITMSIZE)
        Me.relationFK_MST_ITEMS_MST_ITMGRP = New Global.System.Data.DataRelation("FK_MST_ITEMS_MST_ITMGRP", New Global.System.Data.DataColumn() {Me.tableMST_ITMGRP.ITMGRP_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.ITMGRP_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ITEMS_MST_ITMGRP)
        Me.relationFK_MST_ITEMS_MST_CLASS1 = New Global.System.Data.DataRelation("FK_MST_ITEMS_MST_CLASS1", New Global.System.Data.DataColumn() {Me.tableMST_CLASS1.CLASS1_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.CLASS1_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ITEMS_MST_CLASS1)
        Me.relationFK_MST_ITEMS_MST_CLASS2 = New Global.System.Data.DataRelation("FK_MST_ITEMS_MST_CLASS2", New Global.System.Data.DataColumn() {Me.tableMST_CLASS2.CLASS2_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.CLASS2_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ITEMS_MST_CLASS2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ACCOUNT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ITEM_TYPE() As Boolean
        Return false
    End Function
    
End Class
