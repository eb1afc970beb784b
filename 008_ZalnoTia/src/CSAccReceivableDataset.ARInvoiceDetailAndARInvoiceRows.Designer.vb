Option Strict Off
Option Explicit On

Partial Public Class CSAccReceivableDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TRN_ARINVDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINVD.ITEM_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_NAME' in table 'TRN_ARINVD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINVD.ITEM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT_PRICE() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ARINVD.UNIT_PRICEColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ARINVD.UNIT_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY() As Integer
            Get
                Return CType(Me(Me.tableTRN_ARINVD.QTYColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_ARINVD.QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCOUNT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_ARINVD.DISCOUNTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_ARINVD.DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_CODE1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINVD.TAX_CODE1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_CODE1' in table 'TRN_ARINVD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINVD.TAX_CODE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRICEWTAX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINVD.PRICEWTAXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRICEWTAX' in table 'TRN_ARINVD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINVD.PRICEWTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_RATE1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINVD.TAX_RATE1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_RATE1' in table 'TRN_ARINVD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINVD.TAX_RATE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAX_AMT1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINVD.TAX_AMT1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_AMT1' in table 'TRN_ARINVD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINVD.TAX_AMT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINVD.TOTAL_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_AMT' in table 'TRN_ARINVD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINVD.TOTAL_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMESTIC_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINVD.DOMESTIC_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOMESTIC_AMT' in table 'TRN_ARINVD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINVD.DOMESTIC_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARENT_TAX_CODE1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINVD.PARENT_TAX_CODE1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_TAX_CODE1' in table 'TRN_ARINVD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINVD.PARENT_TAX_CODE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARENT_TAX_CODE2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINVD.PARENT_TAX_CODE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_TAX_CODE2' in table 'TRN_ARINVD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINVD.PARENT_TAX_CODE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARENT_TAX_RATE1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINVD.PARENT_TAX_RATE1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_TAX_RATE1' in table 'TRN_ARINVD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINVD.PARENT_TAX_RATE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARENT_TAX_RATE2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINVD.PARENT_TAX_RATE2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_TAX_RATE2' in table 'TRN_ARINVD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINVD.PARENT_TAX_RATE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARENT_TAX_AMT2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_ARINVD.PARENT_TAX_AMT2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_TAX_AMT2' in table 'TRN_ARINVD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_ARINVD.PARENT_TAX_AMT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_ARINVRow() As TRN_ARINVRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_ARINVD_TRN_ARINV")),TRN_ARINVRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_ARINVD_TRN_ARINV"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITEM_NAMENull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINVD.ITEM_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEM_NAMENull()
            Me(Me.tableTRN_ARINVD.ITEM_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_CODE1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINVD.TAX_CODE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_CODE1Null()
            Me(Me.tableTRN_ARINVD.TAX_CODE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRICEWTAXNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINVD.PRICEWTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRICEWTAXNull()
            Me(Me.tableTRN_ARINVD.PRICEWTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_RATE1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINVD.TAX_RATE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_RATE1Null()
            Me(Me.tableTRN_ARINVD.TAX_RATE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAX_AMT1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINVD.TAX_AMT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAX_AMT1Null()
            Me(Me.tableTRN_ARINVD.TAX_AMT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_AMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINVD.TOTAL_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_AMTNull()
            Me(Me.tableTRN_ARINVD.TOTAL_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOMESTIC_AMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINVD.DOMESTIC_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOMESTIC_AMTNull()
            Me(Me.tableTRN_ARINVD.DOMESTIC_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARENT_TAX_CODE1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINVD.PARENT_TAX_CODE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARENT_TAX_CODE1Null()
            Me(Me.tableTRN_ARINVD.PARENT_TAX_CODE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARENT_TAX_CODE2Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINVD.PARENT_TAX_CODE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARENT_TAX_CODE2Null()
            Me(Me.tableTRN_ARINVD.PARENT_TAX_CODE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARENT_TAX_RATE1Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINVD.PARENT_TAX_RATE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARENT_TAX_RATE1Null()
            Me(Me.tableTRN_ARINVD.PARENT_TAX_RATE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARENT_TAX_RATE2Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINVD.PARENT_TAX_RATE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARENT_TAX_RATE2Null()
            Me(Me.tableTRN_ARINVD.PARENT_TAX_RATE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARENT_TAX_AMT2Null() As Boolean
            Return Me.IsNull(Me.tableTRN_ARINVD.PARENT_TAX_AMT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARENT_TAX_AMT2Null()
            Me(Me.tableTRN_ARINVD.PARENT_TAX_AMT2Column) = Global.System.Convert.DBNull
        End Sub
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
        
    End Class
    
End Class
