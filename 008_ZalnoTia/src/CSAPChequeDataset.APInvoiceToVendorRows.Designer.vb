Option Strict Off
Option Explicit On

Partial Public Class CSAPChequeDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_APINVRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_APINV As TRN_APINVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIDACC_YEAR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_APINV.PAIDACC_YEARColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAIDACC_YEAR' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.PAIDACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIDACC_PERIOD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_APINV.PAIDACC_PERIODColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAIDACC_PERIOD' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.PAIDACC_PERIODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIDACC_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_APINV.PAIDACC_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAIDACC_CODE' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.PAIDACC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_APINV.TOTAL_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_AMT' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.TOTAL_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_DOMESTIC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_APINV.TOTAL_DOMESTICColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_DOMESTIC' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.TOTAL_DOMESTICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHEQUE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTRN_APINV.CHEQUE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHEQUE_DATE' in table 'TRN_APINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_APINV.CHEQUE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_CURRENCYRow() As MST_CURRENCYRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_APINV_MST_CURRENCY")),MST_CURRENCYRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_APINV_MST_CURRENCY"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_VENDORRow() As MST_VENDORRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_APINV_MST_VENDOR")),MST_VENDORRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_APINV_MST_VENDOR"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINVDESCNull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.INVDESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINVDESCNull()
            Me(Me.tableTRN_APINV.INVDESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUEDATENull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.DUEDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUEDATENull()
            Me(Me.tableTRN_APINV.DUEDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCDATENull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.DISCDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCDATENull()
            Me(Me.tableTRN_APINV.DISCDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCRATENull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.DISCRATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCRATENull()
            Me(Me.tableTRN_APINV.DISCRATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPONONull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.PONOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPONONull()
            Me(Me.tableTRN_APINV.PONOColumn) = Global.System.Convert.DBNull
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
        Public Function IsPAIDACC_YEARNull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.PAIDACC_YEARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAIDACC_YEARNull()
            Me(Me.tableTRN_APINV.PAIDACC_YEARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAIDACC_PERIODNull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.PAIDACC_PERIODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAIDACC_PERIODNull()
            Me(Me.tableTRN_APINV.PAIDACC_PERIODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAIDACC_CODENull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.PAIDACC_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAIDACC_CODENull()
            Me(Me.tableTRN_APINV.PAIDACC_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_AMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.TOTAL_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_AMTNull()
            Me(Me.tableTRN_APINV.TOTAL_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_DOMESTICNull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.TOTAL_DOMESTICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_DOMESTICNull()
            Me(Me.tableTRN_APINV.TOTAL_DOMESTICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHEQUE_DATENull() As Boolean
            Return Me.IsNull(Me.tableTRN_APINV.CHEQUE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHEQUE_DATENull()
            Me(Me.tableTRN_APINV.CHEQUE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_CHEQUEDRows() As TRN_CHEQUEDRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_CHEQUED_TRN_APINV")),TRN_CHEQUEDRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_CHEQUERow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_CHEQUE As TRN_CHEQUEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_CHEQUE = CType(Me.Table,TRN_CHEQUEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APCHEQUENO() As Integer
            Get
                Return CType(Me(Me.tableTRN_CHEQUE.APCHEQUENOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_CHEQUE.APCHEQUENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APCHEQUE_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_CHEQUE.APCHEQUE_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_CHEQUE.APCHEQUE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDOR_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_CHEQUE.VENDOR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_CHEQUE.VENDOR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_CHEQUE.BANKNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_CHEQUE.BANKNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHEQUE_DATE() As Date
            Get
                Return CType(Me(Me.tableTRN_CHEQUE.CHEQUE_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_CHEQUE.CHEQUE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Integer
            Get
                Return CType(Me(Me.tableTRN_CHEQUE.ACC_YEARColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_CHEQUE.ACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD() As Integer
            Get
                Return CType(Me(Me.tableTRN_CHEQUE.ACC_PERIODColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_CHEQUE.ACC_PERIODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHEQUE_AMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_CHEQUE.CHEQUE_AMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_CHEQUE.CHEQUE_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECONCILED() As String
            Get
                Return CType(Me(Me.tableTRN_CHEQUE.RECONCILEDColumn),String)
            End Get
            Set
                Me(Me.tableTRN_CHEQUE.RECONCILEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_CHEQUE.CURR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_CHEQUE.CURR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_RATE() As Decimal
            Get
                Return CType(Me(Me.tableTRN_CHEQUE.CURR_RATEColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_CHEQUE.CURR_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMESTIC_TOTAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_CHEQUE.DOMESTIC_TOTALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOMESTIC_TOTAL' in table 'TRN_CHEQUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_CHEQUE.DOMESTIC_TOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_CHEQUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_CHEQUE.TOTAL_CHEQUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_CHEQUE' in table 'TRN_CHEQUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_CHEQUE.TOTAL_CHEQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDOR_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_CHEQUE.VENDOR_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDOR_NAME' in table 'TRN_CHEQUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_CHEQUE.VENDOR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_BANKRow() As MST_BANKRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TRN_CHEQUE_MST_BANK")),MST_BANKRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TRN_CHEQUE_MST_BANK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_VENDORRow() As MST_VENDORRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TRN_CHEQUE_MST_VENDOR")),MST_VENDORRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TRN_CHEQUE_MST_VENDOR"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOMESTIC_TOTALNull() As Boolean
            Return Me.IsNull(Me.tableTRN_CHEQUE.DOMESTIC_TOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOMESTIC_TOTALNull()
            Me(Me.tableTRN_CHEQUE.DOMESTIC_TOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_CHEQUENull() As Boolean
            Return Me.IsNull(Me.tableTRN_CHEQUE.TOTAL_CHEQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_CHEQUENull()
            Me(Me.tableTRN_CHEQUE.TOTAL_CHEQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVENDOR_NAMENull() As Boolean
            Return Me.IsNull(Me.tableTRN_CHEQUE.VENDOR_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVENDOR_NAMENull()
            Me(Me.tableTRN_CHEQUE.VENDOR_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_CHEQUEDRows() As TRN_CHEQUEDRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_CHEQUED_APCHEQUENO")),TRN_CHEQUEDRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_CHEQUEDRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_CHEQUED As TRN_CHEQUEDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_CHEQUED = CType(Me.Table,TRN_CHEQUEDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APCHEQUEDNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_CHEQUED.APCHEQUEDNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_CHEQUED.APCHEQUEDNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APCHEQUENO() As Integer
            Get
                Return CType(Me(Me.tableTRN_CHEQUED.APCHEQUENOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_CHEQUED.APCHEQUENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APINVNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_CHEQUED.APINVNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_CHEQUED.APINVNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHEQUEAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_CHEQUED.CHEQUEAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_CHEQUED.CHEQUEAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMESTICAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_CHEQUED.DOMESTICAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOMESTICAMT' in table 'TRN_CHEQUED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_CHEQUED.DOMESTICAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISC_INVAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_CHEQUED.DISC_INVAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_INVAMT' in table 'TRN_CHEQUED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_CHEQUED.DISC_INVAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_CHEQUERow() As TRN_CHEQUERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_CHEQUED_APCHEQUENO")),TRN_CHEQUERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_CHEQUED_APCHEQUENO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_APINVRow() As TRN_APINVRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_CHEQUED_TRN_APINV")),TRN_APINVRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_CHEQUED_TRN_APINV"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOMESTICAMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_CHEQUED.DOMESTICAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOMESTICAMTNull()
            Me(Me.tableTRN_CHEQUED.DOMESTICAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISC_INVAMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_CHEQUED.DISC_INVAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISC_INVAMTNull()
            Me(Me.tableTRN_CHEQUED.DISC_INVAMTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_VENDORRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REG_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_VENDOR.REG_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REG_CODE' in table 'MST_VENDOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_VENDOR.REG_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_VENDOR.ADDR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDR1' in table 'MST_VENDOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_VENDOR.ADDR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_VENDOR.ADDR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDR2' in table 'MST_VENDOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_VENDOR.ADDR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_VENDOR.ADDR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDR3' in table 'MST_VENDOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_VENDOR.ADDR3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
