Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CSPOSPOSTDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CSPOSPOSTDataset
    Inherits Global.System.Data.DataSet
    
    Private tableTRN_POSTSLD As TRN_POSTSLDDataTable
    
    Private tableMST_ACCOUNT As MST_ACCOUNTDataTable
    
    Private tableMST_WAREHOUSE As MST_WAREHOUSEDataTable
    
    Private tableTRN_POSTSL As TRN_POSTSLDataTable
    
    Private tableTRN_POSD As TRN_POSDDataTable
    
    Private tableMST_POSSET As MST_POSSETDataTable
    
    Private tableTRN_POS As TRN_POSDataTable
    
    Private relationFK_TRN_POSTSLD_MST_WAREHOUSE As Global.System.Data.DataRelation
    
    Private relationFK_TRN_POSTSLD_TRN_POSTSL As Global.System.Data.DataRelation
    
    Private relationFK_TRN_POSTSL_MST_ACCOUNT1 As Global.System.Data.DataRelation
    
    Private relationFK_TRN_POSTSL_MST_ACCOUNT2 As Global.System.Data.DataRelation
    
    Private relationFK_TRN_POSTSL_MST_ACCOUNT3 As Global.System.Data.DataRelation
    
    Private relationFK_TRN_POSTSL_MST_ACCOUNT4 As Global.System.Data.DataRelation
    
    Private relationFK_TRN_POSTSL_MST_WAREHOUSE1 As Global.System.Data.DataRelation
    
    Private relationFK_TRN_POSTSL_MST_WAREHOUSE2 As Global.System.Data.DataRelation
    
    Private relationTRN_POS_TRN_POSD As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TRN_POSTSLD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSTSLDDataTable(ds.Tables("TRN_POSTSLD")))
            End If
            If (Not (ds.Tables("MST_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCOUNTDataTable(ds.Tables("MST_ACCOUNT")))
            End If
            If (Not (ds.Tables("MST_WAREHOUSE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_WAREHOUSEDataTable(ds.Tables("MST_WAREHOUSE")))
            End If
            If (Not (ds.Tables("TRN_POSTSL")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSTSLDataTable(ds.Tables("TRN_POSTSL")))
            End If
            If (Not (ds.Tables("TRN_POSD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSDDataTable(ds.Tables("TRN_POSD")))
            End If
            If (Not (ds.Tables("MST_POSSET")) Is Nothing) Then
                MyBase.Tables.Add(New MST_POSSETDataTable(ds.Tables("MST_POSSET")))
            End If
            If (Not (ds.Tables("TRN_POS")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSDataTable(ds.Tables("TRN_POS")))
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
    Public ReadOnly Property TRN_POSTSLD() As TRN_POSTSLDDataTable
        Get
            Return Me.tableTRN_POSTSLD
        End Get
    End Property
    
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
    Public ReadOnly Property MST_WAREHOUSE() As MST_WAREHOUSEDataTable
        Get
            Return Me.tableMST_WAREHOUSE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_POSTSL() As TRN_POSTSLDataTable
        Get
            Return Me.tableTRN_POSTSL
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
    Public ReadOnly Property MST_POSSET() As MST_POSSETDataTable
        Get
            Return Me.tableMST_POSSET
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_POS() As TRN_POSDataTable
        Get
            Return Me.tableTRN_POS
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
        Dim cln As CSPOSPOSTDataset = CType(MyBase.Clone,CSPOSPOSTDataset)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TRN_POSTSLD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSTSLDDataTable(ds.Tables("TRN_POSTSLD")))
            End If
            If (Not (ds.Tables("MST_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCOUNTDataTable(ds.Tables("MST_ACCOUNT")))
            End If
            If (Not (ds.Tables("MST_WAREHOUSE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_WAREHOUSEDataTable(ds.Tables("MST_WAREHOUSE")))
            End If
            If (Not (ds.Tables("TRN_POSTSL")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSTSLDataTable(ds.Tables("TRN_POSTSL")))
            End If
            If (Not (ds.Tables("TRN_POSD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSDDataTable(ds.Tables("TRN_POSD")))
            End If
            If (Not (ds.Tables("MST_POSSET")) Is Nothing) Then
                MyBase.Tables.Add(New MST_POSSETDataTable(ds.Tables("MST_POSSET")))
            End If
            If (Not (ds.Tables("TRN_POS")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_POSDataTable(ds.Tables("TRN_POS")))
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
        Me.tableTRN_POSTSLD = CType(MyBase.Tables("TRN_POSTSLD"),TRN_POSTSLDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_POSTSLD) Is Nothing) Then
                Me.tableTRN_POSTSLD.InitVars
            End If
        End If
        Me.tableMST_ACCOUNT = CType(MyBase.Tables("MST_ACCOUNT"),MST_ACCOUNTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ACCOUNT) Is Nothing) Then
                Me.tableMST_ACCOUNT.InitVars
            End If
        End If
        Me.tableMST_WAREHOUSE = CType(MyBase.Tables("MST_WAREHOUSE"),MST_WAREHOUSEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_WAREHOUSE) Is Nothing) Then
                Me.tableMST_WAREHOUSE.InitVars
            End If
        End If
        Me.tableTRN_POSTSL = CType(MyBase.Tables("TRN_POSTSL"),TRN_POSTSLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_POSTSL) Is Nothing) Then
                Me.tableTRN_POSTSL.InitVars
            End If
        End If
        Me.tableTRN_POSD = CType(MyBase.Tables("TRN_POSD"),TRN_POSDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_POSD) Is Nothing) Then
                Me.tableTRN_POSD.InitVars
            End If
        End If
        Me.tableMST_POSSET = CType(MyBase.Tables("MST_POSSET"),MST_POSSETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_POSSET) Is Nothing) Then
                Me.tableMST_POSSET.InitVars
            End If
        End If
        Me.tableTRN_POS = CType(MyBase.Tables("TRN_POS"),TRN_POSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_POS) Is Nothing) Then
                Me.tableTRN_POS.InitVars
            End If
        End If
        Me.relationFK_TRN_POSTSLD_MST_WAREHOUSE = Me.Relations("FK_TRN_POSTSLD_MST_WAREHOUSE")
        Me.relationFK_TRN_POSTSLD_TRN_POSTSL = Me.Relations("FK_TRN_POSTSLD_TRN_POSTSL")
        Me.relationFK_TRN_POSTSL_MST_ACCOUNT1 = Me.Relations("FK_TRN_POSTSL_MST_ACCOUNT1")
        Me.relationFK_TRN_POSTSL_MST_ACCOUNT2 = Me.Relations("FK_TRN_POSTSL_MST_ACCOUNT2")
        Me.relationFK_TRN_POSTSL_MST_ACCOUNT3 = Me.Relations("FK_TRN_POSTSL_MST_ACCOUNT3")
        Me.relationFK_TRN_POSTSL_MST_ACCOUNT4 = Me.Relations("FK_TRN_POSTSL_MST_ACCOUNT4")
        Me.relationFK_TRN_POSTSL_MST_WAREHOUSE1 = Me.Relations("FK_TRN_POSTSL_MST_WAREHOUSE1")
        Me.relationFK_TRN_POSTSL_MST_WAREHOUSE2 = Me.Relations("FK_TRN_POSTSL_MST_WAREHOUSE2")
        Me.relationTRN_POS_TRN_POSD = Me.Relations("TRN_POS_TRN_POSD")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CSPOSPOSTDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CSPOSPOSTDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTRN_POSTSLD = New TRN_POSTSLDDataTable()
        MyBase.Tables.Add(Me.tableTRN_POSTSLD)
        Me.tableMST_ACCOUNT = New MST_ACCOUNTDataTable()
        MyBase.Tables.Add(Me.tableMST_ACCOUNT)
        Me.tableMST_WAREHOUSE = New MST_WAREHOUSEDataTable()
        MyBase.Tables.Add(Me.tableMST_WAREHOUSE)
        Me.tableTRN_POSTSL = New TRN_POSTSLDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_POSTSL)
        Me.tableTRN_POSD = New TRN_POSDDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_POSD)
        Me.tableMST_POSSET = New MST_POSSETDataTable()
        MyBase.Tables.Add(Me.tableMST_POSSET)
        Me.tableTRN_POS = New TRN_POSDataTable()
        MyBase.Tables.Add(Me.tableTRN_POS)
        Me.relationFK_TRN_POSTSLD_MST_WAREHOUSE = New Global.System.Data.DataRelation("FK_TRN_POSTSLD_MST_WAREHOUSE", New Global.System.Data.DataColumn() {Me.tableMST_WAREHOUSE.WHNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_POSTSLD.WHNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_POSTSLD_MST_WAREHOUSE)
        Me.relationFK_TRN_POSTSLD_TRN_POSTSL = New Global.System.Data.DataRelation("FK_TRN_POSTSLD_TRN_POSTSL", New Global.System.Data.DataColumn() {Me.tableTRN_POSTSL.POSTSLNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_POSTSLD.POSTSLNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_POSTSLD_TRN_POSTSL)
        Me.relationFK_TRN_POSTSL_MST_ACCOUNT1 = New Global.System.Data.DataRelation("FK_TRN_POSTSL_MST_ACCOUNT1", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_POSTSL.CASHACCColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_POSTSL_MST_ACCOUNT1)
        Me.relationFK_TRN_POSTSL_MST_ACCOUNT2 = New Global.System.Data.DataRelation("FK_TRN_POSTSL_MST_ACCOUNT2", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_POSTSL.SALESACCColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_POSTSL_MST_ACCOUNT2)
        Me.relationFK_TRN_POSTSL_MST_ACCOUNT3 = New Global.System.Data.DataRelation("FK_TRN_POSTSL_MST_ACCOUNT3", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_POSTSL.DISCACCColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_POSTSL_MST_ACCOUNT3)
        Me.relationFK_TRN_POSTSL_MST_ACCOUNT4 = New Global.System.Data.DataRelation("FK_TRN_POSTSL_MST_ACCOUNT4", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_POSTSL.TAXACCColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_POSTSL_MST_ACCOUNT4)
        Me.relationFK_TRN_POSTSL_MST_WAREHOUSE1 = New Global.System.Data.DataRelation("FK_TRN_POSTSL_MST_WAREHOUSE1", New Global.System.Data.DataColumn() {Me.tableMST_WAREHOUSE.WHNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_POSTSL.FRWHNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_POSTSL_MST_WAREHOUSE1)
        Me.relationFK_TRN_POSTSL_MST_WAREHOUSE2 = New Global.System.Data.DataRelation("FK_TRN_POSTSL_MST_WAREHOUSE2", New Global.System.Data.DataColumn() {Me.tableMST_WAREHOUSE.WHNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_POSTSL.TOWHNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_POSTSL_MST_WAREHOUSE2)
        Me.relationTRN_POS_TRN_POSD = New Global.System.Data.DataRelation("TRN_POS_TRN_POSD", New Global.System.Data.DataColumn() {Me.tableTRN_POS.WHNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_POSD.WHNOColumn}, false)
        Me.Relations.Add(Me.relationTRN_POS_TRN_POSD)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_POSTSLD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ACCOUNT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_WAREHOUSE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_POSTSL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_POSD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_POSSET() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_POS() As Boolean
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
        Dim ds As CSPOSPOSTDataset = New CSPOSPOSTDataset()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        Me.TRN_POSTSL.TOTALSALESColumn.Expression = "SUM(CHILD(FK_TRN_POSTSLD_TRN_POSTSL).SALESAMT)"
        Me.TRN_POSTSL.TOTALDISCColumn.Expression = "SUM(CHILD(FK_TRN_POSTSLD_TRN_POSTSL).DISCAMT)"
        Me.TRN_POSTSL.TOTALTAXColumn.Expression = "SUM(CHILD(FK_TRN_POSTSLD_TRN_POSTSL).TAXAMT)"
        Me.TRN_POSTSL.TOTALCASHColumn.Expression = "SUM(CHILD(FK_TRN_POSTSLD_TRN_POSTSL).CASHAMT)"
        Me.TRN_POSD.GSTAMTColumn.Expression = "PARENT(TRN_POS_TRN_POSD).GSTAMT"
        Me.TRN_POSD.CASHAMTColumn.Expression = "PARENT(TRN_POS_TRN_POSD).CASHAMT"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TRN_POSTSLDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPOSTSLDNO As Global.System.Data.DataColumn
        
        Private columnPOSTSLNO As Global.System.Data.DataColumn
        
        Private columnWHNO As Global.System.Data.DataColumn
        
        Private columnSALESAMT As Global.System.Data.DataColumn
        
        Private columnDISCAMT As Global.System.Data.DataColumn
        
        Private columnTAXAMT As Global.System.Data.DataColumn
        
        Private columnCASHAMT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRN_POSTSLD"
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
        Public ReadOnly Property POSTSLDNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSTSLDNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSTSLNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSTSLNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWHNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SALESAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALESAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAXAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAXAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CASHAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCASHAMT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_POSTSLDRow
            Get
                Return CType(Me.Rows(index),TRN_POSTSLDRow)
            End Get
        End Property
        
        Public Event TRN_POSTSLDRowChanging As TRN_POSTSLDRowChangeEventHandler
        
    End Class
    
End Class
