Partial Public Class CSAccInvDataset
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub MST_ACCOUNTRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ACCOUNTRowChangeEvent)
    
    Public Delegate Sub MST_ITEM_TYPERowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ITEM_TYPERowChangeEvent)
    
    Public Delegate Sub MST_ITEMSRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ITEMSRowChangeEvent)
    
    Public Delegate Sub MST_ITMCOLORRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ITMCOLORRowChangeEvent)
    
    Public Delegate Sub MST_ITMSIZERowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ITMSIZERowChangeEvent)
    
    Public Delegate Sub MST_ITMGRPRowChangeEventHandler(ByVal sender As Object, ByVal e As MST_ITMGRPRowChangeEvent)
    
    Public Delegate Sub CheckItemExistsByItmGrpRowChangeEventHandler(ByVal sender As Object, ByVal e As CheckItemExistsByItmGrpRowChangeEvent)
    
    Public Delegate Sub CheckItemExistsByColorRowChangeEventHandler(ByVal sender As Object, ByVal e As CheckItemExistsByColorRowChangeEvent)
    
    Public Delegate Sub CheckItemExistsBySizeRowChangeEventHandler(ByVal sender As Object, ByVal e As CheckItemExistsBySizeRowChangeEvent)
    
    Public Delegate Sub CheckItmHistoryExistsByWarehouseRowChangeEventHandler(ByVal sender As Object, ByVal e As CheckItmHistoryExistsByWarehouseRowChangeEvent)
    
    Public Delegate Sub MST_WAREHOUSERowChangeEventHandler(ByVal sender As Object, ByVal e As MST_WAREHOUSERowChangeEvent)
    
    Public Delegate Sub MST_CLASS1RowChangeEventHandler(ByVal sender As Object, ByVal e As MST_CLASS1RowChangeEvent)
    
    Public Delegate Sub MST_CLASS2RowChangeEventHandler(ByVal sender As Object, ByVal e As MST_CLASS2RowChangeEvent)
    
    Partial Public Class MST_WAREHOUSERow
        Inherits Global.System.Data.DataRow
        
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_CLASS1Row
        Inherits Global.System.Data.DataRow
        
        Private tableMST_CLASS1 As MST_CLASS1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_CLASS1 = CType(Me.Table,MST_CLASS1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLASS1_CODE() As String
            Get
                Return CType(Me(Me.tableMST_CLASS1.CLASS1_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_CLASS1.CLASS1_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLASS1_NAME() As String
            Get
                Return CType(Me(Me.tableMST_CLASS1.CLASS1_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_CLASS1.CLASS1_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ITEMSRows() As MST_ITEMSRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_ITEMS_MST_CLASS1")),MST_ITEMSRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_CLASS2Row
        Inherits Global.System.Data.DataRow
        
        Private tableMST_CLASS2 As MST_CLASS2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_CLASS2 = CType(Me.Table,MST_CLASS2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLASS2_CODE() As String
            Get
                Return CType(Me(Me.tableMST_CLASS2.CLASS2_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_CLASS2.CLASS2_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLASS2_NAME() As String
            Get
                Return CType(Me(Me.tableMST_CLASS2.CLASS2_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_CLASS2.CLASS2_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ITEMSRows() As MST_ITEMSRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_ITEMS_MST_CLASS2")),MST_ITEMSRow())
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ACCOUNTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ACCOUNTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ACCOUNTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ACCOUNTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITEM_TYPERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ITEM_TYPERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ITEM_TYPERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ITEM_TYPERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITEMSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ITEMSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ITEMSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ITEMSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITMCOLORRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ITMCOLORRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ITMCOLORRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ITMCOLORRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITMSIZERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ITMSIZERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ITMSIZERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ITMSIZERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITMGRPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_ITMGRPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_ITMGRPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_ITMGRPRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckItemExistsByItmGrpRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CheckItemExistsByItmGrpRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CheckItemExistsByItmGrpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CheckItemExistsByItmGrpRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckItemExistsByColorRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CheckItemExistsByColorRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CheckItemExistsByColorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CheckItemExistsByColorRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckItemExistsBySizeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CheckItemExistsBySizeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CheckItemExistsBySizeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CheckItemExistsBySizeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckItmHistoryExistsByWarehouseRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CheckItmHistoryExistsByWarehouseRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CheckItmHistoryExistsByWarehouseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CheckItmHistoryExistsByWarehouseRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_WAREHOUSERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_WAREHOUSERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_WAREHOUSERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_WAREHOUSERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_CLASS1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_CLASS1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_CLASS1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_CLASS1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_CLASS2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_CLASS2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_CLASS2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_CLASS2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
