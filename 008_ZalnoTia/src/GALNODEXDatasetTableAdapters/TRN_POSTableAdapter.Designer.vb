Namespace GALNODEXDatasetTableAdapters
	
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
	Public Class TRN_POSTableAdapter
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
		Public Property Connection() As Global.System.Data.SqlClient.SqlConnection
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
			tableMapping.DataSetTable = "TRN_POS"
			tableMapping.ColumnMappings.Add("POSNO", "POSNO")
			tableMapping.ColumnMappings.Add("WHNO", "WHNO")
			tableMapping.ColumnMappings.Add("RCPNO", "RCPNO")
			tableMapping.ColumnMappings.Add("TRAN_DATE", "TRAN_DATE")
			tableMapping.ColumnMappings.Add("MEMO", "MEMO")
			tableMapping.ColumnMappings.Add("SUBTOTAL", "SUBTOTAL")
			tableMapping.ColumnMappings.Add("ORG_DISCOUNT", "ORG_DISCOUNT")
			tableMapping.ColumnMappings.Add("DISCOUNT", "DISCOUNT")
			tableMapping.ColumnMappings.Add("TOTALAMT", "TOTALAMT")
			tableMapping.ColumnMappings.Add("CUSTNO", "CUSTNO")
			tableMapping.ColumnMappings.Add("CUSTNAME", "CUSTNAME")
			tableMapping.ColumnMappings.Add("PAYAMT", "PAYAMT")
			tableMapping.ColumnMappings.Add("CHGAMT", "CHGAMT")
			tableMapping.ColumnMappings.Add("GSTRATE", "GSTRATE")
			tableMapping.ColumnMappings.Add("GSTAMT", "GSTAMT")
			tableMapping.ColumnMappings.Add("CREATEUSERNO", "CREATEUSERNO")
			tableMapping.ColumnMappings.Add("EDITUSERNO", "EDITUSERNO")
			tableMapping.ColumnMappings.Add("DELUSERNO", "DELUSERNO")
			tableMapping.ColumnMappings.Add("IS_DELETED", "IS_DELETED")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.DeleteCommand.Connection = Me.Connection
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM [TRN_POS] WHERE (([POSNO] = @Original_POSNO))"
			Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POSNO", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POSNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			Me._adapter.InsertCommand.CommandText = "INSERT INTO [TRN_POS] ([POSNO], [WHNO], [RCPNO], [TRAN_DATE], [MEMO], [SUBTOTAL]"& _ 
				", [ORG_DISCOUNT], [DISCOUNT], [TOTALAMT], [CUSTNO], [CUSTNAME], [PAYAMT], [CHGAMT"& _ 
				"], [GSTRATE], [GSTAMT], [CREATEUSERNO], [EDITUSERNO], [DELUSERNO], [IS_DELETED]) "& _ 
				"VALUES (@POSNO, @WHNO, @RCPNO, @TRAN_DATE, @MEMO, @SUBTOTAL, @ORG_DISCOUNT, @DISC"& _ 
				"OUNT, @TOTALAMT, @CUSTNO, @CUSTNAME, @PAYAMT, @CHGAMT, @GSTRATE, @GSTAMT, @CREATE"& _ 
				"USERNO, @EDITUSERNO, @DELUSERNO, @IS_DELETED);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT POSNO, WHNO, RCPNO, TRAN_DATE, MEMO, SU"& _ 
				"BTOTAL, ORG_DISCOUNT, DISCOUNT, TOTALAMT, CUSTNO, CUSTNAME, PAYAMT, CHGAMT, GSTRA"& _ 
				"TE, GSTAMT, CREATEUSERNO, EDITUSERNO, DELUSERNO, IS_DELETED FROM TRN_POS WHERE (P"& _ 
				"OSNO = @POSNO)"
			Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POSNO", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POSNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WHNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WHNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RCPNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RCPNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TRAN_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TRAN_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MEMO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEMO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SUBTOTAL", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SUBTOTAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ORG_DISCOUNT", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ORG_DISCOUNT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DISCOUNT", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DISCOUNT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TOTALAMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TOTALAMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CUSTNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CUSTNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CUSTNAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CUSTNAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PAYAMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PAYAMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHGAMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHGAMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTRATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "GSTRATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTAMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTAMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CREATEUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CREATEUSERNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EDITUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EDITUSERNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DELUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DELUSERNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IS_DELETED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IS_DELETED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.UpdateCommand.Connection = Me.Connection
			Me._adapter.UpdateCommand.CommandText = "UPDATE [TRN_POS] SET [POSNO] = @POSNO, [WHNO] = @WHNO, [RCPNO] = @RCPNO, [TRAN_DA"& _ 
				"TE] = @TRAN_DATE, [MEMO] = @MEMO, [SUBTOTAL] = @SUBTOTAL, [ORG_DISCOUNT] = @ORG_D"& _ 
				"ISCOUNT, [DISCOUNT] = @DISCOUNT, [TOTALAMT] = @TOTALAMT, [CUSTNO] = @CUSTNO, [CUST"& _ 
				"NAME] = @CUSTNAME, [PAYAMT] = @PAYAMT, [CHGAMT] = @CHGAMT, [GSTRATE] = @GSTRATE, "& _ 
				"[GSTAMT] = @GSTAMT, [CREATEUSERNO] = @CREATEUSERNO, [EDITUSERNO] = @EDITUSERNO, ["& _ 
				"DELUSERNO] = @DELUSERNO, [IS_DELETED] = @IS_DELETED WHERE (([POSNO] = @Original_"& _ 
				"POSNO));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT POSNO, WHNO, RCPNO, TRAN_DATE, MEMO, SUBTOTAL, ORG_DISCOUNT,"& _ 
				" DISCOUNT, TOTALAMT, CUSTNO, CUSTNAME, PAYAMT, CHGAMT, GSTRATE, GSTAMT, CREATEUSE"& _ 
				"RNO, EDITUSERNO, DELUSERNO, IS_DELETED FROM TRN_POS WHERE (POSNO = @POSNO)"
			Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POSNO", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POSNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WHNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WHNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RCPNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RCPNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TRAN_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TRAN_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MEMO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEMO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SUBTOTAL", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SUBTOTAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ORG_DISCOUNT", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ORG_DISCOUNT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DISCOUNT", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DISCOUNT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TOTALAMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TOTALAMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CUSTNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CUSTNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CUSTNAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CUSTNAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PAYAMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PAYAMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHGAMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHGAMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTRATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "GSTRATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTAMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTAMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CREATEUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CREATEUSERNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EDITUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EDITUSERNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DELUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DELUSERNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IS_DELETED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IS_DELETED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POSNO", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POSNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
			Me._commandCollection(0).CommandText = "SELECT     POSNO, WHNO, RCPNO, TRAN_DATE, MEMO, SUBTOTAL, ORG_DISCOUNT, DISCOUN"& _ 
				"T, TOTALAMT, CUSTNO, CUSTNAME, PAYAMT, CHGAMT, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
				"      GSTRATE, GSTAMT, CREATEUSERNO, EDITUSERNO, DELUSERNO, IS_DELETED"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         TR"& _ 
				"N_POS WHERE TRAN_DATE BETWEEN @STARTDATE AND @ENDDATE"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STARTDATE", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TRAN_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ENDDATE", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TRAN_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As GALNODEXDataset.TRN_POSDataTable, ByVal STARTDATE As Date, ByVal ENDDATE As Date) As Integer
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
		Public Overloads Overridable Function GetData(ByVal STARTDATE As Date, ByVal ENDDATE As Date) As GALNODEXDataset.TRN_POSDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Me.Adapter.SelectCommand.Parameters(0).Value = CType(STARTDATE,Date)
			Me.Adapter.SelectCommand.Parameters(1).Value = CType(ENDDATE,Date)
			Dim dataTable As GALNODEXDataset.TRN_POSDataTable = New GALNODEXDataset.TRN_POSDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataTable As GALNODEXDataset.TRN_POSDataTable) As Integer
			Return Me.Adapter.Update(dataTable)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataSet As GALNODEXDataset) As Integer
			Return Me.Adapter.Update(dataSet, "TRN_POS")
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
		Public Overloads Overridable Function Delete(ByVal Original_POSNO As System.Guid) As Integer
			Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_POSNO,System.Guid)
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
		Public Overloads Overridable Function Insert(ByVal POSNO As System.Guid, ByVal WHNO As Integer, ByVal RCPNO As Integer, ByVal TRAN_DATE As Date, ByVal MEMO As String, ByVal SUBTOTAL As Decimal, ByVal ORG_DISCOUNT As Decimal, ByVal DISCOUNT As Decimal, ByVal TOTALAMT As Decimal, ByVal CUSTNO As Global.System.Nullable(Of Integer), ByVal CUSTNAME As String, ByVal PAYAMT As Decimal, ByVal CHGAMT As Decimal, ByVal GSTRATE As Global.System.Nullable(Of Decimal), ByVal GSTAMT As Global.System.Nullable(Of Decimal), ByVal CREATEUSERNO As Integer, ByVal EDITUSERNO As Global.System.Nullable(Of Integer), ByVal DELUSERNO As Global.System.Nullable(Of Integer), ByVal IS_DELETED As Boolean) As Integer
			Me.Adapter.InsertCommand.Parameters(0).Value = CType(POSNO,System.Guid)
			Me.Adapter.InsertCommand.Parameters(1).Value = CType(WHNO,Integer)
			Me.Adapter.InsertCommand.Parameters(2).Value = CType(RCPNO,Integer)
			Me.Adapter.InsertCommand.Parameters(3).Value = CType(TRAN_DATE,Date)
			If (MEMO Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(4).Value = CType(MEMO,String)
			End If
			Me.Adapter.InsertCommand.Parameters(5).Value = CType(SUBTOTAL,Decimal)
			Me.Adapter.InsertCommand.Parameters(6).Value = CType(ORG_DISCOUNT,Decimal)
			Me.Adapter.InsertCommand.Parameters(7).Value = CType(DISCOUNT,Decimal)
			Me.Adapter.InsertCommand.Parameters(8).Value = CType(TOTALAMT,Decimal)
			If (CUSTNO.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(9).Value = CType(CUSTNO.Value,Integer)
			Else
				Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
			End If
			If (CUSTNAME Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(10).Value = CType(CUSTNAME,String)
			End If
			Me.Adapter.InsertCommand.Parameters(11).Value = CType(PAYAMT,Decimal)
			Me.Adapter.InsertCommand.Parameters(12).Value = CType(CHGAMT,Decimal)
			If (GSTRATE.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(13).Value = CType(GSTRATE.Value,Decimal)
			Else
				Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
			End If
			If (GSTAMT.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(14).Value = CType(GSTAMT.Value,Decimal)
			Else
				Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
			End If
			Me.Adapter.InsertCommand.Parameters(15).Value = CType(CREATEUSERNO,Integer)
			If (EDITUSERNO.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(16).Value = CType(EDITUSERNO.Value,Integer)
			Else
				Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
			End If
			If (DELUSERNO.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(17).Value = CType(DELUSERNO.Value,Integer)
			Else
				Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
			End If
			Me.Adapter.InsertCommand.Parameters(18).Value = CType(IS_DELETED,Boolean)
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
		Public Overloads Overridable Function Update(ByVal POSNO As System.Guid, ByVal WHNO As Integer, ByVal RCPNO As Integer, ByVal TRAN_DATE As Date, ByVal MEMO As String, ByVal SUBTOTAL As Decimal, ByVal ORG_DISCOUNT As Decimal, ByVal DISCOUNT As Decimal, ByVal TOTALAMT As Decimal, ByVal CUSTNO As Global.System.Nullable(Of Integer), ByVal CUSTNAME As String, ByVal PAYAMT As Decimal, ByVal CHGAMT As Decimal, ByVal GSTRATE As Global.System.Nullable(Of Decimal), ByVal GSTAMT As Global.System.Nullable(Of Decimal), ByVal CREATEUSERNO As Integer, ByVal EDITUSERNO As Global.System.Nullable(Of Integer), ByVal DELUSERNO As Global.System.Nullable(Of Integer), ByVal IS_DELETED As Boolean, ByVal Original_POSNO As System.Guid) As Integer
			Me.Adapter.UpdateCommand.Parameters(0).Value = CType(POSNO,System.Guid)
			Me.Adapter.UpdateCommand.Parameters(1).Value = CType(WHNO,Integer)
			Me.Adapter.UpdateCommand.Parameters(2).Value = CType(RCPNO,Integer)
			Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TRAN_DATE,Date)
			If (MEMO Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MEMO,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SUBTOTAL,Decimal)
			Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ORG_DISCOUNT,Decimal)
			Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DISCOUNT,Decimal)
			Me.Adapter.UpdateCommand.Parameters(8).Value = CType(TOTALAMT,Decimal)
			If (CUSTNO.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CUSTNO.Value,Integer)
			Else
				Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
			End If
			If (CUSTNAME Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CUSTNAME,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PAYAMT,Decimal)
			Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CHGAMT,Decimal)
			If (GSTRATE.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(13).Value = CType(GSTRATE.Value,Decimal)
			Else
				Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
			End If
			If (GSTAMT.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(14).Value = CType(GSTAMT.Value,Decimal)
			Else
				Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
			End If
			Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CREATEUSERNO,Integer)
			If (EDITUSERNO.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(16).Value = CType(EDITUSERNO.Value,Integer)
			Else
				Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
			End If
			If (DELUSERNO.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DELUSERNO.Value,Integer)
			Else
				Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
			End If
			Me.Adapter.UpdateCommand.Parameters(18).Value = CType(IS_DELETED,Boolean)
			Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_POSNO,System.Guid)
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
		
		Public Sub SetCommandsTransaction(ByVal InConnection As Global.System.Data.SqlClient.SqlConnection, ByVal InTransaction As Global.System.Data.SqlClient.SqlTransaction)
			Me.Adapter.UpdateCommand.Connection = InConnection
			Me.Adapter.InsertCommand.Connection = InConnection
			Me.Adapter.DeleteCommand.Connection = InConnection
			Me.Adapter.UpdateCommand.Transaction = InTransaction
			Me.Adapter.DeleteCommand.Transaction = InTransaction
			Me.Adapter.InsertCommand.Transaction = InTransaction
		End Sub
	End Class
	
End Namespace
