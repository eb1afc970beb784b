Imports System.Data.SqlClient

Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' FmPOS reads the terminal settings from POSDB while it is constructed, so POSDB must be
        ''' there first: a missing one is created from POSDB.sql beside the program.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Mono, whose UserInteractive is False, ends the program on an error that a screen raises; this shows it and goes on, as .NET Framework does.
            AddHandler Windows.Forms.Application.ThreadException, Sub(s, ex) If New ThreadExceptionDialog(ex.Exception).ShowDialog() = DialogResult.Abort Then Windows.Forms.Application.Exit()
            ' Mono's loop hands it no error raised while it pre-processes a key (Tab, Enter: Validating, Validated, clicks); this filter does, as .NET Framework's loop does.
            Windows.Forms.Application.AddMessageFilter(New JalsaLia.KeyErrorFilter)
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
