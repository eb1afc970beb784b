Option Strict Off
Option Explicit On

Partial Public Class POSDBDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_ITEM_TYPERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_TYPE_NO() As Integer
            Get
                Return CType(Me(Me.tableMST_ITEM_TYPE.ITEM_TYPE_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ITEM_TYPE.ITEM_TYPE_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_TYPE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEM_TYPE.ITEM_TYPE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_TYPE_NAME' in table 'MST_ITEM_TYPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEM_TYPE.ITEM_TYPE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IS_SERVICE() As Boolean
            Get
                Return CType(Me(Me.tableMST_ITEM_TYPE.IS_SERVICEColumn),Boolean)
            End Get
            Set
                Me(Me.tableMST_ITEM_TYPE.IS_SERVICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITEM_TYPE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEM_TYPE.ITEM_TYPE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEM_TYPE_NAMENull()
            Me(Me.tableMST_ITEM_TYPE.ITEM_TYPE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ITEMSRows() As MST_ITEMSRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_ITEMS_MST_ITEM_TYPE")),MST_ITEMSRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITEMSRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ITEMS As MST_ITEMSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ITEMS = CType(Me.Table,MST_ITEMSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NO() As Integer
            Get
                Return CType(Me(Me.tableMST_ITEMS.ITEM_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITEM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_CODE() As String
            Get
                Return CType(Me(Me.tableMST_ITEMS.ITEM_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITEM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NAME() As String
            Get
                If Me.IsITEM_NAMENull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableMST_ITEMS.ITEM_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITEM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_TYPE_NO() As Integer
            Get
                Return CType(Me(Me.tableMST_ITEMS.ITEM_TYPE_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITEM_TYPE_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT_PRICE() As Decimal
            Get
                Return CType(Me(Me.tableMST_ITEMS.UNIT_PRICEColumn),Decimal)
            End Get
            Set
                Me(Me.tableMST_ITEMS.UNIT_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STD_COST() As Decimal
            Get
                Return CType(Me(Me.tableMST_ITEMS.STD_COSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableMST_ITEMS.STD_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLOR_CODE() As String
            Get
                If Me.IsCOLOR_CODENull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableMST_ITEMS.COLOR_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableMST_ITEMS.COLOR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIZE_CODE() As String
            Get
                If Me.IsSIZE_CODENull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableMST_ITEMS.SIZE_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableMST_ITEMS.SIZE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITMGRP_CODE() As String
            Get
                If Me.IsITMGRP_CODENull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableMST_ITEMS.ITMGRP_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITMGRP_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISACTIVE() As Boolean
            Get
                Return CType(Me(Me.tableMST_ITEMS.ISACTIVEColumn),Boolean)
            End Get
            Set
                Me(Me.tableMST_ITEMS.ISACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE1() As String
            Get
                If Me.IsBARCODE1Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE1Column),String)
                End If
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE2() As String
            Get
                If Me.IsBARCODE2Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE2Column),String)
                End If
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE3() As String
            Get
                If Me.IsBARCODE3Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE3Column),String)
                End If
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE4() As String
            Get
                If Me.IsBARCODE4Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE4Column),String)
                End If
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE5() As String
            Get
                If Me.IsBARCODE5Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE5Column),String)
                End If
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COGS_ACC() As String
            Get
                Return CType(Me(Me.tableMST_ITEMS.COGS_ACCColumn),String)
            End Get
            Set
                Me(Me.tableMST_ITEMS.COGS_ACCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INV_ACC() As String
            Get
                Return CType(Me(Me.tableMST_ITEMS.INV_ACCColumn),String)
            End Get
            Set
                Me(Me.tableMST_ITEMS.INV_ACCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MEMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.MEMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMO' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.MEMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITMGRP_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.ITMGRP_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITMGRP_NAME' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.ITMGRP_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLOR_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.COLOR_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLOR_NAME' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.COLOR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIZE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.SIZE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIZE_NAME' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.SIZE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ITEM_TYPERow() As MST_ITEM_TYPERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITEM_TYPE")),MST_ITEM_TYPERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITEM_TYPE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ITMCOLORRow() As MST_ITMCOLORRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITMCOLOR")),MST_ITMCOLORRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITMCOLOR"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ITMGRPRow() As MST_ITMGRPRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITMGRP")),MST_ITMGRPRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITMGRP"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ITMSIZERow() As MST_ITMSIZERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITMSIZE")),MST_ITMSIZERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITMSIZE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITEM_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.ITEM_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEM_NAMENull()
            Me(Me.tableMST_ITEMS.ITEM_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLOR_CODENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.COLOR_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLOR_CODENull()
            Me(Me.tableMST_ITEMS.COLOR_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIZE_CODENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.SIZE_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIZE_CODENull()
            Me(Me.tableMST_ITEMS.SIZE_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITMGRP_CODENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.ITMGRP_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITMGRP_CODENull()
            Me(Me.tableMST_ITEMS.ITMGRP_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBARCODE1Null() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBARCODE1Null()
            Me(Me.tableMST_ITEMS.BARCODE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBARCODE2Null() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBARCODE2Null()
            Me(Me.tableMST_ITEMS.BARCODE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBARCODE3Null() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBARCODE3Null()
            Me(Me.tableMST_ITEMS.BARCODE3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBARCODE4Null() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBARCODE4Null()
            Me(Me.tableMST_ITEMS.BARCODE4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBARCODE5Null() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.BARCODE5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBARCODE5Null()
            Me(Me.tableMST_ITEMS.BARCODE5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMEMONull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.MEMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMEMONull()
            Me(Me.tableMST_ITEMS.MEMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITMGRP_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.ITMGRP_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITMGRP_NAMENull()
            Me(Me.tableMST_ITEMS.ITMGRP_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLOR_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.COLOR_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLOR_NAMENull()
            Me(Me.tableMST_ITEMS.COLOR_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIZE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.SIZE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIZE_NAMENull()
            Me(Me.tableMST_ITEMS.SIZE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_PROMOITMRows() As TRN_PROMOITMRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TRN_PROMOITM_MST_ITEMS")),TRN_PROMOITMRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITMCOLORRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ITMCOLOR As MST_ITMCOLORDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ITMCOLOR = CType(Me.Table,MST_ITMCOLORDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLOR_CODE() As String
            Get
                Return CType(Me(Me.tableMST_ITMCOLOR.COLOR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_ITMCOLOR.COLOR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLOR_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITMCOLOR.COLOR_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLOR_NAME' in table 'MST_ITMCOLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITMCOLOR.COLOR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLOR_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITMCOLOR.COLOR_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLOR_NAMENull()
            Me(Me.tableMST_ITMCOLOR.COLOR_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ITEMSRows() As MST_ITEMSRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_ITEMS_MST_ITMCOLOR")),MST_ITEMSRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITMGRPRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ITMGRP As MST_ITMGRPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ITMGRP = CType(Me.Table,MST_ITMGRPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITMGRP_CODE() As String
            Get
                Return CType(Me(Me.tableMST_ITMGRP.ITMGRP_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_ITMGRP.ITMGRP_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITMGRP_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITMGRP.ITMGRP_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITMGRP_NAME' in table 'MST_ITMGRP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITMGRP.ITMGRP_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITMGRP_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITMGRP.ITMGRP_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITMGRP_NAMENull()
            Me(Me.tableMST_ITMGRP.ITMGRP_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ITEMSRows() As MST_ITEMSRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_ITEMS_MST_ITMGRP")),MST_ITEMSRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ITMSIZERow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ITMSIZE As MST_ITMSIZEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ITMSIZE = CType(Me.Table,MST_ITMSIZEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIZE_CODE() As String
            Get
                Return CType(Me(Me.tableMST_ITMSIZE.SIZE_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_ITMSIZE.SIZE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIZE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITMSIZE.SIZE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIZE_NAME' in table 'MST_ITMSIZE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITMSIZE.SIZE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIZE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITMSIZE.SIZE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIZE_NAMENull()
            Me(Me.tableMST_ITMSIZE.SIZE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_ITEMSRows() As MST_ITEMSRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_ITEMS_MST_ITMSIZE")),MST_ITEMSRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_POSSETRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_POSSET As MST_POSSETDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_POSSET = CType(Me.Table,MST_POSSETDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSSETNO() As Integer
            Get
                Return CType(Me(Me.tableMST_POSSET.POSSETNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_POSSET.POSSETNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSSET_NAME() As String
            Get
                Return CType(Me(Me.tableMST_POSSET.POSSET_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMST_POSSET.POSSET_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSSET_VALUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_POSSET.POSSET_VALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSSET_VALUE' in table 'MST_POSSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_POSSET.POSSET_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSSET_VALUENull() As Boolean
            Return Me.IsNull(Me.tableMST_POSSET.POSSET_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSSET_VALUENull()
            Me(Me.tableMST_POSSET.POSSET_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_POSUSERRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_POSUSER As MST_POSUSERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_POSUSER = CType(Me.Table,MST_POSUSERDataTable)
        End Sub
        
    End Class
    
End Class
