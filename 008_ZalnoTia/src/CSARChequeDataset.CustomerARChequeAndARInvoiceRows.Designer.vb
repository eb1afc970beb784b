Option Strict Off
Option Explicit On

Partial Public Class CSARChequeDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_CUSTOMERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC2FAXNull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.C2FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC2FAXNull()
            Me(Me.tableMST_CUSTOMER.C2FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_CODE1Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.TAX_CODE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_CODE1Null()
            Me(Me.tableMST_CUSTOMER.TAX_CODE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_CODE2Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.TAX_CODE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_CODE2Null()
            Me(Me.tableMST_CUSTOMER.TAX_CODE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSALES_CODENull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.SALES_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSALES_CODENull()
            Me(Me.tableMST_CUSTOMER.SALES_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTTYPE_CODENull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.CUSTTYPE_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTTYPE_CODENull()
            Me(Me.tableMST_CUSTOMER.CUSTTYPE_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAXEXAMPNO1Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.TAXEXAMPNO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAXEXAMPNO1Null()
            Me(Me.tableMST_CUSTOMER.TAXEXAMPNO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAXEXAMPNO2Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.TAXEXAMPNO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAXEXAMPNO2Null()
            Me(Me.tableMST_CUSTOMER.TAXEXAMPNO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIPNAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.SHIPNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIPNAMENull()
            Me(Me.tableMST_CUSTOMER.SHIPNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIPADDR1Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.SHIPADDR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIPADDR1Null()
            Me(Me.tableMST_CUSTOMER.SHIPADDR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIPADDR2Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.SHIPADDR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIPADDR2Null()
            Me(Me.tableMST_CUSTOMER.SHIPADDR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIPADDR3Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.SHIPADDR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIPADDR3Null()
            Me(Me.tableMST_CUSTOMER.SHIPADDR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIPADDR4Null() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.SHIPADDR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIPADDR4Null()
            Me(Me.tableMST_CUSTOMER.SHIPADDR4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTESNull() As Boolean
            Return Me.IsNull(Me.tableMST_CUSTOMER.NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTESNull()
            Me(Me.tableMST_CUSTOMER.NOTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_ARCHEQUERows() As TRN_ARCHEQUERow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_ARCHEQUE_MST_CUSTOMER")),TRN_ARCHEQUERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_ARINVRows() As TRN_ARINVRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_ARINV_MST_CUSTOMER")),TRN_ARINVRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_ARCHEQUERow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_ARCHEQUE As TRN_ARCHEQUEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_ARCHEQUE = CType(Me.Table,TRN_ARCHEQUEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHEQUENO() As Integer
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUE.ARCHEQUENOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.ARCHEQUENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHEQUE_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUE.ARCHEQUE_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.ARCHEQUE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMER_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUE.CUSTOMER_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.CUSTOMER_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUE.BANKNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.BANKNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHEQUE_DATE() As Date
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUE.CHEQUE_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.CHEQUE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Integer
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUE.ACC_YEARColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.ACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD() As Integer
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUE.ACC_PERIODColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.ACC_PERIODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHEQUE_AMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUE.CHEQUE_AMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.CHEQUE_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECONCILED() As Boolean
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUE.RECONCILEDColumn),Boolean)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.RECONCILEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUE.CURR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.CURR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_RATE() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ARCHEQUE.CURR_RATEColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.CURR_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMESTIC_TOTAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARCHEQUE.DOMESTIC_TOTALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOMESTIC_TOTAL' in table 'TRN_ARCHEQUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.DOMESTIC_TOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_CHEQUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARCHEQUE.TOTAL_CHEQUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_CHEQUE' in table 'TRN_ARCHEQUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.TOTAL_CHEQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMER_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARCHEQUE.CUSTOMER_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMER_NAME' in table 'TRN_ARCHEQUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.CUSTOMER_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMER_ADDR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMER_ADDR1' in table 'TRN_ARCHEQUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMER_ADDR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMER_ADDR2' in table 'TRN_ARCHEQUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMER_ADDR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMER_ADDR3' in table 'TRN_ARCHEQUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMER_ADDR4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMER_ADDR4' in table 'TRN_ARCHEQUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_BANKRow() As MST_BANKRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_ARCHEQUE_MST_BANKNO")),MST_BANKRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_ARCHEQUE_MST_BANKNO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_CURRENCYRow() As MST_CURRENCYRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_ARCHEQUE_MST_CURRENCY")),MST_CURRENCYRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_ARCHEQUE_MST_CURRENCY"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_CUSTOMERRow() As MST_CUSTOMERRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_ARCHEQUE_MST_CUSTOMER")),MST_CUSTOMERRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_ARCHEQUE_MST_CUSTOMER"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOMESTIC_TOTALNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARCHEQUE.DOMESTIC_TOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOMESTIC_TOTALNull()
            Me(Me.tableTRN_ARCHEQUE.DOMESTIC_TOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_CHEQUENull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARCHEQUE.TOTAL_CHEQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_CHEQUENull()
            Me(Me.tableTRN_ARCHEQUE.TOTAL_CHEQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMER_NAMENull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARCHEQUE.CUSTOMER_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMER_NAMENull()
            Me(Me.tableTRN_ARCHEQUE.CUSTOMER_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMER_ADDR1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMER_ADDR1Null()
            Me(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMER_ADDR2Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMER_ADDR2Null()
            Me(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMER_ADDR3Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMER_ADDR3Null()
            Me(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMER_ADDR4Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMER_ADDR4Null()
            Me(Me.tableTRN_ARCHEQUE.CUSTOMER_ADDR4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_ARCHEQUEDRows() As TRN_ARCHEQUEDRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_ARCHEQUED_TRN_ARCHEQUE")),TRN_ARCHEQUEDRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_ARINVRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_ARINV As TRN_ARINVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_ARINV = CType(Me.Table,TRN_ARINVDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARINVNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_ARINV.ARINVNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ARINV.ARINVNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVOICENO() As String
            Get
                Return CType(Me(Me.tableTRN_ARINV.INVOICENOColumn),String)
            End Get
            Set
                Me(Me.tableTRN_ARINV.INVOICENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVDESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.INVDESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVDESC' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.INVDESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVDATE() As Date
            Get
                Return CType(Me(Me.tableTRN_ARINV.INVDATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_ARINV.INVDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMER_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_ARINV.CUSTOMER_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_ARINV.CUSTOMER_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUEDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.DUEDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUEDATE' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.DUEDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.DISCDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCDATE' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.DISCDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCRATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.DISCRATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCRATE' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.DISCRATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ARINV.INVAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ARINV.INVAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIDAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ARINV.PAIDAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ARINV.PAIDAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ARINV.DISCAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ARINV.DISCAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PONO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINV.PONOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PONO' in table 'TRN_ARINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINV.PONOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Integer
            Get
                Return CType(Me(Me.tableTRN_ARINV.ACC_YEARColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ARINV.ACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD() As Integer
            Get
                Return CType(Me(Me.tableTRN_ARINV.ACC_PERIODColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ARINV.ACC_PERIODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_ARINV.CURR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_ARINV.CURR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_RATE() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ARINV.CURR_RATEColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ARINV.CURR_RATEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
