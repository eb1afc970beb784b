Imports System.Data.SqlClient

Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' FmPOS reads the terminal settings from POSDB while it is constructed, so POSDB must be
        ''' there first: a missing one is created from POSDB.sql beside the program.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            Try
                Using Conn As New SqlConnection(My.Settings.POSDBConnectionString)
                    Conn.Open()
                End Using
            Catch ex As SqlException When ex.Number = 4060
                Dim Master As New SqlConnectionStringBuilder(My.Settings.POSDBConnectionString) With {.InitialCatalog = "master"}
                Dim Engine As New JalsaLia.SQLScriptEngine
                e.Cancel = Not (Engine.SetupDatabase(Master.ConnectionString) AndAlso
                                Engine.RunScript(IO.File.ReadAllText(IO.Path.Combine(Application.Info.DirectoryPath, "POSDB.sql"))))
                Engine.CloseDatabase()
                SqlConnection.ClearAllPools()
            End Try
        End Sub
    End Class
End Namespace
