'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CSReconDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CSReconDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableMST_ACCOUNT As MST_ACCOUNTDataTable
    
    Private tableMST_BANK As MST_BANKDataTable
    
    Private tableTRN_ACCHISTORY As TRN_ACCHISTORYDataTable
    
    Private tableTRN_ACCPERIOD As TRN_ACCPERIODDataTable
    
    Private tableTRN_RECON As TRN_RECONDataTable
    
    Private relationFK_MST_BANK_ACC_CODE As Global.System.Data.DataRelation
    
    Private relationFK_TRN_ACCPERIOD_ACC_CODE As Global.System.Data.DataRelation
    
    Private relationFK_TRN_RECON_MST_BANK As Global.System.Data.DataRelation
    
    Private relationMST_BANK_TRN_ACCHISTORY As Global.System.Data.DataRelation
    
    Private relationMST_ACCOUNT_TRN_ACCHISTORY As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("MST_BANK")) Is Nothing) Then
                MyBase.Tables.Add(New MST_BANKDataTable(ds.Tables("MST_BANK")))
            End If
            If (Not (ds.Tables("TRN_ACCHISTORY")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_ACCHISTORYDataTable(ds.Tables("TRN_ACCHISTORY")))
            End If
            If (Not (ds.Tables("TRN_ACCPERIOD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_ACCPERIODDataTable(ds.Tables("TRN_ACCPERIOD")))
            End If
            If (Not (ds.Tables("TRN_RECON")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_RECONDataTable(ds.Tables("TRN_RECON")))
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property MST_ACCOUNT() As MST_ACCOUNTDataTable
        Get
            Return Me.tableMST_ACCOUNT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property MST_BANK() As MST_BANKDataTable
        Get
            Return Me.tableMST_BANK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TRN_ACCHISTORY() As TRN_ACCHISTORYDataTable
        Get
            Return Me.tableTRN_ACCHISTORY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TRN_ACCPERIOD() As TRN_ACCPERIODDataTable
        Get
            Return Me.tableTRN_ACCPERIOD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TRN_RECON() As TRN_RECONDataTable
        Get
            Return Me.tableTRN_RECON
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
        Dim cln As CSReconDataSet = CType(MyBase.Clone,CSReconDataSet)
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
            If (Not (ds.Tables("MST_BANK")) Is Nothing) Then
                MyBase.Tables.Add(New MST_BANKDataTable(ds.Tables("MST_BANK")))
            End If
            If (Not (ds.Tables("TRN_ACCHISTORY")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_ACCHISTORYDataTable(ds.Tables("TRN_ACCHISTORY")))
            End If
            If (Not (ds.Tables("TRN_ACCPERIOD")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_ACCPERIODDataTable(ds.Tables("TRN_ACCPERIOD")))
            End If
            If (Not (ds.Tables("TRN_RECON")) Is Nothing) Then
                MyBase.Tables.Add(New TRN_RECONDataTable(ds.Tables("TRN_RECON")))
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
        Me.tableMST_BANK = CType(MyBase.Tables("MST_BANK"),MST_BANKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMST_BANK) Is Nothing) Then
                Me.tableMST_BANK.InitVars
            End If
        End If
        Me.tableTRN_ACCHISTORY = CType(MyBase.Tables("TRN_ACCHISTORY"),TRN_ACCHISTORYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_ACCHISTORY) Is Nothing) Then
                Me.tableTRN_ACCHISTORY.InitVars
            End If
        End If
        Me.tableTRN_ACCPERIOD = CType(MyBase.Tables("TRN_ACCPERIOD"),TRN_ACCPERIODDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_ACCPERIOD) Is Nothing) Then
                Me.tableTRN_ACCPERIOD.InitVars
            End If
        End If
        Me.tableTRN_RECON = CType(MyBase.Tables("TRN_RECON"),TRN_RECONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRN_RECON) Is Nothing) Then
                Me.tableTRN_RECON.InitVars
            End If
        End If
        Me.relationFK_MST_BANK_ACC_CODE = Me.Relations("FK_MST_BANK_ACC_CODE")
        Me.relationFK_TRN_ACCPERIOD_ACC_CODE = Me.Relations("FK_TRN_ACCPERIOD_ACC_CODE")
        Me.relationFK_TRN_RECON_MST_BANK = Me.Relations("FK_TRN_RECON_MST_BANK")
        Me.relationMST_BANK_TRN_ACCHISTORY = Me.Relations("MST_BANK_TRN_ACCHISTORY")
        Me.relationMST_ACCOUNT_TRN_ACCHISTORY = Me.Relations("MST_ACCOUNT_TRN_ACCHISTORY")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CSReconDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CSReconDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMST_ACCOUNT = New MST_ACCOUNTDataTable()
        MyBase.Tables.Add(Me.tableMST_ACCOUNT)
        Me.tableMST_BANK = New MST_BANKDataTable(false)
        MyBase.Tables.Add(Me.tableMST_BANK)
        Me.tableTRN_ACCHISTORY = New TRN_ACCHISTORYDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_ACCHISTORY)
        Me.tableTRN_ACCPERIOD = New TRN_ACCPERIODDataTable()
        MyBase.Tables.Add(Me.tableTRN_ACCPERIOD)
        Me.tableTRN_RECON = New TRN_RECONDataTable(false)
        MyBase.Tables.Add(Me.tableTRN_RECON)
        Me.relationFK_MST_BANK_ACC_CODE = New Global.System.Data.DataRelation("FK_MST_BANK_ACC_CODE", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMST_BANK.ACC_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_MST_BANK_ACC_CODE)
        Me.relationFK_TRN_ACCPERIOD_ACC_CODE = New Global.System.Data.DataRelation("FK_TRN_ACCPERIOD_ACC_CODE", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ACCPERIOD.ACC_CODEColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_ACCPERIOD_ACC_CODE)
        Me.relationFK_TRN_RECON_MST_BANK = New Global.System.Data.DataRelation("FK_TRN_RECON_MST_BANK", New Global.System.Data.DataColumn() {Me.tableMST_BANK.BANKNOColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_RECON.BANKNOColumn}, false)
        Me.Relations.Add(Me.relationFK_TRN_RECON_MST_BANK)
        Me.relationMST_BANK_TRN_ACCHISTORY = New Global.System.Data.DataRelation("MST_BANK_TRN_ACCHISTORY", New Global.System.Data.DataColumn() {Me.tableMST_BANK.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ACCHISTORY.ACC_CODEColumn}, false)
        Me.Relations.Add(Me.relationMST_BANK_TRN_ACCHISTORY)
        Me.relationMST_ACCOUNT_TRN_ACCHISTORY = New Global.System.Data.DataRelation("MST_ACCOUNT_TRN_ACCHISTORY", New Global.System.Data.DataColumn() {Me.tableMST_ACCOUNT.ACC_CODEColumn}, New Global.System.Data.DataColumn() {Me.tableTRN_ACCHISTORY.ACC_CODEColumn}, false)
        Me.Relations.Add(Me.relationMST_ACCOUNT_TRN_ACCHISTORY)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_ACCOUNT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMST_BANK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_ACCHISTORY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_ACCPERIOD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRN_RECON() As Boolean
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
        Dim ds As CSReconDataSet = New CSReconDataSet()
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
        Me.MST_BANK.TOTAL_AMTColumn.Expression = "SUM(CHILD(MST_BANK_TRN_ACCHISTORY).ACC_AMT)"
        Me.MST_BANK.TOTAL_RECONColumn.Expression = "SUM(CHILD(MST_BANK_TRN_ACCHISTORY).RECON_AMT)"
        Me.TRN_ACCHISTORY.RECON_AMTColumn.Expression = "IIF(RECONCILED=1,ACC_AMT,0)"
        Me.TRN_RECON.TOTAL_AMTColumn.Expression = "PARENT(FK_TRN_RECON_MST_BANK).TOTAL_AMT+OPEN_AMT"
        Me.TRN_RECON.TOTAL_RECONColumn.Expression = "PARENT(FK_TRN_RECON_MST_BANK).TOTAL_RECON+OPEN_AMT"
    End Sub
    
    Public Delegate Sub MST_ACCOUNTRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ACCOUNTRowChangeEvent)
    
    Public Delegate Sub MST_BANKRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_BANKRowChangeEvent)
    
    Public Delegate Sub TRN_ACCHISTORYRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_ACCHISTORYRowChangeEvent)
    
    Public Delegate Sub TRN_ACCPERIODRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_ACCPERIODRowChangeEvent)
    
    Public Delegate Sub TRN_RECONRowChangeEventHandler(ByVal sender As Object, ByVal e As TRN_RECONRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MST_ACCOUNTDataTable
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
            Dim columnValuesArray() As Object = New Object() {ACC_CODE, ACC_NAME, ACC_TYPE, RETAINED_EARNINGS, IS_ACTIVE}
            rowMST_ACCOUNTRow.ItemArray = columnValuesArray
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
            Return New MST_ACCOUNTDataTable()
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
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSReconDataSet = New CSReconDataSet()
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
    Public Class MST_BANKDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBANKNO As Global.System.Data.DataColumn
        
        Private columnBANK_CODE As Global.System.Data.DataColumn
        
        Private columnBANK_NAME As Global.System.Data.DataColumn
        
        Private columnACC_CODE As Global.System.Data.DataColumn
        
        Private columnTOTAL_AMT As Global.System.Data.DataColumn
        
        Private columnTOTAL_RECON As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal withExpressions As Boolean)
            MyBase.New
            Me.TableName = "MST_BANK"
            Me.BeginInit
            Me.InitClass
            If (withExpressions = true) Then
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_RECONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_RECON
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_BANKRow(ByVal BANKNO As Integer, ByVal BANK_CODE As String, ByVal BANK_NAME As String, ByVal parentMST_ACCOUNTRowByFK_MST_BANK_ACC_CODE As MST_ACCOUNTRow, ByVal TOTAL_AMT As Decimal, ByVal TOTAL_RECON As Decimal) As MST_BANKRow
            Dim rowMST_BANKRow As MST_BANKRow = CType(Me.NewRow,MST_BANKRow)
            Dim columnValuesArray() As Object = New Object() {BANKNO, BANK_CODE, BANK_NAME, parentMST_ACCOUNTRowByFK_MST_BANK_ACC_CODE(0), TOTAL_AMT, TOTAL_RECON}
            rowMST_BANKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_BANKRow)
            Return rowMST_BANKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBANKNO(ByVal BANKNO As Integer) As MST_BANKRow
            Return CType(Me.Rows.Find(New Object() {BANKNO}),MST_BANKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_BANKDataTable = CType(MyBase.Clone,MST_BANKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_BANKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBANKNO = MyBase.Columns("BANKNO")
            Me.columnBANK_CODE = MyBase.Columns("BANK_CODE")
            Me.columnBANK_NAME = MyBase.Columns("BANK_NAME")
            Me.columnACC_CODE = MyBase.Columns("ACC_CODE")
            Me.columnTOTAL_AMT = MyBase.Columns("TOTAL_AMT")
            Me.columnTOTAL_RECON = MyBase.Columns("TOTAL_RECON")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBANKNO = New Global.System.Data.DataColumn("BANKNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKNO)
            Me.columnBANK_CODE = New Global.System.Data.DataColumn("BANK_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_CODE)
            Me.columnBANK_NAME = New Global.System.Data.DataColumn("BANK_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_NAME)
            Me.columnACC_CODE = New Global.System.Data.DataColumn("ACC_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_CODE)
            Me.columnTOTAL_AMT = New Global.System.Data.DataColumn("TOTAL_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_AMT)
            Me.columnTOTAL_RECON = New Global.System.Data.DataColumn("TOTAL_RECON", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_RECON)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBANKNO}, true))
            Me.columnBANKNO.AllowDBNull = false
            Me.columnBANKNO.Unique = true
            Me.columnBANK_CODE.AllowDBNull = false
            Me.columnBANK_CODE.MaxLength = 10
            Me.columnBANK_NAME.AllowDBNull = false
            Me.columnBANK_NAME.MaxLength = 50
            Me.columnACC_CODE.AllowDBNull = false
            Me.columnACC_CODE.MaxLength = 10
            Me.columnTOTAL_AMT.ReadOnly = true
            Me.columnTOTAL_RECON.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_BANKRow() As MST_BANKRow
            Return CType(Me.NewRow,MST_BANKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_BANKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_BANKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.TOTAL_AMTColumn.Expression = "SUM(CHILD(MST_BANK_TRN_ACCHISTORY).ACC_AMT)"
            Me.TOTAL_RECONColumn.Expression = "SUM(CHILD(MST_BANK_TRN_ACCHISTORY).RECON_AMT)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_BANKRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_BANKRowChanged(Me, New MST_BANKRowChangeEvent(CType(e.Row,MST_BANKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_BANKRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_BANKRowChanging(Me, New MST_BANKRowChangeEvent(CType(e.Row,MST_BANKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_BANKRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_BANKRowDeleted(Me, New MST_BANKRowChangeEvent(CType(e.Row,MST_BANKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_BANKRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_BANKRowDeleting(Me, New MST_BANKRowChangeEvent(CType(e.Row,MST_BANKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_BANKRow(ByVal row As MST_BANKRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSReconDataSet = New CSReconDataSet()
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
            attribute2.FixedValue = "MST_BANKDataTable"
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
    Public Class TRN_ACCHISTORYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnHISTORYNO As Global.System.Data.DataColumn
        
        Private columnACC_CODE As Global.System.Data.DataColumn
        
        Private columnACC_YEAR As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD As Global.System.Data.DataColumn
        
        Private columnTRANTYPE As Global.System.Data.DataColumn
        
        Private columnTRAN_CODE As Global.System.Data.DataColumn
        
        Private columnTRAN_NO As Global.System.Data.DataColumn
        
        Private columnTRAND_NO As Global.System.Data.DataColumn
        
        Private columnTRAN_DATE As Global.System.Data.DataColumn
        
        Private columnACC_AMT As Global.System.Data.DataColumn
        
        Private columnTRAN_DESC As Global.System.Data.DataColumn
        
        Private columnDEL_AMT As Global.System.Data.DataColumn
        
        Private columnRECONCILED As Global.System.Data.DataColumn
        
        Private columnRECON_AMT As Global.System.Data.DataColumn
        
        Private columnRECONBAL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal withExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_ACCHISTORY"
            Me.BeginInit
            Me.InitClass
            If (withExpressions = true) Then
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
        Public ReadOnly Property HISTORYNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHISTORYNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_YEAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANTYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANTYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAN_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAN_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAN_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAN_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAND_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAND_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAN_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAN_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAN_DESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAN_DESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEL_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEL_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECONCILEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECONCILED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECON_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECON_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECONBALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECONBAL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_ACCHISTORYRow
            Get
                Return CType(Me.Rows(index),TRN_ACCHISTORYRow)
            End Get
        End Property
        
        Public Event TRN_ACCHISTORYRowChanging As TRN_ACCHISTORYRowChangeEventHandler
        
        Public Event TRN_ACCHISTORYRowChanged As TRN_ACCHISTORYRowChangeEventHandler
        
        Public Event TRN_ACCHISTORYRowDeleting As TRN_ACCHISTORYRowChangeEventHandler
        
        Public Event TRN_ACCHISTORYRowDeleted As TRN_ACCHISTORYRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_ACCHISTORYRow(ByVal row As TRN_ACCHISTORYRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_ACCHISTORYRow(ByVal parentMST_BANKRowByMST_BANK_TRN_ACCHISTORY As MST_BANKRow, ByVal ACC_YEAR As Short, ByVal ACC_PERIOD As Byte, ByVal TRANTYPE As String, ByVal TRAN_CODE As String, ByVal TRAN_NO As Integer, ByVal TRAND_NO As Integer, ByVal TRAN_DATE As Date, ByVal ACC_AMT As Decimal, ByVal TRAN_DESC As String, ByVal DEL_AMT As Decimal, ByVal RECONCILED As Boolean, ByVal RECON_AMT As Decimal, ByVal RECONBAL As Decimal) As TRN_ACCHISTORYRow
            Dim rowTRN_ACCHISTORYRow As TRN_ACCHISTORYRow = CType(Me.NewRow,TRN_ACCHISTORYRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentMST_BANKRowByMST_BANK_TRN_ACCHISTORY(3), ACC_YEAR, ACC_PERIOD, TRANTYPE, TRAN_CODE, TRAN_NO, _
                    TRAND_NO, TRAN_DATE, ACC_AMT, TRAN_DESC, DEL_AMT, RECONCILED, RECON_AMT, RECONBAL}
            rowTRN_ACCHISTORYRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_ACCHISTORYRow)
            Return rowTRN_ACCHISTORYRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByHISTORYNO(ByVal HISTORYNO As Long) As TRN_ACCHISTORYRow
            Return CType(Me.Rows.Find(New Object() {HISTORYNO}),TRN_ACCHISTORYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_ACCHISTORYDataTable = CType(MyBase.Clone,TRN_ACCHISTORYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_ACCHISTORYDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHISTORYNO = MyBase.Columns("HISTORYNO")
            Me.columnACC_CODE = MyBase.Columns("ACC_CODE")
            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")
            Me.columnACC_PERIOD = MyBase.Columns("ACC_PERIOD")
            Me.columnTRANTYPE = MyBase.Columns("TRANTYPE")
            Me.columnTRAN_CODE = MyBase.Columns("TRAN_CODE")
            Me.columnTRAN_NO = MyBase.Columns("TRAN_NO")
            Me.columnTRAND_NO = MyBase.Columns("TRAND_NO")
            Me.columnTRAN_DATE = MyBase.Columns("TRAN_DATE")
            Me.columnACC_AMT = MyBase.Columns("ACC_AMT")
            Me.columnTRAN_DESC = MyBase.Columns("TRAN_DESC")
            Me.columnDEL_AMT = MyBase.Columns("DEL_AMT")
            Me.columnRECONCILED = MyBase.Columns("RECONCILED")
            Me.columnRECON_AMT = MyBase.Columns("RECON_AMT")
            Me.columnRECONBAL = MyBase.Columns("RECONBAL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHISTORYNO = New Global.System.Data.DataColumn("HISTORYNO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORYNO)
            Me.columnACC_CODE = New Global.System.Data.DataColumn("ACC_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_CODE)
            Me.columnACC_YEAR = New Global.System.Data.DataColumn("ACC_YEAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_YEAR)
            Me.columnACC_PERIOD = New Global.System.Data.DataColumn("ACC_PERIOD", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD)
            Me.columnTRANTYPE = New Global.System.Data.DataColumn("TRANTYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANTYPE)
            Me.columnTRAN_CODE = New Global.System.Data.DataColumn("TRAN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAN_CODE)
            Me.columnTRAN_NO = New Global.System.Data.DataColumn("TRAN_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAN_NO)
            Me.columnTRAND_NO = New Global.System.Data.DataColumn("TRAND_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAND_NO)
            Me.columnTRAN_DATE = New Global.System.Data.DataColumn("TRAN_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAN_DATE)
            Me.columnACC_AMT = New Global.System.Data.DataColumn("ACC_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_AMT)
            Me.columnTRAN_DESC = New Global.System.Data.DataColumn("TRAN_DESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAN_DESC)
            Me.columnDEL_AMT = New Global.System.Data.DataColumn("DEL_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEL_AMT)
            Me.columnRECONCILED = New Global.System.Data.DataColumn("RECONCILED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECONCILED)
            Me.columnRECON_AMT = New Global.System.Data.DataColumn("RECON_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECON_AMT)
            Me.columnRECONBAL = New Global.System.Data.DataColumn("RECONBAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECONBAL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHISTORYNO}, true))
            Me.columnHISTORYNO.AutoIncrement = true
            Me.columnHISTORYNO.AllowDBNull = false
            Me.columnHISTORYNO.ReadOnly = true
            Me.columnHISTORYNO.Unique = true
            Me.columnACC_CODE.AllowDBNull = false
            Me.columnACC_CODE.MaxLength = 10
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnACC_PERIOD.AllowDBNull = false
            Me.columnTRANTYPE.AllowDBNull = false
            Me.columnTRANTYPE.MaxLength = 10
            Me.columnTRAN_CODE.AllowDBNull = false
            Me.columnTRAN_CODE.MaxLength = 15
            Me.columnTRAN_NO.AllowDBNull = false
            Me.columnTRAND_NO.AllowDBNull = false
            Me.columnTRAN_DATE.AllowDBNull = false
            Me.columnACC_AMT.AllowDBNull = false
            Me.columnTRAN_DESC.MaxLength = 150
            Me.columnDEL_AMT.AllowDBNull = false
            Me.columnRECONCILED.AllowDBNull = false
            Me.columnRECON_AMT.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_ACCHISTORYRow() As TRN_ACCHISTORYRow
            Return CType(Me.NewRow,TRN_ACCHISTORYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_ACCHISTORYRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_ACCHISTORYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.RECON_AMTColumn.Expression = "IIF(RECONCILED=1,ACC_AMT,0)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_ACCHISTORYRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_ACCHISTORYRowChanged(Me, New TRN_ACCHISTORYRowChangeEvent(CType(e.Row,TRN_ACCHISTORYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_ACCHISTORYRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_ACCHISTORYRowChanging(Me, New TRN_ACCHISTORYRowChangeEvent(CType(e.Row,TRN_ACCHISTORYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_ACCHISTORYRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_ACCHISTORYRowDeleted(Me, New TRN_ACCHISTORYRowChangeEvent(CType(e.Row,TRN_ACCHISTORYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_ACCHISTORYRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_ACCHISTORYRowDeleting(Me, New TRN_ACCHISTORYRowChangeEvent(CType(e.Row,TRN_ACCHISTORYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_ACCHISTORYRow(ByVal row As TRN_ACCHISTORYRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSReconDataSet = New CSReconDataSet()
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
            attribute2.FixedValue = "TRN_ACCHISTORYDataTable"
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
    Public Class TRN_ACCPERIODDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACCPERIODNO As Global.System.Data.DataColumn
        
        Private columnACC_YEAR As Global.System.Data.DataColumn
        
        Private columnACC_CODE As Global.System.Data.DataColumn
        
        Private columnACC_OPENING As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD01 As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD02 As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD03 As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD04 As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD05 As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD06 As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD07 As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD08 As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD09 As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD10 As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD11 As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD12 As Global.System.Data.DataColumn
        
        Private columnBDG_OPENING As Global.System.Data.DataColumn
        
        Private columnBDG_PERIOD01 As Global.System.Data.DataColumn
        
        Private columnBDG_PERIOD02 As Global.System.Data.DataColumn
        
        Private columnBDG_PERIOD03 As Global.System.Data.DataColumn
        
        Private columnBDG_PERIOD04 As Global.System.Data.DataColumn
        
        Private columnBDG_PERIOD05 As Global.System.Data.DataColumn
        
        Private columnBDG_PERIOD06 As Global.System.Data.DataColumn
        
        Private columnBDG_PERIOD07 As Global.System.Data.DataColumn
        
        Private columnBDG_PERIOD08 As Global.System.Data.DataColumn
        
        Private columnBDG_PERIOD09 As Global.System.Data.DataColumn
        
        Private columnBDG_PERIOD10 As Global.System.Data.DataColumn
        
        Private columnBDG_PERIOD11 As Global.System.Data.DataColumn
        
        Private columnBDG_PERIOD12 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRN_ACCPERIOD"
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
        Public ReadOnly Property ACCPERIODNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCPERIODNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_YEAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_OPENINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_OPENING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDG_OPENINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDG_OPENING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDG_PERIOD01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDG_PERIOD01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDG_PERIOD02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDG_PERIOD02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDG_PERIOD03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDG_PERIOD03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDG_PERIOD04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDG_PERIOD04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDG_PERIOD05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDG_PERIOD05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDG_PERIOD06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDG_PERIOD06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDG_PERIOD07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDG_PERIOD07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDG_PERIOD08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDG_PERIOD08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDG_PERIOD09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDG_PERIOD09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDG_PERIOD10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDG_PERIOD10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDG_PERIOD11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDG_PERIOD11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDG_PERIOD12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDG_PERIOD12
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_ACCPERIODRow
            Get
                Return CType(Me.Rows(index),TRN_ACCPERIODRow)
            End Get
        End Property
        
        Public Event TRN_ACCPERIODRowChanging As TRN_ACCPERIODRowChangeEventHandler
        
        Public Event TRN_ACCPERIODRowChanged As TRN_ACCPERIODRowChangeEventHandler
        
        Public Event TRN_ACCPERIODRowDeleting As TRN_ACCPERIODRowChangeEventHandler
        
        Public Event TRN_ACCPERIODRowDeleted As TRN_ACCPERIODRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_ACCPERIODRow(ByVal row As TRN_ACCPERIODRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_ACCPERIODRow(ByVal ACC_YEAR As Short, ByVal parentMST_ACCOUNTRowByFK_TRN_ACCPERIOD_ACC_CODE As MST_ACCOUNTRow, ByVal ACC_OPENING As Decimal, ByVal ACC_PERIOD01 As Decimal, ByVal ACC_PERIOD02 As Decimal, ByVal ACC_PERIOD03 As Decimal, ByVal ACC_PERIOD04 As Decimal, ByVal ACC_PERIOD05 As Decimal, ByVal ACC_PERIOD06 As Decimal, ByVal ACC_PERIOD07 As Decimal, ByVal ACC_PERIOD08 As Decimal, ByVal ACC_PERIOD09 As Decimal, ByVal ACC_PERIOD10 As Decimal, ByVal ACC_PERIOD11 As Decimal, ByVal ACC_PERIOD12 As Decimal, ByVal BDG_OPENING As Decimal, ByVal BDG_PERIOD01 As Decimal, ByVal BDG_PERIOD02 As Decimal, ByVal BDG_PERIOD03 As Decimal, ByVal BDG_PERIOD04 As Decimal, ByVal BDG_PERIOD05 As Decimal, ByVal BDG_PERIOD06 As Decimal, ByVal BDG_PERIOD07 As Decimal, ByVal BDG_PERIOD08 As Decimal, ByVal BDG_PERIOD09 As Decimal, ByVal BDG_PERIOD10 As Decimal, ByVal BDG_PERIOD11 As Decimal, ByVal BDG_PERIOD12 As Decimal) As TRN_ACCPERIODRow
            Dim rowTRN_ACCPERIODRow As TRN_ACCPERIODRow = CType(Me.NewRow,TRN_ACCPERIODRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ACC_YEAR, parentMST_ACCOUNTRowByFK_TRN_ACCPERIOD_ACC_CODE(0), ACC_OPENING, ACC_PERIOD01, ACC_PERIOD02, ACC_PERIOD03, _
                    ACC_PERIOD04, ACC_PERIOD05, ACC_PERIOD06, ACC_PERIOD07, ACC_PERIOD08, ACC_PERIOD09, _
                    ACC_PERIOD10, ACC_PERIOD11, ACC_PERIOD12, BDG_OPENING, BDG_PERIOD01, BDG_PERIOD02, _
                    BDG_PERIOD03, BDG_PERIOD04, BDG_PERIOD05, BDG_PERIOD06, BDG_PERIOD07, BDG_PERIOD08, _
                    BDG_PERIOD09, BDG_PERIOD10, BDG_PERIOD11, BDG_PERIOD12}
            rowTRN_ACCPERIODRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_ACCPERIODRow)
            Return rowTRN_ACCPERIODRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByACCPERIODNO(ByVal ACCPERIODNO As Integer) As TRN_ACCPERIODRow
            Return CType(Me.Rows.Find(New Object() {ACCPERIODNO}),TRN_ACCPERIODRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_ACCPERIODDataTable = CType(MyBase.Clone,TRN_ACCPERIODDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_ACCPERIODDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACCPERIODNO = MyBase.Columns("ACCPERIODNO")
            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")
            Me.columnACC_CODE = MyBase.Columns("ACC_CODE")
            Me.columnACC_OPENING = MyBase.Columns("ACC_OPENING")
            Me.columnACC_PERIOD01 = MyBase.Columns("ACC_PERIOD01")
            Me.columnACC_PERIOD02 = MyBase.Columns("ACC_PERIOD02")
            Me.columnACC_PERIOD03 = MyBase.Columns("ACC_PERIOD03")
            Me.columnACC_PERIOD04 = MyBase.Columns("ACC_PERIOD04")
            Me.columnACC_PERIOD05 = MyBase.Columns("ACC_PERIOD05")
            Me.columnACC_PERIOD06 = MyBase.Columns("ACC_PERIOD06")
            Me.columnACC_PERIOD07 = MyBase.Columns("ACC_PERIOD07")
            Me.columnACC_PERIOD08 = MyBase.Columns("ACC_PERIOD08")
            Me.columnACC_PERIOD09 = MyBase.Columns("ACC_PERIOD09")
            Me.columnACC_PERIOD10 = MyBase.Columns("ACC_PERIOD10")
            Me.columnACC_PERIOD11 = MyBase.Columns("ACC_PERIOD11")
            Me.columnACC_PERIOD12 = MyBase.Columns("ACC_PERIOD12")
            Me.columnBDG_OPENING = MyBase.Columns("BDG_OPENING")
            Me.columnBDG_PERIOD01 = MyBase.Columns("BDG_PERIOD01")
            Me.columnBDG_PERIOD02 = MyBase.Columns("BDG_PERIOD02")
            Me.columnBDG_PERIOD03 = MyBase.Columns("BDG_PERIOD03")
            Me.columnBDG_PERIOD04 = MyBase.Columns("BDG_PERIOD04")
            Me.columnBDG_PERIOD05 = MyBase.Columns("BDG_PERIOD05")
            Me.columnBDG_PERIOD06 = MyBase.Columns("BDG_PERIOD06")
            Me.columnBDG_PERIOD07 = MyBase.Columns("BDG_PERIOD07")
            Me.columnBDG_PERIOD08 = MyBase.Columns("BDG_PERIOD08")
            Me.columnBDG_PERIOD09 = MyBase.Columns("BDG_PERIOD09")
            Me.columnBDG_PERIOD10 = MyBase.Columns("BDG_PERIOD10")
            Me.columnBDG_PERIOD11 = MyBase.Columns("BDG_PERIOD11")
            Me.columnBDG_PERIOD12 = MyBase.Columns("BDG_PERIOD12")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACCPERIODNO = New Global.System.Data.DataColumn("ACCPERIODNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCPERIODNO)
            Me.columnACC_YEAR = New Global.System.Data.DataColumn("ACC_YEAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_YEAR)
            Me.columnACC_CODE = New Global.System.Data.DataColumn("ACC_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_CODE)
            Me.columnACC_OPENING = New Global.System.Data.DataColumn("ACC_OPENING", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_OPENING)
            Me.columnACC_PERIOD01 = New Global.System.Data.DataColumn("ACC_PERIOD01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD01)
            Me.columnACC_PERIOD02 = New Global.System.Data.DataColumn("ACC_PERIOD02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD02)
            Me.columnACC_PERIOD03 = New Global.System.Data.DataColumn("ACC_PERIOD03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD03)
            Me.columnACC_PERIOD04 = New Global.System.Data.DataColumn("ACC_PERIOD04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD04)
            Me.columnACC_PERIOD05 = New Global.System.Data.DataColumn("ACC_PERIOD05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD05)
            Me.columnACC_PERIOD06 = New Global.System.Data.DataColumn("ACC_PERIOD06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD06)
            Me.columnACC_PERIOD07 = New Global.System.Data.DataColumn("ACC_PERIOD07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD07)
            Me.columnACC_PERIOD08 = New Global.System.Data.DataColumn("ACC_PERIOD08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD08)
            Me.columnACC_PERIOD09 = New Global.System.Data.DataColumn("ACC_PERIOD09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD09)
            Me.columnACC_PERIOD10 = New Global.System.Data.DataColumn("ACC_PERIOD10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD10)
            Me.columnACC_PERIOD11 = New Global.System.Data.DataColumn("ACC_PERIOD11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD11)
            Me.columnACC_PERIOD12 = New Global.System.Data.DataColumn("ACC_PERIOD12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD12)
            Me.columnBDG_OPENING = New Global.System.Data.DataColumn("BDG_OPENING", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDG_OPENING)
            Me.columnBDG_PERIOD01 = New Global.System.Data.DataColumn("BDG_PERIOD01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDG_PERIOD01)
            Me.columnBDG_PERIOD02 = New Global.System.Data.DataColumn("BDG_PERIOD02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDG_PERIOD02)
            Me.columnBDG_PERIOD03 = New Global.System.Data.DataColumn("BDG_PERIOD03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDG_PERIOD03)
            Me.columnBDG_PERIOD04 = New Global.System.Data.DataColumn("BDG_PERIOD04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDG_PERIOD04)
            Me.columnBDG_PERIOD05 = New Global.System.Data.DataColumn("BDG_PERIOD05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDG_PERIOD05)
            Me.columnBDG_PERIOD06 = New Global.System.Data.DataColumn("BDG_PERIOD06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDG_PERIOD06)
            Me.columnBDG_PERIOD07 = New Global.System.Data.DataColumn("BDG_PERIOD07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDG_PERIOD07)
            Me.columnBDG_PERIOD08 = New Global.System.Data.DataColumn("BDG_PERIOD08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDG_PERIOD08)
            Me.columnBDG_PERIOD09 = New Global.System.Data.DataColumn("BDG_PERIOD09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDG_PERIOD09)
            Me.columnBDG_PERIOD10 = New Global.System.Data.DataColumn("BDG_PERIOD10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDG_PERIOD10)
            Me.columnBDG_PERIOD11 = New Global.System.Data.DataColumn("BDG_PERIOD11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDG_PERIOD11)
            Me.columnBDG_PERIOD12 = New Global.System.Data.DataColumn("BDG_PERIOD12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDG_PERIOD12)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnACCPERIODNO}, true))
            Me.columnACCPERIODNO.AutoIncrement = true
            Me.columnACCPERIODNO.AllowDBNull = false
            Me.columnACCPERIODNO.ReadOnly = true
            Me.columnACCPERIODNO.Unique = true
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnACC_CODE.AllowDBNull = false
            Me.columnACC_CODE.MaxLength = 10
            Me.columnACC_OPENING.AllowDBNull = false
            Me.columnACC_PERIOD01.AllowDBNull = false
            Me.columnACC_PERIOD02.AllowDBNull = false
            Me.columnACC_PERIOD03.AllowDBNull = false
            Me.columnACC_PERIOD04.AllowDBNull = false
            Me.columnACC_PERIOD05.AllowDBNull = false
            Me.columnACC_PERIOD06.AllowDBNull = false
            Me.columnACC_PERIOD07.AllowDBNull = false
            Me.columnACC_PERIOD08.AllowDBNull = false
            Me.columnACC_PERIOD09.AllowDBNull = false
            Me.columnACC_PERIOD10.AllowDBNull = false
            Me.columnACC_PERIOD11.AllowDBNull = false
            Me.columnACC_PERIOD12.AllowDBNull = false
            Me.columnBDG_OPENING.AllowDBNull = false
            Me.columnBDG_PERIOD01.AllowDBNull = false
            Me.columnBDG_PERIOD02.AllowDBNull = false
            Me.columnBDG_PERIOD03.AllowDBNull = false
            Me.columnBDG_PERIOD04.AllowDBNull = false
            Me.columnBDG_PERIOD05.AllowDBNull = false
            Me.columnBDG_PERIOD06.AllowDBNull = false
            Me.columnBDG_PERIOD07.AllowDBNull = false
            Me.columnBDG_PERIOD08.AllowDBNull = false
            Me.columnBDG_PERIOD09.AllowDBNull = false
            Me.columnBDG_PERIOD10.AllowDBNull = false
            Me.columnBDG_PERIOD11.AllowDBNull = false
            Me.columnBDG_PERIOD12.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_ACCPERIODRow() As TRN_ACCPERIODRow
            Return CType(Me.NewRow,TRN_ACCPERIODRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_ACCPERIODRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_ACCPERIODRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_ACCPERIODRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_ACCPERIODRowChanged(Me, New TRN_ACCPERIODRowChangeEvent(CType(e.Row,TRN_ACCPERIODRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_ACCPERIODRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_ACCPERIODRowChanging(Me, New TRN_ACCPERIODRowChangeEvent(CType(e.Row,TRN_ACCPERIODRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_ACCPERIODRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_ACCPERIODRowDeleted(Me, New TRN_ACCPERIODRowChangeEvent(CType(e.Row,TRN_ACCPERIODRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_ACCPERIODRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_ACCPERIODRowDeleting(Me, New TRN_ACCPERIODRowChangeEvent(CType(e.Row,TRN_ACCPERIODRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_ACCPERIODRow(ByVal row As TRN_ACCPERIODRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSReconDataSet = New CSReconDataSet()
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
            attribute2.FixedValue = "TRN_ACCPERIODDataTable"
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
    Public Class TRN_RECONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRECONNO As Global.System.Data.DataColumn
        
        Private columnBANKNO As Global.System.Data.DataColumn
        
        Private columnACC_YEAR As Global.System.Data.DataColumn
        
        Private columnACC_MONTH As Global.System.Data.DataColumn
        
        Private columnOPEN_AMT As Global.System.Data.DataColumn
        
        Private columnCLOSE_AMT As Global.System.Data.DataColumn
        
        Private columnTOTAL_AMT As Global.System.Data.DataColumn
        
        Private columnTOTAL_RECON As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal withExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_RECON"
            Me.BeginInit
            Me.InitClass
            If (withExpressions = true) Then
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
        Public ReadOnly Property RECONNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECONNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BANKNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANKNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_YEAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_MONTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_MONTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OPEN_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPEN_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLOSE_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLOSE_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_RECONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_RECON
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_RECONRow
            Get
                Return CType(Me.Rows(index),TRN_RECONRow)
            End Get
        End Property
        
        Public Event TRN_RECONRowChanging As TRN_RECONRowChangeEventHandler
        
        Public Event TRN_RECONRowChanged As TRN_RECONRowChangeEventHandler
        
        Public Event TRN_RECONRowDeleting As TRN_RECONRowChangeEventHandler
        
        Public Event TRN_RECONRowDeleted As TRN_RECONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_RECONRow(ByVal row As TRN_RECONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_RECONRow(ByVal RECONNO As Integer, ByVal parentMST_BANKRowByFK_TRN_RECON_MST_BANK As MST_BANKRow, ByVal ACC_YEAR As Integer, ByVal ACC_MONTH As Integer, ByVal OPEN_AMT As Decimal, ByVal CLOSE_AMT As Decimal, ByVal TOTAL_AMT As Decimal, ByVal TOTAL_RECON As Decimal) As TRN_RECONRow
            Dim rowTRN_RECONRow As TRN_RECONRow = CType(Me.NewRow,TRN_RECONRow)
            Dim columnValuesArray() As Object = New Object() {RECONNO, parentMST_BANKRowByFK_TRN_RECON_MST_BANK(0), ACC_YEAR, ACC_MONTH, OPEN_AMT, CLOSE_AMT, TOTAL_AMT, TOTAL_RECON}
            rowTRN_RECONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_RECONRow)
            Return rowTRN_RECONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRECONNO(ByVal RECONNO As Integer) As TRN_RECONRow
            Return CType(Me.Rows.Find(New Object() {RECONNO}),TRN_RECONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_RECONDataTable = CType(MyBase.Clone,TRN_RECONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_RECONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRECONNO = MyBase.Columns("RECONNO")
            Me.columnBANKNO = MyBase.Columns("BANKNO")
            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")
            Me.columnACC_MONTH = MyBase.Columns("ACC_MONTH")
            Me.columnOPEN_AMT = MyBase.Columns("OPEN_AMT")
            Me.columnCLOSE_AMT = MyBase.Columns("CLOSE_AMT")
            Me.columnTOTAL_AMT = MyBase.Columns("TOTAL_AMT")
            Me.columnTOTAL_RECON = MyBase.Columns("TOTAL_RECON")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRECONNO = New Global.System.Data.DataColumn("RECONNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECONNO)
            Me.columnBANKNO = New Global.System.Data.DataColumn("BANKNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKNO)
            Me.columnACC_YEAR = New Global.System.Data.DataColumn("ACC_YEAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_YEAR)
            Me.columnACC_MONTH = New Global.System.Data.DataColumn("ACC_MONTH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_MONTH)
            Me.columnOPEN_AMT = New Global.System.Data.DataColumn("OPEN_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPEN_AMT)
            Me.columnCLOSE_AMT = New Global.System.Data.DataColumn("CLOSE_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLOSE_AMT)
            Me.columnTOTAL_AMT = New Global.System.Data.DataColumn("TOTAL_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_AMT)
            Me.columnTOTAL_RECON = New Global.System.Data.DataColumn("TOTAL_RECON", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_RECON)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRECONNO}, true))
            Me.columnRECONNO.AllowDBNull = false
            Me.columnRECONNO.Unique = true
            Me.columnBANKNO.AllowDBNull = false
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnACC_MONTH.AllowDBNull = false
            Me.columnOPEN_AMT.AllowDBNull = false
            Me.columnOPEN_AMT.DefaultValue = Global.System.Decimal.Parse("0", Global.System.Globalization.CultureInfo.InvariantCulture)
            Me.columnCLOSE_AMT.AllowDBNull = false
            Me.columnCLOSE_AMT.DefaultValue = Global.System.Decimal.Parse("0", Global.System.Globalization.CultureInfo.InvariantCulture)
            Me.columnTOTAL_AMT.ReadOnly = true
            Me.columnTOTAL_RECON.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_RECONRow() As TRN_RECONRow
            Return CType(Me.NewRow,TRN_RECONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_RECONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_RECONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.TOTAL_AMTColumn.Expression = "PARENT(FK_TRN_RECON_MST_BANK).TOTAL_AMT+OPEN_AMT"
            Me.TOTAL_RECONColumn.Expression = "PARENT(FK_TRN_RECON_MST_BANK).TOTAL_RECON+OPEN_AMT"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_RECONRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_RECONRowChanged(Me, New TRN_RECONRowChangeEvent(CType(e.Row,TRN_RECONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_RECONRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_RECONRowChanging(Me, New TRN_RECONRowChangeEvent(CType(e.Row,TRN_RECONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_RECONRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_RECONRowDeleted(Me, New TRN_RECONRowChangeEvent(CType(e.Row,TRN_RECONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_RECONRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_RECONRowDeleting(Me, New TRN_RECONRowChangeEvent(CType(e.Row,TRN_RECONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_RECONRow(ByVal row As TRN_RECONRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSReconDataSet = New CSReconDataSet()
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
            attribute2.FixedValue = "TRN_RECONDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ACCOUNTRow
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
        Public Function GetMST_BANKRows() As MST_BANKRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_BANK_ACC_CODE")),MST_BANKRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_ACCPERIODRows() As TRN_ACCPERIODRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_ACCPERIOD_ACC_CODE")),TRN_ACCPERIODRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_ACCHISTORYRows() As TRN_ACCHISTORYRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("MST_ACCOUNT_TRN_ACCHISTORY")),TRN_ACCHISTORYRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_BANKRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_BANK As MST_BANKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_BANK = CType(Me.Table,MST_BANKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKNO() As Integer
            Get
                Return CType(Me(Me.tableMST_BANK.BANKNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_BANK.BANKNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANK_CODE() As String
            Get
                Return CType(Me(Me.tableMST_BANK.BANK_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_BANK.BANK_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANK_NAME() As String
            Get
                Return CType(Me(Me.tableMST_BANK.BANK_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_BANK.BANK_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_CODE() As String
            Get
                Return CType(Me(Me.tableMST_BANK.ACC_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_BANK.ACC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMST_BANK.TOTAL_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_AMT' in table 'MST_BANK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_BANK.TOTAL_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_RECON() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMST_BANK.TOTAL_RECONColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_RECON' in table 'MST_BANK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_BANK.TOTAL_RECONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCOUNTRow() As MST_ACCOUNTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_BANK_ACC_CODE")),MST_ACCOUNTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_BANK_ACC_CODE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_AMTNull() As Boolean
            Return Me.IsNull(Me.tableMST_BANK.TOTAL_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_AMTNull()
            Me(Me.tableMST_BANK.TOTAL_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_RECONNull() As Boolean
            Return Me.IsNull(Me.tableMST_BANK.TOTAL_RECONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_RECONNull()
            Me(Me.tableMST_BANK.TOTAL_RECONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_RECONRows() As TRN_RECONRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_RECON_MST_BANK")),TRN_RECONRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_ACCHISTORYRows() As TRN_ACCHISTORYRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("MST_BANK_TRN_ACCHISTORY")),TRN_ACCHISTORYRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_ACCHISTORYRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_ACCHISTORY As TRN_ACCHISTORYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_ACCHISTORY = CType(Me.Table,TRN_ACCHISTORYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORYNO() As Long
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.HISTORYNOColumn),Long)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.HISTORYNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.ACC_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.ACC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Short
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.ACC_YEARColumn),Short)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.ACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD() As Byte
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.ACC_PERIODColumn),Byte)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.ACC_PERIODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANTYPE() As String
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.TRANTYPEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.TRANTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAN_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.TRAN_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.TRAN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAN_NO() As Integer
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.TRAN_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.TRAN_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAND_NO() As Integer
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.TRAND_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.TRAND_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAN_DATE() As Date
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.TRAN_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.TRAN_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_AMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.ACC_AMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.ACC_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAN_DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ACCHISTORY.TRAN_DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRAN_DESC' in table 'TRN_ACCHISTORY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.TRAN_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEL_AMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.DEL_AMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.DEL_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECONCILED() As Boolean
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.RECONCILEDColumn),Boolean)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.RECONCILEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECON_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ACCHISTORY.RECON_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECON_AMT' in table 'TRN_ACCHISTORY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.RECON_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECONBAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ACCHISTORY.RECONBALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECONBAL' in table 'TRN_ACCHISTORY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.RECONBALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_BANKRow() As MST_BANKRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MST_BANK_TRN_ACCHISTORY")),MST_BANKRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MST_BANK_TRN_ACCHISTORY"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCOUNTRow() As MST_ACCOUNTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MST_ACCOUNT_TRN_ACCHISTORY")),MST_ACCOUNTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MST_ACCOUNT_TRN_ACCHISTORY"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRAN_DESCNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ACCHISTORY.TRAN_DESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRAN_DESCNull()
            Me(Me.tableTRN_ACCHISTORY.TRAN_DESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECON_AMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ACCHISTORY.RECON_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECON_AMTNull()
            Me(Me.tableTRN_ACCHISTORY.RECON_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECONBALNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ACCHISTORY.RECONBALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECONBALNull()
            Me(Me.tableTRN_ACCHISTORY.RECONBALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_ACCPERIODRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_ACCPERIOD As TRN_ACCPERIODDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_ACCPERIOD = CType(Me.Table,TRN_ACCPERIODDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCPERIODNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACCPERIODNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACCPERIODNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Short
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_YEARColumn),Short)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_OPENING() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_OPENINGColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_OPENINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD01() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD01Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD02() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD02Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD03() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD03Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD04() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD04Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD05() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD05Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD06() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD06Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD07() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD07Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD08() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD08Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD09() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD09Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD10() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD10Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD11() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD11Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD12() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD12Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDG_OPENING() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.BDG_OPENINGColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.BDG_OPENINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDG_PERIOD01() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD01Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDG_PERIOD02() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD02Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDG_PERIOD03() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD03Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDG_PERIOD04() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD04Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDG_PERIOD05() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD05Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDG_PERIOD06() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD06Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDG_PERIOD07() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD07Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDG_PERIOD08() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD08Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDG_PERIOD09() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD09Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDG_PERIOD10() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD10Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDG_PERIOD11() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD11Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDG_PERIOD12() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD12Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.BDG_PERIOD12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCOUNTRow() As MST_ACCOUNTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_ACCPERIOD_ACC_CODE")),MST_ACCOUNTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_ACCPERIOD_ACC_CODE"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_RECONRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_RECON As TRN_RECONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_RECON = CType(Me.Table,TRN_RECONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECONNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_RECON.RECONNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_RECON.RECONNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_RECON.BANKNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_RECON.BANKNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Integer
            Get
                Return CType(Me(Me.tableTRN_RECON.ACC_YEARColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_RECON.ACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_MONTH() As Integer
            Get
                Return CType(Me(Me.tableTRN_RECON.ACC_MONTHColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_RECON.ACC_MONTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPEN_AMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_RECON.OPEN_AMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_RECON.OPEN_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLOSE_AMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_RECON.CLOSE_AMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_RECON.CLOSE_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_RECON.TOTAL_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_AMT' in table 'TRN_RECON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_RECON.TOTAL_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_RECON() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_RECON.TOTAL_RECONColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_RECON' in table 'TRN_RECON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_RECON.TOTAL_RECONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_BANKRow() As MST_BANKRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_RECON_MST_BANK")),MST_BANKRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_RECON_MST_BANK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_AMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_RECON.TOTAL_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_AMTNull()
            Me(Me.tableTRN_RECON.TOTAL_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_RECONNull() As Boolean
            Return Me.IsNull(Me.tableTRN_RECON.TOTAL_RECONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_RECONNull()
            Me(Me.tableTRN_RECON.TOTAL_RECONColumn) = Global.System.Convert.DBNull
        End Sub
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
    Public Class MST_BANKRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_BANKRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_BANKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_BANKRow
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
    Public Class TRN_ACCHISTORYRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_ACCHISTORYRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_ACCHISTORYRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_ACCHISTORYRow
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
    Public Class TRN_ACCPERIODRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_ACCPERIODRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_ACCPERIODRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_ACCPERIODRow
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
    Public Class TRN_RECONRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_RECONRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_RECONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_RECONRow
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
