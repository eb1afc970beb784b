Option Strict Off
Option Explicit On

Partial Public Class GALNODEXDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_POSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DELUSERNO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POS.DELUSERNOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELUSERNO' in table 'TRN_POS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POS.DELUSERNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IS_DELETED() As Boolean
            Get
                Return CType(Me(Me.tableTRN_POS.IS_DELETEDColumn),Boolean)
            End Get
            Set
                Me(Me.tableTRN_POS.IS_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTALPAY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POS.TOTALPAYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALPAY' in table 'TRN_POS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POS.TOTALPAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTALSALES() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POS.TOTALSALESColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALSALES' in table 'TRN_POS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POS.TOTALSALESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTALCHG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POS.TOTALCHGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALCHG' in table 'TRN_POS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POS.TOTALCHGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMEMONull() As Boolean
            Return Me.IsNull(Me.tableTRN_POS.MEMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMEMONull()
            Me(Me.tableTRN_POS.MEMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTNONull() As Boolean
            Return Me.IsNull(Me.tableTRN_POS.CUSTNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTNONull()
            Me(Me.tableTRN_POS.CUSTNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTNAMENull() As Boolean
            Return Me.IsNull(Me.tableTRN_POS.CUSTNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTNAMENull()
            Me(Me.tableTRN_POS.CUSTNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSTRATENull() As Boolean
            Return Me.IsNull(Me.tableTRN_POS.GSTRATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSTRATENull()
            Me(Me.tableTRN_POS.GSTRATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSTAMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_POS.GSTAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSTAMTNull()
            Me(Me.tableTRN_POS.GSTAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEDITUSERNONull() As Boolean
            Return Me.IsNull(Me.tableTRN_POS.EDITUSERNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEDITUSERNONull()
            Me(Me.tableTRN_POS.EDITUSERNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDELUSERNONull() As Boolean
            Return Me.IsNull(Me.tableTRN_POS.DELUSERNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDELUSERNONull()
            Me(Me.tableTRN_POS.DELUSERNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALPAYNull() As Boolean
            Return Me.IsNull(Me.tableTRN_POS.TOTALPAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALPAYNull()
            Me(Me.tableTRN_POS.TOTALPAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALSALESNull() As Boolean
            Return Me.IsNull(Me.tableTRN_POS.TOTALSALESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALSALESNull()
            Me(Me.tableTRN_POS.TOTALSALESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALCHGNull() As Boolean
            Return Me.IsNull(Me.tableTRN_POS.TOTALCHGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALCHGNull()
            Me(Me.tableTRN_POS.TOTALCHGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_POSDRows() As TRN_POSDRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_POSD_TRN_POS")),TRN_POSDRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_POSPAYRows() As TRN_POSPAYRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_POSPAY_TRN_POS")),TRN_POSPAYRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_POSDRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_POSD As TRN_POSDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_POSD = CType(Me.Table,TRN_POSDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSDNO() As Global.System.Guid
            Get
                Return CType(Me(Me.tableTRN_POSD.POSDNOColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTRN_POSD.POSDNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSNO() As Global.System.Guid
            Get
                Return CType(Me(Me.tableTRN_POSD.POSNOColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTRN_POSD.POSNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEMNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_POSD.ITEMNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_POSD.ITEMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_POSD.ITEM_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_POSD.ITEM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NAME() As String
            Get
                Return CType(Me(Me.tableTRN_POSD.ITEM_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_POSD.ITEM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POSD.BARCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE' in table 'TRN_POSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSD.BARCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY() As Integer
            Get
                Return CType(Me(Me.tableTRN_POSD.QTYColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_POSD.QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORG_PRICE() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSD.ORG_PRICEColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POSD.ORG_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRICE() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSD.PRICEColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POSD.PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORG_DISCOUNT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSD.ORG_DISCOUNTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POSD.ORG_DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCOUNT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSD.DISCOUNTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POSD.DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTALAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSD.TOTALAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POSD.TOTALAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAXAMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POSD.TAXAMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXAMT' in table 'TRN_POSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSD.TAXAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRMNO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POSD.PRMNOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRMNO' in table 'TRN_POSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSD.PRMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREATEUSERNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_POSD.CREATEUSERNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_POSD.CREATEUSERNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDITUSERNO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POSD.EDITUSERNOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDITUSERNO' in table 'TRN_POSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSD.EDITUSERNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DELUSERNO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POSD.DELUSERNOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELUSERNO' in table 'TRN_POSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSD.DELUSERNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IS_DELETED() As Boolean
            Get
                Return CType(Me(Me.tableTRN_POSD.IS_DELETEDColumn),Boolean)
            End Get
            Set
                Me(Me.tableTRN_POSD.IS_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_POSRow() As TRN_POSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_POSD_TRN_POS")),TRN_POSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_POSD_TRN_POS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBARCODENull() As Boolean
            Return Me.IsNull(Me.tableTRN_POSD.BARCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBARCODENull()
            Me(Me.tableTRN_POSD.BARCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAXAMTNull() As Boolean
            Return Me.IsNull(Me.tableTRN_POSD.TAXAMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAXAMTNull()
            Me(Me.tableTRN_POSD.TAXAMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRMNONull() As Boolean
            Return Me.IsNull(Me.tableTRN_POSD.PRMNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRMNONull()
            Me(Me.tableTRN_POSD.PRMNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEDITUSERNONull() As Boolean
            Return Me.IsNull(Me.tableTRN_POSD.EDITUSERNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEDITUSERNONull()
            Me(Me.tableTRN_POSD.EDITUSERNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDELUSERNONull() As Boolean
            Return Me.IsNull(Me.tableTRN_POSD.DELUSERNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDELUSERNONull()
            Me(Me.tableTRN_POSD.DELUSERNOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRN_POSPAYRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_POSPAY As TRN_POSPAYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_POSPAY = CType(Me.Table,TRN_POSPAYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYNO() As Global.System.Guid
            Get
                Return CType(Me(Me.tableTRN_POSPAY.PAYNOColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTRN_POSPAY.PAYNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSNO() As Global.System.Guid
            Get
                Return CType(Me(Me.tableTRN_POSPAY.POSNOColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTRN_POSPAY.POSNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORG_CURR_AMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSPAY.ORG_CURR_AMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POSPAY.ORG_CURR_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_AMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSPAY.CURR_AMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POSPAY.CURR_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_CODE() As String
            Get
                Return CType(Me(Me.tableTRN_POSPAY.CURR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_POSPAY.CURR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_NAME() As String
            Get
                Return CType(Me(Me.tableTRN_POSPAY.CURR_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableTRN_POSPAY.CURR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_RATE() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSPAY.CURR_RATEColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POSPAY.CURR_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REFNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POSPAY.REFNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REFNO' in table 'TRN_POSPAY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSPAY.REFNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MEMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POSPAY.MEMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMO' in table 'TRN_POSPAY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSPAY.MEMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSPAY.PAYAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POSPAY.PAYAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREATEUSERNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_POSPAY.CREATEUSERNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_POSPAY.CREATEUSERNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDITUSERNO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POSPAY.EDITUSERNOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDITUSERNO' in table 'TRN_POSPAY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSPAY.EDITUSERNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DELUSERNO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POSPAY.DELUSERNOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELUSERNO' in table 'TRN_POSPAY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSPAY.DELUSERNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IS_DELETED() As Boolean
            Get
                Return CType(Me(Me.tableTRN_POSPAY.IS_DELETEDColumn),Boolean)
            End Get
            Set
                Me(Me.tableTRN_POSPAY.IS_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_POSRow() As TRN_POSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_POSPAY_TRN_POS")),TRN_POSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_POSPAY_TRN_POS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREFNONull() As Boolean
            Return Me.IsNull(Me.tableTRN_POSPAY.REFNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREFNONull()
            Me(Me.tableTRN_POSPAY.REFNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMEMONull() As Boolean
            Return Me.IsNull(Me.tableTRN_POSPAY.MEMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMEMONull()
            Me(Me.tableTRN_POSPAY.MEMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEDITUSERNONull() As Boolean
            Return Me.IsNull(Me.tableTRN_POSPAY.EDITUSERNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEDITUSERNONull()
            Me(Me.tableTRN_POSPAY.EDITUSERNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDELUSERNONull() As Boolean
            Return Me.IsNull(Me.tableTRN_POSPAY.DELUSERNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDELUSERNONull()
            Me(Me.tableTRN_POSPAY.DELUSERNOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DailySalesByWarehousesRow
        Inherits Global.System.Data.DataRow
        
        Private tableDailySalesByWarehouses As DailySalesByWarehousesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDailySalesByWarehouses = CType(Me.Table,DailySalesByWarehousesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAN_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.TRAN_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRAN_DATE' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.TRAN_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH01VAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDailySalesByWarehouses.WH01VALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH01VAL' in table 'DailySalesByWarehouses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailySalesByWarehouses.WH01VALColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
