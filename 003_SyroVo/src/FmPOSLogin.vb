''' <summary>
''' Acts as the POS terminal's login dialog. On OK it saves the chosen warehouse, builds the
''' accounting period from the first company row, and copies the chosen dates into SystemInfo. It
''' then checks the typed credentials against the local MST_POSUSER table, leaving UserNo and RoleNo
''' set on success. The warehouse combo is unlocked only by EditButton, which connects to the server
''' through a proxy, checks the admin credentials, and disconnects again, so SystemManager is
''' Nothing once that sequence ends. Ctrl+Alt+Shift+S opens terminal settings, and saving them
''' closes this dialog with Cancel.
''' </summary>
Public Class FmPOSLogin
    Private NeedCloseScriptEngine As Boolean = False
    Private MyCrypto As New JalsaLia.CSSimpleCrypto
    Private m_UserNo As Integer
    Private m_RoleNo As Integer
    Private m_SystemManager As ZalnoTia.IZalnoTia
    Private ValidYear As Short
    Private ValidStartMonth As Short

    Public ReadOnly Property UserNo() As Integer
        Get
            Return m_UserNo
        End Get
    End Property

    Public ReadOnly Property RoleNo() As Integer
        Get
            Return m_RoleNo
        End Get
    End Property

    Public Overrides Sub InitControls()
        MyBase.InitControls()
        Me.BusinessDate.Value = Today
        ' DEFAULT_VIEW_PERIOD is read as a number of days to look back, so "30" puts StartDate
        ' thirty days before today.
        Me.StartDate.Value = Today.AddDays(-CDbl(My.POSSettings.TerminalSettings.GetParam("DEFAULT_VIEW_PERIOD")))
        Me.EndDate.Value = Today
        Me.MST_WAREHOUSEBindingSource.DataSource = POSDBDataset
        ' An empty saved warehouse leaves the binding source where it is; otherwise Find locates
        ' the row whose WHNO equals the saved value.
        If My.Settings.DEFAULT_WH = "" Then
        Else
            Me.MST_WAREHOUSEBindingSource.Position = MST_WAREHOUSEBindingSource.Find("WHNO", My.Settings.DEFAULT_WH)
        End If
    End Sub
    Public Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return m_SystemManager
        End Get
        Set(ByVal Value As ZalnoTia.IZalnoTia)
            m_SystemManager = Value
        End Set
    End Property
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If cmbWarehouse.SelectedValue Is Nothing = False Then
            ' The warehouse choice is saved before any validation, so it persists even when the
            ' date or credential checks then fail.
            My.Settings.DEFAULT_WH = CStr(cmbWarehouse.SelectedValue)
            My.Settings.Save()
        End If
        If POSDBDataset.MST_COMPANY.Rows.Count > 0 Then
            Dim Row As DataRow = POSDBDataset.MST_COMPANY.Rows(0)
            ValidYear = CShort(Row("ACC_YEAR"))
            ValidStartMonth = CShort(Row("START_MONTH"))

        Else
            ' Without a company row, the year comes from the business date and the period starts
            ' in month 1.
            ValidYear = CShort(Me.BusinessDate.Value.Year)
            ValidStartMonth = 1
        End If
        SystemInfo.GenerateAccPeriod(ValidYear, ValidStartMonth)
        SystemInfo.BusinessDate = BusinessDate.Value
        SystemInfo.StartDate = StartDate.Value
        SystemInfo.EndDate = EndDate.Value
        ' An AccYear of 0 after GenerateAccPeriod is taken to mean the business date fell outside
        ' the generated period, so login stops before the credentials are checked.
        If SystemInfo.BusinessPeriod.AccYear = 0 Then
            MsgBox("Business date out of range, Valid Acc Year is " & ValidYear)
            Exit Sub
        End If
        If ValidateUser() Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            ' None keeps the dialog open so the user can retry.
            Me.DialogResult = System.Windows.Forms.DialogResult.None

        End If
    End Sub

    Private Function ValidateUser() As Boolean
        Dim Rows() As DataRow
        Dim Row As DataRow
        Dim DenyAccess As Boolean = True
        ' Single quotes are doubled so the typed ID stays inside the filter's string literal,
        ' turning a'b into 'a''b'.
        Rows = Me.POSDBDataset.MST_POSUSER.Select("(POSUSER_CODE='" & UserID.Text.Replace("'", "''") & "')")
        If Rows.Length > 0 Then
            For Each Row In Rows
                ' Every row with a matching code is tried in turn, and the first whose decrypted
                ' password equals the typed one supplies UserNo and RoleNo.
                If MyCrypto.Decrypt(CType(Row("POSUSER_PASS"), Byte())) = UserPasswd.Text Then
                    DenyAccess = False
                    m_UserNo = CInt(Row("POSUSERNO"))
                    m_RoleNo = CInt(Row("POSUSER_GRP"))
                    Return True
                End If
            Next
            ' This is always True when reached, because a match returns early.
            If DenyAccess Then
                MsgBox("Incorrect Passoword !")
                UserPasswd.Select()
                UserPasswd.SelectAll()
                Return False
            End If
        Else
            MsgBox("No such User !")
            UserID.Select()
            UserID.SelectAll()
            Return False
        End If
    End Function

    Private Function ValidateAdmin() As Boolean
        ' Relies on ConnectServer having set SystemManager first, and it reads the first AdminData
        ' row, whose name and password are both stored encrypted.
        CompsDBs = SystemManager.GetCompsDBs
        Dim Row As DataRow = CompsDBs.AdminData.Rows(0)
        If MyCrypto.Decrypt(CType(Row("AdminName"), Byte())) = UserID.Text Then
            If MyCrypto.Decrypt(CType(Row("AdminPass"), Byte())) = UserPasswd.Text Then
                Return True
            Else
                MsgBox("Invalid Admin password !")
                UserPasswd.Select()
                UserPasswd.SelectAll()
            End If
        Else
            MsgBox("Invalid Admin Name !")
            UserID.Select()
            UserID.SelectAll()
        End If
        Return False
    End Function

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' EditButton clears SystemManager through Disconnect, so this runs only when a manager is
        ' still assigned.
        If SystemManager Is Nothing = False Then
            SystemManager.CloseScriptEngineDatabase()
        End If
    End Sub

    Private Sub EditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton.Click
        If ConnectServer() Then
            If ValidateAdmin() Then
                cmbWarehouse.Enabled = True
            End If
            ' Disconnect runs whether or not the admin check passed, so an enabled combo outlives
            ' the server connection.
            Disconnect()
        End If
    End Sub

    Private MyProxy As JalsaLia.CSProxy
    Private POSConnection As Boolean = False

    Private Function ConnectServer() As Boolean
        Try
            MyProxy = New JalsaLia.CSProxy
            ' Any failure in creating the proxy or setting the connection string is shown to the
            ' user and returns False, so EditButton skips the admin check.
            SystemManager = CType(MyProxy.CreateProxy(GetType(ZalnoTia.IZalnoTia)), ZalnoTia.IZalnoTia)
            SystemManager.SetConnectionStr(My.POSSettings.TerminalSettings.GetParam("DEFAULT_COMP"))


            POSConnection = True
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Private Sub Disconnect()
        MyProxy = Nothing
        SystemManager = Nothing
        POSConnection = False
    End Sub

    Private Sub FmPOSLogin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' All three modifiers must be held together with S.
        If e.Control And e.Alt And e.Shift And e.KeyCode = Keys.S Then
            Dim Dlg As FmTerminalSettingsDlg
            Dlg = New FmTerminalSettingsDlg
            If Dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                MsgBox("Terminal settings updated, Please Launch the application again !")
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
            End If
        End If
    End Sub

    Private Sub FmPOSLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The help file is expected in the application's startup folder.
        HelpProvider1.HelpNamespace = Application.StartupPath & "\Dralerel Accounting.chm"
    End Sub

End Class
