Partial Public Class CSAccReporting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvoiceWithTaxRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVDESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceWithTax.INVDESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVDESC' in table 'InvoiceWithTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceWithTax.INVDESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVAMT() As Decimal
            Get
                Return CType(Me(Me.tableInvoiceWithTax.INVAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvoiceWithTax.INVAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_AMT1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceWithTax.TAX_AMT1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_AMT1' in table 'InvoiceWithTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceWithTax.TAX_AMT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_AMT2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceWithTax.TAX_AMT2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_AMT2' in table 'InvoiceWithTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceWithTax.TAX_AMT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_CODE1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceWithTax.TAX_CODE1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_CODE1' in table 'InvoiceWithTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceWithTax.TAX_CODE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_CODE2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceWithTax.TAX_CODE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_CODE2' in table 'InvoiceWithTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceWithTax.TAX_CODE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_NAME1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceWithTax.TAX_NAME1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_NAME1' in table 'InvoiceWithTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceWithTax.TAX_NAME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceWithTax.TAX_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_NAME2' in table 'InvoiceWithTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceWithTax.TAX_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMESTIC_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceWithTax.DOMESTIC_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOMESTIC_AMT' in table 'InvoiceWithTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceWithTax.DOMESTIC_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMESTIC_TAX1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceWithTax.DOMESTIC_TAX1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOMESTIC_TAX1' in table 'InvoiceWithTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceWithTax.DOMESTIC_TAX1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMESTIC_TAX2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceWithTax.DOMESTIC_TAX2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOMESTIC_TAX2' in table 'InvoiceWithTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceWithTax.DOMESTIC_TAX2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_RATE() As Decimal
            Get
                Return CType(Me(Me.tableInvoiceWithTax.CURR_RATEColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvoiceWithTax.CURR_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINVDESCNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceWithTax.INVDESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINVDESCNull()
            Me(Me.tableInvoiceWithTax.INVDESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_AMT1Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceWithTax.TAX_AMT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_AMT1Null()
            Me(Me.tableInvoiceWithTax.TAX_AMT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_AMT2Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceWithTax.TAX_AMT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_AMT2Null()
            Me(Me.tableInvoiceWithTax.TAX_AMT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_CODE1Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceWithTax.TAX_CODE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_CODE1Null()
            Me(Me.tableInvoiceWithTax.TAX_CODE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_CODE2Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceWithTax.TAX_CODE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_CODE2Null()
            Me(Me.tableInvoiceWithTax.TAX_CODE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_NAME1Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceWithTax.TAX_NAME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_NAME1Null()
            Me(Me.tableInvoiceWithTax.TAX_NAME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceWithTax.TAX_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_NAME2Null()
            Me(Me.tableInvoiceWithTax.TAX_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOMESTIC_AMTNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceWithTax.DOMESTIC_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOMESTIC_AMTNull()
            Me(Me.tableInvoiceWithTax.DOMESTIC_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOMESTIC_TAX1Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceWithTax.DOMESTIC_TAX1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOMESTIC_TAX1Null()
            Me(Me.tableInvoiceWithTax.DOMESTIC_TAX1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOMESTIC_TAX2Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceWithTax.DOMESTIC_TAX2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOMESTIC_TAX2Null()
            Me(Me.tableInvoiceWithTax.DOMESTIC_TAX2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class STKTAKELISTRow
        Inherits Global.System.Data.DataRow
        
        Private tableSTKTAKELIST As STKTAKELISTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSTKTAKELIST = CType(Me.Table,STKTAKELISTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTKTAKELIST.ITEM_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_CODE' in table 'STKTAKELIST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTKTAKELIST.ITEM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTKTAKELIST.ITEM_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_NAME' in table 'STKTAKELIST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTKTAKELIST.ITEM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BALQTY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSTKTAKELIST.BALQTYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BALQTY' in table 'STKTAKELIST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTKTAKELIST.BALQTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITEM_CODENull() As Boolean
            Return Me.IsNull(Me.tableSTKTAKELIST.ITEM_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEM_CODENull()
            Me(Me.tableSTKTAKELIST.ITEM_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITEM_NAMENull() As Boolean
            Return Me.IsNull(Me.tableSTKTAKELIST.ITEM_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEM_NAMENull()
            Me(Me.tableSTKTAKELIST.ITEM_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBALQTYNull() As Boolean
            Return Me.IsNull(Me.tableSTKTAKELIST.BALQTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBALQTYNull()
            Me(Me.tableSTKTAKELIST.BALQTYColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ReportBLBudgetRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ReportBLBudgetRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ReportBLBudgetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ReportBLBudgetRow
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
    Public Class TRN_APINVRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRN_APINVRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRN_APINVRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRN_APINVRow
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
    Public Class MST_VENDORRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_VENDORRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MST_VENDORRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MST_VENDORRow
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
    Public Class SMY_CUSTAGERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SMY_CUSTAGERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SMY_CUSTAGERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SMY_CUSTAGERow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_CUSTOMERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MST_CUSTOMERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
    End Class
    
End Class
