Partial Public Class CSMasterDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_CUSTTYPERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTTYPE_NAME() As String
            Get
                Return CType(Me(Me.tableMST_CUSTTYPE.CUSTTYPE_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_CUSTTYPE.CUSTTYPE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_CUSTOMERRows() As MST_CUSTOMERRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_CUSTOMER_MST_CUSTTYPE")),MST_CUSTOMERRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_SALESMANRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_SALESMAN As MST_SALESMANDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_SALESMAN = CType(Me.Table,MST_SALESMANDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SALES_CODE() As String
            Get
                Return CType(Me(Me.tableMST_SALESMAN.SALES_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_SALESMAN.SALES_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LAST_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_SALESMAN.LAST_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_NAME' in table 'MST_SALESMAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_SALESMAN.LAST_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRST_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_SALESMAN.FIRST_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_NAME' in table 'MST_SALESMAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_SALESMAN.FIRST_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOBTITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_SALESMAN.JOBTITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOBTITLE' in table 'MST_SALESMAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_SALESMAN.JOBTITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HANDPHONE1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_SALESMAN.HANDPHONE1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HANDPHONE1' in table 'MST_SALESMAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_SALESMAN.HANDPHONE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HANDPHONE2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_SALESMAN.HANDPHONE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HANDPHONE2' in table 'MST_SALESMAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_SALESMAN.HANDPHONE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HOMEPHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_SALESMAN.HOMEPHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HOMEPHONE' in table 'MST_SALESMAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_SALESMAN.HOMEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_SALESMAN.EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMAIL' in table 'MST_SALESMAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_SALESMAN.EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SALES_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_SALESMAN.SALES_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALES_NAME' in table 'MST_SALESMAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_SALESMAN.SALES_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLAST_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_SALESMAN.LAST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLAST_NAMENull()
            Me(Me.tableMST_SALESMAN.LAST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRST_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_SALESMAN.FIRST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRST_NAMENull()
            Me(Me.tableMST_SALESMAN.FIRST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJOBTITLENull() As Boolean
            Return Me.IsNull(Me.tableMST_SALESMAN.JOBTITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJOBTITLENull()
            Me(Me.tableMST_SALESMAN.JOBTITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHANDPHONE1Null() As Boolean
            Return Me.IsNull(Me.tableMST_SALESMAN.HANDPHONE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHANDPHONE1Null()
            Me(Me.tableMST_SALESMAN.HANDPHONE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHANDPHONE2Null() As Boolean
            Return Me.IsNull(Me.tableMST_SALESMAN.HANDPHONE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHANDPHONE2Null()
            Me(Me.tableMST_SALESMAN.HANDPHONE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHOMEPHONENull() As Boolean
            Return Me.IsNull(Me.tableMST_SALESMAN.HOMEPHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHOMEPHONENull()
            Me(Me.tableMST_SALESMAN.HOMEPHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMAILNull() As Boolean
            Return Me.IsNull(Me.tableMST_SALESMAN.EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMAILNull()
            Me(Me.tableMST_SALESMAN.EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSALES_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_SALESMAN.SALES_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSALES_NAMENull()
            Me(Me.tableMST_SALESMAN.SALES_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_CUSTOMERRows() As MST_CUSTOMERRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_CUSTOMER_MST_SALESMAN")),MST_CUSTOMERRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_TAXRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_TAX As MST_TAXDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_TAX = CType(Me.Table,MST_TAXDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_CODE() As String
            Get
                Return CType(Me(Me.tableMST_TAX.TAX_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_TAX.TAX_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_NAME() As String
            Get
                Return CType(Me(Me.tableMST_TAX.TAX_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_TAX.TAX_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_RATE() As Double
            Get
                Return CType(Me(Me.tableMST_TAX.TAX_RATEColumn),Double)
            End Get
            Set
                Me(Me.tableMST_TAX.TAX_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_ACC() As String
            Get
                Return CType(Me(Me.tableMST_TAX.TAX_ACCColumn),String)
            End Get
            Set
                Me(Me.tableMST_TAX.TAX_ACCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCOUNTRow() As MST_ACCOUNTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_TAX_MST_ACCOUNT")),MST_ACCOUNTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_TAX_MST_ACCOUNT"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_CUSTOMERRowsByFK_MST_CUSTOMER_MST_TAX1() As MST_CUSTOMERRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_CUSTOMER_MST_TAX1")),MST_CUSTOMERRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_CUSTOMERRowsByFK_MST_CUSTOMER_MST_TAX2() As MST_CUSTOMERRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_CUSTOMER_MST_TAX2")),MST_CUSTOMERRow())
        End Function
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
        
    End Class
    
End Class
