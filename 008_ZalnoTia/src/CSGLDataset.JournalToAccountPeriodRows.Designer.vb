Option Strict Off
Option Explicit On

Partial     Public Class CSGLDataset
        Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_ACCOUNTRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ACCOUNT As MST_ACCOUNTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRETAINED_EARNINGSNull()
            Me(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIS_ACTIVENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.IS_ACTIVEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIS_ACTIVENull()
            Me(Me.tableMST_ACCOUNT.IS_ACTIVEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_GNLJNLDRows() As TRN_GNLJNLDRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_GNLJNLD_ACC_CODE")),TRN_GNLJNLDRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_ACCPERIODRows() As TRN_ACCPERIODRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_ACCPERIOD_ACC_CODE")),TRN_ACCPERIODRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_GNLJNLRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_GNLJNL As TRN_GNLJNLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_GNLJNL = CType(Me.Table,TRN_GNLJNLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GNLJNLNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_GNLJNL.GNLJNLNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_GNLJNL.GNLJNLNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JNL_DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_GNLJNL.JNL_DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JNL_DESC' in table 'TRN_GNLJNL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_GNLJNL.JNL_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JNL_DATE() As Date
            Get
                Return CType(Me(Me.tableTRN_GNLJNL.JNL_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_GNLJNL.JNL_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JNL_AMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_GNLJNL.JNL_AMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_GNLJNL.JNL_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Short
            Get
                Return CType(Me(Me.tableTRN_GNLJNL.ACC_YEARColumn),Short)
            End Get
            Set
                Me(Me.tableTRN_GNLJNL.ACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD() As Byte
            Get
                Return CType(Me(Me.tableTRN_GNLJNL.ACC_PERIODColumn),Byte)
            End Get
            Set
                Me(Me.tableTRN_GNLJNL.ACC_PERIODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_GNLJNL.CURR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_GNLJNL.CURR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_RATE() As Decimal
            Get
                Return CType(Me(Me.tableTRN_GNLJNL.CURR_RATEColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_GNLJNL.CURR_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_DEBIT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_GNLJNL.TOTAL_DEBITColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_DEBIT' in table 'TRN_GNLJNL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_GNLJNL.TOTAL_DEBITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_CREDIT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_GNLJNL.TOTAL_CREDITColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_CREDIT' in table 'TRN_GNLJNL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_GNLJNL.TOTAL_CREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_DIFF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_GNLJNL.TOTAL_DIFFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_DIFF' in table 'TRN_GNLJNL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_GNLJNL.TOTAL_DIFFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JNL_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_GNLJNL.JNL_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JNL_CODE' in table 'TRN_GNLJNL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_GNLJNL.JNL_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_CURRENCYRow() As MST_CURRENCYRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_GNLJNL_MST_CURRENCY")),MST_CURRENCYRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_GNLJNL_MST_CURRENCY"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJNL_DESCNull() As Boolean
            Return Me.IsNull(Me.tableTRN_GNLJNL.JNL_DESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJNL_DESCNull()
            Me(Me.tableTRN_GNLJNL.JNL_DESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_DEBITNull() As Boolean
            Return Me.IsNull(Me.tableTRN_GNLJNL.TOTAL_DEBITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_DEBITNull()
            Me(Me.tableTRN_GNLJNL.TOTAL_DEBITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_CREDITNull() As Boolean
            Return Me.IsNull(Me.tableTRN_GNLJNL.TOTAL_CREDITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_CREDITNull()
            Me(Me.tableTRN_GNLJNL.TOTAL_CREDITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_DIFFNull() As Boolean
            Return Me.IsNull(Me.tableTRN_GNLJNL.TOTAL_DIFFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_DIFFNull()
            Me(Me.tableTRN_GNLJNL.TOTAL_DIFFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJNL_CODENull() As Boolean
            Return Me.IsNull(Me.tableTRN_GNLJNL.JNL_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJNL_CODENull()
            Me(Me.tableTRN_GNLJNL.JNL_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_GNLJNLDRows() As TRN_GNLJNLDRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_GNLJNLD_GNLJNLNO")),TRN_GNLJNLDRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_GNLJNLDRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_GNLJNLD As TRN_GNLJNLDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_GNLJNLD = CType(Me.Table,TRN_GNLJNLDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GNLJNLDNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_GNLJNLD.GNLJNLDNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_GNLJNLD.GNLJNLDNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GNLJNLNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_GNLJNLD.GNLJNLNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_GNLJNLD.GNLJNLNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_GNLJNLD.ACC_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_GNLJNLD.ACC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_MEMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_GNLJNLD.ACC_MEMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_MEMO' in table 'TRN_GNLJNLD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_GNLJNLD.ACC_MEMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_AMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_GNLJNLD.ACC_AMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_GNLJNLD.ACC_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_DEBIT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_GNLJNLD.ACC_DEBITColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_DEBIT' in table 'TRN_GNLJNLD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_GNLJNLD.ACC_DEBITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_CREDIT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_GNLJNLD.ACC_CREDITColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_CREDIT' in table 'TRN_GNLJNLD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_GNLJNLD.ACC_CREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCOUNTRow() As MST_ACCOUNTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_GNLJNLD_ACC_CODE")),MST_ACCOUNTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_GNLJNLD_ACC_CODE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_GNLJNLRow() As TRN_GNLJNLRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_GNLJNLD_GNLJNLNO")),TRN_GNLJNLRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_GNLJNLD_GNLJNLNO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_MEMONull() As Boolean
            Return Me.IsNull(Me.tableTRN_GNLJNLD.ACC_MEMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_MEMONull()
            Me(Me.tableTRN_GNLJNLD.ACC_MEMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_DEBITNull() As Boolean
            Return Me.IsNull(Me.tableTRN_GNLJNLD.ACC_DEBITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_DEBITNull()
            Me(Me.tableTRN_GNLJNLD.ACC_DEBITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_CREDITNull() As Boolean
            Return Me.IsNull(Me.tableTRN_GNLJNLD.ACC_CREDITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_CREDITNull()
            Me(Me.tableTRN_GNLJNLD.ACC_CREDITColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SYS_ACCTYPERow
        Inherits Global.System.Data.DataRow
        
        Private tableSYS_ACCTYPE As SYS_ACCTYPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSYS_ACCTYPE = CType(Me.Table,SYS_ACCTYPEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_TYPE() As Byte
            Get
                Return CType(Me(Me.tableSYS_ACCTYPE.ACC_TYPEColumn),Byte)
            End Get
            Set
                Me(Me.tableSYS_ACCTYPE.ACC_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYS_ACCTYPE.TYPE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE_NAME' in table 'SYS_ACCTYPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYS_ACCTYPE.TYPE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableSYS_ACCTYPE.TYPE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_NAMENull()
            Me(Me.tableSYS_ACCTYPE.TYPE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_ACCHISTORYRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_ACCHISTORY As TRN_ACCHISTORYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_ACCHISTORY = CType(Me.Table,TRN_ACCHISTORYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORYNO() As Long
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.HISTORYNOColumn),Long)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.HISTORYNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.ACC_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.ACC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Integer
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.ACC_YEARColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.ACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD() As Byte
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.ACC_PERIODColumn),Byte)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.ACC_PERIODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANTYPE() As String
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.TRANTYPEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.TRANTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAN_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.TRAN_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.TRAN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAN_NO() As Integer
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.TRAN_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.TRAN_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAN_DATE() As Date
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.TRAN_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.TRAN_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_AMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCHISTORY.ACC_AMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.ACC_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAN_DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ACCHISTORY.TRAN_DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRAN_DESC' in table 'TRN_ACCHISTORY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ACCHISTORY.TRAN_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRAN_DESCNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ACCHISTORY.TRAN_DESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRAN_DESCNull()
            Me(Me.tableTRN_ACCHISTORY.TRAN_DESCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_ACCPERIODRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_ACCPERIOD As TRN_ACCPERIODDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_ACCPERIOD = CType(Me.Table,TRN_ACCPERIODDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCPERIODNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACCPERIODNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACCPERIODNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Integer
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_YEARColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_OPENING() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_OPENINGColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_OPENINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD01() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD01Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD02() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD02Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD03() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD03Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD04() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD04Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD05() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD05Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD06() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD06Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD07() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD07Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD08() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD08Column),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ACCPERIOD.ACC_PERIOD08Column) = value
            End Set
        End Property
    End Class
    
End Class
