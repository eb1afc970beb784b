Option Strict Off
Option Explicit On

Namespace POSDBDatasetTableAdapters
    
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
    Public Class TRN_POSPAYTableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TRN_POSPAY"
            tableMapping.ColumnMappings.Add("PAYNO", "PAYNO")
            tableMapping.ColumnMappings.Add("POSNO", "POSNO")
            tableMapping.ColumnMappings.Add("ORG_CURR_AMT", "ORG_CURR_AMT")
            tableMapping.ColumnMappings.Add("CURR_AMT", "CURR_AMT")
            tableMapping.ColumnMappings.Add("CURR_CODE", "CURR_CODE")
            tableMapping.ColumnMappings.Add("CURR_NAME", "CURR_NAME")
            tableMapping.ColumnMappings.Add("CURR_RATE", "CURR_RATE")
            tableMapping.ColumnMappings.Add("REFNO", "REFNO")
            tableMapping.ColumnMappings.Add("MEMO", "MEMO")
            tableMapping.ColumnMappings.Add("PAYAMT", "PAYAMT")
            tableMapping.ColumnMappings.Add("CREATEUSERNO", "CREATEUSERNO")
            tableMapping.ColumnMappings.Add("EDITUSERNO", "EDITUSERNO")
            tableMapping.ColumnMappings.Add("DELUSERNO", "DELUSERNO")
            tableMapping.ColumnMappings.Add("IS_DELETED", "IS_DELETED")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[TRN_POSPAY] WHERE (([PAYNO] = @Original_PAYNO) AND ([POSNO] ="& _ 
                " @Original_POSNO) AND ([ORG_CURR_AMT] = @Original_ORG_CURR_AMT) AND ([CURR_AMT]"& _ 
                " = @Original_CURR_AMT) AND ([CURR_CODE] = @Original_CURR_CODE) AND ([CURR_NAME] "& _ 
                "= @Original_CURR_NAME) AND ([CURR_RATE] = @Original_CURR_RATE) AND ((@IsNull_REF"& _ 
                "NO = 1 AND [REFNO] IS NULL) OR ([REFNO] = @Original_REFNO)) AND ((@IsNull_MEMO ="& _ 
                " 1 AND [MEMO] IS NULL) OR ([MEMO] = @Original_MEMO)) AND ([PAYAMT] = @Original_P"& _ 
                "AYAMT) AND ([CREATEUSERNO] = @Original_CREATEUSERNO) AND ((@IsNull_EDITUSERNO = "& _ 
                "1 AND [EDITUSERNO] IS NULL) OR ([EDITUSERNO] = @Original_EDITUSERNO)) AND ((@IsN"& _ 
                "ull_DELUSERNO = 1 AND [DELUSERNO] IS NULL) OR ([DELUSERNO] = @Original_DELUSERNO"& _ 
                ")) AND ([IS_DELETED] = @Original_IS_DELETED))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PAYNO", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PAYNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POSNO", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POSNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ORG_CURR_AMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ORG_CURR_AMT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CURR_AMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_AMT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CURR_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_CODE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CURR_NAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_NAME", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CURR_RATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "CURR_RATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_REFNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REFNO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_REFNO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REFNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MEMO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEMO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MEMO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEMO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PAYAMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PAYAMT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CREATEUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CREATEUSERNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_EDITUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EDITUSERNO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EDITUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EDITUSERNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DELUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DELUSERNO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DELUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DELUSERNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IS_DELETED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IS_DELETED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[TRN_POSPAY] ([PAYNO], [POSNO], [ORG_CURR_AMT], [CURR_AMT], [CU"& _ 
                "RR_CODE], [CURR_NAME], [CURR_RATE], [REFNO], [MEMO], [PAYAMT], [CREATEUSERNO], [E"& _ 
                "DITUSERNO], [DELUSERNO], [IS_DELETED]) VALUES (@PAYNO, @POSNO, @ORG_CURR_AMT, @C"& _ 
                "URR_AMT, @CURR_CODE, @CURR_NAME, @CURR_RATE, @REFNO, @MEMO, @PAYAMT, @CREATEUSERN"& _ 
                "O, @EDITUSERNO, @DELUSERNO, @IS_DELETED);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT PAY"& _ 
                "NO, POSNO, ORG_CURR_AMT, CURR_AMT, CURR_CODE, CURR_NAME, CURR_RATE, REFNO, MEMO,"& _ 
                " PAYAMT, CREATEUSERNO, EDITUSERNO, DELUSERNO, IS_DELETED FROM TRN_POSPAY WHERE ("& _ 
                "PAYNO = @PAYNO)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PAYNO", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PAYNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POSNO", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POSNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ORG_CURR_AMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ORG_CURR_AMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CURR_AMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_AMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CURR_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CURR_NAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CURR_RATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "CURR_RATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@REFNO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REFNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MEMO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEMO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PAYAMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PAYAMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CREATEUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CREATEUSERNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EDITUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EDITUSERNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DELUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DELUSERNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IS_DELETED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IS_DELETED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[TRN_POSPAY] SET [PAYNO] = @PAYNO, [POSNO] = @POSNO, [ORG_CURR_AMT] "& _ 
                "= @ORG_CURR_AMT, [CURR_AMT] = @CURR_AMT, [CURR_CODE] = @CURR_CODE, [CURR_NAME] ="& _ 
                " @CURR_NAME, [CURR_RATE] = @CURR_RATE, [REFNO] = @REFNO, [MEMO] = @MEMO, [PAYAMT"& _ 
                "] = @PAYAMT, [CREATEUSERNO] = @CREATEUSERNO, [EDITUSERNO] = @EDITUSERNO, [DELUSE"& _ 
                "RNO] = @DELUSERNO, [IS_DELETED] = @IS_DELETED WHERE (([PAYNO] = @Original_PAYNO)"& _ 
                " AND ([POSNO] = @Original_POSNO) AND ([ORG_CURR_AMT] = @Original_ORG_CURR_AMT) A"& _ 
                "ND ([CURR_AMT] = @Original_CURR_AMT) AND ([CURR_CODE] = @Original_CURR_CODE) AND"& _ 
                " ([CURR_NAME] = @Original_CURR_NAME) AND ([CURR_RATE] = @Original_CURR_RATE) AND"& _ 
                " ((@IsNull_REFNO = 1 AND [REFNO] IS NULL) OR ([REFNO] = @Original_REFNO)) AND ((@"& _ 
                "IsNull_MEMO = 1 AND [MEMO] IS NULL) OR ([MEMO] = @Original_MEMO)) AND ([PAYAMT] "& _ 
                "= @Original_PAYAMT) AND ([CREATEUSERNO] = @Original_CREATEUSERNO) AND ((@IsNull_"& _ 
                "EDITUSERNO = 1 AND [EDITUSERNO] IS NULL) OR ([EDITUSERNO] = @Original_EDITUSERNO"& _ 
                ")) AND ((@IsNull_DELUSERNO = 1 AND [DELUSERNO] IS NULL) OR ([DELUSERNO] = @Origi"& _ 
                "nal_DELUSERNO)) AND ([IS_DELETED] = @Original_IS_DELETED));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
                "CT PAYNO, POSNO, ORG_CURR_AMT, CURR_AMT, CURR_CODE, CURR_NAME, CURR_RATE, REFNO,"& _ 
                " MEMO, PAYAMT, CREATEUSERNO, EDITUSERNO, DELUSERNO, IS_DELETED FROM TRN_POSPAY W"& _ 
                "HERE (PAYNO = @PAYNO)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PAYNO", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PAYNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POSNO", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POSNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ORG_CURR_AMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ORG_CURR_AMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CURR_AMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_AMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CURR_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CURR_NAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CURR_RATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "CURR_RATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@REFNO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REFNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MEMO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEMO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PAYAMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PAYAMT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CREATEUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CREATEUSERNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EDITUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EDITUSERNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DELUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DELUSERNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IS_DELETED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IS_DELETED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PAYNO", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PAYNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POSNO", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POSNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ORG_CURR_AMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ORG_CURR_AMT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CURR_AMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_AMT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CURR_CODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_CODE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CURR_NAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR_NAME", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CURR_RATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "CURR_RATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_REFNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REFNO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_REFNO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REFNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MEMO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEMO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MEMO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEMO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PAYAMT", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PAYAMT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CREATEUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CREATEUSERNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_EDITUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EDITUSERNO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EDITUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EDITUSERNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DELUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DELUSERNO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DELUSERNO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DELUSERNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IS_DELETED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IS_DELETED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.SyroVo.My.MySettings.Default.POSDBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT PAYNO, POSNO, ORG_CURR_AMT, CURR_AMT, CURR_CODE, CURR_NAME, CURR_RATE, REF"& _ 
                "NO, MEMO, PAYAMT, CREATEUSERNO, EDITUSERNO, DELUSERNO, IS_DELETED FROM dbo.TRN_P"& _ 
                "OSPAY"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As POSDBDataset.TRN_POSPAYDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As POSDBDataset.TRN_POSPAYDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As POSDBDataset.TRN_POSPAYDataTable = New POSDBDataset.TRN_POSPAYDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As POSDBDataset.TRN_POSPAYDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As POSDBDataset) As Integer
            Return Me.Adapter.Update(dataSet, "TRN_POSPAY")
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
        Public Overloads Overridable Function Delete(ByVal Original_PAYNO As System.Guid, ByVal Original_POSNO As System.Guid, ByVal Original_ORG_CURR_AMT As Decimal, ByVal Original_CURR_AMT As Decimal, ByVal Original_CURR_CODE As String, ByVal Original_CURR_NAME As String, ByVal Original_CURR_RATE As Decimal, ByVal Original_REFNO As String, ByVal Original_MEMO As String, ByVal Original_PAYAMT As Decimal, ByVal Original_CREATEUSERNO As Integer, ByVal Original_EDITUSERNO As Global.System.Nullable(Of Integer), ByVal Original_DELUSERNO As Global.System.Nullable(Of Integer), ByVal Original_IS_DELETED As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_PAYNO,System.Guid)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_POSNO,System.Guid)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ORG_CURR_AMT,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_CURR_AMT,Decimal)
            If (Original_CURR_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CURR_CODE")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_CURR_CODE,String)
            End If
            If (Original_CURR_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CURR_NAME")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_CURR_NAME,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CURR_RATE,Decimal)
            If (Original_REFNO Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_REFNO,String)
            End If
            If (Original_MEMO Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_MEMO,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_PAYAMT,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CREATEUSERNO,Integer)
            If (Original_EDITUSERNO.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_EDITUSERNO.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_DELUSERNO.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_DELUSERNO.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_IS_DELETED,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal PAYNO As System.Guid, ByVal POSNO As System.Guid, ByVal ORG_CURR_AMT As Decimal, ByVal CURR_AMT As Decimal, ByVal CURR_CODE As String, ByVal CURR_NAME As String, ByVal CURR_RATE As Decimal, ByVal REFNO As String, ByVal MEMO As String, ByVal PAYAMT As Decimal, ByVal CREATEUSERNO As Integer, ByVal EDITUSERNO As Global.System.Nullable(Of Integer), ByVal DELUSERNO As Global.System.Nullable(Of Integer), ByVal IS_DELETED As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(PAYNO,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(POSNO,System.Guid)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(ORG_CURR_AMT,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(CURR_AMT,Decimal)
            If (CURR_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CURR_CODE")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CURR_CODE,String)
            End If
            If (CURR_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CURR_NAME")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CURR_NAME,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(CURR_RATE,Decimal)
            If (REFNO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(REFNO,String)
            End If
            If (MEMO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MEMO,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(PAYAMT,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(CREATEUSERNO,Integer)
            If (EDITUSERNO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(EDITUSERNO.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DELUSERNO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DELUSERNO.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(IS_DELETED,Boolean)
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
        Public Overloads Overridable Function Update(ByVal PAYNO As System.Guid, ByVal POSNO As System.Guid, ByVal ORG_CURR_AMT As Decimal, ByVal CURR_AMT As Decimal, ByVal CURR_CODE As String, ByVal CURR_NAME As String, ByVal CURR_RATE As Decimal, ByVal REFNO As String, ByVal MEMO As String, ByVal PAYAMT As Decimal, ByVal CREATEUSERNO As Integer, ByVal EDITUSERNO As Global.System.Nullable(Of Integer), ByVal DELUSERNO As Global.System.Nullable(Of Integer), ByVal IS_DELETED As Boolean, ByVal Original_PAYNO As System.Guid, ByVal Original_POSNO As System.Guid, ByVal Original_ORG_CURR_AMT As Decimal, ByVal Original_CURR_AMT As Decimal, ByVal Original_CURR_CODE As String, ByVal Original_CURR_NAME As String, ByVal Original_CURR_RATE As Decimal, ByVal Original_REFNO As String, ByVal Original_MEMO As String, ByVal Original_PAYAMT As Decimal, ByVal Original_CREATEUSERNO As Integer, ByVal Original_EDITUSERNO As Global.System.Nullable(Of Integer), ByVal Original_DELUSERNO As Global.System.Nullable(Of Integer), ByVal Original_IS_DELETED As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PAYNO,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(POSNO,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ORG_CURR_AMT,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CURR_AMT,Decimal)
            If (CURR_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CURR_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CURR_CODE,String)
            End If
            If (CURR_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CURR_NAME")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CURR_NAME,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CURR_RATE,Decimal)
            If (REFNO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(REFNO,String)
            End If
            If (MEMO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MEMO,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PAYAMT,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CREATEUSERNO,Integer)
            If (EDITUSERNO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(EDITUSERNO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DELUSERNO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DELUSERNO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(IS_DELETED,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_PAYNO,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_POSNO,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_ORG_CURR_AMT,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_CURR_AMT,Decimal)
            If (Original_CURR_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CURR_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_CURR_CODE,String)
            End If
            If (Original_CURR_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CURR_NAME")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_CURR_NAME,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_CURR_RATE,Decimal)
            If (Original_REFNO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_REFNO,String)
            End If
            If (Original_MEMO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_MEMO,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_PAYAMT,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_CREATEUSERNO,Integer)
            If (Original_EDITUSERNO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_EDITUSERNO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_DELUSERNO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_DELUSERNO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_IS_DELETED,Boolean)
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
            Me.Adapter.AcceptChangesDuringUpdate = False
            Me.Adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.None
        End Sub
    End Class
    
End Namespace
