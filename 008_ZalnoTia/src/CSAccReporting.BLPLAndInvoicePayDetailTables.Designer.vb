Partial Public Class CSAccReporting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportBLPLDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "ReportBLPL"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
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
        Public ReadOnly Property RPTTYPE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRPTTYPE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRINTDESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRINTDESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MTH_TOTALAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTH_TOTALAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MTH_BUDGETAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTH_BUDGETAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MTH_VARAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTH_VARAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUDGETAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGETAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VARAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVARAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LMTH_TOTALAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLMTH_TOTALAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LMTH_BUDGETAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLMTH_BUDGETAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LMTH_VARAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLMTH_VARAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LTOTALAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLTOTALAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LBUDGETAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBUDGETAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LVARAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLVARAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CMPYTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCMPYTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CMPMTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCMPMTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SORTORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSORTORDER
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ReportBLPLRow
            Get
                Return CType(Me.Rows(index),ReportBLPLRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddReportBLPLRow(ByVal row As ReportBLPLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddReportBLPLRow(ByVal RPTTYPE_CODE As String, ByVal PRINTDESC As String, ByVal MTH_TOTALAMT As Decimal, ByVal MTH_BUDGETAMT As Decimal, ByVal MTH_VARAMT As Decimal, ByVal TOTALAMT As Decimal, ByVal BUDGETAMT As Decimal, ByVal VARAMT As Decimal, ByVal LMTH_TOTALAMT As Decimal, ByVal LMTH_BUDGETAMT As Decimal, ByVal LMTH_VARAMT As Decimal, ByVal LTOTALAMT As Decimal, ByVal LBUDGETAMT As Decimal, ByVal LVARAMT As Decimal, ByVal CMPYTOTAL As Decimal, ByVal CMPMTOTAL As Decimal, ByVal SORTORDER As Integer) As ReportBLPLRow
            Dim rowReportBLPLRow As ReportBLPLRow = CType(Me.NewRow,ReportBLPLRow)
            Dim columnValuesArray() As Object = New Object() {RPTTYPE_CODE, PRINTDESC, MTH_TOTALAMT, MTH_BUDGETAMT, MTH_VARAMT, TOTALAMT, BUDGETAMT, VARAMT, LMTH_TOTALAMT, LMTH_BUDGETAMT, LMTH_VARAMT, LTOTALAMT, LBUDGETAMT, LVARAMT, Nothing, Nothing, SORTORDER}
            rowReportBLPLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReportBLPLRow)
            Return rowReportBLPLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReportBLPLDataTable = CType(MyBase.Clone,ReportBLPLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReportBLPLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRPTTYPE_CODE = MyBase.Columns("RPTTYPE_CODE")
            Me.columnPRINTDESC = MyBase.Columns("PRINTDESC")
            Me.columnMTH_TOTALAMT = MyBase.Columns("MTH_TOTALAMT")
            Me.columnMTH_BUDGETAMT = MyBase.Columns("MTH_BUDGETAMT")
            Me.columnMTH_VARAMT = MyBase.Columns("MTH_VARAMT")
            Me.columnTOTALAMT = MyBase.Columns("TOTALAMT")
            Me.columnBUDGETAMT = MyBase.Columns("BUDGETAMT")
            Me.columnVARAMT = MyBase.Columns("VARAMT")
            Me.columnLMTH_TOTALAMT = MyBase.Columns("LMTH_TOTALAMT")
            Me.columnLMTH_BUDGETAMT = MyBase.Columns("LMTH_BUDGETAMT")
            Me.columnLMTH_VARAMT = MyBase.Columns("LMTH_VARAMT")
            Me.columnLTOTALAMT = MyBase.Columns("LTOTALAMT")
            Me.columnLBUDGETAMT = MyBase.Columns("LBUDGETAMT")
            Me.columnLVARAMT = MyBase.Columns("LVARAMT")
            Me.columnCMPYTOTAL = MyBase.Columns("CMPYTOTAL")
            Me.columnCMPMTOTAL = MyBase.Columns("CMPMTOTAL")
            Me.columnSORTORDER = MyBase.Columns("SORTORDER")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRPTTYPE_CODE = New Global.System.Data.DataColumn("RPTTYPE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPTTYPE_CODE)
            Me.columnPRINTDESC = New Global.System.Data.DataColumn("PRINTDESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRINTDESC)
            Me.columnMTH_TOTALAMT = New Global.System.Data.DataColumn("MTH_TOTALAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTH_TOTALAMT)
            Me.columnMTH_BUDGETAMT = New Global.System.Data.DataColumn("MTH_BUDGETAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTH_BUDGETAMT)
            Me.columnMTH_VARAMT = New Global.System.Data.DataColumn("MTH_VARAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTH_VARAMT)
            Me.columnTOTALAMT = New Global.System.Data.DataColumn("TOTALAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALAMT)
            Me.columnBUDGETAMT = New Global.System.Data.DataColumn("BUDGETAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGETAMT)
            Me.columnVARAMT = New Global.System.Data.DataColumn("VARAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVARAMT)
            Me.columnLMTH_TOTALAMT = New Global.System.Data.DataColumn("LMTH_TOTALAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLMTH_TOTALAMT)
            Me.columnLMTH_BUDGETAMT = New Global.System.Data.DataColumn("LMTH_BUDGETAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLMTH_BUDGETAMT)
            Me.columnLMTH_VARAMT = New Global.System.Data.DataColumn("LMTH_VARAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLMTH_VARAMT)
            Me.columnLTOTALAMT = New Global.System.Data.DataColumn("LTOTALAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLTOTALAMT)
            Me.columnLBUDGETAMT = New Global.System.Data.DataColumn("LBUDGETAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBUDGETAMT)
            Me.columnLVARAMT = New Global.System.Data.DataColumn("LVARAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLVARAMT)
            Me.columnCMPYTOTAL = New Global.System.Data.DataColumn("CMPYTOTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCMPYTOTAL)
            Me.columnCMPMTOTAL = New Global.System.Data.DataColumn("CMPMTOTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCMPMTOTAL)
            Me.columnSORTORDER = New Global.System.Data.DataColumn("SORTORDER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSORTORDER)
            Me.columnRPTTYPE_CODE.MaxLength = 10
            Me.columnPRINTDESC.MaxLength = 50
            Me.columnCMPYTOTAL.ReadOnly = true
            Me.columnCMPMTOTAL.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewReportBLPLRow() As ReportBLPLRow
            Return CType(Me.NewRow,ReportBLPLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReportBLPLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReportBLPLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.CMPYTOTALColumn.Expression = "TOTALAMT-LTOTALAMT"
            Me.CMPMTOTALColumn.Expression = "MTH_TOTALAMT-LMTH_TOTALAMT"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ReportBLPLRowChanged(Me, New ReportBLPLRowChangeEvent(CType(e.Row,ReportBLPLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ReportBLPLRowChanging(Me, New ReportBLPLRowChangeEvent(CType(e.Row,ReportBLPLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ReportBLPLRowDeleted(Me, New ReportBLPLRowChangeEvent(CType(e.Row,ReportBLPLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ReportBLPLRowDeleting(Me, New ReportBLPLRowChangeEvent(CType(e.Row,ReportBLPLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveReportBLPLRow(ByVal row As ReportBLPLRow)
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
            attribute2.FixedValue = "ReportBLPLDataTable"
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
    Partial Public Class SMY_INVPAYDETAILDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnARINVNO As Global.System.Data.DataColumn
        
        Private columnARCHEQUE_CODE As Global.System.Data.DataColumn
        
        Private columnCHEQUEAMT As Global.System.Data.DataColumn
        
        Private columnCHEQUE_DATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SMY_INVPAYDETAIL"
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
        Public ReadOnly Property ARCHEQUE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHEQUE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHEQUEAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHEQUEAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHEQUE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHEQUE_DATE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SMY_INVPAYDETAILRow
            Get
                Return CType(Me.Rows(index),SMY_INVPAYDETAILRow)
            End Get
        End Property
        
        Public Event SMY_INVPAYDETAILRowChanging As SMY_INVPAYDETAILRowChangeEventHandler
        
        Public Event SMY_INVPAYDETAILRowChanged As SMY_INVPAYDETAILRowChangeEventHandler
        
        Public Event SMY_INVPAYDETAILRowDeleting As SMY_INVPAYDETAILRowChangeEventHandler
        
        Public Event SMY_INVPAYDETAILRowDeleted As SMY_INVPAYDETAILRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSMY_INVPAYDETAILRow(ByVal row As SMY_INVPAYDETAILRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSMY_INVPAYDETAILRow(ByVal ARINVNO As Integer, ByVal ARCHEQUE_CODE As String, ByVal CHEQUEAMT As Decimal, ByVal CHEQUE_DATE As Date) As SMY_INVPAYDETAILRow
            Dim rowSMY_INVPAYDETAILRow As SMY_INVPAYDETAILRow = CType(Me.NewRow,SMY_INVPAYDETAILRow)
            Dim columnValuesArray() As Object = New Object() {ARINVNO, ARCHEQUE_CODE, CHEQUEAMT, CHEQUE_DATE}
            rowSMY_INVPAYDETAILRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSMY_INVPAYDETAILRow)
            Return rowSMY_INVPAYDETAILRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SMY_INVPAYDETAILDataTable = CType(MyBase.Clone,SMY_INVPAYDETAILDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SMY_INVPAYDETAILDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnARINVNO = MyBase.Columns("ARINVNO")
            Me.columnARCHEQUE_CODE = MyBase.Columns("ARCHEQUE_CODE")
            Me.columnCHEQUEAMT = MyBase.Columns("CHEQUEAMT")
            Me.columnCHEQUE_DATE = MyBase.Columns("CHEQUE_DATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnARINVNO = New Global.System.Data.DataColumn("ARINVNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARINVNO)
            Me.columnARCHEQUE_CODE = New Global.System.Data.DataColumn("ARCHEQUE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARCHEQUE_CODE)
            Me.columnCHEQUEAMT = New Global.System.Data.DataColumn("CHEQUEAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHEQUEAMT)
            Me.columnCHEQUE_DATE = New Global.System.Data.DataColumn("CHEQUE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHEQUE_DATE)
            Me.columnARINVNO.AllowDBNull = false
            Me.columnARCHEQUE_CODE.AllowDBNull = false
            Me.columnARCHEQUE_CODE.MaxLength = 15
            Me.columnCHEQUEAMT.AllowDBNull = false
            Me.columnCHEQUE_DATE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSMY_INVPAYDETAILRow() As SMY_INVPAYDETAILRow
            Return CType(Me.NewRow,SMY_INVPAYDETAILRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SMY_INVPAYDETAILRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SMY_INVPAYDETAILRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SMY_INVPAYDETAILRowChanged(Me, New SMY_INVPAYDETAILRowChangeEvent(CType(e.Row,SMY_INVPAYDETAILRow), e.Action))
        End Sub
        
    End Class
    
End Class
