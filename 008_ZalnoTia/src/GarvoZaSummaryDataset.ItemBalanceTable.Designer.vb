Option Strict Off
Option Explicit On

Partial Public Class GarvoZaSummaryDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TRN_ITEM_BALDataTable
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
        
        Private columnITEM_CODE As Global.System.Data.DataColumn
        
        Private columnITEM_NAME As Global.System.Data.DataColumn
        
        Private columnRC_QTY As Global.System.Data.DataColumn
        
        Private columnDO_QTY As Global.System.Data.DataColumn
        
        Private columnAJ_QTY As Global.System.Data.DataColumn
        
        Private columnRI_QTY As Global.System.Data.DataColumn
        
        Private columnRO_QTY As Global.System.Data.DataColumn
        
        Private columnTOTAL_01 As Global.System.Data.DataColumn
        
        Private columnTOTAL_02 As Global.System.Data.DataColumn
        
        Private columnTOTAL_03 As Global.System.Data.DataColumn
        
        Private columnTOTAL_04 As Global.System.Data.DataColumn
        
        Private columnTOTAL_05 As Global.System.Data.DataColumn
        
        Private columnTOTAL_06 As Global.System.Data.DataColumn
        
        Private columnTOTAL_07 As Global.System.Data.DataColumn
        
        Private columnTOTAL_08 As Global.System.Data.DataColumn
        
        Private columnTOTAL_09 As Global.System.Data.DataColumn
        
        Private columnTOTAL_10 As Global.System.Data.DataColumn
        
        Private columnTOTAL_11 As Global.System.Data.DataColumn
        
        Private columnTOTAL_12 As Global.System.Data.DataColumn
        
        Private columnTOTAL_YEAR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_ITEM_BAL"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RC_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DO_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDO_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AJ_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAJ_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RI_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRI_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RO_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_YEAR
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
        Public Overloads Function AddTRN_ITEM_BALRow( _
                    ByVal ITMBALNO As Integer,  _
                    ByVal WHNO As Integer,  _
                    ByVal ITEM_NO As Integer,  _
                    ByVal ITEM_YEAR As Integer,  _
                    ByVal OPEN_QTY As Integer,  _
                    ByVal RC_QTY_01 As Integer,  _
                    ByVal DO_QTY_01 As Integer,  _
                    ByVal AJ_QTY_01 As Integer,  _
                    ByVal RI_QTY_01 As Integer,  _
                    ByVal RO_QTY_01 As Integer,  _
                    ByVal RC_QTY_02 As Integer,  _
                    ByVal DO_QTY_02 As Integer,  _
                    ByVal AJ_QTY_02 As Integer,  _
                    ByVal RI_QTY_02 As Integer,  _
                    ByVal RO_QTY_02 As Integer,  _
                    ByVal RC_QTY_03 As Integer,  _
                    ByVal DO_QTY_03 As Integer,  _
                    ByVal AJ_QTY_03 As Integer,  _
                    ByVal RI_QTY_03 As Integer,  _
                    ByVal RO_QTY_03 As Integer,  _
                    ByVal RC_QTY_04 As Integer,  _
                    ByVal DO_QTY_04 As Integer,  _
                    ByVal AJ_QTY_04 As Integer,  _
                    ByVal RI_QTY_04 As Integer,  _
                    ByVal RO_QTY_04 As Integer,  _
                    ByVal RC_QTY_05 As Integer,  _
                    ByVal DO_QTY_05 As Integer,  _
                    ByVal AJ_QTY_05 As Integer,  _
                    ByVal RI_QTY_05 As Integer,  _
                    ByVal RO_QTY_05 As Integer,  _
                    ByVal RC_QTY_06 As Integer,  _
                    ByVal DO_QTY_06 As Integer,  _
                    ByVal AJ_QTY_06 As Integer,  _
                    ByVal RI_QTY_06 As Integer,  _
                    ByVal RO_QTY_06 As Integer,  _
                    ByVal RC_QTY_07 As Integer,  _
                    ByVal DO_QTY_07 As Integer,  _
                    ByVal AJ_QTY_07 As Integer,  _
                    ByVal RI_QTY_07 As Integer,  _
                    ByVal RO_QTY_07 As Integer,  _
                    ByVal RC_QTY_08 As Integer,  _
                    ByVal DO_QTY_08 As Integer,  _
                    ByVal AJ_QTY_08 As Integer,  _
                    ByVal RI_QTY_08 As Integer,  _
                    ByVal RO_QTY_08 As Integer,  _
                    ByVal RC_QTY_09 As Integer,  _
                    ByVal DO_QTY_09 As Integer,  _
                    ByVal AJ_QTY_09 As Integer,  _
                    ByVal RI_QTY_09 As Integer,  _
                    ByVal RO_QTY_09 As Integer,  _
                    ByVal RC_QTY_10 As Integer,  _
                    ByVal DO_QTY_10 As Integer,  _
                    ByVal AJ_QTY_10 As Integer,  _
                    ByVal RI_QTY_10 As Integer,  _
                    ByVal RO_QTY_10 As Integer,  _
                    ByVal RC_QTY_11 As Integer,  _
                    ByVal DO_QTY_11 As Integer,  _
                    ByVal AJ_QTY_11 As Integer,  _
                    ByVal RI_QTY_11 As Integer,  _
                    ByVal RO_QTY_11 As Integer,  _
                    ByVal RC_QTY_12 As Integer,  _
                    ByVal DO_QTY_12 As Integer,  _
                    ByVal AJ_QTY_12 As Integer,  _
                    ByVal RI_QTY_12 As Integer,  _
                    ByVal RO_QTY_12 As Integer,  _
                    ByVal ITEM_CODE As String,  _
                    ByVal ITEM_NAME As String,  _
                    ByVal RC_QTY As Integer,  _
                    ByVal DO_QTY As Integer,  _
                    ByVal AJ_QTY As Integer,  _
                    ByVal RI_QTY As Integer,  _
                    ByVal RO_QTY As Integer,  _
                    ByVal TOTAL_01 As Integer,  _
                    ByVal TOTAL_02 As Integer,  _
                    ByVal TOTAL_03 As Integer,  _
                    ByVal TOTAL_04 As Integer,  _
                    ByVal TOTAL_05 As Integer,  _
                    ByVal TOTAL_06 As Integer,  _
                    ByVal TOTAL_07 As Integer,  _
                    ByVal TOTAL_08 As Integer,  _
                    ByVal TOTAL_09 As Integer,  _
                    ByVal TOTAL_10 As Integer,  _
                    ByVal TOTAL_11 As Integer,  _
                    ByVal TOTAL_12 As Integer,  _
                    ByVal TOTAL_YEAR As Integer) As TRN_ITEM_BALRow
            Dim rowTRN_ITEM_BALRow As TRN_ITEM_BALRow = CType(Me.NewRow,TRN_ITEM_BALRow)
            Dim columnValuesArray() As Object = New Object() {ITMBALNO, WHNO, ITEM_NO, ITEM_YEAR, OPEN_QTY, RC_QTY_01, DO_QTY_01, AJ_QTY_01, RI_QTY_01, RO_QTY_01, RC_QTY_02, DO_QTY_02, AJ_QTY_02, RI_QTY_02, RO_QTY_02, RC_QTY_03, DO_QTY_03, AJ_QTY_03, RI_QTY_03, RO_QTY_03, RC_QTY_04, DO_QTY_04, AJ_QTY_04, RI_QTY_04, RO_QTY_04, RC_QTY_05, DO_QTY_05, AJ_QTY_05, RI_QTY_05, RO_QTY_05, RC_QTY_06, DO_QTY_06, AJ_QTY_06, RI_QTY_06, RO_QTY_06, RC_QTY_07, DO_QTY_07, AJ_QTY_07, RI_QTY_07, RO_QTY_07, RC_QTY_08, DO_QTY_08, AJ_QTY_08, RI_QTY_08, RO_QTY_08, RC_QTY_09, DO_QTY_09, AJ_QTY_09, RI_QTY_09, RO_QTY_09, RC_QTY_10, DO_QTY_10, AJ_QTY_10, RI_QTY_10, RO_QTY_10, RC_QTY_11, DO_QTY_11, AJ_QTY_11, RI_QTY_11, RO_QTY_11, RC_QTY_12, DO_QTY_12, AJ_QTY_12, RI_QTY_12, RO_QTY_12, ITEM_CODE, ITEM_NAME, RC_QTY, DO_QTY, AJ_QTY, RI_QTY, RO_QTY, TOTAL_01, TOTAL_02, TOTAL_03, TOTAL_04, TOTAL_05, TOTAL_06, TOTAL_07, TOTAL_08, TOTAL_09, TOTAL_10, TOTAL_11, TOTAL_12, TOTAL_YEAR}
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
            Return New TRN_ITEM_BALDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnITMBALNO = MyBase.Columns("ITMBALNO")
            Me.columnWHNO = MyBase.Columns("WHNO")
            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")
            Me.columnITEM_YEAR = MyBase.Columns("ITEM_YEAR")
            Me.columnOPEN_QTY = MyBase.Columns("OPEN_QTY")
            Me.columnRC_QTY_01 = MyBase.Columns("RC_QTY_01")
            Me.columnDO_QTY_01 = MyBase.Columns("DO_QTY_01")
            Me.columnAJ_QTY_01 = MyBase.Columns("AJ_QTY_01")
            Me.columnRI_QTY_01 = MyBase.Columns("RI_QTY_01")
            Me.columnRO_QTY_01 = MyBase.Columns("RO_QTY_01")
            Me.columnRC_QTY_02 = MyBase.Columns("RC_QTY_02")
            Me.columnDO_QTY_02 = MyBase.Columns("DO_QTY_02")
            Me.columnAJ_QTY_02 = MyBase.Columns("AJ_QTY_02")
            Me.columnRI_QTY_02 = MyBase.Columns("RI_QTY_02")
            Me.columnRO_QTY_02 = MyBase.Columns("RO_QTY_02")
            Me.columnRC_QTY_03 = MyBase.Columns("RC_QTY_03")
            Me.columnDO_QTY_03 = MyBase.Columns("DO_QTY_03")
            Me.columnAJ_QTY_03 = MyBase.Columns("AJ_QTY_03")
            Me.columnRI_QTY_03 = MyBase.Columns("RI_QTY_03")
            Me.columnRO_QTY_03 = MyBase.Columns("RO_QTY_03")
            Me.columnRC_QTY_04 = MyBase.Columns("RC_QTY_04")
            Me.columnDO_QTY_04 = MyBase.Columns("DO_QTY_04")
            Me.columnAJ_QTY_04 = MyBase.Columns("AJ_QTY_04")
            Me.columnRI_QTY_04 = MyBase.Columns("RI_QTY_04")
            Me.columnRO_QTY_04 = MyBase.Columns("RO_QTY_04")
            Me.columnRC_QTY_05 = MyBase.Columns("RC_QTY_05")
            Me.columnDO_QTY_05 = MyBase.Columns("DO_QTY_05")
            Me.columnAJ_QTY_05 = MyBase.Columns("AJ_QTY_05")
            Me.columnRI_QTY_05 = MyBase.Columns("RI_QTY_05")
            Me.columnRO_QTY_05 = MyBase.Columns("RO_QTY_05")
            Me.columnRC_QTY_06 = MyBase.Columns("RC_QTY_06")
            Me.columnDO_QTY_06 = MyBase.Columns("DO_QTY_06")
            Me.columnAJ_QTY_06 = MyBase.Columns("AJ_QTY_06")
            Me.columnRI_QTY_06 = MyBase.Columns("RI_QTY_06")
            Me.columnRO_QTY_06 = MyBase.Columns("RO_QTY_06")
            Me.columnRC_QTY_07 = MyBase.Columns("RC_QTY_07")
            Me.columnDO_QTY_07 = MyBase.Columns("DO_QTY_07")
            Me.columnAJ_QTY_07 = MyBase.Columns("AJ_QTY_07")
            Me.columnRI_QTY_07 = MyBase.Columns("RI_QTY_07")
            Me.columnRO_QTY_07 = MyBase.Columns("RO_QTY_07")
            Me.columnRC_QTY_08 = MyBase.Columns("RC_QTY_08")
            Me.columnDO_QTY_08 = MyBase.Columns("DO_QTY_08")
            Me.columnAJ_QTY_08 = MyBase.Columns("AJ_QTY_08")
            Me.columnRI_QTY_08 = MyBase.Columns("RI_QTY_08")
            Me.columnRO_QTY_08 = MyBase.Columns("RO_QTY_08")
            Me.columnRC_QTY_09 = MyBase.Columns("RC_QTY_09")
            Me.columnDO_QTY_09 = MyBase.Columns("DO_QTY_09")
            Me.columnAJ_QTY_09 = MyBase.Columns("AJ_QTY_09")
            Me.columnRI_QTY_09 = MyBase.Columns("RI_QTY_09")
            Me.columnRO_QTY_09 = MyBase.Columns("RO_QTY_09")
            Me.columnRC_QTY_10 = MyBase.Columns("RC_QTY_10")
            Me.columnDO_QTY_10 = MyBase.Columns("DO_QTY_10")
            Me.columnAJ_QTY_10 = MyBase.Columns("AJ_QTY_10")
            Me.columnRI_QTY_10 = MyBase.Columns("RI_QTY_10")
            Me.columnRO_QTY_10 = MyBase.Columns("RO_QTY_10")
            Me.columnRC_QTY_11 = MyBase.Columns("RC_QTY_11")
            Me.columnDO_QTY_11 = MyBase.Columns("DO_QTY_11")
            Me.columnAJ_QTY_11 = MyBase.Columns("AJ_QTY_11")
            Me.columnRI_QTY_11 = MyBase.Columns("RI_QTY_11")
            Me.columnRO_QTY_11 = MyBase.Columns("RO_QTY_11")
            Me.columnRC_QTY_12 = MyBase.Columns("RC_QTY_12")
            Me.columnDO_QTY_12 = MyBase.Columns("DO_QTY_12")
            Me.columnAJ_QTY_12 = MyBase.Columns("AJ_QTY_12")
            Me.columnRI_QTY_12 = MyBase.Columns("RI_QTY_12")
            Me.columnRO_QTY_12 = MyBase.Columns("RO_QTY_12")
            Me.columnITEM_CODE = MyBase.Columns("ITEM_CODE")
            Me.columnITEM_NAME = MyBase.Columns("ITEM_NAME")
            Me.columnRC_QTY = MyBase.Columns("RC_QTY")
            Me.columnDO_QTY = MyBase.Columns("DO_QTY")
            Me.columnAJ_QTY = MyBase.Columns("AJ_QTY")
            Me.columnRI_QTY = MyBase.Columns("RI_QTY")
            Me.columnRO_QTY = MyBase.Columns("RO_QTY")
            Me.columnTOTAL_01 = MyBase.Columns("TOTAL_01")
            Me.columnTOTAL_02 = MyBase.Columns("TOTAL_02")
            Me.columnTOTAL_03 = MyBase.Columns("TOTAL_03")
            Me.columnTOTAL_04 = MyBase.Columns("TOTAL_04")
            Me.columnTOTAL_05 = MyBase.Columns("TOTAL_05")
            Me.columnTOTAL_06 = MyBase.Columns("TOTAL_06")
            Me.columnTOTAL_07 = MyBase.Columns("TOTAL_07")
            Me.columnTOTAL_08 = MyBase.Columns("TOTAL_08")
            Me.columnTOTAL_09 = MyBase.Columns("TOTAL_09")
            Me.columnTOTAL_10 = MyBase.Columns("TOTAL_10")
            Me.columnTOTAL_11 = MyBase.Columns("TOTAL_11")
            Me.columnTOTAL_12 = MyBase.Columns("TOTAL_12")
            Me.columnTOTAL_YEAR = MyBase.Columns("TOTAL_YEAR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnITMBALNO = New Global.System.Data.DataColumn("ITMBALNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITMBALNO)
            Me.columnWHNO = New Global.System.Data.DataColumn("WHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWHNO)
            Me.columnITEM_NO = New Global.System.Data.DataColumn("ITEM_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NO)
            Me.columnITEM_YEAR = New Global.System.Data.DataColumn("ITEM_YEAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_YEAR)
            Me.columnOPEN_QTY = New Global.System.Data.DataColumn("OPEN_QTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPEN_QTY)
            Me.columnRC_QTY_01 = New Global.System.Data.DataColumn("RC_QTY_01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_01)
            Me.columnDO_QTY_01 = New Global.System.Data.DataColumn("DO_QTY_01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_01)
            Me.columnAJ_QTY_01 = New Global.System.Data.DataColumn("AJ_QTY_01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_01)
            Me.columnRI_QTY_01 = New Global.System.Data.DataColumn("RI_QTY_01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_01)
            Me.columnRO_QTY_01 = New Global.System.Data.DataColumn("RO_QTY_01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_01)
            Me.columnRC_QTY_02 = New Global.System.Data.DataColumn("RC_QTY_02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_02)
            Me.columnDO_QTY_02 = New Global.System.Data.DataColumn("DO_QTY_02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_02)
            Me.columnAJ_QTY_02 = New Global.System.Data.DataColumn("AJ_QTY_02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_02)
            Me.columnRI_QTY_02 = New Global.System.Data.DataColumn("RI_QTY_02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_02)
            Me.columnRO_QTY_02 = New Global.System.Data.DataColumn("RO_QTY_02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_02)
            Me.columnRC_QTY_03 = New Global.System.Data.DataColumn("RC_QTY_03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_03)
            Me.columnDO_QTY_03 = New Global.System.Data.DataColumn("DO_QTY_03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_03)
            Me.columnAJ_QTY_03 = New Global.System.Data.DataColumn("AJ_QTY_03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_03)
            Me.columnRI_QTY_03 = New Global.System.Data.DataColumn("RI_QTY_03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_03)
            Me.columnRO_QTY_03 = New Global.System.Data.DataColumn("RO_QTY_03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_03)
            Me.columnRC_QTY_04 = New Global.System.Data.DataColumn("RC_QTY_04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_04)
            Me.columnDO_QTY_04 = New Global.System.Data.DataColumn("DO_QTY_04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_04)
            Me.columnAJ_QTY_04 = New Global.System.Data.DataColumn("AJ_QTY_04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_04)
            Me.columnRI_QTY_04 = New Global.System.Data.DataColumn("RI_QTY_04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_04)
            Me.columnRO_QTY_04 = New Global.System.Data.DataColumn("RO_QTY_04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_04)
            Me.columnRC_QTY_05 = New Global.System.Data.DataColumn("RC_QTY_05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_05)
            Me.columnDO_QTY_05 = New Global.System.Data.DataColumn("DO_QTY_05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_05)
            Me.columnAJ_QTY_05 = New Global.System.Data.DataColumn("AJ_QTY_05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_05)
            Me.columnRI_QTY_05 = New Global.System.Data.DataColumn("RI_QTY_05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_05)
            Me.columnRO_QTY_05 = New Global.System.Data.DataColumn("RO_QTY_05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_05)
            Me.columnRC_QTY_06 = New Global.System.Data.DataColumn("RC_QTY_06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_06)
            Me.columnDO_QTY_06 = New Global.System.Data.DataColumn("DO_QTY_06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_06)
            Me.columnAJ_QTY_06 = New Global.System.Data.DataColumn("AJ_QTY_06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_06)
            Me.columnRI_QTY_06 = New Global.System.Data.DataColumn("RI_QTY_06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_06)
            Me.columnRO_QTY_06 = New Global.System.Data.DataColumn("RO_QTY_06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_06)
            Me.columnRC_QTY_07 = New Global.System.Data.DataColumn("RC_QTY_07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_07)
            Me.columnDO_QTY_07 = New Global.System.Data.DataColumn("DO_QTY_07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_07)
            Me.columnAJ_QTY_07 = New Global.System.Data.DataColumn("AJ_QTY_07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_07)
            Me.columnRI_QTY_07 = New Global.System.Data.DataColumn("RI_QTY_07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_07)
            Me.columnRO_QTY_07 = New Global.System.Data.DataColumn("RO_QTY_07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_07)
            Me.columnRC_QTY_08 = New Global.System.Data.DataColumn("RC_QTY_08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_08)
            Me.columnDO_QTY_08 = New Global.System.Data.DataColumn("DO_QTY_08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_08)
            Me.columnAJ_QTY_08 = New Global.System.Data.DataColumn("AJ_QTY_08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_08)
            Me.columnRI_QTY_08 = New Global.System.Data.DataColumn("RI_QTY_08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_08)
            Me.columnRO_QTY_08 = New Global.System.Data.DataColumn("RO_QTY_08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_08)
            Me.columnRC_QTY_09 = New Global.System.Data.DataColumn("RC_QTY_09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_09)
            Me.columnDO_QTY_09 = New Global.System.Data.DataColumn("DO_QTY_09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_09)
            Me.columnAJ_QTY_09 = New Global.System.Data.DataColumn("AJ_QTY_09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_09)
            Me.columnRI_QTY_09 = New Global.System.Data.DataColumn("RI_QTY_09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_09)
            Me.columnRO_QTY_09 = New Global.System.Data.DataColumn("RO_QTY_09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_09)
            Me.columnRC_QTY_10 = New Global.System.Data.DataColumn("RC_QTY_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_10)
            Me.columnDO_QTY_10 = New Global.System.Data.DataColumn("DO_QTY_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_10)
            Me.columnAJ_QTY_10 = New Global.System.Data.DataColumn("AJ_QTY_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_10)
            Me.columnRI_QTY_10 = New Global.System.Data.DataColumn("RI_QTY_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_10)
            Me.columnRO_QTY_10 = New Global.System.Data.DataColumn("RO_QTY_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_10)
            Me.columnRC_QTY_11 = New Global.System.Data.DataColumn("RC_QTY_11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_11)
            Me.columnDO_QTY_11 = New Global.System.Data.DataColumn("DO_QTY_11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_11)
            Me.columnAJ_QTY_11 = New Global.System.Data.DataColumn("AJ_QTY_11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_11)
            Me.columnRI_QTY_11 = New Global.System.Data.DataColumn("RI_QTY_11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_11)
            Me.columnRO_QTY_11 = New Global.System.Data.DataColumn("RO_QTY_11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_11)
            Me.columnRC_QTY_12 = New Global.System.Data.DataColumn("RC_QTY_12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_12)
            Me.columnDO_QTY_12 = New Global.System.Data.DataColumn("DO_QTY_12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_12)
            Me.columnAJ_QTY_12 = New Global.System.Data.DataColumn("AJ_QTY_12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_12)
            Me.columnRI_QTY_12 = New Global.System.Data.DataColumn("RI_QTY_12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_12)
            Me.columnRO_QTY_12 = New Global.System.Data.DataColumn("RO_QTY_12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_12)
            Me.columnITEM_CODE = New Global.System.Data.DataColumn("ITEM_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_CODE)
            Me.columnITEM_NAME = New Global.System.Data.DataColumn("ITEM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NAME)
            Me.columnRC_QTY = New Global.System.Data.DataColumn("RC_QTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY)
            Me.columnDO_QTY = New Global.System.Data.DataColumn("DO_QTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY)
            Me.columnAJ_QTY = New Global.System.Data.DataColumn("AJ_QTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY)
            Me.columnRI_QTY = New Global.System.Data.DataColumn("RI_QTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY)
            Me.columnRO_QTY = New Global.System.Data.DataColumn("RO_QTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY)
            Me.columnTOTAL_01 = New Global.System.Data.DataColumn("TOTAL_01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_01)
            Me.columnTOTAL_02 = New Global.System.Data.DataColumn("TOTAL_02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_02)
            Me.columnTOTAL_03 = New Global.System.Data.DataColumn("TOTAL_03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_03)
            Me.columnTOTAL_04 = New Global.System.Data.DataColumn("TOTAL_04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_04)
            Me.columnTOTAL_05 = New Global.System.Data.DataColumn("TOTAL_05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_05)
            Me.columnTOTAL_06 = New Global.System.Data.DataColumn("TOTAL_06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_06)
            Me.columnTOTAL_07 = New Global.System.Data.DataColumn("TOTAL_07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_07)
            Me.columnTOTAL_08 = New Global.System.Data.DataColumn("TOTAL_08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_08)
            Me.columnTOTAL_09 = New Global.System.Data.DataColumn("TOTAL_09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_09)
            Me.columnTOTAL_10 = New Global.System.Data.DataColumn("TOTAL_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_10)
            Me.columnTOTAL_11 = New Global.System.Data.DataColumn("TOTAL_11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_11)
            Me.columnTOTAL_12 = New Global.System.Data.DataColumn("TOTAL_12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_12)
            Me.columnTOTAL_YEAR = New Global.System.Data.DataColumn("TOTAL_YEAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_YEAR)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnITMBALNO}, true))
            Me.columnITMBALNO.AutoIncrement = true
            Me.columnITMBALNO.AllowDBNull = false
            Me.columnITMBALNO.ReadOnly = true
            Me.columnITMBALNO.Unique = true
            Me.columnWHNO.AllowDBNull = false
            Me.columnITEM_NO.AllowDBNull = false
            Me.columnITEM_YEAR.AllowDBNull = false
            Me.columnOPEN_QTY.AllowDBNull = false
            Me.columnRC_QTY_01.AllowDBNull = false
            Me.columnDO_QTY_01.AllowDBNull = false
            Me.columnAJ_QTY_01.AllowDBNull = false
            Me.columnRI_QTY_01.AllowDBNull = false
            Me.columnRO_QTY_01.AllowDBNull = false
            Me.columnRC_QTY_02.AllowDBNull = false
            Me.columnDO_QTY_02.AllowDBNull = false
            Me.columnAJ_QTY_02.AllowDBNull = false
            Me.columnRI_QTY_02.AllowDBNull = false
            Me.columnRO_QTY_02.AllowDBNull = false
            Me.columnRC_QTY_03.AllowDBNull = false
            Me.columnDO_QTY_03.AllowDBNull = false
            Me.columnAJ_QTY_03.AllowDBNull = false
            Me.columnRI_QTY_03.AllowDBNull = false
            Me.columnRO_QTY_03.AllowDBNull = false
            Me.columnRC_QTY_04.AllowDBNull = false
            Me.columnDO_QTY_04.AllowDBNull = false
            Me.columnAJ_QTY_04.AllowDBNull = false
            Me.columnRI_QTY_04.AllowDBNull = false
            Me.columnRO_QTY_04.AllowDBNull = false
            Me.columnRC_QTY_05.AllowDBNull = false
            Me.columnDO_QTY_05.AllowDBNull = false
            Me.columnAJ_QTY_05.AllowDBNull = false
            Me.columnRI_QTY_05.AllowDBNull = false
            Me.columnRO_QTY_05.AllowDBNull = false
            Me.columnRC_QTY_06.AllowDBNull = false
            Me.columnDO_QTY_06.AllowDBNull = false
            Me.columnAJ_QTY_06.AllowDBNull = false
            Me.columnRI_QTY_06.AllowDBNull = false
            Me.columnRO_QTY_06.AllowDBNull = false
            Me.columnRC_QTY_07.AllowDBNull = false
            Me.columnDO_QTY_07.AllowDBNull = false
            Me.columnAJ_QTY_07.AllowDBNull = false
            Me.columnRI_QTY_07.AllowDBNull = false
            Me.columnRO_QTY_07.AllowDBNull = false
            Me.columnRC_QTY_08.AllowDBNull = false
            Me.columnDO_QTY_08.AllowDBNull = false
            Me.columnAJ_QTY_08.AllowDBNull = false
            Me.columnRI_QTY_08.AllowDBNull = false
            Me.columnRO_QTY_08.AllowDBNull = false
            Me.columnRC_QTY_09.AllowDBNull = false
            Me.columnDO_QTY_09.AllowDBNull = false
            Me.columnAJ_QTY_09.AllowDBNull = false
            Me.columnRI_QTY_09.AllowDBNull = false
            Me.columnRO_QTY_09.AllowDBNull = false
            Me.columnRC_QTY_10.AllowDBNull = false
            Me.columnDO_QTY_10.AllowDBNull = false
            Me.columnAJ_QTY_10.AllowDBNull = false
            Me.columnRI_QTY_10.AllowDBNull = false
            Me.columnRO_QTY_10.AllowDBNull = false
            Me.columnRC_QTY_11.AllowDBNull = false
            Me.columnDO_QTY_11.AllowDBNull = false
            Me.columnAJ_QTY_11.AllowDBNull = false
            Me.columnRI_QTY_11.AllowDBNull = false
            Me.columnRO_QTY_11.AllowDBNull = false
            Me.columnRC_QTY_12.AllowDBNull = false
            Me.columnDO_QTY_12.AllowDBNull = false
            Me.columnAJ_QTY_12.AllowDBNull = false
            Me.columnRI_QTY_12.AllowDBNull = false
            Me.columnRO_QTY_12.AllowDBNull = false
            Me.columnITEM_CODE.MaxLength = 15
            Me.columnITEM_NAME.MaxLength = 50
            Me.columnRC_QTY.ReadOnly = true
            Me.columnDO_QTY.ReadOnly = true
            Me.columnAJ_QTY.ReadOnly = true
            Me.columnRI_QTY.ReadOnly = true
            Me.columnRO_QTY.ReadOnly = true
            Me.columnTOTAL_01.ReadOnly = true
            Me.columnTOTAL_02.ReadOnly = true
            Me.columnTOTAL_03.ReadOnly = true
            Me.columnTOTAL_04.ReadOnly = true
            Me.columnTOTAL_05.ReadOnly = true
            Me.columnTOTAL_06.ReadOnly = true
            Me.columnTOTAL_07.ReadOnly = true
            Me.columnTOTAL_08.ReadOnly = true
            Me.columnTOTAL_09.ReadOnly = true
            Me.columnTOTAL_10.ReadOnly = true
            Me.columnTOTAL_11.ReadOnly = true
            Me.columnTOTAL_12.ReadOnly = true
            Me.columnTOTAL_YEAR.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_ITEM_BALRow() As TRN_ITEM_BALRow
            Return CType(Me.NewRow,TRN_ITEM_BALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_ITEM_BALRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_ITEM_BALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.RC_QTYColumn.Expression = "RC_QTY_01 + RC_QTY_02 + RC_QTY_03 + RC_QTY_04 + RC_QTY_05 + RC_QTY_06 + RC_QTY_07 + RC_QTY_08 + RC_QTY_09 + RC_QTY_10 + RC_QTY_11 + RC_QTY_12"
            Me.DO_QTYColumn.Expression = "DO_QTY_01 + DO_QTY_02 + DO_QTY_03 + DO_QTY_04 + DO_QTY_05 + DO_QTY_06 + DO_QTY_07 + DO_QTY_08 + DO_QTY_09 + DO_QTY_10 + DO_QTY_11 + DO_QTY_12"
            Me.AJ_QTYColumn.Expression = "AJ_QTY_01 + AJ_QTY_02 + AJ_QTY_03 + AJ_QTY_04 + AJ_QTY_05 + AJ_QTY_06 + AJ_QTY_07 + AJ_QTY_08 + AJ_QTY_09 + AJ_QTY_10 + AJ_QTY_11 + AJ_QTY_12"
            Me.RI_QTYColumn.Expression = "RI_QTY_01 + RI_QTY_02 + RI_QTY_03 + RI_QTY_04 + RI_QTY_05 + RI_QTY_06 + RI_QTY_07 + RI_QTY_08 + RI_QTY_09 + RI_QTY_10 + RI_QTY_11 + RI_QTY_12"
            Me.RO_QTYColumn.Expression = "RO_QTY_01 + RO_QTY_02 + RO_QTY_03 + RO_QTY_04 + RO_QTY_05 + RO_QTY_06 + RO_QTY_07 + RO_QTY_08 + RO_QTY_09 + RO_QTY_10 + RO_QTY_11 + RO_QTY_12"
            Me.TOTAL_01Column.Expression = "OPEN_QTY + RC_QTY_01 + RI_QTY_01 + AJ_QTY_01 - DO_QTY_01 - RO_QTY_01"
            Me.TOTAL_02Column.Expression = "TOTAL_01 + RC_QTY_02 + RI_QTY_02 + AJ_QTY_02 - DO_QTY_02 - RO_QTY_02"
            Me.TOTAL_03Column.Expression = "TOTAL_02 + RC_QTY_03 + RI_QTY_03 + AJ_QTY_03 - DO_QTY_03 - RO_QTY_03"
            Me.TOTAL_04Column.Expression = "TOTAL_03 + RC_QTY_04 + RI_QTY_04 + AJ_QTY_04 - DO_QTY_04 - RO_QTY_04"
            Me.TOTAL_05Column.Expression = "TOTAL_04 + RC_QTY_05 + RI_QTY_05 + AJ_QTY_05 - DO_QTY_05 - RO_QTY_05"
            Me.TOTAL_06Column.Expression = "TOTAL_05 + RC_QTY_06 + RI_QTY_06 + AJ_QTY_06 - DO_QTY_06 - RO_QTY_06"
            Me.TOTAL_07Column.Expression = "TOTAL_06 + RC_QTY_07 + RI_QTY_07 + AJ_QTY_07 - DO_QTY_07 - RO_QTY_07"
            Me.TOTAL_08Column.Expression = "TOTAL_07 + RC_QTY_08 + RI_QTY_08 + AJ_QTY_08 - DO_QTY_08 - RO_QTY_08"
            Me.TOTAL_09Column.Expression = "TOTAL_08 + RC_QTY_09 + RI_QTY_09 + AJ_QTY_09 - DO_QTY_09 - RO_QTY_09"
            Me.TOTAL_10Column.Expression = "TOTAL_09 + RC_QTY_10 + RI_QTY_10 + AJ_QTY_10 - DO_QTY_10 - RO_QTY_10"
            Me.TOTAL_11Column.Expression = "TOTAL_10 + RC_QTY_11 + RI_QTY_11 + AJ_QTY_11 - DO_QTY_11 - RO_QTY_11"
            Me.TOTAL_12Column.Expression = "TOTAL_11 + RC_QTY_12 + RI_QTY_12 + AJ_QTY_12 - DO_QTY_12 - RO_QTY_12"
            Me.TOTAL_YEARColumn.Expression = "TOTAL_12"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_ITEM_BALRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_ITEM_BALRowChanged(Me, New TRN_ITEM_BALRowChangeEvent(CType(e.Row,TRN_ITEM_BALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_ITEM_BALRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_ITEM_BALRowChanging(Me, New TRN_ITEM_BALRowChangeEvent(CType(e.Row,TRN_ITEM_BALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_ITEM_BALRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_ITEM_BALRowDeleted(Me, New TRN_ITEM_BALRowChangeEvent(CType(e.Row,TRN_ITEM_BALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_ITEM_BALRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_ITEM_BALRowDeleting(Me, New TRN_ITEM_BALRowChangeEvent(CType(e.Row,TRN_ITEM_BALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_ITEM_BALRow(ByVal row As TRN_ITEM_BALRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GarvoZaSummaryDataset = New GarvoZaSummaryDataset()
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
            attribute2.FixedValue = "TRN_ITEM_BALDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
