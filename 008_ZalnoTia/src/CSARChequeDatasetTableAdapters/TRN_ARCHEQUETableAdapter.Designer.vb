Option Strict Off
Option Explicit On

Namespace CSARChequeDatasetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TRN_ARCHEQUETableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TRN_ARCHEQUE"
            tableMapping.ColumnMappings.Add("ARCHEQUENO", "ARCHEQUENO")
            tableMapping.ColumnMappings.Add("ARCHEQUE_CODE", "ARCHEQUE_CODE")
            tableMapping.ColumnMappings.Add("CUSTOMER_CODE", "CUSTOMER_CODE")
            tableMapping.ColumnMappings.Add("BANKNO", "BANKNO")
            tableMapping.ColumnMappings.Add("CHEQUE_DATE", "CHEQUE_DATE")
            tableMapping.ColumnMappings.Add("ACC_YEAR", "ACC_YEAR")
            tableMapping.ColumnMappings.Add("ACC_PERIOD", "ACC_PERIOD")
            tableMapping.ColumnMappings.Add("CHEQUE_AMT", "CHEQUE_AMT")
            tableMapping.ColumnMappings.Add("RECONCILED", "RECONCILED")
            tableMapping.ColumnMappings.Add("CURR_CODE", "CURR_CODE")
            tableMapping.ColumnMappings.Add("CURR_RATE", "CURR_RATE")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [TRN_ARCHEQUE] WHERE (([ARCHEQUENO] = @Original_ARCHEQUENO) AND ([ARC"& _ 
                "HEQUE_CODE] = @Original_ARCHEQUE_CODE) AND ([CUSTOMER_CODE] = @Original_CUSTOMER"& _ 
                "_CODE) AND ([BANKNO] = @Original_BANKNO) AND ([CHEQUE_DATE] = @Original_CHEQUE_D"& _ 
                "ATE) AND ([ACC_YEAR] = @Original_ACC_YEAR) AND ([ACC_PERIOD] = @Original_ACC_PER"& _ 
                "IOD) AND ([CHEQUE_AMT] = @Original_CHEQUE_AMT) AND ([RECONCILED] = @Original_REC"& _ 
                "ONCILED) AND ([CURR_CODE] = @Original_CURR_CODE) AND ([CURR_RATE] = @Original_CU"& _ 
                "RR_RATE))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARCHEQUENO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARCHEQUENO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARCHEQUE_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARCHEQUE_CODE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CUSTOMER_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CUSTOMER_CODE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BANKNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BANKNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CHEQUE_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHEQUE_DATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACC_YEAR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACC_YEAR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACC_PERIOD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACC_PERIOD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CHEQUE_AMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHEQUE_AMT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RECONCILED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RECONCILED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CURR_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_CODE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CURR_RATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "CURR_RATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [TRN_ARCHEQUE] ([ARCHEQUENO], [ARCHEQUE_CODE], [CUSTOMER_CODE], [BANKN"& _ 
                "O], [CHEQUE_DATE], [ACC_YEAR], [ACC_PERIOD], [CHEQUE_AMT], [RECONCILED], [CURR_C"& _ 
                "ODE], [CURR_RATE]) VALUES (@ARCHEQUENO, @ARCHEQUE_CODE, @CUSTOMER_CODE, @BANKNO,"& _ 
                " @CHEQUE_DATE, @ACC_YEAR, @ACC_PERIOD, @CHEQUE_AMT, @RECONCILED, @CURR_CODE, @CU"& _ 
                "RR_RATE);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ARCHEQUENO, ARCHEQUE_CODE, CUSTOMER_CODE, BANKNO, C"& _ 
                "HEQUE_DATE, ACC_YEAR, ACC_PERIOD, CHEQUE_AMT, RECONCILED, CURR_CODE, CURR_RATE F"& _ 
                "ROM TRN_ARCHEQUE WHERE (ARCHEQUENO = @ARCHEQUENO)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARCHEQUENO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARCHEQUENO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARCHEQUE_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARCHEQUE_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CUSTOMER_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CUSTOMER_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BANKNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BANKNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHEQUE_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHEQUE_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACC_YEAR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACC_YEAR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACC_PERIOD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACC_PERIOD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHEQUE_AMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHEQUE_AMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RECONCILED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RECONCILED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CURR_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CURR_RATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "CURR_RATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [TRN_ARCHEQUE] SET [ARCHEQUENO] = @ARCHEQUENO, [ARCHEQUE_CODE] = @ARCHEQUE"& _ 
                "_CODE, [CUSTOMER_CODE] = @CUSTOMER_CODE, [BANKNO] = @BANKNO, [CHEQUE_DATE] = @CH"& _ 
                "EQUE_DATE, [ACC_YEAR] = @ACC_YEAR, [ACC_PERIOD] = @ACC_PERIOD, [CHEQUE_AMT] = @CH"& _ 
                "EQUE_AMT, [RECONCILED] = @RECONCILED, [CURR_CODE] = @CURR_CODE, [CURR_RATE] = @CU"& _ 
                "RR_RATE WHERE (([ARCHEQUENO] = @Original_ARCHEQUENO) AND ([ARCHEQUE_CODE] = @Orig"& _ 
                "inal_ARCHEQUE_CODE) AND ([CUSTOMER_CODE] = @Original_CUSTOMER_CODE) AND ([BANKNO"& _ 
                "] = @Original_BANKNO) AND ([CHEQUE_DATE] = @Original_CHEQUE_DATE) AND ([ACC_YEAR"& _ 
                "] = @Original_ACC_YEAR) AND ([ACC_PERIOD] = @Original_ACC_PERIOD) AND ([CHEQUE_A"& _ 
                "MT] = @Original_CHEQUE_AMT) AND ([RECONCILED] = @Original_RECONCILED) AND ([CURR"& _ 
                "_CODE] = @Original_CURR_CODE) AND ([CURR_RATE] = @Original_CURR_RATE));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
                "CT ARCHEQUENO, ARCHEQUE_CODE, CUSTOMER_CODE, BANKNO, CHEQUE_DATE, ACC_YEAR, ACC_P"& _ 
                "ERIOD, CHEQUE_AMT, RECONCILED, CURR_CODE, CURR_RATE FROM TRN_ARCHEQUE WHERE (ARC"& _ 
                "HEQUENO = @ARCHEQUENO)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARCHEQUENO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARCHEQUENO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ARCHEQUE_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARCHEQUE_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CUSTOMER_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CUSTOMER_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BANKNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BANKNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHEQUE_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHEQUE_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACC_YEAR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACC_YEAR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACC_PERIOD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACC_PERIOD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHEQUE_AMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHEQUE_AMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RECONCILED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RECONCILED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CURR_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CURR_RATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "CURR_RATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARCHEQUENO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARCHEQUENO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ARCHEQUE_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ARCHEQUE_CODE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CUSTOMER_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CUSTOMER_CODE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BANKNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BANKNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CHEQUE_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHEQUE_DATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACC_YEAR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACC_YEAR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACC_PERIOD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACC_PERIOD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CHEQUE_AMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHEQUE_AMT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RECONCILED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RECONCILED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CURR_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_CODE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CURR_RATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "CURR_RATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.AlviNorDBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ARCHEQUENO, ARCHEQUE_CODE, CUSTOMER_CODE, BANKNO, CHEQUE_DATE, ACC_YEAR, A"& _ 
                "CC_PERIOD, CHEQUE_AMT, RECONCILED, CURR_CODE, CURR_RATE FROM TRN_ARCHEQUE WHERE "& _ 
                "(CHEQUE_DATE BETWEEN @STARTDATE AND @ENDDATE)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STARTDATE", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "CHEQUE_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ENDDATE", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "CHEQUE_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As CSARChequeDataset.TRN_ARCHEQUEDataTable, ByVal STARTDATE As Date, ByVal ENDDATE As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(STARTDATE,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ENDDATE,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal STARTDATE As Date, ByVal ENDDATE As Date) As CSARChequeDataset.TRN_ARCHEQUEDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(STARTDATE,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ENDDATE,Date)
            Dim dataTable As CSARChequeDataset.TRN_ARCHEQUEDataTable = New CSARChequeDataset.TRN_ARCHEQUEDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As CSARChequeDataset.TRN_ARCHEQUEDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As CSARChequeDataset) As Integer
            Return Me.Adapter.Update(dataSet, "TRN_ARCHEQUE")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ARCHEQUENO As Integer, ByVal Original_ARCHEQUE_CODE As String, ByVal Original_CUSTOMER_CODE As String, ByVal Original_BANKNO As Integer, ByVal Original_CHEQUE_DATE As Date, ByVal Original_ACC_YEAR As Integer, ByVal Original_ACC_PERIOD As Integer, ByVal Original_CHEQUE_AMT As Decimal, ByVal Original_RECONCILED As Boolean, ByVal Original_CURR_CODE As String, ByVal Original_CURR_RATE As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ARCHEQUENO,Integer)
            If (Original_ARCHEQUE_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ARCHEQUE_CODE")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ARCHEQUE_CODE,String)
            End If
            If (Original_CUSTOMER_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CUSTOMER_CODE")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_CUSTOMER_CODE,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_BANKNO,Integer)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_CHEQUE_DATE,Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ACC_YEAR,Integer)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ACC_PERIOD,Integer)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_CHEQUE_AMT,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_RECONCILED,Boolean)
            If (Original_CURR_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CURR_CODE")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_CURR_CODE,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CURR_RATE,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ARCHEQUENO As Integer, ByVal ARCHEQUE_CODE As String, ByVal CUSTOMER_CODE As String, ByVal BANKNO As Integer, ByVal CHEQUE_DATE As Date, ByVal ACC_YEAR As Integer, ByVal ACC_PERIOD As Integer, ByVal CHEQUE_AMT As Decimal, ByVal RECONCILED As Boolean, ByVal CURR_CODE As String, ByVal CURR_RATE As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ARCHEQUENO,Integer)
            If (ARCHEQUE_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ARCHEQUE_CODE")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ARCHEQUE_CODE,String)
            End If
            If (CUSTOMER_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CUSTOMER_CODE")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CUSTOMER_CODE,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(BANKNO,Integer)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(CHEQUE_DATE,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(ACC_YEAR,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(ACC_PERIOD,Integer)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(CHEQUE_AMT,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(RECONCILED,Boolean)
            If (CURR_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CURR_CODE")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CURR_CODE,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(CURR_RATE,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ARCHEQUENO As Integer, ByVal ARCHEQUE_CODE As String, ByVal CUSTOMER_CODE As String, ByVal BANKNO As Integer, ByVal CHEQUE_DATE As Date, ByVal ACC_YEAR As Integer, ByVal ACC_PERIOD As Integer, ByVal CHEQUE_AMT As Decimal, ByVal RECONCILED As Boolean, ByVal CURR_CODE As String, ByVal CURR_RATE As Decimal, ByVal Original_ARCHEQUENO As Integer, ByVal Original_ARCHEQUE_CODE As String, ByVal Original_CUSTOMER_CODE As String, ByVal Original_BANKNO As Integer, ByVal Original_CHEQUE_DATE As Date, ByVal Original_ACC_YEAR As Integer, ByVal Original_ACC_PERIOD As Integer, ByVal Original_CHEQUE_AMT As Decimal, ByVal Original_RECONCILED As Boolean, ByVal Original_CURR_CODE As String, ByVal Original_CURR_RATE As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ARCHEQUENO,Integer)
            If (ARCHEQUE_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ARCHEQUE_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ARCHEQUE_CODE,String)
            End If
            If (CUSTOMER_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CUSTOMER_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CUSTOMER_CODE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(BANKNO,Integer)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CHEQUE_DATE,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ACC_YEAR,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ACC_PERIOD,Integer)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CHEQUE_AMT,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(RECONCILED,Boolean)
            If (CURR_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CURR_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CURR_CODE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CURR_RATE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_ARCHEQUENO,Integer)
            If (Original_ARCHEQUE_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ARCHEQUE_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_ARCHEQUE_CODE,String)
            End If
            If (Original_CUSTOMER_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CUSTOMER_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_CUSTOMER_CODE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_BANKNO,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_CHEQUE_DATE,Date)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_ACC_YEAR,Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_ACC_PERIOD,Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_CHEQUE_AMT,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_RECONCILED,Boolean)
            If (Original_CURR_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CURR_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_CURR_CODE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_CURR_RATE,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
