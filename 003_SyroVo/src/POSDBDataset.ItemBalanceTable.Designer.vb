Partial Public Class POSDBDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_WAREHOUSEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As POSDBDataset = New POSDBDataset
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
            attribute2.FixedValue = "MST_WAREHOUSEDataTable"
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
    Partial Public Class TRN_ITEM_BALDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnITMBALNO As Global.System.Data.DataColumn
        
        Private columnWHNO As Global.System.Data.DataColumn
        
        Private columnITEM_NO As Global.System.Data.DataColumn
        
        Private columnITEM_YEAR As Global.System.Data.DataColumn
        
        Private columnOPEN_QTY As Global.System.Data.DataColumn
        
        Private columnRC_QTY_01 As Global.System.Data.DataColumn
        
        Private columnDO_QTY_01 As Global.System.Data.DataColumn
        
        Private columnAJ_QTY_01 As Global.System.Data.DataColumn
        
        Private columnRI_QTY_01 As Global.System.Data.DataColumn
        
        Private columnRO_QTY_01 As Global.System.Data.DataColumn
        
        Private columnRC_QTY_02 As Global.System.Data.DataColumn
        
        Private columnDO_QTY_02 As Global.System.Data.DataColumn
        
        Private columnAJ_QTY_02 As Global.System.Data.DataColumn
        
        Private columnRI_QTY_02 As Global.System.Data.DataColumn
        
        Private columnRO_QTY_02 As Global.System.Data.DataColumn
        
        Private columnRC_QTY_03 As Global.System.Data.DataColumn
        
        Private columnDO_QTY_03 As Global.System.Data.DataColumn
        
        Private columnAJ_QTY_03 As Global.System.Data.DataColumn
        
        Private columnRI_QTY_03 As Global.System.Data.DataColumn
        
        Private columnRO_QTY_03 As Global.System.Data.DataColumn
        
        Private columnRC_QTY_04 As Global.System.Data.DataColumn
        
        Private columnDO_QTY_04 As Global.System.Data.DataColumn
        
        Private columnAJ_QTY_04 As Global.System.Data.DataColumn
        
        Private columnRI_QTY_04 As Global.System.Data.DataColumn
        
        Private columnRO_QTY_04 As Global.System.Data.DataColumn
        
        Private columnRC_QTY_05 As Global.System.Data.DataColumn
        
        Private columnDO_QTY_05 As Global.System.Data.DataColumn
        
        Private columnAJ_QTY_05 As Global.System.Data.DataColumn
        
        Private columnRI_QTY_05 As Global.System.Data.DataColumn
        
        Private columnRO_QTY_05 As Global.System.Data.DataColumn
        
        Private columnRC_QTY_06 As Global.System.Data.DataColumn
        
        Private columnDO_QTY_06 As Global.System.Data.DataColumn
        
        Private columnAJ_QTY_06 As Global.System.Data.DataColumn
        
        Private columnRI_QTY_06 As Global.System.Data.DataColumn
        
        Private columnRO_QTY_06 As Global.System.Data.DataColumn
        
        Private columnRC_QTY_07 As Global.System.Data.DataColumn
        
        Private columnDO_QTY_07 As Global.System.Data.DataColumn
        
        Private columnAJ_QTY_07 As Global.System.Data.DataColumn
        
        Private columnRI_QTY_07 As Global.System.Data.DataColumn
        
        Private columnRO_QTY_07 As Global.System.Data.DataColumn
        
        Private columnRC_QTY_08 As Global.System.Data.DataColumn
        
        Private columnDO_QTY_08 As Global.System.Data.DataColumn
        
        Private columnAJ_QTY_08 As Global.System.Data.DataColumn
        
        Private columnRI_QTY_08 As Global.System.Data.DataColumn
        
        Private columnRO_QTY_08 As Global.System.Data.DataColumn
        
        Private columnRC_QTY_09 As Global.System.Data.DataColumn
        
        Private columnDO_QTY_09 As Global.System.Data.DataColumn
        
        Private columnAJ_QTY_09 As Global.System.Data.DataColumn
        
        Private columnRI_QTY_09 As Global.System.Data.DataColumn
        
        Private columnRO_QTY_09 As Global.System.Data.DataColumn
        
        Private columnRC_QTY_10 As Global.System.Data.DataColumn
        
        Private columnDO_QTY_10 As Global.System.Data.DataColumn
        
        Private columnAJ_QTY_10 As Global.System.Data.DataColumn
        
        Private columnRI_QTY_10 As Global.System.Data.DataColumn
        
        Private columnRO_QTY_10 As Global.System.Data.DataColumn
        
        Private columnRC_QTY_11 As Global.System.Data.DataColumn
        
        Private columnDO_QTY_11 As Global.System.Data.DataColumn
        
        Private columnAJ_QTY_11 As Global.System.Data.DataColumn
        
        Private columnRI_QTY_11 As Global.System.Data.DataColumn
        
        Private columnRO_QTY_11 As Global.System.Data.DataColumn
        
        Private columnRC_QTY_12 As Global.System.Data.DataColumn
        
        Private columnDO_QTY_12 As Global.System.Data.DataColumn
        
        Private columnAJ_QTY_12 As Global.System.Data.DataColumn
        
        Private columnRI_QTY_12 As Global.System.Data.DataColumn
        
        Private columnRO_QTY_12 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRN_ITEM_BAL"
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
        Public ReadOnly Property ITMBALNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITMBALNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WHNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWHNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_YEAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OPEN_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPEN_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RC_QTY_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_QTY_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DO_QTY_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDO_QTY_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AJ_QTY_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAJ_QTY_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RI_QTY_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRI_QTY_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RO_QTY_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO_QTY_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RC_QTY_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_QTY_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DO_QTY_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDO_QTY_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AJ_QTY_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAJ_QTY_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RI_QTY_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRI_QTY_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RO_QTY_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO_QTY_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RC_QTY_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_QTY_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DO_QTY_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDO_QTY_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AJ_QTY_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAJ_QTY_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RI_QTY_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRI_QTY_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RO_QTY_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO_QTY_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RC_QTY_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_QTY_04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DO_QTY_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDO_QTY_04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AJ_QTY_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAJ_QTY_04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RI_QTY_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRI_QTY_04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RO_QTY_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO_QTY_04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RC_QTY_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_QTY_05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DO_QTY_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDO_QTY_05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AJ_QTY_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAJ_QTY_05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RI_QTY_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRI_QTY_05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RO_QTY_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO_QTY_05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RC_QTY_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_QTY_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DO_QTY_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDO_QTY_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AJ_QTY_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAJ_QTY_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RI_QTY_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRI_QTY_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RO_QTY_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO_QTY_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RC_QTY_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_QTY_07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DO_QTY_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDO_QTY_07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AJ_QTY_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAJ_QTY_07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RI_QTY_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRI_QTY_07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RO_QTY_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO_QTY_07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RC_QTY_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_QTY_08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DO_QTY_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDO_QTY_08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AJ_QTY_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAJ_QTY_08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RI_QTY_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRI_QTY_08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RO_QTY_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO_QTY_08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RC_QTY_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_QTY_09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DO_QTY_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDO_QTY_09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AJ_QTY_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAJ_QTY_09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RI_QTY_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRI_QTY_09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RO_QTY_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO_QTY_09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RC_QTY_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_QTY_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DO_QTY_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDO_QTY_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AJ_QTY_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAJ_QTY_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RI_QTY_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRI_QTY_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RO_QTY_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO_QTY_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RC_QTY_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_QTY_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DO_QTY_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDO_QTY_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AJ_QTY_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAJ_QTY_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RI_QTY_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRI_QTY_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RO_QTY_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO_QTY_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RC_QTY_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_QTY_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DO_QTY_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDO_QTY_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AJ_QTY_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAJ_QTY_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RI_QTY_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRI_QTY_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RO_QTY_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO_QTY_12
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_ITEM_BALRow
            Get
                Return CType(Me.Rows(index),TRN_ITEM_BALRow)
            End Get
        End Property
        
        Public Event TRN_ITEM_BALRowChanging As TRN_ITEM_BALRowChangeEventHandler
        
        Public Event TRN_ITEM_BALRowChanged As TRN_ITEM_BALRowChangeEventHandler
        
        Public Event TRN_ITEM_BALRowDeleting As TRN_ITEM_BALRowChangeEventHandler
        
        Public Event TRN_ITEM_BALRowDeleted As TRN_ITEM_BALRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_ITEM_BALRow(ByVal row As TRN_ITEM_BALRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_ITEM_BALRow(ByVal WHNO As Integer, ByVal ITEM_NO As Integer, ByVal ITEM_YEAR As Integer, ByVal OPEN_QTY As Integer, ByVal RC_QTY_01 As Integer, ByVal DO_QTY_01 As Integer, ByVal AJ_QTY_01 As Integer, ByVal RI_QTY_01 As Integer, ByVal RO_QTY_01 As Integer, ByVal RC_QTY_02 As Integer, ByVal DO_QTY_02 As Integer, ByVal AJ_QTY_02 As Integer, ByVal RI_QTY_02 As Integer, ByVal RO_QTY_02 As Integer, ByVal RC_QTY_03 As Integer, ByVal DO_QTY_03 As Integer, ByVal AJ_QTY_03 As Integer, ByVal RI_QTY_03 As Integer, ByVal RO_QTY_03 As Integer, ByVal RC_QTY_04 As Integer, ByVal DO_QTY_04 As Integer, ByVal AJ_QTY_04 As Integer, ByVal RI_QTY_04 As Integer, ByVal RO_QTY_04 As Integer, ByVal RC_QTY_05 As Integer, ByVal DO_QTY_05 As Integer, ByVal AJ_QTY_05 As Integer, ByVal RI_QTY_05 As Integer, ByVal RO_QTY_05 As Integer, ByVal RC_QTY_06 As Integer, ByVal DO_QTY_06 As Integer, ByVal AJ_QTY_06 As Integer, ByVal RI_QTY_06 As Integer, ByVal RO_QTY_06 As Integer, ByVal RC_QTY_07 As Integer, ByVal DO_QTY_07 As Integer, ByVal AJ_QTY_07 As Integer, ByVal RI_QTY_07 As Integer, ByVal RO_QTY_07 As Integer, ByVal RC_QTY_08 As Integer, ByVal DO_QTY_08 As Integer, ByVal AJ_QTY_08 As Integer, ByVal RI_QTY_08 As Integer, ByVal RO_QTY_08 As Integer, ByVal RC_QTY_09 As Integer, ByVal DO_QTY_09 As Integer, ByVal AJ_QTY_09 As Integer, ByVal RI_QTY_09 As Integer, ByVal RO_QTY_09 As Integer, ByVal RC_QTY_10 As Integer, ByVal DO_QTY_10 As Integer, ByVal AJ_QTY_10 As Integer, ByVal RI_QTY_10 As Integer, ByVal RO_QTY_10 As Integer, ByVal RC_QTY_11 As Integer, ByVal DO_QTY_11 As Integer, ByVal AJ_QTY_11 As Integer, ByVal RI_QTY_11 As Integer, ByVal RO_QTY_11 As Integer, ByVal RC_QTY_12 As Integer, ByVal DO_QTY_12 As Integer, ByVal AJ_QTY_12 As Integer, ByVal RI_QTY_12 As Integer, ByVal RO_QTY_12 As Integer) As TRN_ITEM_BALRow
            Dim rowTRN_ITEM_BALRow As TRN_ITEM_BALRow = CType(Me.NewRow,TRN_ITEM_BALRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, WHNO, ITEM_NO, ITEM_YEAR, OPEN_QTY, RC_QTY_01, DO_QTY_01, AJ_QTY_01, RI_QTY_01, RO_QTY_01, RC_QTY_02, DO_QTY_02, AJ_QTY_02, RI_QTY_02, RO_QTY_02, RC_QTY_03, DO_QTY_03, AJ_QTY_03, RI_QTY_03, RO_QTY_03, RC_QTY_04, DO_QTY_04, AJ_QTY_04, RI_QTY_04, RO_QTY_04, RC_QTY_05, DO_QTY_05, AJ_QTY_05, RI_QTY_05, RO_QTY_05, RC_QTY_06, DO_QTY_06, AJ_QTY_06, RI_QTY_06, RO_QTY_06, RC_QTY_07, DO_QTY_07, AJ_QTY_07, RI_QTY_07, RO_QTY_07, RC_QTY_08, DO_QTY_08, AJ_QTY_08, RI_QTY_08, RO_QTY_08, RC_QTY_09, DO_QTY_09, AJ_QTY_09, RI_QTY_09, RO_QTY_09, RC_QTY_10, DO_QTY_10, AJ_QTY_10, RI_QTY_10, RO_QTY_10, RC_QTY_11, DO_QTY_11, AJ_QTY_11, RI_QTY_11, RO_QTY_11, RC_QTY_12, DO_QTY_12, AJ_QTY_12, RI_QTY_12, RO_QTY_12}
            rowTRN_ITEM_BALRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_ITEM_BALRow)
            Return rowTRN_ITEM_BALRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByITMBALNO(ByVal ITMBALNO As Integer) As TRN_ITEM_BALRow
            Return CType(Me.Rows.Find(New Object() {ITMBALNO}),TRN_ITEM_BALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_ITEM_BALDataTable = CType(MyBase.Clone,TRN_ITEM_BALDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_ITEM_BALDataTable
        End Function
        
    End Class
    
End Class
