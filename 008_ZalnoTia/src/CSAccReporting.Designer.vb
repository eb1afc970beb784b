'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CSAccReporting"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class CSAccReporting
    Inherits Global.System.Data.DataSet
    
    Private tableReportBLBudget As ReportBLBudgetDataTable
    
    Private tableTRN_APINV As TRN_APINVDataTable
    
    Private tableMST_VENDOR As MST_VENDORDataTable
    
    Private tableSMY_CUSTAGE As SMY_CUSTAGEDataTable
    
    Private tableMST_CUSTOMER As MST_CUSTOMERDataTable
    
    Private tableMST_COMPANY As MST_COMPANYDataTable
    
    Private tableSMY_STATEMENT As SMY_STATEMENTDataTable
    
    Private tableSMY_TRIAL_BALANCE As SMY_TRIAL_BALANCEDataTable
    
    Private tableReportBLPL As ReportBLPLDataTable
    
    Private tableSMY_INVPAYDETAIL As SMY_INVPAYDETAILDataTable
    
    Private tableInvoiceWithTax As InvoiceWithTaxDataTable
    
    Private tableSTKTAKELIST As STKTAKELISTDataTable
    
    Private tableMST_WAREHOUSE As MST_WAREHOUSEDataTable
    
    Private relationFK_TRN_ARINV_MST_CUSTOMER As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("ReportBLBudget")) Is Nothing) Then
                MyBase.Tables.Add(New ReportBLBudgetDataTable(ds.Tables("ReportBLBudget")))
            End If
            If (Not (ds.Tables("TRN_APINV")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_APINVDataTable(ds.Tables("TRN_APINV")))
            End If
            If (Not (ds.Tables("MST_VENDOR")) Is Nothing) Then
                MyBase.Tables.Add(New MST_VENDORDataTable(ds.Tables("MST_VENDOR")))
            End If
            If (Not (ds.Tables("SMY_CUSTAGE")) Is Nothing) Then
                MyBase.Tables.Add(New SMY_CUSTAGEDataTable(ds.Tables("SMY_CUSTAGE")))
            End If
            If (Not (ds.Tables("MST_CUSTOMER")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CUSTOMERDataTable(ds.Tables("MST_CUSTOMER")))
            End If
            If (Not (ds.Tables("MST_COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_COMPANYDataTable(ds.Tables("MST_COMPANY")))
            End If
            If (Not (ds.Tables("SMY_STATEMENT")) Is Nothing) Then
                MyBase.Tables.Add(New SMY_STATEMENTDataTable(ds.Tables("SMY_STATEMENT")))
            End If
            If (Not (ds.Tables("SMY_TRIAL_BALANCE")) Is Nothing) Then
                MyBase.Tables.Add(New SMY_TRIAL_BALANCEDataTable(ds.Tables("SMY_TRIAL_BALANCE")))
            End If
            If (Not (ds.Tables("ReportBLPL")) Is Nothing) Then
                MyBase.Tables.Add(New ReportBLPLDataTable(ds.Tables("ReportBLPL")))
            End If
            If (Not (ds.Tables("SMY_INVPAYDETAIL")) Is Nothing) Then
                MyBase.Tables.Add(New SMY_INVPAYDETAILDataTable(ds.Tables("SMY_INVPAYDETAIL")))
            End If
            If (Not (ds.Tables("InvoiceWithTax")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceWithTaxDataTable(ds.Tables("InvoiceWithTax")))
            End If
            If (Not (ds.Tables("STKTAKELIST")) Is Nothing) Then
                MyBase.Tables.Add(New STKTAKELISTDataTable(ds.Tables("STKTAKELIST")))
            End If
            If (Not (ds.Tables("MST_WAREHOUSE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_WAREHOUSEDataTable(ds.Tables("MST_WAREHOUSE")))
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
    Public ReadOnly Property ReportBLBudget() As ReportBLBudgetDataTable
        Get
            Return Me.tableReportBLBudget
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
    Public ReadOnly Property MST_VENDOR() As MST_VENDORDataTable
        Get
            Return Me.tableMST_VENDOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SMY_CUSTAGE() As SMY_CUSTAGEDataTable
        Get
            Return Me.tableSMY_CUSTAGE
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
    Public ReadOnly Property MST_COMPANY() As MST_COMPANYDataTable
        Get
            Return Me.tableMST_COMPANY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SMY_STATEMENT() As SMY_STATEMENTDataTable
        Get
            Return Me.tableSMY_STATEMENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SMY_TRIAL_BALANCE() As SMY_TRIAL_BALANCEDataTable
        Get
            Return Me.tableSMY_TRIAL_BALANCE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReportBLPL() As ReportBLPLDataTable
        Get
            Return Me.tableReportBLPL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SMY_INVPAYDETAIL() As SMY_INVPAYDETAILDataTable
        Get
            Return Me.tableSMY_INVPAYDETAIL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvoiceWithTax() As InvoiceWithTaxDataTable
        Get
            Return Me.tableInvoiceWithTax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property STKTAKELIST() As STKTAKELISTDataTable
        Get
            Return Me.tableSTKTAKELIST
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
        Dim cln As CSAccReporting = CType(MyBase.Clone,CSAccReporting)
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
            If (Not (ds.Tables("ReportBLBudget")) Is Nothing) Then
                MyBase.Tables.Add(New ReportBLBudgetDataTable(ds.Tables("ReportBLBudget")))
            End If
            If (Not (ds.Tables("TRN_APINV")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_APINVDataTable(ds.Tables("TRN_APINV")))
            End If
            If (Not (ds.Tables("MST_VENDOR")) Is Nothing) Then
                MyBase.Tables.Add(New MST_VENDORDataTable(ds.Tables("MST_VENDOR")))
            End If
            If (Not (ds.Tables("SMY_CUSTAGE")) Is Nothing) Then
                MyBase.Tables.Add(New SMY_CUSTAGEDataTable(ds.Tables("SMY_CUSTAGE")))
            End If
            If (Not (ds.Tables("MST_CUSTOMER")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CUSTOMERDataTable(ds.Tables("MST_CUSTOMER")))
            End If
            If (Not (ds.Tables("MST_COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_COMPANYDataTable(ds.Tables("MST_COMPANY")))
            End If
            If (Not (ds.Tables("SMY_STATEMENT")) Is Nothing) Then
                MyBase.Tables.Add(New SMY_STATEMENTDataTable(ds.Tables("SMY_STATEMENT")))
            End If
            If (Not (ds.Tables("SMY_TRIAL_BALANCE")) Is Nothing) Then
                MyBase.Tables.Add(New SMY_TRIAL_BALANCEDataTable(ds.Tables("SMY_TRIAL_BALANCE")))
            End If
            If (Not (ds.Tables("ReportBLPL")) Is Nothing) Then
                MyBase.Tables.Add(New ReportBLPLDataTable(ds.Tables("ReportBLPL")))
            End If
            If (Not (ds.Tables("SMY_INVPAYDETAIL")) Is Nothing) Then
                MyBase.Tables.Add(New SMY_INVPAYDETAILDataTable(ds.Tables("SMY_INVPAYDETAIL")))
            End If
            If (Not (ds.Tables("InvoiceWithTax")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceWithTaxDataTable(ds.Tables("InvoiceWithTax")))
            End If
            If (Not (ds.Tables("STKTAKELIST")) Is Nothing) Then
                MyBase.Tables.Add(New STKTAKELISTDataTable(ds.Tables("STKTAKELIST")))
            End If
            If (Not (ds.Tables("MST_WAREHOUSE")) Is Nothing) Then
                MyBase.Tables.Add(New MST_WAREHOUSEDataTable(ds.Tables("MST_WAREHOUSE")))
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
        stream.Position = CType(0,Long)
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableReportBLBudget = CType(MyBase.Tables("ReportBLBudget"),ReportBLBudgetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReportBLBudget) Is Nothing) Then
                Me.tableReportBLBudget.InitVars
            End If
        End If
        Me.tableTRN_APINV = CType(MyBase.Tables("TRN_APINV"),TRN_APINVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_APINV) Is Nothing) Then
                Me.tableTRN_APINV.InitVars
            End If
        End If
        Me.tableMST_VENDOR = CType(MyBase.Tables("MST_VENDOR"),MST_VENDORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_VENDOR) Is Nothing) Then
                Me.tableMST_VENDOR.InitVars
            End If
        End If
        Me.tableSMY_CUSTAGE = CType(MyBase.Tables("SMY_CUSTAGE"),SMY_CUSTAGEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMY_CUSTAGE) Is Nothing) Then
                Me.tableSMY_CUSTAGE.InitVars
            End If
        End If
        Me.tableMST_CUSTOMER = CType(MyBase.Tables("MST_CUSTOMER"),MST_CUSTOMERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_CUSTOMER) Is Nothing) Then
                Me.tableMST_CUSTOMER.InitVars
            End If
        End If
        Me.tableMST_COMPANY = CType(MyBase.Tables("MST_COMPANY"),MST_COMPANYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_COMPANY) Is Nothing) Then
                Me.tableMST_COMPANY.InitVars
            End If
        End If
        Me.tableSMY_STATEMENT = CType(MyBase.Tables("SMY_STATEMENT"),SMY_STATEMENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMY_STATEMENT) Is Nothing) Then
                Me.tableSMY_STATEMENT.InitVars
            End If
        End If
        Me.tableSMY_TRIAL_BALANCE = CType(MyBase.Tables("SMY_TRIAL_BALANCE"),SMY_TRIAL_BALANCEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMY_TRIAL_BALANCE) Is Nothing) Then
                Me.tableSMY_TRIAL_BALANCE.InitVars
            End If
        End If
        Me.tableReportBLPL = CType(MyBase.Tables("ReportBLPL"),ReportBLPLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReportBLPL) Is Nothing) Then
                Me.tableReportBLPL.InitVars
            End If
        End If
        Me.tableSMY_INVPAYDETAIL = CType(MyBase.Tables("SMY_INVPAYDETAIL"),SMY_INVPAYDETAILDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMY_INVPAYDETAIL) Is Nothing) Then
                Me.tableSMY_INVPAYDETAIL.InitVars
            End If
        End If
        Me.tableInvoiceWithTax = CType(MyBase.Tables("InvoiceWithTax"),InvoiceWithTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceWithTax) Is Nothing) Then
                Me.tableInvoiceWithTax.InitVars
            End If
        End If
        Me.tableSTKTAKELIST = CType(MyBase.Tables("STKTAKELIST"),STKTAKELISTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSTKTAKELIST) Is Nothing) Then
                Me.tableSTKTAKELIST.InitVars
            End If
        End If
        Me.tableMST_WAREHOUSE = CType(MyBase.Tables("MST_WAREHOUSE"),MST_WAREHOUSEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_WAREHOUSE) Is Nothing) Then
                Me.tableMST_WAREHOUSE.InitVars
            End If
        End If
        Me.relationFK_TRN_ARINV_MST_CUSTOMER = Me.Relations("FK_TRN_ARINV_MST_CUSTOMER")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CSAccReporting"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CSAccReporting.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableReportBLBudget = New ReportBLBudgetDataTable()
        MyBase.Tables.Add(Me.tableReportBLBudget)
        Me.tableTRN_APINV = New TRN_APINVDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_APINV)
        Me.tableMST_VENDOR = New MST_VENDORDataTable()
        MyBase.Tables.Add(Me.tableMST_VENDOR)
        Me.tableSMY_CUSTAGE = New SMY_CUSTAGEDataTable(false)
        MyBase.Tables.Add(Me.tableSMY_CUSTAGE)
        Me.tableMST_CUSTOMER = New MST_CUSTOMERDataTable()
        MyBase.Tables.Add(Me.tableMST_CUSTOMER)
        Me.tableMST_COMPANY = New MST_COMPANYDataTable()
        MyBase.Tables.Add(Me.tableMST_COMPANY)
        Me.tableSMY_STATEMENT = New SMY_STATEMENTDataTable(false)
        MyBase.Tables.Add(Me.tableSMY_STATEMENT)
        Me.tableSMY_TRIAL_BALANCE = New SMY_TRIAL_BALANCEDataTable(false)
        MyBase.Tables.Add(Me.tableSMY_TRIAL_BALANCE)
        Me.tableReportBLPL = New ReportBLPLDataTable(false)
        MyBase.Tables.Add(Me.tableReportBLPL)
        Me.tableSMY_INVPAYDETAIL = New SMY_INVPAYDETAILDataTable()
        MyBase.Tables.Add(Me.tableSMY_INVPAYDETAIL)
        Me.tableInvoiceWithTax = New InvoiceWithTaxDataTable(false)
        MyBase.Tables.Add(Me.tableInvoiceWithTax)
        Me.tableSTKTAKELIST = New STKTAKELISTDataTable()
        MyBase.Tables.Add(Me.tableSTKTAKELIST)
        Me.tableMST_WAREHOUSE = New MST_WAREHOUSEDataTable()
        MyBase.Tables.Add(Me.tableMST_WAREHOUSE)
        Me.relationFK_TRN_ARINV_MST_CUSTOMER = New Global.System.Data.DataRelation("FK_TRN_ARINV_MST_CUSTOMER", New Global.System.Data.DataColumn() {Me.tableMST_CUSTOMER.CUSTOMER_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableSMY_STATEMENT.CUSTOMER_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_ARINV_MST_CUSTOMER)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReportBLBudget() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_APINV() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_VENDOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSMY_CUSTAGE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_CUSTOMER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_COMPANY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSMY_STATEMENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSMY_TRIAL_BALANCE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReportBLPL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSMY_INVPAYDETAIL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInvoiceWithTax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSTKTAKELIST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_WAREHOUSE() As Boolean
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
        Dim ds As CSAccReporting = New CSAccReporting()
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
        Me.TRN_APINV.OWAMTColumn.Expression = "INVAMT - PAIDAMT"
        Me.SMY_CUSTAGE.DOMESTIC_AMTColumn.Expression = "(INVAMT * CURR_RATE) - (DISCAMT * CURR_RATE)"
        Me.SMY_CUSTAGE.DOMESTIC_PAIDColumn.Expression = "IsNull(PAIDAMT,0) * CURR_RATE"
        Me.SMY_CUSTAGE.DOMESTIC_OWColumn.Expression = "DOMESTIC_AMT - DOMESTIC_PAID"
        Me.SMY_CUSTAGE.OW_030Column.Expression = "IIF(AGE<=30, DOMESTIC_OW, 0)"
        Me.SMY_CUSTAGE.OW_060Column.Expression = "IIF(AGE > 30 AND AGE <=60, DOMESTIC_OW, 0)"
        Me.SMY_CUSTAGE.OW_090Column.Expression = "IIF(AGE > 60 AND AGE <=90, DOMESTIC_OW, 0)"
        Me.SMY_CUSTAGE.OW_120Column.Expression = "IIF(AGE >90 AND AGE <=120, DOMESTIC_OW, 0)"
        Me.SMY_CUSTAGE.OW_ABVColumn.Expression = "IIF(AGE > 120, DOMESTIC_OW, 0)"
        Me.SMY_STATEMENT.CUSTOMER_NAMEColumn.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).CUSTOMER_NAME"
        Me.SMY_STATEMENT.CUST_ADDR1Column.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).ADDR1"
        Me.SMY_STATEMENT.CUST_ADDR2Column.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).ADDR2"
        Me.SMY_STATEMENT.CUST_ADDR3Column.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).ADDR3"
        Me.SMY_STATEMENT.CUST_ADDR4Column.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).ADDR4"
        Me.SMY_STATEMENT.CUST_PHONEColumn.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).PHONE"
        Me.SMY_STATEMENT.CUST_FAXColumn.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).FAX"
        Me.SMY_STATEMENT.DOMESTIC_AMTColumn.Expression = "INVAMT * CURR_RATE"
        Me.SMY_STATEMENT.DOMESTIC_PAIDColumn.Expression = "ISNULL(PAIDAMT,0) * CURR_RATE"
        Me.SMY_STATEMENT.DOMESTIC_OWColumn.Expression = "DOMESTIC_AMT - DOMESTIC_PAID"
        Me.SMY_TRIAL_BALANCE.DEBIT_AMTColumn.Expression = "IIF(ACC_AMT>=0,ACC_AMT,0)"
        Me.SMY_TRIAL_BALANCE.CREDIT_AMTColumn.Expression = "IIF(ACC_AMT<0,ACC_AMT* -1,0)"
        Me.ReportBLPL.CMPYTOTALColumn.Expression = "TOTALAMT-LTOTALAMT"
        Me.ReportBLPL.CMPMTOTALColumn.Expression = "MTH_TOTALAMT-LMTH_TOTALAMT"
        Me.InvoiceWithTax.DOMESTIC_AMTColumn.Expression = "INVAMT * CURR_RATE"
        Me.InvoiceWithTax.DOMESTIC_TAX1Column.Expression = "TAX_AMT1"
        Me.InvoiceWithTax.DOMESTIC_TAX2Column.Expression = "TAX_AMT2"
    End Sub
    
End Class
