Partial Public Class CSARChequeDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_ARINVRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIDDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.PAIDDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAIDDATE' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.PAIDDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIDACC_YEAR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.PAIDACC_YEARColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAIDACC_YEAR' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.PAIDACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIDACC_PERIOD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.PAIDACC_PERIODColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAIDACC_PERIOD' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.PAIDACC_PERIODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIDACC_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.PAIDACC_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAIDACC_CODE' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.PAIDACC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_CODE1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.TAX_CODE1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_CODE1' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.TAX_CODE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_CODE2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.TAX_CODE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_CODE2' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.TAX_CODE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_AMT1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.TAX_AMT1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_AMT1' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.TAX_AMT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_AMT2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.TAX_AMT2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_AMT2' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.TAX_AMT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.TOTAL_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_AMT' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.TOTAL_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_DOMESTIC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.TOTAL_DOMESTICColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_DOMESTIC' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.TOTAL_DOMESTICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TERMS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.TERMSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TERMS' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.TERMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_NAME1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.TAX_NAME1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_NAME1' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.TAX_NAME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.TAX_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_NAME2' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.TAX_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_RATE1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.TAX_RATE1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_RATE1' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.TAX_RATE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_RATE2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.TAX_RATE2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_RATE2' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.TAX_RATE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DONO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.DONOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DONO' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.DONOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CALC_TAX_AMT1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.CALC_TAX_AMT1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALC_TAX_AMT1' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.CALC_TAX_AMT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IS_CASHBILL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.IS_CASHBILLColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IS_CASHBILL' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.IS_CASHBILLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_CUSTOMERRow() As MST_CUSTOMERRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_ARINV_MST_CUSTOMER")),MST_CUSTOMERRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_ARINV_MST_CUSTOMER"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_CURRENCYRow() As MST_CURRENCYRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_ARINV_MST_CURRENCY")),MST_CURRENCYRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_ARINV_MST_CURRENCY"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINVDESCNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.INVDESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINVDESCNull()
            Me(Me.tableTRN_ARINV.INVDESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUEDATENull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.DUEDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUEDATENull()
            Me(Me.tableTRN_ARINV.DUEDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCDATENull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.DISCDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCDATENull()
            Me(Me.tableTRN_ARINV.DISCDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCRATENull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.DISCRATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCRATENull()
            Me(Me.tableTRN_ARINV.DISCRATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPONONull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.PONOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPONONull()
            Me(Me.tableTRN_ARINV.PONOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAIDDATENull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.PAIDDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAIDDATENull()
            Me(Me.tableTRN_ARINV.PAIDDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAIDACC_YEARNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.PAIDACC_YEARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAIDACC_YEARNull()
            Me(Me.tableTRN_ARINV.PAIDACC_YEARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAIDACC_PERIODNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.PAIDACC_PERIODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAIDACC_PERIODNull()
            Me(Me.tableTRN_ARINV.PAIDACC_PERIODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAIDACC_CODENull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.PAIDACC_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAIDACC_CODENull()
            Me(Me.tableTRN_ARINV.PAIDACC_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_CODE1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TAX_CODE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_CODE1Null()
            Me(Me.tableTRN_ARINV.TAX_CODE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_CODE2Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TAX_CODE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_CODE2Null()
            Me(Me.tableTRN_ARINV.TAX_CODE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_AMT1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TAX_AMT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_AMT1Null()
            Me(Me.tableTRN_ARINV.TAX_AMT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_AMT2Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TAX_AMT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_AMT2Null()
            Me(Me.tableTRN_ARINV.TAX_AMT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_AMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TOTAL_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_AMTNull()
            Me(Me.tableTRN_ARINV.TOTAL_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_DOMESTICNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TOTAL_DOMESTICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_DOMESTICNull()
            Me(Me.tableTRN_ARINV.TOTAL_DOMESTICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTERMSNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TERMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTERMSNull()
            Me(Me.tableTRN_ARINV.TERMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_NAME1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TAX_NAME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_NAME1Null()
            Me(Me.tableTRN_ARINV.TAX_NAME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TAX_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_NAME2Null()
            Me(Me.tableTRN_ARINV.TAX_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_RATE1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TAX_RATE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_RATE1Null()
            Me(Me.tableTRN_ARINV.TAX_RATE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_RATE2Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TAX_RATE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_RATE2Null()
            Me(Me.tableTRN_ARINV.TAX_RATE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDONONull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.DONOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDONONull()
            Me(Me.tableTRN_ARINV.DONOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALC_TAX_AMT1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.CALC_TAX_AMT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALC_TAX_AMT1Null()
            Me(Me.tableTRN_ARINV.CALC_TAX_AMT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIS_CASHBILLNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.IS_CASHBILLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIS_CASHBILLNull()
            Me(Me.tableTRN_ARINV.IS_CASHBILLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_ARCHEQUEDRows() As TRN_ARCHEQUEDRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TRN_ARCHEQUED_TRN_ARINV")),TRN_ARCHEQUEDRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_ARCHEQUEDRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_ARCHEQUED As TRN_ARCHEQUEDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_ARCHEQUED = CType(Me.Table,TRN_ARCHEQUEDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHEQUEDNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUED.ARCHEQUEDNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUED.ARCHEQUEDNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHEQUENO() As Integer
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUED.ARCHEQUENOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUED.ARCHEQUENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVOICENO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARCHEQUED.INVOICENOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICENO' in table 'TRN_ARCHEQUED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUED.INVOICENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVDESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARCHEQUED.INVDESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVDESC' in table 'TRN_ARCHEQUED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUED.INVDESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARINVNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUED.ARINVNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUED.ARINVNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHEQUEAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUED.CHEQUEAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUED.CHEQUEAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMESTICAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARCHEQUED.DOMESTICAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOMESTICAMT' in table 'TRN_ARCHEQUED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUED.DOMESTICAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISC_INVAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARCHEQUED.DISC_INVAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISC_INVAMT' in table 'TRN_ARCHEQUED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUED.DISC_INVAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_ARCHEQUERow() As TRN_ARCHEQUERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_ARCHEQUED_TRN_ARCHEQUE")),TRN_ARCHEQUERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_ARCHEQUED_TRN_ARCHEQUE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_ARINVRow() As TRN_ARINVRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_ARCHEQUED_TRN_ARINV")),TRN_ARINVRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_ARCHEQUED_TRN_ARINV"))
            End Set
        End Property
        
    End Class
    
End Class
