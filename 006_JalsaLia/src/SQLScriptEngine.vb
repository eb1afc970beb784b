' Runs SQL Server script text by splitting it into GO-separated batches and executing each batch
' as a non-query over one shared connection. SetupDatabase opens that connection from a connection
' string, RunScript opens it again if its state is not Open, and CloseDatabase closes it. The
' single command object is reused for every batch. A SqlException is shown in a message box and
' turned into a False result.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Public Class SQLScriptEngine

    ''' <summary>
    ''' Shared by all methods, so closing it through CloseDatabase affects any later RunScript call
    ''' until it is reopened.
    ''' </summary>
    Private sqlCon As SqlConnection = New SqlConnection()
    Private sqlCmd As SqlCommand = New SqlCommand()

    Public Function SetupDatabase(ByVal InConn As String) As Boolean
        Dim bResult As Boolean = False

        Try
            sqlCon.ConnectionString = InConn
            sqlCon.Open()
            Return True
        Catch DBConnectException As SqlException
            MessageBox.Show("Fail to connect to SQL Server" + vbCrLf + DBConnectException.Number.ToString + " " + _
                DBConnectException.Message.ToString)
            Return bResult
        End Try
    End Function

    Public Function CloseDatabase() As Boolean
        Try
            sqlCon.Close()
            Return True
        Catch DBCloseException As SqlException
            MessageBox.Show("Fail to close SQL Server" + vbCrLf + DBCloseException.Number.ToString + " " + _
                DBCloseException.Message.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' strFile holds the script text, not a path, since it goes straight to the splitter. Execution
    ''' stops at the first failing batch, and batches already run stay executed.
    ''' </summary>
    Public Function RunScript(ByVal strFile As String) As Boolean
        Dim sCmds() As String = ParseScriptToCommands(strFile)
        Dim cmd As String

        Try
            If sqlCon.State <> ConnectionState.Open Then sqlCon.Open()
            sqlCmd.Connection = sqlCon
            For Each cmd In sCmds
                ' Skips empty pieces, such as the one Regex.Split yields when the script starts
                ' with a GO line.
                If cmd.Length > 0 Then
                    sqlCmd.CommandText = cmd
                    sqlCmd.ExecuteNonQuery()
                End If
            Next

        Catch RunScriptException As SqlException
            MessageBox.Show(RunScriptException.Number.ToString + " " + RunScriptException.Message.ToString)
            Return False
        End Try
        Return True
    End Function

    Public Function RunScript(ByVal StrFile As String, ByVal InCompName As String) As Boolean
        ' Every {AlviNorDB1} placeholder is replaced with InCompName before the script is split.
        StrFile = StrFile.Replace("{AlviNorDB1}", InCompName)
        Return RunScript(StrFile)
    End Function

    Private Function ParseScriptToCommands(ByVal strScript As String) As String()
        Dim sCmds() As String

        ' GO is not T-SQL, so batches are split at a line that is GO followed by CRLF, in any
        ' case; a GO ending the file without a line break stays inside the last batch.
        sCmds = Regex.Split(strScript, "^GO\r\n", RegexOptions.IgnoreCase Or RegexOptions.Multiline)
        Return sCmds
    End Function
End Class
