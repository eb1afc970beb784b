Option Strict Off
Option Explicit On

Namespace POSDBDatasetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to run the queries of POSDB that return no table.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QueriesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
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
        Private Sub InitCommandCollection()
            Dim connection As Global.System.Data.SqlClient.SqlConnection = New Global.System.Data.SqlClient.SqlConnection(Global.SyroVo.My.MySettings.Default.POSDBConnectionString)
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).CommandText = "UPDATE [dbo].[SYS_KEYS] SET [LASTNO] = [LASTNO] + 1 WHERE ([KEYNAME] = @KEYNAME)"
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).CommandText = "INSERT INTO [dbo].[SYS_KEYS] ([KEYNAME], [LASTNO]) VALUES (@KEYNAME, 1)"
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).CommandText = "SELECT [LASTNO] FROM [dbo].[SYS_KEYS] WHERE ([KEYNAME] = @KEYNAME)"
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).CommandText = "UPDATE [dbo].[SYS_KEYS] SET [LASTNO] = COALESCE((SELECT MAX([RCPNO]) FROM [dbo].[TRN_POS]), [LASTNO]) WHERE ([KEYNAME] = @KEYNAME)"
            Dim i As Integer = 0
            Do While (i < 4)
                Me._commandCollection(i).Connection = connection
                Me._commandCollection(i).CommandType = Global.System.Data.CommandType.Text
                Me._commandCollection(i).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KEYNAME", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "KEYNAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
                i = (i + 1)
            Loop
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = connection
            Me._commandCollection(4).CommandText = "DELETE FROM [dbo].[TRN_PROMORP]; DELETE FROM [dbo].[TRN_PRMRULES]; DELETE FROM [d"& _ 
                "bo].[TRN_PROMOITM]; DELETE FROM [dbo].[TRN_PROMO]; DELETE FROM [dbo].[MST_ITEMS]"& _ 
                "; DELETE FROM [dbo].[MST_ITMCOLOR]; DELETE FROM [dbo].[MST_ITMSIZE]; DELETE FROM"& _ 
                " [dbo].[MST_ITMGRP]; DELETE FROM [dbo].[MST_ITEM_TYPE]; DELETE FROM [dbo].[MST_W"& _ 
                "AREHOUSE]; DELETE FROM [dbo].[MST_POSUSER]; DELETE FROM [dbo].[MST_POSSET]; DELE"& _ 
                "TE FROM [dbo].[MST_CURRENCY]"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        '''<summary>
        '''Hands out the next number of the key: LASTNO + 1, or 1 the first time the key is asked for.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetKey(ByVal KeyName As String, ByRef KeyValue As Global.System.Nullable(Of Integer)) As Integer
            Dim i As Integer = 0
            Do While (i < 3)
                Me.CommandCollection(i).Parameters(0).Value = CType(KeyName,String)
                i = (i + 1)
            Loop
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(0)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Dim value As Object
            Try 
                returnValue = command.ExecuteNonQuery
                If (returnValue = 0) Then
                    returnValue = Me.CommandCollection(1).ExecuteNonQuery
                End If
                value = Me.CommandCollection(2).ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((value Is Nothing) OrElse (value.GetType Is GetType(Global.System.DBNull))) Then
                KeyValue = New Global.System.Nullable(Of Integer)
            Else
                KeyValue = New Global.System.Nullable(Of Integer)(CType(value,Integer))
            End If
            Return returnValue
        End Function
        
        '''<summary>
        '''Sets the key back to the highest receipt number held in TRN_POS, so a number handed out
        '''to a receipt that was never saved is handed out again. With no receipt the key stays.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ResetKey(ByVal KeyName As String) As Integer
            Me.CommandCollection(3).Parameters(0).Value = CType(KeyName,String)
            Return Me.ExecuteCommand(Me.CommandCollection(3))
        End Function
        
        '''<summary>
        '''Empties the master and promotion tables that the synchronisation downloads again.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function CLEARData() As Integer
            Return Me.ExecuteCommand(Me.CommandCollection(4))
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ExecuteCommand(ByVal command As Global.System.Data.SqlClient.SqlCommand) As Integer
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try 
                Return command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
