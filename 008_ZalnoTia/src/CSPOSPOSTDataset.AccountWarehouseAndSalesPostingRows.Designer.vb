Partial Public Class CSPOSPOSTDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_POSTSLDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_WAREHOUSERow() As MST_WAREHOUSERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_POSTSLD_MST_WAREHOUSE")),MST_WAREHOUSERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_POSTSLD_MST_WAREHOUSE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN_POSTSLRow() As TRN_POSTSLRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_POSTSLD_TRN_POSTSL")),TRN_POSTSLRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_POSTSLD_TRN_POSTSL"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MST_ACCOUNTRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ACCOUNT As MST_ACCOUNTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ACCOUNT = CType(Me.Table,MST_ACCOUNTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_CODE() As String
            Get
                Return CType(Me(Me.tableMST_ACCOUNT.ACC_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.ACC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ACCOUNT.ACC_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_NAME' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.ACC_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMST_ACCOUNT.ACC_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_TYPE' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.ACC_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RETAINED_EARNINGS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RETAINED_EARNINGS' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IS_ACTIVE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMST_ACCOUNT.IS_ACTIVEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IS_ACTIVE' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.IS_ACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.ACC_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_NAMENull()
            Me(Me.tableMST_ACCOUNT.ACC_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_TYPENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.ACC_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_TYPENull()
            Me(Me.tableMST_ACCOUNT.ACC_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRETAINED_EARNINGSNull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRETAINED_EARNINGSNull()
            Me(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIS_ACTIVENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.IS_ACTIVEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIS_ACTIVENull()
            Me(Me.tableMST_ACCOUNT.IS_ACTIVEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_POSTSLRowsByFK_TRN_POSTSL_MST_ACCOUNT1() As TRN_POSTSLRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_POSTSL_MST_ACCOUNT1")),TRN_POSTSLRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_POSTSLRowsByFK_TRN_POSTSL_MST_ACCOUNT2() As TRN_POSTSLRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_POSTSL_MST_ACCOUNT2")),TRN_POSTSLRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_POSTSLRowsByFK_TRN_POSTSL_MST_ACCOUNT3() As TRN_POSTSLRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_POSTSL_MST_ACCOUNT3")),TRN_POSTSLRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_POSTSLRowsByFK_TRN_POSTSL_MST_ACCOUNT4() As TRN_POSTSLRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_POSTSL_MST_ACCOUNT4")),TRN_POSTSLRow())
        End Function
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_NAME' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WH_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_ADDR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_ADDR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_ADDR1' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WH_ADDR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_ADDR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_ADDR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_ADDR2' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WH_ADDR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_ADDR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_ADDR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_ADDR3' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WH_ADDR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_ADDR4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_ADDR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_ADDR4' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WH_ADDR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_PHONE' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WH_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WH_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.WH_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WH_FAX' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.WH_FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACT() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_WAREHOUSE.CONTACTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT' in table 'MST_WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_WAREHOUSE.CONTACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_NAMENull()
            Me(Me.tableMST_WAREHOUSE.WH_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_ADDR1Null() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_ADDR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_ADDR1Null()
            Me(Me.tableMST_WAREHOUSE.WH_ADDR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_ADDR2Null() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_ADDR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_ADDR2Null()
            Me(Me.tableMST_WAREHOUSE.WH_ADDR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_ADDR3Null() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_ADDR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_ADDR3Null()
            Me(Me.tableMST_WAREHOUSE.WH_ADDR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_ADDR4Null() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_ADDR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_ADDR4Null()
            Me(Me.tableMST_WAREHOUSE.WH_ADDR4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_PHONENull() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_PHONENull()
            Me(Me.tableMST_WAREHOUSE.WH_PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWH_FAXNull() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.WH_FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWH_FAXNull()
            Me(Me.tableMST_WAREHOUSE.WH_FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACTNull() As Boolean
            Return Me.IsNull(Me.tableMST_WAREHOUSE.CONTACTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACTNull()
            Me(Me.tableMST_WAREHOUSE.CONTACTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_POSTSLDRows() As TRN_POSTSLDRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_POSTSLD_MST_WAREHOUSE")),TRN_POSTSLDRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_POSTSLRowsByFK_TRN_POSTSL_MST_WAREHOUSE1() As TRN_POSTSLRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_POSTSL_MST_WAREHOUSE1")),TRN_POSTSLRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_POSTSLRowsByFK_TRN_POSTSL_MST_WAREHOUSE2() As TRN_POSTSLRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TRN_POSTSL_MST_WAREHOUSE2")),TRN_POSTSLRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_POSTSLRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRN_POSTSL As TRN_POSTSLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRN_POSTSL = CType(Me.Table,TRN_POSTSLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSTSLNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_POSTSL.POSTSLNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.POSTSLNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAN_DATE() As Date
            Get
                Return CType(Me(Me.tableTRN_POSTSL.TRAN_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.TRAN_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRWHNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_POSTSL.FRWHNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.FRWHNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOWHNO() As Integer
            Get
                Return CType(Me(Me.tableTRN_POSTSL.TOWHNOColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.TOWHNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRDATE() As Date
            Get
                Return CType(Me(Me.tableTRN_POSTSL.FRDATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.FRDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TODATE() As Date
            Get
                Return CType(Me(Me.tableTRN_POSTSL.TODATEColumn),Date)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.TODATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CASHACC() As String
            Get
                Return CType(Me(Me.tableTRN_POSTSL.CASHACCColumn),String)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.CASHACCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SALESACC() As String
            Get
                Return CType(Me(Me.tableTRN_POSTSL.SALESACCColumn),String)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.SALESACCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCACC() As String
            Get
                Return CType(Me(Me.tableTRN_POSTSL.DISCACCColumn),String)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.DISCACCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAXACC() As String
            Get
                Return CType(Me(Me.tableTRN_POSTSL.TAXACCColumn),String)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.TAXACCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_YEAR() As Integer
            Get
                Return CType(Me(Me.tableTRN_POSTSL.ACC_YEARColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.ACC_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_PERIOD() As Integer
            Get
                Return CType(Me(Me.tableTRN_POSTSL.ACC_PERIODColumn),Integer)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.ACC_PERIODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCASHAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSTSL.TCASHAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.TCASHAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TSALESAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSTSL.TSALESAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.TSALESAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TDISCAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSTSL.TDISCAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.TDISCAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTAXAMT() As Decimal
            Get
                Return CType(Me(Me.tableTRN_POSTSL.TTAXAMTColumn),Decimal)
            End Get
            Set
                Me(Me.tableTRN_POSTSL.TTAXAMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTALSALES() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POSTSL.TOTALSALESColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALSALES' in table 'TRN_POSTSL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSTSL.TOTALSALESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTALDISC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POSTSL.TOTALDISCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALDISC' in table 'TRN_POSTSL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSTSL.TOTALDISCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTALTAX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POSTSL.TOTALTAXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALTAX' in table 'TRN_POSTSL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSTSL.TOTALTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTALCASH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRN_POSTSL.TOTALCASHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALCASH' in table 'TRN_POSTSL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRN_POSTSL.TOTALCASHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCOUNTRowByFK_TRN_POSTSL_MST_ACCOUNT1() As MST_ACCOUNTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_POSTSL_MST_ACCOUNT1")),MST_ACCOUNTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_POSTSL_MST_ACCOUNT1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_ACCOUNTRowByFK_TRN_POSTSL_MST_ACCOUNT2() As MST_ACCOUNTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRN_POSTSL_MST_ACCOUNT2")),MST_ACCOUNTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRN_POSTSL_MST_ACCOUNT2"))
            End Set
        End Property
    End Class
    
End Class
