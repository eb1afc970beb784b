'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("GarvoZaRcvDataset"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Public Class GarvoZaRcvDataset
    Inherits Global.System.Data.DataSet

    Private tableMST_ITEMS As MST_ITEMSDataTable

    Private tableTRN_RC As TRN_RCDataTable

    Private tableTRN_RCD As TRN_RCDDataTable

    Private tableMST_WAREHOUSE As MST_WAREHOUSEDataTable

    Private tableCheckRCExists As CheckRCExistsDataTable

    Private tableMST_VENDOR As MST_VENDORDataTable

    Private relationFK_TRN_RCD_ITEM_NO As Global.System.Data.DataRelation

    Private relationFK_TRN_RCD_TRN_RC As Global.System.Data.DataRelation

    Private relationFK_TRN_RC_MST_WAREHOUSE As Global.System.Data.DataRelation

    Private relationTRN_RCD_MST_WAREHOUSE As Global.System.Data.DataRelation

    Private relationFK_TRN_RC_MST_VENDOR As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()

        MyBase.New()

        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged

        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler

        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()

        Me.InitExpressions()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)

        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)

            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged

            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1

            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1

            Return
        End If

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then

            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))

            If (Not (ds.Tables("MST_ITEMS")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITEMSDataTable(ds.Tables("MST_ITEMS")))
            End If

            If (Not (ds.Tables("TRN_RC")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_RCDataTable(ds.Tables("TRN_RC")))
            End If

            If (Not (ds.Tables("TRN_RCD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_RCDDataTable(ds.Tables("TRN_RCD")))
            End If

            If (Not (ds.Tables("MST_WAREHOUSE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_WAREHOUSEDataTable(ds.Tables("MST_WAREHOUSE")))
            End If

            If (Not (ds.Tables("CheckRCExists")) Is Nothing) Then
                MyBase.Tables.Add(New CheckRCExistsDataTable(ds.Tables("CheckRCExists")))
            End If

            If (Not (ds.Tables("MST_VENDOR")) Is Nothing) Then
                MyBase.Tables.Add(New MST_VENDORDataTable(ds.Tables("MST_VENDOR")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions()
        End If
        Me.GetSerializationData(info, context)

        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property MST_ITEMS() As MST_ITEMSDataTable
        Get
            Return Me.tableMST_ITEMS
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TRN_RC() As TRN_RCDataTable
        Get
            Return Me.tableTRN_RC
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TRN_RCD() As TRN_RCDDataTable
        Get
            Return Me.tableTRN_RCD
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property MST_WAREHOUSE() As MST_WAREHOUSEDataTable
        Get
            Return Me.tableMST_WAREHOUSE
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CheckRCExists() As CheckRCExistsDataTable
        Get
            Return Me.tableCheckRCExists
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property MST_VENDOR() As MST_VENDORDataTable
        Get
            Return Me.tableMST_VENDOR
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()

        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As GarvoZaRcvDataset = CType(MyBase.Clone, GarvoZaRcvDataset)

        cln.InitVars()
        cln.InitExpressions()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode

        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)

        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()

            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)

            If (Not (ds.Tables("MST_ITEMS")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ITEMSDataTable(ds.Tables("MST_ITEMS")))
            End If

            If (Not (ds.Tables("TRN_RC")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_RCDataTable(ds.Tables("TRN_RC")))
            End If

            If (Not (ds.Tables("TRN_RCD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_RCDDataTable(ds.Tables("TRN_RCD")))
            End If

            If (Not (ds.Tables("MST_WAREHOUSE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_WAREHOUSEDataTable(ds.Tables("MST_WAREHOUSE")))
            End If

            If (Not (ds.Tables("CheckRCExists")) Is Nothing) Then
                MyBase.Tables.Add(New CheckRCExistsDataTable(ds.Tables("CheckRCExists")))
            End If

            If (Not (ds.Tables("MST_VENDOR")) Is Nothing) Then
                MyBase.Tables.Add(New MST_VENDORDataTable(ds.Tables("MST_VENDOR")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema

        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0

        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)

        Me.tableMST_ITEMS = CType(MyBase.Tables("MST_ITEMS"), MST_ITEMSDataTable)
        If (initTable = True) Then

            If (Not (Me.tableMST_ITEMS) Is Nothing) Then
                Me.tableMST_ITEMS.InitVars()
            End If
        End If

        Me.tableTRN_RC = CType(MyBase.Tables("TRN_RC"), TRN_RCDataTable)
        If (initTable = True) Then

            If (Not (Me.tableTRN_RC) Is Nothing) Then
                Me.tableTRN_RC.InitVars()
            End If
        End If

        Me.tableTRN_RCD = CType(MyBase.Tables("TRN_RCD"), TRN_RCDDataTable)
        If (initTable = True) Then

            If (Not (Me.tableTRN_RCD) Is Nothing) Then
                Me.tableTRN_RCD.InitVars()
            End If
        End If

        Me.tableMST_WAREHOUSE = CType(MyBase.Tables("MST_WAREHOUSE"), MST_WAREHOUSEDataTable)
        If (initTable = True) Then

            If (Not (Me.tableMST_WAREHOUSE) Is Nothing) Then
                Me.tableMST_WAREHOUSE.InitVars()
            End If
        End If

        Me.tableCheckRCExists = CType(MyBase.Tables("CheckRCExists"), CheckRCExistsDataTable)
        If (initTable = True) Then

            If (Not (Me.tableCheckRCExists) Is Nothing) Then
                Me.tableCheckRCExists.InitVars()
            End If
        End If

        Me.tableMST_VENDOR = CType(MyBase.Tables("MST_VENDOR"), MST_VENDORDataTable)

        If (initTable = True) Then

            If (Not (Me.tableMST_VENDOR) Is Nothing) Then
                Me.tableMST_VENDOR.InitVars()
            End If
        End If

        Me.relationFK_TRN_RCD_ITEM_NO = Me.Relations("FK_TRN_RCD_ITEM_NO")
        Me.relationFK_TRN_RCD_TRN_RC = Me.Relations("FK_TRN_RCD_TRN_RC")
        Me.relationFK_TRN_RC_MST_WAREHOUSE = Me.Relations("FK_TRN_RC_MST_WAREHOUSE")
        Me.relationTRN_RCD_MST_WAREHOUSE = Me.Relations("TRN_RCD_MST_WAREHOUSE")
        Me.relationFK_TRN_RC_MST_VENDOR = Me.Relations("FK_TRN_RC_MST_VENDOR")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()

        Me.DataSetName = "GarvoZaRcvDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/GarvoZaRcvDataset.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

        Me.tableMST_ITEMS = New MST_ITEMSDataTable

        MyBase.Tables.Add(Me.tableMST_ITEMS)

        Me.tableTRN_RC = New TRN_RCDataTable(False)

        MyBase.Tables.Add(Me.tableTRN_RC)

        Me.tableTRN_RCD = New TRN_RCDDataTable(False)

        MyBase.Tables.Add(Me.tableTRN_RCD)

        Me.tableMST_WAREHOUSE = New MST_WAREHOUSEDataTable

        MyBase.Tables.Add(Me.tableMST_WAREHOUSE)

        Me.tableCheckRCExists = New CheckRCExistsDataTable

        MyBase.Tables.Add(Me.tableCheckRCExists)

        Me.tableMST_VENDOR = New MST_VENDORDataTable

        MyBase.Tables.Add(Me.tableMST_VENDOR)

        Me.relationFK_TRN_RCD_ITEM_NO = New Global.System.Data.DataRelation("FK_TRN_RCD_ITEM_NO", New Global.System.Data.DataColumn() {Me.tableMST_ITEMS.ITEM_NOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_RCD.ITEM_NOColumn}, False)

        Me.Relations.Add(Me.relationFK_TRN_RCD_ITEM_NO)

        Me.relationFK_TRN_RCD_TRN_RC = New Global.System.Data.DataRelation("FK_TRN_RCD_TRN_RC", New Global.System.Data.DataColumn() {Me.tableTRN_RC.RCNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_RCD.RCNOColumn}, False)

        Me.Relations.Add(Me.relationFK_TRN_RCD_TRN_RC)

        Me.relationFK_TRN_RC_MST_WAREHOUSE = New Global.System.Data.DataRelation("FK_TRN_RC_MST_WAREHOUSE", New Global.System.Data.DataColumn() {Me.tableMST_WAREHOUSE.WHNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_RC.WHNOColumn}, False)

        Me.Relations.Add(Me.relationFK_TRN_RC_MST_WAREHOUSE)

        Me.relationTRN_RCD_MST_WAREHOUSE = New Global.System.Data.DataRelation("TRN_RCD_MST_WAREHOUSE", New Global.System.Data.DataColumn() {Me.tableMST_WAREHOUSE.WHNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_RCD.WHNOColumn}, False)

        Me.Relations.Add(Me.relationTRN_RCD_MST_WAREHOUSE)

        Me.relationFK_TRN_RC_MST_VENDOR = New Global.System.Data.DataRelation("FK_TRN_RC_MST_VENDOR", New Global.System.Data.DataColumn() {Me.tableMST_VENDOR.VENDOR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_RC.VENDOR_CODEColumn}, False)

        Me.Relations.Add(Me.relationFK_TRN_RC_MST_VENDOR)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMST_ITEMS() As Boolean

        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeTRN_RC() As Boolean

        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeTRN_RCD() As Boolean

        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMST_WAREHOUSE() As Boolean

        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCheckRCExists() As Boolean

        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMST_VENDOR() As Boolean

        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)

        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As GarvoZaRcvDataset = New GarvoZaRcvDataset

        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType

        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence

        xs.Add(ds.GetSchemaSerializable)

        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny

        any1.Namespace = ds.Namespace

        sequence.Items.Add(any1)

        type.Particle = sequence

        Return type
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitExpressions()
        Me.TRN_RC.TOTAL_PRICEColumn.Expression = "SUM(CHILD(FK_TRN_RCD_TRN_RC).TOTAL_PRICE)"
        Me.TRN_RCD.TOTAL_PRICEColumn.Expression = "UNIT_PRICE * QTY"
    End Sub

    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class MST_ITEMSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnITEM_NO As Global.System.Data.DataColumn

        Private columnITEM_CODE As Global.System.Data.DataColumn

        Private columnITEM_NAME As Global.System.Data.DataColumn

        Private columnUNIT_PRICE As Global.System.Data.DataColumn

        Private columnSTD_COST As Global.System.Data.DataColumn

        Private columnISACTIVE As Global.System.Data.DataColumn

        Private columnITEM_TYPE_NO As Global.System.Data.DataColumn

        Private columnCOLOR_CODE As Global.System.Data.DataColumn

        Private columnSIZE_CODE As Global.System.Data.DataColumn

        Private columnITMGRP_CODE As Global.System.Data.DataColumn

        Private columnCOLOR_NAME As Global.System.Data.DataColumn

        Private columnSIZE_NAME As Global.System.Data.DataColumn

        Private columnITMGRP_NAME As Global.System.Data.DataColumn

        Private columnBARCODE1 As Global.System.Data.DataColumn

        Private columnBARCODE2 As Global.System.Data.DataColumn

        Private columnBARCODE3 As Global.System.Data.DataColumn

        Private columnBARCODE4 As Global.System.Data.DataColumn

        Private columnBARCODE5 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()

            MyBase.New()
            Me.TableName = "MST_ITEMS"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)

            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)

            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ITEM_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ITEM_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_CODE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ITEM_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UNIT_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_PRICE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property STD_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTD_COST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ISACTIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISACTIVE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ITEM_TYPE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_TYPE_NO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property COLOR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLOR_CODE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SIZE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIZE_CODE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ITMGRP_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITMGRP_CODE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property COLOR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLOR_NAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SIZE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIZE_NAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ITMGRP_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITMGRP_NAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BARCODE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BARCODE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BARCODE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BARCODE4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BARCODE5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_ITEMSRow
            Get
                Return CType(Me.Rows(index), MST_ITEMSRow)
            End Get
        End Property

        Public Event MST_ITEMSRowChanging As MST_ITEMSRowChangeEventHandler

        Public Event MST_ITEMSRowChanged As MST_ITEMSRowChangeEventHandler

        Public Event MST_ITEMSRowDeleting As MST_ITEMSRowChangeEventHandler

        Public Event MST_ITEMSRowDeleted As MST_ITEMSRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddMST_ITEMSRow(ByVal row As MST_ITEMSRow)

            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddMST_ITEMSRow(ByVal ITEM_NO As Integer, ByVal ITEM_CODE As String, ByVal ITEM_NAME As String, ByVal UNIT_PRICE As Decimal, ByVal STD_COST As Decimal, ByVal ISACTIVE As Boolean, ByVal ITEM_TYPE_NO As Integer, ByVal COLOR_CODE As String, ByVal SIZE_CODE As String, ByVal ITMGRP_CODE As String, ByVal COLOR_NAME As String, ByVal SIZE_NAME As String, ByVal ITMGRP_NAME As String, ByVal BARCODE1 As String, ByVal BARCODE2 As String, ByVal BARCODE3 As String, ByVal BARCODE4 As String, ByVal BARCODE5 As String) As MST_ITEMSRow

            Dim rowMST_ITEMSRow As MST_ITEMSRow = CType(Me.NewRow, MST_ITEMSRow)

            Dim columnValuesArray() As Object = New Object() {ITEM_NO, ITEM_CODE, ITEM_NAME, UNIT_PRICE, STD_COST, ISACTIVE, ITEM_TYPE_NO, COLOR_CODE, SIZE_CODE, ITMGRP_CODE, COLOR_NAME, SIZE_NAME, ITMGRP_NAME, BARCODE1, BARCODE2, BARCODE3, BARCODE4, BARCODE5}

            rowMST_ITEMSRow.ItemArray = columnValuesArray

            Me.Rows.Add(rowMST_ITEMSRow)

            Return rowMST_ITEMSRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByITEM_NO(ByVal ITEM_NO As Integer) As MST_ITEMSRow

            Return CType(Me.Rows.Find(New Object() {ITEM_NO}), MST_ITEMSRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable

            Dim cln As MST_ITEMSDataTable = CType(MyBase.Clone, MST_ITEMSDataTable)

            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable

            Return New MST_ITEMSDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()

            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")

            Me.columnITEM_CODE = MyBase.Columns("ITEM_CODE")

            Me.columnITEM_NAME = MyBase.Columns("ITEM_NAME")

            Me.columnUNIT_PRICE = MyBase.Columns("UNIT_PRICE")

            Me.columnSTD_COST = MyBase.Columns("STD_COST")

            Me.columnISACTIVE = MyBase.Columns("ISACTIVE")

            Me.columnITEM_TYPE_NO = MyBase.Columns("ITEM_TYPE_NO")

            Me.columnCOLOR_CODE = MyBase.Columns("COLOR_CODE")

            Me.columnSIZE_CODE = MyBase.Columns("SIZE_CODE")

            Me.columnITMGRP_CODE = MyBase.Columns("ITMGRP_CODE")

            Me.columnCOLOR_NAME = MyBase.Columns("COLOR_NAME")

            Me.columnSIZE_NAME = MyBase.Columns("SIZE_NAME")

            Me.columnITMGRP_NAME = MyBase.Columns("ITMGRP_NAME")

            Me.columnBARCODE1 = MyBase.Columns("BARCODE1")

            Me.columnBARCODE2 = MyBase.Columns("BARCODE2")

            Me.columnBARCODE3 = MyBase.Columns("BARCODE3")

            Me.columnBARCODE4 = MyBase.Columns("BARCODE4")

            Me.columnBARCODE5 = MyBase.Columns("BARCODE5")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()

            Me.columnITEM_NO = New Global.System.Data.DataColumn("ITEM_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnITEM_NO)

            Me.columnITEM_CODE = New Global.System.Data.DataColumn("ITEM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnITEM_CODE)

            Me.columnITEM_NAME = New Global.System.Data.DataColumn("ITEM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnITEM_NAME)

            Me.columnUNIT_PRICE = New Global.System.Data.DataColumn("UNIT_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnUNIT_PRICE)

            Me.columnSTD_COST = New Global.System.Data.DataColumn("STD_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnSTD_COST)

            Me.columnISACTIVE = New Global.System.Data.DataColumn("ISACTIVE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnISACTIVE)

            Me.columnITEM_TYPE_NO = New Global.System.Data.DataColumn("ITEM_TYPE_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnITEM_TYPE_NO)

            Me.columnCOLOR_CODE = New Global.System.Data.DataColumn("COLOR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnCOLOR_CODE)

            Me.columnSIZE_CODE = New Global.System.Data.DataColumn("SIZE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnSIZE_CODE)

            Me.columnITMGRP_CODE = New Global.System.Data.DataColumn("ITMGRP_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnITMGRP_CODE)

            Me.columnCOLOR_NAME = New Global.System.Data.DataColumn("COLOR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnCOLOR_NAME)

            Me.columnSIZE_NAME = New Global.System.Data.DataColumn("SIZE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnSIZE_NAME)

            Me.columnITMGRP_NAME = New Global.System.Data.DataColumn("ITMGRP_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnITMGRP_NAME)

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

            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnITEM_NO}, True))

            Me.columnITEM_NO.AllowDBNull = False

            Me.columnITEM_NO.Unique = True

            Me.columnITEM_CODE.AllowDBNull = False

            Me.columnITEM_CODE.MaxLength = 15

            Me.columnITEM_NAME.MaxLength = 50

            Me.columnUNIT_PRICE.AllowDBNull = False

            Me.columnSTD_COST.AllowDBNull = False

            Me.columnISACTIVE.AllowDBNull = False

            Me.columnITEM_TYPE_NO.AllowDBNull = False

            Me.columnCOLOR_CODE.MaxLength = 10

            Me.columnSIZE_CODE.MaxLength = 10

            Me.columnITMGRP_CODE.MaxLength = 10

            Me.columnCOLOR_NAME.MaxLength = 20

            Me.columnSIZE_NAME.MaxLength = 20

            Me.columnITMGRP_NAME.MaxLength = 20

            Me.columnBARCODE1.MaxLength = 20

            Me.columnBARCODE2.MaxLength = 20

            Me.columnBARCODE3.MaxLength = 20

            Me.columnBARCODE4.MaxLength = 20

            Me.columnBARCODE5.MaxLength = 20
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewMST_ITEMSRow() As MST_ITEMSRow

            Return CType(Me.NewRow, MST_ITEMSRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow

            Return New MST_ITEMSRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type

            Return GetType(MST_ITEMSRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)

            RaiseEvent MST_ITEMSRowChanged(Me, New MST_ITEMSRowChangeEvent(CType(e.Row, MST_ITEMSRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)

            RaiseEvent MST_ITEMSRowChanging(Me, New MST_ITEMSRowChangeEvent(CType(e.Row, MST_ITEMSRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)

            RaiseEvent MST_ITEMSRowDeleted(Me, New MST_ITEMSRowChangeEvent(CType(e.Row, MST_ITEMSRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)

            RaiseEvent MST_ITEMSRowDeleting(Me, New MST_ITEMSRowChangeEvent(CType(e.Row, MST_ITEMSRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveMST_ITEMSRow(ByVal row As MST_ITEMSRow)

            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType

            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType

            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence

            Dim ds As GarvoZaRcvDataset = New GarvoZaRcvDataset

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

            attribute2.FixedValue = "MST_ITEMSDataTable"

            type.Attributes.Add(attribute2)

            type.Particle = sequence

            Return type
        End Function
    End Class

    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class TRN_RCDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnRCNO As Global.System.Data.DataColumn

        Private columnTRAN_CODE As Global.System.Data.DataColumn

        Private columnTRAN_DATE As Global.System.Data.DataColumn

        Private columnWHNO As Global.System.Data.DataColumn

        Private columnMEMO As Global.System.Data.DataColumn

        Private columnRC_AMT As Global.System.Data.DataColumn

        Private columnACC_YEAR As Global.System.Data.DataColumn

        Private columnACC_MONTH As Global.System.Data.DataColumn

        Private columnVENDOR_CODE As Global.System.Data.DataColumn

        Private columnTOTAL_PRICE As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()

            MyClass.New(False)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal initExpressions As Boolean)

            MyBase.New()
            Me.TableName = "TRN_RC"
            Me.BeginInit()
            Me.InitClass()
            If (initExpressions = True) Then
                Me.InitExpressions()
            End If
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)

            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)

            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RCNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCNO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TRAN_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAN_CODE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TRAN_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAN_DATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property WHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWHNO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MEMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEMO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RC_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_AMT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ACC_YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_YEAR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ACC_MONTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_MONTH
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VENDOR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDOR_CODE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TOTAL_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_PRICE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_RCRow
            Get
                Return CType(Me.Rows(index), TRN_RCRow)
            End Get
        End Property

        Public Event TRN_RCRowChanging As TRN_RCRowChangeEventHandler

        Public Event TRN_RCRowChanged As TRN_RCRowChangeEventHandler

        Public Event TRN_RCRowDeleting As TRN_RCRowChangeEventHandler

        Public Event TRN_RCRowDeleted As TRN_RCRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddTRN_RCRow(ByVal row As TRN_RCRow)

            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddTRN_RCRow(ByVal RCNO As Integer, ByVal TRAN_CODE As String, ByVal TRAN_DATE As Date, ByVal parentMST_WAREHOUSERowByFK_TRN_RC_MST_WAREHOUSE As MST_WAREHOUSERow, ByVal MEMO As String, ByVal RC_AMT As Decimal, ByVal ACC_YEAR As Integer, ByVal ACC_MONTH As Integer, ByVal parentMST_VENDORRowByFK_TRN_RC_MST_VENDOR As MST_VENDORRow, ByVal TOTAL_PRICE As Decimal) As TRN_RCRow

            Dim rowTRN_RCRow As TRN_RCRow = CType(Me.NewRow, TRN_RCRow)

            Dim columnValuesArray() As Object = New Object() {RCNO, TRAN_CODE, TRAN_DATE, parentMST_WAREHOUSERowByFK_TRN_RC_MST_WAREHOUSE(0), MEMO, RC_AMT, ACC_YEAR, ACC_MONTH, parentMST_VENDORRowByFK_TRN_RC_MST_VENDOR(0), TOTAL_PRICE}

            rowTRN_RCRow.ItemArray = columnValuesArray

            Me.Rows.Add(rowTRN_RCRow)

            Return rowTRN_RCRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByRCNO(ByVal RCNO As Integer) As TRN_RCRow

            Return CType(Me.Rows.Find(New Object() {RCNO}), TRN_RCRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable

            Dim cln As TRN_RCDataTable = CType(MyBase.Clone, TRN_RCDataTable)

            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable

            Return New TRN_RCDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()

            Me.columnRCNO = MyBase.Columns("RCNO")

            Me.columnTRAN_CODE = MyBase.Columns("TRAN_CODE")

            Me.columnTRAN_DATE = MyBase.Columns("TRAN_DATE")

            Me.columnWHNO = MyBase.Columns("WHNO")

            Me.columnMEMO = MyBase.Columns("MEMO")

            Me.columnRC_AMT = MyBase.Columns("RC_AMT")

            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")

            Me.columnACC_MONTH = MyBase.Columns("ACC_MONTH")

            Me.columnVENDOR_CODE = MyBase.Columns("VENDOR_CODE")

            Me.columnTOTAL_PRICE = MyBase.Columns("TOTAL_PRICE")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()

            Me.columnRCNO = New Global.System.Data.DataColumn("RCNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnRCNO)

            Me.columnTRAN_CODE = New Global.System.Data.DataColumn("TRAN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnTRAN_CODE)

            Me.columnTRAN_DATE = New Global.System.Data.DataColumn("TRAN_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnTRAN_DATE)

            Me.columnWHNO = New Global.System.Data.DataColumn("WHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnWHNO)

            Me.columnMEMO = New Global.System.Data.DataColumn("MEMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnMEMO)

            Me.columnRC_AMT = New Global.System.Data.DataColumn("RC_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnRC_AMT)

            Me.columnACC_YEAR = New Global.System.Data.DataColumn("ACC_YEAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnACC_YEAR)

            Me.columnACC_MONTH = New Global.System.Data.DataColumn("ACC_MONTH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnACC_MONTH)

            Me.columnVENDOR_CODE = New Global.System.Data.DataColumn("VENDOR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnVENDOR_CODE)

            Me.columnTOTAL_PRICE = New Global.System.Data.DataColumn("TOTAL_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnTOTAL_PRICE)

            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRCNO}, True))

            Me.columnRCNO.AllowDBNull = False

            Me.columnRCNO.Unique = True

            Me.columnTRAN_CODE.AllowDBNull = False

            Me.columnTRAN_CODE.MaxLength = 15

            Me.columnTRAN_DATE.AllowDBNull = False

            Me.columnWHNO.AllowDBNull = False

            Me.columnMEMO.MaxLength = 150

            Me.columnRC_AMT.AllowDBNull = False

            Me.columnACC_YEAR.AllowDBNull = False

            Me.columnACC_MONTH.AllowDBNull = False

            Me.columnVENDOR_CODE.AllowDBNull = False

            Me.columnVENDOR_CODE.MaxLength = 10

            Me.columnTOTAL_PRICE.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTRN_RCRow() As TRN_RCRow

            Return CType(Me.NewRow, TRN_RCRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow

            Return New TRN_RCRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type

            Return GetType(TRN_RCRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitExpressions()
            Me.TOTAL_PRICEColumn.Expression = "SUM(CHILD(FK_TRN_RCD_TRN_RC).TOTAL_PRICE)"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)

            RaiseEvent TRN_RCRowChanged(Me, New TRN_RCRowChangeEvent(CType(e.Row, TRN_RCRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)

            RaiseEvent TRN_RCRowChanging(Me, New TRN_RCRowChangeEvent(CType(e.Row, TRN_RCRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)

            RaiseEvent TRN_RCRowDeleted(Me, New TRN_RCRowChangeEvent(CType(e.Row, TRN_RCRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)

            RaiseEvent TRN_RCRowDeleting(Me, New TRN_RCRowChangeEvent(CType(e.Row, TRN_RCRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveTRN_RCRow(ByVal row As TRN_RCRow)

            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType

            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType

            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence

            Dim ds As GarvoZaRcvDataset = New GarvoZaRcvDataset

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

            attribute2.FixedValue = "TRN_RCDataTable"

            type.Attributes.Add(attribute2)

            type.Particle = sequence

            Return type
        End Function
    End Class

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TRN_RCDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnRCDNO As Global.System.Data.DataColumn

        Private columnRCNO As Global.System.Data.DataColumn

        Private columnWHNO As Global.System.Data.DataColumn

        Private columnITEM_NO As Global.System.Data.DataColumn

        Private columnITEM_CODE As Global.System.Data.DataColumn

        Private columnQTY As Global.System.Data.DataColumn

        Private columnUNIT_PRICE As Global.System.Data.DataColumn

        Private columnTOTAL_PRICE As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()

            MyClass.New(False)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal initExpressions As Boolean)

            MyBase.New()
            Me.TableName = "TRN_RCD"
            Me.BeginInit()
            Me.InitClass()
            If (initExpressions = True) Then
                Me.InitExpressions()
            End If
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)

            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)

            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RCDNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCDNO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RCNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCNO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property WHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWHNO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ITEM_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ITEM_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_CODE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UNIT_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_PRICE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TOTAL_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_PRICE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_RCDRow
            Get
                Return CType(Me.Rows(index), TRN_RCDRow)
            End Get
        End Property

        Public Event TRN_RCDRowChanging As TRN_RCDRowChangeEventHandler

        Public Event TRN_RCDRowChanged As TRN_RCDRowChangeEventHandler

        Public Event TRN_RCDRowDeleting As TRN_RCDRowChangeEventHandler

        Public Event TRN_RCDRowDeleted As TRN_RCDRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddTRN_RCDRow(ByVal row As TRN_RCDRow)

            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddTRN_RCDRow(ByVal RCDNO As Integer, ByVal parentTRN_RCRowByFK_TRN_RCD_TRN_RC As TRN_RCRow, ByVal parentMST_WAREHOUSERowByTRN_RCD_MST_WAREHOUSE As MST_WAREHOUSERow, ByVal parentMST_ITEMSRowByFK_TRN_RCD_ITEM_NO As MST_ITEMSRow, ByVal ITEM_CODE As String, ByVal QTY As Integer, ByVal UNIT_PRICE As Decimal, ByVal TOTAL_PRICE As Decimal) As TRN_RCDRow

            Dim rowTRN_RCDRow As TRN_RCDRow = CType(Me.NewRow, TRN_RCDRow)

            Dim columnValuesArray() As Object = New Object() {RCDNO, parentTRN_RCRowByFK_TRN_RCD_TRN_RC(0), parentMST_WAREHOUSERowByTRN_RCD_MST_WAREHOUSE(0), parentMST_ITEMSRowByFK_TRN_RCD_ITEM_NO(0), ITEM_CODE, QTY, UNIT_PRICE, TOTAL_PRICE}

            rowTRN_RCDRow.ItemArray = columnValuesArray

            Me.Rows.Add(rowTRN_RCDRow)

            Return rowTRN_RCDRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByRCDNO(ByVal RCDNO As Integer) As TRN_RCDRow

            Return CType(Me.Rows.Find(New Object() {RCDNO}), TRN_RCDRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable

            Dim cln As TRN_RCDDataTable = CType(MyBase.Clone, TRN_RCDDataTable)

            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable

            Return New TRN_RCDDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()

            Me.columnRCDNO = MyBase.Columns("RCDNO")

            Me.columnRCNO = MyBase.Columns("RCNO")

            Me.columnWHNO = MyBase.Columns("WHNO")

            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")

            Me.columnITEM_CODE = MyBase.Columns("ITEM_CODE")

            Me.columnQTY = MyBase.Columns("QTY")

            Me.columnUNIT_PRICE = MyBase.Columns("UNIT_PRICE")

            Me.columnTOTAL_PRICE = MyBase.Columns("TOTAL_PRICE")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()

            Me.columnRCDNO = New Global.System.Data.DataColumn("RCDNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnRCDNO)

            Me.columnRCNO = New Global.System.Data.DataColumn("RCNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnRCNO)

            Me.columnWHNO = New Global.System.Data.DataColumn("WHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnWHNO)

            Me.columnITEM_NO = New Global.System.Data.DataColumn("ITEM_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnITEM_NO)

            Me.columnITEM_CODE = New Global.System.Data.DataColumn("ITEM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnITEM_CODE)

            Me.columnQTY = New Global.System.Data.DataColumn("QTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnQTY)

            Me.columnUNIT_PRICE = New Global.System.Data.DataColumn("UNIT_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnUNIT_PRICE)

            Me.columnTOTAL_PRICE = New Global.System.Data.DataColumn("TOTAL_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnTOTAL_PRICE)

            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRCDNO}, True))

            Me.columnRCDNO.AllowDBNull = False

            Me.columnRCDNO.Unique = True

            Me.columnRCNO.AllowDBNull = False

            Me.columnWHNO.AllowDBNull = False

            Me.columnITEM_NO.AllowDBNull = False

            Me.columnITEM_CODE.AllowDBNull = False

            Me.columnITEM_CODE.MaxLength = 15

            Me.columnQTY.AllowDBNull = False

            Me.columnUNIT_PRICE.AllowDBNull = False

            Me.columnTOTAL_PRICE.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTRN_RCDRow() As TRN_RCDRow

            Return CType(Me.NewRow, TRN_RCDRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow

            Return New TRN_RCDRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type

            Return GetType(TRN_RCDRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitExpressions()
            Me.TOTAL_PRICEColumn.Expression = "UNIT_PRICE * QTY"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)

            RaiseEvent TRN_RCDRowChanged(Me, New TRN_RCDRowChangeEvent(CType(e.Row, TRN_RCDRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)

            RaiseEvent TRN_RCDRowChanging(Me, New TRN_RCDRowChangeEvent(CType(e.Row, TRN_RCDRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)

            RaiseEvent TRN_RCDRowDeleted(Me, New TRN_RCDRowChangeEvent(CType(e.Row, TRN_RCDRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)

            RaiseEvent TRN_RCDRowDeleting(Me, New TRN_RCDRowChangeEvent(CType(e.Row, TRN_RCDRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveTRN_RCDRow(ByVal row As TRN_RCDRow)

            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType

            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType

            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence

            Dim ds As GarvoZaRcvDataset = New GarvoZaRcvDataset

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

            attribute2.FixedValue = "TRN_RCDDataTable"

            type.Attributes.Add(attribute2)

            type.Particle = sequence

            Return type
        End Function
    End Class

    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class MST_WAREHOUSEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnWHNO As Global.System.Data.DataColumn

        Private columnWH_NAME As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()

            MyBase.New()
            Me.TableName = "MST_WAREHOUSE"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)

            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)

            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property WHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWHNO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property WH_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWH_NAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_WAREHOUSERow
            Get
                Return CType(Me.Rows(index), MST_WAREHOUSERow)
            End Get
        End Property

        Public Event MST_WAREHOUSERowChanging As MST_WAREHOUSERowChangeEventHandler

        Public Event MST_WAREHOUSERowChanged As MST_WAREHOUSERowChangeEventHandler

        Public Event MST_WAREHOUSERowDeleting As MST_WAREHOUSERowChangeEventHandler

        Public Event MST_WAREHOUSERowDeleted As MST_WAREHOUSERowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddMST_WAREHOUSERow(ByVal row As MST_WAREHOUSERow)

            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddMST_WAREHOUSERow(ByVal WHNO As Integer, ByVal WH_NAME As String) As MST_WAREHOUSERow

            Dim rowMST_WAREHOUSERow As MST_WAREHOUSERow = CType(Me.NewRow, MST_WAREHOUSERow)

            Dim columnValuesArray() As Object = New Object() {WHNO, WH_NAME}

            rowMST_WAREHOUSERow.ItemArray = columnValuesArray

            Me.Rows.Add(rowMST_WAREHOUSERow)

            Return rowMST_WAREHOUSERow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByWHNO(ByVal WHNO As Integer) As MST_WAREHOUSERow

            Return CType(Me.Rows.Find(New Object() {WHNO}), MST_WAREHOUSERow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable

            Dim cln As MST_WAREHOUSEDataTable = CType(MyBase.Clone, MST_WAREHOUSEDataTable)

            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable

            Return New MST_WAREHOUSEDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()

            Me.columnWHNO = MyBase.Columns("WHNO")

            Me.columnWH_NAME = MyBase.Columns("WH_NAME")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()

            Me.columnWHNO = New Global.System.Data.DataColumn("WHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnWHNO)

            Me.columnWH_NAME = New Global.System.Data.DataColumn("WH_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnWH_NAME)

            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWHNO}, True))

            Me.columnWHNO.AllowDBNull = False

            Me.columnWHNO.Unique = True

            Me.columnWH_NAME.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewMST_WAREHOUSERow() As MST_WAREHOUSERow

            Return CType(Me.NewRow, MST_WAREHOUSERow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow

            Return New MST_WAREHOUSERow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type

            Return GetType(MST_WAREHOUSERow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)

            RaiseEvent MST_WAREHOUSERowChanged(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row, MST_WAREHOUSERow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)

            RaiseEvent MST_WAREHOUSERowChanging(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row, MST_WAREHOUSERow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)

            RaiseEvent MST_WAREHOUSERowDeleted(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row, MST_WAREHOUSERow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)

            RaiseEvent MST_WAREHOUSERowDeleting(Me, New MST_WAREHOUSERowChangeEvent(CType(e.Row, MST_WAREHOUSERow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveMST_WAREHOUSERow(ByVal row As MST_WAREHOUSERow)

            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType

            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType

            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence

            Dim ds As GarvoZaRcvDataset = New GarvoZaRcvDataset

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

            attribute2.FixedValue = "MST_WAREHOUSEDataTable"

            type.Attributes.Add(attribute2)

            type.Particle = sequence

            Return type
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class CheckRCExistsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnRCNO As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()

            MyBase.New()
            Me.TableName = "CheckRCExists"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)

            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)

            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RCNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCNO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CheckRCExistsRow
            Get
                Return CType(Me.Rows(index), CheckRCExistsRow)
            End Get
        End Property

        Public Event CheckRCExistsRowChanging As CheckRCExistsRowChangeEventHandler

        Public Event CheckRCExistsRowChanged As CheckRCExistsRowChangeEventHandler

        Public Event CheckRCExistsRowDeleting As CheckRCExistsRowChangeEventHandler

        Public Event CheckRCExistsRowDeleted As CheckRCExistsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddCheckRCExistsRow(ByVal row As CheckRCExistsRow)

            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddCheckRCExistsRow(ByVal RCNO As Integer) As CheckRCExistsRow

            Dim rowCheckRCExistsRow As CheckRCExistsRow = CType(Me.NewRow, CheckRCExistsRow)

            Dim columnValuesArray() As Object = New Object() {RCNO}

            rowCheckRCExistsRow.ItemArray = columnValuesArray

            Me.Rows.Add(rowCheckRCExistsRow)

            Return rowCheckRCExistsRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByRCNO(ByVal RCNO As Integer) As CheckRCExistsRow

            Return CType(Me.Rows.Find(New Object() {RCNO}), CheckRCExistsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable

            Dim cln As CheckRCExistsDataTable = CType(MyBase.Clone, CheckRCExistsDataTable)

            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable

            Return New CheckRCExistsDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()

            Me.columnRCNO = MyBase.Columns("RCNO")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()

            Me.columnRCNO = New Global.System.Data.DataColumn("RCNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnRCNO)

            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRCNO}, True))

            Me.columnRCNO.AllowDBNull = False

            Me.columnRCNO.Unique = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewCheckRCExistsRow() As CheckRCExistsRow

            Return CType(Me.NewRow, CheckRCExistsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow

            Return New CheckRCExistsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type

            Return GetType(CheckRCExistsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)

            RaiseEvent CheckRCExistsRowChanged(Me, New CheckRCExistsRowChangeEvent(CType(e.Row, CheckRCExistsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)

            RaiseEvent CheckRCExistsRowChanging(Me, New CheckRCExistsRowChangeEvent(CType(e.Row, CheckRCExistsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)

            RaiseEvent CheckRCExistsRowDeleted(Me, New CheckRCExistsRowChangeEvent(CType(e.Row, CheckRCExistsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)

            RaiseEvent CheckRCExistsRowDeleting(Me, New CheckRCExistsRowChangeEvent(CType(e.Row, CheckRCExistsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveCheckRCExistsRow(ByVal row As CheckRCExistsRow)

            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType

            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType

            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence

            Dim ds As GarvoZaRcvDataset = New GarvoZaRcvDataset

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

            attribute2.FixedValue = "CheckRCExistsDataTable"

            type.Attributes.Add(attribute2)

            type.Particle = sequence

            Return type
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class MST_VENDORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnVENDOR_CODE As Global.System.Data.DataColumn

        Private columnVENDOR_NAME As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()

            MyBase.New()
            Me.TableName = "MST_VENDOR"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)

            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)

            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VENDOR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDOR_CODE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VENDOR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDOR_NAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_VENDORRow
            Get
                Return CType(Me.Rows(index), MST_VENDORRow)
            End Get
        End Property

        Public Event MST_VENDORRowChanging As MST_VENDORRowChangeEventHandler

        Public Event MST_VENDORRowChanged As MST_VENDORRowChangeEventHandler

        Public Event MST_VENDORRowDeleting As MST_VENDORRowChangeEventHandler

        Public Event MST_VENDORRowDeleted As MST_VENDORRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddMST_VENDORRow(ByVal row As MST_VENDORRow)

            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddMST_VENDORRow(ByVal VENDOR_CODE As String, ByVal VENDOR_NAME As String) As MST_VENDORRow

            Dim rowMST_VENDORRow As MST_VENDORRow = CType(Me.NewRow, MST_VENDORRow)

            Dim columnValuesArray() As Object = New Object() {VENDOR_CODE, VENDOR_NAME}

            rowMST_VENDORRow.ItemArray = columnValuesArray

            Me.Rows.Add(rowMST_VENDORRow)

            Return rowMST_VENDORRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByVENDOR_CODE(ByVal VENDOR_CODE As String) As MST_VENDORRow

            Return CType(Me.Rows.Find(New Object() {VENDOR_CODE}), MST_VENDORRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable

            Dim cln As MST_VENDORDataTable = CType(MyBase.Clone, MST_VENDORDataTable)

            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable

            Return New MST_VENDORDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()

            Me.columnVENDOR_CODE = MyBase.Columns("VENDOR_CODE")

            Me.columnVENDOR_NAME = MyBase.Columns("VENDOR_NAME")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()

            Me.columnVENDOR_CODE = New Global.System.Data.DataColumn("VENDOR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnVENDOR_CODE)

            Me.columnVENDOR_NAME = New Global.System.Data.DataColumn("VENDOR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.columnVENDOR_NAME)

            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVENDOR_CODE}, True))

            Me.columnVENDOR_CODE.AllowDBNull = False

            Me.columnVENDOR_CODE.Unique = True

            Me.columnVENDOR_CODE.MaxLength = 10

            Me.columnVENDOR_NAME.AllowDBNull = False

            Me.columnVENDOR_NAME.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewMST_VENDORRow() As MST_VENDORRow

            Return CType(Me.NewRow, MST_VENDORRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow

            Return New MST_VENDORRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type

            Return GetType(MST_VENDORRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)

            RaiseEvent MST_VENDORRowChanged(Me, New MST_VENDORRowChangeEvent(CType(e.Row, MST_VENDORRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)

            RaiseEvent MST_VENDORRowChanging(Me, New MST_VENDORRowChangeEvent(CType(e.Row, MST_VENDORRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)

            RaiseEvent MST_VENDORRowDeleted(Me, New MST_VENDORRowChangeEvent(CType(e.Row, MST_VENDORRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)

            RaiseEvent MST_VENDORRowDeleting(Me, New MST_VENDORRowChangeEvent(CType(e.Row, MST_VENDORRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveMST_VENDORRow(ByVal row As MST_VENDORRow)

            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType

            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType

            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence

            Dim ds As GarvoZaRcvDataset = New GarvoZaRcvDataset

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

            attribute2.FixedValue = "MST_VENDORDataTable"

            type.Attributes.Add(attribute2)

            type.Particle = sequence

            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MST_ITEMSRow
        Inherits Global.System.Data.DataRow

        Private tableMST_ITEMS As MST_ITEMSDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)

            MyBase.New(rb)
            Me.tableMST_ITEMS = CType(Me.Table, MST_ITEMSDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ITEM_NO() As Integer
            Get
                Return CType(Me(Me.tableMST_ITEMS.ITEM_NOColumn), Integer)
            End Get
            Set(ByVal value As Integer)

                Me(Me.tableMST_ITEMS.ITEM_NOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ITEM_CODE() As String
            Get
                Return CType(Me(Me.tableMST_ITEMS.ITEM_CODEColumn), String)
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_ITEMS.ITEM_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ITEM_NAME() As String
            Get

                Try

                    Return CType(Me(Me.tableMST_ITEMS.ITEM_NAMEColumn), String)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_NAME' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_ITEMS.ITEM_NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UNIT_PRICE() As Decimal
            Get
                Return CType(Me(Me.tableMST_ITEMS.UNIT_PRICEColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)

                Me(Me.tableMST_ITEMS.UNIT_PRICEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property STD_COST() As Decimal
            Get
                Return CType(Me(Me.tableMST_ITEMS.STD_COSTColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)

                Me(Me.tableMST_ITEMS.STD_COSTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ISACTIVE() As Boolean
            Get
                Return CType(Me(Me.tableMST_ITEMS.ISACTIVEColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)

                Me(Me.tableMST_ITEMS.ISACTIVEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ITEM_TYPE_NO() As Integer
            Get
                Return CType(Me(Me.tableMST_ITEMS.ITEM_TYPE_NOColumn), Integer)
            End Get
            Set(ByVal value As Integer)

                Me(Me.tableMST_ITEMS.ITEM_TYPE_NOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COLOR_CODE() As String
            Get

                Try

                    Return CType(Me(Me.tableMST_ITEMS.COLOR_CODEColumn), String)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLOR_CODE' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_ITEMS.COLOR_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SIZE_CODE() As String
            Get

                Try

                    Return CType(Me(Me.tableMST_ITEMS.SIZE_CODEColumn), String)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIZE_CODE' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_ITEMS.SIZE_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ITMGRP_CODE() As String
            Get

                Try

                    Return CType(Me(Me.tableMST_ITEMS.ITMGRP_CODEColumn), String)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITMGRP_CODE' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_ITEMS.ITMGRP_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COLOR_NAME() As String
            Get

                Try

                    Return CType(Me(Me.tableMST_ITEMS.COLOR_NAMEColumn), String)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLOR_NAME' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_ITEMS.COLOR_NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SIZE_NAME() As String
            Get

                Try

                    Return CType(Me(Me.tableMST_ITEMS.SIZE_NAMEColumn), String)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIZE_NAME' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_ITEMS.SIZE_NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ITMGRP_NAME() As String
            Get

                Try

                    Return CType(Me(Me.tableMST_ITEMS.ITMGRP_NAMEColumn), String)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITMGRP_NAME' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_ITEMS.ITMGRP_NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BARCODE1() As String
            Get

                Try

                    Return CType(Me(Me.tableMST_ITEMS.BARCODE1Column), String)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE1' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_ITEMS.BARCODE1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BARCODE2() As String
            Get

                Try

                    Return CType(Me(Me.tableMST_ITEMS.BARCODE2Column), String)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE2' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_ITEMS.BARCODE2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BARCODE3() As String
            Get

                Try

                    Return CType(Me(Me.tableMST_ITEMS.BARCODE3Column), String)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE3' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_ITEMS.BARCODE3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BARCODE4() As String
            Get

                Try

                    Return CType(Me(Me.tableMST_ITEMS.BARCODE4Column), String)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE4' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_ITEMS.BARCODE4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BARCODE5() As String
            Get

                Try

                    Return CType(Me(Me.tableMST_ITEMS.BARCODE5Column), String)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE5' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_ITEMS.BARCODE5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsITEM_NAMENull() As Boolean

            Return Me.IsNull(Me.tableMST_ITEMS.ITEM_NAMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetITEM_NAMENull()

            Me(Me.tableMST_ITEMS.ITEM_NAMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOLOR_CODENull() As Boolean

            Return Me.IsNull(Me.tableMST_ITEMS.COLOR_CODEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOLOR_CODENull()

            Me(Me.tableMST_ITEMS.COLOR_CODEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSIZE_CODENull() As Boolean

            Return Me.IsNull(Me.tableMST_ITEMS.SIZE_CODEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSIZE_CODENull()

            Me(Me.tableMST_ITEMS.SIZE_CODEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsITMGRP_CODENull() As Boolean

            Return Me.IsNull(Me.tableMST_ITEMS.ITMGRP_CODEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetITMGRP_CODENull()

            Me(Me.tableMST_ITEMS.ITMGRP_CODEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOLOR_NAMENull() As Boolean

            Return Me.IsNull(Me.tableMST_ITEMS.COLOR_NAMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOLOR_NAMENull()

            Me(Me.tableMST_ITEMS.COLOR_NAMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSIZE_NAMENull() As Boolean

            Return Me.IsNull(Me.tableMST_ITEMS.SIZE_NAMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSIZE_NAMENull()

            Me(Me.tableMST_ITEMS.SIZE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsITMGRP_NAMENull() As Boolean

            Return Me.IsNull(Me.tableMST_ITEMS.ITMGRP_NAMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetITMGRP_NAMENull()

            Me(Me.tableMST_ITEMS.ITMGRP_NAMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBARCODE1Null() As Boolean

            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBARCODE1Null()

            Me(Me.tableMST_ITEMS.BARCODE1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBARCODE2Null() As Boolean

            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBARCODE2Null()

            Me(Me.tableMST_ITEMS.BARCODE2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBARCODE3Null() As Boolean

            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBARCODE3Null()

            Me(Me.tableMST_ITEMS.BARCODE3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBARCODE4Null() As Boolean

            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBARCODE4Null()

            Me(Me.tableMST_ITEMS.BARCODE4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBARCODE5Null() As Boolean

            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBARCODE5Null()

            Me(Me.tableMST_ITEMS.BARCODE5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetTRN_RCDRows() As TRN_RCDRow()

            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_RCD_ITEM_NO")), TRN_RCDRow())
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TRN_RCRow
        Inherits Global.System.Data.DataRow

        Private tableTRN_RC As TRN_RCDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)

            MyBase.New(rb)
            Me.tableTRN_RC = CType(Me.Table, TRN_RCDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RCNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_RC.RCNOColumn), Integer)
            End Get
            Set(ByVal value As Integer)

                Me(Me.tableTRN_RC.RCNOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TRAN_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_RC.TRAN_CODEColumn), String)
            End Get
            Set(ByVal value As String)

                Me(Me.tableTRN_RC.TRAN_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TRAN_DATE() As Date
            Get
                Return CType(Me(Me.tableTRN_RC.TRAN_DATEColumn), Date)
            End Get
            Set(ByVal value As Date)

                Me(Me.tableTRN_RC.TRAN_DATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property WHNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_RC.WHNOColumn), Integer)
            End Get
            Set(ByVal value As Integer)

                Me(Me.tableTRN_RC.WHNOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MEMO() As String
            Get

                Try

                    Return CType(Me(Me.tableTRN_RC.MEMOColumn), String)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMO' in table 'TRN_RC' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)

                Me(Me.tableTRN_RC.MEMOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RC_AMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_RC.RC_AMTColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)

                Me(Me.tableTRN_RC.RC_AMTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACC_YEAR() As Integer
            Get
                Return CType(Me(Me.tableTRN_RC.ACC_YEARColumn), Integer)
            End Get
            Set(ByVal value As Integer)

                Me(Me.tableTRN_RC.ACC_YEARColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACC_MONTH() As Integer
            Get
                Return CType(Me(Me.tableTRN_RC.ACC_MONTHColumn), Integer)
            End Get
            Set(ByVal value As Integer)

                Me(Me.tableTRN_RC.ACC_MONTHColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VENDOR_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_RC.VENDOR_CODEColumn), String)
            End Get
            Set(ByVal value As String)

                Me(Me.tableTRN_RC.VENDOR_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TOTAL_PRICE() As Decimal
            Get

                Try

                    Return CType(Me(Me.tableTRN_RC.TOTAL_PRICEColumn), Decimal)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_PRICE' in table 'TRN_RC' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)

                Me(Me.tableTRN_RC.TOTAL_PRICEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MST_WAREHOUSERow() As MST_WAREHOUSERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_RC_MST_WAREHOUSE")), MST_WAREHOUSERow)
            End Get
            Set(ByVal value As MST_WAREHOUSERow)

                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_RC_MST_WAREHOUSE"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MST_VENDORRow() As MST_VENDORRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_RC_MST_VENDOR")), MST_VENDORRow)
            End Get
            Set(ByVal value As MST_VENDORRow)

                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_RC_MST_VENDOR"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMEMONull() As Boolean

            Return Me.IsNull(Me.tableTRN_RC.MEMOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMEMONull()

            Me(Me.tableTRN_RC.MEMOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTOTAL_PRICENull() As Boolean

            Return Me.IsNull(Me.tableTRN_RC.TOTAL_PRICEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTOTAL_PRICENull()

            Me(Me.tableTRN_RC.TOTAL_PRICEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetTRN_RCDRows() As TRN_RCDRow()

            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_RCD_TRN_RC")), TRN_RCDRow())
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TRN_RCDRow
        Inherits Global.System.Data.DataRow

        Private tableTRN_RCD As TRN_RCDDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)

            MyBase.New(rb)
            Me.tableTRN_RCD = CType(Me.Table, TRN_RCDDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RCDNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_RCD.RCDNOColumn), Integer)
            End Get
            Set(ByVal value As Integer)

                Me(Me.tableTRN_RCD.RCDNOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RCNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_RCD.RCNOColumn), Integer)
            End Get
            Set(ByVal value As Integer)

                Me(Me.tableTRN_RCD.RCNOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property WHNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_RCD.WHNOColumn), Integer)
            End Get
            Set(ByVal value As Integer)

                Me(Me.tableTRN_RCD.WHNOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ITEM_NO() As Integer
            Get
                Return CType(Me(Me.tableTRN_RCD.ITEM_NOColumn), Integer)
            End Get
            Set(ByVal value As Integer)

                Me(Me.tableTRN_RCD.ITEM_NOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ITEM_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_RCD.ITEM_CODEColumn), String)
            End Get
            Set(ByVal value As String)

                Me(Me.tableTRN_RCD.ITEM_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property QTY() As Integer
            Get
                Return CType(Me(Me.tableTRN_RCD.QTYColumn), Integer)
            End Get
            Set(ByVal value As Integer)

                Me(Me.tableTRN_RCD.QTYColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UNIT_PRICE() As Decimal
            Get
                Return CType(Me(Me.tableTRN_RCD.UNIT_PRICEColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)

                Me(Me.tableTRN_RCD.UNIT_PRICEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TOTAL_PRICE() As Decimal
            Get

                Try

                    Return CType(Me(Me.tableTRN_RCD.TOTAL_PRICEColumn), Decimal)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_PRICE' in table 'TRN_RCD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)

                Me(Me.tableTRN_RCD.TOTAL_PRICEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MST_ITEMSRow() As MST_ITEMSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_RCD_ITEM_NO")), MST_ITEMSRow)
            End Get
            Set(ByVal value As MST_ITEMSRow)

                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_RCD_ITEM_NO"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TRN_RCRow() As TRN_RCRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_RCD_TRN_RC")), TRN_RCRow)
            End Get
            Set(ByVal value As TRN_RCRow)

                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_RCD_TRN_RC"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MST_WAREHOUSERow() As MST_WAREHOUSERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TRN_RCD_MST_WAREHOUSE")), MST_WAREHOUSERow)
            End Get
            Set(ByVal value As MST_WAREHOUSERow)

                Me.SetParentRow(value, Me.Table.ParentRelations("TRN_RCD_MST_WAREHOUSE"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTOTAL_PRICENull() As Boolean

            Return Me.IsNull(Me.tableTRN_RCD.TOTAL_PRICEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTOTAL_PRICENull()

            Me(Me.tableTRN_RCD.TOTAL_PRICEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MST_WAREHOUSERow
        Inherits Global.System.Data.DataRow

        Private tableMST_WAREHOUSE As MST_WAREHOUSEDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)

            MyBase.New(rb)
            Me.tableMST_WAREHOUSE = CType(Me.Table, MST_WAREHOUSEDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property WHNO() As Integer
            Get
                Return CType(Me(Me.tableMST_WAREHOUSE.WHNOColumn), Integer)
            End Get
            Set(ByVal value As Integer)

                Me(Me.tableMST_WAREHOUSE.WHNOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property WH_NAME() As String
            Get

                Try

                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_NAMEColumn), String)

                Catch e As Global.System.InvalidCastException

                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_NAME' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_WAREHOUSE.WH_NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsWH_NAMENull() As Boolean

            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_NAMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetWH_NAMENull()

            Me(Me.tableMST_WAREHOUSE.WH_NAMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetTRN_RCRows() As TRN_RCRow()

            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_RC_MST_WAREHOUSE")), TRN_RCRow())
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetTRN_RCDRows() As TRN_RCDRow()

            Return CType(Me.GetChildRows(Me.Table.ChildRelations("TRN_RCD_MST_WAREHOUSE")), TRN_RCDRow())
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class CheckRCExistsRow
        Inherits Global.System.Data.DataRow

        Private tableCheckRCExists As CheckRCExistsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)

            MyBase.New(rb)
            Me.tableCheckRCExists = CType(Me.Table, CheckRCExistsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RCNO() As Integer
            Get
                Return CType(Me(Me.tableCheckRCExists.RCNOColumn), Integer)
            End Get
            Set(ByVal value As Integer)

                Me(Me.tableCheckRCExists.RCNOColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MST_VENDORRow
        Inherits Global.System.Data.DataRow

        Private tableMST_VENDOR As MST_VENDORDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)

            MyBase.New(rb)
            Me.tableMST_VENDOR = CType(Me.Table, MST_VENDORDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VENDOR_CODE() As String
            Get
                Return CType(Me(Me.tableMST_VENDOR.VENDOR_CODEColumn), String)
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_VENDOR.VENDOR_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VENDOR_NAME() As String
            Get
                Return CType(Me(Me.tableMST_VENDOR.VENDOR_NAMEColumn), String)
            End Get
            Set(ByVal value As String)

                Me(Me.tableMST_VENDOR.VENDOR_NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetTRN_RCRows() As TRN_RCRow()

            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_RC_MST_VENDOR")), TRN_RCRow())
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MST_ITEMSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MST_ITEMSRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As MST_ITEMSRow, ByVal action As Global.System.Data.DataRowAction)

            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As MST_ITEMSRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TRN_RCRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TRN_RCRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As TRN_RCRow, ByVal action As Global.System.Data.DataRowAction)

            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As TRN_RCRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TRN_RCDRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TRN_RCDRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As TRN_RCDRow, ByVal action As Global.System.Data.DataRowAction)

            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As TRN_RCDRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MST_WAREHOUSERowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MST_WAREHOUSERow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As MST_WAREHOUSERow, ByVal action As Global.System.Data.DataRowAction)

            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As MST_WAREHOUSERow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class CheckRCExistsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CheckRCExistsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As CheckRCExistsRow, ByVal action As Global.System.Data.DataRowAction)

            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As CheckRCExistsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MST_VENDORRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MST_VENDORRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As MST_VENDORRow, ByVal action As Global.System.Data.DataRowAction)

            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As MST_VENDORRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub CheckRCExistsRowChangeEventHandler(ByVal sender As Object, ByVal e As CheckRCExistsRowChangeEvent)

    Public Delegate Sub MST_ITEMSRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ITEMSRowChangeEvent)

    Public Delegate Sub MST_VENDORRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_VENDORRowChangeEvent)

    Public Delegate Sub MST_WAREHOUSERowChangeEventHandler(ByVal sender As Object, ByVal e As MST_WAREHOUSERowChangeEvent)

    Public Delegate Sub TRN_RCDRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_RCDRowChangeEvent)

    Public Delegate Sub TRN_RCRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_RCRowChangeEvent)
End Class
