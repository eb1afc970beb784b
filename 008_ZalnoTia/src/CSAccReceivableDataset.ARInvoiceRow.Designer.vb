Option Strict Off
Option Explicit On

Partial Public Class CSAccReceivableDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_ARINVRow
        Inherits Global.System.Data.DataRow
        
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
        Public Property CUSTOMER_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.CUSTOMER_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMER_NAME' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.CUSTOMER_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUST_ADDR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.CUST_ADDR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUST_ADDR1' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.CUST_ADDR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUST_ADDR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.CUST_ADDR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUST_ADDR2' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.CUST_ADDR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUST_ADDR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.CUST_ADDR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUST_ADDR3' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.CUST_ADDR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUST_ADDR4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.CUST_ADDR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUST_ADDR4' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.CUST_ADDR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUST_SHIPNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.CUST_SHIPNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUST_SHIPNAME' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.CUST_SHIPNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUST_SHIPADDR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.CUST_SHIPADDR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUST_SHIPADDR1' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.CUST_SHIPADDR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUST_SHIPADDR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.CUST_SHIPADDR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUST_SHIPADDR2' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.CUST_SHIPADDR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUST_SHIPADDR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.CUST_SHIPADDR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUST_SHIPADDR3' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.CUST_SHIPADDR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUST_SHIPADDR4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.CUST_SHIPADDR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUST_SHIPADDR4' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.CUST_SHIPADDR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUST_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.CUST_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUST_PHONE' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.CUST_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUST_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.CUST_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUST_FAX' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.CUST_FAXColumn) = value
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
        Public Property MST_ACCOUNTRow() As MST_ACCOUNTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_ARINV_MST_ACCOUNT")),MST_ACCOUNTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_ARINV_MST_ACCOUNT"))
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
        Public Property MST_CUSTOMERRow() As MST_CUSTOMERRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_ARINV_MST_CUSTOMER")),MST_CUSTOMERRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_ARINV_MST_CUSTOMER"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_TAXRowByMST_TAX_TRN_ARINV1() As MST_TAXRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MST_TAX_TRN_ARINV1")),MST_TAXRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MST_TAX_TRN_ARINV1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_TAXRowByMST_TAX_TRN_ARINV2() As MST_TAXRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MST_TAX_TRN_ARINV2")),MST_TAXRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MST_TAX_TRN_ARINV2"))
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
        Public Function IsDONONull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.DONOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDONONull()
            Me(Me.tableTRN_ARINV.DONOColumn) = Global.System.Convert.DBNull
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
        Public Function IsTERMSNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.TERMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTERMSNull()
            Me(Me.tableTRN_ARINV.TERMSColumn) = Global.System.Convert.DBNull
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
        Public Function IsCUSTOMER_NAMENull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.CUSTOMER_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMER_NAMENull()
            Me(Me.tableTRN_ARINV.CUSTOMER_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUST_ADDR1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.CUST_ADDR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUST_ADDR1Null()
            Me(Me.tableTRN_ARINV.CUST_ADDR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUST_ADDR2Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.CUST_ADDR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUST_ADDR2Null()
            Me(Me.tableTRN_ARINV.CUST_ADDR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUST_ADDR3Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.CUST_ADDR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUST_ADDR3Null()
            Me(Me.tableTRN_ARINV.CUST_ADDR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUST_ADDR4Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.CUST_ADDR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUST_ADDR4Null()
            Me(Me.tableTRN_ARINV.CUST_ADDR4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUST_SHIPNAMENull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.CUST_SHIPNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUST_SHIPNAMENull()
            Me(Me.tableTRN_ARINV.CUST_SHIPNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUST_SHIPADDR1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.CUST_SHIPADDR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUST_SHIPADDR1Null()
            Me(Me.tableTRN_ARINV.CUST_SHIPADDR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUST_SHIPADDR2Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.CUST_SHIPADDR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUST_SHIPADDR2Null()
            Me(Me.tableTRN_ARINV.CUST_SHIPADDR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUST_SHIPADDR3Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.CUST_SHIPADDR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUST_SHIPADDR3Null()
            Me(Me.tableTRN_ARINV.CUST_SHIPADDR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUST_SHIPADDR4Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINV.CUST_SHIPADDR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUST_SHIPADDR4Null()
            Me(Me.tableTRN_ARINV.CUST_SHIPADDR4Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
