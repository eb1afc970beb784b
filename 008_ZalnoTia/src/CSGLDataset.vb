' Defines strongly typed DataTable classes nested inside the CSGLDataset DataSet: one table holds
' one row per account transaction, and the other holds per-year account totals in twelve period
' columns. Each table's public constructor builds its schema through InitClass inside
' BeginInit/EndInit. After Clone or deserialization, InitVars looks the columns up again by name
' so the cached column fields stay valid. Typed add, find, index and remove members cast the base
' DataRow to the nested row type, which works only because NewRowFromBuilder creates that type.
' Base row-change notifications are re-raised as typed events after the base handlers have run.
Imports System.Runtime.Serialization
Imports System.Xml.Schema

Partial Public Class CSGLDataset
    Inherits DataSet
    
    ''' <summary>
    ''' Typed table for transaction history rows. HISTORYNO is an auto-incremented primary key, and
    ''' every other column except TRAN_DESC rejects DBNull. XmlSchemaProviderAttribute makes XML
    ''' serialization call GetTypedTableSchema for this type.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TRN_ACCHISTORYDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references are set by InitClass when the table is built and by InitVars
        ''' after Clone or deserialization. The column properties return these fields directly, so
        ''' they are Nothing until one of those two methods has run.
        ''' </summary>
        Private columnHISTORYNO As DataColumn
        
        Private columnACC_CODE As DataColumn
        
        Private columnACC_YEAR As DataColumn
        
        Private columnACC_PERIOD As DataColumn
        
        Private columnTRANTYPE As DataColumn
        
        Private columnTRAN_CODE As DataColumn
        
        Private columnTRAN_NO As DataColumn
        
        Private columnTRAN_DATE As DataColumn
        
        Private columnACC_AMT As DataColumn
        
        Private columnTRAN_DESC As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRN_ACCHISTORY"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table without creating any columns. The
        ''' table must belong to a DataSet, because table.DataSet is dereferenced for each
        ''' comparison.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet. A table that simply inherits the DataSet's values therefore keeps
            ' inheriting them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached DataColumn, which lets callers reach column
        ''' metadata without looking it up by name string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HISTORYNOColumn() As DataColumn
            Get
                Return Me.columnHISTORYNO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_CODEColumn() As DataColumn
            Get
                Return Me.columnACC_CODE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_YEARColumn() As DataColumn
            Get
                Return Me.columnACC_YEAR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIODColumn() As DataColumn
            Get
                Return Me.columnACC_PERIOD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANTYPEColumn() As DataColumn
            Get
                Return Me.columnTRANTYPE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAN_CODEColumn() As DataColumn
            Get
                Return Me.columnTRAN_CODE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAN_NOColumn() As DataColumn
            Get
                Return Me.columnTRAN_NO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAN_DATEColumn() As DataColumn
            Get
                Return Me.columnTRAN_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_AMTColumn() As DataColumn
            Get
                Return Me.columnACC_AMT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAN_DESCColumn() As DataColumn
            Get
                Return Me.columnTRAN_DESC
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count. Browsable(false) hides it from designer property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the base row to the typed row. An index outside 0 to Count - 1 fails inside the
        ''' base Rows collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_ACCHISTORYRow
            Get
                Return CType(Me.Rows(index),TRN_ACCHISTORYRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the On* overrides below, each time after the
        ''' matching base event.
        ''' </summary>
        Public Event TRN_ACCHISTORYRowChanging As TRN_ACCHISTORYRowChangeEventHandler

        Public Event TRN_ACCHISTORYRowChanged As TRN_ACCHISTORYRowChangeEventHandler

        Public Event TRN_ACCHISTORYRowDeleting As TRN_ACCHISTORYRowChangeEventHandler

        Public Event TRN_ACCHISTORYRowDeleted As TRN_ACCHISTORYRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_ACCHISTORYRow(ByVal row As TRN_ACCHISTORYRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' HISTORYNO is not a parameter, because the table generates it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_ACCHISTORYRow( _
                    ByVal ACC_CODE As String,  _
                    ByVal ACC_YEAR As Integer,  _
                    ByVal ACC_PERIOD As Byte,  _
                    ByVal TRANTYPE As String,  _
                    ByVal TRAN_CODE As String,  _
                    ByVal TRAN_NO As Integer,  _
                    ByVal TRAN_DATE As Date,  _
                    ByVal ACC_AMT As Decimal,  _
                    ByVal TRAN_DESC As String) As TRN_ACCHISTORYRow
            Dim rowTRN_ACCHISTORYRow As TRN_ACCHISTORYRow = CType(Me.NewRow,TRN_ACCHISTORYRow)
            ' Array positions must match the column order added in InitClass. Nothing in slot 0
            ' tells ItemArray to keep the column default, so HISTORYNO receives the next
            ' auto-increment value: on a fresh table the first three added rows get 0, 1 and 2. A
            ' column added to InitClass needs a matching slot here.
            Dim columnValuesArray() As Object = New Object() {Nothing, ACC_CODE, ACC_YEAR, ACC_PERIOD, TRANTYPE, TRAN_CODE, TRAN_NO, TRAN_DATE, ACC_AMT, TRAN_DESC}
            rowTRN_ACCHISTORYRow.ItemArray = columnValuesArray
            ' Adding the row enforces the rules set in InitClass, which are non-null columns,
            ' MaxLength limits and unique HISTORYNO. An ACC_CODE of 11 characters or a Nothing
            ' TRANTYPE raises an exception instead of adding the row.
            Me.Rows.Add(rowTRN_ACCHISTORYRow)
            Return rowTRN_ACCHISTORYRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByHISTORYNO(ByVal HISTORYNO As Long) As TRN_ACCHISTORYRow
            Return CType(Me.Rows.Find(New Object() {HISTORYNO}),TRN_ACCHISTORYRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator _
                    Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As TRN_ACCHISTORYDataTable = CType(MyBase.Clone,TRN_ACCHISTORYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New TRN_ACCHISTORYDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHISTORYNO = MyBase.Columns("HISTORYNO")
            Me.columnACC_CODE = MyBase.Columns("ACC_CODE")
            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")
            Me.columnACC_PERIOD = MyBase.Columns("ACC_PERIOD")
            Me.columnTRANTYPE = MyBase.Columns("TRANTYPE")
            Me.columnTRAN_CODE = MyBase.Columns("TRAN_CODE")
            Me.columnTRAN_NO = MyBase.Columns("TRAN_NO")
            Me.columnTRAN_DATE = MyBase.Columns("TRAN_DATE")
            Me.columnACC_AMT = MyBase.Columns("ACC_AMT")
            Me.columnTRAN_DESC = MyBase.Columns("TRAN_DESC")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHISTORYNO = New DataColumn("HISTORYNO", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORYNO)
            Me.columnACC_CODE = New DataColumn("ACC_CODE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_CODE)
            Me.columnACC_YEAR = New DataColumn("ACC_YEAR", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_YEAR)
            Me.columnACC_PERIOD = New DataColumn("ACC_PERIOD", GetType(Byte), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD)
            Me.columnTRANTYPE = New DataColumn("TRANTYPE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANTYPE)
            Me.columnTRAN_CODE = New DataColumn("TRAN_CODE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAN_CODE)
            Me.columnTRAN_NO = New DataColumn("TRAN_NO", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAN_NO)
            Me.columnTRAN_DATE = New DataColumn("TRAN_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAN_DATE)
            Me.columnACC_AMT = New DataColumn("ACC_AMT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_AMT)
            Me.columnTRAN_DESC = New DataColumn("TRAN_DESC", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAN_DESC)
            ' The final True argument makes this constraint the primary key, and FindByHISTORYNO
            ' needs that key for Rows.Find.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnHISTORYNO}, true))
            ' With the default seed 0 and step 1, new rows are numbered 0, 1, 2 and so on.
            ' ReadOnly stops the value from being changed once the row is in the table.
            Me.columnHISTORYNO.AutoIncrement = true
            Me.columnHISTORYNO.AllowDBNull = false
            Me.columnHISTORYNO.ReadOnly = true
            Me.columnHISTORYNO.Unique = true
            Me.columnACC_CODE.AllowDBNull = false
            ' ACC_CODE, TRANTYPE and TRAN_CODE each accept at most 10 characters.
            Me.columnACC_CODE.MaxLength = 10
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnACC_PERIOD.AllowDBNull = false
            Me.columnTRANTYPE.AllowDBNull = false
            Me.columnTRANTYPE.MaxLength = 10
            Me.columnTRAN_CODE.AllowDBNull = false
            Me.columnTRAN_CODE.MaxLength = 10
            Me.columnTRAN_NO.AllowDBNull = false
            Me.columnTRAN_DATE.AllowDBNull = false
            Me.columnACC_AMT.AllowDBNull = false
            ' TRAN_DESC is the only column here that does not set AllowDBNull to False, so it may
            ' be DBNull, up to 150 characters.
            Me.columnTRAN_DESC.MaxLength = 150
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_ACCHISTORYRow() As TRN_ACCHISTORYRow
            Return CType(Me.NewRow,TRN_ACCHISTORYRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New TRN_ACCHISTORYRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(TRN_ACCHISTORYRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TRN_ACCHISTORYRowChanged(Me, New TRN_ACCHISTORYRowChangeEvent(CType(e.Row,TRN_ACCHISTORYRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TRN_ACCHISTORYRowChanging(Me, New TRN_ACCHISTORYRowChangeEvent(CType(e.Row,TRN_ACCHISTORYRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TRN_ACCHISTORYRowDeleted(Me, New TRN_ACCHISTORYRowChangeEvent(CType(e.Row,TRN_ACCHISTORYRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TRN_ACCHISTORYRowDeleting(Me, New TRN_ACCHISTORYRowChangeEvent(CType(e.Row,TRN_ACCHISTORYRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_ACCHISTORYRow(ByVal row As TRN_ACCHISTORYRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
            ' A throwaway dataset instance is created only to obtain its serializable schema and
            ' its Namespace.
            Dim ds As CSGLDataset = New CSGLDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As XmlSchemaAny = New XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue serves as an unbounded maxOccurs, so any number of schema elements
            ' may appear. MinOccurs of 0 makes them optional.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once. MaxOccurs is left at its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes tie the serialized content to this
            ' dataset's namespace and to this table type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TRN_ACCHISTORYDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TRN_ACCPERIODDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sixteen cached column fields: the key, year, account code, opening amount and twelve
        ''' period amounts. They are filled by InitClass on construction and by InitVars after Clone
        ''' or deserialization.
        ''' </summary>
        Private columnACCPERIODNO As DataColumn
        
        Private columnACC_YEAR As DataColumn
        
        Private columnACC_CODE As DataColumn
        
        Private columnACC_OPENING As DataColumn
        
        Private columnACC_PERIOD01 As DataColumn
        
        Private columnACC_PERIOD02 As DataColumn
        
        Private columnACC_PERIOD03 As DataColumn
        
        Private columnACC_PERIOD04 As DataColumn
        
        Private columnACC_PERIOD05 As DataColumn
        
        Private columnACC_PERIOD06 As DataColumn
        
        Private columnACC_PERIOD07 As DataColumn
        
        Private columnACC_PERIOD08 As DataColumn
        
        Private columnACC_PERIOD09 As DataColumn
        
        Private columnACC_PERIOD10 As DataColumn
        
        Private columnACC_PERIOD11 As DataColumn
        
        Private columnACC_PERIOD12 As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRN_ACCPERIOD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only settings that differ from the owning DataSet are copied, so inherited values
            ' keep following the DataSet.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns a field set by InitClass or InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCPERIODNOColumn() As DataColumn
            Get
                Return Me.columnACCPERIODNO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_YEARColumn() As DataColumn
            Get
                Return Me.columnACC_YEAR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_CODEColumn() As DataColumn
            Get
                Return Me.columnACC_CODE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_OPENINGColumn() As DataColumn
            Get
                Return Me.columnACC_OPENING
            End Get
        End Property
        
        ''' <summary>
        ''' Period properties 01 to 12 map one-to-one to the twelve period columns, in order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD01Column() As DataColumn
            Get
                Return Me.columnACC_PERIOD01
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD02Column() As DataColumn
            Get
                Return Me.columnACC_PERIOD02
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD03Column() As DataColumn
            Get
                Return Me.columnACC_PERIOD03
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD04Column() As DataColumn
            Get
                Return Me.columnACC_PERIOD04
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD05Column() As DataColumn
            Get
                Return Me.columnACC_PERIOD05
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD06Column() As DataColumn
            Get
                Return Me.columnACC_PERIOD06
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD07Column() As DataColumn
            Get
                Return Me.columnACC_PERIOD07
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD08Column() As DataColumn
            Get
                Return Me.columnACC_PERIOD08
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD09Column() As DataColumn
            Get
                Return Me.columnACC_PERIOD09
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD10Column() As DataColumn
            Get
                Return Me.columnACC_PERIOD10
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD11Column() As DataColumn
            Get
                Return Me.columnACC_PERIOD11
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIOD12Column() As DataColumn
            Get
                Return Me.columnACC_PERIOD12
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_ACCPERIODRow
            Get
                Return CType(Me.Rows(index),TRN_ACCPERIODRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed row events mirror those of the history table, with one handler type shared by
        ''' all four.
        ''' </summary>
        Public Event TRN_ACCPERIODRowChanging As TRN_ACCPERIODRowChangeEventHandler

        Public Event TRN_ACCPERIODRowChanged As TRN_ACCPERIODRowChangeEventHandler

        Public Event TRN_ACCPERIODRowDeleting As TRN_ACCPERIODRowChangeEventHandler

        Public Event TRN_ACCPERIODRowDeleted As TRN_ACCPERIODRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_ACCPERIODRow(ByVal row As TRN_ACCPERIODRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_ACCPERIODRow( _
                    ByVal ACC_YEAR As Integer,  _
                    ByVal parentMST_ACCOUNTRowByFK_TRN_ACCPERIOD_ACC_CODE As MST_ACCOUNTRow,  _
                    ByVal ACC_OPENING As Decimal,  _
                    ByVal ACC_PERIOD01 As Decimal,  _
                    ByVal ACC_PERIOD02 As Decimal,  _
                    ByVal ACC_PERIOD03 As Decimal,  _
                    ByVal ACC_PERIOD04 As Decimal,  _
                    ByVal ACC_PERIOD05 As Decimal,  _
                    ByVal ACC_PERIOD06 As Decimal,  _
                    ByVal ACC_PERIOD07 As Decimal,  _
                    ByVal ACC_PERIOD08 As Decimal,  _
                    ByVal ACC_PERIOD09 As Decimal,  _
                    ByVal ACC_PERIOD10 As Decimal,  _
                    ByVal ACC_PERIOD11 As Decimal,  _
                    ByVal ACC_PERIOD12 As Decimal) As TRN_ACCPERIODRow
            Dim rowTRN_ACCPERIODRow As TRN_ACCPERIODRow = CType(Me.NewRow,TRN_ACCPERIODRow)
            ' Slot 0 is Nothing, so ACCPERIODNO takes its column default. ACC_CODE is the value in
            ' the parent row's first column, so the parent must not be Nothing. The other fifteen
            ' values follow the column order: year, opening amount, then periods 01 to 12.
            Dim columnValuesArray() As Object = New Object() {Nothing, ACC_YEAR, parentMST_ACCOUNTRowByFK_TRN_ACCPERIOD_ACC_CODE(0), ACC_OPENING, ACC_PERIOD01, ACC_PERIOD02, ACC_PERIOD03, ACC_PERIOD04, ACC_PERIOD05, ACC_PERIOD06, ACC_PERIOD07, ACC_PERIOD08, ACC_PERIOD09, ACC_PERIOD10, ACC_PERIOD11, ACC_PERIOD12}
            rowTRN_ACCPERIODRow.ItemArray = columnValuesArray
            ' Adding the row applies the table's constraints, and a violation raises an exception
            ' instead of adding the row.
            Me.Rows.Add(rowTRN_ACCPERIODRow)
            Return rowTRN_ACCPERIODRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByACCPERIODNO(ByVal ACCPERIODNO As Integer) As TRN_ACCPERIODRow
            Return CType(Me.Rows.Find(New Object() {ACCPERIODNO}),TRN_ACCPERIODRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator _
                    Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As TRN_ACCPERIODDataTable = CType(MyBase.Clone,TRN_ACCPERIODDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New TRN_ACCPERIODDataTable
        End Function
        
    End Class
    
End Class
