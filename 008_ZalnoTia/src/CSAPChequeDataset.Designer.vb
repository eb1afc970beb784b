'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CSAPChequeDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CSAPChequeDataset
    Inherits Global.System.Data.DataSet
    
    Private tableMST_BANK As MST_BANKDataTable
    
    Private tableMST_CURRENCY As MST_CURRENCYDataTable
    
    Private tableTRN_APINV As TRN_APINVDataTable
    
    Private tableTRN_CHEQUE As TRN_CHEQUEDataTable
    
    Private tableTRN_CHEQUED As TRN_CHEQUEDDataTable
    
    Private tableMST_VENDOR As MST_VENDORDataTable
    
    Private tableMST_COMPANY As MST_COMPANYDataTable
    
    Private relationFK_TRN_APINV_MST_CURRENCY As Global.System.Data.DataRelation
    
    Private relationFK_TRN_CHEQUED_APCHEQUENO As Global.System.Data.DataRelation
    
    Private relationFK_TRN_APINV_MST_VENDOR As Global.System.Data.DataRelation
    
    Private relationFK_MST_VENDOR_MST_CURRENCY As Global.System.Data.DataRelation
    
    Private relationTRN_CHEQUE_MST_BANK As Global.System.Data.DataRelation
    
    Private relationFK_MST_COMPANY_MST_CURRENCY As Global.System.Data.DataRelation
    
    Private relationFK_TRN_CHEQUED_TRN_APINV As Global.System.Data.DataRelation
    
    Private relationTRN_CHEQUE_MST_VENDOR As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("MST_CURRENCY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CURRENCYDataTable(ds.Tables("MST_CURRENCY")))
            End If
            If (Not (ds.Tables("TRN_APINV")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_APINVDataTable(ds.Tables("TRN_APINV")))
            End If
            If (Not (ds.Tables("TRN_CHEQUE")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_CHEQUEDataTable(ds.Tables("TRN_CHEQUE")))
            End If
            If (Not (ds.Tables("TRN_CHEQUED")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_CHEQUEDDataTable(ds.Tables("TRN_CHEQUED")))
            End If
            If (Not (ds.Tables("MST_VENDOR")) Is Nothing) Then
                MyBase.Tables.Add(New MST_VENDORDataTable(ds.Tables("MST_VENDOR")))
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
    Public ReadOnly Property MST_BANK() As MST_BANKDataTable
        Get
            Return Me.tableMST_BANK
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
    Public ReadOnly Property TRN_APINV() As TRN_APINVDataTable
        Get
            Return Me.tableTRN_APINV
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_CHEQUE() As TRN_CHEQUEDataTable
        Get
            Return Me.tableTRN_CHEQUE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRN_CHEQUED() As TRN_CHEQUEDDataTable
        Get
            Return Me.tableTRN_CHEQUED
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
        Dim cln As CSAPChequeDataset = CType(MyBase.Clone,CSAPChequeDataset)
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
            If (Not (ds.Tables("MST_CURRENCY")) Is Nothing) Then
                MyBase.Tables.Add(New MST_CURRENCYDataTable(ds.Tables("MST_CURRENCY")))
            End If
            If (Not (ds.Tables("TRN_APINV")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_APINVDataTable(ds.Tables("TRN_APINV")))
            End If
            If (Not (ds.Tables("TRN_CHEQUE")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_CHEQUEDataTable(ds.Tables("TRN_CHEQUE")))
            End If
            If (Not (ds.Tables("TRN_CHEQUED")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_CHEQUEDDataTable(ds.Tables("TRN_CHEQUED")))
            End If
            If (Not (ds.Tables("MST_VENDOR")) Is Nothing) Then
                MyBase.Tables.Add(New MST_VENDORDataTable(ds.Tables("MST_VENDOR")))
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
        Me.tableMST_BANK = CType(MyBase.Tables("MST_BANK"),MST_BANKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_BANK) Is Nothing) Then
                Me.tableMST_BANK.InitVars
            End If
        End If
        Me.tableMST_CURRENCY = CType(MyBase.Tables("MST_CURRENCY"),MST_CURRENCYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_CURRENCY) Is Nothing) Then
                Me.tableMST_CURRENCY.InitVars
            End If
        End If
        Me.tableTRN_APINV = CType(MyBase.Tables("TRN_APINV"),TRN_APINVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_APINV) Is Nothing) Then
                Me.tableTRN_APINV.InitVars
            End If
        End If
        Me.tableTRN_CHEQUE = CType(MyBase.Tables("TRN_CHEQUE"),TRN_CHEQUEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_CHEQUE) Is Nothing) Then
                Me.tableTRN_CHEQUE.InitVars
            End If
        End If
        Me.tableTRN_CHEQUED = CType(MyBase.Tables("TRN_CHEQUED"),TRN_CHEQUEDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_CHEQUED) Is Nothing) Then
                Me.tableTRN_CHEQUED.InitVars
            End If
        End If
        Me.tableMST_VENDOR = CType(MyBase.Tables("MST_VENDOR"),MST_VENDORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_VENDOR) Is Nothing) Then
                Me.tableMST_VENDOR.InitVars
            End If
        End If
        Me.tableMST_COMPANY = CType(MyBase.Tables("MST_COMPANY"),MST_COMPANYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_COMPANY) Is Nothing) Then
                Me.tableMST_COMPANY.InitVars
            End If
        End If
        Me.relationFK_TRN_APINV_MST_CURRENCY = Me.Relations("FK_TRN_APINV_MST_CURRENCY")
        Me.relationFK_TRN_CHEQUED_APCHEQUENO = Me.Relations("FK_TRN_CHEQUED_APCHEQUENO")
        Me.relationFK_TRN_APINV_MST_VENDOR = Me.Relations("FK_TRN_APINV_MST_VENDOR")
        Me.relationFK_MST_VENDOR_MST_CURRENCY = Me.Relations("FK_MST_VENDOR_MST_CURRENCY")
        Me.relationTRN_CHEQUE_MST_BANK = Me.Relations("TRN_CHEQUE_MST_BANK")
        Me.relationFK_MST_COMPANY_MST_CURRENCY = Me.Relations("FK_MST_COMPANY_MST_CURRENCY")
        Me.relationFK_TRN_CHEQUED_TRN_APINV = Me.Relations("FK_TRN_CHEQUED_TRN_APINV")
        Me.relationTRN_CHEQUE_MST_VENDOR = Me.Relations("TRN_CHEQUE_MST_VENDOR")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CSAPChequeDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CSAPChequeDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMST_BANK = New MST_BANKDataTable()
        MyBase.Tables.Add(Me.tableMST_BANK)
        Me.tableMST_CURRENCY = New MST_CURRENCYDataTable()
        MyBase.Tables.Add(Me.tableMST_CURRENCY)
        Me.tableTRN_APINV = New TRN_APINVDataTable()
        MyBase.Tables.Add(Me.tableTRN_APINV)
        Me.tableTRN_CHEQUE = New TRN_CHEQUEDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_CHEQUE)
        Me.tableTRN_CHEQUED = New TRN_CHEQUEDDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_CHEQUED)
        Me.tableMST_VENDOR = New MST_VENDORDataTable()
        MyBase.Tables.Add(Me.tableMST_VENDOR)
        Me.tableMST_COMPANY = New MST_COMPANYDataTable()
        MyBase.Tables.Add(Me.tableMST_COMPANY)
        Me.relationFK_TRN_APINV_MST_CURRENCY = New Global.System.Data.DataRelation("FK_TRN_APINV_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_APINV.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_APINV_MST_CURRENCY)
        Me.relationFK_TRN_CHEQUED_APCHEQUENO = New Global.System.Data.DataRelation("FK_TRN_CHEQUED_APCHEQUENO", New Global.System.Data.DataColumn() {Me.tableTRN_CHEQUE.APCHEQUENOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_CHEQUED.APCHEQUENOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_CHEQUED_APCHEQUENO)
        Me.relationFK_TRN_APINV_MST_VENDOR = New Global.System.Data.DataRelation("FK_TRN_APINV_MST_VENDOR", New Global.System.Data.DataColumn() {Me.tableMST_VENDOR.VENDOR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_APINV.VENDOR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_APINV_MST_VENDOR)
        Me.relationFK_MST_VENDOR_MST_CURRENCY = New Global.System.Data.DataRelation("FK_MST_VENDOR_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_VENDOR.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_VENDOR_MST_CURRENCY)
        Me.relationTRN_CHEQUE_MST_BANK = New Global.System.Data.DataRelation("TRN_CHEQUE_MST_BANK", New Global.System.Data.DataColumn() {Me.tableMST_BANK.BANKNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_CHEQUE.BANKNOColumn}, false)
        Me.Relations.Add(Me.relationTRN_CHEQUE_MST_BANK)
        Me.relationFK_MST_COMPANY_MST_CURRENCY = New Global.System.Data.DataRelation("FK_MST_COMPANY_MST_CURRENCY", New Global.System.Data.DataColumn() {Me.tableMST_CURRENCY.CURR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_COMPANY.CURR_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_COMPANY_MST_CURRENCY)
        Me.relationFK_TRN_CHEQUED_TRN_APINV = New Global.System.Data.DataRelation("FK_TRN_CHEQUED_TRN_APINV", New Global.System.Data.DataColumn() {Me.tableTRN_APINV.APINVNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_CHEQUED.APINVNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_CHEQUED_TRN_APINV)
        Me.relationTRN_CHEQUE_MST_VENDOR = New Global.System.Data.DataRelation("TRN_CHEQUE_MST_VENDOR", New Global.System.Data.DataColumn() {Me.tableMST_VENDOR.VENDOR_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_CHEQUE.VENDOR_CODEColumn}, false)
        Me.Relations.Add(Me.relationTRN_CHEQUE_MST_VENDOR)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_BANK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_CURRENCY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_APINV() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_CHEQUE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_CHEQUED() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_VENDOR() As Boolean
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
        Dim ds As CSAPChequeDataset = New CSAPChequeDataset()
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
        Me.TRN_CHEQUE.DOMESTIC_TOTALColumn.Expression = "sum(CHILD(FK_TRN_CHEQUED_APCHEQUENO).DOMESTICAMT)"
        Me.TRN_CHEQUE.TOTAL_CHEQUEColumn.Expression = "SUM(CHILD(FK_TRN_CHEQUED_APCHEQUENO).CHEQUEAMT)"
        Me.TRN_CHEQUE.VENDOR_NAMEColumn.Expression = "PARENT(TRN_CHEQUE_MST_VENDOR).VENDOR_NAME"
        Me.TRN_CHEQUED.DOMESTICAMTColumn.Expression = "CHEQUEAMT * (PARENT(FK_TRN_CHEQUED_APCHEQUENO).CURR_RATE)"
        Me.TRN_CHEQUED.DISC_INVAMTColumn.Expression = "IIF(PARENT(FK_TRN_CHEQUED_APCHEQUENO).CHEQUE_DATE <= PARENT(FK_TRN_CHEQUED_TRN_APINV"& _ 
            ").DISCDATE,PARENT(FK_TRN_CHEQUED_TRN_APINV).INVAMT - (PARENT(FK_TRN_CHEQUED_TRN_"& _ 
            "APINV).INVAMT * (PARENT(FK_TRN_CHEQUED_TRN_APINV).DISCRATE/100)),PARENT(FK_TRN_C"& _ 
            "HEQUED_TRN_APINV).INVAMT)"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_BANKRow(ByVal row As MST_BANKRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
