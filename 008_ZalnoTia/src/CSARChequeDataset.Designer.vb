Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CSARChequeDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class CSARChequeDataset
    Inherits Global.System.Data.DataSet
    
    Private tableMST_BANK As MST_BANKDataTable
    
    Private tableMST_COMPANY As MST_COMPANYDataTable
    
    Private tableMST_CURRENCY As MST_CURRENCYDataTable
    
    Private tableMST_CUSTOMER As MST_CUSTOMERDataTable
    
    Private tableTRN_ARCHEQUE As TRN_ARCHEQUEDataTable
    
    Private tableTRN_ARINV As TRN_ARINVDataTable
    
    Private tableTRN_ARCHEQUED As TRN_ARCHEQUEDDataTable
    
    Private relationFK_MST_COMPANY_MST_CURRENCY As Global.System.Data.DataRelation
    
    Private relationFK_MST_CUSTOMER_MST_CURRENCY As Global.System.Data.DataRelation
    
    Private relationFK_TRN_ARCHEQUE_MST_BANKNO As Global.System.Data.DataRelation
    
    Private relationFK_TRN_ARCHEQUE_MST_CURRENCY As Global.System.Data.DataRelation
    
    Private relationFK_TRN_ARCHEQUE_MST_CUSTOMER As Global.System.Data.DataRelation
    
    Private relationFK_TRN_ARCHEQUED_TRN_ARCHEQUE As Global.System.Data.DataRelation
    
    Private relationFK_TRN_ARCHEQUED_TRN_ARINV As Global.System.Data.DataRelation
    
    Private relationFK_TRN_ARINV_MST_CUSTOMER As Global.System.Data.DataRelation
    
    Private relationFK_TRN_ARINV_MST_CURRENCY As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("MST_BANK")) Is Nothing) Then
                MyBase.Tables.Add(New MST_BANKDataTable(ds.Tables("MST_BANK")))
            End If
            If (Not (ds.Tables("MST_COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_COMPANYDataTable(ds.Tables("MST_COMPANY")))
            End If
            If (Not (ds.Tables("MST_CURRENCY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CURRENCYDataTable(ds.Tables("MST_CURRENCY")))
            End If
            If (Not (ds.Tables("MST_CUSTOMER")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CUSTOMERDataTable(ds.Tables("MST_CUSTOMER")))
            End If
            If (Not (ds.Tables("TRN_ARCHEQUE")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_ARCHEQUEDataTable(ds.Tables("TRN_ARCHEQUE")))
            End If
            If (Not (ds.Tables("TRN_ARINV")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_ARINVDataTable(ds.Tables("TRN_ARINV")))
            End If
            If (Not (ds.Tables("TRN_ARCHEQUED")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_ARCHEQUEDDataTable(ds.Tables("TRN_ARCHEQUED")))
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
    Public ReadOnly Property MST_BANK() As MST_BANKDataTable
        Get
            Return Me.tableMST_BANK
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
    Public ReadOnly Property TRN_ARCHEQUE() As TRN_ARCHEQUEDataTable
        Get
            Return Me.tableTRN_ARCHEQUE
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_ARCHEQUED() As TRN_ARCHEQUEDDataTable
        Get
            Return Me.tableTRN_ARCHEQUED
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
        Dim cln As CSARChequeDataset = CType(MyBase.Clone,CSARChequeDataset)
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
            If (Not (ds.Tables("MST_BANK")) Is Nothing) Then
                MyBase.Tables.Add(New MST_BANKDataTable(ds.Tables("MST_BANK")))
            End If
            If (Not (ds.Tables("MST_COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_COMPANYDataTable(ds.Tables("MST_COMPANY")))
            End If
            If (Not (ds.Tables("MST_CURRENCY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CURRENCYDataTable(ds.Tables("MST_CURRENCY")))
            End If
            If (Not (ds.Tables("MST_CUSTOMER")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CUSTOMERDataTable(ds.Tables("MST_CUSTOMER")))
            End If
            If (Not (ds.Tables("TRN_ARCHEQUE")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_ARCHEQUEDataTable(ds.Tables("TRN_ARCHEQUE")))
            End If
            If (Not (ds.Tables("TRN_ARINV")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_ARINVDataTable(ds.Tables("TRN_ARINV")))
            End If
            If (Not (ds.Tables("TRN_ARCHEQUED")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_ARCHEQUEDDataTable(ds.Tables("TRN_ARCHEQUED")))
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
        Me.tableMST_BANK = CType(MyBase.Tables("MST_BANK"),MST_BANKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_BANK) Is Nothing) Then
                Me.tableMST_BANK.InitVars
            End If
        End If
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
        Me.tableMST_CUSTOMER = CType(MyBase.Tables("MST_CUSTOMER"),MST_CUSTOMERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_CUSTOMER) Is Nothing) Then
                Me.tableMST_CUSTOMER.InitVars
            End If
        End If
        Me.tableTRN_ARCHEQUE = CType(MyBase.Tables("TRN_ARCHEQUE"),TRN_ARCHEQUEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_ARCHEQUE) Is Nothing) Then
                Me.tableTRN_ARCHEQUE.InitVars
            End If
        End If
        Me.tableTRN_ARINV = CType(MyBase.Tables("TRN_ARINV"),TRN_ARINVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_ARINV) Is Nothing) Then
                Me.tableTRN_ARINV.InitVars
            End If
        End If
        Me.tableTRN_ARCHEQUED = CType(MyBase.Tables("TRN_ARCHEQUED"),TRN_ARCHEQUEDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_ARCHEQUED) Is Nothing) Then
                Me.tableTRN_ARCHEQUED.InitVars
            End If
        End If
        Me.relationFK_MST_COMPANY_MST_CURRENCY = Me.Relations("FK_MST_COMPANY_MST_CURRENCY")
        Me.relationFK_MST_CUSTOMER_MST_CURRENCY = Me.Relations("FK_MST_CUSTOMER_MST_CURRENCY")
        Me.relationFK_TRN_ARCHEQUE_MST_BANKNO = Me.Relations("FK_TRN_ARCHEQUE_MST_BANKNO")
        Me.relationFK_TRN_ARCHEQUE_MST_CURRENCY = Me.Relations("FK_TRN_ARCHEQUE_MST_CURRENCY")
        Me.relationFK_TRN_ARCHEQUE_MST_CUSTOMER = Me.Relations("FK_TRN_ARCHEQUE_MST_CUSTOMER")
        Me.relationFK_TRN_ARCHEQUED_TRN_ARCHEQUE = Me.Relations("FK_TRN_ARCHEQUED_TRN_ARCHEQUE")
        Me.relationFK_TRN_ARCHEQUED_TRN_ARINV = Me.Relations("FK_TRN_ARCHEQUED_TRN_ARINV")
        Me.relationFK_TRN_ARINV_MST_CUSTOMER = Me.Relations("FK_TRN_ARINV_MST_CUSTOMER")
        Me.relationFK_TRN_ARINV_MST_CURRENCY = Me.Relations("FK_TRN_ARINV_MST_CURRENCY")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CSARChequeDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CSARChequeDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMST_BANK = New MST_BANKDataTable()
        MyBase.Tables.Add(Me.tableMST_BANK)
        Me.tableMST_COMPANY = New MST_COMPANYDataTable()
        MyBase.Tables.Add(Me.tableMST_COMPANY)
        Me.tableMST_CURRENCY = New MST_CURRENCYDataTable()
        MyBase.Tables.Add(Me.tableMST_CURRENCY)
        Me.tableMST_CUSTOMER = New MST_CUSTOMERDataTable()
        MyBase.Tables.Add(Me.tableMST_CUSTOMER)
        Me.tableTRN_ARCHEQUE = New TRN_ARCHEQUEDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_ARCHEQUE)
        Me.tableTRN_ARINV = New TRN_ARINVDataTable()
        MyBase.Tables.Add(Me.tableTRN_ARINV)
        Me.tableTRN_ARCHEQUED = New TRN_ARCHEQUEDDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_ARCHEQUED)
        Me.relationFK_MST_COMPANY_MST_CURRENCY = New Global.System.Data.DataRelation("FK_MST_COMPANY_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_COMPANY.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_COMPANY_MST_CURRENCY)
        Me.relationFK_MST_CUSTOMER_MST_CURRENCY = New Global.System.Data.DataRelation("FK_MST_CUSTOMER_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_CUSTOMER.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_CUSTOMER_MST_CURRENCY)
        Me.relationFK_TRN_ARCHEQUE_MST_BANKNO = New Global.System.Data.DataRelation("FK_TRN_ARCHEQUE_MST_BANKNO", New Global.System.Data.DataColumn() {Me.tableMST_BANK.BANKNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ARCHEQUE.BANKNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_ARCHEQUE_MST_BANKNO)
        Me.relationFK_TRN_ARCHEQUE_MST_CURRENCY = New Global.System.Data.DataRelation("FK_TRN_ARCHEQUE_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ARCHEQUE.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_ARCHEQUE_MST_CURRENCY)
        Me.relationFK_TRN_ARCHEQUE_MST_CUSTOMER = New Global.System.Data.DataRelation("FK_TRN_ARCHEQUE_MST_CUSTOMER", New Global.System.Data.DataColumn() {Me.tableMST_CUSTOMER.CUSTOMER_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ARCHEQUE.CUSTOMER_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_ARCHEQUE_MST_CUSTOMER)
        Me.relationFK_TRN_ARCHEQUED_TRN_ARCHEQUE = New Global.System.Data.DataRelation("FK_TRN_ARCHEQUED_TRN_ARCHEQUE", New Global.System.Data.DataColumn() {Me.tableTRN_ARCHEQUE.ARCHEQUENOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ARCHEQUED.ARCHEQUENOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_ARCHEQUED_TRN_ARCHEQUE)
        Me.relationFK_TRN_ARCHEQUED_TRN_ARINV = New Global.System.Data.DataRelation("FK_TRN_ARCHEQUED_TRN_ARINV", New Global.System.Data.DataColumn() {Me.tableTRN_ARINV.ARINVNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ARCHEQUED.ARINVNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_ARCHEQUED_TRN_ARINV)
        Me.relationFK_TRN_ARINV_MST_CUSTOMER = New Global.System.Data.DataRelation("FK_TRN_ARINV_MST_CUSTOMER", New Global.System.Data.DataColumn() {Me.tableMST_CUSTOMER.CUSTOMER_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ARINV.CUSTOMER_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_ARINV_MST_CUSTOMER)
        Me.relationFK_TRN_ARINV_MST_CURRENCY = New Global.System.Data.DataRelation("FK_TRN_ARINV_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ARINV.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_ARINV_MST_CURRENCY)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_BANK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_COMPANY() As Boolean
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
    Private Function ShouldSerializeTRN_ARCHEQUE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_ARINV() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_ARCHEQUED() As Boolean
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
        Dim ds As CSARChequeDataset = New CSARChequeDataset()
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
        Me.TRN_ARCHEQUE.DOMESTIC_TOTALColumn.Expression = "SUM(CHILD(FK_TRN_ARCHEQUED_TRN_ARCHEQUE).DOMESTICAMT)"
        Me.TRN_ARCHEQUE.TOTAL_CHEQUEColumn.Expression = "SUM(CHILD(FK_TRN_ARCHEQUED_TRN_ARCHEQUE).CHEQUEAMT)"
        Me.TRN_ARCHEQUE.CUSTOMER_NAMEColumn.Expression = "PARENT(FK_TRN_ARCHEQUE_MST_CUSTOMER).CUSTOMER_NAME"
        Me.TRN_ARCHEQUE.CUSTOMER_ADDR1Column.Expression = "PARENT(FK_TRN_ARCHEQUE_MST_CUSTOMER).ADDR1"
        Me.TRN_ARCHEQUE.CUSTOMER_ADDR2Column.Expression = "PARENT(FK_TRN_ARCHEQUE_MST_CUSTOMER).ADDR2"
        Me.TRN_ARCHEQUE.CUSTOMER_ADDR3Column.Expression = "PARENT(FK_TRN_ARCHEQUE_MST_CUSTOMER).ADDR3"
        Me.TRN_ARCHEQUE.CUSTOMER_ADDR4Column.Expression = "PARENT(FK_TRN_ARCHEQUE_MST_CUSTOMER).ADDR4"
        Me.TRN_ARCHEQUED.INVOICENOColumn.Expression = "PARENT(FK_TRN_ARCHEQUED_TRN_ARINV).INVOICENO"
        Me.TRN_ARCHEQUED.INVDESCColumn.Expression = "PARENT(FK_TRN_ARCHEQUED_TRN_ARINV).INVDESC"
        Me.TRN_ARCHEQUED.DOMESTICAMTColumn.Expression = "CHEQUEAMT * (PARENT(FK_TRN_ARCHEQUED_TRN_ARCHEQUE).CURR_RATE)"
        Me.TRN_ARCHEQUED.DISC_INVAMTColumn.Expression = "IIF(PARENT(FK_TRN_ARCHEQUED_TRN_ARCHEQUE).CHEQUE_DATE <= PARENT(FK_TRN_ARCHEQUED_TRN_ARINV" & _
            ").DISCDATE,PARENT(FK_TRN_ARCHEQUED_TRN_ARINV).INVAMT - (PARENT(FK_TRN_ARCHEQUED_TR" & _
            "N_ARINV).INVAMT * (PARENT(FK_TRN_ARCHEQUED_TRN_ARINV).DISCRATE/100)),PARENT(FK_TR" & _
            "N_ARCHEQUED_TRN_ARINV).INVAMT)"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_BANKDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBANKNO As Global.System.Data.DataColumn
        
        Private columnBANK_CODE As Global.System.Data.DataColumn
        
        Private columnBANK_NAME As Global.System.Data.DataColumn
        
        Private columnACC_CODE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_BANK"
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
        Public ReadOnly Property BANKNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANKNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BANK_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BANK_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_CODE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_BANKRow
            Get
                Return CType(Me.Rows(index),MST_BANKRow)
            End Get
        End Property
        
        Public Event MST_BANKRowChanging As MST_BANKRowChangeEventHandler
        
        Public Event MST_BANKRowChanged As MST_BANKRowChangeEventHandler
        
        Public Event MST_BANKRowDeleting As MST_BANKRowChangeEventHandler
        
        Public Event MST_BANKRowDeleted As MST_BANKRowChangeEventHandler
        
    End Class
    
End Class
