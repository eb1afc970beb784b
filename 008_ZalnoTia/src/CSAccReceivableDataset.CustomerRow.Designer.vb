Partial Public Class CSAccReceivableDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_CUSTOMERRow
        Inherits Global.System.Data.DataRow
        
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
        Public Property REG_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.REG_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REG_CODE' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.REG_CODEColumn) = value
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
        Public Property WEBPAGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.WEBPAGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WEBPAGE' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.WEBPAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMAIL' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACT1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.CONTACT1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT1' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.CONTACT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C1PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.C1PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C1PHONE' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.C1PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C1FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.C1FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C1FAX' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.C1FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACT2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.CONTACT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT2' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.CONTACT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C2PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.C2PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C2PHONE' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.C2PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C2FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.C2FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C2FAX' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.C2FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCDAY() As Integer
            Get
                Return CType(Me(Me.tableMST_CUSTOMER.DISCDAYColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.DISCDAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCPTG() As Decimal
            Get
                Return CType(Me(Me.tableMST_CUSTOMER.DISCPTGColumn),Decimal)
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.DISCPTGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUEDAY() As Integer
            Get
                Return CType(Me(Me.tableMST_CUSTOMER.DUEDAYColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.DUEDAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_CODE() As String
            Get
                Return CType(Me(Me.tableMST_CUSTOMER.CURR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.CURR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IS_COD() As Boolean
            Get
                Return CType(Me(Me.tableMST_CUSTOMER.IS_CODColumn),Boolean)
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.IS_CODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREDIT_LIMIT() As Decimal
            Get
                Return CType(Me(Me.tableMST_CUSTOMER.CREDIT_LIMITColumn),Decimal)
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.CREDIT_LIMITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_CODE1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.TAX_CODE1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_CODE1' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.TAX_CODE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_CODE2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.TAX_CODE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_CODE2' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.TAX_CODE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SALES_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.SALES_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_CODE' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.SALES_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTTYPE_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.CUSTTYPE_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTTYPE_CODE' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.CUSTTYPE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAXEXAMPNO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.TAXEXAMPNO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXEXAMPNO1' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.TAXEXAMPNO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAXEXAMPNO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.TAXEXAMPNO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXEXAMPNO2' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.TAXEXAMPNO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIPNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.SHIPNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPNAME' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.SHIPNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIPADDR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.SHIPADDR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPADDR1' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.SHIPADDR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIPADDR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.SHIPADDR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPADDR2' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.SHIPADDR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIPADDR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.SHIPADDR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPADDR3' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.SHIPADDR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIPADDR4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.SHIPADDR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPADDR4' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.SHIPADDR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IS_SUSPEND() As Boolean
            Get
                Return CType(Me(Me.tableMST_CUSTOMER.IS_SUSPENDColumn),Boolean)
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.IS_SUSPENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IS_PRINTSTM() As Boolean
            Get
                Return CType(Me(Me.tableMST_CUSTOMER.IS_PRINTSTMColumn),Boolean)
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.IS_PRINTSTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTES() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CUSTOMER.NOTESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTES' in table 'MST_CUSTOMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CUSTOMER.NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_CURRENCYRow() As MST_CURRENCYRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_CURRENCY")),MST_CURRENCYRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_CURRENCY"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_TAXRowByFK_MST_CUSTOMER_MST_TAX1() As MST_TAXRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_TAX1")),MST_TAXRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_TAX1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_TAXRowByFK_MST_CUSTOMER_MST_TAX2() As MST_TAXRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_TAX2")),MST_TAXRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_CUSTOMER_MST_TAX2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREG_CODENull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.REG_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREG_CODENull()
            Me(Me.tableMST_CUSTOMER.REG_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR2Null()
            Me(Me.tableMST_CUSTOMER.ADDR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR3Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.ADDR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR3Null()
            Me(Me.tableMST_CUSTOMER.ADDR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDR4Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.ADDR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDR4Null()
            Me(Me.tableMST_CUSTOMER.ADDR4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONENull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONENull()
            Me(Me.tableMST_CUSTOMER.PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tableMST_CUSTOMER.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWEBPAGENull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.WEBPAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWEBPAGENull()
            Me(Me.tableMST_CUSTOMER.WEBPAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMAILNull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMAILNull()
            Me(Me.tableMST_CUSTOMER.EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACT1Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.CONTACT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACT1Null()
            Me(Me.tableMST_CUSTOMER.CONTACT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC1PHONENull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.C1PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC1PHONENull()
            Me(Me.tableMST_CUSTOMER.C1PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC1FAXNull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.C1FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC1FAXNull()
            Me(Me.tableMST_CUSTOMER.C1FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACT2Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.CONTACT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACT2Null()
            Me(Me.tableMST_CUSTOMER.CONTACT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC2PHONENull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.C2PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC2PHONENull()
            Me(Me.tableMST_CUSTOMER.C2PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
