Option Strict Off
Option Explicit On

Partial Public Class CSAPChequeDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_CHEQUEDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAPCHEQUENO = MyBase.Columns("APCHEQUENO")
            Me.columnAPCHEQUE_CODE = MyBase.Columns("APCHEQUE_CODE")
            Me.columnVENDOR_CODE = MyBase.Columns("VENDOR_CODE")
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
            Me.columnVENDOR_NAME = MyBase.Columns("VENDOR_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAPCHEQUENO = New Global.System.Data.DataColumn("APCHEQUENO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPCHEQUENO)
            Me.columnAPCHEQUE_CODE = New Global.System.Data.DataColumn("APCHEQUE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPCHEQUE_CODE)
            Me.columnVENDOR_CODE = New Global.System.Data.DataColumn("VENDOR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDOR_CODE)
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
            Me.columnRECONCILED = New Global.System.Data.DataColumn("RECONCILED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECONCILED)
            Me.columnCURR_CODE = New Global.System.Data.DataColumn("CURR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_CODE)
            Me.columnCURR_RATE = New Global.System.Data.DataColumn("CURR_RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_RATE)
            Me.columnDOMESTIC_TOTAL = New Global.System.Data.DataColumn("DOMESTIC_TOTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMESTIC_TOTAL)
            Me.columnTOTAL_CHEQUE = New Global.System.Data.DataColumn("TOTAL_CHEQUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_CHEQUE)
            Me.columnVENDOR_NAME = New Global.System.Data.DataColumn("VENDOR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDOR_NAME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAPCHEQUENO}, true))
            Me.columnAPCHEQUENO.AllowDBNull = false
            Me.columnAPCHEQUENO.Unique = true
            Me.columnAPCHEQUE_CODE.AllowDBNull = false
            Me.columnAPCHEQUE_CODE.MaxLength = 15
            Me.columnVENDOR_CODE.AllowDBNull = false
            Me.columnVENDOR_CODE.MaxLength = 10
            Me.columnBANKNO.AllowDBNull = false
            Me.columnCHEQUE_DATE.AllowDBNull = false
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnACC_PERIOD.AllowDBNull = false
            Me.columnCHEQUE_AMT.AllowDBNull = false
            Me.columnRECONCILED.AllowDBNull = false
            Me.columnRECONCILED.MaxLength = 10
            Me.columnCURR_CODE.AllowDBNull = false
            Me.columnCURR_CODE.MaxLength = 10
            Me.columnCURR_RATE.AllowDBNull = false
            Me.columnDOMESTIC_TOTAL.ReadOnly = true
            Me.columnTOTAL_CHEQUE.ReadOnly = true
            Me.columnVENDOR_NAME.ReadOnly = true
            Me.columnVENDOR_NAME.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewTRN_CHEQUERow() As TRN_CHEQUERow
            Return CType(Me.NewRow,TRN_CHEQUERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_CHEQUERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_CHEQUERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitExpressions()
            Me.DOMESTIC_TOTALColumn.Expression = "sum(CHILD(FK_TRN_CHEQUED_APCHEQUENO).DOMESTICAMT)"
            Me.TOTAL_CHEQUEColumn.Expression = "SUM(CHILD(FK_TRN_CHEQUED_APCHEQUENO).CHEQUEAMT)"
            Me.VENDOR_NAMEColumn.Expression = "PARENT(TRN_CHEQUE_MST_VENDOR).VENDOR_NAME"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_CHEQUERowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_CHEQUERowChanged(Me, New TRN_CHEQUERowChangeEvent(CType(e.Row,TRN_CHEQUERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_CHEQUERowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_CHEQUERowChanging(Me, New TRN_CHEQUERowChangeEvent(CType(e.Row,TRN_CHEQUERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_CHEQUERowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_CHEQUERowDeleted(Me, New TRN_CHEQUERowChangeEvent(CType(e.Row,TRN_CHEQUERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_CHEQUERowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_CHEQUERowDeleting(Me, New TRN_CHEQUERowChangeEvent(CType(e.Row,TRN_CHEQUERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemoveTRN_CHEQUERow(ByVal row As TRN_CHEQUERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSAPChequeDataset = New CSAPChequeDataset()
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
            attribute2.FixedValue = "TRN_CHEQUEDataTable"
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
    Partial Public Class TRN_CHEQUEDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAPCHEQUEDNO As Global.System.Data.DataColumn
        
        Private columnAPCHEQUENO As Global.System.Data.DataColumn
        
        Private columnAPINVNO As Global.System.Data.DataColumn
        
        Private columnCHEQUEAMT As Global.System.Data.DataColumn
        
        Private columnDOMESTICAMT As Global.System.Data.DataColumn
        
        Private columnDISC_INVAMT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub New(ByVal withExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_CHEQUED"
            Me.BeginInit
            Me.InitClass
            If withExpressions Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property APCHEQUEDNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPCHEQUEDNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property APCHEQUENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPCHEQUENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property APINVNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPINVNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property CHEQUEAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHEQUEAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DOMESTICAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOMESTICAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DISC_INVAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_INVAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_CHEQUEDRow
            Get
                Return CType(Me.Rows(index),TRN_CHEQUEDRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TRN_CHEQUEDRowChanging As TRN_CHEQUEDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TRN_CHEQUEDRowChanged As TRN_CHEQUEDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TRN_CHEQUEDRowDeleting As TRN_CHEQUEDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TRN_CHEQUEDRowDeleted As TRN_CHEQUEDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddTRN_CHEQUEDRow(ByVal row As TRN_CHEQUEDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddTRN_CHEQUEDRow(ByVal APCHEQUEDNO As Integer, ByVal parentTRN_CHEQUERowByFK_TRN_CHEQUED_APCHEQUENO As TRN_CHEQUERow, ByVal parentTRN_APINVRowByFK_TRN_CHEQUED_TRN_APINV As TRN_APINVRow, ByVal CHEQUEAMT As Decimal, ByVal DOMESTICAMT As Decimal, ByVal DISC_INVAMT As Decimal) As TRN_CHEQUEDRow
            Dim rowTRN_CHEQUEDRow As TRN_CHEQUEDRow = CType(Me.NewRow,TRN_CHEQUEDRow)
            Dim columnValuesArray() As Object = New Object() {APCHEQUEDNO, parentTRN_CHEQUERowByFK_TRN_CHEQUED_APCHEQUENO(0), parentTRN_APINVRowByFK_TRN_CHEQUED_TRN_APINV(0), CHEQUEAMT, DOMESTICAMT, DISC_INVAMT}
            rowTRN_CHEQUEDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_CHEQUEDRow)
            Return rowTRN_CHEQUEDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function FindByAPCHEQUEDNO(ByVal APCHEQUEDNO As Integer) As TRN_CHEQUEDRow
            Return CType(Me.Rows.Find(New Object() {APCHEQUEDNO}),TRN_CHEQUEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_CHEQUEDDataTable = CType(MyBase.Clone,TRN_CHEQUEDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_CHEQUEDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAPCHEQUEDNO = MyBase.Columns("APCHEQUEDNO")
            Me.columnAPCHEQUENO = MyBase.Columns("APCHEQUENO")
            Me.columnAPINVNO = MyBase.Columns("APINVNO")
            Me.columnCHEQUEAMT = MyBase.Columns("CHEQUEAMT")
            Me.columnDOMESTICAMT = MyBase.Columns("DOMESTICAMT")
            Me.columnDISC_INVAMT = MyBase.Columns("DISC_INVAMT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAPCHEQUEDNO = New Global.System.Data.DataColumn("APCHEQUEDNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPCHEQUEDNO)
            Me.columnAPCHEQUENO = New Global.System.Data.DataColumn("APCHEQUENO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPCHEQUENO)
            Me.columnAPINVNO = New Global.System.Data.DataColumn("APINVNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPINVNO)
            Me.columnCHEQUEAMT = New Global.System.Data.DataColumn("CHEQUEAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHEQUEAMT)
            Me.columnDOMESTICAMT = New Global.System.Data.DataColumn("DOMESTICAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMESTICAMT)
            Me.columnDISC_INVAMT = New Global.System.Data.DataColumn("DISC_INVAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_INVAMT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAPCHEQUEDNO}, true))
            Me.columnAPCHEQUEDNO.AllowDBNull = false
            Me.columnAPCHEQUEDNO.Unique = true
            Me.columnAPCHEQUENO.AllowDBNull = false
            Me.columnAPINVNO.AllowDBNull = false
            Me.columnCHEQUEAMT.AllowDBNull = false
            Me.columnCHEQUEAMT.DefaultValue = CType(0,Decimal)
            Me.columnDOMESTICAMT.ReadOnly = true
            Me.columnDOMESTICAMT.DefaultValue = CType(0,Decimal)
            Me.columnDISC_INVAMT.ReadOnly = true
            Me.columnDISC_INVAMT.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewTRN_CHEQUEDRow() As TRN_CHEQUEDRow
            Return CType(Me.NewRow,TRN_CHEQUEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_CHEQUEDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_CHEQUEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitExpressions()
            Me.DOMESTICAMTColumn.Expression = "CHEQUEAMT * (PARENT(FK_TRN_CHEQUED_APCHEQUENO).CURR_RATE)"
            Me.DISC_INVAMTColumn.Expression = "IIF(PARENT(FK_TRN_CHEQUED_APCHEQUENO).CHEQUE_DATE <= PARENT(FK_TRN_CHEQUED_TRN_APINV)" & _
                ".DISCDATE,PARENT(FK_TRN_CHEQUED_TRN_APINV).INVAMT - (PARENT(FK_TRN_CHEQUED_TRN_A" & _
                "PINV).INVAMT * (PARENT(FK_TRN_CHEQUED_TRN_APINV).DISCRATE/100)),PARENT(FK_TRN_CH" & _
                "EQUED_TRN_APINV).INVAMT)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_CHEQUEDRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_CHEQUEDRowChanged(Me, New TRN_CHEQUEDRowChangeEvent(CType(e.Row,TRN_CHEQUEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_CHEQUEDRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_CHEQUEDRowChanging(Me, New TRN_CHEQUEDRowChangeEvent(CType(e.Row,TRN_CHEQUEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_CHEQUEDRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_CHEQUEDRowDeleted(Me, New TRN_CHEQUEDRowChangeEvent(CType(e.Row,TRN_CHEQUEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_CHEQUEDRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_CHEQUEDRowDeleting(Me, New TRN_CHEQUEDRowChangeEvent(CType(e.Row,TRN_CHEQUEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemoveTRN_CHEQUEDRow(ByVal row As TRN_CHEQUEDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSAPChequeDataset = New CSAPChequeDataset()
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
            attribute2.FixedValue = "TRN_CHEQUEDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
