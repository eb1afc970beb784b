Option Strict Off
Option Explicit On

Partial Public Class GALNODEXDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DailySalesByWarehousesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH02VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH02VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH02VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH02VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH03VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH03VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH03VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH03VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH04VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH04VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH04VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH04VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH05VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH05VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH05VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH05VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH06VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH06VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH06VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH06VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH07VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH07VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH07VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH07VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH08VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH08VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH08VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH08VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH09VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH09VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH09VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH09VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH10VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH10VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH10VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH10VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH11VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH11VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH11VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH11VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH12VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH12VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH12VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH12VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH13VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH13VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH13VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH13VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH14VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH14VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH14VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH14VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH15VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH15VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH15VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH15VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH16VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH16VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH16VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH16VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH17VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH17VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH17VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH17VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH18VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH18VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH18VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH18VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH19VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH19VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH19VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH19VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH20VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH20VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH20VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH20VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRAN_DATENull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.TRAN_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRAN_DATENull()
            Me(Me.tableDailySalesByWarehouses.TRAN_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH01VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH01VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH01VALNull()
            Me(Me.tableDailySalesByWarehouses.WH01VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH02VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH02VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH02VALNull()
            Me(Me.tableDailySalesByWarehouses.WH02VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH03VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH03VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH03VALNull()
            Me(Me.tableDailySalesByWarehouses.WH03VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH04VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH04VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH04VALNull()
            Me(Me.tableDailySalesByWarehouses.WH04VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH05VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH05VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH05VALNull()
            Me(Me.tableDailySalesByWarehouses.WH05VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH06VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH06VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH06VALNull()
            Me(Me.tableDailySalesByWarehouses.WH06VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH07VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH07VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH07VALNull()
            Me(Me.tableDailySalesByWarehouses.WH07VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH08VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH08VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH08VALNull()
            Me(Me.tableDailySalesByWarehouses.WH08VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH09VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH09VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH09VALNull()
            Me(Me.tableDailySalesByWarehouses.WH09VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH10VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH10VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH10VALNull()
            Me(Me.tableDailySalesByWarehouses.WH10VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH11VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH11VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH11VALNull()
            Me(Me.tableDailySalesByWarehouses.WH11VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH12VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH12VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH12VALNull()
            Me(Me.tableDailySalesByWarehouses.WH12VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH13VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH13VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH13VALNull()
            Me(Me.tableDailySalesByWarehouses.WH13VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH14VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH14VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH14VALNull()
            Me(Me.tableDailySalesByWarehouses.WH14VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH15VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH15VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH15VALNull()
            Me(Me.tableDailySalesByWarehouses.WH15VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH16VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH16VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH16VALNull()
            Me(Me.tableDailySalesByWarehouses.WH16VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH17VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH17VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH17VALNull()
            Me(Me.tableDailySalesByWarehouses.WH17VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH18VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH18VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH18VALNull()
            Me(Me.tableDailySalesByWarehouses.WH18VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH19VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH19VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH19VALNull()
            Me(Me.tableDailySalesByWarehouses.WH19VALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH20VALNull() As Boolean
            Return Me.IsNull(Me.tableDailySalesByWarehouses.WH20VALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH20VALNull()
            Me(Me.tableDailySalesByWarehouses.WH20VALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WHNAMESRow
        Inherits Global.System.Data.DataRow
        
        Private tableWHNAMES As WHNAMESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWHNAMES = CType(Me.Table,WHNAMESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WHNO() As Integer
            Get
                Return CType(Me(Me.tableWHNAMES.WHNOColumn),Integer)
            End Get
            Set
                Me(Me.tableWHNAMES.WHNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableWHNAMES.WH_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_NAME' in table 'WHNAMES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWHNAMES.WH_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_NAMENull() As Boolean
            Return Me.IsNull(Me.tableWHNAMES.WH_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_NAMENull()
            Me(Me.tableWHNAMES.WH_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_WAREHOUSERow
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
        
    End Class
    
End Class
