Namespace My
    ''' <summary>
    ''' The back office: the remoting client of App.config, the login, then the MDI window.
    ''' </summary>
    Partial Friend Class MyApplication
        Private Login As Global.Backend.FmLogin

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = False
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Mono, whose UserInteractive is False, ends the program on an error that a screen raises; this shows it and goes on, as .NET Framework does.
            AddHandler Windows.Forms.Application.ThreadException, Sub(s, ex) If New ThreadExceptionDialog(ex.Exception).ShowDialog() = DialogResult.Abort Then Windows.Forms.Application.Exit()
            ' Mono's loop hands it no error raised while it pre-processes a key (Tab, Enter: Validating, Validated, clicks); this filter does, as .NET Framework's loop does.
            Windows.Forms.Application.AddMessageFilter(New JalsaLia.KeyErrorFilter)
            Global.System.Runtime.Remoting.RemotingConfiguration.Configure(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile, False)
            Login = New Global.Backend.FmLogin With {.SystemManager = CType(New JalsaLia.CSProxy().CreateProxy(GetType(ZalnoTia.IZalnoTia)), ZalnoTia.IZalnoTia)}
            Try
                Login.InitControls()
            Catch ex As Exception When TypeOf ex Is Global.System.Net.Sockets.SocketException OrElse TypeOf ex Is Global.System.Runtime.Remoting.RemotingException
                MsgBox("Server inactive or no network connection !")
                e.Cancel = True
                Return
            End Try
            e.Cancel = Login.ShowDialog() <> DialogResult.OK
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = New Global.Backend.FmMain(Login)
        End Sub
    End Class
End Namespace
