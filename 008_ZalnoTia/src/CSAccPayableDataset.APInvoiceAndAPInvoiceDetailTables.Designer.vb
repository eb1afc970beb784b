Option Strict Off
Option Explicit On

Partial Public Class CSAccPayableDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_APINVDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_APINVRow
            Get
                Return CType(Me.Rows(index),TRN_APINVRow)
            End Get
        End Property
        
        Public Event TRN_APINVRowChanging As TRN_APINVRowChangeEventHandler
        
        Public Event TRN_APINVRowChanged As TRN_APINVRowChangeEventHandler
        
        Public Event TRN_APINVRowDeleting As TRN_APINVRowChangeEventHandler
        
        Public Event TRN_APINVRowDeleted As TRN_APINVRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_APINVRow(ByVal row As TRN_APINVRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_APINVRow( _
                    ByVal APINVNO As Integer,  _
                    ByVal INVOICENO As String,  _
                    ByVal INVDESC As String,  _
                    ByVal INVDATE As Date,  _
                    ByVal DUEDATE As Date,  _
                    ByVal DISCDATE As Date,  _
                    ByVal INVAMT As Decimal,  _
                    ByVal PAIDAMT As Decimal,  _
                    ByVal DISCAMT As Decimal,  _
                    ByVal PONO As String,  _
                    ByVal ACC_YEAR As Integer,  _
                    ByVal ACC_PERIOD As Integer,  _
                    ByVal parentMST_CURRENCYRowByFK_TRN_APINV_MST_CURRENCY As MST_CURRENCYRow,  _
                    ByVal CURR_RATE As Decimal,  _
                    ByVal DISCRATE As Decimal,  _
                    ByVal parentMST_VENDORRowByFK_TRN_APINV_MST_VENDOR As MST_VENDORRow,  _
                    ByVal PAIDDATE As Date,  _
                    ByVal PAIDACC_YEAR As Integer,  _
                    ByVal PAIDACC_PERIOD As Integer,  _
                    ByVal PAIDACC_CODE As String,  _
                    ByVal TOTAL_DOMESTIC As Decimal,  _
                    ByVal TOTAL_AMT As Decimal,  _
                    ByVal VENDOR_NAME As String) As TRN_APINVRow
            Dim rowTRN_APINVRow As TRN_APINVRow = CType(Me.NewRow,TRN_APINVRow)
            Dim columnValuesArray() As Object = New Object() {APINVNO, INVOICENO, INVDESC, INVDATE, DUEDATE, DISCDATE, INVAMT, PAIDAMT, DISCAMT, PONO, ACC_YEAR, ACC_PERIOD, parentMST_CURRENCYRowByFK_TRN_APINV_MST_CURRENCY(0), CURR_RATE, DISCRATE, parentMST_VENDORRowByFK_TRN_APINV_MST_VENDOR(0), PAIDDATE, PAIDACC_YEAR, PAIDACC_PERIOD, PAIDACC_CODE, TOTAL_DOMESTIC, TOTAL_AMT, VENDOR_NAME}
            rowTRN_APINVRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_APINVRow)
            Return rowTRN_APINVRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByAPINVNO(ByVal APINVNO As Integer) As TRN_APINVRow
            Return CType(Me.Rows.Find(New Object() {APINVNO}),TRN_APINVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_APINVDataTable = CType(MyBase.Clone,TRN_APINVDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_APINVDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAPINVNO = MyBase.Columns("APINVNO")
            Me.columnINVOICENO = MyBase.Columns("INVOICENO")
            Me.columnINVDESC = MyBase.Columns("INVDESC")
            Me.columnINVDATE = MyBase.Columns("INVDATE")
            Me.columnDUEDATE = MyBase.Columns("DUEDATE")
            Me.columnDISCDATE = MyBase.Columns("DISCDATE")
            Me.columnINVAMT = MyBase.Columns("INVAMT")
            Me.columnPAIDAMT = MyBase.Columns("PAIDAMT")
            Me.columnDISCAMT = MyBase.Columns("DISCAMT")
            Me.columnPONO = MyBase.Columns("PONO")
            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")
            Me.columnACC_PERIOD = MyBase.Columns("ACC_PERIOD")
            Me.columnCURR_CODE = MyBase.Columns("CURR_CODE")
            Me.columnCURR_RATE = MyBase.Columns("CURR_RATE")
            Me.columnDISCRATE = MyBase.Columns("DISCRATE")
            Me.columnVENDOR_CODE = MyBase.Columns("VENDOR_CODE")
            Me.columnPAIDDATE = MyBase.Columns("PAIDDATE")
            Me.columnPAIDACC_YEAR = MyBase.Columns("PAIDACC_YEAR")
            Me.columnPAIDACC_PERIOD = MyBase.Columns("PAIDACC_PERIOD")
            Me.columnPAIDACC_CODE = MyBase.Columns("PAIDACC_CODE")
            Me.columnTOTAL_DOMESTIC = MyBase.Columns("TOTAL_DOMESTIC")
            Me.columnTOTAL_AMT = MyBase.Columns("TOTAL_AMT")
            Me.columnVENDOR_NAME = MyBase.Columns("VENDOR_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAPINVNO = New Global.System.Data.DataColumn("APINVNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPINVNO)
            Me.columnINVOICENO = New Global.System.Data.DataColumn("INVOICENO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICENO)
            Me.columnINVDESC = New Global.System.Data.DataColumn("INVDESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVDESC)
            Me.columnINVDATE = New Global.System.Data.DataColumn("INVDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVDATE)
            Me.columnDUEDATE = New Global.System.Data.DataColumn("DUEDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUEDATE)
            Me.columnDISCDATE = New Global.System.Data.DataColumn("DISCDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCDATE)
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
            Me.columnDISCRATE = New Global.System.Data.DataColumn("DISCRATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCRATE)
            Me.columnVENDOR_CODE = New Global.System.Data.DataColumn("VENDOR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDOR_CODE)
            Me.columnPAIDDATE = New Global.System.Data.DataColumn("PAIDDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDDATE)
            Me.columnPAIDACC_YEAR = New Global.System.Data.DataColumn("PAIDACC_YEAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDACC_YEAR)
            Me.columnPAIDACC_PERIOD = New Global.System.Data.DataColumn("PAIDACC_PERIOD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDACC_PERIOD)
            Me.columnPAIDACC_CODE = New Global.System.Data.DataColumn("PAIDACC_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDACC_CODE)
            Me.columnTOTAL_DOMESTIC = New Global.System.Data.DataColumn("TOTAL_DOMESTIC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_DOMESTIC)
            Me.columnTOTAL_AMT = New Global.System.Data.DataColumn("TOTAL_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_AMT)
            Me.columnVENDOR_NAME = New Global.System.Data.DataColumn("VENDOR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDOR_NAME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAPINVNO}, true))
            Me.columnAPINVNO.AllowDBNull = false
            Me.columnAPINVNO.Unique = true
            Me.columnINVOICENO.AllowDBNull = false
            Me.columnINVOICENO.MaxLength = 15
            Me.columnINVDESC.MaxLength = 150
            Me.columnINVDATE.AllowDBNull = false
            Me.columnINVAMT.AllowDBNull = false
            Me.columnINVAMT.DefaultValue = CType(0,Decimal)
            Me.columnPAIDAMT.AllowDBNull = false
            Me.columnPAIDAMT.DefaultValue = CType(0,Decimal)
            Me.columnDISCAMT.AllowDBNull = false
            Me.columnDISCAMT.DefaultValue = CType(0,Decimal)
            Me.columnPONO.MaxLength = 15
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnACC_PERIOD.AllowDBNull = false
            Me.columnCURR_CODE.AllowDBNull = false
            Me.columnCURR_CODE.MaxLength = 10
            Me.columnCURR_RATE.AllowDBNull = false
            Me.columnVENDOR_CODE.AllowDBNull = false
            Me.columnVENDOR_CODE.MaxLength = 10
            Me.columnPAIDACC_CODE.MaxLength = 10
            Me.columnTOTAL_DOMESTIC.ReadOnly = true
            Me.columnTOTAL_AMT.ReadOnly = true
            Me.columnVENDOR_NAME.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_APINVRow() As TRN_APINVRow
            Return CType(Me.NewRow,TRN_APINVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_APINVRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_APINVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.TOTAL_DOMESTICColumn.Expression = "SUM(CHILD(FK_TRN_APINVD_TRN_APINV).DOMESTIC_AMT)"
            Me.TOTAL_AMTColumn.Expression = "SUM(CHILD(FK_TRN_APINVD_TRN_APINV).ACC_AMT)"
            Me.VENDOR_NAMEColumn.Expression = "PARENT(FK_TRN_APINV_MST_VENDOR).VENDOR_NAME"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_APINVRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_APINVRowChanged(Me, New TRN_APINVRowChangeEvent(CType(e.Row,TRN_APINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_APINVRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_APINVRowChanging(Me, New TRN_APINVRowChangeEvent(CType(e.Row,TRN_APINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_APINVRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_APINVRowDeleted(Me, New TRN_APINVRowChangeEvent(CType(e.Row,TRN_APINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_APINVRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_APINVRowDeleting(Me, New TRN_APINVRowChangeEvent(CType(e.Row,TRN_APINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_APINVRow(ByVal row As TRN_APINVRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccPayableDataset = New CSAccPayableDataset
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
            attribute2.FixedValue = "TRN_APINVDataTable"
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
    Partial Public Class TRN_APINVDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAPINVDNO As Global.System.Data.DataColumn
        
        Private columnAPINVNO As Global.System.Data.DataColumn
        
        Private columnACC_CODE As Global.System.Data.DataColumn
        
        Private columnACC_AMT As Global.System.Data.DataColumn
        
        Private columnDOMESTIC_AMT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal withExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_APINVD"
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
        Public ReadOnly Property APINVDNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPINVDNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property APINVNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPINVNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOMESTIC_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOMESTIC_AMT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_APINVDRow
            Get
                Return CType(Me.Rows(index),TRN_APINVDRow)
            End Get
        End Property
        
        Public Event TRN_APINVDRowChanging As TRN_APINVDRowChangeEventHandler
        
        Public Event TRN_APINVDRowChanged As TRN_APINVDRowChangeEventHandler
        
        Public Event TRN_APINVDRowDeleting As TRN_APINVDRowChangeEventHandler
        
        Public Event TRN_APINVDRowDeleted As TRN_APINVDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_APINVDRow(ByVal row As TRN_APINVDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_APINVDRow( _
                    ByVal APINVDNO As Integer,  _
                    ByVal parentTRN_APINVRowByFK_TRN_APINVD_TRN_APINV As TRN_APINVRow,  _
                    ByVal parentMST_ACCOUNTRowByFK_TRN_APINVD_MST_ACCOUNT As MST_ACCOUNTRow,  _
                    ByVal ACC_AMT As Decimal,  _
                    ByVal DOMESTIC_AMT As Decimal) As TRN_APINVDRow
            Dim rowTRN_APINVDRow As TRN_APINVDRow = CType(Me.NewRow,TRN_APINVDRow)
            Dim columnValuesArray() As Object = New Object() {APINVDNO, parentTRN_APINVRowByFK_TRN_APINVD_TRN_APINV(0), parentMST_ACCOUNTRowByFK_TRN_APINVD_MST_ACCOUNT(0), ACC_AMT, DOMESTIC_AMT}
            rowTRN_APINVDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_APINVDRow)
            Return rowTRN_APINVDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByAPINVDNO(ByVal APINVDNO As Integer) As TRN_APINVDRow
            Return CType(Me.Rows.Find(New Object() {APINVDNO}),TRN_APINVDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_APINVDDataTable = CType(MyBase.Clone,TRN_APINVDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_APINVDDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAPINVDNO = MyBase.Columns("APINVDNO")
            Me.columnAPINVNO = MyBase.Columns("APINVNO")
            Me.columnACC_CODE = MyBase.Columns("ACC_CODE")
            Me.columnACC_AMT = MyBase.Columns("ACC_AMT")
            Me.columnDOMESTIC_AMT = MyBase.Columns("DOMESTIC_AMT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAPINVDNO = New Global.System.Data.DataColumn("APINVDNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPINVDNO)
            Me.columnAPINVNO = New Global.System.Data.DataColumn("APINVNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPINVNO)
            Me.columnACC_CODE = New Global.System.Data.DataColumn("ACC_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_CODE)
            Me.columnACC_AMT = New Global.System.Data.DataColumn("ACC_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_AMT)
            Me.columnDOMESTIC_AMT = New Global.System.Data.DataColumn("DOMESTIC_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMESTIC_AMT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAPINVDNO}, true))
            Me.columnAPINVDNO.AllowDBNull = false
            Me.columnAPINVDNO.Unique = true
            Me.columnACC_CODE.AllowDBNull = false
            Me.columnACC_CODE.MaxLength = 10
            Me.columnACC_AMT.AllowDBNull = false
            Me.columnDOMESTIC_AMT.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_APINVDRow() As TRN_APINVDRow
            Return CType(Me.NewRow,TRN_APINVDRow)
        End Function
        
    End Class
    
End Class
