Partial Public Class POSDBDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TRN_ITEM_BALRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_09() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_09Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_09() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_09Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_10() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_10Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_10() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_10Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_10() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_10Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_10() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_10Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_10() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_10Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_11() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_11Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_11() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_11Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_11() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_11Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_11() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_11Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_11() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_11Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RC_QTY_12() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RC_QTY_12Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RC_QTY_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DO_QTY_12() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.DO_QTY_12Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.DO_QTY_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AJ_QTY_12() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.AJ_QTY_12Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.AJ_QTY_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RI_QTY_12() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RI_QTY_12Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RI_QTY_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO_QTY_12() As Integer
            Get
                Return CType(Me(Me.tableTRN_ITEM_BAL.RO_QTY_12Column),Integer)
            End Get
            Set
                Me(Me.tableTRN_ITEM_BAL.RO_QTY_12Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_PRMRULESRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_PRMRULES As TRN_PRMRULESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_PRMRULES = CType(Me.Table,TRN_PRMRULESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMRULENO() As Integer
            Get
                Return CType(Me(Me.tableTRN_PRMRULES.PRMRULENOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PRMRULES.PRMRULENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_PRMRULES.PRMNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PRMRULES.PRMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRQTY() As Integer
            Get
                Return CType(Me(Me.tableTRN_PRMRULES.FRQTYColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PRMRULES.FRQTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOQTY() As Integer
            Get
                Return CType(Me(Me.tableTRN_PRMRULES.TOQTYColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PRMRULES.TOQTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_PRMRULES.DISCOUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT' in table 'TRN_PRMRULES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_PRMRULES.DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRICE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_PRMRULES.PRICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRICE' in table 'TRN_PRMRULES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_PRMRULES.PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_PROMORow() As TRN_PROMORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_PRMRULES_TRN_PROMO")),TRN_PROMORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_PRMRULES_TRN_PROMO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_PRMRULES.DISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCOUNTNull()
            Me(Me.tableTRN_PRMRULES.DISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRICENull() As Boolean
            Return Me.IsNull(Me.tableTRN_PRMRULES.PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRICENull()
            Me(Me.tableTRN_PRMRULES.PRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_PROMORPRows() As TRN_PROMORPRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_PROMORP_TRN_PROMORULE")),TRN_PROMORPRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_PROMORow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_PROMO As TRN_PROMODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_PROMO = CType(Me.Table,TRN_PROMODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMO.PRMNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMO.PRMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRM_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_PROMO.PRM_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_PROMO.PRM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRM_NAME() As String
            Get
                Return CType(Me(Me.tableTRN_PROMO.PRM_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_PROMO.PRM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MEMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_PROMO.MEMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMO' in table 'TRN_PROMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_PROMO.MEMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STARTDATE() As Date
            Get
                Return CType(Me(Me.tableTRN_PROMO.STARTDATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_PROMO.STARTDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENDDATE() As Date
            Get
                Return CType(Me(Me.tableTRN_PROMO.ENDDATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_PROMO.ENDDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMEMONull() As Boolean
            Return Me.IsNull(Me.tableTRN_PROMO.MEMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMEMONull()
            Me(Me.tableTRN_PROMO.MEMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_PRMRULESRows() As TRN_PRMRULESRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_PRMRULES_TRN_PROMO")),TRN_PRMRULESRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_PROMOITMRows() As TRN_PROMOITMRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_PROMOITM_TRN_PROMO")),TRN_PROMOITMRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_PROMOITMRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_PROMOITM As TRN_PROMOITMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_PROMOITM = CType(Me.Table,TRN_PROMOITMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMITMNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMOITM.PRMITMNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMOITM.PRMITMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMOITM.PRMNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMOITM.PRMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NO() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMOITM.ITEM_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMOITM.ITEM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_PROMOITM.ITEM_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_PROMOITM.ITEM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NAME() As String
            Get
                Return CType(Me(Me.tableTRN_PROMOITM.ITEM_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_PROMOITM.ITEM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ITEMSRow() As MST_ITEMSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_PROMOITM_MST_ITEMS")),MST_ITEMSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_PROMOITM_MST_ITEMS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_PROMORow() As TRN_PROMORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_PROMOITM_TRN_PROMO")),TRN_PROMORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_PROMOITM_TRN_PROMO"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_PROMORPRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_PROMORP As TRN_PROMORPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_PROMORP = CType(Me.Table,TRN_PROMORPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMRP() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMORP.PRMRPColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMORP.PRMRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMRULENO() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMORP.PRMRULENOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMORP.PRMRULENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRQTY() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMORP.FRQTYColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMORP.FRQTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOQTY() As Integer
            Get
                Return CType(Me(Me.tableTRN_PROMORP.TOQTYColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_PROMORP.TOQTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_PROMORP.DISCOUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT' in table 'TRN_PROMORP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_PROMORP.DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRICE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_PROMORP.PRICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRICE' in table 'TRN_PROMORP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_PROMORP.PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_PRMRULESRow() As TRN_PRMRULESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_PROMORP_TRN_PROMORULE")),TRN_PRMRULESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_PROMORP_TRN_PROMORULE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_PROMORP.DISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCOUNTNull()
            Me(Me.tableTRN_PROMORP.DISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRICENull() As Boolean
            Return Me.IsNull(Me.tableTRN_PROMORP.PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRICENull()
            Me(Me.tableTRN_PROMORP.PRICEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_POSRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_POS As TRN_POSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_POS = CType(Me.Table,TRN_POSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSNO() As Global.System.Guid
            Get
                Return CType(Me(Me.tableTRN_POS.POSNOColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTRN_POS.POSNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WHNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_POS.WHNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_POS.WHNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RCPNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_POS.RCPNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_POS.RCPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAN_DATE() As Date
            Get
                Return CType(Me(Me.tableTRN_POS.TRAN_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_POS.TRAN_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MEMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POS.MEMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMO' in table 'TRN_POS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POS.MEMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTOTAL() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POS.SUBTOTALColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POS.SUBTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORG_DISCOUNT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POS.ORG_DISCOUNTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POS.ORG_DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCOUNT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POS.DISCOUNTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POS.DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTALAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POS.TOTALAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POS.TOTALAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTNO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POS.CUSTNOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTNO' in table 'TRN_POS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POS.CUSTNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POS.CUSTNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTNAME' in table 'TRN_POS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POS.CUSTNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POS.PAYAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POS.PAYAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHGAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POS.CHGAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POS.CHGAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSTRATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POS.GSTRATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTRATE' in table 'TRN_POS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POS.GSTRATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSTAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POS.GSTAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTAMT' in table 'TRN_POS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POS.GSTAMTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
