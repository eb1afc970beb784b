Option Strict Off
Option Explicit On

Partial Public Class POSDBDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_POSUSERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSUSERNO() As Integer
            Get
                Return CType(Me(Me.tableMST_POSUSER.POSUSERNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_POSUSER.POSUSERNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSUSER_CODE() As String
            Get
                Return CType(Me(Me.tableMST_POSUSER.POSUSER_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_POSUSER.POSUSER_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSUSER_NAME() As String
            Get
                Return CType(Me(Me.tableMST_POSUSER.POSUSER_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_POSUSER.POSUSER_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSUSER_GRP() As Integer
            Get
                Return CType(Me(Me.tableMST_POSUSER.POSUSER_GRPColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_POSUSER.POSUSER_GRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSUSER_PASS() As Byte()
            Get
                Return CType(Me(Me.tableMST_POSUSER.POSUSER_PASSColumn),Byte())
            End Get
            Set
                Me(Me.tableMST_POSUSER.POSUSER_PASSColumn) = value
            End Set
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_WAREHOUSERow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_WAREHOUSE As MST_WAREHOUSEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_WAREHOUSE = CType(Me.Table,MST_WAREHOUSEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WHNO() As Integer
            Get
                Return CType(Me(Me.tableMST_WAREHOUSE.WHNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WHNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_NAME' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WH_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_ADDR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_ADDR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_ADDR1' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WH_ADDR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_ADDR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_ADDR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_ADDR2' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WH_ADDR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_ADDR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_ADDR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_ADDR3' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WH_ADDR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_ADDR4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_ADDR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_ADDR4' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WH_ADDR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_PHONE' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WH_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_FAX' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WH_FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACT() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.CONTACTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.CONTACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_NAMENull()
            Me(Me.tableMST_WAREHOUSE.WH_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_ADDR1Null() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_ADDR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_ADDR1Null()
            Me(Me.tableMST_WAREHOUSE.WH_ADDR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_ADDR2Null() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_ADDR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_ADDR2Null()
            Me(Me.tableMST_WAREHOUSE.WH_ADDR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_ADDR3Null() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_ADDR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_ADDR3Null()
            Me(Me.tableMST_WAREHOUSE.WH_ADDR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_ADDR4Null() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_ADDR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_ADDR4Null()
            Me(Me.tableMST_WAREHOUSE.WH_ADDR4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_PHONENull() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_PHONENull()
            Me(Me.tableMST_WAREHOUSE.WH_PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_FAXNull() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_FAXNull()
            Me(Me.tableMST_WAREHOUSE.WH_FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACTNull() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.CONTACTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACTNull()
            Me(Me.tableMST_WAREHOUSE.CONTACTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_ITEM_BALRow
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
        
    End Class
    
End Class
