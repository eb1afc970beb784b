'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CSAccPayableDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class CSAccPayableDataset
    Inherits Global.System.Data.DataSet
    
    Private tableMST_VENDOR As MST_VENDORDataTable
    
    Private tableMST_CURRENCY As MST_CURRENCYDataTable
    
    Private tableMST_COMPANY As MST_COMPANYDataTable
    
    Private tableTRN_APINV As TRN_APINVDataTable
    
    Private tableTRN_APINVD As TRN_APINVDDataTable
    
    Private tableMST_ACCOUNT As MST_ACCOUNTDataTable
    
    Private tableCheckAPInvExists As CheckAPInvExistsDataTable
    
    Private tableSYS_ACCTYPE As SYS_ACCTYPEDataTable
    
    Private relationFK_MST_VENDOR_MST_CURRENCY As Global.System.Data.DataRelation
    
    Private relationFK_MST_COMPANY_MST_CURRENCY As Global.System.Data.DataRelation
    
    Private relationFK_TRN_APINV_MST_CURRENCY As Global.System.Data.DataRelation
    
    Private relationFK_TRN_APINVD_TRN_APINV As Global.System.Data.DataRelation
    
    Private relationFK_TRN_APINVD_MST_ACCOUNT As Global.System.Data.DataRelation
    
    Private relationFK_TRN_APINV_MST_VENDOR As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("MST_VENDOR")) Is Nothing) Then
                MyBase.Tables.Add(New MST_VENDORDataTable(ds.Tables("MST_VENDOR")))
            End If
            If (Not (ds.Tables("MST_CURRENCY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CURRENCYDataTable(ds.Tables("MST_CURRENCY")))
            End If
            If (Not (ds.Tables("MST_COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_COMPANYDataTable(ds.Tables("MST_COMPANY")))
            End If
            If (Not (ds.Tables("TRN_APINV")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_APINVDataTable(ds.Tables("TRN_APINV")))
            End If
            If (Not (ds.Tables("TRN_APINVD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_APINVDDataTable(ds.Tables("TRN_APINVD")))
            End If
            If (Not (ds.Tables("MST_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCOUNTDataTable(ds.Tables("MST_ACCOUNT")))
            End If
            If (Not (ds.Tables("CheckAPInvExists")) Is Nothing) Then
                MyBase.Tables.Add(New CheckAPInvExistsDataTable(ds.Tables("CheckAPInvExists")))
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
    Public ReadOnly Property MST_VENDOR() As MST_VENDORDataTable
        Get
            Return Me.tableMST_VENDOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_CURRENCY() As MST_CURRENCYDataTable
        Get
            Return Me.tableMST_CURRENCY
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_APINV() As TRN_APINVDataTable
        Get
            Return Me.tableTRN_APINV
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_APINVD() As TRN_APINVDDataTable
        Get
            Return Me.tableTRN_APINVD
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
    Public ReadOnly Property CheckAPInvExists() As CheckAPInvExistsDataTable
        Get
            Return Me.tableCheckAPInvExists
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
        Dim cln As CSAccPayableDataset = CType(MyBase.Clone,CSAccPayableDataset)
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
            If (Not (ds.Tables("MST_VENDOR")) Is Nothing) Then
                MyBase.Tables.Add(New MST_VENDORDataTable(ds.Tables("MST_VENDOR")))
            End If
            If (Not (ds.Tables("MST_CURRENCY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CURRENCYDataTable(ds.Tables("MST_CURRENCY")))
            End If
            If (Not (ds.Tables("MST_COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_COMPANYDataTable(ds.Tables("MST_COMPANY")))
            End If
            If (Not (ds.Tables("TRN_APINV")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_APINVDataTable(ds.Tables("TRN_APINV")))
            End If
            If (Not (ds.Tables("TRN_APINVD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_APINVDDataTable(ds.Tables("TRN_APINVD")))
            End If
            If (Not (ds.Tables("MST_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCOUNTDataTable(ds.Tables("MST_ACCOUNT")))
            End If
            If (Not (ds.Tables("CheckAPInvExists")) Is Nothing) Then
                MyBase.Tables.Add(New CheckAPInvExistsDataTable(ds.Tables("CheckAPInvExists")))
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
        Me.tableMST_VENDOR = CType(MyBase.Tables("MST_VENDOR"),MST_VENDORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_VENDOR) Is Nothing) Then
                Me.tableMST_VENDOR.InitVars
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
        Me.tableTRN_APINV = CType(MyBase.Tables("TRN_APINV"),TRN_APINVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_APINV) Is Nothing) Then
                Me.tableTRN_APINV.InitVars
            End If
        End If
        Me.tableTRN_APINVD = CType(MyBase.Tables("TRN_APINVD"),TRN_APINVDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_APINVD) Is Nothing) Then
                Me.tableTRN_APINVD.InitVars
            End If
        End If
        Me.tableMST_ACCOUNT = CType(MyBase.Tables("MST_ACCOUNT"),MST_ACCOUNTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ACCOUNT) Is Nothing) Then
                Me.tableMST_ACCOUNT.InitVars
            End If
        End If
        Me.tableCheckAPInvExists = CType(MyBase.Tables("CheckAPInvExists"),CheckAPInvExistsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheckAPInvExists) Is Nothing) Then
                Me.tableCheckAPInvExists.InitVars
            End If
        End If
        Me.tableSYS_ACCTYPE = CType(MyBase.Tables("SYS_ACCTYPE"),SYS_ACCTYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSYS_ACCTYPE) Is Nothing) Then
                Me.tableSYS_ACCTYPE.InitVars
            End If
        End If
        Me.relationFK_MST_VENDOR_MST_CURRENCY = Me.Relations("FK_MST_VENDOR_MST_CURRENCY")
        Me.relationFK_MST_COMPANY_MST_CURRENCY = Me.Relations("FK_MST_COMPANY_MST_CURRENCY")
        Me.relationFK_TRN_APINV_MST_CURRENCY = Me.Relations("FK_TRN_APINV_MST_CURRENCY")
        Me.relationFK_TRN_APINVD_TRN_APINV = Me.Relations("FK_TRN_APINVD_TRN_APINV")
        Me.relationFK_TRN_APINVD_MST_ACCOUNT = Me.Relations("FK_TRN_APINVD_MST_ACCOUNT")
        Me.relationFK_TRN_APINV_MST_VENDOR = Me.Relations("FK_TRN_APINV_MST_VENDOR")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CSAccPayableDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CSAccPayableDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMST_VENDOR = New MST_VENDORDataTable()
        MyBase.Tables.Add(Me.tableMST_VENDOR)
        Me.tableMST_CURRENCY = New MST_CURRENCYDataTable()
        MyBase.Tables.Add(Me.tableMST_CURRENCY)
        Me.tableMST_COMPANY = New MST_COMPANYDataTable()
        MyBase.Tables.Add(Me.tableMST_COMPANY)
        Me.tableTRN_APINV = New TRN_APINVDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_APINV)
        Me.tableTRN_APINVD = New TRN_APINVDDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_APINVD)
        Me.tableMST_ACCOUNT = New MST_ACCOUNTDataTable()
        MyBase.Tables.Add(Me.tableMST_ACCOUNT)
        Me.tableCheckAPInvExists = New CheckAPInvExistsDataTable()
        MyBase.Tables.Add(Me.tableCheckAPInvExists)
        Me.tableSYS_ACCTYPE = New SYS_ACCTYPEDataTable()
        MyBase.Tables.Add(Me.tableSYS_ACCTYPE)
        Me.relationFK_MST_VENDOR_MST_CURRENCY = New Global.System.Data.DataRelation("FK_MST_VENDOR_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_VENDOR.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_VENDOR_MST_CURRENCY)
        Me.relationFK_MST_COMPANY_MST_CURRENCY = New Global.System.Data.DataRelation("FK_MST_COMPANY_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_COMPANY.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_COMPANY_MST_CURRENCY)
        Me.relationFK_TRN_APINV_MST_CURRENCY = New Global.System.Data.DataRelation("FK_TRN_APINV_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_APINV.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_APINV_MST_CURRENCY)
        Me.relationFK_TRN_APINVD_TRN_APINV = New Global.System.Data.DataRelation("FK_TRN_APINVD_TRN_APINV", New Global.System.Data.DataColumn() {Me.tableTRN_APINV.APINVNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_APINVD.APINVNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_APINVD_TRN_APINV)
        Me.relationFK_TRN_APINVD_MST_ACCOUNT = New Global.System.Data.DataRelation("FK_TRN_APINVD_MST_ACCOUNT", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_APINVD.ACC_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_APINVD_MST_ACCOUNT)
        Me.relationFK_TRN_APINV_MST_VENDOR = New Global.System.Data.DataRelation("FK_TRN_APINV_MST_VENDOR", New Global.System.Data.DataColumn() {Me.tableMST_VENDOR.VENDOR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_APINV.VENDOR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_APINV_MST_VENDOR)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_VENDOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_CURRENCY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_COMPANY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_APINV() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_APINVD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ACCOUNT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCheckAPInvExists() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSYS_ACCTYPE() As Boolean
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
        Dim ds As CSAccPayableDataset = New CSAccPayableDataset()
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
        Me.TRN_APINV.TOTAL_DOMESTICColumn.Expression = "SUM(CHILD(FK_TRN_APINVD_TRN_APINV).DOMESTIC_AMT)"
        Me.TRN_APINV.TOTAL_AMTColumn.Expression = "SUM(CHILD(FK_TRN_APINVD_TRN_APINV).ACC_AMT)"
        Me.TRN_APINV.VENDOR_NAMEColumn.Expression = "PARENT(FK_TRN_APINV_MST_VENDOR).VENDOR_NAME"
        Me.TRN_APINVD.DOMESTIC_AMTColumn.Expression = "PARENT(FK_TRN_APINVD_TRN_APINV).CURR_RATE * ACC_AMT"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MST_VENDORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVENDOR_CODE As Global.System.Data.DataColumn
        
        Private columnVENDOR_NAME As Global.System.Data.DataColumn
        
        Private columnREG_CODE As Global.System.Data.DataColumn
        
        Private columnADDR1 As Global.System.Data.DataColumn
        
        Private columnADDR2 As Global.System.Data.DataColumn
        
        Private columnADDR3 As Global.System.Data.DataColumn
        
        Private columnADDR4 As Global.System.Data.DataColumn
        
        Private columnPHONE As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnWEBPAGE As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnCONTACT1 As Global.System.Data.DataColumn
        
        Private columnC1PHONE As Global.System.Data.DataColumn
        
        Private columnC1FAX As Global.System.Data.DataColumn
        
        Private columnCONTACT2 As Global.System.Data.DataColumn
        
        Private columnC2PHONE As Global.System.Data.DataColumn
        
        Private columnC2FAX As Global.System.Data.DataColumn
        
        Private columnTERMDAY As Global.System.Data.DataColumn
        
        Private columnDISCDAY As Global.System.Data.DataColumn
        
        Private columnDISCPTG As Global.System.Data.DataColumn
        
        Private columnDUEDAY As Global.System.Data.DataColumn
        
        Private columnCURR_CODE As Global.System.Data.DataColumn
        
        Private columnINV_DESC As Global.System.Data.DataColumn
        
        Private columnNOTES As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_VENDOR"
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
        Public ReadOnly Property VENDOR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDOR_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VENDOR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDOR_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REG_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREG_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WEBPAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEBPAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C1PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC1PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C1FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC1FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C2PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC2PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C2FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC2FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TERMDAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTERMDAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCDAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCDAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCPTGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCPTG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DUEDAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUEDAY
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MST_VENDORRowChanging As MST_VENDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MST_VENDORRowChanged As MST_VENDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MST_VENDORRowDeleting As MST_VENDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MST_VENDORRowDeleted As MST_VENDORRowChangeEventHandler
        
    End Class
    
End Class
