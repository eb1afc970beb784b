' Defines two typed tables nested in the CSPOSPOSTDataset class: a header table keyed by POSTSLNO
' and a TRN_POSD detail table. Both tables build their columns and constraints in InitClass and
' attach calculated columns in InitExpressions. InitVars re-points the column fields by name after
' cloning or deserialization, and the row-event overrides wrap each base event in a typed event.
' The header's four TOTAL columns sum child rows through relation FK_TRN_POSTSLD_TRN_POSTSL. The
' detail table's GSTAMT and CASHAMT columns are read from the parent row through relation
' TRN_POS_TRN_POSD, so both relations must exist in the containing dataset for those expressions
' to resolve.
Option Strict Off
Option Explicit On

Partial Public Class CSPOSPOSTDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_POSTSLDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Rows.Find searches the primary key, which is the POSTSLNO column because Constraint1 in
        ''' InitClass is created with isPrimaryKey True. For example, FindByPOSTSLNO(5) returns the
        ''' row whose POSTSLNO is 5, or Nothing when no row has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPOSTSLNO(ByVal POSTSLNO As Integer) As TRN_POSTSLRow
            Return CType(Me.Rows.Find(New Object() {POSTSLNO}),TRN_POSTSLRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the DataRow objects held in Rows, in collection order. Rows that are marked
        ''' Deleted but not yet accepted are still included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but no rows, and obtains the new object through
        ''' CreateInstance, so the cast to this type holds. The clone's column fields are not
        ''' guaranteed to refer to the columns the clone actually holds, so InitVars looks each one
        ''' up again by name; without that call the typed column properties could return columns
        ''' from outside the clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_POSTSLDataTable = CType(MyBase.Clone,TRN_POSTSLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it needs a fresh instance, for example in Clone, so
        ''' that the copy is this typed class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_POSTSLDataTable()
        End Function
        
        ''' <summary>
        ''' Each field is looked up by column name in the current Columns collection. A name that is
        ''' absent leaves its field Nothing, and any later use of that column property then fails
        ''' with a null reference. Clone and the deserialization path rely on this method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPOSTSLNO = MyBase.Columns("POSTSLNO")
            Me.columnTRAN_DATE = MyBase.Columns("TRAN_DATE")
            Me.columnFRWHNO = MyBase.Columns("FRWHNO")
            Me.columnTOWHNO = MyBase.Columns("TOWHNO")
            Me.columnFRDATE = MyBase.Columns("FRDATE")
            Me.columnTODATE = MyBase.Columns("TODATE")
            Me.columnCASHACC = MyBase.Columns("CASHACC")
            Me.columnSALESACC = MyBase.Columns("SALESACC")
            Me.columnDISCACC = MyBase.Columns("DISCACC")
            Me.columnTAXACC = MyBase.Columns("TAXACC")
            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")
            Me.columnACC_PERIOD = MyBase.Columns("ACC_PERIOD")
            Me.columnTCASHAMT = MyBase.Columns("TCASHAMT")
            Me.columnTSALESAMT = MyBase.Columns("TSALESAMT")
            Me.columnTDISCAMT = MyBase.Columns("TDISCAMT")
            Me.columnTTAXAMT = MyBase.Columns("TTAXAMT")
            Me.columnTOTALSALES = MyBase.Columns("TOTALSALES")
            Me.columnTOTALDISC = MyBase.Columns("TOTALDISC")
            Me.columnTOTALTAX = MyBase.Columns("TOTALTAX")
            Me.columnTOTALCASH = MyBase.Columns("TOTALCASH")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPOSTSLNO = New Global.System.Data.DataColumn("POSTSLNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSTSLNO)
            Me.columnTRAN_DATE = New Global.System.Data.DataColumn("TRAN_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAN_DATE)
            Me.columnFRWHNO = New Global.System.Data.DataColumn("FRWHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRWHNO)
            Me.columnTOWHNO = New Global.System.Data.DataColumn("TOWHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOWHNO)
            Me.columnFRDATE = New Global.System.Data.DataColumn("FRDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRDATE)
            Me.columnTODATE = New Global.System.Data.DataColumn("TODATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTODATE)
            Me.columnCASHACC = New Global.System.Data.DataColumn("CASHACC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCASHACC)
            Me.columnSALESACC = New Global.System.Data.DataColumn("SALESACC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALESACC)
            Me.columnDISCACC = New Global.System.Data.DataColumn("DISCACC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCACC)
            Me.columnTAXACC = New Global.System.Data.DataColumn("TAXACC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXACC)
            Me.columnACC_YEAR = New Global.System.Data.DataColumn("ACC_YEAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_YEAR)
            Me.columnACC_PERIOD = New Global.System.Data.DataColumn("ACC_PERIOD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD)
            Me.columnTCASHAMT = New Global.System.Data.DataColumn("TCASHAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCASHAMT)
            Me.columnTSALESAMT = New Global.System.Data.DataColumn("TSALESAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSALESAMT)
            Me.columnTDISCAMT = New Global.System.Data.DataColumn("TDISCAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDISCAMT)
            Me.columnTTAXAMT = New Global.System.Data.DataColumn("TTAXAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTAXAMT)
            Me.columnTOTALSALES = New Global.System.Data.DataColumn("TOTALSALES", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALSALES)
            Me.columnTOTALDISC = New Global.System.Data.DataColumn("TOTALDISC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALDISC)
            Me.columnTOTALTAX = New Global.System.Data.DataColumn("TOTALTAX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALTAX)
            Me.columnTOTALCASH = New Global.System.Data.DataColumn("TOTALCASH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALCASH)
            ' The True argument makes POSTSLNO the table's primary key, which FindByPOSTSLNO
            ' needs. Adding a second row with an existing POSTSLNO raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPOSTSLNO}, true))
            Me.columnPOSTSLNO.AllowDBNull = false
            Me.columnPOSTSLNO.Unique = true
            Me.columnTRAN_DATE.AllowDBNull = false
            Me.columnFRWHNO.AllowDBNull = false
            Me.columnTOWHNO.AllowDBNull = false
            Me.columnFRDATE.AllowDBNull = false
            Me.columnTODATE.AllowDBNull = false
            ' A string longer than 10 characters assigned to any of the four account columns
            ' raises an ArgumentException when the value is set.
            Me.columnCASHACC.AllowDBNull = false
            Me.columnCASHACC.MaxLength = 10
            Me.columnSALESACC.AllowDBNull = false
            Me.columnSALESACC.MaxLength = 10
            Me.columnDISCACC.AllowDBNull = false
            Me.columnDISCACC.MaxLength = 10
            Me.columnTAXACC.AllowDBNull = false
            Me.columnTAXACC.MaxLength = 10
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnACC_PERIOD.AllowDBNull = false
            ' The four T...AMT amounts must be supplied on every row. The TOTAL columns below may
            ' be empty, because their values come from expressions.
            Me.columnTCASHAMT.AllowDBNull = false
            Me.columnTSALESAMT.AllowDBNull = false
            Me.columnTDISCAMT.AllowDBNull = false
            Me.columnTTAXAMT.AllowDBNull = false
            ' The TOTAL columns cannot be assigned directly, and an assignment raises a
            ' ReadOnlyException; their values are computed by InitExpressions from the child rows.
            Me.columnTOTALSALES.ReadOnly = true
            Me.columnTOTALDISC.ReadOnly = true
            Me.columnTOTALTAX.ReadOnly = true
            Me.columnTOTALCASH.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_POSTSLRow() As TRN_POSTSLRow
            Return CType(Me.NewRow,TRN_POSTSLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_POSTSLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_POSTSLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.TOTALSALESColumn.Expression = "SUM(CHILD(FK_TRN_POSTSLD_TRN_POSTSL).SALESAMT)"
            Me.TOTALDISCColumn.Expression = "SUM(CHILD(FK_TRN_POSTSLD_TRN_POSTSL).DISCAMT)"
            Me.TOTALTAXColumn.Expression = "SUM(CHILD(FK_TRN_POSTSLD_TRN_POSTSL).TAXAMT)"
            Me.TOTALCASHColumn.Expression = "SUM(CHILD(FK_TRN_POSTSLD_TRN_POSTSL).CASHAMT)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event's hidden backing delegate is Nothing when no handler is attached, so the
            ' event-args object is only built when someone is listening.
            If (Not (Me.TRN_POSTSLRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_POSTSLRowChanged(Me, New TRN_POSTSLRowChangeEvent(CType(e.Row,TRN_POSTSLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_POSTSLRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_POSTSLRowChanging(Me, New TRN_POSTSLRowChangeEvent(CType(e.Row,TRN_POSTSLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_POSTSLRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_POSTSLRowDeleted(Me, New TRN_POSTSLRowChangeEvent(CType(e.Row,TRN_POSTSLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_POSTSLRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_POSTSLRowDeleting(Me, New TRN_POSTSLRowChangeEvent(CType(e.Row,TRN_POSTSLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_POSTSLRow(ByVal row As TRN_POSTSLRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSPOSPOSTDataset = New CSPOSPOSTDataset()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' A MinOccurs of 0 with a MaxOccurs of Decimal.MaxValue allows zero or unbounded
            ' occurrences of the schema element.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' A MinOccurs of 1 makes the diffgram element required, and its MaxOccurs stays at the
            ' default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TRN_POSTSLDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
        Private Sub TRN_POSTSLDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.TTAXAMTColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TRN_POSDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are set by InitClass for a new table and by InitVars after cloning or
        ''' deserialization. The column properties simply return these fields.
        ''' </summary>
        Private columnWHNO As Global.System.Data.DataColumn
        
        Private columnTOTALBFDISCAMT As Global.System.Data.DataColumn
        
        Private columnDISCAMT As Global.System.Data.DataColumn
        
        Private columnHDISCAMT As Global.System.Data.DataColumn
        
        Private columnGSTAMT As Global.System.Data.DataColumn
        
        Private columnCASHAMT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_POSD"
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
            ' Locales are compared by their names, so two culture objects with the same name count
            ' as equal.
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
        Public ReadOnly Property WHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWHNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALBFDISCAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALBFDISCAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HDISCAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHDISCAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GSTAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CASHAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCASHAMT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_POSDRow
            Get
                Return CType(Me.Rows(index),TRN_POSDRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised by the OnRow... overrides below, each after its matching
        ''' base event.
        ''' </summary>
        Public Event TRN_POSDRowChanging As TRN_POSDRowChangeEventHandler
        
        Public Event TRN_POSDRowChanged As TRN_POSDRowChangeEventHandler
        
        Public Event TRN_POSDRowDeleting As TRN_POSDRowChangeEventHandler
        
        Public Event TRN_POSDRowDeleted As TRN_POSDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_POSDRow(ByVal row As TRN_POSDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_POSDRow(ByVal parentTRN_POSRowByTRN_POS_TRN_POSD As TRN_POSRow, ByVal TOTALBFDISCAMT As Decimal, ByVal DISCAMT As Decimal, ByVal HDISCAMT As Decimal, ByVal GSTAMT As Decimal, ByVal CASHAMT As Decimal) As TRN_POSDRow
            Dim rowTRN_POSDRow As TRN_POSDRow = CType(Me.NewRow,TRN_POSDRow)
            Dim columnValuesArray() As Object = New Object() {parentTRN_POSRowByTRN_POS_TRN_POSD(0), TOTALBFDISCAMT, DISCAMT, HDISCAMT, GSTAMT, CASHAMT}
            rowTRN_POSDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_POSDRow)
            Return rowTRN_POSDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_POSDDataTable = CType(MyBase.Clone,TRN_POSDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_POSDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnWHNO = MyBase.Columns("WHNO")
            Me.columnTOTALBFDISCAMT = MyBase.Columns("TOTALBFDISCAMT")
            Me.columnDISCAMT = MyBase.Columns("DISCAMT")
            Me.columnHDISCAMT = MyBase.Columns("HDISCAMT")
            Me.columnGSTAMT = MyBase.Columns("GSTAMT")
            Me.columnCASHAMT = MyBase.Columns("CASHAMT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWHNO = New Global.System.Data.DataColumn("WHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWHNO)
            Me.columnTOTALBFDISCAMT = New Global.System.Data.DataColumn("TOTALBFDISCAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALBFDISCAMT)
            Me.columnDISCAMT = New Global.System.Data.DataColumn("DISCAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCAMT)
            Me.columnHDISCAMT = New Global.System.Data.DataColumn("HDISCAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHDISCAMT)
            Me.columnGSTAMT = New Global.System.Data.DataColumn("GSTAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAMT)
            Me.columnCASHAMT = New Global.System.Data.DataColumn("CASHAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCASHAMT)
            Me.columnWHNO.AllowDBNull = false
            Me.columnTOTALBFDISCAMT.ReadOnly = true
            Me.columnDISCAMT.ReadOnly = true
            Me.columnHDISCAMT.ReadOnly = true
            Me.columnGSTAMT.ReadOnly = true
            Me.columnCASHAMT.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_POSDRow() As TRN_POSDRow
            Return CType(Me.NewRow,TRN_POSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_POSDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_POSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.GSTAMTColumn.Expression = "PARENT(TRN_POS_TRN_POSD).GSTAMT"
            Me.CASHAMTColumn.Expression = "PARENT(TRN_POS_TRN_POSD).CASHAMT"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_POSDRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_POSDRowChanged(Me, New TRN_POSDRowChangeEvent(CType(e.Row,TRN_POSDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_POSDRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_POSDRowChanging(Me, New TRN_POSDRowChangeEvent(CType(e.Row,TRN_POSDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_POSDRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_POSDRowDeleted(Me, New TRN_POSDRowChangeEvent(CType(e.Row,TRN_POSDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_POSDRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_POSDRowDeleting(Me, New TRN_POSDRowChangeEvent(CType(e.Row,TRN_POSDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_POSDRow(ByVal row As TRN_POSDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSPOSPOSTDataset = New CSPOSPOSTDataset()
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
            attribute2.FixedValue = "TRN_POSDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
        Private Sub TRN_POSDDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.WHNOColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
End Class
