Option Strict Off
Option Explicit On

Partial Public Class CSAccReporting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportBLBudgetRow
        Inherits Global.System.Data.DataRow
        
        Private tableReportBLBudget As ReportBLBudgetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVARAMTNull()
            Me(Me.tableReportBLBudget.VARAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRPTTYPE_CODENull() As Boolean
            Return Me.IsNull(Me.tableReportBLBudget.RPTTYPE_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRPTTYPE_CODENull()
            Me(Me.tableReportBLBudget.RPTTYPE_CODEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_APINVRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_APINV As TRN_APINVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_APINV = CType(Me.Table,TRN_APINVDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDOR_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_APINV.VENDOR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_APINV.VENDOR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDOR_NAME() As String
            Get
                Return CType(Me(Me.tableTRN_APINV.VENDOR_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_APINV.VENDOR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVOICENO() As String
            Get
                Return CType(Me(Me.tableTRN_APINV.INVOICENOColumn),String)
            End Get
            Set
                Me(Me.tableTRN_APINV.INVOICENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVDATE() As Date
            Get
                Return CType(Me(Me.tableTRN_APINV.INVDATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_APINV.INVDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUEDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTRN_APINV.DUEDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUEDATE' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.DUEDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_APINV.INVAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVAMT' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.INVAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIDAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_APINV.PAIDAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAIDAMT' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.PAIDAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_APINV.DISCAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCAMT' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.DISCAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIDDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTRN_APINV.PAIDDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAIDDATE' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.PAIDDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OWAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_APINV.OWAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OWAMT' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.OWAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUEDATENull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.DUEDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUEDATENull()
            Me(Me.tableTRN_APINV.DUEDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINVAMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.INVAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINVAMTNull()
            Me(Me.tableTRN_APINV.INVAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAIDAMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.PAIDAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAIDAMTNull()
            Me(Me.tableTRN_APINV.PAIDAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCAMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.DISCAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCAMTNull()
            Me(Me.tableTRN_APINV.DISCAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAIDDATENull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.PAIDDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAIDDATENull()
            Me(Me.tableTRN_APINV.PAIDDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOWAMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.OWAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOWAMTNull()
            Me(Me.tableTRN_APINV.OWAMTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_VENDORRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_VENDOR As MST_VENDORDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_VENDOR = CType(Me.Table,MST_VENDORDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDOR_CODE() As String
            Get
                Return CType(Me(Me.tableMST_VENDOR.VENDOR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_VENDOR.VENDOR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDOR_NAME() As String
            Get
                Return CType(Me(Me.tableMST_VENDOR.VENDOR_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_VENDOR.VENDOR_NAMEColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SMY_CUSTAGERow
        Inherits Global.System.Data.DataRow
        
        Private tableSMY_CUSTAGE As SMY_CUSTAGEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSMY_CUSTAGE = CType(Me.Table,SMY_CUSTAGEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMER_CODE() As String
            Get
                Return CType(Me(Me.tableSMY_CUSTAGE.CUSTOMER_CODEColumn),String)
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.CUSTOMER_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMER_NAME() As String
            Get
                Return CType(Me(Me.tableSMY_CUSTAGE.CUSTOMER_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.CUSTOMER_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVOICENO() As String
            Get
                Return CType(Me(Me.tableSMY_CUSTAGE.INVOICENOColumn),String)
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.INVOICENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVDATE() As Date
            Get
                Return CType(Me(Me.tableSMY_CUSTAGE.INVDATEColumn),Date)
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.INVDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVAMT() As Decimal
            Get
                Return CType(Me(Me.tableSMY_CUSTAGE.INVAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.INVAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIDAMT() As Decimal
            Get
                Return CType(Me(Me.tableSMY_CUSTAGE.PAIDAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.PAIDAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_RATE() As Decimal
            Get
                Return CType(Me(Me.tableSMY_CUSTAGE.CURR_RATEColumn),Decimal)
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.CURR_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMESTIC_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSMY_CUSTAGE.DOMESTIC_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOMESTIC_AMT' in table 'SMY_CUSTAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.DOMESTIC_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMESTIC_PAID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSMY_CUSTAGE.DOMESTIC_PAIDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOMESTIC_PAID' in table 'SMY_CUSTAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.DOMESTIC_PAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMESTIC_OW() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSMY_CUSTAGE.DOMESTIC_OWColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOMESTIC_OW' in table 'SMY_CUSTAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.DOMESTIC_OWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OW_030() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSMY_CUSTAGE.OW_030Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OW_030' in table 'SMY_CUSTAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.OW_030Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OW_060() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSMY_CUSTAGE.OW_060Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OW_060' in table 'SMY_CUSTAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.OW_060Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OW_090() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSMY_CUSTAGE.OW_090Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OW_090' in table 'SMY_CUSTAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.OW_090Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OW_120() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSMY_CUSTAGE.OW_120Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OW_120' in table 'SMY_CUSTAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.OW_120Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OW_ABV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSMY_CUSTAGE.OW_ABVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OW_ABV' in table 'SMY_CUSTAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.OW_ABVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSMY_CUSTAGE.AGEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGE' in table 'SMY_CUSTAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.AGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCAMT() As Decimal
            Get
                Return CType(Me(Me.tableSMY_CUSTAGE.DISCAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableSMY_CUSTAGE.DISCAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOMESTIC_AMTNull() As Boolean
            Return Me.IsNull(Me.tableSMY_CUSTAGE.DOMESTIC_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOMESTIC_AMTNull()
            Me(Me.tableSMY_CUSTAGE.DOMESTIC_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOMESTIC_PAIDNull() As Boolean
            Return Me.IsNull(Me.tableSMY_CUSTAGE.DOMESTIC_PAIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOMESTIC_PAIDNull()
            Me(Me.tableSMY_CUSTAGE.DOMESTIC_PAIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOMESTIC_OWNull() As Boolean
            Return Me.IsNull(Me.tableSMY_CUSTAGE.DOMESTIC_OWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOMESTIC_OWNull()
            Me(Me.tableSMY_CUSTAGE.DOMESTIC_OWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOW_030Null() As Boolean
            Return Me.IsNull(Me.tableSMY_CUSTAGE.OW_030Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOW_030Null()
            Me(Me.tableSMY_CUSTAGE.OW_030Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOW_060Null() As Boolean
            Return Me.IsNull(Me.tableSMY_CUSTAGE.OW_060Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOW_060Null()
            Me(Me.tableSMY_CUSTAGE.OW_060Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOW_090Null() As Boolean
            Return Me.IsNull(Me.tableSMY_CUSTAGE.OW_090Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOW_090Null()
            Me(Me.tableSMY_CUSTAGE.OW_090Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOW_120Null() As Boolean
            Return Me.IsNull(Me.tableSMY_CUSTAGE.OW_120Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOW_120Null()
            Me(Me.tableSMY_CUSTAGE.OW_120Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOW_ABVNull() As Boolean
            Return Me.IsNull(Me.tableSMY_CUSTAGE.OW_ABVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOW_ABVNull()
            Me(Me.tableSMY_CUSTAGE.OW_ABVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGENull() As Boolean
            Return Me.IsNull(Me.tableSMY_CUSTAGE.AGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGENull()
            Me(Me.tableSMY_CUSTAGE.AGEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_CUSTOMERRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_CUSTOMER As MST_CUSTOMERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_CUSTOMER = CType(Me.Table,MST_CUSTOMERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMER_CODE() As String
            Get
                Return CType(Me(Me.tableMST_CUSTOMER.CUSTOMER_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.CUSTOMER_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMER_NAME() As String
            Get
                Return CType(Me(Me.tableMST_CUSTOMER.CUSTOMER_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.CUSTOMER_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.ADDR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDR1' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.ADDR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.ADDR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDR2' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.ADDR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.ADDR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDR3' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.ADDR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDR4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.ADDR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDR4' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.ADDR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAX' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR1Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.ADDR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR1Null()
            Me(Me.tableMST_CUSTOMER.ADDR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR2Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.ADDR2Column)
        End Function
        
    End Class
    
End Class
