Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("POSDBDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class POSDBDataset
    Inherits Global.System.Data.DataSet
    
    Private tableMST_ITEM_TYPE As MST_ITEM_TYPEDataTable
    
    Private tableMST_ITEMS As MST_ITEMSDataTable
    
    Private tableMST_ITMCOLOR As MST_ITMCOLORDataTable
    
    Private tableMST_ITMGRP As MST_ITMGRPDataTable
    
    Private tableMST_ITMSIZE As MST_ITMSIZEDataTable
    
    Private tableMST_POSSET As MST_POSSETDataTable
    
    Private tableMST_POSUSER As MST_POSUSERDataTable
    
    Private tableMST_WAREHOUSE As MST_WAREHOUSEDataTable
    
    Private tableTRN_ITEM_BAL As TRN_ITEM_BALDataTable
    
    Private tableTRN_PRMRULES As TRN_PRMRULESDataTable
    
    Private tableTRN_PROMO As TRN_PROMODataTable
    
    Private tableTRN_PROMOITM As TRN_PROMOITMDataTable
    
    Private tableTRN_PROMORP As TRN_PROMORPDataTable
    
    Private tableTRN_POS As TRN_POSDataTable
    
    Private tableTRN_POSD As TRN_POSDDataTable
    
    Private tableTRN_POSPAY As TRN_POSPAYDataTable
    
    Private tableMST_CURRENCY As MST_CURRENCYDataTable
    
    Private tableMST_COMPANY As MST_COMPANYDataTable
    
    Private tableTRN_OPERATION As TRN_OPERATIONDataTable
    
    Private relationFK_MST_ITEMS_MST_ITEM_TYPE As Global.System.Data.DataRelation
    
    Private relationFK_MST_ITEMS_MST_ITMCOLOR As Global.System.Data.DataRelation
    
    Private relationFK_MST_ITEMS_MST_ITMGRP As Global.System.Data.DataRelation
    
    Private relationFK_MST_ITEMS_MST_ITMSIZE As Global.System.Data.DataRelation
    
    Private relationFK_TRN_PRMRULES_TRN_PROMO As Global.System.Data.DataRelation
    
    Private relationFK_TRN_PROMOITM_MST_ITEMS As Global.System.Data.DataRelation
    
    Private relationFK_TRN_PROMOITM_TRN_PROMO As Global.System.Data.DataRelation
    
    Private relationFK_TRN_PROMORP_TRN_PROMORULE As Global.System.Data.DataRelation
    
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
        Me.InitExpressions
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
            If Not (ds.Tables("MST_ITEM_TYPE") Is Nothing) Then
                MyBase.Tables.Add(New MST_ITEM_TYPEDataTable(ds.Tables("MST_ITEM_TYPE")))
            End If
            If Not (ds.Tables("MST_ITEMS") Is Nothing) Then
                MyBase.Tables.Add(New MST_ITEMSDataTable(ds.Tables("MST_ITEMS")))
            End If
            If Not (ds.Tables("MST_ITMCOLOR") Is Nothing) Then
                MyBase.Tables.Add(New MST_ITMCOLORDataTable(ds.Tables("MST_ITMCOLOR")))
            End If
            If Not (ds.Tables("MST_ITMGRP") Is Nothing) Then
                MyBase.Tables.Add(New MST_ITMGRPDataTable(ds.Tables("MST_ITMGRP")))
            End If
            If Not (ds.Tables("MST_ITMSIZE") Is Nothing) Then
                MyBase.Tables.Add(New MST_ITMSIZEDataTable(ds.Tables("MST_ITMSIZE")))
            End If
            If Not (ds.Tables("MST_POSSET") Is Nothing) Then
                MyBase.Tables.Add(New MST_POSSETDataTable(ds.Tables("MST_POSSET")))
            End If
            If Not (ds.Tables("MST_POSUSER") Is Nothing) Then
                MyBase.Tables.Add(New MST_POSUSERDataTable(ds.Tables("MST_POSUSER")))
            End If
            If Not (ds.Tables("MST_WAREHOUSE") Is Nothing) Then
                MyBase.Tables.Add(New MST_WAREHOUSEDataTable(ds.Tables("MST_WAREHOUSE")))
            End If
            If Not (ds.Tables("TRN_ITEM_BAL") Is Nothing) Then
                MyBase.Tables.Add(New TRN_ITEM_BALDataTable(ds.Tables("TRN_ITEM_BAL")))
            End If
            If Not (ds.Tables("TRN_PRMRULES") Is Nothing) Then
                MyBase.Tables.Add(New TRN_PRMRULESDataTable(ds.Tables("TRN_PRMRULES")))
            End If
            If Not (ds.Tables("TRN_PROMO") Is Nothing) Then
                MyBase.Tables.Add(New TRN_PROMODataTable(ds.Tables("TRN_PROMO")))
            End If
            If Not (ds.Tables("TRN_PROMOITM") Is Nothing) Then
                MyBase.Tables.Add(New TRN_PROMOITMDataTable(ds.Tables("TRN_PROMOITM")))
            End If
            If Not (ds.Tables("TRN_PROMORP") Is Nothing) Then
                MyBase.Tables.Add(New TRN_PROMORPDataTable(ds.Tables("TRN_PROMORP")))
            End If
            If Not (ds.Tables("TRN_POS") Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSDataTable(ds.Tables("TRN_POS")))
            End If
            If Not (ds.Tables("TRN_POSD") Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSDDataTable(ds.Tables("TRN_POSD")))
            End If
            If Not (ds.Tables("TRN_POSPAY") Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSPAYDataTable(ds.Tables("TRN_POSPAY")))
            End If
            If Not (ds.Tables("MST_CURRENCY") Is Nothing) Then
                MyBase.Tables.Add(New MST_CURRENCYDataTable(ds.Tables("MST_CURRENCY")))
            End If
            If Not (ds.Tables("MST_COMPANY") Is Nothing) Then
                MyBase.Tables.Add(New MST_COMPANYDataTable(ds.Tables("MST_COMPANY")))
            End If
            If Not (ds.Tables("TRN_OPERATION") Is Nothing) Then
                MyBase.Tables.Add(New TRN_OPERATIONDataTable(ds.Tables("TRN_OPERATION")))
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
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ITEM_TYPE As MST_ITEM_TYPEDataTable
        Get
            Return Me.tableMST_ITEM_TYPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ITEMS As MST_ITEMSDataTable
        Get
            Return Me.tableMST_ITEMS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ITMCOLOR As MST_ITMCOLORDataTable
        Get
            Return Me.tableMST_ITMCOLOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ITMGRP As MST_ITMGRPDataTable
        Get
            Return Me.tableMST_ITMGRP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ITMSIZE As MST_ITMSIZEDataTable
        Get
            Return Me.tableMST_ITMSIZE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_POSSET As MST_POSSETDataTable
        Get
            Return Me.tableMST_POSSET
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_POSUSER As MST_POSUSERDataTable
        Get
            Return Me.tableMST_POSUSER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_WAREHOUSE As MST_WAREHOUSEDataTable
        Get
            Return Me.tableMST_WAREHOUSE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_ITEM_BAL As TRN_ITEM_BALDataTable
        Get
            Return Me.tableTRN_ITEM_BAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_PRMRULES As TRN_PRMRULESDataTable
        Get
            Return Me.tableTRN_PRMRULES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_PROMO As TRN_PROMODataTable
        Get
            Return Me.tableTRN_PROMO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_PROMOITM As TRN_PROMOITMDataTable
        Get
            Return Me.tableTRN_PROMOITM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_PROMORP As TRN_PROMORPDataTable
        Get
            Return Me.tableTRN_PROMORP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_POS As TRN_POSDataTable
        Get
            Return Me.tableTRN_POS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_POSD As TRN_POSDDataTable
        Get
            Return Me.tableTRN_POSD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_POSPAY As TRN_POSPAYDataTable
        Get
            Return Me.tableTRN_POSPAY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_CURRENCY As MST_CURRENCYDataTable
        Get
            Return Me.tableMST_CURRENCY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_COMPANY As MST_COMPANYDataTable
        Get
            Return Me.tableMST_COMPANY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_OPERATION As TRN_OPERATIONDataTable
        Get
            Return Me.tableTRN_OPERATION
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
    Public Shadows ReadOnly Property Tables As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations As Global.System.Data.DataRelationCollection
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
        Dim cln As POSDBDataset = CType(MyBase.Clone,POSDBDataset)
        cln.InitVars
        cln.InitExpressions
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
            If Not (ds.Tables("MST_ITEM_TYPE") Is Nothing) Then
                MyBase.Tables.Add(New MST_ITEM_TYPEDataTable(ds.Tables("MST_ITEM_TYPE")))
            End If
            If Not (ds.Tables("MST_ITEMS") Is Nothing) Then
                MyBase.Tables.Add(New MST_ITEMSDataTable(ds.Tables("MST_ITEMS")))
            End If
            If Not (ds.Tables("MST_ITMCOLOR") Is Nothing) Then
                MyBase.Tables.Add(New MST_ITMCOLORDataTable(ds.Tables("MST_ITMCOLOR")))
            End If
            If Not (ds.Tables("MST_ITMGRP") Is Nothing) Then
                MyBase.Tables.Add(New MST_ITMGRPDataTable(ds.Tables("MST_ITMGRP")))
            End If
            If Not (ds.Tables("MST_ITMSIZE") Is Nothing) Then
                MyBase.Tables.Add(New MST_ITMSIZEDataTable(ds.Tables("MST_ITMSIZE")))
            End If
            If Not (ds.Tables("MST_POSSET") Is Nothing) Then
                MyBase.Tables.Add(New MST_POSSETDataTable(ds.Tables("MST_POSSET")))
            End If
            If Not (ds.Tables("MST_POSUSER") Is Nothing) Then
                MyBase.Tables.Add(New MST_POSUSERDataTable(ds.Tables("MST_POSUSER")))
            End If
            If Not (ds.Tables("MST_WAREHOUSE") Is Nothing) Then
                MyBase.Tables.Add(New MST_WAREHOUSEDataTable(ds.Tables("MST_WAREHOUSE")))
            End If
            If Not (ds.Tables("TRN_ITEM_BAL") Is Nothing) Then
                MyBase.Tables.Add(New TRN_ITEM_BALDataTable(ds.Tables("TRN_ITEM_BAL")))
            End If
            If Not (ds.Tables("TRN_PRMRULES") Is Nothing) Then
                MyBase.Tables.Add(New TRN_PRMRULESDataTable(ds.Tables("TRN_PRMRULES")))
            End If
            If Not (ds.Tables("TRN_PROMO") Is Nothing) Then
                MyBase.Tables.Add(New TRN_PROMODataTable(ds.Tables("TRN_PROMO")))
            End If
            If Not (ds.Tables("TRN_PROMOITM") Is Nothing) Then
                MyBase.Tables.Add(New TRN_PROMOITMDataTable(ds.Tables("TRN_PROMOITM")))
            End If
            If Not (ds.Tables("TRN_PROMORP") Is Nothing) Then
                MyBase.Tables.Add(New TRN_PROMORPDataTable(ds.Tables("TRN_PROMORP")))
            End If
            If Not (ds.Tables("TRN_POS") Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSDataTable(ds.Tables("TRN_POS")))
            End If
            If Not (ds.Tables("TRN_POSD") Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSDDataTable(ds.Tables("TRN_POSD")))
            End If
            If Not (ds.Tables("TRN_POSPAY") Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSPAYDataTable(ds.Tables("TRN_POSPAY")))
            End If
            If Not (ds.Tables("MST_CURRENCY") Is Nothing) Then
                MyBase.Tables.Add(New MST_CURRENCYDataTable(ds.Tables("MST_CURRENCY")))
            End If
            If Not (ds.Tables("MST_COMPANY") Is Nothing) Then
                MyBase.Tables.Add(New MST_COMPANYDataTable(ds.Tables("MST_COMPANY")))
            End If
            If Not (ds.Tables("TRN_OPERATION") Is Nothing) Then
                MyBase.Tables.Add(New TRN_OPERATIONDataTable(ds.Tables("TRN_OPERATION")))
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
        Me.tableMST_ITMGRP = CType(MyBase.Tables("MST_ITMGRP"),MST_ITMGRPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ITMGRP) Is Nothing) Then
                Me.tableMST_ITMGRP.InitVars
            End If
        End If
        Me.tableMST_ITMSIZE = CType(MyBase.Tables("MST_ITMSIZE"),MST_ITMSIZEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ITMSIZE) Is Nothing) Then
                Me.tableMST_ITMSIZE.InitVars
            End If
        End If
        Me.tableMST_POSSET = CType(MyBase.Tables("MST_POSSET"),MST_POSSETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_POSSET) Is Nothing) Then
                Me.tableMST_POSSET.InitVars
            End If
        End If
        Me.tableMST_POSUSER = CType(MyBase.Tables("MST_POSUSER"),MST_POSUSERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_POSUSER) Is Nothing) Then
                Me.tableMST_POSUSER.InitVars
            End If
        End If
        Me.tableMST_WAREHOUSE = CType(MyBase.Tables("MST_WAREHOUSE"),MST_WAREHOUSEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_WAREHOUSE) Is Nothing) Then
                Me.tableMST_WAREHOUSE.InitVars
            End If
        End If
        Me.tableTRN_ITEM_BAL = CType(MyBase.Tables("TRN_ITEM_BAL"),TRN_ITEM_BALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_ITEM_BAL) Is Nothing) Then
                Me.tableTRN_ITEM_BAL.InitVars
            End If
        End If
        Me.tableTRN_PRMRULES = CType(MyBase.Tables("TRN_PRMRULES"),TRN_PRMRULESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_PRMRULES) Is Nothing) Then
                Me.tableTRN_PRMRULES.InitVars
            End If
        End If
        Me.tableTRN_PROMO = CType(MyBase.Tables("TRN_PROMO"),TRN_PROMODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_PROMO) Is Nothing) Then
                Me.tableTRN_PROMO.InitVars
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
        Me.tableMST_CURRENCY = CType(MyBase.Tables("MST_CURRENCY"),MST_CURRENCYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_CURRENCY) Is Nothing) Then
                Me.tableMST_CURRENCY.InitVars
            End If
        End If
        Me.tableMST_COMPANY = CType(MyBase.Tables("MST_COMPANY"),MST_COMPANYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_COMPANY) Is Nothing) Then
                Me.tableMST_COMPANY.InitVars
            End If
        End If
        Me.tableTRN_OPERATION = CType(MyBase.Tables("TRN_OPERATION"),TRN_OPERATIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_OPERATION) Is Nothing) Then
                Me.tableTRN_OPERATION.InitVars
            End If
        End If
        Me.relationFK_MST_ITEMS_MST_ITEM_TYPE = Me.Relations("FK_MST_ITEMS_MST_ITEM_TYPE")
        Me.relationFK_MST_ITEMS_MST_ITMCOLOR = Me.Relations("FK_MST_ITEMS_MST_ITMCOLOR")
        Me.relationFK_MST_ITEMS_MST_ITMGRP = Me.Relations("FK_MST_ITEMS_MST_ITMGRP")
        Me.relationFK_MST_ITEMS_MST_ITMSIZE = Me.Relations("FK_MST_ITEMS_MST_ITMSIZE")
        Me.relationFK_TRN_PRMRULES_TRN_PROMO = Me.Relations("FK_TRN_PRMRULES_TRN_PROMO")
        Me.relationFK_TRN_PROMOITM_MST_ITEMS = Me.Relations("FK_TRN_PROMOITM_MST_ITEMS")
        Me.relationFK_TRN_PROMOITM_TRN_PROMO = Me.Relations("FK_TRN_PROMOITM_TRN_PROMO")
        Me.relationFK_TRN_PROMORP_TRN_PROMORULE = Me.Relations("FK_TRN_PROMORP_TRN_PROMORULE")
        Me.relationFK_TRN_POSD_TRN_POS = Me.Relations("FK_TRN_POSD_TRN_POS")
        Me.relationFK_TRN_POSPAY_TRN_POS = Me.Relations("FK_TRN_POSPAY_TRN_POS")
    End Sub
    
End Class
