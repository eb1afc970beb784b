Option Strict Off
Option Explicit On

Partial Public Class CSMasterDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MST_SALESMANDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSALES_CODE As Global.System.Data.DataColumn
        
        Private columnLAST_NAME As Global.System.Data.DataColumn
        
        Private columnFIRST_NAME As Global.System.Data.DataColumn
        
        Private columnJOBTITLE As Global.System.Data.DataColumn
        
        Private columnHANDPHONE1 As Global.System.Data.DataColumn
        
        Private columnHANDPHONE2 As Global.System.Data.DataColumn
        
        Private columnHOMEPHONE As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnSALES_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "MST_SALESMAN"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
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
        Public ReadOnly Property SALES_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LAST_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRST_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JOBTITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOBTITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HANDPHONE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHANDPHONE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HANDPHONE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHANDPHONE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HOMEPHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHOMEPHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SALES_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_NAME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_SALESMANRow
            Get
                Return CType(Me.Rows(index),MST_SALESMANRow)
            End Get
        End Property
        
        Public Event MST_SALESMANRowChanging As MST_SALESMANRowChangeEventHandler
        
        Public Event MST_SALESMANRowChanged As MST_SALESMANRowChangeEventHandler
        
        Public Event MST_SALESMANRowDeleting As MST_SALESMANRowChangeEventHandler
        
        Public Event MST_SALESMANRowDeleted As MST_SALESMANRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_SALESMANRow(ByVal row As MST_SALESMANRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_SALESMANRow(ByVal SALES_CODE As String, ByVal LAST_NAME As String, ByVal FIRST_NAME As String, ByVal JOBTITLE As String, ByVal HANDPHONE1 As String, ByVal HANDPHONE2 As String, ByVal HOMEPHONE As String, ByVal EMAIL As String, ByVal SALES_NAME As String) As MST_SALESMANRow
            Dim rowMST_SALESMANRow As MST_SALESMANRow = CType(Me.NewRow,MST_SALESMANRow)
            Dim columnValuesArray() As Object = New Object() {SALES_CODE, LAST_NAME, FIRST_NAME, JOBTITLE, HANDPHONE1, HANDPHONE2, HOMEPHONE, EMAIL, SALES_NAME}
            rowMST_SALESMANRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_SALESMANRow)
            Return rowMST_SALESMANRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySALES_CODE(ByVal SALES_CODE As String) As MST_SALESMANRow
            Return CType(Me.Rows.Find(New Object() {SALES_CODE}),MST_SALESMANRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_SALESMANDataTable = CType(MyBase.Clone,MST_SALESMANDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_SALESMANDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSALES_CODE = MyBase.Columns("SALES_CODE")
            Me.columnLAST_NAME = MyBase.Columns("LAST_NAME")
            Me.columnFIRST_NAME = MyBase.Columns("FIRST_NAME")
            Me.columnJOBTITLE = MyBase.Columns("JOBTITLE")
            Me.columnHANDPHONE1 = MyBase.Columns("HANDPHONE1")
            Me.columnHANDPHONE2 = MyBase.Columns("HANDPHONE2")
            Me.columnHOMEPHONE = MyBase.Columns("HOMEPHONE")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnSALES_NAME = MyBase.Columns("SALES_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSALES_CODE = New Global.System.Data.DataColumn("SALES_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_CODE)
            Me.columnLAST_NAME = New Global.System.Data.DataColumn("LAST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_NAME)
            Me.columnFIRST_NAME = New Global.System.Data.DataColumn("FIRST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_NAME)
            Me.columnJOBTITLE = New Global.System.Data.DataColumn("JOBTITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOBTITLE)
            Me.columnHANDPHONE1 = New Global.System.Data.DataColumn("HANDPHONE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHANDPHONE1)
            Me.columnHANDPHONE2 = New Global.System.Data.DataColumn("HANDPHONE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHANDPHONE2)
            Me.columnHOMEPHONE = New Global.System.Data.DataColumn("HOMEPHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHOMEPHONE)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnSALES_NAME = New Global.System.Data.DataColumn("SALES_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_NAME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSALES_CODE}, true))
            Me.columnSALES_CODE.AllowDBNull = false
            Me.columnSALES_CODE.Unique = true
            Me.columnSALES_CODE.MaxLength = 10
            Me.columnLAST_NAME.MaxLength = 50
            Me.columnFIRST_NAME.MaxLength = 50
            Me.columnJOBTITLE.MaxLength = 50
            Me.columnHANDPHONE1.MaxLength = 15
            Me.columnHANDPHONE2.MaxLength = 15
            Me.columnHOMEPHONE.MaxLength = 15
            Me.columnEMAIL.MaxLength = 50
            Me.columnSALES_NAME.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_SALESMANRow() As MST_SALESMANRow
            Return CType(Me.NewRow,MST_SALESMANRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_SALESMANRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_SALESMANRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.SALES_NAMEColumn.Expression = "LAST_NAME + ' '+FIRST_NAME"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_SALESMANRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_SALESMANRowChanged(Me, New MST_SALESMANRowChangeEvent(CType(e.Row,MST_SALESMANRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_SALESMANRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_SALESMANRowChanging(Me, New MST_SALESMANRowChangeEvent(CType(e.Row,MST_SALESMANRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_SALESMANRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_SALESMANRowDeleted(Me, New MST_SALESMANRowChangeEvent(CType(e.Row,MST_SALESMANRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_SALESMANRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_SALESMANRowDeleting(Me, New MST_SALESMANRowChangeEvent(CType(e.Row,MST_SALESMANRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_SALESMANRow(ByVal row As MST_SALESMANRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSMasterDataset = New CSMasterDataset()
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
            attribute2.FixedValue = "MST_SALESMANDataTable"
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
    Public Class MST_CUSTOMERDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCUSTOMER_CODE As Global.System.Data.DataColumn
        
        Private columnCUSTOMER_NAME As Global.System.Data.DataColumn
        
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
        
        Private columnDISCDAY As Global.System.Data.DataColumn
        
        Private columnDISCPTG As Global.System.Data.DataColumn
        
        Private columnDUEDAY As Global.System.Data.DataColumn
        
        Private columnCURR_CODE As Global.System.Data.DataColumn
        
        Private columnIS_COD As Global.System.Data.DataColumn
        
        Private columnCREDIT_LIMIT As Global.System.Data.DataColumn
        
        Private columnTAX_CODE1 As Global.System.Data.DataColumn
        
        Private columnTAX_CODE2 As Global.System.Data.DataColumn
        
        Private columnSALES_CODE As Global.System.Data.DataColumn
        
        Private columnCUSTTYPE_CODE As Global.System.Data.DataColumn
        
        Private columnTAXEXAMPNO1 As Global.System.Data.DataColumn
        
        Private columnTAXEXAMPNO2 As Global.System.Data.DataColumn
        
        Private columnSHIPNAME As Global.System.Data.DataColumn
        
        Private columnSHIPADDR1 As Global.System.Data.DataColumn
        
        Private columnSHIPADDR2 As Global.System.Data.DataColumn
        
        Private columnSHIPADDR3 As Global.System.Data.DataColumn
        
        Private columnSHIPADDR4 As Global.System.Data.DataColumn
        
        Private columnIS_SUSPEND As Global.System.Data.DataColumn
        
        Private columnIS_PRINTSTM As Global.System.Data.DataColumn
        
        Private columnNOTES As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_CUSTOMER"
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
        Public ReadOnly Property CUSTOMER_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_NAME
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IS_CODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIS_COD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREDIT_LIMITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_LIMIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_CODE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_CODE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_CODE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_CODE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SALES_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTTYPE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTTYPE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAXEXAMPNO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAXEXAMPNO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAXEXAMPNO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAXEXAMPNO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIPNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIPADDR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPADDR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIPADDR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPADDR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIPADDR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPADDR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIPADDR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPADDR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IS_SUSPENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIS_SUSPEND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IS_PRINTSTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIS_PRINTSTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTES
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_CUSTOMERRow
            Get
                Return CType(Me.Rows(index),MST_CUSTOMERRow)
            End Get
        End Property
        
        Public Event MST_CUSTOMERRowChanging As MST_CUSTOMERRowChangeEventHandler
        
        Public Event MST_CUSTOMERRowChanged As MST_CUSTOMERRowChangeEventHandler
        
        Public Event MST_CUSTOMERRowDeleting As MST_CUSTOMERRowChangeEventHandler
        
        Public Event MST_CUSTOMERRowDeleted As MST_CUSTOMERRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_CUSTOMERRow(ByVal row As MST_CUSTOMERRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_CUSTOMERRow( _
                    ByVal CUSTOMER_CODE As String,  _
                    ByVal CUSTOMER_NAME As String,  _
                    ByVal REG_CODE As String,  _
                    ByVal ADDR1 As String,  _
                    ByVal ADDR2 As String,  _
                    ByVal ADDR3 As String,  _
                    ByVal ADDR4 As String,  _
                    ByVal PHONE As String,  _
                    ByVal FAX As String,  _
                    ByVal WEBPAGE As String,  _
                    ByVal EMAIL As String,  _
                    ByVal CONTACT1 As String,  _
                    ByVal C1PHONE As String,  _
                    ByVal C1FAX As String,  _
                    ByVal CONTACT2 As String,  _
                    ByVal C2PHONE As String,  _
                    ByVal C2FAX As String,  _
                    ByVal DISCDAY As Integer,  _
                    ByVal DISCPTG As Decimal,  _
                    ByVal DUEDAY As Integer,  _
                    ByVal parentMST_CURRENCYRowByFK_MST_CUSTOMER_MST_CURRENCY As MST_CURRENCYRow,  _
                    ByVal IS_COD As Boolean,  _
                    ByVal CREDIT_LIMIT As Decimal,  _
                    ByVal parentMST_TAXRowByFK_MST_CUSTOMER_MST_TAX1 As MST_TAXRow,  _
                    ByVal parentMST_TAXRowByFK_MST_CUSTOMER_MST_TAX2 As MST_TAXRow,  _
                    ByVal parentMST_SALESMANRowByFK_MST_CUSTOMER_MST_SALESMAN As MST_SALESMANRow,  _
                    ByVal parentMST_CUSTTYPERowByFK_MST_CUSTOMER_MST_CUSTTYPE As MST_CUSTTYPERow,  _
                    ByVal TAXEXAMPNO1 As String,  _
                    ByVal TAXEXAMPNO2 As String,  _
                    ByVal SHIPNAME As String,  _
                    ByVal SHIPADDR1 As String,  _
                    ByVal SHIPADDR2 As String,  _
                    ByVal SHIPADDR3 As String,  _
                    ByVal SHIPADDR4 As String,  _
                    ByVal IS_SUSPEND As Boolean,  _
                    ByVal IS_PRINTSTM As Boolean,  _
                    ByVal NOTES As String) As MST_CUSTOMERRow
            Dim rowMST_CUSTOMERRow As MST_CUSTOMERRow = CType(Me.NewRow,MST_CUSTOMERRow)
            Dim columnValuesArray() As Object = New Object() {CUSTOMER_CODE, CUSTOMER_NAME, REG_CODE, ADDR1, ADDR2, ADDR3, ADDR4, PHONE, FAX, WEBPAGE, EMAIL, CONTACT1, C1PHONE, C1FAX, CONTACT2, C2PHONE, C2FAX, DISCDAY, DISCPTG, DUEDAY, parentMST_CURRENCYRowByFK_MST_CUSTOMER_MST_CURRENCY(0), IS_COD, CREDIT_LIMIT, parentMST_TAXRowByFK_MST_CUSTOMER_MST_TAX1(0), parentMST_TAXRowByFK_MST_CUSTOMER_MST_TAX2(0), parentMST_SALESMANRowByFK_MST_CUSTOMER_MST_SALESMAN(0), parentMST_CUSTTYPERowByFK_MST_CUSTOMER_MST_CUSTTYPE(0), TAXEXAMPNO1, TAXEXAMPNO2, SHIPNAME, SHIPADDR1, SHIPADDR2, SHIPADDR3, SHIPADDR4, IS_SUSPEND, IS_PRINTSTM, NOTES}
            rowMST_CUSTOMERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_CUSTOMERRow)
            Return rowMST_CUSTOMERRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCUSTOMER_CODE(ByVal CUSTOMER_CODE As String) As MST_CUSTOMERRow
            Return CType(Me.Rows.Find(New Object() {CUSTOMER_CODE}),MST_CUSTOMERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_CUSTOMERDataTable = CType(MyBase.Clone,MST_CUSTOMERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_CUSTOMERDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCUSTOMER_CODE = MyBase.Columns("CUSTOMER_CODE")
            Me.columnCUSTOMER_NAME = MyBase.Columns("CUSTOMER_NAME")
            Me.columnREG_CODE = MyBase.Columns("REG_CODE")
            Me.columnADDR1 = MyBase.Columns("ADDR1")
            Me.columnADDR2 = MyBase.Columns("ADDR2")
            Me.columnADDR3 = MyBase.Columns("ADDR3")
            Me.columnADDR4 = MyBase.Columns("ADDR4")
            Me.columnPHONE = MyBase.Columns("PHONE")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnWEBPAGE = MyBase.Columns("WEBPAGE")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnCONTACT1 = MyBase.Columns("CONTACT1")
            Me.columnC1PHONE = MyBase.Columns("C1PHONE")
            Me.columnC1FAX = MyBase.Columns("C1FAX")
            Me.columnCONTACT2 = MyBase.Columns("CONTACT2")
            Me.columnC2PHONE = MyBase.Columns("C2PHONE")
            Me.columnC2FAX = MyBase.Columns("C2FAX")
            Me.columnDISCDAY = MyBase.Columns("DISCDAY")
            Me.columnDISCPTG = MyBase.Columns("DISCPTG")
            Me.columnDUEDAY = MyBase.Columns("DUEDAY")
            Me.columnCURR_CODE = MyBase.Columns("CURR_CODE")
            Me.columnIS_COD = MyBase.Columns("IS_COD")
            Me.columnCREDIT_LIMIT = MyBase.Columns("CREDIT_LIMIT")
            Me.columnTAX_CODE1 = MyBase.Columns("TAX_CODE1")
            Me.columnTAX_CODE2 = MyBase.Columns("TAX_CODE2")
            Me.columnSALES_CODE = MyBase.Columns("SALES_CODE")
            Me.columnCUSTTYPE_CODE = MyBase.Columns("CUSTTYPE_CODE")
            Me.columnTAXEXAMPNO1 = MyBase.Columns("TAXEXAMPNO1")
            Me.columnTAXEXAMPNO2 = MyBase.Columns("TAXEXAMPNO2")
            Me.columnSHIPNAME = MyBase.Columns("SHIPNAME")
            Me.columnSHIPADDR1 = MyBase.Columns("SHIPADDR1")
            Me.columnSHIPADDR2 = MyBase.Columns("SHIPADDR2")
            Me.columnSHIPADDR3 = MyBase.Columns("SHIPADDR3")
            Me.columnSHIPADDR4 = MyBase.Columns("SHIPADDR4")
            Me.columnIS_SUSPEND = MyBase.Columns("IS_SUSPEND")
            Me.columnIS_PRINTSTM = MyBase.Columns("IS_PRINTSTM")
            Me.columnNOTES = MyBase.Columns("NOTES")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCUSTOMER_CODE = New Global.System.Data.DataColumn("CUSTOMER_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_CODE)
            Me.columnCUSTOMER_NAME = New Global.System.Data.DataColumn("CUSTOMER_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_NAME)
            Me.columnREG_CODE = New Global.System.Data.DataColumn("REG_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_CODE)
            Me.columnADDR1 = New Global.System.Data.DataColumn("ADDR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR1)
            Me.columnADDR2 = New Global.System.Data.DataColumn("ADDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR2)
            Me.columnADDR3 = New Global.System.Data.DataColumn("ADDR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR3)
            Me.columnADDR4 = New Global.System.Data.DataColumn("ADDR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR4)
            Me.columnPHONE = New Global.System.Data.DataColumn("PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnWEBPAGE = New Global.System.Data.DataColumn("WEBPAGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEBPAGE)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnCONTACT1 = New Global.System.Data.DataColumn("CONTACT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT1)
            Me.columnC1PHONE = New Global.System.Data.DataColumn("C1PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC1PHONE)
            Me.columnC1FAX = New Global.System.Data.DataColumn("C1FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC1FAX)
            Me.columnCONTACT2 = New Global.System.Data.DataColumn("CONTACT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT2)
            Me.columnC2PHONE = New Global.System.Data.DataColumn("C2PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC2PHONE)
            Me.columnC2FAX = New Global.System.Data.DataColumn("C2FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC2FAX)
            Me.columnDISCDAY = New Global.System.Data.DataColumn("DISCDAY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCDAY)
            Me.columnDISCPTG = New Global.System.Data.DataColumn("DISCPTG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCPTG)
            Me.columnDUEDAY = New Global.System.Data.DataColumn("DUEDAY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUEDAY)
            Me.columnCURR_CODE = New Global.System.Data.DataColumn("CURR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_CODE)
            Me.columnIS_COD = New Global.System.Data.DataColumn("IS_COD", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_COD)
            Me.columnCREDIT_LIMIT = New Global.System.Data.DataColumn("CREDIT_LIMIT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_LIMIT)
            Me.columnTAX_CODE1 = New Global.System.Data.DataColumn("TAX_CODE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE1)
            Me.columnTAX_CODE2 = New Global.System.Data.DataColumn("TAX_CODE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE2)
            Me.columnSALES_CODE = New Global.System.Data.DataColumn("SALES_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_CODE)
            Me.columnCUSTTYPE_CODE = New Global.System.Data.DataColumn("CUSTTYPE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTTYPE_CODE)
            Me.columnTAXEXAMPNO1 = New Global.System.Data.DataColumn("TAXEXAMPNO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXEXAMPNO1)
            Me.columnTAXEXAMPNO2 = New Global.System.Data.DataColumn("TAXEXAMPNO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXEXAMPNO2)
            Me.columnSHIPNAME = New Global.System.Data.DataColumn("SHIPNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPNAME)
            Me.columnSHIPADDR1 = New Global.System.Data.DataColumn("SHIPADDR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPADDR1)
            Me.columnSHIPADDR2 = New Global.System.Data.DataColumn("SHIPADDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPADDR2)
            Me.columnSHIPADDR3 = New Global.System.Data.DataColumn("SHIPADDR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPADDR3)
            Me.columnSHIPADDR4 = New Global.System.Data.DataColumn("SHIPADDR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPADDR4)
            Me.columnIS_SUSPEND = New Global.System.Data.DataColumn("IS_SUSPEND", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_SUSPEND)
            Me.columnIS_PRINTSTM = New Global.System.Data.DataColumn("IS_PRINTSTM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_PRINTSTM)
            Me.columnNOTES = New Global.System.Data.DataColumn("NOTES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTES)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCUSTOMER_CODE}, true))
            Me.columnCUSTOMER_CODE.AllowDBNull = false
            Me.columnCUSTOMER_CODE.Unique = true
            Me.columnCUSTOMER_CODE.MaxLength = 10
            Me.columnCUSTOMER_NAME.AllowDBNull = false
            Me.columnCUSTOMER_NAME.MaxLength = 50
            Me.columnREG_CODE.MaxLength = 15
            Me.columnADDR1.MaxLength = 50
            Me.columnADDR2.MaxLength = 50
            Me.columnADDR3.MaxLength = 50
            Me.columnADDR4.MaxLength = 50
            Me.columnPHONE.MaxLength = 15
            Me.columnFAX.MaxLength = 15
            Me.columnWEBPAGE.MaxLength = 50
            Me.columnEMAIL.MaxLength = 50
            Me.columnCONTACT1.MaxLength = 50
            Me.columnC1PHONE.MaxLength = 15
            Me.columnC1FAX.MaxLength = 15
            Me.columnCONTACT2.MaxLength = 50
            Me.columnC2PHONE.MaxLength = 15
            Me.columnC2FAX.MaxLength = 15
            Me.columnDISCDAY.AllowDBNull = false
            Me.columnDISCDAY.DefaultValue = CType(0,Integer)
            Me.columnDISCPTG.AllowDBNull = false
            Me.columnDISCPTG.DefaultValue = CType(0D,Decimal)
            Me.columnDUEDAY.AllowDBNull = false
            Me.columnDUEDAY.DefaultValue = CType(0,Integer)
            Me.columnCURR_CODE.AllowDBNull = false
            Me.columnCURR_CODE.MaxLength = 10
            Me.columnIS_COD.AllowDBNull = false
            Me.columnCREDIT_LIMIT.AllowDBNull = false
            Me.columnTAX_CODE1.MaxLength = 10
            Me.columnTAX_CODE2.MaxLength = 10
            Me.columnSALES_CODE.MaxLength = 10
            Me.columnCUSTTYPE_CODE.MaxLength = 10
            Me.columnTAXEXAMPNO1.MaxLength = 15
            Me.columnTAXEXAMPNO2.MaxLength = 15
            Me.columnSHIPNAME.MaxLength = 50
            Me.columnSHIPADDR1.MaxLength = 50
            Me.columnSHIPADDR2.MaxLength = 50
            Me.columnSHIPADDR3.MaxLength = 50
            Me.columnSHIPADDR4.MaxLength = 50
            Me.columnIS_SUSPEND.AllowDBNull = false
            Me.columnIS_PRINTSTM.AllowDBNull = false
            Me.columnNOTES.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_CUSTOMERRow() As MST_CUSTOMERRow
            Return CType(Me.NewRow,MST_CUSTOMERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_CUSTOMERRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_CUSTOMERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_CUSTOMERRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_CUSTOMERRowChanged(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_CUSTOMERRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_CUSTOMERRowChanging(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_CUSTOMERRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_CUSTOMERRowDeleted(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_CUSTOMERRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_CUSTOMERRowDeleting(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_CUSTOMERRow(ByVal row As MST_CUSTOMERRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSMasterDataset = New CSMasterDataset()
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
            attribute2.FixedValue = "MST_CUSTOMERDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
