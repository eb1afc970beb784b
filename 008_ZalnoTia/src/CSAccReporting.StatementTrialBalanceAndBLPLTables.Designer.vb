Partial Public Class CSAccReporting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SMY_STATEMENTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCUSTOMER_CODE = New Global.System.Data.DataColumn("CUSTOMER_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_CODE)
            Me.columnINVDESC = New Global.System.Data.DataColumn("INVDESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVDESC)
            Me.columnINVOICENO = New Global.System.Data.DataColumn("INVOICENO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICENO)
            Me.columnINVDATE = New Global.System.Data.DataColumn("INVDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVDATE)
            Me.columnINVAMT = New Global.System.Data.DataColumn("INVAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVAMT)
            Me.columnPAIDAMT = New Global.System.Data.DataColumn("PAIDAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDAMT)
            Me.columnCURR_RATE = New Global.System.Data.DataColumn("CURR_RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_RATE)
            Me.columnDUEDATE = New Global.System.Data.DataColumn("DUEDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUEDATE)
            Me.columnCUSTOMER_NAME = New Global.System.Data.DataColumn("CUSTOMER_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_NAME)
            Me.columnCUST_ADDR1 = New Global.System.Data.DataColumn("CUST_ADDR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_ADDR1)
            Me.columnCUST_ADDR2 = New Global.System.Data.DataColumn("CUST_ADDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_ADDR2)
            Me.columnCUST_ADDR3 = New Global.System.Data.DataColumn("CUST_ADDR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_ADDR3)
            Me.columnCUST_ADDR4 = New Global.System.Data.DataColumn("CUST_ADDR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_ADDR4)
            Me.columnCUST_PHONE = New Global.System.Data.DataColumn("CUST_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_PHONE)
            Me.columnCUST_FAX = New Global.System.Data.DataColumn("CUST_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_FAX)
            Me.columnDOMESTIC_AMT = New Global.System.Data.DataColumn("DOMESTIC_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMESTIC_AMT)
            Me.columnDOMESTIC_PAID = New Global.System.Data.DataColumn("DOMESTIC_PAID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMESTIC_PAID)
            Me.columnDOMESTIC_OW = New Global.System.Data.DataColumn("DOMESTIC_OW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMESTIC_OW)
            Me.columnARINVNO = New Global.System.Data.DataColumn("ARINVNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARINVNO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnARINVNO}, true))
            Me.columnCUSTOMER_CODE.AllowDBNull = false
            Me.columnCUSTOMER_CODE.MaxLength = 10
            Me.columnINVDESC.MaxLength = 150
            Me.columnINVOICENO.AllowDBNull = false
            Me.columnINVOICENO.MaxLength = 15
            Me.columnINVDATE.AllowDBNull = false
            Me.columnPAIDAMT.AllowDBNull = false
            Me.columnCURR_RATE.AllowDBNull = false
            Me.columnCUSTOMER_NAME.ReadOnly = true
            Me.columnCUSTOMER_NAME.MaxLength = 50
            Me.columnCUST_ADDR1.ReadOnly = true
            Me.columnCUST_ADDR1.MaxLength = 50
            Me.columnCUST_ADDR2.ReadOnly = true
            Me.columnCUST_ADDR2.MaxLength = 50
            Me.columnCUST_ADDR3.ReadOnly = true
            Me.columnCUST_ADDR3.MaxLength = 50
            Me.columnCUST_ADDR4.ReadOnly = true
            Me.columnCUST_ADDR4.MaxLength = 50
            Me.columnCUST_PHONE.ReadOnly = true
            Me.columnCUST_PHONE.MaxLength = 15
            Me.columnCUST_FAX.ReadOnly = true
            Me.columnCUST_FAX.MaxLength = 15
            Me.columnDOMESTIC_AMT.ReadOnly = true
            Me.columnDOMESTIC_PAID.ReadOnly = true
            Me.columnDOMESTIC_OW.ReadOnly = true
            Me.columnARINVNO.AllowDBNull = false
            Me.columnARINVNO.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSMY_STATEMENTRow() As SMY_STATEMENTRow
            Return CType(Me.NewRow,SMY_STATEMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SMY_STATEMENTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SMY_STATEMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.CUSTOMER_NAMEColumn.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).CUSTOMER_NAME"
            Me.CUST_ADDR1Column.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).ADDR1"
            Me.CUST_ADDR2Column.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).ADDR2"
            Me.CUST_ADDR3Column.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).ADDR3"
            Me.CUST_ADDR4Column.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).ADDR4"
            Me.CUST_PHONEColumn.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).PHONE"
            Me.CUST_FAXColumn.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).FAX"
            Me.DOMESTIC_AMTColumn.Expression = "INVAMT * CURR_RATE"
            Me.DOMESTIC_PAIDColumn.Expression = "ISNULL(PAIDAMT,0) * CURR_RATE"
            Me.DOMESTIC_OWColumn.Expression = "DOMESTIC_AMT - DOMESTIC_PAID"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SMY_STATEMENTRowChanged(Me, New SMY_STATEMENTRowChangeEvent(CType(e.Row,SMY_STATEMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SMY_STATEMENTRowChanging(Me, New SMY_STATEMENTRowChangeEvent(CType(e.Row,SMY_STATEMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SMY_STATEMENTRowDeleted(Me, New SMY_STATEMENTRowChangeEvent(CType(e.Row,SMY_STATEMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SMY_STATEMENTRowDeleting(Me, New SMY_STATEMENTRowChangeEvent(CType(e.Row,SMY_STATEMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSMY_STATEMENTRow(ByVal row As SMY_STATEMENTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSAccReporting = New CSAccReporting()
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
            attribute2.FixedValue = "SMY_STATEMENTDataTable"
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
    Partial Public Class SMY_TRIAL_BALANCEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACC_CODE As Global.System.Data.DataColumn
        
        Private columnACC_NAME As Global.System.Data.DataColumn
        
        Private columnTYPE_NAME As Global.System.Data.DataColumn
        
        Private columnACC_AMT As Global.System.Data.DataColumn
        
        Private columnDEBIT_AMT As Global.System.Data.DataColumn
        
        Private columnCREDIT_AMT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "SMY_TRIAL_BALANCE"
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
        Public ReadOnly Property TYPE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEBIT_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBIT_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREDIT_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_AMT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SMY_TRIAL_BALANCERow
            Get
                Return CType(Me.Rows(index),SMY_TRIAL_BALANCERow)
            End Get
        End Property
        
        Public Event SMY_TRIAL_BALANCERowChanging As SMY_TRIAL_BALANCERowChangeEventHandler
        
        Public Event SMY_TRIAL_BALANCERowChanged As SMY_TRIAL_BALANCERowChangeEventHandler
        
        Public Event SMY_TRIAL_BALANCERowDeleting As SMY_TRIAL_BALANCERowChangeEventHandler
        
        Public Event SMY_TRIAL_BALANCERowDeleted As SMY_TRIAL_BALANCERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSMY_TRIAL_BALANCERow(ByVal row As SMY_TRIAL_BALANCERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSMY_TRIAL_BALANCERow(ByVal ACC_CODE As String, ByVal ACC_NAME As String, ByVal TYPE_NAME As String, ByVal ACC_AMT As Decimal, ByVal DEBIT_AMT As Decimal, ByVal CREDIT_AMT As Decimal) As SMY_TRIAL_BALANCERow
            Dim rowSMY_TRIAL_BALANCERow As SMY_TRIAL_BALANCERow = CType(Me.NewRow,SMY_TRIAL_BALANCERow)
            rowSMY_TRIAL_BALANCERow.ItemArray = New Object() {ACC_CODE, ACC_NAME, TYPE_NAME, ACC_AMT, DEBIT_AMT, CREDIT_AMT}
            Me.Rows.Add(rowSMY_TRIAL_BALANCERow)
            Return rowSMY_TRIAL_BALANCERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SMY_TRIAL_BALANCEDataTable = CType(MyBase.Clone,SMY_TRIAL_BALANCEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SMY_TRIAL_BALANCEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACC_CODE = MyBase.Columns("ACC_CODE")
            Me.columnACC_NAME = MyBase.Columns("ACC_NAME")
            Me.columnTYPE_NAME = MyBase.Columns("TYPE_NAME")
            Me.columnACC_AMT = MyBase.Columns("ACC_AMT")
            Me.columnDEBIT_AMT = MyBase.Columns("DEBIT_AMT")
            Me.columnCREDIT_AMT = MyBase.Columns("CREDIT_AMT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACC_CODE = New Global.System.Data.DataColumn("ACC_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_CODE)
            Me.columnACC_NAME = New Global.System.Data.DataColumn("ACC_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_NAME)
            Me.columnTYPE_NAME = New Global.System.Data.DataColumn("TYPE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_NAME)
            Me.columnACC_AMT = New Global.System.Data.DataColumn("ACC_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_AMT)
            Me.columnDEBIT_AMT = New Global.System.Data.DataColumn("DEBIT_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEBIT_AMT)
            Me.columnCREDIT_AMT = New Global.System.Data.DataColumn("CREDIT_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_AMT)
            Me.columnACC_CODE.AllowDBNull = false
            Me.columnACC_CODE.MaxLength = 10
            Me.columnACC_NAME.MaxLength = 75
            Me.columnTYPE_NAME.MaxLength = 20
            Me.columnACC_AMT.ReadOnly = true
            Me.columnDEBIT_AMT.ReadOnly = true
            Me.columnCREDIT_AMT.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSMY_TRIAL_BALANCERow() As SMY_TRIAL_BALANCERow
            Return CType(Me.NewRow,SMY_TRIAL_BALANCERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SMY_TRIAL_BALANCERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SMY_TRIAL_BALANCERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.DEBIT_AMTColumn.Expression = "IIF(ACC_AMT>=0,ACC_AMT,0)"
            Me.CREDIT_AMTColumn.Expression = "IIF(ACC_AMT<0,ACC_AMT* -1,0)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SMY_TRIAL_BALANCERowChanged(Me, New SMY_TRIAL_BALANCERowChangeEvent(CType(e.Row,SMY_TRIAL_BALANCERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SMY_TRIAL_BALANCERowChanging(Me, New SMY_TRIAL_BALANCERowChangeEvent(CType(e.Row,SMY_TRIAL_BALANCERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SMY_TRIAL_BALANCERowDeleted(Me, New SMY_TRIAL_BALANCERowChangeEvent(CType(e.Row,SMY_TRIAL_BALANCERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SMY_TRIAL_BALANCERowDeleting(Me, New SMY_TRIAL_BALANCERowChangeEvent(CType(e.Row,SMY_TRIAL_BALANCERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSMY_TRIAL_BALANCERow(ByVal row As SMY_TRIAL_BALANCERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSAccReporting = New CSAccReporting()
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
            attribute2.FixedValue = "SMY_TRIAL_BALANCEDataTable"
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
    Partial Public Class ReportBLPLDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRPTTYPE_CODE As Global.System.Data.DataColumn
        
        Private columnPRINTDESC As Global.System.Data.DataColumn
        
        Private columnMTH_TOTALAMT As Global.System.Data.DataColumn
        
        Private columnMTH_BUDGETAMT As Global.System.Data.DataColumn
        
        Private columnMTH_VARAMT As Global.System.Data.DataColumn
        
        Private columnTOTALAMT As Global.System.Data.DataColumn
        
        Private columnBUDGETAMT As Global.System.Data.DataColumn
        
        Private columnVARAMT As Global.System.Data.DataColumn
        
        Private columnLMTH_TOTALAMT As Global.System.Data.DataColumn
        
        Private columnLMTH_BUDGETAMT As Global.System.Data.DataColumn
        
        Private columnLMTH_VARAMT As Global.System.Data.DataColumn
        
        Private columnLTOTALAMT As Global.System.Data.DataColumn
        
        Private columnLBUDGETAMT As Global.System.Data.DataColumn
        
        Private columnLVARAMT As Global.System.Data.DataColumn
        
        Private columnCMPYTOTAL As Global.System.Data.DataColumn
        
        Private columnCMPMTOTAL As Global.System.Data.DataColumn
        
        Private columnSORTORDER As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        Public Event ReportBLPLRowChanging As ReportBLPLRowChangeEventHandler
        
        Public Event ReportBLPLRowChanged As ReportBLPLRowChangeEventHandler
        
        Public Event ReportBLPLRowDeleting As ReportBLPLRowChangeEventHandler
        
        Public Event ReportBLPLRowDeleted As ReportBLPLRowChangeEventHandler
        
    End Class
    
End Class
