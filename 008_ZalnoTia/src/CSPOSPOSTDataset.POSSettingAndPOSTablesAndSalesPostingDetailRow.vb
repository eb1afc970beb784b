' Defines two typed tables and one typed row nested in CSPOSPOSTDataset: MST_POSSETDataTable
' stores integer-keyed name/value pairs, TRN_POSDataTable stores a WHNO with two decimal amounts
' and has no key, and TRN_POSTSLDRow gives typed access to one row of the TRN_POSTSLD table. Each
' table builds its columns once in InitClass and keeps private column fields that all typed
' accessors read. InitVars rebinds those fields by column name whenever the columns were not made
' by InitClass, as after deserialization or Clone. NewRow goes through NewRowFromBuilder, so each
' row is the typed row class, and every row change passes through the base DataTable before a
' typed event is raised.
Imports JalsaLia
Imports JalsaLia.UiUtils
Imports JalsaLia.DbUtils
Imports JalsaLia.Miscellaneous
Partial Public Class CSPOSPOSTDataset
    Inherits DataSet

    ''' <summary>
    ''' Table of POSSETNO/POSSET_NAME/POSSET_VALUE rows with POSSETNO as primary key. The
    ''' XmlSchemaProvider attribute makes XML serialization ask GetTypedTableSchema for this type's
    ''' schema instead of inferring one.
    ''' </summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MST_POSSETDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are set by InitClass for a new table and by InitVars otherwise, and every
        ''' typed accessor returns them directly, so a field left Nothing makes its accessor return
        ''' Nothing.
        ''' </summary>
        Private columnPOSSETNO As DataColumn

        Private columnPOSSET_NAME As DataColumn

        Private columnPOSSET_VALUE As DataColumn

        ''' <summary>
        ''' Runs InitClass between BeginInit and EndInit, so the columns and constraints are added
        ''' while the table is still initializing and all take effect together at EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "MST_POSSET"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an existing table, not its columns, so the column
        ''' fields stay Nothing until InitVars runs. CaseSensitive, Locale and Namespace are copied
        ''' only when they differ from the source's DataSet, so values the source inherited stay
        ''' inherited here. The source must belong to a DataSet, or reading table.DataSet throws
        ''' NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        ''' The base constructor rebuilds the columns from the serialized data instead of through
        ''' InitClass, so InitVars must follow to point the column fields at those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property POSSETNOColumn() As DataColumn
            Get
                Return Me.columnPOSSETNO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property POSSET_NAMEColumn() As DataColumn
            Get
                Return Me.columnPOSSET_NAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property POSSET_VALUEColumn() As DataColumn
            Get
                Return Me.columnPOSSET_VALUE
            End Get
        End Property

        ''' <summary>
        ''' Hidden from designers by Browsable(False). It gives the same number as Rows.Count,
        ''' including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the stored DataRow to MST_POSSETRow, which works because NewRowFromBuilder builds
        ''' every row of this table as that type. An index outside 0 to Count - 1 throws from the
        ''' Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_POSSETRow
            Get
                Return CType(Me.Rows(index), MST_POSSETRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events mirror the base RowChanging, RowChanged, RowDeleting and
        ''' RowDeleted events and are raised only from the OnRow overrides below.
        ''' </summary>
        Public Event MST_POSSETRowChanging As MST_POSSETRowChangeEventHandler

        Public Event MST_POSSETRowChanged As MST_POSSETRowChangeEventHandler

        Public Event MST_POSSETRowDeleting As MST_POSSETRowChangeEventHandler

        Public Event MST_POSSETRowDeleted As MST_POSSETRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddMST_POSSETRow(ByVal row As MST_POSSETRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The array order must match the column order set in InitClass: POSSETNO, POSSET_NAME,
        ''' POSSET_VALUE. Rows.Add checks the constraints, so a POSSETNO already present or a
        ''' Nothing POSSET_NAME throws and the row is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddMST_POSSETRow(ByVal POSSETNO As Integer, ByVal POSSET_NAME As String, ByVal POSSET_VALUE As String) As MST_POSSETRow
            Dim rowMST_POSSETRow As MST_POSSETRow = CType(Me.NewRow, MST_POSSETRow)
            rowMST_POSSETRow.ItemArray = New Object() {POSSETNO, POSSET_NAME, POSSET_VALUE}
            Me.Rows.Add(rowMST_POSSETRow)
            Return rowMST_POSSETRow
        End Function

        ''' <summary>
        ''' Works only because InitClass makes Constraint1 the primary key. Rows.Find returns
        ''' Nothing when no row has that POSSETNO, so callers must test the result before using it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByPOSSETNO(ByVal POSSETNO As Integer) As MST_POSSETRow
            Return CType(Me.Rows.Find(New Object() {POSSETNO}), MST_POSSETRow)
        End Function

        ''' <summary>
        ''' Enumerates the Rows collection, so each item comes out as Object and must be cast to
        ''' MST_POSSETRow by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone builds the new table through CreateInstance. InitVars then rebinds the
        ''' column fields to the clone's own columns, so the clone's accessors do not return the
        ''' source table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            Dim cln As MST_POSSETDataTable = CType(MyBase.Clone, MST_POSSETDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New MST_POSSETDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnPOSSETNO = MyBase.Columns("POSSETNO")
            Me.columnPOSSET_NAME = MyBase.Columns("POSSET_NAME")
            Me.columnPOSSET_VALUE = MyBase.Columns("POSSET_VALUE")
        End Sub

        ''' <summary>
        ''' Column order here sets the ItemArray order that AddMST_POSSETRow relies on. Passing True
        ''' to the UniqueConstraint makes POSSETNO the primary key, which FindByPOSSETNO needs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnPOSSETNO = New DataColumn("POSSETNO", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSSETNO)
            Me.columnPOSSET_NAME = New DataColumn("POSSET_NAME", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSSET_NAME)
            Me.columnPOSSET_VALUE = New DataColumn("POSSET_VALUE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSSET_VALUE)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnPOSSETNO}, True))
            Me.columnPOSSETNO.AllowDBNull = False
            Me.columnPOSSETNO.Unique = True
            Me.columnPOSSET_NAME.AllowDBNull = False
            ' MaxLength 50 rejects longer strings when they are assigned; a 51-character
            ' POSSET_NAME throws ArgumentException. POSSET_VALUE may be DBNull, but POSSET_NAME
            ' may not.
            Me.columnPOSSET_NAME.MaxLength = 50
            Me.columnPOSSET_VALUE.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewMST_POSSETRow() As MST_POSSETRow
            Return CType(Me.NewRow, MST_POSSETRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this to build each row, which is why the casts to MST_POSSETRow in
        ''' this table always succeed for its own rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New MST_POSSETRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(MST_POSSETRow)
        End Function

        ''' <summary>
        ''' The base handler runs first so the untyped RowChanged subscribers are notified before
        ''' the typed ones. MST_POSSETRowChangedEvent is the hidden delegate field behind the event;
        ''' checking it for Nothing skips building the event argument when no handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_POSSETRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_POSSETRowChanged(Me, New MST_POSSETRowChangeEvent(CType(e.Row, MST_POSSETRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same order as OnRowChanged. Because this runs before the change is committed, a typed
        ''' handler that throws stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_POSSETRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_POSSETRowChanging(Me, New MST_POSSETRowChangeEvent(CType(e.Row, MST_POSSETRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs after the row is marked Deleted, so a handler can still get at the row object but
        ''' cannot read its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_POSSETRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_POSSETRowDeleted(Me, New MST_POSSETRowChangeEvent(CType(e.Row, MST_POSSETRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_POSSETRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_POSSETRowDeleting(Me, New MST_POSSETRowChangeEvent(CType(e.Row, MST_POSSETRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once rather than marking it Deleted, so no
        ''' pending delete is left for a later update to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveMST_POSSETRow(ByVal row As MST_POSSETRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Each call builds a new CSPOSPOSTDataset and adds its full schema to xs, then returns a
        ''' complex type that refers to it instead of listing columns. The sequence allows any
        ''' number of elements from the XML Schema namespace, with Decimal.MaxValue standing for
        ''' unbounded, followed by at least one diffgram element. The two fixed attributes record
        ''' the dataset namespace and the table class name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSPOSPOSTDataset = New CSPOSPOSTDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MST_POSSETDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    ''' <summary>
    ''' Table of WHNO rows with GSTAMT and CASHAMT amounts. It has no primary key or unique
    ''' constraint, so several rows can share a WHNO and there is no Find method.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class TRN_POSDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Bound by InitClass or InitVars in the same way as the MST_POSSET column fields; the
        ''' accessors below return them unchanged.
        ''' </summary>
        Private columnWHNO As DataColumn

        Private columnGSTAMT As DataColumn

        Private columnCASHAMT As DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "TRN_POS"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Same table-level copy as the MST_POSSET constructor. Columns are not copied, and the
        ''' source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        ''' As in MST_POSSETDataTable, the columns come from the serialized data, so InitVars must
        ''' rebind the fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property WHNOColumn() As DataColumn
            Get
                Return Me.columnWHNO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GSTAMTColumn() As DataColumn
            Get
                Return Me.columnGSTAMT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CASHAMTColumn() As DataColumn
            Get
                Return Me.columnCASHAMT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts to TRN_POSRow, which NewRowFromBuilder guarantees for rows created by this table.
        ''' An out-of-range index throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_POSRow
            Get
                Return CType(Me.Rows(index), TRN_POSRow)
            End Get
        End Property

        Public Event TRN_POSRowChanging As TRN_POSRowChangeEventHandler

        Public Event TRN_POSRowChanged As TRN_POSRowChangeEventHandler

        Public Event TRN_POSRowDeleting As TRN_POSRowChangeEventHandler

        Public Event TRN_POSRowDeleted As TRN_POSRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddTRN_POSRow(ByVal row As TRN_POSRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go in the column order WHNO, GSTAMT, CASHAMT. They are set through ItemArray on
        ''' the new row before it is added, and no uniqueness check applies at Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddTRN_POSRow(ByVal WHNO As Integer, ByVal GSTAMT As Decimal, ByVal CASHAMT As Decimal) As TRN_POSRow
            Dim rowTRN_POSRow As TRN_POSRow = CType(Me.NewRow, TRN_POSRow)
            rowTRN_POSRow.ItemArray = New Object() {WHNO, GSTAMT, CASHAMT}
            Me.Rows.Add(rowTRN_POSRow)
            Return rowTRN_POSRow
        End Function

        ''' <summary>
        ''' Returns untyped rows, like the MST_POSSET table, so callers must cast each item to
        ''' TRN_POSRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' InitVars rebinds the column fields to the clone's own columns after the base copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            Dim cln As TRN_POSDataTable = CType(MyBase.Clone, TRN_POSDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New TRN_POSDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnWHNO = MyBase.Columns("WHNO")
            Me.columnGSTAMT = MyBase.Columns("GSTAMT")
            Me.columnCASHAMT = MyBase.Columns("CASHAMT")
        End Sub

        ''' <summary>
        ''' Only WHNO is required. GSTAMT and CASHAMT may hold DBNull, and a typed getter that casts
        ''' either one to Decimal throws InvalidCastException on such a row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnWHNO = New DataColumn("WHNO", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWHNO)
            Me.columnGSTAMT = New DataColumn("GSTAMT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAMT)
            Me.columnCASHAMT = New DataColumn("CASHAMT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCASHAMT)
            Me.columnWHNO.AllowDBNull = False
            ' Read-only columns refuse assignment once a row holds a value, so setting GSTAMT or
            ' CASHAMT on an existing row throws ReadOnlyException.
            Me.columnGSTAMT.ReadOnly = True
            Me.columnCASHAMT.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTRN_POSRow() As TRN_POSRow
            Return CType(Me.NewRow, TRN_POSRow)
        End Function

        ''' <summary>
        ''' Makes every row this table creates a TRN_POSRow, which the indexer and event casts rely
        ''' on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New TRN_POSRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(TRN_POSRow)
        End Function

        ''' <summary>
        ''' Base handlers run first; the typed event is raised only when TRN_POSRowChangedEvent, its
        ''' hidden delegate field, has a handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_POSRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_POSRowChanged(Me, New TRN_POSRowChangeEvent(CType(e.Row, TRN_POSRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before the change is committed, so an exception from a typed handler cancels it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_POSRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_POSRowChanging(Me, New TRN_POSRowChangeEvent(CType(e.Row, TRN_POSRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' The row is already marked Deleted here, so its current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_POSRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_POSRowDeleted(Me, New TRN_POSRowChangeEvent(CType(e.Row, TRN_POSRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_POSRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_POSRowDeleting(Me, New TRN_POSRowChangeEvent(CType(e.Row, TRN_POSRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so nothing remains for a later
        ''' update to send as a delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveTRN_POSRow(ByVal row As TRN_POSRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Same schema shape as the MST_POSSET version: a new dataset's schema is added to xs, and
        ''' only tableTypeName differs, naming TRN_POSDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSPOSPOSTDataset = New CSPOSPOSTDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TRN_POSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class TRN_POSTSLDRow
        Inherits DataRow

        ''' <summary>
        ''' Cached in the constructor so each property reads its column object from the owning table
        ''' instead of looking the column up by name on every access.
        ''' </summary>
        Private tableTRN_POSTSLD As TRN_POSTSLDDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_POSTSLD = CType(Me.Table, TRN_POSTSLDDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property POSTSLDNO() As Integer
            Get
                ' CType converts the stored Object to Integer. A DBNull cell throws
                ' InvalidCastException instead of returning zero.
                Return CType(Me(Me.tableTRN_POSTSLD.POSTSLDNOColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                ' Assignment goes through the DataRow indexer, so the table's column checks and
                ' row change events apply as for any other edit.
                Me(Me.tableTRN_POSTSLD.POSTSLDNOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property POSTSLNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_POSTSLD.POSTSLNOColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTRN_POSTSLD.POSTSLNOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property WHNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_POSTSLD.WHNOColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTRN_POSTSLD.WHNOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SALESAMT() As Decimal
            Get
                ' Like the integer getters, this throws InvalidCastException when the cell holds
                ' DBNull, so check for null before reading rows that may lack an amount.
                Return CType(Me(Me.tableTRN_POSTSLD.SALESAMTColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableTRN_POSTSLD.SALESAMTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DISCAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSTSLD.DISCAMTColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableTRN_POSTSLD.DISCAMTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TAXAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSTSLD.TAXAMTColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableTRN_POSTSLD.TAXAMTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CASHAMT() As Decimal
            Get
                ' CASHAMT is read through the column object of this row's own table, which may
                ' carry different column rules from the CASHAMT column of TRN_POSDataTable.
                Return CType(Me(Me.tableTRN_POSTSLD.CASHAMTColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableTRN_POSTSLD.CASHAMTColumn) = value
            End Set
        End Property

    End Class

End Class
