'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CSAccReceivableDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CSAccReceivableDataset
    Inherits Global.System.Data.DataSet
    
    Private tableMST_ACCOUNT As MST_ACCOUNTDataTable
    
    Private tableMST_CURRENCY As MST_CURRENCYDataTable
    
    Private tableMST_CUSTOMER As MST_CUSTOMERDataTable
    
    Private tableMST_TAX As MST_TAXDataTable
    
    Private tableMST_COMPANY As MST_COMPANYDataTable
    
    Private tableCheckARInvExists As CheckARInvExistsDataTable
    
    Private tableTRN_ARINVD As TRN_ARINVDDataTable
    
    Private tableTRN_ARINV As TRN_ARINVDataTable
    
    Private relationFK_MST_CUSTOMER_MST_CURRENCY As Global.System.Data.DataRelation
    
    Private relationFK_MST_CUSTOMER_MST_TAX1 As Global.System.Data.DataRelation
    
    Private relationFK_MST_CUSTOMER_MST_TAX2 As Global.System.Data.DataRelation
    
    Private relationFK_MST_TAX_MST_ACCOUNT As Global.System.Data.DataRelation
    
    Private relationFK_MST_COMPANY_AP As Global.System.Data.DataRelation
    
    Private relationFK_MST_COMPANY_APDISC As Global.System.Data.DataRelation
    
    Private relationFK_MST_COMPANY_AR As Global.System.Data.DataRelation
    
    Private relationFK_MST_COMPANY_ARDISC As Global.System.Data.DataRelation
    
    Private relationFK_MST_COMPANY_MST_CURRENCY As Global.System.Data.DataRelation
    
    Private relationFK_TRN_ARINVD_TRN_ARINV As Global.System.Data.DataRelation
    
    Private relationFK_TRN_ARINV_MST_ACCOUNT As Global.System.Data.DataRelation
    
    Private relationFK_TRN_ARINV_MST_CURRENCY As Global.System.Data.DataRelation
    
    Private relationFK_TRN_ARINV_MST_CUSTOMER As Global.System.Data.DataRelation
    
    Private relationMST_TAX_TRN_ARINV1 As Global.System.Data.DataRelation
    
    Private relationMST_TAX_TRN_ARINV2 As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("MST_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCOUNTDataTable(ds.Tables("MST_ACCOUNT")))
            End If
            If (Not (ds.Tables("MST_CURRENCY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CURRENCYDataTable(ds.Tables("MST_CURRENCY")))
            End If
            If (Not (ds.Tables("MST_CUSTOMER")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CUSTOMERDataTable(ds.Tables("MST_CUSTOMER")))
            End If
            If (Not (ds.Tables("MST_TAX")) Is Nothing) Then
                MyBase.Tables.Add(New MST_TAXDataTable(ds.Tables("MST_TAX")))
            End If
            If (Not (ds.Tables("MST_COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_COMPANYDataTable(ds.Tables("MST_COMPANY")))
            End If
            If (Not (ds.Tables("CheckARInvExists")) Is Nothing) Then
                MyBase.Tables.Add(New CheckARInvExistsDataTable(ds.Tables("CheckARInvExists")))
            End If
            If (Not (ds.Tables("TRN_ARINVD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_ARINVDDataTable(ds.Tables("TRN_ARINVD")))
            End If
            If (Not (ds.Tables("TRN_ARINV")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_ARINVDataTable(ds.Tables("TRN_ARINV")))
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
    Public ReadOnly Property MST_CURRENCY() As MST_CURRENCYDataTable
        Get
            Return Me.tableMST_CURRENCY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_CUSTOMER() As MST_CUSTOMERDataTable
        Get
            Return Me.tableMST_CUSTOMER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_TAX() As MST_TAXDataTable
        Get
            Return Me.tableMST_TAX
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
    Public ReadOnly Property CheckARInvExists() As CheckARInvExistsDataTable
        Get
            Return Me.tableCheckARInvExists
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_ARINVD() As TRN_ARINVDDataTable
        Get
            Return Me.tableTRN_ARINVD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_ARINV() As TRN_ARINVDataTable
        Get
            Return Me.tableTRN_ARINV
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
        Dim cln As CSAccReceivableDataset = CType(MyBase.Clone,CSAccReceivableDataset)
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
            If (Not (ds.Tables("MST_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCOUNTDataTable(ds.Tables("MST_ACCOUNT")))
            End If
            If (Not (ds.Tables("MST_CURRENCY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CURRENCYDataTable(ds.Tables("MST_CURRENCY")))
            End If
            If (Not (ds.Tables("MST_CUSTOMER")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CUSTOMERDataTable(ds.Tables("MST_CUSTOMER")))
            End If
            If (Not (ds.Tables("MST_TAX")) Is Nothing) Then
                MyBase.Tables.Add(New MST_TAXDataTable(ds.Tables("MST_TAX")))
            End If
            If (Not (ds.Tables("MST_COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_COMPANYDataTable(ds.Tables("MST_COMPANY")))
            End If
            If (Not (ds.Tables("CheckARInvExists")) Is Nothing) Then
                MyBase.Tables.Add(New CheckARInvExistsDataTable(ds.Tables("CheckARInvExists")))
            End If
            If (Not (ds.Tables("TRN_ARINVD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_ARINVDDataTable(ds.Tables("TRN_ARINVD")))
            End If
            If (Not (ds.Tables("TRN_ARINV")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_ARINVDataTable(ds.Tables("TRN_ARINV")))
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
        Me.tableMST_CURRENCY = CType(MyBase.Tables("MST_CURRENCY"),MST_CURRENCYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_CURRENCY) Is Nothing) Then
                Me.tableMST_CURRENCY.InitVars
            End If
        End If
        Me.tableMST_CUSTOMER = CType(MyBase.Tables("MST_CUSTOMER"),MST_CUSTOMERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_CUSTOMER) Is Nothing) Then
                Me.tableMST_CUSTOMER.InitVars
            End If
        End If
        Me.tableMST_TAX = CType(MyBase.Tables("MST_TAX"),MST_TAXDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_TAX) Is Nothing) Then
                Me.tableMST_TAX.InitVars
            End If
        End If
        Me.tableMST_COMPANY = CType(MyBase.Tables("MST_COMPANY"),MST_COMPANYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_COMPANY) Is Nothing) Then
                Me.tableMST_COMPANY.InitVars
            End If
        End If
        Me.tableCheckARInvExists = CType(MyBase.Tables("CheckARInvExists"),CheckARInvExistsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheckARInvExists) Is Nothing) Then
                Me.tableCheckARInvExists.InitVars
            End If
        End If
        Me.tableTRN_ARINVD = CType(MyBase.Tables("TRN_ARINVD"),TRN_ARINVDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_ARINVD) Is Nothing) Then
                Me.tableTRN_ARINVD.InitVars
            End If
        End If
        Me.tableTRN_ARINV = CType(MyBase.Tables("TRN_ARINV"),TRN_ARINVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_ARINV) Is Nothing) Then
                Me.tableTRN_ARINV.InitVars
            End If
        End If
        Me.relationFK_MST_CUSTOMER_MST_CURRENCY = Me.Relations("FK_MST_CUSTOMER_MST_CURRENCY")
        Me.relationFK_MST_CUSTOMER_MST_TAX1 = Me.Relations("FK_MST_CUSTOMER_MST_TAX1")
        Me.relationFK_MST_CUSTOMER_MST_TAX2 = Me.Relations("FK_MST_CUSTOMER_MST_TAX2")
        Me.relationFK_MST_TAX_MST_ACCOUNT = Me.Relations("FK_MST_TAX_MST_ACCOUNT")
        Me.relationFK_MST_COMPANY_AP = Me.Relations("FK_MST_COMPANY_AP")
        Me.relationFK_MST_COMPANY_APDISC = Me.Relations("FK_MST_COMPANY_APDISC")
        Me.relationFK_MST_COMPANY_AR = Me.Relations("FK_MST_COMPANY_AR")
        Me.relationFK_MST_COMPANY_ARDISC = Me.Relations("FK_MST_COMPANY_ARDISC")
        Me.relationFK_MST_COMPANY_MST_CURRENCY = Me.Relations("FK_MST_COMPANY_MST_CURRENCY")
        Me.relationFK_TRN_ARINVD_TRN_ARINV = Me.Relations("FK_TRN_ARINVD_TRN_ARINV")
        Me.relationFK_TRN_ARINV_MST_ACCOUNT = Me.Relations("FK_TRN_ARINV_MST_ACCOUNT")
        Me.relationFK_TRN_ARINV_MST_CURRENCY = Me.Relations("FK_TRN_ARINV_MST_CURRENCY")
        Me.relationFK_TRN_ARINV_MST_CUSTOMER = Me.Relations("FK_TRN_ARINV_MST_CUSTOMER")
        Me.relationMST_TAX_TRN_ARINV1 = Me.Relations("MST_TAX_TRN_ARINV1")
        Me.relationMST_TAX_TRN_ARINV2 = Me.Relations("MST_TAX_TRN_ARINV2")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CSAccReceivableDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CSAccReceivableDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMST_ACCOUNT = New MST_ACCOUNTDataTable()
        MyBase.Tables.Add(Me.tableMST_ACCOUNT)
        Me.tableMST_CURRENCY = New MST_CURRENCYDataTable()
        MyBase.Tables.Add(Me.tableMST_CURRENCY)
        Me.tableMST_CUSTOMER = New MST_CUSTOMERDataTable()
        MyBase.Tables.Add(Me.tableMST_CUSTOMER)
        Me.tableMST_TAX = New MST_TAXDataTable()
        MyBase.Tables.Add(Me.tableMST_TAX)
        Me.tableMST_COMPANY = New MST_COMPANYDataTable()
        MyBase.Tables.Add(Me.tableMST_COMPANY)
        Me.tableCheckARInvExists = New CheckARInvExistsDataTable()
        MyBase.Tables.Add(Me.tableCheckARInvExists)
        Me.tableTRN_ARINVD = New TRN_ARINVDDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_ARINVD)
        Me.tableTRN_ARINV = New TRN_ARINVDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_ARINV)
        Me.relationFK_MST_CUSTOMER_MST_CURRENCY = New Global.System.Data.DataRelation("FK_MST_CUSTOMER_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_CUSTOMER.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_CUSTOMER_MST_CURRENCY)
        Me.relationFK_MST_CUSTOMER_MST_TAX1 = New Global.System.Data.DataRelation("FK_MST_CUSTOMER_MST_TAX1", New Global.System.Data.DataColumn() {Me.tableMST_TAX.TAX_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_CUSTOMER.TAX_CODE1Column}, false)
        Me.Relations.Add(Me.relationFK_MST_CUSTOMER_MST_TAX1)
        Me.relationFK_MST_CUSTOMER_MST_TAX2 = New Global.System.Data.DataRelation("FK_MST_CUSTOMER_MST_TAX2", New Global.System.Data.DataColumn() {Me.tableMST_TAX.TAX_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_CUSTOMER.TAX_CODE2Column}, false)
        Me.Relations.Add(Me.relationFK_MST_CUSTOMER_MST_TAX2)
        Me.relationFK_MST_TAX_MST_ACCOUNT = New Global.System.Data.DataRelation("FK_MST_TAX_MST_ACCOUNT", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_TAX.TAX_ACCColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_TAX_MST_ACCOUNT)
        Me.relationFK_MST_COMPANY_AP = New Global.System.Data.DataRelation("FK_MST_COMPANY_AP", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_COMPANY.ACC_APColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_COMPANY_AP)
        Me.relationFK_MST_COMPANY_APDISC = New Global.System.Data.DataRelation("FK_MST_COMPANY_APDISC", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_COMPANY.ACC_APDISCColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_COMPANY_APDISC)
        Me.relationFK_MST_COMPANY_AR = New Global.System.Data.DataRelation("FK_MST_COMPANY_AR", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_COMPANY.ACC_ARColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_COMPANY_AR)
        Me.relationFK_MST_COMPANY_ARDISC = New Global.System.Data.DataRelation("FK_MST_COMPANY_ARDISC", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_COMPANY.ACC_ARDISCColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_COMPANY_ARDISC)
        Me.relationFK_MST_COMPANY_MST_CURRENCY = New Global.System.Data.DataRelation("FK_MST_COMPANY_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_COMPANY.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_COMPANY_MST_CURRENCY)
        Me.relationFK_TRN_ARINVD_TRN_ARINV = New Global.System.Data.DataRelation("FK_TRN_ARINVD_TRN_ARINV", New Global.System.Data.DataColumn() {Me.tableTRN_ARINV.ARINVNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ARINVD.ARINVNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_ARINVD_TRN_ARINV)
        Me.relationFK_TRN_ARINV_MST_ACCOUNT = New Global.System.Data.DataRelation("FK_TRN_ARINV_MST_ACCOUNT", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ARINV.PAIDACC_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_ARINV_MST_ACCOUNT)
        Me.relationFK_TRN_ARINV_MST_CURRENCY = New Global.System.Data.DataRelation("FK_TRN_ARINV_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ARINV.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_ARINV_MST_CURRENCY)
        Me.relationFK_TRN_ARINV_MST_CUSTOMER = New Global.System.Data.DataRelation("FK_TRN_ARINV_MST_CUSTOMER", New Global.System.Data.DataColumn() {Me.tableMST_CUSTOMER.CUSTOMER_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ARINV.CUSTOMER_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_ARINV_MST_CUSTOMER)
        Me.relationMST_TAX_TRN_ARINV1 = New Global.System.Data.DataRelation("MST_TAX_TRN_ARINV1", New Global.System.Data.DataColumn() {Me.tableMST_TAX.TAX_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ARINV.TAX_CODE1Column}, false)
        Me.Relations.Add(Me.relationMST_TAX_TRN_ARINV1)
        Me.relationMST_TAX_TRN_ARINV2 = New Global.System.Data.DataRelation("MST_TAX_TRN_ARINV2", New Global.System.Data.DataColumn() {Me.tableMST_TAX.TAX_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ARINV.TAX_CODE2Column}, false)
        Me.Relations.Add(Me.relationMST_TAX_TRN_ARINV2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ACCOUNT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_CURRENCY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_CUSTOMER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_TAX() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_COMPANY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCheckARInvExists() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_ARINVD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_ARINV() As Boolean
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
        Dim ds As CSAccReceivableDataset = New CSAccReceivableDataset()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
End Class
