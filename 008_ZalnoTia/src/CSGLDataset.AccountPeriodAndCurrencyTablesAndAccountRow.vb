' Describes three parts of a typed DataSet for ledger data: the column setup of an account-period
' table, a full currency table, and the typed row wrapper for accounts. Each table creates its
' columns and constraints once in InitClass. InitVars later re-binds the column fields by name
' whenever the columns already exist, as after cloning or deserialization. The typed rows read and
' write through those cached column fields. Row events from the base DataTable are passed on as
' typed events.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Partial Public Class CSGLDataset
    Inherits DataSet

    Partial Public Class TRN_ACCPERIODDataTable
        Inherits DataTable

        ''' <summary>
        ''' Re-binds each column field to the table's existing column with the same name. It creates
        ''' nothing, so a name with no matching column leaves that field Nothing. It must run after
        ''' the columns exist, as in Clone or the serialization constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        End Sub

        ''' <summary>
        ''' Builds the schema of a new table. Each column is created and added before the constraint
        ''' that uses it, because the constraint needs columns that already belong to this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            ' ACCPERIODNO and ACC_YEAR are Integer, ACC_CODE is String, and the opening balance
            ' and the twelve period columns are Decimal. All use element mapping, so each is
            ' written as a child element in XML.
            Me.columnACCPERIODNO = New DataColumn("ACCPERIODNO", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCPERIODNO)
            Me.columnACC_YEAR = New DataColumn("ACC_YEAR", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_YEAR)
            Me.columnACC_CODE = New DataColumn("ACC_CODE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_CODE)
            Me.columnACC_OPENING = New DataColumn("ACC_OPENING", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_OPENING)
            Me.columnACC_PERIOD01 = New DataColumn("ACC_PERIOD01", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD01)
            Me.columnACC_PERIOD02 = New DataColumn("ACC_PERIOD02", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD02)
            Me.columnACC_PERIOD03 = New DataColumn("ACC_PERIOD03", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD03)
            Me.columnACC_PERIOD04 = New DataColumn("ACC_PERIOD04", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD04)
            Me.columnACC_PERIOD05 = New DataColumn("ACC_PERIOD05", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD05)
            Me.columnACC_PERIOD06 = New DataColumn("ACC_PERIOD06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD06)
            Me.columnACC_PERIOD07 = New DataColumn("ACC_PERIOD07", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD07)
            Me.columnACC_PERIOD08 = New DataColumn("ACC_PERIOD08", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD08)
            Me.columnACC_PERIOD09 = New DataColumn("ACC_PERIOD09", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD09)
            Me.columnACC_PERIOD10 = New DataColumn("ACC_PERIOD10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD10)
            Me.columnACC_PERIOD11 = New DataColumn("ACC_PERIOD11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD11)
            Me.columnACC_PERIOD12 = New DataColumn("ACC_PERIOD12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD12)
            ' The last argument True makes ACCPERIODNO the table's primary key. That gives
            ' Rows.Find and duplicate checking something to work on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnACCPERIODNO}, True))
            ' Auto-increment with the default seed and step numbers new rows 0, 1, 2 and so on.
            ' ReadOnly stops callers from changing the key once the row is in the table.
            Me.columnACCPERIODNO.AutoIncrement = True
            Me.columnACCPERIODNO.AllowDBNull = False
            Me.columnACCPERIODNO.ReadOnly = True
            Me.columnACCPERIODNO.Unique = True
            ' No column below has a DefaultValue. Before Rows.Add, a row must therefore have
            ' ACC_YEAR, ACC_CODE, ACC_OPENING and all twelve period values set, or the add throws
            ' NoNullAllowedException.
            Me.columnACC_YEAR.AllowDBNull = False
            Me.columnACC_CODE.AllowDBNull = False
            ' ACC_CODE accepts at most 10 characters, and assigning a longer string throws.
            Me.columnACC_CODE.MaxLength = 10
            Me.columnACC_OPENING.AllowDBNull = False
            Me.columnACC_PERIOD01.AllowDBNull = False
            Me.columnACC_PERIOD02.AllowDBNull = False
            Me.columnACC_PERIOD03.AllowDBNull = False
            Me.columnACC_PERIOD04.AllowDBNull = False
            Me.columnACC_PERIOD05.AllowDBNull = False
            Me.columnACC_PERIOD06.AllowDBNull = False
            Me.columnACC_PERIOD07.AllowDBNull = False
            Me.columnACC_PERIOD08.AllowDBNull = False
            Me.columnACC_PERIOD09.AllowDBNull = False
            Me.columnACC_PERIOD10.AllowDBNull = False
            Me.columnACC_PERIOD11.AllowDBNull = False
            Me.columnACC_PERIOD12.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Returns a detached row that carries this table's schema. It joins the table only when it
        ''' is passed to Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTRN_ACCPERIODRow() As TRN_ACCPERIODRow
            ' NewRow goes through NewRowFromBuilder below, so the cast to the typed row always
            ' succeeds.
            Return CType(Me.NewRow, TRN_ACCPERIODRow)
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, including rows loaded from data, so each
        ''' row in the table is a TRN_ACCPERIODRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New TRN_ACCPERIODRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class to expect when it builds row arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(TRN_ACCPERIODRow)
        End Function

        ''' <summary>
        ''' Calls the base first so plain RowChanged handlers run before the typed event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' TRN_ACCPERIODRowChangedEvent is the hidden delegate field behind the event. Testing
            ' it skips building the event-args object when nothing is subscribed.
            If (Not (Me.TRN_ACCPERIODRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_ACCPERIODRowChanged(Me, New TRN_ACCPERIODRowChangeEvent(CType(e.Row, TRN_ACCPERIODRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern as OnRowChanged, but before the change is committed. A handler of either
        ''' event that throws can still cancel the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_ACCPERIODRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_ACCPERIODRowChanging(Me, New TRN_ACCPERIODRowChangeEvent(CType(e.Row, TRN_ACCPERIODRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs after a row is deleted, once the base handlers have had the event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_ACCPERIODRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_ACCPERIODRowDeleted(Me, New TRN_ACCPERIODRowChangeEvent(CType(e.Row, TRN_ACCPERIODRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before a delete. The typed args carry the row and the DataRowAction from the base
        ''' event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_ACCPERIODRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_ACCPERIODRowDeleting(Me, New TRN_ACCPERIODRowChangeEvent(CType(e.Row, TRN_ACCPERIODRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove removes the row from the collection at once, not just marking it deleted, so
        ''' no delete is kept for a later update.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveTRN_ACCPERIODRow(ByVal row As TRN_ACCPERIODRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Named by the table's XmlSchemaProvider attribute, this provides the XML schema type used
        ''' when the table is serialized on its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is built on each call only to obtain the full schema and the
            ' namespace used below.
            Dim ds As CSGLDataset = New CSGLDataset()
            ' Adds the whole dataset schema to the caller's set, so the table type can refer to
            ' the definitions it contains.
            xs.Add(ds.GetSchemaSerializable)
            ' The first wildcard allows any number of elements from the XML Schema namespace,
            ' including none. A MaxOccurs of Decimal.MaxValue means unbounded. Lax processing
            ' validates those elements only where a definition is known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the DataSet diffgram
            ' namespace, which carries the row data and its change state.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the dataset namespace and the typed table class name. A
            ' reader can use them to rebuild the right table type.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class MST_CURRENCYDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These column fields are set by InitClass for a new table and by InitVars after a clone
        ''' or deserialization. Every typed property and row accessor reads through them.
        ''' </summary>
        Private columnCURR_CODE As DataColumn

        Private columnCURR_NAME As DataColumn

        Private columnCURR_RATE As DataColumn

        ''' <summary>
        ''' Creates an empty MST_CURRENCY table with its columns. BeginInit and EndInit wrap
        ''' InitClass so the constraint and column settings are applied as one initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "MST_CURRENCY"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from another table, not its columns or rows. Case
        ''' sensitivity, locale and namespace are copied only when they differ from the owning
        ''' dataset's, so otherwise they keep following the dataset. Reading table.DataSet means the
        ''' source table must belong to a DataSet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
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

        ''' <summary>
        ''' Serialization constructor. The base rebuilds columns and rows from the stream, so only
        ''' InitVars is needed to bind the fields. Calling InitClass here would try to add the same
        ''' columns a second time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CURR_CODEColumn() As DataColumn
            Get
                Return Me.columnCURR_CODE
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CURR_NAMEColumn() As DataColumn
            Get
                Return Me.columnCURR_NAME
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CURR_RATEColumn() As DataColumn
            Get
                Return Me.columnCURR_RATE
            End Get
        End Property

        ''' <summary>
        ''' Hidden from designers. Counts every row in the collection, including rows marked deleted
        ''' that have not yet been accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position in Rows, starting at 0. An index outside the range throws, and the
        ''' cast holds because every row comes from NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_CURRENCYRow
            Get
                Return CType(Me.Rows(index), MST_CURRENCYRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events mirror the base row events. They are raised only from the
        ''' On-overrides below.
        ''' </summary>
        Public Event MST_CURRENCYRowChanging As MST_CURRENCYRowChangeEventHandler

        Public Event MST_CURRENCYRowChanged As MST_CURRENCYRowChangeEventHandler

        Public Event MST_CURRENCYRowDeleting As MST_CURRENCYRowChangeEventHandler

        Public Event MST_CURRENCYRowDeleted As MST_CURRENCYRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built with NewMST_CURRENCYRow. A duplicate or null CURR_CODE throws, from the
        ''' unique key or from the non-null rule.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddMST_CURRENCYRow(ByVal row As MST_CURRENCYRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. For example, ("ABC", "Sample", 1.5D) gives a
        ''' row whose CURR_CODE is "ABC". A second call with "ABC" throws ConstraintException, and
        ''' the new row is not added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddMST_CURRENCYRow(ByVal CURR_CODE As String, ByVal CURR_NAME As String, ByVal CURR_RATE As Decimal) As MST_CURRENCYRow
            Dim rowMST_CURRENCYRow As MST_CURRENCYRow = CType(Me.NewRow, MST_CURRENCYRow)
            ' The values in ItemArray must follow the column order fixed in InitClass: code, name,
            ' rate.
            rowMST_CURRENCYRow.ItemArray = New Object() {CURR_CODE, CURR_NAME, CURR_RATE}
            Me.Rows.Add(rowMST_CURRENCYRow)
            Return rowMST_CURRENCYRow
        End Function

        ''' <summary>
        ''' Relies on CURR_CODE being the primary key set in InitClass. Returns Nothing when no row
        ''' has that code. Whether the match ignores case depends on the table's CaseSensitive
        ''' setting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByCURR_CODE(ByVal CURR_CODE As String) As MST_CURRENCYRow
            Return CType(Me.Rows.Find(New Object() {CURR_CODE}), MST_CURRENCYRow)
        End Function

        ''' <summary>
        ''' Enumerates the underlying DataRow objects, so For Each callers have to cast each item to
        ''' MST_CURRENCYRow themselves.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone copies the schema but not the rows. InitVars then points the column
        ''' fields at the clone's own columns, so typed access on the clone does not reach the
        ''' original's columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            Dim cln As MST_CURRENCYDataTable = CType(MyBase.Clone, MST_CURRENCYDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Called by the base class whenever it needs a blank instance, for example in Clone.
        ''' Returning the typed class keeps clones typed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New MST_CURRENCYDataTable
        End Function

        ''' <summary>
        ''' Binds the three column fields by name, with the same rule as the account-period table's
        ''' InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnCURR_CODE = MyBase.Columns("CURR_CODE")
            Me.columnCURR_NAME = MyBase.Columns("CURR_NAME")
            Me.columnCURR_RATE = MyBase.Columns("CURR_RATE")
        End Sub

        ''' <summary>
        ''' CURR_CODE and CURR_NAME are strings and CURR_RATE is Decimal. The constraint is added
        ''' after all three columns so that CURR_CODE already belongs to the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnCURR_CODE = New DataColumn("CURR_CODE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_CODE)
            Me.columnCURR_NAME = New DataColumn("CURR_NAME", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_NAME)
            Me.columnCURR_RATE = New DataColumn("CURR_RATE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_RATE)
            ' True makes CURR_CODE the primary key, which FindByCURR_CODE depends on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCURR_CODE}, True))
            Me.columnCURR_CODE.AllowDBNull = False
            Me.columnCURR_CODE.Unique = True
            ' Codes are limited to 10 characters, the same limit as ACC_CODE in the account-period
            ' table.
            Me.columnCURR_CODE.MaxLength = 10
            ' CURR_NAME may be null but holds at most 30 characters. Assigning a longer value
            ' throws.
            Me.columnCURR_NAME.MaxLength = 30
            Me.columnCURR_RATE.AllowDBNull = False
            ' A new row starts with a rate of 1. A caller that sets only code and name can
            ' therefore add the row without breaking the non-null rule on CURR_RATE.
            Me.columnCURR_RATE.DefaultValue = CType(1, Decimal)
        End Sub

        ''' <summary>
        ''' Returns a detached row with CURR_RATE already set to 1 and the other columns unset. It
        ''' must be added with AddMST_CURRENCYRow or Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewMST_CURRENCYRow() As MST_CURRENCYRow
            Return CType(Me.NewRow, MST_CURRENCYRow)
        End Function

        ''' <summary>
        ''' Every currency row the table creates goes through here, so casts to MST_CURRENCYRow
        ''' elsewhere hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New MST_CURRENCYRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(MST_CURRENCYRow)
        End Function

        ''' <summary>
        ''' The four overrides below call the base first, then raise the typed event only when a
        ''' handler is attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_CURRENCYRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_CURRENCYRowChanged(Me, New MST_CURRENCYRowChangeEvent(CType(e.Row, MST_CURRENCYRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_CURRENCYRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_CURRENCYRowChanging(Me, New MST_CURRENCYRowChangeEvent(CType(e.Row, MST_CURRENCYRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_CURRENCYRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_CURRENCYRowDeleted(Me, New MST_CURRENCYRowChangeEvent(CType(e.Row, MST_CURRENCYRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_CURRENCYRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_CURRENCYRowDeleting(Me, New MST_CURRENCYRowChangeEvent(CType(e.Row, MST_CURRENCYRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row from the collection at once, so no delete remains for a later database
        ''' update.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveMST_CURRENCYRow(ByVal row As MST_CURRENCYRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Same schema layout as the account-period version, but with this table's type name in the
        ''' fixed attribute.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CSGLDataset = New CSGLDataset()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MST_CURRENCYDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class MST_ACCOUNTRow
        Inherits DataRow

        ''' <summary>
        ''' Rows are built by the table through DataRowBuilder, not by callers. The typed table is
        ''' cached once here so each property reads its column fields directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ACCOUNT = CType(Me.Table, MST_ACCOUNTDataTable)
        End Sub

        ''' <summary>
        ''' Reads ACC_CODE by a straight cast with no DBNull check, unlike the properties that
        ''' follow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACC_CODE() As String
            Get
                Return CType(Me(Me.tableMST_ACCOUNT.ACC_CODEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableMST_ACCOUNT.ACC_CODEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Casting DBNull to String throws InvalidCastException, which is raised again as
        ''' StrongTypingException with the column name. Callers should test IsACC_NAMENull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACC_NAME() As String
            Get
                Try
                    Return CType(Me(Me.tableMST_ACCOUNT.ACC_NAMEColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ACC_NAME' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMST_ACCOUNT.ACC_NAMEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as Byte, so values from 0 to 255 fit. A DBNull value gives StrongTypingException
        ''' through the same wrapping as ACC_NAME.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACC_TYPE() As Byte
            Get
                Try
                    Return CType(Me(Me.tableMST_ACCOUNT.ACC_TYPEColumn), Byte)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ACC_TYPE' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableMST_ACCOUNT.ACC_TYPEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull flag is reported as StrongTypingException, never as False. Use
        ''' IsRETAINED_EARNINGSNull to tell the two apart.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RETAINED_EARNINGS() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RETAINED_EARNINGS' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads the same way as RETAINED_EARNINGS: a stored DBNull throws instead of giving a
        ''' default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IS_ACTIVE() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableMST_ACCOUNT.IS_ACTIVEColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IS_ACTIVE' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableMST_ACCOUNT.IS_ACTIVEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull works on the current version of the value, so it is the check to run before
        ''' reading ACC_NAME.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsACC_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.ACC_NAMEColumn)
        End Function

        ''' <summary>
        ''' Writing Convert.DBNull is the only way to clear the column, because the String setter
        ''' would store an empty or Nothing value as given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetACC_NAMENull()
            Me(Me.tableMST_ACCOUNT.ACC_NAMEColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsACC_TYPENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.ACC_TYPEColumn)
        End Function

        ''' <summary>
        ''' Clears ACC_TYPE. Afterwards the ACC_TYPE getter throws until a new value is assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetACC_TYPENull()
            Me(Me.tableMST_ACCOUNT.ACC_TYPEColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether the flag is unset, so callers can avoid the exception in the
        ''' RETAINED_EARNINGS getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRETAINED_EARNINGSNull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn)
        End Function

    End Class

End Class
