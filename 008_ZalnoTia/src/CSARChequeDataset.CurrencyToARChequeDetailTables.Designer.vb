Option Strict Off
Option Explicit On

Partial Public Class CSARChequeDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_COMPANYDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSARChequeDataset = New CSARChequeDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MST_COMPANYDataTable"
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
    Partial Public Class MST_CURRENCYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCURR_CODE As Global.System.Data.DataColumn
        
        Private columnCURR_NAME As Global.System.Data.DataColumn
        
        Private columnCURR_RATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_CURRENCY"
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
        Public ReadOnly Property CURR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURR_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_RATE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_CURRENCYRow
            Get
                Return CType(Me.Rows(index),MST_CURRENCYRow)
            End Get
        End Property
        
        Public Event MST_CURRENCYRowChanging As MST_CURRENCYRowChangeEventHandler
        
        Public Event MST_CURRENCYRowChanged As MST_CURRENCYRowChangeEventHandler
        
        Public Event MST_CURRENCYRowDeleting As MST_CURRENCYRowChangeEventHandler
        
        Public Event MST_CURRENCYRowDeleted As MST_CURRENCYRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_CURRENCYRow(ByVal row As MST_CURRENCYRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_CURRENCYRow(ByVal CURR_CODE As String, ByVal CURR_NAME As String, ByVal CURR_RATE As Decimal) As MST_CURRENCYRow
            Dim rowMST_CURRENCYRow As MST_CURRENCYRow = CType(Me.NewRow,MST_CURRENCYRow)
            Dim columnValuesArray() As Object = New Object() {CURR_CODE, CURR_NAME, CURR_RATE}
            rowMST_CURRENCYRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_CURRENCYRow)
            Return rowMST_CURRENCYRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCURR_CODE(ByVal CURR_CODE As String) As MST_CURRENCYRow
            Return CType(Me.Rows.Find(New Object() {CURR_CODE}),MST_CURRENCYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_CURRENCYDataTable = CType(MyBase.Clone,MST_CURRENCYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_CURRENCYDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCURR_CODE = MyBase.Columns("CURR_CODE")
            Me.columnCURR_NAME = MyBase.Columns("CURR_NAME")
            Me.columnCURR_RATE = MyBase.Columns("CURR_RATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCURR_CODE = New Global.System.Data.DataColumn("CURR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_CODE)
            Me.columnCURR_NAME = New Global.System.Data.DataColumn("CURR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_NAME)
            Me.columnCURR_RATE = New Global.System.Data.DataColumn("CURR_RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_RATE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCURR_CODE}, true))
            Me.columnCURR_CODE.AllowDBNull = false
            Me.columnCURR_CODE.Unique = true
            Me.columnCURR_CODE.MaxLength = 10
            Me.columnCURR_NAME.MaxLength = 30
            Me.columnCURR_RATE.AllowDBNull = false
            Me.columnCURR_RATE.DefaultValue = CType(1, Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_CURRENCYRow() As MST_CURRENCYRow
            Return CType(Me.NewRow,MST_CURRENCYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_CURRENCYRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_CURRENCYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_CURRENCYRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_CURRENCYRowChanged(Me, New MST_CURRENCYRowChangeEvent(CType(e.Row,MST_CURRENCYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_CURRENCYRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_CURRENCYRowChanging(Me, New MST_CURRENCYRowChangeEvent(CType(e.Row,MST_CURRENCYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_CURRENCYRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_CURRENCYRowDeleted(Me, New MST_CURRENCYRowChangeEvent(CType(e.Row,MST_CURRENCYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_CURRENCYRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_CURRENCYRowDeleting(Me, New MST_CURRENCYRowChangeEvent(CType(e.Row,MST_CURRENCYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_CURRENCYRow(ByVal row As MST_CURRENCYRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSARChequeDataset = New CSARChequeDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MST_CURRENCYDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    Partial Public Class MST_CUSTOMERDataTable
        Inherits Global.System.Data.DataTable
        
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
        Public Sub AddMST_CUSTOMERRow(ByVal row As MST_CUSTOMERRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class TRN_ARCHEQUEDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_ARCHEQUERow(ByVal row As TRN_ARCHEQUERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_ARCHEQUERow( _
                    ByVal ARCHEQUENO As Integer,  _
                    ByVal ARCHEQUE_CODE As String,  _
                    ByVal parentMST_CUSTOMERRowByFK_TRN_ARCHEQUE_MST_CUSTOMER As MST_CUSTOMERRow,  _
                    ByVal parentMST_BANKRowByFK_TRN_ARCHEQUE_MST_BANKNO As MST_BANKRow,  _
                    ByVal CHEQUE_DATE As Date,  _
                    ByVal ACC_YEAR As Integer,  _
                    ByVal ACC_PERIOD As Integer,  _
                    ByVal CHEQUE_AMT As Decimal,  _
                    ByVal RECONCILED As Boolean,  _
                    ByVal parentMST_CURRENCYRowByFK_TRN_ARCHEQUE_MST_CURRENCY As MST_CURRENCYRow,  _
                    ByVal CURR_RATE As Decimal,  _
                    ByVal DOMESTIC_TOTAL As Decimal,  _
                    ByVal TOTAL_CHEQUE As Decimal,  _
                    ByVal CUSTOMER_NAME As String,  _
                    ByVal CUSTOMER_ADDR1 As String,  _
                    ByVal CUSTOMER_ADDR2 As String,  _
                    ByVal CUSTOMER_ADDR3 As String,  _
                    ByVal CUSTOMER_ADDR4 As String) As TRN_ARCHEQUERow
            Dim rowTRN_ARCHEQUERow As TRN_ARCHEQUERow = CType(Me.NewRow,TRN_ARCHEQUERow)
            Dim columnValuesArray() As Object = New Object() {ARCHEQUENO, ARCHEQUE_CODE, parentMST_CUSTOMERRowByFK_TRN_ARCHEQUE_MST_CUSTOMER(0), parentMST_BANKRowByFK_TRN_ARCHEQUE_MST_BANKNO(0), CHEQUE_DATE, ACC_YEAR, ACC_PERIOD, CHEQUE_AMT, RECONCILED, parentMST_CURRENCYRowByFK_TRN_ARCHEQUE_MST_CURRENCY(0), CURR_RATE, DOMESTIC_TOTAL, TOTAL_CHEQUE, CUSTOMER_NAME, CUSTOMER_ADDR1, CUSTOMER_ADDR2, CUSTOMER_ADDR3, CUSTOMER_ADDR4}
            rowTRN_ARCHEQUERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_ARCHEQUERow)
            Return rowTRN_ARCHEQUERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByARCHEQUENO(ByVal ARCHEQUENO As Integer) As TRN_ARCHEQUERow
            Return CType(Me.Rows.Find(New Object() {ARCHEQUENO}),TRN_ARCHEQUERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_ARCHEQUEDataTable = CType(MyBase.Clone,TRN_ARCHEQUEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_ARCHEQUEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnARCHEQUENO = MyBase.Columns("ARCHEQUENO")
            Me.columnARCHEQUE_CODE = MyBase.Columns("ARCHEQUE_CODE")
            Me.columnCUSTOMER_CODE = MyBase.Columns("CUSTOMER_CODE")
            Me.columnBANKNO = MyBase.Columns("BANKNO")
            Me.columnCHEQUE_DATE = MyBase.Columns("CHEQUE_DATE")
            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")
            Me.columnACC_PERIOD = MyBase.Columns("ACC_PERIOD")
            Me.columnCHEQUE_AMT = MyBase.Columns("CHEQUE_AMT")
            Me.columnRECONCILED = MyBase.Columns("RECONCILED")
            Me.columnCURR_CODE = MyBase.Columns("CURR_CODE")
            Me.columnCURR_RATE = MyBase.Columns("CURR_RATE")
            Me.columnDOMESTIC_TOTAL = MyBase.Columns("DOMESTIC_TOTAL")
            Me.columnTOTAL_CHEQUE = MyBase.Columns("TOTAL_CHEQUE")
            Me.columnCUSTOMER_NAME = MyBase.Columns("CUSTOMER_NAME")
            Me.columnCUSTOMER_ADDR1 = MyBase.Columns("CUSTOMER_ADDR1")
            Me.columnCUSTOMER_ADDR2 = MyBase.Columns("CUSTOMER_ADDR2")
            Me.columnCUSTOMER_ADDR3 = MyBase.Columns("CUSTOMER_ADDR3")
            Me.columnCUSTOMER_ADDR4 = MyBase.Columns("CUSTOMER_ADDR4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnARCHEQUENO = New Global.System.Data.DataColumn("ARCHEQUENO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARCHEQUENO)
            Me.columnARCHEQUE_CODE = New Global.System.Data.DataColumn("ARCHEQUE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARCHEQUE_CODE)
            Me.columnCUSTOMER_CODE = New Global.System.Data.DataColumn("CUSTOMER_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_CODE)
            Me.columnBANKNO = New Global.System.Data.DataColumn("BANKNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKNO)
            Me.columnCHEQUE_DATE = New Global.System.Data.DataColumn("CHEQUE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHEQUE_DATE)
            Me.columnACC_YEAR = New Global.System.Data.DataColumn("ACC_YEAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_YEAR)
            Me.columnACC_PERIOD = New Global.System.Data.DataColumn("ACC_PERIOD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD)
            Me.columnCHEQUE_AMT = New Global.System.Data.DataColumn("CHEQUE_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHEQUE_AMT)
            Me.columnRECONCILED = New Global.System.Data.DataColumn("RECONCILED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECONCILED)
            Me.columnCURR_CODE = New Global.System.Data.DataColumn("CURR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_CODE)
            Me.columnCURR_RATE = New Global.System.Data.DataColumn("CURR_RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_RATE)
            Me.columnDOMESTIC_TOTAL = New Global.System.Data.DataColumn("DOMESTIC_TOTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMESTIC_TOTAL)
            Me.columnTOTAL_CHEQUE = New Global.System.Data.DataColumn("TOTAL_CHEQUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_CHEQUE)
            Me.columnCUSTOMER_NAME = New Global.System.Data.DataColumn("CUSTOMER_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_NAME)
            Me.columnCUSTOMER_ADDR1 = New Global.System.Data.DataColumn("CUSTOMER_ADDR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_ADDR1)
            Me.columnCUSTOMER_ADDR2 = New Global.System.Data.DataColumn("CUSTOMER_ADDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_ADDR2)
            Me.columnCUSTOMER_ADDR3 = New Global.System.Data.DataColumn("CUSTOMER_ADDR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_ADDR3)
            Me.columnCUSTOMER_ADDR4 = New Global.System.Data.DataColumn("CUSTOMER_ADDR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_ADDR4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnARCHEQUENO}, true))
            Me.columnARCHEQUENO.AllowDBNull = false
            Me.columnARCHEQUENO.Unique = true
            Me.columnARCHEQUE_CODE.AllowDBNull = false
            Me.columnARCHEQUE_CODE.MaxLength = 15
            Me.columnCUSTOMER_CODE.AllowDBNull = false
            Me.columnCUSTOMER_CODE.MaxLength = 10
            Me.columnBANKNO.AllowDBNull = false
            Me.columnCHEQUE_DATE.AllowDBNull = false
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnACC_PERIOD.AllowDBNull = false
            Me.columnCHEQUE_AMT.AllowDBNull = false
            Me.columnRECONCILED.AllowDBNull = false
            Me.columnCURR_CODE.AllowDBNull = false
            Me.columnCURR_CODE.MaxLength = 10
            Me.columnCURR_RATE.AllowDBNull = false
            Me.columnDOMESTIC_TOTAL.ReadOnly = true
            Me.columnTOTAL_CHEQUE.ReadOnly = true
            Me.columnCUSTOMER_NAME.ReadOnly = true
            Me.columnCUSTOMER_NAME.MaxLength = 50
            Me.columnCUSTOMER_ADDR1.ReadOnly = true
            Me.columnCUSTOMER_ADDR1.MaxLength = 50
            Me.columnCUSTOMER_ADDR2.ReadOnly = true
            Me.columnCUSTOMER_ADDR2.MaxLength = 50
            Me.columnCUSTOMER_ADDR3.ReadOnly = true
            Me.columnCUSTOMER_ADDR3.MaxLength = 50
            Me.columnCUSTOMER_ADDR4.ReadOnly = true
            Me.columnCUSTOMER_ADDR4.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_ARCHEQUERow() As TRN_ARCHEQUERow
            Return CType(Me.NewRow,TRN_ARCHEQUERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_ARCHEQUERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_ARCHEQUERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.DOMESTIC_TOTALColumn.Expression = "SUM(CHILD(FK_TRN_ARCHEQUED_TRN_ARCHEQUE).DOMESTICAMT)"
            Me.TOTAL_CHEQUEColumn.Expression = "SUM(CHILD(FK_TRN_ARCHEQUED_TRN_ARCHEQUE).CHEQUEAMT)"
            Me.CUSTOMER_NAMEColumn.Expression = "PARENT(FK_TRN_ARCHEQUE_MST_CUSTOMER).CUSTOMER_NAME"
            Me.CUSTOMER_ADDR1Column.Expression = "PARENT(FK_TRN_ARCHEQUE_MST_CUSTOMER).ADDR1"
            Me.CUSTOMER_ADDR2Column.Expression = "PARENT(FK_TRN_ARCHEQUE_MST_CUSTOMER).ADDR2"
            Me.CUSTOMER_ADDR3Column.Expression = "PARENT(FK_TRN_ARCHEQUE_MST_CUSTOMER).ADDR3"
            Me.CUSTOMER_ADDR4Column.Expression = "PARENT(FK_TRN_ARCHEQUE_MST_CUSTOMER).ADDR4"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_ARCHEQUERowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_ARCHEQUERowChanged(Me, New TRN_ARCHEQUERowChangeEvent(CType(e.Row,TRN_ARCHEQUERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_ARCHEQUERowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_ARCHEQUERowChanging(Me, New TRN_ARCHEQUERowChangeEvent(CType(e.Row,TRN_ARCHEQUERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_ARCHEQUERowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_ARCHEQUERowDeleted(Me, New TRN_ARCHEQUERowChangeEvent(CType(e.Row,TRN_ARCHEQUERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_ARCHEQUERowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_ARCHEQUERowDeleting(Me, New TRN_ARCHEQUERowChangeEvent(CType(e.Row,TRN_ARCHEQUERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_ARCHEQUERow(ByVal row As TRN_ARCHEQUERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSARChequeDataset = New CSARChequeDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TRN_ARCHEQUEDataTable"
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
    Partial Public Class TRN_ARINVDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnARINVNO As Global.System.Data.DataColumn
        
        Private columnINVOICENO As Global.System.Data.DataColumn
        
        Private columnINVDESC As Global.System.Data.DataColumn
        
        Private columnINVDATE As Global.System.Data.DataColumn
        
        Private columnCUSTOMER_CODE As Global.System.Data.DataColumn
        
        Private columnDUEDATE As Global.System.Data.DataColumn
        
        Private columnDISCDATE As Global.System.Data.DataColumn
        
        Private columnDISCRATE As Global.System.Data.DataColumn
        
        Private columnINVAMT As Global.System.Data.DataColumn
        
        Private columnPAIDAMT As Global.System.Data.DataColumn
        
        Private columnDISCAMT As Global.System.Data.DataColumn
        
        Private columnPONO As Global.System.Data.DataColumn
        
        Private columnACC_YEAR As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD As Global.System.Data.DataColumn
        
        Private columnCURR_CODE As Global.System.Data.DataColumn
        
        Private columnCURR_RATE As Global.System.Data.DataColumn
        
        Private columnPAIDDATE As Global.System.Data.DataColumn
        
        Private columnPAIDACC_YEAR As Global.System.Data.DataColumn
        
        Private columnPAIDACC_PERIOD As Global.System.Data.DataColumn
        
        Private columnPAIDACC_CODE As Global.System.Data.DataColumn
        
        Private columnTAX_CODE1 As Global.System.Data.DataColumn
        
        Private columnTAX_CODE2 As Global.System.Data.DataColumn
        
        Private columnTAX_AMT1 As Global.System.Data.DataColumn
        
        Private columnTAX_AMT2 As Global.System.Data.DataColumn
        
        Private columnTOTAL_AMT As Global.System.Data.DataColumn
        
        Private columnTOTAL_DOMESTIC As Global.System.Data.DataColumn
        
        Private columnTERMS As Global.System.Data.DataColumn
        
        Private columnTAX_NAME1 As Global.System.Data.DataColumn
        
        Private columnTAX_NAME2 As Global.System.Data.DataColumn
        
        Private columnTAX_RATE1 As Global.System.Data.DataColumn
        
        Private columnTAX_RATE2 As Global.System.Data.DataColumn
        
        Private columnDONO As Global.System.Data.DataColumn
        
        Private columnCALC_TAX_AMT1 As Global.System.Data.DataColumn
        
        Private columnIS_CASHBILL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRN_ARINV"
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
        Public ReadOnly Property ARINVNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARINVNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVOICENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVDESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVDESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DUEDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUEDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCRATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCRATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAIDAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIDAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PONOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPONO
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
        Public ReadOnly Property CURR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURR_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAIDDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIDDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAIDACC_YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIDACC_YEAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAIDACC_PERIODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIDACC_PERIOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAIDACC_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIDACC_CODE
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
        Public ReadOnly Property TAX_AMT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_AMT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_AMT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_AMT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_DOMESTICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_DOMESTIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TERMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTERMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_NAME1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_NAME1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_RATE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_RATE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_RATE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_RATE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DONOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDONO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CALC_TAX_AMT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALC_TAX_AMT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IS_CASHBILLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIS_CASHBILL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_ARINVRow
            Get
                Return CType(Me.Rows(index),TRN_ARINVRow)
            End Get
        End Property
        
        Public Event TRN_ARINVRowChanging As TRN_ARINVRowChangeEventHandler
        
        Public Event TRN_ARINVRowChanged As TRN_ARINVRowChangeEventHandler
        
        Public Event TRN_ARINVRowDeleting As TRN_ARINVRowChangeEventHandler
        
        Public Event TRN_ARINVRowDeleted As TRN_ARINVRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_ARINVRow(ByVal row As TRN_ARINVRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_ARINVRow( _
                    ByVal ARINVNO As Integer,  _
                    ByVal INVOICENO As String,  _
                    ByVal INVDESC As String,  _
                    ByVal INVDATE As Date,  _
                    ByVal parentMST_CUSTOMERRowByFK_TRN_ARINV_MST_CUSTOMER As MST_CUSTOMERRow,  _
                    ByVal DUEDATE As Date,  _
                    ByVal DISCDATE As Date,  _
                    ByVal DISCRATE As Decimal,  _
                    ByVal INVAMT As Decimal,  _
                    ByVal PAIDAMT As Decimal,  _
                    ByVal DISCAMT As Decimal,  _
                    ByVal PONO As String,  _
                    ByVal ACC_YEAR As Integer,  _
                    ByVal ACC_PERIOD As Integer,  _
                    ByVal parentMST_CURRENCYRowByFK_TRN_ARINV_MST_CURRENCY As MST_CURRENCYRow,  _
                    ByVal CURR_RATE As Decimal,  _
                    ByVal PAIDDATE As Date,  _
                    ByVal PAIDACC_YEAR As Integer,  _
                    ByVal PAIDACC_PERIOD As Integer,  _
                    ByVal PAIDACC_CODE As String,  _
                    ByVal TAX_CODE1 As String,  _
                    ByVal TAX_CODE2 As String,  _
                    ByVal TAX_AMT1 As Decimal,  _
                    ByVal TAX_AMT2 As Decimal,  _
                    ByVal TOTAL_AMT As Decimal,  _
                    ByVal TOTAL_DOMESTIC As Decimal,  _
                    ByVal TERMS As Integer,  _
                    ByVal TAX_NAME1 As String,  _
                    ByVal TAX_NAME2 As String,  _
                    ByVal TAX_RATE1 As Double,  _
                    ByVal TAX_RATE2 As Double,  _
                    ByVal DONO As Integer,  _
                    ByVal CALC_TAX_AMT1 As Decimal,  _
                    ByVal IS_CASHBILL As Boolean) As TRN_ARINVRow
            Dim rowTRN_ARINVRow As TRN_ARINVRow = CType(Me.NewRow,TRN_ARINVRow)
            Dim columnValuesArray() As Object = New Object() {ARINVNO, INVOICENO, INVDESC, INVDATE, parentMST_CUSTOMERRowByFK_TRN_ARINV_MST_CUSTOMER(0), DUEDATE, DISCDATE, DISCRATE, INVAMT, PAIDAMT, DISCAMT, PONO, ACC_YEAR, ACC_PERIOD, parentMST_CURRENCYRowByFK_TRN_ARINV_MST_CURRENCY(0), CURR_RATE, PAIDDATE, PAIDACC_YEAR, PAIDACC_PERIOD, PAIDACC_CODE, TAX_CODE1, TAX_CODE2, TAX_AMT1, TAX_AMT2, TOTAL_AMT, TOTAL_DOMESTIC, TERMS, TAX_NAME1, TAX_NAME2, TAX_RATE1, TAX_RATE2, DONO, CALC_TAX_AMT1, IS_CASHBILL}
            rowTRN_ARINVRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_ARINVRow)
            Return rowTRN_ARINVRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByARINVNO(ByVal ARINVNO As Integer) As TRN_ARINVRow
            Return CType(Me.Rows.Find(New Object() {ARINVNO}),TRN_ARINVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_ARINVDataTable = CType(MyBase.Clone,TRN_ARINVDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_ARINVDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnARINVNO = MyBase.Columns("ARINVNO")
            Me.columnINVOICENO = MyBase.Columns("INVOICENO")
            Me.columnINVDESC = MyBase.Columns("INVDESC")
            Me.columnINVDATE = MyBase.Columns("INVDATE")
            Me.columnCUSTOMER_CODE = MyBase.Columns("CUSTOMER_CODE")
            Me.columnDUEDATE = MyBase.Columns("DUEDATE")
            Me.columnDISCDATE = MyBase.Columns("DISCDATE")
            Me.columnDISCRATE = MyBase.Columns("DISCRATE")
            Me.columnINVAMT = MyBase.Columns("INVAMT")
            Me.columnPAIDAMT = MyBase.Columns("PAIDAMT")
            Me.columnDISCAMT = MyBase.Columns("DISCAMT")
            Me.columnPONO = MyBase.Columns("PONO")
            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")
            Me.columnACC_PERIOD = MyBase.Columns("ACC_PERIOD")
            Me.columnCURR_CODE = MyBase.Columns("CURR_CODE")
            Me.columnCURR_RATE = MyBase.Columns("CURR_RATE")
            Me.columnPAIDDATE = MyBase.Columns("PAIDDATE")
            Me.columnPAIDACC_YEAR = MyBase.Columns("PAIDACC_YEAR")
            Me.columnPAIDACC_PERIOD = MyBase.Columns("PAIDACC_PERIOD")
            Me.columnPAIDACC_CODE = MyBase.Columns("PAIDACC_CODE")
            Me.columnTAX_CODE1 = MyBase.Columns("TAX_CODE1")
            Me.columnTAX_CODE2 = MyBase.Columns("TAX_CODE2")
            Me.columnTAX_AMT1 = MyBase.Columns("TAX_AMT1")
            Me.columnTAX_AMT2 = MyBase.Columns("TAX_AMT2")
            Me.columnTOTAL_AMT = MyBase.Columns("TOTAL_AMT")
            Me.columnTOTAL_DOMESTIC = MyBase.Columns("TOTAL_DOMESTIC")
            Me.columnTERMS = MyBase.Columns("TERMS")
            Me.columnTAX_NAME1 = MyBase.Columns("TAX_NAME1")
            Me.columnTAX_NAME2 = MyBase.Columns("TAX_NAME2")
            Me.columnTAX_RATE1 = MyBase.Columns("TAX_RATE1")
            Me.columnTAX_RATE2 = MyBase.Columns("TAX_RATE2")
            Me.columnDONO = MyBase.Columns("DONO")
            Me.columnCALC_TAX_AMT1 = MyBase.Columns("CALC_TAX_AMT1")
            Me.columnIS_CASHBILL = MyBase.Columns("IS_CASHBILL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnARINVNO = New Global.System.Data.DataColumn("ARINVNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARINVNO)
            Me.columnINVOICENO = New Global.System.Data.DataColumn("INVOICENO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICENO)
            Me.columnINVDESC = New Global.System.Data.DataColumn("INVDESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVDESC)
            Me.columnINVDATE = New Global.System.Data.DataColumn("INVDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVDATE)
            Me.columnCUSTOMER_CODE = New Global.System.Data.DataColumn("CUSTOMER_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_CODE)
            Me.columnDUEDATE = New Global.System.Data.DataColumn("DUEDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUEDATE)
            Me.columnDISCDATE = New Global.System.Data.DataColumn("DISCDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCDATE)
            Me.columnDISCRATE = New Global.System.Data.DataColumn("DISCRATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCRATE)
            Me.columnINVAMT = New Global.System.Data.DataColumn("INVAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVAMT)
            Me.columnPAIDAMT = New Global.System.Data.DataColumn("PAIDAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDAMT)
            Me.columnDISCAMT = New Global.System.Data.DataColumn("DISCAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCAMT)
            Me.columnPONO = New Global.System.Data.DataColumn("PONO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPONO)
            Me.columnACC_YEAR = New Global.System.Data.DataColumn("ACC_YEAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_YEAR)
            Me.columnACC_PERIOD = New Global.System.Data.DataColumn("ACC_PERIOD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD)
            Me.columnCURR_CODE = New Global.System.Data.DataColumn("CURR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_CODE)
            Me.columnCURR_RATE = New Global.System.Data.DataColumn("CURR_RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_RATE)
            Me.columnPAIDDATE = New Global.System.Data.DataColumn("PAIDDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDDATE)
            Me.columnPAIDACC_YEAR = New Global.System.Data.DataColumn("PAIDACC_YEAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDACC_YEAR)
            Me.columnPAIDACC_PERIOD = New Global.System.Data.DataColumn("PAIDACC_PERIOD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDACC_PERIOD)
            Me.columnPAIDACC_CODE = New Global.System.Data.DataColumn("PAIDACC_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDACC_CODE)
            Me.columnTAX_CODE1 = New Global.System.Data.DataColumn("TAX_CODE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE1)
            Me.columnTAX_CODE2 = New Global.System.Data.DataColumn("TAX_CODE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE2)
            Me.columnTAX_AMT1 = New Global.System.Data.DataColumn("TAX_AMT1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_AMT1)
            Me.columnTAX_AMT2 = New Global.System.Data.DataColumn("TAX_AMT2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_AMT2)
            Me.columnTOTAL_AMT = New Global.System.Data.DataColumn("TOTAL_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_AMT)
            Me.columnTOTAL_DOMESTIC = New Global.System.Data.DataColumn("TOTAL_DOMESTIC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_DOMESTIC)
            Me.columnTERMS = New Global.System.Data.DataColumn("TERMS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTERMS)
            Me.columnTAX_NAME1 = New Global.System.Data.DataColumn("TAX_NAME1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_NAME1)
            Me.columnTAX_NAME2 = New Global.System.Data.DataColumn("TAX_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_NAME2)
            Me.columnTAX_RATE1 = New Global.System.Data.DataColumn("TAX_RATE1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_RATE1)
            Me.columnTAX_RATE2 = New Global.System.Data.DataColumn("TAX_RATE2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_RATE2)
            Me.columnDONO = New Global.System.Data.DataColumn("DONO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDONO)
            Me.columnCALC_TAX_AMT1 = New Global.System.Data.DataColumn("CALC_TAX_AMT1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALC_TAX_AMT1)
            Me.columnIS_CASHBILL = New Global.System.Data.DataColumn("IS_CASHBILL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_CASHBILL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnARINVNO}, true))
            Me.columnARINVNO.AllowDBNull = false
            Me.columnARINVNO.Unique = true
            Me.columnINVOICENO.AllowDBNull = false
            Me.columnINVOICENO.MaxLength = 15
            Me.columnINVDESC.MaxLength = 150
            Me.columnINVDATE.AllowDBNull = false
            Me.columnCUSTOMER_CODE.AllowDBNull = false
            Me.columnCUSTOMER_CODE.MaxLength = 10
            Me.columnINVAMT.AllowDBNull = false
            Me.columnPAIDAMT.AllowDBNull = false
            Me.columnDISCAMT.AllowDBNull = false
            Me.columnPONO.MaxLength = 15
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnACC_PERIOD.AllowDBNull = false
            Me.columnCURR_CODE.AllowDBNull = false
            Me.columnCURR_CODE.MaxLength = 10
            Me.columnCURR_RATE.AllowDBNull = false
            Me.columnPAIDACC_CODE.MaxLength = 10
            Me.columnTAX_CODE1.MaxLength = 10
            Me.columnTAX_CODE2.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_ARINVRow() As TRN_ARINVRow
            Return CType(Me.NewRow,TRN_ARINVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_ARINVRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_ARINVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_ARINVRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_ARINVRowChanged(Me, New TRN_ARINVRowChangeEvent(CType(e.Row,TRN_ARINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_ARINVRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_ARINVRowChanging(Me, New TRN_ARINVRowChangeEvent(CType(e.Row,TRN_ARINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_ARINVRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_ARINVRowDeleted(Me, New TRN_ARINVRowChangeEvent(CType(e.Row,TRN_ARINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_ARINVRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_ARINVRowDeleting(Me, New TRN_ARINVRowChangeEvent(CType(e.Row,TRN_ARINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_ARINVRow(ByVal row As TRN_ARINVRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSARChequeDataset = New CSARChequeDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TRN_ARINVDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    Partial Public Class TRN_ARCHEQUEDDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_ARCHEQUED"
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
        Public ReadOnly Property ARCHEQUEDNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHEQUEDNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARCHEQUENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHEQUENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVOICENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVDESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVDESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARINVNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARINVNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHEQUEAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHEQUEAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOMESTICAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOMESTICAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISC_INVAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_INVAMT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_ARCHEQUEDRow
            Get
                Return CType(Me.Rows(index),TRN_ARCHEQUEDRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_ARCHEQUEDRow(ByVal row As TRN_ARCHEQUEDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_ARCHEQUEDRow( _
                    ByVal ARCHEQUEDNO As Integer,  _
                    ByVal parentTRN_ARCHEQUERowByFK_TRN_ARCHEQUED_TRN_ARCHEQUE As TRN_ARCHEQUERow,  _
                    ByVal INVOICENO As String,  _
                    ByVal INVDESC As String,  _
                    ByVal parentTRN_ARINVRowByFK_TRN_ARCHEQUED_TRN_ARINV As TRN_ARINVRow,  _
                    ByVal CHEQUEAMT As Decimal,  _
                    ByVal DOMESTICAMT As Decimal,  _
                    ByVal DISC_INVAMT As Decimal) As TRN_ARCHEQUEDRow
            Dim rowTRN_ARCHEQUEDRow As TRN_ARCHEQUEDRow = CType(Me.NewRow,TRN_ARCHEQUEDRow)
            Dim columnValuesArray() As Object = New Object() {ARCHEQUEDNO, parentTRN_ARCHEQUERowByFK_TRN_ARCHEQUED_TRN_ARCHEQUE(0), INVOICENO, INVDESC, parentTRN_ARINVRowByFK_TRN_ARCHEQUED_TRN_ARINV(0), CHEQUEAMT, DOMESTICAMT, DISC_INVAMT}
            rowTRN_ARCHEQUEDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_ARCHEQUEDRow)
            Return rowTRN_ARCHEQUEDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByARCHEQUEDNO(ByVal ARCHEQUEDNO As Integer) As TRN_ARCHEQUEDRow
            Return CType(Me.Rows.Find(New Object() {ARCHEQUEDNO}),TRN_ARCHEQUEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_ARCHEQUEDDataTable = CType(MyBase.Clone,TRN_ARCHEQUEDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_ARCHEQUEDDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnARCHEQUEDNO = MyBase.Columns("ARCHEQUEDNO")
            Me.columnARCHEQUENO = MyBase.Columns("ARCHEQUENO")
            Me.columnINVOICENO = MyBase.Columns("INVOICENO")
            Me.columnINVDESC = MyBase.Columns("INVDESC")
            Me.columnARINVNO = MyBase.Columns("ARINVNO")
            Me.columnCHEQUEAMT = MyBase.Columns("CHEQUEAMT")
            Me.columnDOMESTICAMT = MyBase.Columns("DOMESTICAMT")
            Me.columnDISC_INVAMT = MyBase.Columns("DISC_INVAMT")
        End Sub
    End Class
    
End Class
