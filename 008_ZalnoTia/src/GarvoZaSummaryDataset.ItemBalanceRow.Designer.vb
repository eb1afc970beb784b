Option Strict Off
Option Explicit On

Partial Public Class GarvoZaSummaryDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_ITEM_BALRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_ITEM_BAL As TRN_ITEM_BALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_ITEM_BAL = CType(Me.Table,TRN_ITEM_BALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITMBALNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.ITMBALNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.ITMBALNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WHNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.WHNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.WHNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NO() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.ITEM_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.ITEM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_YEAR() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.ITEM_YEARColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.ITEM_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPEN_QTY() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.OPEN_QTYColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.OPEN_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_01() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_01Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_01() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_01Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_01() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_01Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_01() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_01Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_01() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_01Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_02() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_02Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_02() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_02Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_02() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_02Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_02() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_02Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_02() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_02Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_03() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_03Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_03() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_03Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_03() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_03Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_03() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_03Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_03() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_03Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_04() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_04Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_04() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_04Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_04() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_04Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_04() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_04Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_04() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_04Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_05() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_05Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_05() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_05Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_05() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_05Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_05() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_05Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_05() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_05Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_06() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_06Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_06() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_06Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_06() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_06Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_06() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_06Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_06() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_06Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_07() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_07Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_07() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_07Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_07() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_07Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_07() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_07Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_07() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_07Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_08() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_08Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_08() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_08Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_08() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_08Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_08() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_08Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_08() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_08Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_09() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_09Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_09() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_09Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_09() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_09Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_09() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_09Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_09() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_09Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_10() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_10Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_10() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_10Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_10() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_10Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_10() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_10Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_10() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_10Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_11() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_11Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_11() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_11Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_11() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_11Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_11() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_11Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_11() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_11Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_12() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_12Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_12() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_12Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_12() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_12Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_12() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_12Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_12() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_12Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.ITEM_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_CODE' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.ITEM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.ITEM_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_NAME' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.ITEM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RC_QTY' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DO_QTY' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AJ_QTY' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RI_QTY' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RO_QTY' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.TOTAL_01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_01' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.TOTAL_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.TOTAL_02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_02' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.TOTAL_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.TOTAL_03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_03' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.TOTAL_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.TOTAL_04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_04' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.TOTAL_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_05() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.TOTAL_05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_05' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.TOTAL_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_06() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.TOTAL_06Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_06' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.TOTAL_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_07() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.TOTAL_07Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_07' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.TOTAL_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_08() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.TOTAL_08Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_08' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.TOTAL_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_09() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.TOTAL_09Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_09' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.TOTAL_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.TOTAL_10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_10' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.TOTAL_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.TOTAL_11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_11' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.TOTAL_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.TOTAL_12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_12' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.TOTAL_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_YEAR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ITEM_BAL.TOTAL_YEARColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_YEAR' in table 'TRN_ITEM_BAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.TOTAL_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITEM_CODENull() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.ITEM_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEM_CODENull()
            Me(Me.tableTRN_ITEM_BAL.ITEM_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITEM_NAMENull() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.ITEM_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEM_NAMENull()
            Me(Me.tableTRN_ITEM_BAL.ITEM_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRC_QTYNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.RC_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRC_QTYNull()
            Me(Me.tableTRN_ITEM_BAL.RC_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDO_QTYNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.DO_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDO_QTYNull()
            Me(Me.tableTRN_ITEM_BAL.DO_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAJ_QTYNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.AJ_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAJ_QTYNull()
            Me(Me.tableTRN_ITEM_BAL.AJ_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRI_QTYNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.RI_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRI_QTYNull()
            Me(Me.tableTRN_ITEM_BAL.RI_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRO_QTYNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.RO_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRO_QTYNull()
            Me(Me.tableTRN_ITEM_BAL.RO_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_01Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.TOTAL_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_01Null()
            Me(Me.tableTRN_ITEM_BAL.TOTAL_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_02Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.TOTAL_02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_02Null()
            Me(Me.tableTRN_ITEM_BAL.TOTAL_02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_03Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.TOTAL_03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_03Null()
            Me(Me.tableTRN_ITEM_BAL.TOTAL_03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_04Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.TOTAL_04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_04Null()
            Me(Me.tableTRN_ITEM_BAL.TOTAL_04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_05Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.TOTAL_05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_05Null()
            Me(Me.tableTRN_ITEM_BAL.TOTAL_05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_06Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.TOTAL_06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_06Null()
            Me(Me.tableTRN_ITEM_BAL.TOTAL_06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_07Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.TOTAL_07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_07Null()
            Me(Me.tableTRN_ITEM_BAL.TOTAL_07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_08Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.TOTAL_08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_08Null()
            Me(Me.tableTRN_ITEM_BAL.TOTAL_08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_09Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.TOTAL_09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_09Null()
            Me(Me.tableTRN_ITEM_BAL.TOTAL_09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_10Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.TOTAL_10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_10Null()
            Me(Me.tableTRN_ITEM_BAL.TOTAL_10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_11Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.TOTAL_11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_11Null()
            Me(Me.tableTRN_ITEM_BAL.TOTAL_11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_12Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.TOTAL_12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_12Null()
            Me(Me.tableTRN_ITEM_BAL.TOTAL_12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_YEARNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ITEM_BAL.TOTAL_YEARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_YEARNull()
            Me(Me.tableTRN_ITEM_BAL.TOTAL_YEARColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
