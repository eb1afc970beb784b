Option Strict Off
Option Explicit On

Partial Public Class CSAccReporting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SMY_TRIAL_BALANCERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_CODE() As String
            Get
                Return CType(Me(Me.tableSMY_TRIAL_BALANCE.ACC_CODEColumn),String)
            End Get
            Set
                Me(Me.tableSMY_TRIAL_BALANCE.ACC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMY_TRIAL_BALANCE.ACC_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_NAME' in table 'SMY_TRIAL_BALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMY_TRIAL_BALANCE.ACC_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMY_TRIAL_BALANCE.TYPE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE_NAME' in table 'SMY_TRIAL_BALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMY_TRIAL_BALANCE.TYPE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSMY_TRIAL_BALANCE.ACC_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_AMT' in table 'SMY_TRIAL_BALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMY_TRIAL_BALANCE.ACC_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEBIT_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSMY_TRIAL_BALANCE.DEBIT_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBIT_AMT' in table 'SMY_TRIAL_BALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMY_TRIAL_BALANCE.DEBIT_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREDIT_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSMY_TRIAL_BALANCE.CREDIT_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_AMT' in table 'SMY_TRIAL_BALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMY_TRIAL_BALANCE.CREDIT_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_NAMENull() As Boolean
            Return Me.IsNull(Me.tableSMY_TRIAL_BALANCE.ACC_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_NAMENull()
            Me(Me.tableSMY_TRIAL_BALANCE.ACC_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableSMY_TRIAL_BALANCE.TYPE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_NAMENull()
            Me(Me.tableSMY_TRIAL_BALANCE.TYPE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_AMTNull() As Boolean
            Return Me.IsNull(Me.tableSMY_TRIAL_BALANCE.ACC_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_AMTNull()
            Me(Me.tableSMY_TRIAL_BALANCE.ACC_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEBIT_AMTNull() As Boolean
            Return Me.IsNull(Me.tableSMY_TRIAL_BALANCE.DEBIT_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEBIT_AMTNull()
            Me(Me.tableSMY_TRIAL_BALANCE.DEBIT_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREDIT_AMTNull() As Boolean
            Return Me.IsNull(Me.tableSMY_TRIAL_BALANCE.CREDIT_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREDIT_AMTNull()
            Me(Me.tableSMY_TRIAL_BALANCE.CREDIT_AMTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ReportBLPLRow
        Inherits Global.System.Data.DataRow
        
        Private tableReportBLPL As ReportBLPLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReportBLPL = CType(Me.Table,ReportBLPLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RPTTYPE_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.RPTTYPE_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RPTTYPE_CODE' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.RPTTYPE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRINTDESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.PRINTDESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRINTDESC' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.PRINTDESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MTH_TOTALAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.MTH_TOTALAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTH_TOTALAMT' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.MTH_TOTALAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MTH_BUDGETAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.MTH_BUDGETAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTH_BUDGETAMT' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.MTH_BUDGETAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MTH_VARAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.MTH_VARAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTH_VARAMT' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.MTH_VARAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTALAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.TOTALAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALAMT' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.TOTALAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUDGETAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.BUDGETAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGETAMT' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.BUDGETAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VARAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.VARAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VARAMT' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.VARAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LMTH_TOTALAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.LMTH_TOTALAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LMTH_TOTALAMT' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.LMTH_TOTALAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LMTH_BUDGETAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.LMTH_BUDGETAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LMTH_BUDGETAMT' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.LMTH_BUDGETAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LMTH_VARAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.LMTH_VARAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LMTH_VARAMT' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.LMTH_VARAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LTOTALAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.LTOTALAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LTOTALAMT' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.LTOTALAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LBUDGETAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.LBUDGETAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LBUDGETAMT' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.LBUDGETAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LVARAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.LVARAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LVARAMT' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.LVARAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CMPYTOTAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.CMPYTOTALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CMPYTOTAL' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.CMPYTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CMPMTOTAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.CMPMTOTALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CMPMTOTAL' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.CMPMTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SORTORDER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportBLPL.SORTORDERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SORTORDER' in table 'ReportBLPL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportBLPL.SORTORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRPTTYPE_CODENull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.RPTTYPE_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRPTTYPE_CODENull()
            Me(Me.tableReportBLPL.RPTTYPE_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRINTDESCNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.PRINTDESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRINTDESCNull()
            Me(Me.tableReportBLPL.PRINTDESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMTH_TOTALAMTNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.MTH_TOTALAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMTH_TOTALAMTNull()
            Me(Me.tableReportBLPL.MTH_TOTALAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMTH_BUDGETAMTNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.MTH_BUDGETAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMTH_BUDGETAMTNull()
            Me(Me.tableReportBLPL.MTH_BUDGETAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMTH_VARAMTNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.MTH_VARAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMTH_VARAMTNull()
            Me(Me.tableReportBLPL.MTH_VARAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALAMTNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.TOTALAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALAMTNull()
            Me(Me.tableReportBLPL.TOTALAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUDGETAMTNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.BUDGETAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUDGETAMTNull()
            Me(Me.tableReportBLPL.BUDGETAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVARAMTNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.VARAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVARAMTNull()
            Me(Me.tableReportBLPL.VARAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLMTH_TOTALAMTNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.LMTH_TOTALAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLMTH_TOTALAMTNull()
            Me(Me.tableReportBLPL.LMTH_TOTALAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLMTH_BUDGETAMTNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.LMTH_BUDGETAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLMTH_BUDGETAMTNull()
            Me(Me.tableReportBLPL.LMTH_BUDGETAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLMTH_VARAMTNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.LMTH_VARAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLMTH_VARAMTNull()
            Me(Me.tableReportBLPL.LMTH_VARAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLTOTALAMTNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.LTOTALAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLTOTALAMTNull()
            Me(Me.tableReportBLPL.LTOTALAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLBUDGETAMTNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.LBUDGETAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLBUDGETAMTNull()
            Me(Me.tableReportBLPL.LBUDGETAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLVARAMTNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.LVARAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLVARAMTNull()
            Me(Me.tableReportBLPL.LVARAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCMPYTOTALNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.CMPYTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCMPYTOTALNull()
            Me(Me.tableReportBLPL.CMPYTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCMPMTOTALNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.CMPMTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCMPMTOTALNull()
            Me(Me.tableReportBLPL.CMPMTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSORTORDERNull() As Boolean
            Return Me.IsNull(Me.tableReportBLPL.SORTORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSORTORDERNull()
            Me(Me.tableReportBLPL.SORTORDERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SMY_INVPAYDETAILRow
        Inherits Global.System.Data.DataRow
        
        Private tableSMY_INVPAYDETAIL As SMY_INVPAYDETAILDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSMY_INVPAYDETAIL = CType(Me.Table,SMY_INVPAYDETAILDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARINVNO() As Integer
            Get
                Return CType(Me(Me.tableSMY_INVPAYDETAIL.ARINVNOColumn),Integer)
            End Get
            Set
                Me(Me.tableSMY_INVPAYDETAIL.ARINVNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHEQUE_CODE() As String
            Get
                Return CType(Me(Me.tableSMY_INVPAYDETAIL.ARCHEQUE_CODEColumn),String)
            End Get
            Set
                Me(Me.tableSMY_INVPAYDETAIL.ARCHEQUE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHEQUEAMT() As Decimal
            Get
                Return CType(Me(Me.tableSMY_INVPAYDETAIL.CHEQUEAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableSMY_INVPAYDETAIL.CHEQUEAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHEQUE_DATE() As Date
            Get
                Return CType(Me(Me.tableSMY_INVPAYDETAIL.CHEQUE_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableSMY_INVPAYDETAIL.CHEQUE_DATEColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class InvoiceWithTaxRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvoiceWithTax As InvoiceWithTaxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvoiceWithTax = CType(Me.Table,InvoiceWithTaxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVOICENO() As String
            Get
                Return CType(Me(Me.tableInvoiceWithTax.INVOICENOColumn),String)
            End Get
            Set
                Me(Me.tableInvoiceWithTax.INVOICENOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
