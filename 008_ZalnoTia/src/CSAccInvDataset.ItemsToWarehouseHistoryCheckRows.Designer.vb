Partial Public Class CSAccInvDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MST_ITEMSRow
        Inherits Global.System.Data.DataRow
        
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
        Public Property COLOR_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.COLOR_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLOR_CODE' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.COLOR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIZE_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.SIZE_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIZE_CODE' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.SIZE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITMGRP_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.ITMGRP_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITMGRP_CODE' in table 'MST_ITEMS' is DBNull.", e)
                End Try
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
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE1' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE2' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE3' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE4' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.BARCODE5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARCODE5' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.BARCODE5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLASS1_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.CLASS1_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLASS1_CODE' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.CLASS1_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLASS2_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ITEMS.CLASS2_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLASS2_CODE' in table 'MST_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ITEMS.CLASS2_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCOUNTRowByFK_MST_ITEMS_COGS_ACC() As ZalnoTia.CSAccInvDataset.MST_ACCOUNTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ITEMS_COGS_ACC")),ZalnoTia.CSAccInvDataset.MST_ACCOUNTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ITEMS_COGS_ACC"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCOUNTRowByFK_MST_ITEMS_INV_ACC() As ZalnoTia.CSAccInvDataset.MST_ACCOUNTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ITEMS_INV_ACC")),ZalnoTia.CSAccInvDataset.MST_ACCOUNTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ITEMS_INV_ACC"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ITEM_TYPERow() As ZalnoTia.CSAccInvDataset.MST_ITEM_TYPERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITEM_TYPE")),ZalnoTia.CSAccInvDataset.MST_ITEM_TYPERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITEM_TYPE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ITMCOLORRow() As ZalnoTia.CSAccInvDataset.MST_ITMCOLORRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITMCOLOR")),ZalnoTia.CSAccInvDataset.MST_ITMCOLORRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITMCOLOR"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ITMSIZERow() As ZalnoTia.CSAccInvDataset.MST_ITMSIZERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITMSIZE")),ZalnoTia.CSAccInvDataset.MST_ITMSIZERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITMSIZE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ITMGRPRow() As ZalnoTia.CSAccInvDataset.MST_ITMGRPRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITMGRP")),ZalnoTia.CSAccInvDataset.MST_ITMGRPRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ITEMS_MST_ITMGRP"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_CLASS1Row() As ZalnoTia.CSAccInvDataset.MST_CLASS1Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ITEMS_MST_CLASS1")),ZalnoTia.CSAccInvDataset.MST_CLASS1Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ITEMS_MST_CLASS1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_CLASS2Row() As ZalnoTia.CSAccInvDataset.MST_CLASS2Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MST_ITEMS_MST_CLASS2")),ZalnoTia.CSAccInvDataset.MST_CLASS2Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MST_ITEMS_MST_CLASS2"))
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
        Public Function IsMEMONull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.MEMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMEMONull()
            Me(Me.tableMST_ITEMS.MEMOColumn) = Global.System.Convert.DBNull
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
        Public Function IsCLASS1_CODENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.CLASS1_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLASS1_CODENull()
            Me(Me.tableMST_ITEMS.CLASS1_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLASS2_CODENull() As Boolean
            Return Me.IsNull(Me.tableMST_ITEMS.CLASS2_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLASS2_CODENull()
            Me(Me.tableMST_ITEMS.CLASS2_CODEColumn) = Global.System.Convert.DBNull
        End Sub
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
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_ITEMS_MST_ITMCOLOR")),MST_ITEMSRow())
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
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_ITEMS_MST_ITMSIZE")),MST_ITEMSRow())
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
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MST_ITEMS_MST_ITMGRP")),MST_ITEMSRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckItemExistsByItmGrpRow
        Inherits Global.System.Data.DataRow
        
        Private tableCheckItemExistsByItmGrp As CheckItemExistsByItmGrpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCheckItemExistsByItmGrp = CType(Me.Table,CheckItemExistsByItmGrpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NO() As Integer
            Get
                Return CType(Me(Me.tableCheckItemExistsByItmGrp.ITEM_NOColumn),Integer)
            End Get
            Set
                Me(Me.tableCheckItemExistsByItmGrp.ITEM_NOColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckItemExistsByColorRow
        Inherits Global.System.Data.DataRow
        
        Private tableCheckItemExistsByColor As CheckItemExistsByColorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCheckItemExistsByColor = CType(Me.Table,CheckItemExistsByColorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_no() As Integer
            Get
                Return CType(Me(Me.tableCheckItemExistsByColor.item_noColumn),Integer)
            End Get
            Set
                Me(Me.tableCheckItemExistsByColor.item_noColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckItemExistsBySizeRow
        Inherits Global.System.Data.DataRow
        
        Private tableCheckItemExistsBySize As CheckItemExistsBySizeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCheckItemExistsBySize = CType(Me.Table,CheckItemExistsBySizeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_no() As Integer
            Get
                Return CType(Me(Me.tableCheckItemExistsBySize.item_noColumn),Integer)
            End Get
            Set
                Me(Me.tableCheckItemExistsBySize.item_noColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckItmHistoryExistsByWarehouseRow
        Inherits Global.System.Data.DataRow
        
        Private tableCheckItmHistoryExistsByWarehouse As CheckItmHistoryExistsByWarehouseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCheckItmHistoryExistsByWarehouse = CType(Me.Table,CheckItmHistoryExistsByWarehouseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WHNO() As Integer
            Get
                Return CType(Me(Me.tableCheckItmHistoryExistsByWarehouse.WHNOColumn),Integer)
            End Get
            Set
                Me(Me.tableCheckItmHistoryExistsByWarehouse.WHNOColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_WAREHOUSERow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_WAREHOUSE As MST_WAREHOUSEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_WAREHOUSE = CType(Me.Table,MST_WAREHOUSEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WHNO() As Integer
            Get
                Return CType(Me(Me.tableMST_WAREHOUSE.WHNOColumn),Integer)
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WHNOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
