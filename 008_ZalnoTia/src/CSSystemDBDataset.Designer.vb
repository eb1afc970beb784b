'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CSSystemDBDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class CSSystemDBDataset
    Inherits Global.System.Data.DataSet
    
    Private tableMST_GRPS As MST_GRPSDataTable
    
    Private tableMST_FORMS As MST_FORMSDataTable
    
    Private tableMST_GRPFORM As MST_GRPFORMDataTable
    
    Private tableGRPFORMDetail As GRPFORMDetailDataTable
    
    Private tableMST_USER As MST_USERDataTable
    
    Private tableMST_ROLES As MST_ROLESDataTable
    
    Private tableMST_ROLEFORM As MST_ROLEFORMDataTable
    
    Private tableMST_COMPANY As MST_COMPANYDataTable
    
    Private relationFK_MST_GRPFORM_MST_FORMS As Global.System.Data.DataRelation
    
    Private relationFK_MST_GRPFORM_MST_GRPS As Global.System.Data.DataRelation
    
    Private relationFK_MST_GRPFORM_MST_FORMS1 As Global.System.Data.DataRelation
    
    Private relationFK_MST_ROLEFORM_MST_FORMS As Global.System.Data.DataRelation
    
    Private relationFK_MST_ROLEFORM_MST_ROLES As Global.System.Data.DataRelation
    
    Private relationFK_MST_ROLES_MST_USER As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("MST_GRPS")) Is Nothing) Then
                MyBase.Tables.Add(New MST_GRPSDataTable(ds.Tables("MST_GRPS")))
            End If
            If (Not (ds.Tables("MST_FORMS")) Is Nothing) Then
                MyBase.Tables.Add(New MST_FORMSDataTable(ds.Tables("MST_FORMS")))
            End If
            If (Not (ds.Tables("MST_GRPFORM")) Is Nothing) Then
                MyBase.Tables.Add(New MST_GRPFORMDataTable(ds.Tables("MST_GRPFORM")))
            End If
            If (Not (ds.Tables("GRPFORMDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GRPFORMDetailDataTable(ds.Tables("GRPFORMDetail")))
            End If
            If (Not (ds.Tables("MST_USER")) Is Nothing) Then
                MyBase.Tables.Add(New MST_USERDataTable(ds.Tables("MST_USER")))
            End If
            If (Not (ds.Tables("MST_ROLES")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ROLESDataTable(ds.Tables("MST_ROLES")))
            End If
            If (Not (ds.Tables("MST_ROLEFORM")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ROLEFORMDataTable(ds.Tables("MST_ROLEFORM")))
            End If
            If (Not (ds.Tables("MST_COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_COMPANYDataTable(ds.Tables("MST_COMPANY")))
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
    Public ReadOnly Property MST_GRPS() As MST_GRPSDataTable
        Get
            Return Me.tableMST_GRPS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_FORMS() As MST_FORMSDataTable
        Get
            Return Me.tableMST_FORMS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_GRPFORM() As MST_GRPFORMDataTable
        Get
            Return Me.tableMST_GRPFORM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GRPFORMDetail() As GRPFORMDetailDataTable
        Get
            Return Me.tableGRPFORMDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_USER() As MST_USERDataTable
        Get
            Return Me.tableMST_USER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ROLES() As MST_ROLESDataTable
        Get
            Return Me.tableMST_ROLES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_ROLEFORM() As MST_ROLEFORMDataTable
        Get
            Return Me.tableMST_ROLEFORM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_COMPANY() As MST_COMPANYDataTable
        Get
            Return Me.tableMST_COMPANY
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
        Dim cln As CSSystemDBDataset = CType(MyBase.Clone,CSSystemDBDataset)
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
            If (Not (ds.Tables("MST_GRPS")) Is Nothing) Then
                MyBase.Tables.Add(New MST_GRPSDataTable(ds.Tables("MST_GRPS")))
            End If
            If (Not (ds.Tables("MST_FORMS")) Is Nothing) Then
                MyBase.Tables.Add(New MST_FORMSDataTable(ds.Tables("MST_FORMS")))
            End If
            If (Not (ds.Tables("MST_GRPFORM")) Is Nothing) Then
                MyBase.Tables.Add(New MST_GRPFORMDataTable(ds.Tables("MST_GRPFORM")))
            End If
            If (Not (ds.Tables("GRPFORMDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GRPFORMDetailDataTable(ds.Tables("GRPFORMDetail")))
            End If
            If (Not (ds.Tables("MST_USER")) Is Nothing) Then
                MyBase.Tables.Add(New MST_USERDataTable(ds.Tables("MST_USER")))
            End If
            If (Not (ds.Tables("MST_ROLES")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ROLESDataTable(ds.Tables("MST_ROLES")))
            End If
            If (Not (ds.Tables("MST_ROLEFORM")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ROLEFORMDataTable(ds.Tables("MST_ROLEFORM")))
            End If
            If (Not (ds.Tables("MST_COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_COMPANYDataTable(ds.Tables("MST_COMPANY")))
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
        Me.tableMST_GRPS = CType(MyBase.Tables("MST_GRPS"),MST_GRPSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_GRPS) Is Nothing) Then
                Me.tableMST_GRPS.InitVars
            End If
        End If
        Me.tableMST_FORMS = CType(MyBase.Tables("MST_FORMS"),MST_FORMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_FORMS) Is Nothing) Then
                Me.tableMST_FORMS.InitVars
            End If
        End If
        Me.tableMST_GRPFORM = CType(MyBase.Tables("MST_GRPFORM"),MST_GRPFORMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_GRPFORM) Is Nothing) Then
                Me.tableMST_GRPFORM.InitVars
            End If
        End If
        Me.tableGRPFORMDetail = CType(MyBase.Tables("GRPFORMDetail"),GRPFORMDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGRPFORMDetail) Is Nothing) Then
                Me.tableGRPFORMDetail.InitVars
            End If
        End If
        Me.tableMST_USER = CType(MyBase.Tables("MST_USER"),MST_USERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_USER) Is Nothing) Then
                Me.tableMST_USER.InitVars
            End If
        End If
        Me.tableMST_ROLES = CType(MyBase.Tables("MST_ROLES"),MST_ROLESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ROLES) Is Nothing) Then
                Me.tableMST_ROLES.InitVars
            End If
        End If
        Me.tableMST_ROLEFORM = CType(MyBase.Tables("MST_ROLEFORM"),MST_ROLEFORMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ROLEFORM) Is Nothing) Then
                Me.tableMST_ROLEFORM.InitVars
            End If
        End If
        Me.tableMST_COMPANY = CType(MyBase.Tables("MST_COMPANY"),MST_COMPANYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_COMPANY) Is Nothing) Then
                Me.tableMST_COMPANY.InitVars
            End If
        End If
        Me.relationFK_MST_GRPFORM_MST_FORMS = Me.Relations("FK_MST_GRPFORM_MST_FORMS")
        Me.relationFK_MST_GRPFORM_MST_GRPS = Me.Relations("FK_MST_GRPFORM_MST_GRPS")
        Me.relationFK_MST_GRPFORM_MST_FORMS1 = Me.Relations("FK_MST_GRPFORM_MST_FORMS1")
        Me.relationFK_MST_ROLEFORM_MST_FORMS = Me.Relations("FK_MST_ROLEFORM_MST_FORMS")
        Me.relationFK_MST_ROLEFORM_MST_ROLES = Me.Relations("FK_MST_ROLEFORM_MST_ROLES")
        Me.relationFK_MST_ROLES_MST_USER = Me.Relations("FK_MST_ROLES_MST_USER")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CSSystemDBDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CSSystemDBDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMST_GRPS = New MST_GRPSDataTable()
        MyBase.Tables.Add(Me.tableMST_GRPS)
        Me.tableMST_FORMS = New MST_FORMSDataTable()
        MyBase.Tables.Add(Me.tableMST_FORMS)
        Me.tableMST_GRPFORM = New MST_GRPFORMDataTable()
        MyBase.Tables.Add(Me.tableMST_GRPFORM)
        Me.tableGRPFORMDetail = New GRPFORMDetailDataTable()
        MyBase.Tables.Add(Me.tableGRPFORMDetail)
        Me.tableMST_USER = New MST_USERDataTable(false)
        MyBase.Tables.Add(Me.tableMST_USER)
        Me.tableMST_ROLES = New MST_ROLESDataTable()
        MyBase.Tables.Add(Me.tableMST_ROLES)
        Me.tableMST_ROLEFORM = New MST_ROLEFORMDataTable()
        MyBase.Tables.Add(Me.tableMST_ROLEFORM)
        Me.tableMST_COMPANY = New MST_COMPANYDataTable()
        MyBase.Tables.Add(Me.tableMST_COMPANY)
        Me.relationFK_MST_GRPFORM_MST_FORMS = New Global.System.Data.DataRelation("FK_MST_GRPFORM_MST_FORMS", New Global.System.Data.DataColumn() {Me.tableMST_FORMS.FORMNOColumn}, New Global.System.Data.DataColumn() {Me.tableMST_GRPFORM.FORMNOColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_GRPFORM_MST_FORMS)
        Me.relationFK_MST_GRPFORM_MST_GRPS = New Global.System.Data.DataRelation("FK_MST_GRPFORM_MST_GRPS", New Global.System.Data.DataColumn() {Me.tableMST_GRPS.GRPNOColumn}, New Global.System.Data.DataColumn() {Me.tableMST_GRPFORM.GRPNOColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_GRPFORM_MST_GRPS)
        Me.relationFK_MST_GRPFORM_MST_FORMS1 = New Global.System.Data.DataRelation("FK_MST_GRPFORM_MST_FORMS1", New Global.System.Data.DataColumn() {Me.tableGRPFORMDetail.FORMNOColumn}, New Global.System.Data.DataColumn() {Me.tableMST_GRPFORM.FORMNOColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_GRPFORM_MST_FORMS1)
        Me.relationFK_MST_ROLEFORM_MST_FORMS = New Global.System.Data.DataRelation("FK_MST_ROLEFORM_MST_FORMS", New Global.System.Data.DataColumn() {Me.tableMST_FORMS.FORMNOColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ROLEFORM.FORMNOColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ROLEFORM_MST_FORMS)
        Me.relationFK_MST_ROLEFORM_MST_ROLES = New Global.System.Data.DataRelation("FK_MST_ROLEFORM_MST_ROLES", New Global.System.Data.DataColumn() {Me.tableMST_ROLES.ROLENOColumn}, New Global.System.Data.DataColumn() {Me.tableMST_ROLEFORM.ROLENOColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ROLEFORM_MST_ROLES)
        Me.relationFK_MST_ROLES_MST_USER = New Global.System.Data.DataRelation("FK_MST_ROLES_MST_USER", New Global.System.Data.DataColumn() {Me.tableMST_ROLES.ROLENOColumn}, New Global.System.Data.DataColumn() {Me.tableMST_USER.ROLENOColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_ROLES_MST_USER)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_GRPS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_FORMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_GRPFORM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGRPFORMDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_USER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ROLES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ROLEFORM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_COMPANY() As Boolean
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
        Dim ds As CSSystemDBDataset = New CSSystemDBDataset()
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
        Me.MST_USER.ROLENAMEColumn.Expression = "PARENT.ROLE_NAME"
    End Sub
    
    Public Delegate Sub MST_GRPSRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_GRPSRowChangeEvent)
    
    Public Delegate Sub MST_FORMSRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_FORMSRowChangeEvent)
    
    Public Delegate Sub MST_GRPFORMRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_GRPFORMRowChangeEvent)
    
    Public Delegate Sub GRPFORMDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GRPFORMDetailRowChangeEvent)
    
    Public Delegate Sub MST_USERRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_USERRowChangeEvent)
    
    Public Delegate Sub MST_ROLESRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ROLESRowChangeEvent)
    
    Public Delegate Sub MST_ROLEFORMRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ROLEFORMRowChangeEvent)
    
    Public Delegate Sub MST_COMPANYRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_COMPANYRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_GRPSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnGRPNO As Global.System.Data.DataColumn
        
        Private columnGRPNAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_GRPS"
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
        Public ReadOnly Property GRPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GRPNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRPNAME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_GRPSRow
            Get
                Return CType(Me.Rows(index),MST_GRPSRow)
            End Get
        End Property
        
        Public Event MST_GRPSRowChanging As MST_GRPSRowChangeEventHandler
        
        Public Event MST_GRPSRowChanged As MST_GRPSRowChangeEventHandler
        
        Public Event MST_GRPSRowDeleting As MST_GRPSRowChangeEventHandler
        
        Public Event MST_GRPSRowDeleted As MST_GRPSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_GRPSRow(ByVal row As MST_GRPSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_GRPSRow(ByVal GRPNAME As String) As MST_GRPSRow
            Dim rowMST_GRPSRow As MST_GRPSRow = CType(Me.NewRow,MST_GRPSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, GRPNAME}
            rowMST_GRPSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_GRPSRow)
            Return rowMST_GRPSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByGRPNO(ByVal GRPNO As Integer) As MST_GRPSRow
            Return CType(Me.Rows.Find(New Object() {GRPNO}),MST_GRPSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_GRPSDataTable = CType(MyBase.Clone,MST_GRPSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_GRPSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGRPNO = MyBase.Columns("GRPNO")
            Me.columnGRPNAME = MyBase.Columns("GRPNAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnGRPNO = New Global.System.Data.DataColumn("GRPNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRPNO)
            Me.columnGRPNAME = New Global.System.Data.DataColumn("GRPNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRPNAME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGRPNO}, true))
            Me.columnGRPNO.AutoIncrement = true
            Me.columnGRPNO.AllowDBNull = false
            Me.columnGRPNO.ReadOnly = true
            Me.columnGRPNO.Unique = true
            Me.columnGRPNAME.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_GRPSRow() As MST_GRPSRow
            Return CType(Me.NewRow,MST_GRPSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_GRPSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_GRPSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_GRPSRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_GRPSRowChanged(Me, New MST_GRPSRowChangeEvent(CType(e.Row,MST_GRPSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_GRPSRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_GRPSRowChanging(Me, New MST_GRPSRowChangeEvent(CType(e.Row,MST_GRPSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_GRPSRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_GRPSRowDeleted(Me, New MST_GRPSRowChangeEvent(CType(e.Row,MST_GRPSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_GRPSRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_GRPSRowDeleting(Me, New MST_GRPSRowChangeEvent(CType(e.Row,MST_GRPSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_GRPSRow(ByVal row As MST_GRPSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSSystemDBDataset = New CSSystemDBDataset()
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
            attribute2.FixedValue = "MST_GRPSDataTable"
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
    Public Class MST_FORMSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFORMNO As Global.System.Data.DataColumn
        
        Private columnASSEMBLY_NAME As Global.System.Data.DataColumn
        
        Private columnFORM_CLASS As Global.System.Data.DataColumn
        
        Private columnFORM_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_FORMS"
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
        Public ReadOnly Property FORMNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORMNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ASSEMBLY_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSEMBLY_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FORM_CLASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORM_CLASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FORM_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORM_NAME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_FORMSRow
            Get
                Return CType(Me.Rows(index),MST_FORMSRow)
            End Get
        End Property
        
        Public Event MST_FORMSRowChanging As MST_FORMSRowChangeEventHandler
        
        Public Event MST_FORMSRowChanged As MST_FORMSRowChangeEventHandler
        
        Public Event MST_FORMSRowDeleting As MST_FORMSRowChangeEventHandler
        
        Public Event MST_FORMSRowDeleted As MST_FORMSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_FORMSRow(ByVal row As MST_FORMSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_FORMSRow(ByVal ASSEMBLY_NAME As String, ByVal FORM_CLASS As String, ByVal FORM_NAME As String) As MST_FORMSRow
            Dim rowMST_FORMSRow As MST_FORMSRow = CType(Me.NewRow,MST_FORMSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ASSEMBLY_NAME, FORM_CLASS, FORM_NAME}
            rowMST_FORMSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_FORMSRow)
            Return rowMST_FORMSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByFORMNO(ByVal FORMNO As Integer) As MST_FORMSRow
            Return CType(Me.Rows.Find(New Object() {FORMNO}),MST_FORMSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_FORMSDataTable = CType(MyBase.Clone,MST_FORMSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_FORMSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFORMNO = MyBase.Columns("FORMNO")
            Me.columnASSEMBLY_NAME = MyBase.Columns("ASSEMBLY_NAME")
            Me.columnFORM_CLASS = MyBase.Columns("FORM_CLASS")
            Me.columnFORM_NAME = MyBase.Columns("FORM_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFORMNO = New Global.System.Data.DataColumn("FORMNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMNO)
            Me.columnASSEMBLY_NAME = New Global.System.Data.DataColumn("ASSEMBLY_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSEMBLY_NAME)
            Me.columnFORM_CLASS = New Global.System.Data.DataColumn("FORM_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORM_CLASS)
            Me.columnFORM_NAME = New Global.System.Data.DataColumn("FORM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORM_NAME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFORMNO}, true))
            Me.columnFORMNO.AutoIncrement = true
            Me.columnFORMNO.AllowDBNull = false
            Me.columnFORMNO.ReadOnly = true
            Me.columnFORMNO.Unique = true
            Me.columnASSEMBLY_NAME.MaxLength = 40
            Me.columnFORM_CLASS.MaxLength = 40
            Me.columnFORM_NAME.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_FORMSRow() As MST_FORMSRow
            Return CType(Me.NewRow,MST_FORMSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_FORMSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_FORMSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_FORMSRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_FORMSRowChanged(Me, New MST_FORMSRowChangeEvent(CType(e.Row,MST_FORMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_FORMSRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_FORMSRowChanging(Me, New MST_FORMSRowChangeEvent(CType(e.Row,MST_FORMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_FORMSRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_FORMSRowDeleted(Me, New MST_FORMSRowChangeEvent(CType(e.Row,MST_FORMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_FORMSRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_FORMSRowDeleting(Me, New MST_FORMSRowChangeEvent(CType(e.Row,MST_FORMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_FORMSRow(ByVal row As MST_FORMSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSSystemDBDataset = New CSSystemDBDataset()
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
            attribute2.FixedValue = "MST_FORMSDataTable"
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
    Public Class MST_GRPFORMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnGRPNO As Global.System.Data.DataColumn
        
        Private columnFORMNO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_GRPFORM"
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
        Public ReadOnly Property GRPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FORMNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORMNO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_GRPFORMRow
            Get
                Return CType(Me.Rows(index),MST_GRPFORMRow)
            End Get
        End Property
        
        Public Event MST_GRPFORMRowChanging As MST_GRPFORMRowChangeEventHandler
        
        Public Event MST_GRPFORMRowChanged As MST_GRPFORMRowChangeEventHandler
        
        Public Event MST_GRPFORMRowDeleting As MST_GRPFORMRowChangeEventHandler
        
        Public Event MST_GRPFORMRowDeleted As MST_GRPFORMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_GRPFORMRow(ByVal row As MST_GRPFORMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_GRPFORMRow(ByVal parentMST_GRPSRowByFK_MST_GRPFORM_MST_GRPS As MST_GRPSRow, ByVal parentMST_FORMSRowByFK_MST_GRPFORM_MST_FORMS As MST_FORMSRow) As MST_GRPFORMRow
            Dim rowMST_GRPFORMRow As MST_GRPFORMRow = CType(Me.NewRow,MST_GRPFORMRow)
            Dim columnValuesArray() As Object = New Object() {parentMST_GRPSRowByFK_MST_GRPFORM_MST_GRPS(0), parentMST_FORMSRowByFK_MST_GRPFORM_MST_FORMS(0)}
            rowMST_GRPFORMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_GRPFORMRow)
            Return rowMST_GRPFORMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByGRPNOFORMNO(ByVal GRPNO As Integer, ByVal FORMNO As Integer) As MST_GRPFORMRow
            Return CType(Me.Rows.Find(New Object() {GRPNO, FORMNO}),MST_GRPFORMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_GRPFORMDataTable = CType(MyBase.Clone,MST_GRPFORMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_GRPFORMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGRPNO = MyBase.Columns("GRPNO")
            Me.columnFORMNO = MyBase.Columns("FORMNO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnGRPNO = New Global.System.Data.DataColumn("GRPNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRPNO)
            Me.columnFORMNO = New Global.System.Data.DataColumn("FORMNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMNO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGRPNO, Me.columnFORMNO}, true))
            Me.columnGRPNO.AllowDBNull = false
            Me.columnFORMNO.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_GRPFORMRow() As MST_GRPFORMRow
            Return CType(Me.NewRow,MST_GRPFORMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_GRPFORMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_GRPFORMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_GRPFORMRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_GRPFORMRowChanged(Me, New MST_GRPFORMRowChangeEvent(CType(e.Row,MST_GRPFORMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_GRPFORMRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_GRPFORMRowChanging(Me, New MST_GRPFORMRowChangeEvent(CType(e.Row,MST_GRPFORMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_GRPFORMRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_GRPFORMRowDeleted(Me, New MST_GRPFORMRowChangeEvent(CType(e.Row,MST_GRPFORMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_GRPFORMRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_GRPFORMRowDeleting(Me, New MST_GRPFORMRowChangeEvent(CType(e.Row,MST_GRPFORMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_GRPFORMRow(ByVal row As MST_GRPFORMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSSystemDBDataset = New CSSystemDBDataset()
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
            attribute2.FixedValue = "MST_GRPFORMDataTable"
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
    Public Class GRPFORMDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnGRPNO As Global.System.Data.DataColumn
        
        Private columnFORMNO As Global.System.Data.DataColumn
        
        Private columnFORM_CLASS As Global.System.Data.DataColumn
        
        Private columnFORM_NAME As Global.System.Data.DataColumn
        
        Private columnASSEMBLY_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GRPFORMDetail"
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
        Public ReadOnly Property GRPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FORMNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORMNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FORM_CLASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORM_CLASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FORM_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORM_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ASSEMBLY_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSEMBLY_NAME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GRPFORMDetailRow
            Get
                Return CType(Me.Rows(index),GRPFORMDetailRow)
            End Get
        End Property
        
        Public Event GRPFORMDetailRowChanging As GRPFORMDetailRowChangeEventHandler
        
        Public Event GRPFORMDetailRowChanged As GRPFORMDetailRowChangeEventHandler
        
        Public Event GRPFORMDetailRowDeleting As GRPFORMDetailRowChangeEventHandler
        
        Public Event GRPFORMDetailRowDeleted As GRPFORMDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGRPFORMDetailRow(ByVal row As GRPFORMDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGRPFORMDetailRow(ByVal GRPNO As Integer, ByVal FORMNO As Integer, ByVal FORM_CLASS As String, ByVal FORM_NAME As String, ByVal ASSEMBLY_NAME As String) As GRPFORMDetailRow
            Dim rowGRPFORMDetailRow As GRPFORMDetailRow = CType(Me.NewRow,GRPFORMDetailRow)
            Dim columnValuesArray() As Object = New Object() {GRPNO, FORMNO, FORM_CLASS, FORM_NAME, ASSEMBLY_NAME}
            rowGRPFORMDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGRPFORMDetailRow)
            Return rowGRPFORMDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByGRPNOFORMNO(ByVal GRPNO As Integer, ByVal FORMNO As Integer) As GRPFORMDetailRow
            Return CType(Me.Rows.Find(New Object() {GRPNO, FORMNO}),GRPFORMDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GRPFORMDetailDataTable = CType(MyBase.Clone,GRPFORMDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GRPFORMDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGRPNO = MyBase.Columns("GRPNO")
            Me.columnFORMNO = MyBase.Columns("FORMNO")
            Me.columnFORM_CLASS = MyBase.Columns("FORM_CLASS")
            Me.columnFORM_NAME = MyBase.Columns("FORM_NAME")
            Me.columnASSEMBLY_NAME = MyBase.Columns("ASSEMBLY_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnGRPNO = New Global.System.Data.DataColumn("GRPNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRPNO)
            Me.columnFORMNO = New Global.System.Data.DataColumn("FORMNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMNO)
            Me.columnFORM_CLASS = New Global.System.Data.DataColumn("FORM_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORM_CLASS)
            Me.columnFORM_NAME = New Global.System.Data.DataColumn("FORM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORM_NAME)
            Me.columnASSEMBLY_NAME = New Global.System.Data.DataColumn("ASSEMBLY_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSEMBLY_NAME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGRPNO, Me.columnFORMNO}, true))
            Me.columnGRPNO.AllowDBNull = false
            Me.columnFORMNO.AllowDBNull = false
            Me.columnFORM_CLASS.MaxLength = 50
            Me.columnFORM_NAME.MaxLength = 50
            Me.columnASSEMBLY_NAME.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGRPFORMDetailRow() As GRPFORMDetailRow
            Return CType(Me.NewRow,GRPFORMDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GRPFORMDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GRPFORMDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GRPFORMDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent GRPFORMDetailRowChanged(Me, New GRPFORMDetailRowChangeEvent(CType(e.Row,GRPFORMDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GRPFORMDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent GRPFORMDetailRowChanging(Me, New GRPFORMDetailRowChangeEvent(CType(e.Row,GRPFORMDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GRPFORMDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent GRPFORMDetailRowDeleted(Me, New GRPFORMDetailRowChangeEvent(CType(e.Row,GRPFORMDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GRPFORMDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent GRPFORMDetailRowDeleting(Me, New GRPFORMDetailRowChangeEvent(CType(e.Row,GRPFORMDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGRPFORMDetailRow(ByVal row As GRPFORMDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSSystemDBDataset = New CSSystemDBDataset()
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
            attribute2.FixedValue = "GRPFORMDetailDataTable"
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
    Public Class MST_USERDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUSERNO As Global.System.Data.DataColumn
        
        Private columnROLENO As Global.System.Data.DataColumn
        
        Private columnUSERID As Global.System.Data.DataColumn
        
        Private columnPASSWD As Global.System.Data.DataColumn
        
        Private columnROLENAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "MST_USER"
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
        Public ReadOnly Property USERNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSERNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ROLENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROLENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USERIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSERID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PASSWDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPASSWD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ROLENAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROLENAME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_USERRow
            Get
                Return CType(Me.Rows(index),MST_USERRow)
            End Get
        End Property
        
        Public Event MST_USERRowChanging As MST_USERRowChangeEventHandler
        
        Public Event MST_USERRowChanged As MST_USERRowChangeEventHandler
        
        Public Event MST_USERRowDeleting As MST_USERRowChangeEventHandler
        
        Public Event MST_USERRowDeleted As MST_USERRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_USERRow(ByVal row As MST_USERRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_USERRow(ByVal parentMST_ROLESRowByFK_MST_ROLES_MST_USER As MST_ROLESRow, ByVal USERID As String, ByVal PASSWD() As Byte, ByVal ROLENAME As String) As MST_USERRow
            Dim rowMST_USERRow As MST_USERRow = CType(Me.NewRow,MST_USERRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentMST_ROLESRowByFK_MST_ROLES_MST_USER(0), USERID, PASSWD, ROLENAME}
            rowMST_USERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_USERRow)
            Return rowMST_USERRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUSERNO(ByVal USERNO As Integer) As MST_USERRow
            Return CType(Me.Rows.Find(New Object() {USERNO}),MST_USERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_USERDataTable = CType(MyBase.Clone,MST_USERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_USERDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUSERNO = MyBase.Columns("USERNO")
            Me.columnROLENO = MyBase.Columns("ROLENO")
            Me.columnUSERID = MyBase.Columns("USERID")
            Me.columnPASSWD = MyBase.Columns("PASSWD")
            Me.columnROLENAME = MyBase.Columns("ROLENAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUSERNO = New Global.System.Data.DataColumn("USERNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERNO)
            Me.columnROLENO = New Global.System.Data.DataColumn("ROLENO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROLENO)
            Me.columnUSERID = New Global.System.Data.DataColumn("USERID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERID)
            Me.columnPASSWD = New Global.System.Data.DataColumn("PASSWD", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPASSWD)
            Me.columnROLENAME = New Global.System.Data.DataColumn("ROLENAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROLENAME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUSERNO}, true))
            Me.columnUSERNO.AutoIncrement = true
            Me.columnUSERNO.AllowDBNull = false
            Me.columnUSERNO.ReadOnly = true
            Me.columnUSERNO.Unique = true
            Me.columnROLENO.AllowDBNull = false
            Me.columnUSERID.MaxLength = 50
            Me.columnROLENAME.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_USERRow() As MST_USERRow
            Return CType(Me.NewRow,MST_USERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_USERRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_USERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.ROLENAMEColumn.Expression = "PARENT.ROLE_NAME"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_USERRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_USERRowChanged(Me, New MST_USERRowChangeEvent(CType(e.Row,MST_USERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_USERRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_USERRowChanging(Me, New MST_USERRowChangeEvent(CType(e.Row,MST_USERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_USERRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_USERRowDeleted(Me, New MST_USERRowChangeEvent(CType(e.Row,MST_USERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_USERRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_USERRowDeleting(Me, New MST_USERRowChangeEvent(CType(e.Row,MST_USERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_USERRow(ByVal row As MST_USERRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSSystemDBDataset = New CSSystemDBDataset()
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
            attribute2.FixedValue = "MST_USERDataTable"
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
    Public Class MST_ROLESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnROLENO As Global.System.Data.DataColumn
        
        Private columnROLE_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_ROLES"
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
        Public ReadOnly Property ROLENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROLENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ROLE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROLE_NAME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_ROLESRow
            Get
                Return CType(Me.Rows(index),MST_ROLESRow)
            End Get
        End Property
        
        Public Event MST_ROLESRowChanging As MST_ROLESRowChangeEventHandler
        
        Public Event MST_ROLESRowChanged As MST_ROLESRowChangeEventHandler
        
        Public Event MST_ROLESRowDeleting As MST_ROLESRowChangeEventHandler
        
        Public Event MST_ROLESRowDeleted As MST_ROLESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_ROLESRow(ByVal row As MST_ROLESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_ROLESRow(ByVal ROLE_NAME As String) As MST_ROLESRow
            Dim rowMST_ROLESRow As MST_ROLESRow = CType(Me.NewRow,MST_ROLESRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ROLE_NAME}
            rowMST_ROLESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_ROLESRow)
            Return rowMST_ROLESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByROLENO(ByVal ROLENO As Integer) As MST_ROLESRow
            Return CType(Me.Rows.Find(New Object() {ROLENO}),MST_ROLESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_ROLESDataTable = CType(MyBase.Clone,MST_ROLESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_ROLESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnROLENO = MyBase.Columns("ROLENO")
            Me.columnROLE_NAME = MyBase.Columns("ROLE_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnROLENO = New Global.System.Data.DataColumn("ROLENO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROLENO)
            Me.columnROLE_NAME = New Global.System.Data.DataColumn("ROLE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROLE_NAME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnROLENO}, true))
            Me.columnROLENO.AutoIncrement = true
            Me.columnROLENO.AllowDBNull = false
            Me.columnROLENO.Unique = true
            Me.columnROLE_NAME.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_ROLESRow() As MST_ROLESRow
            Return CType(Me.NewRow,MST_ROLESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_ROLESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_ROLESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_ROLESRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_ROLESRowChanged(Me, New MST_ROLESRowChangeEvent(CType(e.Row,MST_ROLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_ROLESRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_ROLESRowChanging(Me, New MST_ROLESRowChangeEvent(CType(e.Row,MST_ROLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_ROLESRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_ROLESRowDeleted(Me, New MST_ROLESRowChangeEvent(CType(e.Row,MST_ROLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_ROLESRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_ROLESRowDeleting(Me, New MST_ROLESRowChangeEvent(CType(e.Row,MST_ROLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_ROLESRow(ByVal row As MST_ROLESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSSystemDBDataset = New CSSystemDBDataset()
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
            attribute2.FixedValue = "MST_ROLESDataTable"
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
    Public Class MST_ROLEFORMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnROLENO As Global.System.Data.DataColumn
        
        Private columnFORMNO As Global.System.Data.DataColumn
        
        Private columnALLOW_ADD As Global.System.Data.DataColumn
        
        Private columnALLOW_EDT As Global.System.Data.DataColumn
        
        Private columnALLOW_DEL As Global.System.Data.DataColumn
        
        Private columnALLOW_PRN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_ROLEFORM"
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
        Public ReadOnly Property ROLENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROLENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FORMNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORMNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALLOW_ADDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALLOW_ADD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALLOW_EDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALLOW_EDT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALLOW_DELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALLOW_DEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALLOW_PRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALLOW_PRN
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_ROLEFORMRow
            Get
                Return CType(Me.Rows(index),MST_ROLEFORMRow)
            End Get
        End Property
        
        Public Event MST_ROLEFORMRowChanging As MST_ROLEFORMRowChangeEventHandler
        
        Public Event MST_ROLEFORMRowChanged As MST_ROLEFORMRowChangeEventHandler
        
        Public Event MST_ROLEFORMRowDeleting As MST_ROLEFORMRowChangeEventHandler
        
        Public Event MST_ROLEFORMRowDeleted As MST_ROLEFORMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_ROLEFORMRow(ByVal row As MST_ROLEFORMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_ROLEFORMRow(ByVal parentMST_ROLESRowByFK_MST_ROLEFORM_MST_ROLES As MST_ROLESRow, ByVal parentMST_FORMSRowByFK_MST_ROLEFORM_MST_FORMS As MST_FORMSRow, ByVal ALLOW_ADD As Boolean, ByVal ALLOW_EDT As Boolean, ByVal ALLOW_DEL As Boolean, ByVal ALLOW_PRN As Boolean) As MST_ROLEFORMRow
            Dim rowMST_ROLEFORMRow As MST_ROLEFORMRow = CType(Me.NewRow,MST_ROLEFORMRow)
            Dim columnValuesArray() As Object = New Object() {parentMST_ROLESRowByFK_MST_ROLEFORM_MST_ROLES(0), parentMST_FORMSRowByFK_MST_ROLEFORM_MST_FORMS(0), ALLOW_ADD, ALLOW_EDT, ALLOW_DEL, ALLOW_PRN}
            rowMST_ROLEFORMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_ROLEFORMRow)
            Return rowMST_ROLEFORMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByROLENOFORMNO(ByVal ROLENO As Integer, ByVal FORMNO As Integer) As MST_ROLEFORMRow
            Return CType(Me.Rows.Find(New Object() {ROLENO, FORMNO}),MST_ROLEFORMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_ROLEFORMDataTable = CType(MyBase.Clone,MST_ROLEFORMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_ROLEFORMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnROLENO = MyBase.Columns("ROLENO")
            Me.columnFORMNO = MyBase.Columns("FORMNO")
            Me.columnALLOW_ADD = MyBase.Columns("ALLOW_ADD")
            Me.columnALLOW_EDT = MyBase.Columns("ALLOW_EDT")
            Me.columnALLOW_DEL = MyBase.Columns("ALLOW_DEL")
            Me.columnALLOW_PRN = MyBase.Columns("ALLOW_PRN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnROLENO = New Global.System.Data.DataColumn("ROLENO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROLENO)
            Me.columnFORMNO = New Global.System.Data.DataColumn("FORMNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMNO)
            Me.columnALLOW_ADD = New Global.System.Data.DataColumn("ALLOW_ADD", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALLOW_ADD)
            Me.columnALLOW_EDT = New Global.System.Data.DataColumn("ALLOW_EDT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALLOW_EDT)
            Me.columnALLOW_DEL = New Global.System.Data.DataColumn("ALLOW_DEL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALLOW_DEL)
            Me.columnALLOW_PRN = New Global.System.Data.DataColumn("ALLOW_PRN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALLOW_PRN)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnROLENO, Me.columnFORMNO}, true))
            Me.columnROLENO.AllowDBNull = false
            Me.columnFORMNO.AllowDBNull = false
            Me.columnALLOW_ADD.AllowDBNull = false
            Me.columnALLOW_ADD.DefaultValue = true
            Me.columnALLOW_EDT.AllowDBNull = false
            Me.columnALLOW_EDT.DefaultValue = true
            Me.columnALLOW_DEL.AllowDBNull = false
            Me.columnALLOW_DEL.DefaultValue = true
            Me.columnALLOW_PRN.AllowDBNull = false
            Me.columnALLOW_PRN.DefaultValue = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_ROLEFORMRow() As MST_ROLEFORMRow
            Return CType(Me.NewRow,MST_ROLEFORMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_ROLEFORMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_ROLEFORMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_ROLEFORMRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_ROLEFORMRowChanged(Me, New MST_ROLEFORMRowChangeEvent(CType(e.Row,MST_ROLEFORMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_ROLEFORMRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_ROLEFORMRowChanging(Me, New MST_ROLEFORMRowChangeEvent(CType(e.Row,MST_ROLEFORMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_ROLEFORMRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_ROLEFORMRowDeleted(Me, New MST_ROLEFORMRowChangeEvent(CType(e.Row,MST_ROLEFORMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_ROLEFORMRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_ROLEFORMRowDeleting(Me, New MST_ROLEFORMRowChangeEvent(CType(e.Row,MST_ROLEFORMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_ROLEFORMRow(ByVal row As MST_ROLEFORMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSSystemDBDataset = New CSSystemDBDataset()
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
            attribute2.FixedValue = "MST_ROLEFORMDataTable"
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
    Public Class MST_COMPANYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCOMPNO As Global.System.Data.DataColumn
        
        Private columnCOMP_NAME As Global.System.Data.DataColumn
        
        Private columnACC_YEAR As Global.System.Data.DataColumn
        
        Private columnSTART_MONTH As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_COMPANY"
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
        Public ReadOnly Property COMPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMP_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMP_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_YEAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property START_MONTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTART_MONTH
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_COMPANYRow
            Get
                Return CType(Me.Rows(index),MST_COMPANYRow)
            End Get
        End Property
        
        Public Event MST_COMPANYRowChanging As MST_COMPANYRowChangeEventHandler
        
        Public Event MST_COMPANYRowChanged As MST_COMPANYRowChangeEventHandler
        
        Public Event MST_COMPANYRowDeleting As MST_COMPANYRowChangeEventHandler
        
        Public Event MST_COMPANYRowDeleted As MST_COMPANYRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_COMPANYRow(ByVal row As MST_COMPANYRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_COMPANYRow(ByVal COMP_NAME As String, ByVal ACC_YEAR As Short, ByVal START_MONTH As Short) As MST_COMPANYRow
            Dim rowMST_COMPANYRow As MST_COMPANYRow = CType(Me.NewRow,MST_COMPANYRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, COMP_NAME, ACC_YEAR, START_MONTH}
            rowMST_COMPANYRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_COMPANYRow)
            Return rowMST_COMPANYRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCOMPNO(ByVal COMPNO As Integer) As MST_COMPANYRow
            Return CType(Me.Rows.Find(New Object() {COMPNO}),MST_COMPANYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_COMPANYDataTable = CType(MyBase.Clone,MST_COMPANYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_COMPANYDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCOMPNO = MyBase.Columns("COMPNO")
            Me.columnCOMP_NAME = MyBase.Columns("COMP_NAME")
            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")
            Me.columnSTART_MONTH = MyBase.Columns("START_MONTH")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCOMPNO = New Global.System.Data.DataColumn("COMPNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPNO)
            Me.columnCOMP_NAME = New Global.System.Data.DataColumn("COMP_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMP_NAME)
            Me.columnACC_YEAR = New Global.System.Data.DataColumn("ACC_YEAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_YEAR)
            Me.columnSTART_MONTH = New Global.System.Data.DataColumn("START_MONTH", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTART_MONTH)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCOMPNO}, true))
            Me.columnCOMPNO.AutoIncrement = true
            Me.columnCOMPNO.AllowDBNull = false
            Me.columnCOMPNO.ReadOnly = true
            Me.columnCOMPNO.Unique = true
            Me.columnCOMP_NAME.AllowDBNull = false
            Me.columnCOMP_NAME.MaxLength = 50
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnSTART_MONTH.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_COMPANYRow() As MST_COMPANYRow
            Return CType(Me.NewRow,MST_COMPANYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_COMPANYRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_COMPANYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_COMPANYRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_COMPANYRowChanged(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_COMPANYRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_COMPANYRowChanging(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_COMPANYRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_COMPANYRowDeleted(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_COMPANYRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_COMPANYRowDeleting(Me, New MST_COMPANYRowChangeEvent(CType(e.Row,MST_COMPANYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_COMPANYRow(ByVal row As MST_COMPANYRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSSystemDBDataset = New CSSystemDBDataset()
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
            attribute2.FixedValue = "MST_COMPANYDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_GRPSRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_GRPS As MST_GRPSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_GRPS = CType(Me.Table,MST_GRPSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRPNO() As Integer
            Get
                Return CType(Me(Me.tableMST_GRPS.GRPNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_GRPS.GRPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRPNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_GRPS.GRPNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRPNAME' in table 'MST_GRPS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_GRPS.GRPNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRPNAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_GRPS.GRPNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRPNAMENull()
            Me(Me.tableMST_GRPS.GRPNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_GRPFORMRows() As MST_GRPFORMRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_GRPFORM_MST_GRPS")),MST_GRPFORMRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_FORMSRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_FORMS As MST_FORMSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_FORMS = CType(Me.Table,MST_FORMSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMNO() As Integer
            Get
                Return CType(Me(Me.tableMST_FORMS.FORMNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_FORMS.FORMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSEMBLY_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_FORMS.ASSEMBLY_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSEMBLY_NAME' in table 'MST_FORMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_FORMS.ASSEMBLY_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORM_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_FORMS.FORM_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FORM_CLASS' in table 'MST_FORMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_FORMS.FORM_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORM_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_FORMS.FORM_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FORM_NAME' in table 'MST_FORMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_FORMS.FORM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSEMBLY_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_FORMS.ASSEMBLY_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSEMBLY_NAMENull()
            Me(Me.tableMST_FORMS.ASSEMBLY_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFORM_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableMST_FORMS.FORM_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFORM_CLASSNull()
            Me(Me.tableMST_FORMS.FORM_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFORM_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_FORMS.FORM_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFORM_NAMENull()
            Me(Me.tableMST_FORMS.FORM_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_GRPFORMRows() As MST_GRPFORMRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_GRPFORM_MST_FORMS")),MST_GRPFORMRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ROLEFORMRows() As MST_ROLEFORMRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_ROLEFORM_MST_FORMS")),MST_ROLEFORMRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_GRPFORMRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_GRPFORM As MST_GRPFORMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_GRPFORM = CType(Me.Table,MST_GRPFORMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRPNO() As Integer
            Get
                Return CType(Me(Me.tableMST_GRPFORM.GRPNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_GRPFORM.GRPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMNO() As Integer
            Get
                Return CType(Me(Me.tableMST_GRPFORM.FORMNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_GRPFORM.FORMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_FORMSRow() As MST_FORMSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_GRPFORM_MST_FORMS")),MST_FORMSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_GRPFORM_MST_FORMS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_GRPSRow() As MST_GRPSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_GRPFORM_MST_GRPS")),MST_GRPSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_GRPFORM_MST_GRPS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRPFORMDetailRow() As GRPFORMDetailRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_GRPFORM_MST_FORMS1")),GRPFORMDetailRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_GRPFORM_MST_FORMS1"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GRPFORMDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableGRPFORMDetail As GRPFORMDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGRPFORMDetail = CType(Me.Table,GRPFORMDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRPNO() As Integer
            Get
                Return CType(Me(Me.tableGRPFORMDetail.GRPNOColumn),Integer)
            End Get
            Set
                Me(Me.tableGRPFORMDetail.GRPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMNO() As Integer
            Get
                Return CType(Me(Me.tableGRPFORMDetail.FORMNOColumn),Integer)
            End Get
            Set
                Me(Me.tableGRPFORMDetail.FORMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORM_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableGRPFORMDetail.FORM_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FORM_CLASS' in table 'GRPFORMDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGRPFORMDetail.FORM_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORM_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableGRPFORMDetail.FORM_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FORM_NAME' in table 'GRPFORMDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGRPFORMDetail.FORM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSEMBLY_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableGRPFORMDetail.ASSEMBLY_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSEMBLY_NAME' in table 'GRPFORMDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGRPFORMDetail.ASSEMBLY_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFORM_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableGRPFORMDetail.FORM_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFORM_CLASSNull()
            Me(Me.tableGRPFORMDetail.FORM_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFORM_NAMENull() As Boolean
            Return Me.IsNull(Me.tableGRPFORMDetail.FORM_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFORM_NAMENull()
            Me(Me.tableGRPFORMDetail.FORM_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSEMBLY_NAMENull() As Boolean
            Return Me.IsNull(Me.tableGRPFORMDetail.ASSEMBLY_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSEMBLY_NAMENull()
            Me(Me.tableGRPFORMDetail.ASSEMBLY_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_GRPFORMRows() As MST_GRPFORMRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_GRPFORM_MST_FORMS1")),MST_GRPFORMRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_USERRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_USER As MST_USERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_USER = CType(Me.Table,MST_USERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNO() As Integer
            Get
                Return CType(Me(Me.tableMST_USER.USERNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_USER.USERNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ROLENO() As Integer
            Get
                Return CType(Me(Me.tableMST_USER.ROLENOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_USER.ROLENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_USER.USERIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERID' in table 'MST_USER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_USER.USERIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PASSWD() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableMST_USER.PASSWDColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PASSWD' in table 'MST_USER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_USER.PASSWDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ROLENAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_USER.ROLENAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROLENAME' in table 'MST_USER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_USER.ROLENAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ROLESRow() As MST_ROLESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ROLES_MST_USER")),MST_ROLESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ROLES_MST_USER"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSERIDNull() As Boolean
            Return Me.IsNull(Me.tableMST_USER.USERIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSERIDNull()
            Me(Me.tableMST_USER.USERIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPASSWDNull() As Boolean
            Return Me.IsNull(Me.tableMST_USER.PASSWDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPASSWDNull()
            Me(Me.tableMST_USER.PASSWDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsROLENAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_USER.ROLENAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetROLENAMENull()
            Me(Me.tableMST_USER.ROLENAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ROLESRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ROLES As MST_ROLESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ROLES = CType(Me.Table,MST_ROLESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ROLENO() As Integer
            Get
                Return CType(Me(Me.tableMST_ROLES.ROLENOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ROLES.ROLENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ROLE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ROLES.ROLE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROLE_NAME' in table 'MST_ROLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ROLES.ROLE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsROLE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ROLES.ROLE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetROLE_NAMENull()
            Me(Me.tableMST_ROLES.ROLE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ROLEFORMRows() As MST_ROLEFORMRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_ROLEFORM_MST_ROLES")),MST_ROLEFORMRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_USERRows() As MST_USERRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_ROLES_MST_USER")),MST_USERRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ROLEFORMRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ROLEFORM As MST_ROLEFORMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ROLEFORM = CType(Me.Table,MST_ROLEFORMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ROLENO() As Integer
            Get
                Return CType(Me(Me.tableMST_ROLEFORM.ROLENOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ROLEFORM.ROLENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMNO() As Integer
            Get
                Return CType(Me(Me.tableMST_ROLEFORM.FORMNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ROLEFORM.FORMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALLOW_ADD() As Boolean
            Get
                Return CType(Me(Me.tableMST_ROLEFORM.ALLOW_ADDColumn),Boolean)
            End Get
            Set
                Me(Me.tableMST_ROLEFORM.ALLOW_ADDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALLOW_EDT() As Boolean
            Get
                Return CType(Me(Me.tableMST_ROLEFORM.ALLOW_EDTColumn),Boolean)
            End Get
            Set
                Me(Me.tableMST_ROLEFORM.ALLOW_EDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALLOW_DEL() As Boolean
            Get
                Return CType(Me(Me.tableMST_ROLEFORM.ALLOW_DELColumn),Boolean)
            End Get
            Set
                Me(Me.tableMST_ROLEFORM.ALLOW_DELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALLOW_PRN() As Boolean
            Get
                Return CType(Me(Me.tableMST_ROLEFORM.ALLOW_PRNColumn),Boolean)
            End Get
            Set
                Me(Me.tableMST_ROLEFORM.ALLOW_PRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_FORMSRow() As MST_FORMSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ROLEFORM_MST_FORMS")),MST_FORMSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ROLEFORM_MST_FORMS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ROLESRow() As MST_ROLESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ROLEFORM_MST_ROLES")),MST_ROLESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ROLEFORM_MST_ROLES"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_COMPANYRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_COMPANY As MST_COMPANYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_COMPANY = CType(Me.Table,MST_COMPANYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPNO() As Integer
            Get
                Return CType(Me(Me.tableMST_COMPANY.COMPNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_COMPANY.COMPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMP_NAME() As String
            Get
                Return CType(Me(Me.tableMST_COMPANY.COMP_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_COMPANY.COMP_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Short
            Get
                Return CType(Me(Me.tableMST_COMPANY.ACC_YEARColumn),Short)
            End Get
            Set
                Me(Me.tableMST_COMPANY.ACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property START_MONTH() As Short
            Get
                Return CType(Me(Me.tableMST_COMPANY.START_MONTHColumn),Short)
            End Get
            Set
                Me(Me.tableMST_COMPANY.START_MONTHColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_GRPSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_GRPSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_GRPSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_GRPSRow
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
    Public Class MST_FORMSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_FORMSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_FORMSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_FORMSRow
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
    Public Class MST_GRPFORMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_GRPFORMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_GRPFORMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_GRPFORMRow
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
    Public Class GRPFORMDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GRPFORMDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GRPFORMDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GRPFORMDetailRow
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
    Public Class MST_USERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_USERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_USERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_USERRow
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
    Public Class MST_ROLESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ROLESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ROLESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ROLESRow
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
    Public Class MST_ROLEFORMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ROLEFORMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ROLEFORMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ROLEFORMRow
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
    Public Class MST_COMPANYRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_COMPANYRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_COMPANYRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_COMPANYRow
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
