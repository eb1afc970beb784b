'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CSMasterDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CSMasterDataset
    Inherits Global.System.Data.DataSet
    
    Private tableMST_COMPANY As MST_COMPANYDataTable
    
    Private tableMST_CURRENCY As MST_CURRENCYDataTable
    
    Private tableMST_ACCOUNT As MST_ACCOUNTDataTable
    
    Private tableMST_BANK As MST_BANKDataTable
    
    Private tableMST_CUSTTYPE As MST_CUSTTYPEDataTable
    
    Private tableMST_SALESMAN As MST_SALESMANDataTable
    
    Private tableMST_TAX As MST_TAXDataTable
    
    Private tableMST_CUSTOMER As MST_CUSTOMERDataTable
    
    Private relationFK_MST_COMPANY_MST_CURRENCY As Global.System.Data.DataRelation
    
    Private relationFK_MST_COMPANY_AP As Global.System.Data.DataRelation
    
    Private relationFK_MST_COMPANY_APDISC As Global.System.Data.DataRelation
    
    Private relationFK_MST_COMPANY_AR As Global.System.Data.DataRelation
    
    Private relationFK_MST_COMPANY_ARDISC As Global.System.Data.DataRelation
    
    Private relationFK_MST_BANK_ACC_CODE As Global.System.Data.DataRelation
    
    Private relationFK_MST_TAX_MST_ACCOUNT As Global.System.Data.DataRelation
    
    Private relationFK_MST_CUSTOMER_MST_CURRENCY As Global.System.Data.DataRelation
    
    Private relationFK_MST_CUSTOMER_MST_CUSTTYPE As Global.System.Data.DataRelation
    
    Private relationFK_MST_CUSTOMER_MST_SALESMAN As Global.System.Data.DataRelation
    
    Private relationFK_MST_CUSTOMER_MST_TAX1 As Global.System.Data.DataRelation
    
    Private relationFK_MST_CUSTOMER_MST_TAX2 As Global.System.Data.DataRelation
    
    Private relationFK_MST_COMPANY_ACC_SALES As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("MST_COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_COMPANYDataTable(ds.Tables("MST_COMPANY")))
            End If
            If (Not (ds.Tables("MST_CURRENCY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CURRENCYDataTable(ds.Tables("MST_CURRENCY")))
            End If
            If (Not (ds.Tables("MST_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCOUNTDataTable(ds.Tables("MST_ACCOUNT")))
            End If
            If (Not (ds.Tables("MST_BANK")) Is Nothing) Then
                MyBase.Tables.Add(New MST_BANKDataTable(ds.Tables("MST_BANK")))
            End If
            If (Not (ds.Tables("MST_CUSTTYPE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CUSTTYPEDataTable(ds.Tables("MST_CUSTTYPE")))
            End If
            If (Not (ds.Tables("MST_SALESMAN")) Is Nothing) Then
                MyBase.Tables.Add(New MST_SALESMANDataTable(ds.Tables("MST_SALESMAN")))
            End If
            If (Not (ds.Tables("MST_TAX")) Is Nothing) Then
                MyBase.Tables.Add(New MST_TAXDataTable(ds.Tables("MST_TAX")))
            End If
            If (Not (ds.Tables("MST_CUSTOMER")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CUSTOMERDataTable(ds.Tables("MST_CUSTOMER")))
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
    Public ReadOnly Property MST_COMPANY() As MST_COMPANYDataTable
        Get
            Return Me.tableMST_COMPANY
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
    Public ReadOnly Property MST_ACCOUNT() As MST_ACCOUNTDataTable
        Get
            Return Me.tableMST_ACCOUNT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_BANK() As MST_BANKDataTable
        Get
            Return Me.tableMST_BANK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_CUSTTYPE() As MST_CUSTTYPEDataTable
        Get
            Return Me.tableMST_CUSTTYPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MST_SALESMAN() As MST_SALESMANDataTable
        Get
            Return Me.tableMST_SALESMAN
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
    Public ReadOnly Property MST_CUSTOMER() As MST_CUSTOMERDataTable
        Get
            Return Me.tableMST_CUSTOMER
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
        Dim cln As CSMasterDataset = CType(MyBase.Clone,CSMasterDataset)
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
            If (Not (ds.Tables("MST_COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_COMPANYDataTable(ds.Tables("MST_COMPANY")))
            End If
            If (Not (ds.Tables("MST_CURRENCY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CURRENCYDataTable(ds.Tables("MST_CURRENCY")))
            End If
            If (Not (ds.Tables("MST_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New MST_ACCOUNTDataTable(ds.Tables("MST_ACCOUNT")))
            End If
            If (Not (ds.Tables("MST_BANK")) Is Nothing) Then
                MyBase.Tables.Add(New MST_BANKDataTable(ds.Tables("MST_BANK")))
            End If
            If (Not (ds.Tables("MST_CUSTTYPE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CUSTTYPEDataTable(ds.Tables("MST_CUSTTYPE")))
            End If
            If (Not (ds.Tables("MST_SALESMAN")) Is Nothing) Then
                MyBase.Tables.Add(New MST_SALESMANDataTable(ds.Tables("MST_SALESMAN")))
            End If
            If (Not (ds.Tables("MST_TAX")) Is Nothing) Then
                MyBase.Tables.Add(New MST_TAXDataTable(ds.Tables("MST_TAX")))
            End If
            If (Not (ds.Tables("MST_CUSTOMER")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CUSTOMERDataTable(ds.Tables("MST_CUSTOMER")))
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
        Me.tableMST_COMPANY = CType(MyBase.Tables("MST_COMPANY"),MST_COMPANYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_COMPANY) Is Nothing) Then
                Me.tableMST_COMPANY.InitVars
            End If
        End If
        Me.tableMST_CURRENCY = CType(MyBase.Tables("MST_CURRENCY"),MST_CURRENCYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_CURRENCY) Is Nothing) Then
                Me.tableMST_CURRENCY.InitVars
            End If
        End If
        Me.tableMST_ACCOUNT = CType(MyBase.Tables("MST_ACCOUNT"),MST_ACCOUNTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_ACCOUNT) Is Nothing) Then
                Me.tableMST_ACCOUNT.InitVars
            End If
        End If
        Me.tableMST_BANK = CType(MyBase.Tables("MST_BANK"),MST_BANKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_BANK) Is Nothing) Then
                Me.tableMST_BANK.InitVars
            End If
        End If
        Me.tableMST_CUSTTYPE = CType(MyBase.Tables("MST_CUSTTYPE"),MST_CUSTTYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_CUSTTYPE) Is Nothing) Then
                Me.tableMST_CUSTTYPE.InitVars
            End If
        End If
        Me.tableMST_SALESMAN = CType(MyBase.Tables("MST_SALESMAN"),MST_SALESMANDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_SALESMAN) Is Nothing) Then
                Me.tableMST_SALESMAN.InitVars
            End If
        End If
        Me.tableMST_TAX = CType(MyBase.Tables("MST_TAX"),MST_TAXDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_TAX) Is Nothing) Then
                Me.tableMST_TAX.InitVars
            End If
        End If
        Me.tableMST_CUSTOMER = CType(MyBase.Tables("MST_CUSTOMER"),MST_CUSTOMERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_CUSTOMER) Is Nothing) Then
                Me.tableMST_CUSTOMER.InitVars
            End If
        End If
        Me.relationFK_MST_COMPANY_MST_CURRENCY = Me.Relations("FK_MST_COMPANY_MST_CURRENCY")
        Me.relationFK_MST_COMPANY_AP = Me.Relations("FK_MST_COMPANY_AP")
        Me.relationFK_MST_COMPANY_APDISC = Me.Relations("FK_MST_COMPANY_APDISC")
        Me.relationFK_MST_COMPANY_AR = Me.Relations("FK_MST_COMPANY_AR")
        Me.relationFK_MST_COMPANY_ARDISC = Me.Relations("FK_MST_COMPANY_ARDISC")
        Me.relationFK_MST_BANK_ACC_CODE = Me.Relations("FK_MST_BANK_ACC_CODE")
        Me.relationFK_MST_TAX_MST_ACCOUNT = Me.Relations("FK_MST_TAX_MST_ACCOUNT")
        Me.relationFK_MST_CUSTOMER_MST_CURRENCY = Me.Relations("FK_MST_CUSTOMER_MST_CURRENCY")
        Me.relationFK_MST_CUSTOMER_MST_CUSTTYPE = Me.Relations("FK_MST_CUSTOMER_MST_CUSTTYPE")
        Me.relationFK_MST_CUSTOMER_MST_SALESMAN = Me.Relations("FK_MST_CUSTOMER_MST_SALESMAN")
        Me.relationFK_MST_CUSTOMER_MST_TAX1 = Me.Relations("FK_MST_CUSTOMER_MST_TAX1")
        Me.relationFK_MST_CUSTOMER_MST_TAX2 = Me.Relations("FK_MST_CUSTOMER_MST_TAX2")
        Me.relationFK_MST_COMPANY_ACC_SALES = Me.Relations("FK_MST_COMPANY_ACC_SALES")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CSMasterDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CSMasterDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMST_COMPANY = New MST_COMPANYDataTable
        MyBase.Tables.Add(Me.tableMST_COMPANY)
        Me.tableMST_CURRENCY = New MST_CURRENCYDataTable
        MyBase.Tables.Add(Me.tableMST_CURRENCY)
        Me.tableMST_ACCOUNT = New MST_ACCOUNTDataTable
        MyBase.Tables.Add(Me.tableMST_ACCOUNT)
        Me.tableMST_BANK = New MST_BANKDataTable
        MyBase.Tables.Add(Me.tableMST_BANK)
        Me.tableMST_CUSTTYPE = New MST_CUSTTYPEDataTable
        MyBase.Tables.Add(Me.tableMST_CUSTTYPE)
        Me.tableMST_SALESMAN = New MST_SALESMANDataTable(false)
        MyBase.Tables.Add(Me.tableMST_SALESMAN)
        Me.tableMST_TAX = New MST_TAXDataTable
        MyBase.Tables.Add(Me.tableMST_TAX)
        Me.tableMST_CUSTOMER = New MST_CUSTOMERDataTable
        MyBase.Tables.Add(Me.tableMST_CUSTOMER)
        Me.relationFK_MST_COMPANY_MST_CURRENCY = New Global.System.Data.DataRelation("FK_MST_COMPANY_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_COMPANY.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_COMPANY_MST_CURRENCY)
        Me.relationFK_MST_COMPANY_AP = New Global.System.Data.DataRelation("FK_MST_COMPANY_AP", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_COMPANY.ACC_APColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_COMPANY_AP)
        Me.relationFK_MST_COMPANY_APDISC = New Global.System.Data.DataRelation("FK_MST_COMPANY_APDISC", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_COMPANY.ACC_APDISCColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_COMPANY_APDISC)
        Me.relationFK_MST_COMPANY_AR = New Global.System.Data.DataRelation("FK_MST_COMPANY_AR", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_COMPANY.ACC_ARColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_COMPANY_AR)
        Me.relationFK_MST_COMPANY_ARDISC = New Global.System.Data.DataRelation("FK_MST_COMPANY_ARDISC", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_COMPANY.ACC_ARDISCColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_COMPANY_ARDISC)
        Me.relationFK_MST_BANK_ACC_CODE = New Global.System.Data.DataRelation("FK_MST_BANK_ACC_CODE", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_BANK.ACC_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_BANK_ACC_CODE)
        Me.relationFK_MST_TAX_MST_ACCOUNT = New Global.System.Data.DataRelation("FK_MST_TAX_MST_ACCOUNT", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_TAX.TAX_ACCColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_TAX_MST_ACCOUNT)
        Me.relationFK_MST_CUSTOMER_MST_CURRENCY = New Global.System.Data.DataRelation("FK_MST_CUSTOMER_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_CUSTOMER.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_CUSTOMER_MST_CURRENCY)
        Me.relationFK_MST_CUSTOMER_MST_CUSTTYPE = New Global.System.Data.DataRelation("FK_MST_CUSTOMER_MST_CUSTTYPE", New Global.System.Data.DataColumn() {Me.tableMST_CUSTTYPE.CUSTTYPE_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_CUSTOMER.CUSTTYPE_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_CUSTOMER_MST_CUSTTYPE)
        Me.relationFK_MST_CUSTOMER_MST_SALESMAN = New Global.System.Data.DataRelation("FK_MST_CUSTOMER_MST_SALESMAN", New Global.System.Data.DataColumn() {Me.tableMST_SALESMAN.SALES_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_CUSTOMER.SALES_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_CUSTOMER_MST_SALESMAN)
        Me.relationFK_MST_CUSTOMER_MST_TAX1 = New Global.System.Data.DataRelation("FK_MST_CUSTOMER_MST_TAX1", New Global.System.Data.DataColumn() {Me.tableMST_TAX.TAX_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_CUSTOMER.TAX_CODE1Column}, false)
        Me.Relations.Add(Me.relationFK_MST_CUSTOMER_MST_TAX1)
        Me.relationFK_MST_CUSTOMER_MST_TAX2 = New Global.System.Data.DataRelation("FK_MST_CUSTOMER_MST_TAX2", New Global.System.Data.DataColumn() {Me.tableMST_TAX.TAX_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_CUSTOMER.TAX_CODE2Column}, false)
        Me.Relations.Add(Me.relationFK_MST_CUSTOMER_MST_TAX2)
        Me.relationFK_MST_COMPANY_ACC_SALES = New Global.System.Data.DataRelation("FK_MST_COMPANY_ACC_SALES", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_COMPANY.ACC_SALESColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_COMPANY_ACC_SALES)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_COMPANY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_CURRENCY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ACCOUNT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_BANK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_CUSTTYPE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_SALESMAN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_TAX() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_CUSTOMER() As Boolean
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
        Dim ds As CSMasterDataset = New CSMasterDataset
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
        Me.MST_SALESMAN.SALES_NAMEColumn.Expression = "LAST_NAME + ' '+FIRST_NAME"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MST_COMPANYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCOMPNO As Global.System.Data.DataColumn
        
        Private columnCOMP_NAME As Global.System.Data.DataColumn
        
        Private columnREG_CODE As Global.System.Data.DataColumn
        
        Private columnACC_YEAR As Global.System.Data.DataColumn
        
        Private columnCURR_CODE As Global.System.Data.DataColumn
        
        Private columnADDR1 As Global.System.Data.DataColumn
        
        Private columnADDR2 As Global.System.Data.DataColumn
        
        Private columnADDR3 As Global.System.Data.DataColumn
        
        Private columnADDR4 As Global.System.Data.DataColumn
        
        Private columnPHONENO As Global.System.Data.DataColumn
        
        Private columnFAXNO As Global.System.Data.DataColumn
        
        Private columnACC_AP As Global.System.Data.DataColumn
        
        Private columnACC_APDISC As Global.System.Data.DataColumn
        
        Private columnACC_AR As Global.System.Data.DataColumn
        
        Private columnACC_ARDISC As Global.System.Data.DataColumn
        
        Private columnACC_SALES As Global.System.Data.DataColumn
        
        Private columnSTART_MONTH As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_COMPANY"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event MST_COMPANYRowChanging As MST_COMPANYRowChangeEventHandler
        
        Public Event MST_COMPANYRowChanged As MST_COMPANYRowChangeEventHandler
        
        Public Event MST_COMPANYRowDeleting As MST_COMPANYRowChangeEventHandler
        
        Public Event MST_COMPANYRowDeleted As MST_COMPANYRowChangeEventHandler
        
    End Class
    
End Class
