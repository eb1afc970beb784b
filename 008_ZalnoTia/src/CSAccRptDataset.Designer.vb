Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CSAccRptDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class CSAccRptDataset
    Inherits Global.System.Data.DataSet
    
    Private tableMST_ACCOUNT As MST_ACCOUNTDataTable
    
    Private tableMST_ACCREPORT As MST_ACCREPORTDataTable
    
    Private tableMST_ACCREPORTD As MST_ACCREPORTDDataTable
    
    Private tableMST_ACCREPORTDD As MST_ACCREPORTDDDataTable
    
    Private tableMST_ACCTOTAL As MST_ACCTOTALDataTable
    
    Private tableSYS_RPTTYPE As SYS_RPTTYPEDataTable
    
    Private tableMST_TEMPLATE As MST_TEMPLATEDataTable
    
    Private relationFK_MST_ACCREPORTD_MST_ACCREPORT As Global.System.Data.DataRelation
    
    Private relationFK_MST_ACCREPORTDD_FRACC As Global.System.Data.DataRelation
    
    Private relationFK_MST_ACCREPORTDD_MST_ACCREPORTD As Global.System.Data.DataRelation
    
    Private relationFK_MST_ACCREPORTDD_TOACC As Global.System.Data.DataRelation
    
    Private relationFK_MST_ACCREPORTD_SYS_RPTTYPE As Global.System.Data.DataRelation
    
    Private relationFK_MST_ACCREPORT_MST_TEMPLATE As Global.System.Data.DataRelation
    
    Private relationFK_MST_ACCTOTAL_MST_ACCREPORTD As Global.System.Data.DataRelation
    
    Private relationFK_MST_ACCTOTAL_ADDTOTALNO As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("MST_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCOUNTDataTable(ds.Tables("MST_ACCOUNT")))
            End If
            If (Not (ds.Tables("MST_ACCREPORT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCREPORTDataTable(ds.Tables("MST_ACCREPORT")))
            End If
            If (Not (ds.Tables("MST_ACCREPORTD")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCREPORTDDataTable(ds.Tables("MST_ACCREPORTD")))
            End If
            If (Not (ds.Tables("MST_ACCREPORTDD")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCREPORTDDDataTable(ds.Tables("MST_ACCREPORTDD")))
            End If
            If (Not (ds.Tables("MST_ACCTOTAL")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCTOTALDataTable(ds.Tables("MST_ACCTOTAL")))
            End If
            If (Not (ds.Tables("SYS_RPTTYPE")) Is Nothing) Then
                MyBase.Tables.Add(New SYS_RPTTYPEDataTable(ds.Tables("SYS_RPTTYPE")))
            End If
            If (Not (ds.Tables("MST_TEMPLATE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_TEMPLATEDataTable(ds.Tables("MST_TEMPLATE")))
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
    Public ReadOnly Property MST_ACCOUNT() As MST_ACCOUNTDataTable
        Get
            Return Me.tableMST_ACCOUNT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ACCREPORT() As MST_ACCREPORTDataTable
        Get
            Return Me.tableMST_ACCREPORT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ACCREPORTD() As MST_ACCREPORTDDataTable
        Get
            Return Me.tableMST_ACCREPORTD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ACCREPORTDD() As MST_ACCREPORTDDDataTable
        Get
            Return Me.tableMST_ACCREPORTDD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ACCTOTAL() As MST_ACCTOTALDataTable
        Get
            Return Me.tableMST_ACCTOTAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SYS_RPTTYPE() As SYS_RPTTYPEDataTable
        Get
            Return Me.tableSYS_RPTTYPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_TEMPLATE() As MST_TEMPLATEDataTable
        Get
            Return Me.tableMST_TEMPLATE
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
        Dim cln As CSAccRptDataset = CType(MyBase.Clone,CSAccRptDataset)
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
            If (Not (ds.Tables("MST_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCOUNTDataTable(ds.Tables("MST_ACCOUNT")))
            End If
            If (Not (ds.Tables("MST_ACCREPORT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCREPORTDataTable(ds.Tables("MST_ACCREPORT")))
            End If
            If (Not (ds.Tables("MST_ACCREPORTD")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCREPORTDDataTable(ds.Tables("MST_ACCREPORTD")))
            End If
            If (Not (ds.Tables("MST_ACCREPORTDD")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCREPORTDDDataTable(ds.Tables("MST_ACCREPORTDD")))
            End If
            If (Not (ds.Tables("MST_ACCTOTAL")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCTOTALDataTable(ds.Tables("MST_ACCTOTAL")))
            End If
            If (Not (ds.Tables("SYS_RPTTYPE")) Is Nothing) Then
                MyBase.Tables.Add(New SYS_RPTTYPEDataTable(ds.Tables("SYS_RPTTYPE")))
            End If
            If (Not (ds.Tables("MST_TEMPLATE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_TEMPLATEDataTable(ds.Tables("MST_TEMPLATE")))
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
        Me.tableMST_ACCOUNT = CType(MyBase.Tables("MST_ACCOUNT"),MST_ACCOUNTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ACCOUNT) Is Nothing) Then
                Me.tableMST_ACCOUNT.InitVars
            End If
        End If
        Me.tableMST_ACCREPORT = CType(MyBase.Tables("MST_ACCREPORT"),MST_ACCREPORTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ACCREPORT) Is Nothing) Then
                Me.tableMST_ACCREPORT.InitVars
            End If
        End If
        Me.tableMST_ACCREPORTD = CType(MyBase.Tables("MST_ACCREPORTD"),MST_ACCREPORTDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ACCREPORTD) Is Nothing) Then
                Me.tableMST_ACCREPORTD.InitVars
            End If
        End If
        Me.tableMST_ACCREPORTDD = CType(MyBase.Tables("MST_ACCREPORTDD"),MST_ACCREPORTDDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ACCREPORTDD) Is Nothing) Then
                Me.tableMST_ACCREPORTDD.InitVars
            End If
        End If
        Me.tableMST_ACCTOTAL = CType(MyBase.Tables("MST_ACCTOTAL"),MST_ACCTOTALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ACCTOTAL) Is Nothing) Then
                Me.tableMST_ACCTOTAL.InitVars
            End If
        End If
        Me.tableSYS_RPTTYPE = CType(MyBase.Tables("SYS_RPTTYPE"),SYS_RPTTYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSYS_RPTTYPE) Is Nothing) Then
                Me.tableSYS_RPTTYPE.InitVars
            End If
        End If
        Me.tableMST_TEMPLATE = CType(MyBase.Tables("MST_TEMPLATE"),MST_TEMPLATEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_TEMPLATE) Is Nothing) Then
                Me.tableMST_TEMPLATE.InitVars
            End If
        End If
        Me.relationFK_MST_ACCREPORTD_MST_ACCREPORT = Me.Relations("FK_MST_ACCREPORTD_MST_ACCREPORT")
        Me.relationFK_MST_ACCREPORTDD_FRACC = Me.Relations("FK_MST_ACCREPORTDD_FRACC")
        Me.relationFK_MST_ACCREPORTDD_MST_ACCREPORTD = Me.Relations("FK_MST_ACCREPORTDD_MST_ACCREPORTD")
        Me.relationFK_MST_ACCREPORTDD_TOACC = Me.Relations("FK_MST_ACCREPORTDD_TOACC")
        Me.relationFK_MST_ACCREPORTD_SYS_RPTTYPE = Me.Relations("FK_MST_ACCREPORTD_SYS_RPTTYPE")
        Me.relationFK_MST_ACCREPORT_MST_TEMPLATE = Me.Relations("FK_MST_ACCREPORT_MST_TEMPLATE")
        Me.relationFK_MST_ACCTOTAL_MST_ACCREPORTD = Me.Relations("FK_MST_ACCTOTAL_MST_ACCREPORTD")
        Me.relationFK_MST_ACCTOTAL_ADDTOTALNO = Me.Relations("FK_MST_ACCTOTAL_ADDTOTALNO")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CSAccRptDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CSAccRptDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMST_ACCOUNT = New MST_ACCOUNTDataTable
        MyBase.Tables.Add(Me.tableMST_ACCOUNT)
        Me.tableMST_ACCREPORT = New MST_ACCREPORTDataTable(false)
        MyBase.Tables.Add(Me.tableMST_ACCREPORT)
        Me.tableMST_ACCREPORTD = New MST_ACCREPORTDDataTable
        MyBase.Tables.Add(Me.tableMST_ACCREPORTD)
        Me.tableMST_ACCREPORTDD = New MST_ACCREPORTDDDataTable
        MyBase.Tables.Add(Me.tableMST_ACCREPORTDD)
        Me.tableMST_ACCTOTAL = New MST_ACCTOTALDataTable
        MyBase.Tables.Add(Me.tableMST_ACCTOTAL)
        Me.tableSYS_RPTTYPE = New SYS_RPTTYPEDataTable
        MyBase.Tables.Add(Me.tableSYS_RPTTYPE)
        Me.tableMST_TEMPLATE = New MST_TEMPLATEDataTable
        MyBase.Tables.Add(Me.tableMST_TEMPLATE)
        Me.relationFK_MST_ACCREPORTD_MST_ACCREPORT = New Global.System.Data.DataRelation("FK_MST_ACCREPORTD_MST_ACCREPORT", New Global.System.Data.DataColumn() {Me.tableMST_ACCREPORT.ACCRPTNOColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ACCREPORTD.ACCRPTNOColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ACCREPORTD_MST_ACCREPORT)
        Me.relationFK_MST_ACCREPORTDD_FRACC = New Global.System.Data.DataRelation("FK_MST_ACCREPORTDD_FRACC", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ACCREPORTDD.FRACCColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ACCREPORTDD_FRACC)
        Me.relationFK_MST_ACCREPORTDD_MST_ACCREPORTD = New Global.System.Data.DataRelation("FK_MST_ACCREPORTDD_MST_ACCREPORTD", New Global.System.Data.DataColumn() {Me.tableMST_ACCREPORTD.ACCRPTDNOColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ACCREPORTDD.ACCRPTDNOColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ACCREPORTDD_MST_ACCREPORTD)
        Me.relationFK_MST_ACCREPORTDD_TOACC = New Global.System.Data.DataRelation("FK_MST_ACCREPORTDD_TOACC", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ACCREPORTDD.TOACCColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ACCREPORTDD_TOACC)
        Me.relationFK_MST_ACCREPORTD_SYS_RPTTYPE = New Global.System.Data.DataRelation("FK_MST_ACCREPORTD_SYS_RPTTYPE", New Global.System.Data.DataColumn() {Me.tableSYS_RPTTYPE.RPTTYPE_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ACCREPORTD.RPTTYPE_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ACCREPORTD_SYS_RPTTYPE)
        Me.relationFK_MST_ACCREPORT_MST_TEMPLATE = New Global.System.Data.DataRelation("FK_MST_ACCREPORT_MST_TEMPLATE", New Global.System.Data.DataColumn() {Me.tableMST_TEMPLATE.TEMPLATE_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ACCREPORT.TEMPLATE_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ACCREPORT_MST_TEMPLATE)
        Me.relationFK_MST_ACCTOTAL_MST_ACCREPORTD = New Global.System.Data.DataRelation("FK_MST_ACCTOTAL_MST_ACCREPORTD", New Global.System.Data.DataColumn() {Me.tableMST_ACCREPORTD.ACCRPTDNOColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ACCTOTAL.ACCRPTDNOColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ACCTOTAL_MST_ACCREPORTD)
        Me.relationFK_MST_ACCTOTAL_ADDTOTALNO = New Global.System.Data.DataRelation("FK_MST_ACCTOTAL_ADDTOTALNO", New Global.System.Data.DataColumn() {Me.tableMST_ACCREPORTD.ACCRPTDNOColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ACCTOTAL.ADDTOTALNOColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ACCTOTAL_ADDTOTALNO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ACCOUNT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ACCREPORT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ACCREPORTD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ACCREPORTDD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ACCTOTAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSYS_RPTTYPE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_TEMPLATE() As Boolean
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
        Dim ds As CSAccRptDataset = New CSAccRptDataset
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        Me.MST_ACCREPORT.TEMPLATE_NAMEColumn.Expression = "PARENT(FK_MST_ACCREPORT_MST_TEMPLATE).TEMPLATE_NAME"
    End Sub
    
    Public Delegate Sub MST_ACCOUNTRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ACCOUNTRowChangeEvent)
    
    Public Delegate Sub MST_ACCREPORTRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ACCREPORTRowChangeEvent)
    
    Public Delegate Sub MST_ACCREPORTDRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ACCREPORTDRowChangeEvent)
    
    Public Delegate Sub MST_ACCREPORTDDRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ACCREPORTDDRowChangeEvent)
    
    Public Delegate Sub MST_ACCTOTALRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ACCTOTALRowChangeEvent)
    
    Public Delegate Sub SYS_RPTTYPERowChangeEventHandler(ByVal sender As Object, ByVal e As SYS_RPTTYPERowChangeEvent)
    
    Public Delegate Sub MST_TEMPLATERowChangeEventHandler(ByVal sender As Object, ByVal e As MST_TEMPLATERowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MST_ACCOUNTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACC_CODE As Global.System.Data.DataColumn
        
        Private columnACC_NAME As Global.System.Data.DataColumn
        
        Private columnACC_TYPE As Global.System.Data.DataColumn
        
        Private columnRETAINED_EARNINGS As Global.System.Data.DataColumn
        
        Private columnIS_ACTIVE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_ACCOUNT"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_ACCOUNTRow
            Get
                Return CType(Me.Rows(index),MST_ACCOUNTRow)
            End Get
        End Property
        
        Public Event MST_ACCOUNTRowChanging As MST_ACCOUNTRowChangeEventHandler
        
        Public Event MST_ACCOUNTRowChanged As MST_ACCOUNTRowChangeEventHandler
        
        Public Event MST_ACCOUNTRowDeleting As MST_ACCOUNTRowChangeEventHandler
        
        Public Event MST_ACCOUNTRowDeleted As MST_ACCOUNTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_ACCOUNTRow(ByVal row As MST_ACCOUNTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_ACCOUNTRow(ByVal ACC_CODE As String, ByVal ACC_NAME As String, ByVal ACC_TYPE As Byte, ByVal RETAINED_EARNINGS As Boolean, ByVal IS_ACTIVE As Boolean) As MST_ACCOUNTRow
            Dim rowMST_ACCOUNTRow As MST_ACCOUNTRow = CType(Me.NewRow,MST_ACCOUNTRow)
            rowMST_ACCOUNTRow.ItemArray = New Object() {ACC_CODE, ACC_NAME, ACC_TYPE, RETAINED_EARNINGS, IS_ACTIVE}
            Me.Rows.Add(rowMST_ACCOUNTRow)
            Return rowMST_ACCOUNTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByACC_CODE(ByVal ACC_CODE As String) As MST_ACCOUNTRow
            Return CType(Me.Rows.Find(New Object() {ACC_CODE}),MST_ACCOUNTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_ACCOUNTDataTable = CType(MyBase.Clone,MST_ACCOUNTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_ACCOUNTDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACC_CODE = MyBase.Columns("ACC_CODE")
            Me.columnACC_NAME = MyBase.Columns("ACC_NAME")
            Me.columnACC_TYPE = MyBase.Columns("ACC_TYPE")
            Me.columnRETAINED_EARNINGS = MyBase.Columns("RETAINED_EARNINGS")
            Me.columnIS_ACTIVE = MyBase.Columns("IS_ACTIVE")
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_ACCOUNTRow() As MST_ACCOUNTRow
            Return CType(Me.NewRow,MST_ACCOUNTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_ACCOUNTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_ACCOUNTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_ACCOUNTRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_ACCOUNTRowChanged(Me, New MST_ACCOUNTRowChangeEvent(CType(e.Row,MST_ACCOUNTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_ACCOUNTRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_ACCOUNTRowChanging(Me, New MST_ACCOUNTRowChangeEvent(CType(e.Row,MST_ACCOUNTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_ACCOUNTRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_ACCOUNTRowDeleted(Me, New MST_ACCOUNTRowChangeEvent(CType(e.Row,MST_ACCOUNTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_ACCOUNTRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_ACCOUNTRowDeleting(Me, New MST_ACCOUNTRowChangeEvent(CType(e.Row,MST_ACCOUNTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_ACCOUNTRow(ByVal row As MST_ACCOUNTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccRptDataset = New CSAccRptDataset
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
    Partial Public Class MST_ACCREPORTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACCRPTNO As Global.System.Data.DataColumn
        
        Private columnACCRPT_NAME As Global.System.Data.DataColumn
        
        Private columnTEMPLATE_CODE As Global.System.Data.DataColumn
        
        Private columnTEMPLATE_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyClass.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "MST_ACCREPORT"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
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
        Public ReadOnly Property ACCRPTNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCRPTNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCRPT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCRPT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEMPLATE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMPLATE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEMPLATE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMPLATE_NAME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_ACCREPORTRow
            Get
                Return CType(Me.Rows(index),MST_ACCREPORTRow)
            End Get
        End Property
        
        Public Event MST_ACCREPORTRowChanging As MST_ACCREPORTRowChangeEventHandler
        
        Public Event MST_ACCREPORTRowChanged As MST_ACCREPORTRowChangeEventHandler
        
        Public Event MST_ACCREPORTRowDeleting As MST_ACCREPORTRowChangeEventHandler
        
        Public Event MST_ACCREPORTRowDeleted As MST_ACCREPORTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_ACCREPORTRow(ByVal row As MST_ACCREPORTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_ACCREPORTRow(ByVal ACCRPTNO As Integer, ByVal ACCRPT_NAME As String, ByVal parentMST_TEMPLATERowByFK_MST_ACCREPORT_MST_TEMPLATE As MST_TEMPLATERow, ByVal TEMPLATE_NAME As String) As MST_ACCREPORTRow
            Dim rowMST_ACCREPORTRow As MST_ACCREPORTRow = CType(Me.NewRow,MST_ACCREPORTRow)
            rowMST_ACCREPORTRow.ItemArray = New Object() {ACCRPTNO, ACCRPT_NAME, parentMST_TEMPLATERowByFK_MST_ACCREPORT_MST_TEMPLATE(0), TEMPLATE_NAME}
            Me.Rows.Add(rowMST_ACCREPORTRow)
            Return rowMST_ACCREPORTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByACCRPTNO(ByVal ACCRPTNO As Integer) As MST_ACCREPORTRow
            Return CType(Me.Rows.Find(New Object() {ACCRPTNO}),MST_ACCREPORTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_ACCREPORTDataTable = CType(MyBase.Clone,MST_ACCREPORTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_ACCREPORTDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACCRPTNO = MyBase.Columns("ACCRPTNO")
            Me.columnACCRPT_NAME = MyBase.Columns("ACCRPT_NAME")
            Me.columnTEMPLATE_CODE = MyBase.Columns("TEMPLATE_CODE")
            Me.columnTEMPLATE_NAME = MyBase.Columns("TEMPLATE_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACCRPTNO = New Global.System.Data.DataColumn("ACCRPTNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCRPTNO)
            Me.columnACCRPT_NAME = New Global.System.Data.DataColumn("ACCRPT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCRPT_NAME)
            Me.columnTEMPLATE_CODE = New Global.System.Data.DataColumn("TEMPLATE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMPLATE_CODE)
            Me.columnTEMPLATE_NAME = New Global.System.Data.DataColumn("TEMPLATE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMPLATE_NAME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnACCRPTNO}, true))
            Me.columnACCRPTNO.AllowDBNull = false
            Me.columnACCRPTNO.Unique = true
            Me.columnACCRPT_NAME.AllowDBNull = false
            Me.columnACCRPT_NAME.MaxLength = 50
            Me.columnTEMPLATE_CODE.AllowDBNull = false
            Me.columnTEMPLATE_CODE.MaxLength = 10
            Me.columnTEMPLATE_NAME.ReadOnly = true
            Me.columnTEMPLATE_NAME.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_ACCREPORTRow() As MST_ACCREPORTRow
            Return CType(Me.NewRow,MST_ACCREPORTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_ACCREPORTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_ACCREPORTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.TEMPLATE_NAMEColumn.Expression = "PARENT(FK_MST_ACCREPORT_MST_TEMPLATE).TEMPLATE_NAME"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_ACCREPORTRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_ACCREPORTRowChanged(Me, New MST_ACCREPORTRowChangeEvent(CType(e.Row,MST_ACCREPORTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_ACCREPORTRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_ACCREPORTRowChanging(Me, New MST_ACCREPORTRowChangeEvent(CType(e.Row,MST_ACCREPORTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_ACCREPORTRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_ACCREPORTRowDeleted(Me, New MST_ACCREPORTRowChangeEvent(CType(e.Row,MST_ACCREPORTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_ACCREPORTRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_ACCREPORTRowDeleting(Me, New MST_ACCREPORTRowChangeEvent(CType(e.Row,MST_ACCREPORTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_ACCREPORTRow(ByVal row As MST_ACCREPORTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccRptDataset = New CSAccRptDataset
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
            attribute2.FixedValue = "MST_ACCREPORTDataTable"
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
    Partial Public Class MST_ACCREPORTDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACCRPTDNO As Global.System.Data.DataColumn
        
        Private columnACCRPTNO As Global.System.Data.DataColumn
        
        Private columnPRINTDESC As Global.System.Data.DataColumn
        
        Private columnRPTTYPE_CODE As Global.System.Data.DataColumn
        
        Private columnSORTORDER As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_ACCREPORTD"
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
        Public ReadOnly Property ACCRPTDNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCRPTDNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCRPTNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCRPTNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRINTDESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRINTDESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RPTTYPE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRPTTYPE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SORTORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSORTORDER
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_ACCREPORTDRow
            Get
                Return CType(Me.Rows(index),MST_ACCREPORTDRow)
            End Get
        End Property
        
        Public Event MST_ACCREPORTDRowChanging As MST_ACCREPORTDRowChangeEventHandler
        
        Public Event MST_ACCREPORTDRowChanged As MST_ACCREPORTDRowChangeEventHandler
        
        Public Event MST_ACCREPORTDRowDeleting As MST_ACCREPORTDRowChangeEventHandler
        
        Public Event MST_ACCREPORTDRowDeleted As MST_ACCREPORTDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_ACCREPORTDRow(ByVal row As MST_ACCREPORTDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_ACCREPORTDRow(ByVal ACCRPTDNO As Integer, ByVal parentMST_ACCREPORTRowByFK_MST_ACCREPORTD_MST_ACCREPORT As MST_ACCREPORTRow, ByVal PRINTDESC As String, ByVal parentSYS_RPTTYPERowByFK_MST_ACCREPORTD_SYS_RPTTYPE As SYS_RPTTYPERow, ByVal SORTORDER As Integer) As MST_ACCREPORTDRow
            Dim rowMST_ACCREPORTDRow As MST_ACCREPORTDRow = CType(Me.NewRow,MST_ACCREPORTDRow)
            rowMST_ACCREPORTDRow.ItemArray = New Object() {ACCRPTDNO, parentMST_ACCREPORTRowByFK_MST_ACCREPORTD_MST_ACCREPORT(0), PRINTDESC, parentSYS_RPTTYPERowByFK_MST_ACCREPORTD_SYS_RPTTYPE(0), SORTORDER}
            Me.Rows.Add(rowMST_ACCREPORTDRow)
            Return rowMST_ACCREPORTDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByACCRPTDNO(ByVal ACCRPTDNO As Integer) As MST_ACCREPORTDRow
            Return CType(Me.Rows.Find(New Object() {ACCRPTDNO}),MST_ACCREPORTDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_ACCREPORTDDataTable = CType(MyBase.Clone,MST_ACCREPORTDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_ACCREPORTDDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACCRPTDNO = MyBase.Columns("ACCRPTDNO")
            Me.columnACCRPTNO = MyBase.Columns("ACCRPTNO")
            Me.columnPRINTDESC = MyBase.Columns("PRINTDESC")
            Me.columnRPTTYPE_CODE = MyBase.Columns("RPTTYPE_CODE")
            Me.columnSORTORDER = MyBase.Columns("SORTORDER")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACCRPTDNO = New Global.System.Data.DataColumn("ACCRPTDNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCRPTDNO)
            Me.columnACCRPTNO = New Global.System.Data.DataColumn("ACCRPTNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCRPTNO)
            Me.columnPRINTDESC = New Global.System.Data.DataColumn("PRINTDESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRINTDESC)
            Me.columnRPTTYPE_CODE = New Global.System.Data.DataColumn("RPTTYPE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPTTYPE_CODE)
            Me.columnSORTORDER = New Global.System.Data.DataColumn("SORTORDER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSORTORDER)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnACCRPTDNO}, true))
            Me.columnACCRPTDNO.AllowDBNull = false
            Me.columnACCRPTDNO.Unique = true
            Me.columnACCRPTNO.AllowDBNull = false
            Me.columnPRINTDESC.AllowDBNull = false
            Me.columnPRINTDESC.MaxLength = 50
            Me.columnRPTTYPE_CODE.AllowDBNull = false
            Me.columnRPTTYPE_CODE.MaxLength = 10
            Me.columnSORTORDER.DefaultValue = CType(99999,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_ACCREPORTDRow() As MST_ACCREPORTDRow
            Return CType(Me.NewRow,MST_ACCREPORTDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_ACCREPORTDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_ACCREPORTDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_ACCREPORTDRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_ACCREPORTDRowChanged(Me, New MST_ACCREPORTDRowChangeEvent(CType(e.Row,MST_ACCREPORTDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_ACCREPORTDRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_ACCREPORTDRowChanging(Me, New MST_ACCREPORTDRowChangeEvent(CType(e.Row,MST_ACCREPORTDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_ACCREPORTDRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_ACCREPORTDRowDeleted(Me, New MST_ACCREPORTDRowChangeEvent(CType(e.Row,MST_ACCREPORTDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_ACCREPORTDRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_ACCREPORTDRowDeleting(Me, New MST_ACCREPORTDRowChangeEvent(CType(e.Row,MST_ACCREPORTDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_ACCREPORTDRow(ByVal row As MST_ACCREPORTDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccRptDataset = New CSAccRptDataset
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
            attribute2.FixedValue = "MST_ACCREPORTDDataTable"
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
    Partial Public Class MST_ACCREPORTDDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACCRPTDDNO As Global.System.Data.DataColumn
        
        Private columnACCRPTDNO As Global.System.Data.DataColumn
        
        Private columnFRACC As Global.System.Data.DataColumn
        
        Private columnTOACC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_ACCREPORTDD"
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
        Public ReadOnly Property ACCRPTDDNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCRPTDDNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCRPTDNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCRPTDNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FRACCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFRACC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOACCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOACC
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_ACCREPORTDDRow
            Get
                Return CType(Me.Rows(index),MST_ACCREPORTDDRow)
            End Get
        End Property
        
        Public Event MST_ACCREPORTDDRowChanging As MST_ACCREPORTDDRowChangeEventHandler
        
        Public Event MST_ACCREPORTDDRowChanged As MST_ACCREPORTDDRowChangeEventHandler
        
        Public Event MST_ACCREPORTDDRowDeleting As MST_ACCREPORTDDRowChangeEventHandler
        
        Public Event MST_ACCREPORTDDRowDeleted As MST_ACCREPORTDDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_ACCREPORTDDRow(ByVal row As MST_ACCREPORTDDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_ACCREPORTDDRow(ByVal ACCRPTDDNO As Integer, ByVal parentMST_ACCREPORTDRowByFK_MST_ACCREPORTDD_MST_ACCREPORTD As MST_ACCREPORTDRow, ByVal parentMST_ACCOUNTRowByFK_MST_ACCREPORTDD_FRACC As MST_ACCOUNTRow, ByVal parentMST_ACCOUNTRowByFK_MST_ACCREPORTDD_TOACC As MST_ACCOUNTRow) As MST_ACCREPORTDDRow
            Dim rowMST_ACCREPORTDDRow As MST_ACCREPORTDDRow = CType(Me.NewRow,MST_ACCREPORTDDRow)
            rowMST_ACCREPORTDDRow.ItemArray = New Object() {ACCRPTDDNO, parentMST_ACCREPORTDRowByFK_MST_ACCREPORTDD_MST_ACCREPORTD(0), parentMST_ACCOUNTRowByFK_MST_ACCREPORTDD_FRACC(0), parentMST_ACCOUNTRowByFK_MST_ACCREPORTDD_TOACC(0)}
            Me.Rows.Add(rowMST_ACCREPORTDDRow)
            Return rowMST_ACCREPORTDDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByACCRPTDDNOACCRPTDNO(ByVal ACCRPTDDNO As Integer, ByVal ACCRPTDNO As Integer) As MST_ACCREPORTDDRow
            Return CType(Me.Rows.Find(New Object() {ACCRPTDDNO, ACCRPTDNO}),MST_ACCREPORTDDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_ACCREPORTDDDataTable = CType(MyBase.Clone,MST_ACCREPORTDDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_ACCREPORTDDDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACCRPTDDNO = MyBase.Columns("ACCRPTDDNO")
            Me.columnACCRPTDNO = MyBase.Columns("ACCRPTDNO")
            Me.columnFRACC = MyBase.Columns("FRACC")
            Me.columnTOACC = MyBase.Columns("TOACC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACCRPTDDNO = New Global.System.Data.DataColumn("ACCRPTDDNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCRPTDDNO)
            Me.columnACCRPTDNO = New Global.System.Data.DataColumn("ACCRPTDNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCRPTDNO)
            Me.columnFRACC = New Global.System.Data.DataColumn("FRACC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRACC)
            Me.columnTOACC = New Global.System.Data.DataColumn("TOACC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOACC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnACCRPTDDNO, Me.columnACCRPTDNO}, true))
            Me.columnACCRPTDDNO.AllowDBNull = false
            Me.columnACCRPTDNO.AllowDBNull = false
            Me.columnFRACC.AllowDBNull = false
            Me.columnFRACC.MaxLength = 10
            Me.columnTOACC.AllowDBNull = false
            Me.columnTOACC.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_ACCREPORTDDRow() As MST_ACCREPORTDDRow
            Return CType(Me.NewRow,MST_ACCREPORTDDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_ACCREPORTDDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_ACCREPORTDDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_ACCREPORTDDRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_ACCREPORTDDRowChanged(Me, New MST_ACCREPORTDDRowChangeEvent(CType(e.Row,MST_ACCREPORTDDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_ACCREPORTDDRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_ACCREPORTDDRowChanging(Me, New MST_ACCREPORTDDRowChangeEvent(CType(e.Row,MST_ACCREPORTDDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_ACCREPORTDDRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_ACCREPORTDDRowDeleted(Me, New MST_ACCREPORTDDRowChangeEvent(CType(e.Row,MST_ACCREPORTDDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_ACCREPORTDDRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_ACCREPORTDDRowDeleting(Me, New MST_ACCREPORTDDRowChangeEvent(CType(e.Row,MST_ACCREPORTDDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_ACCREPORTDDRow(ByVal row As MST_ACCREPORTDDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccRptDataset = New CSAccRptDataset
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
            attribute2.FixedValue = "MST_ACCREPORTDDDataTable"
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
    Partial Public Class MST_ACCTOTALDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACCTOTALNO As Global.System.Data.DataColumn
        
        Private columnACCRPTDNO As Global.System.Data.DataColumn
        
        Private columnADDTOTALNO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_ACCTOTAL"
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
        Public ReadOnly Property ACCTOTALNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCTOTALNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCRPTDNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCRPTDNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDTOTALNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDTOTALNO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_ACCTOTALRow
            Get
                Return CType(Me.Rows(index),MST_ACCTOTALRow)
            End Get
        End Property
        
        Public Event MST_ACCTOTALRowChanging As MST_ACCTOTALRowChangeEventHandler
        
        Public Event MST_ACCTOTALRowChanged As MST_ACCTOTALRowChangeEventHandler
        
        Public Event MST_ACCTOTALRowDeleting As MST_ACCTOTALRowChangeEventHandler
        
        Public Event MST_ACCTOTALRowDeleted As MST_ACCTOTALRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_ACCTOTALRow(ByVal row As MST_ACCTOTALRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_ACCTOTALRow(ByVal ACCTOTALNO As Integer, ByVal parentMST_ACCREPORTDRowByFK_MST_ACCTOTAL_MST_ACCREPORTD As MST_ACCREPORTDRow, ByVal parentMST_ACCREPORTDRowByFK_MST_ACCTOTAL_ADDTOTALNO As MST_ACCREPORTDRow) As MST_ACCTOTALRow
            Dim rowMST_ACCTOTALRow As MST_ACCTOTALRow = CType(Me.NewRow,MST_ACCTOTALRow)
            rowMST_ACCTOTALRow.ItemArray = New Object() {ACCTOTALNO, parentMST_ACCREPORTDRowByFK_MST_ACCTOTAL_MST_ACCREPORTD(0), parentMST_ACCREPORTDRowByFK_MST_ACCTOTAL_ADDTOTALNO(0)}
            Me.Rows.Add(rowMST_ACCTOTALRow)
            Return rowMST_ACCTOTALRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByACCTOTALNO(ByVal ACCTOTALNO As Integer) As MST_ACCTOTALRow
            Return CType(Me.Rows.Find(New Object() {ACCTOTALNO}),MST_ACCTOTALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_ACCTOTALDataTable = CType(MyBase.Clone,MST_ACCTOTALDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_ACCTOTALDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACCTOTALNO = MyBase.Columns("ACCTOTALNO")
            Me.columnACCRPTDNO = MyBase.Columns("ACCRPTDNO")
            Me.columnADDTOTALNO = MyBase.Columns("ADDTOTALNO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACCTOTALNO = New Global.System.Data.DataColumn("ACCTOTALNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCTOTALNO)
            Me.columnACCRPTDNO = New Global.System.Data.DataColumn("ACCRPTDNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCRPTDNO)
            Me.columnADDTOTALNO = New Global.System.Data.DataColumn("ADDTOTALNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDTOTALNO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnACCTOTALNO}, true))
            Me.columnACCTOTALNO.AllowDBNull = false
            Me.columnACCTOTALNO.Unique = true
            Me.columnACCRPTDNO.AllowDBNull = false
            Me.columnADDTOTALNO.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_ACCTOTALRow() As MST_ACCTOTALRow
            Return CType(Me.NewRow,MST_ACCTOTALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_ACCTOTALRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_ACCTOTALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_ACCTOTALRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_ACCTOTALRowChanged(Me, New MST_ACCTOTALRowChangeEvent(CType(e.Row,MST_ACCTOTALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_ACCTOTALRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_ACCTOTALRowChanging(Me, New MST_ACCTOTALRowChangeEvent(CType(e.Row,MST_ACCTOTALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_ACCTOTALRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_ACCTOTALRowDeleted(Me, New MST_ACCTOTALRowChangeEvent(CType(e.Row,MST_ACCTOTALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_ACCTOTALRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_ACCTOTALRowDeleting(Me, New MST_ACCTOTALRowChangeEvent(CType(e.Row,MST_ACCTOTALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_ACCTOTALRow(ByVal row As MST_ACCTOTALRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccRptDataset = New CSAccRptDataset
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
            attribute2.FixedValue = "MST_ACCTOTALDataTable"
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
    Partial Public Class SYS_RPTTYPEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRPTTYPE_CODE As Global.System.Data.DataColumn
        
        Private columnRPTTYPE_NAME As Global.System.Data.DataColumn
        
        Private columnREVERSE_VALUE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SYS_RPTTYPE"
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
        Public ReadOnly Property RPTTYPE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRPTTYPE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RPTTYPE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRPTTYPE_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REVERSE_VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREVERSE_VALUE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SYS_RPTTYPERow
            Get
                Return CType(Me.Rows(index),SYS_RPTTYPERow)
            End Get
        End Property
        
        Public Event SYS_RPTTYPERowChanging As SYS_RPTTYPERowChangeEventHandler
        
        Public Event SYS_RPTTYPERowChanged As SYS_RPTTYPERowChangeEventHandler
        
        Public Event SYS_RPTTYPERowDeleting As SYS_RPTTYPERowChangeEventHandler
        
        Public Event SYS_RPTTYPERowDeleted As SYS_RPTTYPERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSYS_RPTTYPERow(ByVal row As SYS_RPTTYPERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSYS_RPTTYPERow(ByVal RPTTYPE_CODE As String, ByVal RPTTYPE_NAME As String, ByVal REVERSE_VALUE As Boolean) As SYS_RPTTYPERow
            Dim rowSYS_RPTTYPERow As SYS_RPTTYPERow = CType(Me.NewRow,SYS_RPTTYPERow)
            rowSYS_RPTTYPERow.ItemArray = New Object() {RPTTYPE_CODE, RPTTYPE_NAME, REVERSE_VALUE}
            Me.Rows.Add(rowSYS_RPTTYPERow)
            Return rowSYS_RPTTYPERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRPTTYPE_CODE(ByVal RPTTYPE_CODE As String) As SYS_RPTTYPERow
            Return CType(Me.Rows.Find(New Object() {RPTTYPE_CODE}),SYS_RPTTYPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SYS_RPTTYPEDataTable = CType(MyBase.Clone,SYS_RPTTYPEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SYS_RPTTYPEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRPTTYPE_CODE = MyBase.Columns("RPTTYPE_CODE")
            Me.columnRPTTYPE_NAME = MyBase.Columns("RPTTYPE_NAME")
            Me.columnREVERSE_VALUE = MyBase.Columns("REVERSE_VALUE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRPTTYPE_CODE = New Global.System.Data.DataColumn("RPTTYPE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPTTYPE_CODE)
            Me.columnRPTTYPE_NAME = New Global.System.Data.DataColumn("RPTTYPE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPTTYPE_NAME)
            Me.columnREVERSE_VALUE = New Global.System.Data.DataColumn("REVERSE_VALUE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREVERSE_VALUE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRPTTYPE_CODE}, true))
            Me.columnRPTTYPE_CODE.AllowDBNull = false
            Me.columnRPTTYPE_CODE.Unique = true
            Me.columnRPTTYPE_CODE.MaxLength = 10
            Me.columnRPTTYPE_NAME.AllowDBNull = false
            Me.columnRPTTYPE_NAME.MaxLength = 50
            Me.columnREVERSE_VALUE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSYS_RPTTYPERow() As SYS_RPTTYPERow
            Return CType(Me.NewRow,SYS_RPTTYPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SYS_RPTTYPERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SYS_RPTTYPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SYS_RPTTYPERowChangedEvent) Is Nothing) Then
                RaiseEvent SYS_RPTTYPERowChanged(Me, New SYS_RPTTYPERowChangeEvent(CType(e.Row,SYS_RPTTYPERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SYS_RPTTYPERowChangingEvent) Is Nothing) Then
                RaiseEvent SYS_RPTTYPERowChanging(Me, New SYS_RPTTYPERowChangeEvent(CType(e.Row,SYS_RPTTYPERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SYS_RPTTYPERowDeletedEvent) Is Nothing) Then
                RaiseEvent SYS_RPTTYPERowDeleted(Me, New SYS_RPTTYPERowChangeEvent(CType(e.Row,SYS_RPTTYPERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SYS_RPTTYPERowDeletingEvent) Is Nothing) Then
                RaiseEvent SYS_RPTTYPERowDeleting(Me, New SYS_RPTTYPERowChangeEvent(CType(e.Row,SYS_RPTTYPERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSYS_RPTTYPERow(ByVal row As SYS_RPTTYPERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccRptDataset = New CSAccRptDataset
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
            attribute2.FixedValue = "SYS_RPTTYPEDataTable"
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
    Partial Public Class MST_TEMPLATEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTEMPLATE_CODE As Global.System.Data.DataColumn
        
        Private columnTEMPLATE_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_TEMPLATE"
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
        Public ReadOnly Property TEMPLATE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMPLATE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEMPLATE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMPLATE_NAME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_TEMPLATERow
            Get
                Return CType(Me.Rows(index),MST_TEMPLATERow)
            End Get
        End Property
        
        Public Event MST_TEMPLATERowChanging As MST_TEMPLATERowChangeEventHandler
        
        Public Event MST_TEMPLATERowChanged As MST_TEMPLATERowChangeEventHandler
        
        Public Event MST_TEMPLATERowDeleting As MST_TEMPLATERowChangeEventHandler
        
        Public Event MST_TEMPLATERowDeleted As MST_TEMPLATERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_TEMPLATERow(ByVal row As MST_TEMPLATERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_TEMPLATERow(ByVal TEMPLATE_CODE As String, ByVal TEMPLATE_NAME As String) As MST_TEMPLATERow
            Dim rowMST_TEMPLATERow As MST_TEMPLATERow = CType(Me.NewRow,MST_TEMPLATERow)
            rowMST_TEMPLATERow.ItemArray = New Object() {TEMPLATE_CODE, TEMPLATE_NAME}
            Me.Rows.Add(rowMST_TEMPLATERow)
            Return rowMST_TEMPLATERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTEMPLATE_CODE(ByVal TEMPLATE_CODE As String) As MST_TEMPLATERow
            Return CType(Me.Rows.Find(New Object() {TEMPLATE_CODE}),MST_TEMPLATERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_TEMPLATEDataTable = CType(MyBase.Clone,MST_TEMPLATEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_TEMPLATEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTEMPLATE_CODE = MyBase.Columns("TEMPLATE_CODE")
            Me.columnTEMPLATE_NAME = MyBase.Columns("TEMPLATE_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTEMPLATE_CODE = New Global.System.Data.DataColumn("TEMPLATE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMPLATE_CODE)
            Me.columnTEMPLATE_NAME = New Global.System.Data.DataColumn("TEMPLATE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMPLATE_NAME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTEMPLATE_CODE}, true))
            Me.columnTEMPLATE_CODE.AllowDBNull = false
            Me.columnTEMPLATE_CODE.Unique = true
            Me.columnTEMPLATE_CODE.MaxLength = 10
            Me.columnTEMPLATE_NAME.AllowDBNull = false
            Me.columnTEMPLATE_NAME.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_TEMPLATERow() As MST_TEMPLATERow
            Return CType(Me.NewRow,MST_TEMPLATERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_TEMPLATERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_TEMPLATERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_TEMPLATERowChangedEvent) Is Nothing) Then
                RaiseEvent MST_TEMPLATERowChanged(Me, New MST_TEMPLATERowChangeEvent(CType(e.Row,MST_TEMPLATERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_TEMPLATERowChangingEvent) Is Nothing) Then
                RaiseEvent MST_TEMPLATERowChanging(Me, New MST_TEMPLATERowChangeEvent(CType(e.Row,MST_TEMPLATERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_TEMPLATERowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_TEMPLATERowDeleted(Me, New MST_TEMPLATERowChangeEvent(CType(e.Row,MST_TEMPLATERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_TEMPLATERowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_TEMPLATERowDeleting(Me, New MST_TEMPLATERowChangeEvent(CType(e.Row,MST_TEMPLATERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_TEMPLATERow(ByVal row As MST_TEMPLATERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccRptDataset = New CSAccRptDataset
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
            attribute2.FixedValue = "MST_TEMPLATEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_ACCOUNTRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ACCOUNT As MST_ACCOUNTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ACCOUNT = CType(Me.Table,MST_ACCOUNTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_CODE() As String
            Get
                Return CType(Me(Me.tableMST_ACCOUNT.ACC_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.ACC_CODEColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.ACC_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_NAMENull()
            Me(Me.tableMST_ACCOUNT.ACC_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_TYPENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.ACC_TYPEColumn)
        End Function
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ACCREPORTDDRowsByFK_MST_ACCREPORTDD_FRACC() As MST_ACCREPORTDDRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_ACCREPORTDD_FRACC")),MST_ACCREPORTDDRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ACCREPORTDDRowsByFK_MST_ACCREPORTDD_TOACC() As MST_ACCREPORTDDRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_ACCREPORTDD_TOACC")),MST_ACCREPORTDDRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_ACCREPORTRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ACCREPORT As MST_ACCREPORTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ACCREPORT = CType(Me.Table,MST_ACCREPORTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCRPTNO() As Integer
            Get
                Return CType(Me(Me.tableMST_ACCREPORT.ACCRPTNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ACCREPORT.ACCRPTNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCRPT_NAME() As String
            Get
                Return CType(Me(Me.tableMST_ACCREPORT.ACCRPT_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_ACCREPORT.ACCRPT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMPLATE_CODE() As String
            Get
                Return CType(Me(Me.tableMST_ACCREPORT.TEMPLATE_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_ACCREPORT.TEMPLATE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMPLATE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ACCREPORT.TEMPLATE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMPLATE_NAME' in table 'MST_ACCREPORT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ACCREPORT.TEMPLATE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_TEMPLATERow() As MST_TEMPLATERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ACCREPORT_MST_TEMPLATE")),MST_TEMPLATERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ACCREPORT_MST_TEMPLATE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMPLATE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCREPORT.TEMPLATE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMPLATE_NAMENull()
            Me(Me.tableMST_ACCREPORT.TEMPLATE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ACCREPORTDRows() As MST_ACCREPORTDRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_ACCREPORTD_MST_ACCREPORT")),MST_ACCREPORTDRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_ACCREPORTDRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ACCREPORTD As MST_ACCREPORTDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ACCREPORTD = CType(Me.Table,MST_ACCREPORTDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCRPTDNO() As Integer
            Get
                Return CType(Me(Me.tableMST_ACCREPORTD.ACCRPTDNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ACCREPORTD.ACCRPTDNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCRPTNO() As Integer
            Get
                Return CType(Me(Me.tableMST_ACCREPORTD.ACCRPTNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ACCREPORTD.ACCRPTNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRINTDESC() As String
            Get
                Return CType(Me(Me.tableMST_ACCREPORTD.PRINTDESCColumn),String)
            End Get
            Set
                Me(Me.tableMST_ACCREPORTD.PRINTDESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RPTTYPE_CODE() As String
            Get
                Return CType(Me(Me.tableMST_ACCREPORTD.RPTTYPE_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_ACCREPORTD.RPTTYPE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SORTORDER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMST_ACCREPORTD.SORTORDERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SORTORDER' in table 'MST_ACCREPORTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ACCREPORTD.SORTORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCREPORTRow() As MST_ACCREPORTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ACCREPORTD_MST_ACCREPORT")),MST_ACCREPORTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ACCREPORTD_MST_ACCREPORT"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYS_RPTTYPERow() As SYS_RPTTYPERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ACCREPORTD_SYS_RPTTYPE")),SYS_RPTTYPERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ACCREPORTD_SYS_RPTTYPE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSORTORDERNull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCREPORTD.SORTORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSORTORDERNull()
            Me(Me.tableMST_ACCREPORTD.SORTORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ACCREPORTDDRows() As MST_ACCREPORTDDRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_ACCREPORTDD_MST_ACCREPORTD")),MST_ACCREPORTDDRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ACCTOTALRowsByFK_MST_ACCTOTAL_MST_ACCREPORTD() As MST_ACCTOTALRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_ACCTOTAL_MST_ACCREPORTD")),MST_ACCTOTALRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ACCTOTALRowsByFK_MST_ACCTOTAL_ADDTOTALNO() As MST_ACCTOTALRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_ACCTOTAL_ADDTOTALNO")),MST_ACCTOTALRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_ACCREPORTDDRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ACCREPORTDD As MST_ACCREPORTDDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ACCREPORTDD = CType(Me.Table,MST_ACCREPORTDDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCRPTDDNO() As Integer
            Get
                Return CType(Me(Me.tableMST_ACCREPORTDD.ACCRPTDDNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ACCREPORTDD.ACCRPTDDNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCRPTDNO() As Integer
            Get
                Return CType(Me(Me.tableMST_ACCREPORTDD.ACCRPTDNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ACCREPORTDD.ACCRPTDNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRACC() As String
            Get
                Return CType(Me(Me.tableMST_ACCREPORTDD.FRACCColumn),String)
            End Get
            Set
                Me(Me.tableMST_ACCREPORTDD.FRACCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOACC() As String
            Get
                Return CType(Me(Me.tableMST_ACCREPORTDD.TOACCColumn),String)
            End Get
            Set
                Me(Me.tableMST_ACCREPORTDD.TOACCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCOUNTRowByFK_MST_ACCREPORTDD_FRACC() As MST_ACCOUNTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ACCREPORTDD_FRACC")),MST_ACCOUNTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ACCREPORTDD_FRACC"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCREPORTDRow() As MST_ACCREPORTDRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ACCREPORTDD_MST_ACCREPORTD")),MST_ACCREPORTDRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ACCREPORTDD_MST_ACCREPORTD"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCOUNTRowByFK_MST_ACCREPORTDD_TOACC() As MST_ACCOUNTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ACCREPORTDD_TOACC")),MST_ACCOUNTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ACCREPORTDD_TOACC"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_ACCTOTALRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ACCTOTAL As MST_ACCTOTALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ACCTOTAL = CType(Me.Table,MST_ACCTOTALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCTOTALNO() As Integer
            Get
                Return CType(Me(Me.tableMST_ACCTOTAL.ACCTOTALNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ACCTOTAL.ACCTOTALNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCRPTDNO() As Integer
            Get
                Return CType(Me(Me.tableMST_ACCTOTAL.ACCRPTDNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ACCTOTAL.ACCRPTDNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDTOTALNO() As Integer
            Get
                Return CType(Me(Me.tableMST_ACCTOTAL.ADDTOTALNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ACCTOTAL.ADDTOTALNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCREPORTDRowByFK_MST_ACCTOTAL_MST_ACCREPORTD() As MST_ACCREPORTDRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ACCTOTAL_MST_ACCREPORTD")),MST_ACCREPORTDRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ACCTOTAL_MST_ACCREPORTD"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCREPORTDRowByFK_MST_ACCTOTAL_ADDTOTALNO() As MST_ACCREPORTDRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ACCTOTAL_ADDTOTALNO")),MST_ACCREPORTDRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ACCTOTAL_ADDTOTALNO"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SYS_RPTTYPERow
        Inherits Global.System.Data.DataRow
        
        Private tableSYS_RPTTYPE As SYS_RPTTYPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSYS_RPTTYPE = CType(Me.Table,SYS_RPTTYPEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RPTTYPE_CODE() As String
            Get
                Return CType(Me(Me.tableSYS_RPTTYPE.RPTTYPE_CODEColumn),String)
            End Get
            Set
                Me(Me.tableSYS_RPTTYPE.RPTTYPE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RPTTYPE_NAME() As String
            Get
                Return CType(Me(Me.tableSYS_RPTTYPE.RPTTYPE_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableSYS_RPTTYPE.RPTTYPE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVERSE_VALUE() As Boolean
            Get
                Return CType(Me(Me.tableSYS_RPTTYPE.REVERSE_VALUEColumn),Boolean)
            End Get
            Set
                Me(Me.tableSYS_RPTTYPE.REVERSE_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ACCREPORTDRows() As MST_ACCREPORTDRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_ACCREPORTD_SYS_RPTTYPE")),MST_ACCREPORTDRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_TEMPLATERow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_TEMPLATE As MST_TEMPLATEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_TEMPLATE = CType(Me.Table,MST_TEMPLATEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMPLATE_CODE() As String
            Get
                Return CType(Me(Me.tableMST_TEMPLATE.TEMPLATE_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_TEMPLATE.TEMPLATE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMPLATE_NAME() As String
            Get
                Return CType(Me(Me.tableMST_TEMPLATE.TEMPLATE_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_TEMPLATE.TEMPLATE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ACCREPORTRows() As MST_ACCREPORTRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_ACCREPORT_MST_TEMPLATE")),MST_ACCREPORTRow())
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ACCOUNTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ACCOUNTRow
        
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
    Public Class MST_ACCREPORTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ACCREPORTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ACCREPORTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ACCREPORTRow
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
    Public Class MST_ACCREPORTDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ACCREPORTDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ACCREPORTDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ACCREPORTDRow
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
    Public Class MST_ACCREPORTDDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ACCREPORTDDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ACCREPORTDDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ACCREPORTDDRow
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
    Public Class MST_ACCTOTALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ACCTOTALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ACCTOTALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ACCTOTALRow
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
    Public Class SYS_RPTTYPERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SYS_RPTTYPERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SYS_RPTTYPERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SYS_RPTTYPERow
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
    Public Class MST_TEMPLATERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_TEMPLATERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_TEMPLATERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_TEMPLATERow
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
