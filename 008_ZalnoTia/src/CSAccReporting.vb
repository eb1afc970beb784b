' Defines two typed tables nested in the CSAccReporting DataSet: one for report lines (PRINTDESC,
' TOTALAMT, BUDGETAMT, VARAMT, RPTTYPE_CODE) and one for invoice lines with vendor, invoice
' number, dates and amounts. Each table builds its columns in a fixed order in InitClass and keeps
' references to them in fields. After cloning or deserialization, InitVars reads those fields
' again by column name. Rows of the table's own row class come out of NewRowFromBuilder, and the
' value-list Add methods rely on the InitClass column order. Standard row change and delete
' notifications are raised again as typed events, but only when a handler is attached. The invoice
' table can compute OWAMT from INVAMT and PAIDAMT, but only when it is built with the expression
' flag set.
Option Strict Off
Option Explicit On

Partial Public Class CSAccReporting
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed table of five columns whose XML schema comes from the shared GetTypedTableSchema named
    ''' in XmlSchemaProviderAttribute, so XML serialization describes it through the containing
    ''' DataSet's schema.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ReportBLBudgetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The five column fields are set by InitClass on a new table and by InitVars after a clone
        ''' or deserialization; the typed properties return these fields directly instead of looking
        ''' columns up by name.
        ''' </summary>
        Private columnPRINTDESC As Global.System.Data.DataColumn
        
        Private columnTOTALAMT As Global.System.Data.DataColumn
        
        Private columnBUDGETAMT As Global.System.Data.DataColumn
        
        Private columnVARAMT As Global.System.Data.DataColumn
        
        Private columnRPTTYPE_CODE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ReportBLBudget"
            ' BeginInit and EndInit bracket InitClass so that adding the columns and setting their
            ' limits happen as one initialization of the table.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrode its
            ' DataSet's value; otherwise this table keeps inheriting them from the DataSet it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two separate CultureInfo objects for
            ' the same culture count as equal and nothing is copied.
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
            ' The base constructor restores columns and rows from the serialized data. InitVars
            ' must follow, or every typed column property would return Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRINTDESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRINTDESC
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
        Public ReadOnly Property RPTTYPE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRPTTYPE_CODE
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, so rows marked deleted but not yet accepted are still counted;
        ''' Browsable(false) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index goes straight to Rows, so an index out of range throws. The cast holds because
        ''' rows this table creates come from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ReportBLBudgetRow
            Get
                Return CType(Me.Rows(index),ReportBLBudgetRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted, raised by the
        ''' On* overrides further down.
        ''' </summary>
        Public Event ReportBLBudgetRowChanging As ReportBLBudgetRowChangeEventHandler
        
        Public Event ReportBLBudgetRowChanged As ReportBLBudgetRowChangeEventHandler
        
        Public Event ReportBLBudgetRowDeleting As ReportBLBudgetRowChangeEventHandler
        
        Public Event ReportBLBudgetRowDeleted As ReportBLBudgetRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddReportBLBudgetRow(ByVal row As ReportBLBudgetRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddReportBLBudgetRow(ByVal PRINTDESC As String, ByVal TOTALAMT As Decimal, ByVal BUDGETAMT As Decimal, ByVal VARAMT As Decimal, ByVal RPTTYPE_CODE As String) As ReportBLBudgetRow
            Dim rowReportBLBudgetRow As ReportBLBudgetRow = CType(Me.NewRow,ReportBLBudgetRow)
            Dim columnValuesArray() As Object = New Object() {PRINTDESC, TOTALAMT, BUDGETAMT, VARAMT, RPTTYPE_CODE}
            rowReportBLBudgetRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReportBLBudgetRow)
            Return rowReportBLBudgetRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReportBLBudgetDataTable = CType(MyBase.Clone,ReportBLBudgetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReportBLBudgetDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPRINTDESC = MyBase.Columns("PRINTDESC")
            Me.columnTOTALAMT = MyBase.Columns("TOTALAMT")
            Me.columnBUDGETAMT = MyBase.Columns("BUDGETAMT")
            Me.columnVARAMT = MyBase.Columns("VARAMT")
            Me.columnRPTTYPE_CODE = MyBase.Columns("RPTTYPE_CODE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Column order here sets the ItemArray positions that AddReportBLBudgetRow depends on.
            ' Reordering these Add calls would silently move values into the wrong columns.
            Me.columnPRINTDESC = New Global.System.Data.DataColumn("PRINTDESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRINTDESC)
            Me.columnTOTALAMT = New Global.System.Data.DataColumn("TOTALAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALAMT)
            Me.columnBUDGETAMT = New Global.System.Data.DataColumn("BUDGETAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGETAMT)
            Me.columnVARAMT = New Global.System.Data.DataColumn("VARAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVARAMT)
            Me.columnRPTTYPE_CODE = New Global.System.Data.DataColumn("RPTTYPE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPTTYPE_CODE)
            ' PRINTDESC, TOTALAMT and BUDGETAMT are ReadOnly, so their values cannot be changed
            ' once a row is in the table; VARAMT and RPTTYPE_CODE stay editable. MaxLength caps
            ' PRINTDESC at 50 and RPTTYPE_CODE at 10 characters.
            Me.columnPRINTDESC.ReadOnly = true
            Me.columnPRINTDESC.MaxLength = 50
            Me.columnTOTALAMT.ReadOnly = true
            Me.columnBUDGETAMT.ReadOnly = true
            Me.columnRPTTYPE_CODE.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewReportBLBudgetRow() As ReportBLBudgetRow
            Return CType(Me.NewRow,ReportBLBudgetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReportBLBudgetRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReportBLBudgetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers are notified before
            ' typed ones. The null check on the event field avoids building event arguments when
            ' nobody listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.ReportBLBudgetRowChangedEvent) Is Nothing) Then
                RaiseEvent ReportBLBudgetRowChanged(Me, New ReportBLBudgetRowChangeEvent(CType(e.Row,ReportBLBudgetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before a change is applied; the typed Changing event is raised after the base
            ' RowChanging notification.
            MyBase.OnRowChanging(e)
            If (Not (Me.ReportBLBudgetRowChangingEvent) Is Nothing) Then
                RaiseEvent ReportBLBudgetRowChanging(Me, New ReportBLBudgetRowChangeEvent(CType(e.Row,ReportBLBudgetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state, so handlers can read its
            ' values only through DataRowVersion.Original.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReportBLBudgetRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReportBLBudgetRowDeleted(Me, New ReportBLBudgetRowChangeEvent(CType(e.Row,ReportBLBudgetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, while the row's current values can still be
            ' read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReportBLBudgetRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReportBLBudgetRowDeleting(Me, New ReportBLBudgetRowChangeEvent(CType(e.Row,ReportBLBudgetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveReportBLBudgetRow(ByVal row As ReportBLBudgetRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new CSAccReporting is created on every call, only to supply its schema and
            ' namespace.
            Dim ds As CSAccReporting = New CSAccReporting()
            xs.Add(ds.GetSchemaSerializable)
            ' The first wildcard accepts zero to unbounded elements from the XML Schema namespace
            ' (Decimal.MaxValue stands for unbounded), which lets an inline schema come before the
            ' data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the DataSet diffgram
            ' namespace, since MaxOccurs stays at its default of 1, so the data is expected as one
            ' diffgram.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the DataSet's namespace and the table class name, so a
            ' reader of the schema can match the data to this typed table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ReportBLBudgetDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_APINVDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The ten column fields are filled by InitClass on a new table and by InitVars after a
        ''' clone or deserialization.
        ''' </summary>
        Private columnVENDOR_CODE As Global.System.Data.DataColumn
        
        Private columnVENDOR_NAME As Global.System.Data.DataColumn
        
        Private columnINVOICENO As Global.System.Data.DataColumn
        
        Private columnINVDATE As Global.System.Data.DataColumn
        
        Private columnDUEDATE As Global.System.Data.DataColumn
        
        Private columnINVAMT As Global.System.Data.DataColumn
        
        Private columnPAIDAMT As Global.System.Data.DataColumn
        
        Private columnDISCAMT As Global.System.Data.DataColumn
        
        Private columnPAIDDATE As Global.System.Data.DataColumn
        
        Private columnOWAMT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyClass.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_APINV"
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
        Public ReadOnly Property VENDOR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDOR_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VENDOR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDOR_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVOICENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DUEDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUEDATE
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
        Public ReadOnly Property PAIDDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIDDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OWAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOWAMT
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, so rows marked deleted but not yet accepted are still counted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index goes straight to Rows. The cast holds because NewRowFromBuilder creates every
        ''' row as a TRN_APINVRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_APINVRow
            Get
                Return CType(Me.Rows(index),TRN_APINVRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events raised by the On* overrides below, each with the row cast to
        ''' TRN_APINVRow.
        ''' </summary>
        Public Event TRN_APINVRowChanging As TRN_APINVRowChangeEventHandler
        
        Public Event TRN_APINVRowChanged As TRN_APINVRowChangeEventHandler
        
        Public Event TRN_APINVRowDeleting As TRN_APINVRowChangeEventHandler
        
        Public Event TRN_APINVRowDeleted As TRN_APINVRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_APINVRow(ByVal row As TRN_APINVRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_APINVRow(ByVal VENDOR_CODE As String, ByVal VENDOR_NAME As String, ByVal INVOICENO As String, ByVal INVDATE As Date, ByVal DUEDATE As Date, ByVal INVAMT As Decimal, ByVal PAIDAMT As Decimal, ByVal DISCAMT As Decimal, ByVal PAIDDATE As Date, ByVal OWAMT As Decimal) As TRN_APINVRow
            Dim rowTRN_APINVRow As TRN_APINVRow = CType(Me.NewRow,TRN_APINVRow)
            Dim columnValuesArray() As Object = New Object() {VENDOR_CODE, VENDOR_NAME, INVOICENO, INVDATE, DUEDATE, INVAMT, PAIDAMT, DISCAMT, PAIDDATE, OWAMT}
            rowTRN_APINVRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_APINVRow)
            Return rowTRN_APINVRow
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
            Return New TRN_APINVDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVENDOR_CODE = MyBase.Columns("VENDOR_CODE")
            Me.columnVENDOR_NAME = MyBase.Columns("VENDOR_NAME")
            Me.columnINVOICENO = MyBase.Columns("INVOICENO")
            Me.columnINVDATE = MyBase.Columns("INVDATE")
            Me.columnDUEDATE = MyBase.Columns("DUEDATE")
            Me.columnINVAMT = MyBase.Columns("INVAMT")
            Me.columnPAIDAMT = MyBase.Columns("PAIDAMT")
            Me.columnDISCAMT = MyBase.Columns("DISCAMT")
            Me.columnPAIDDATE = MyBase.Columns("PAIDDATE")
            Me.columnOWAMT = MyBase.Columns("OWAMT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVENDOR_CODE = New Global.System.Data.DataColumn("VENDOR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDOR_CODE)
            Me.columnVENDOR_NAME = New Global.System.Data.DataColumn("VENDOR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDOR_NAME)
            Me.columnINVOICENO = New Global.System.Data.DataColumn("INVOICENO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICENO)
            Me.columnINVDATE = New Global.System.Data.DataColumn("INVDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVDATE)
            Me.columnDUEDATE = New Global.System.Data.DataColumn("DUEDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUEDATE)
            Me.columnINVAMT = New Global.System.Data.DataColumn("INVAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVAMT)
            Me.columnPAIDAMT = New Global.System.Data.DataColumn("PAIDAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDAMT)
            Me.columnDISCAMT = New Global.System.Data.DataColumn("DISCAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCAMT)
            Me.columnPAIDDATE = New Global.System.Data.DataColumn("PAIDDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDDATE)
            Me.columnOWAMT = New Global.System.Data.DataColumn("OWAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOWAMT)
            ' VENDOR_CODE, VENDOR_NAME, INVOICENO and INVDATE reject DBNull, so adding a row that
            ' leaves any of them empty throws NoNullAllowedException. The string limits are 10, 50
            ' and 15 characters.
            Me.columnVENDOR_CODE.AllowDBNull = false
            Me.columnVENDOR_CODE.MaxLength = 10
            Me.columnVENDOR_NAME.AllowDBNull = false
            Me.columnVENDOR_NAME.MaxLength = 50
            Me.columnINVOICENO.AllowDBNull = false
            Me.columnINVOICENO.MaxLength = 15
            Me.columnINVDATE.AllowDBNull = false
            ' OWAMT is ReadOnly whether or not it carries an expression, so callers cannot edit it
            ' on rows that are already in the table.
            Me.columnOWAMT.ReadOnly = true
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
            Me.OWAMTColumn.Expression = "INVAMT - PAIDAMT"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, and the typed event is raised only when it has
            ' subscribers, with the row cast to TRN_APINVRow.
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_APINVRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_APINVRowChanged(Me, New TRN_APINVRowChangeEvent(CType(e.Row,TRN_APINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the base RowChanging notification and before the change is applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_APINVRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_APINVRowChanging(Me, New TRN_APINVRowChangeEvent(CType(e.Row,TRN_APINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is already Deleted here, so its values can be read only through
            ' DataRowVersion.Original.
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_APINVRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_APINVRowDeleted(Me, New TRN_APINVRowChangeEvent(CType(e.Row,TRN_APINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion, while the row's current values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_APINVRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_APINVRowDeleting(Me, New TRN_APINVRowChangeEvent(CType(e.Row,TRN_APINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_APINVRow(ByVal row As TRN_APINVRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
