Imports System.Reflection
Imports System.Windows.Forms
Imports ZalnoTia

''' <summary>
''' 007's Security Settings as the administrator uses it from the back office's menu, and the
''' rights it stores in force when the user it lists logs in.
''' </summary>
<Collection("Server")>
Public Class SecurityTests
    Implements IDisposable

    Private ReadOnly Server As TestServer
    Private ReadOnly Opened As New List(Of Form)
    ''' <summary>The texts of the message boxes shown (each closed at once, as if OK were clicked).</summary>
    Private ReadOnly Messages As New List(Of String)
    Private ReadOnly MessageWatch As Timer

    Public Sub New(ByVal InServer As TestServer)
        Server = InServer
        InServer.SystemManager.SetConnectionStr(TestServer.CompanyDB)
        MessageWatch = WatchMessages(Messages)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MessageWatch.Dispose()
        For Each F As Form In Opened
            F.Dispose()
        Next
    End Sub

    ' A role allowed the vendors screen (the first item of a new rights line's drop-down) and the
    ' POS users screen, this one without delete and print, and the Windows login as its user:
    ' logged in as that user, the menu offers these screens alone, and the POS users screen opens
    ' with New and Edit on, Delete and Print off.
    <Fact>
    Public Sub RoleAndUserSavedRuleTheMenuAndTheScreen()
        RemoveWindowsUser()
        Dim Role As String = "Cashier " & Server.SystemManager.GetKey("SECTEST")
        Dim Security As StdDBForm = OpenFromMenu(LogInAsAdmin(), "Security Settings")
        NewRole(Security, Role)
        GridTyping.TypeLine(Ctl(Of DataGridView)(Security, "MST_USERDataGridView"), "USERID", Environment.UserName)
        Dim Rights As DataGridView = Ctl(Of DataGridView)(Security, "MST_ROLEFORMDataGridView")
        Dim First As DataGridViewRow = Rights.Rows(GridTyping.TypeLine(Rights, "FORMNO", "Vendor Settings"))
        Assert.Equal("Vendor Settings", First.Cells("FORMNODataGridViewComboBoxColumn").FormattedValue)
        Dim Line As DataGridViewRow = Rights.Rows(GridTyping.TypeLine(Rights, "FORMNO", "POS User Setting"))
        Assert.Equal("POS User Setting", Line.Cells("FORMNODataGridViewComboBoxColumn").FormattedValue)
        ' The Delete and Print boxes, ticked as the line starts, are clicked off.
        GridTyping.ClickCell(Rights, Line.Index, "ALLOW_DEL")
        GridTyping.ClickCell(Rights, Line.Index, "ALLOW_PRN")
        Click(Security, "tsbtnSave")
        Assert.Empty(Messages)
        Assert.Equal(FormDBStatus.Browse, Security.DBStatus)

        Dim Saved As CSSystemDBDataset = SystemDB()
        Dim SavedRole As CSSystemDBDataset.MST_ROLESRow = Saved.MST_ROLES.Cast(Of CSSystemDBDataset.MST_ROLESRow)().Single(Function(r) r.ROLE_NAME = Role)
        Assert.Equal(Environment.UserName, SavedRole.GetMST_USERRows().Single().USERID)
        Dim SavedRights As CSSystemDBDataset.MST_ROLEFORMRow() = SavedRole.GetMST_ROLEFORMRows()
        Assert.Equal(2, SavedRights.Length)
        Dim Right As CSSystemDBDataset.MST_ROLEFORMRow = SavedRights.Single(Function(r) Not r.ALLOW_DEL)
        Assert.Equal({True, True, False, False}, {Right.ALLOW_ADD, Right.ALLOW_EDT, Right.ALLOW_DEL, Right.ALLOW_PRN})

        Dim Main As Backend.FmMain = LogIn(Environment.UserName, "")
        Assert.Equal({"Vendor Settings", "POS User Setting"}, Main.MainMenuStrip.Items.Cast(Of ToolStripMenuItem)().SelectMany(Function(m) m.DropDownItems.Cast(Of ToolStripItem)()).Select(Function(i) i.Text))
        Dim POSUsers As StdDBForm = OpenFromMenu(Main, "POS User Setting")
        Dim Toolbar As ToolStrip = Ctl(Of ToolStrip)(POSUsers, "BindingNavigator1")
        Assert.Equal({True, True, False, False}, {"tsbtnNew", "tsbtnEdit", "tsbtnDelete", "tsbtnPrint"}.Select(Function(b) Toolbar.Items(b).Enabled))
        RemoveWindowsUser()
    End Sub

    ' A user line without a user ID (a blank typed) is refused on save, and nothing of the role is stored.
    <Fact>
    Public Sub EmptyUserIdIsRefused()
        Dim Role As String = "Nobody " & Server.SystemManager.GetKey("SECTEST")
        Dim Security As StdDBForm = OpenFromMenu(LogInAsAdmin(), "Security Settings")
        NewRole(Security, Role)
        GridTyping.TypeLine(Ctl(Of DataGridView)(Security, "MST_USERDataGridView"), "USERID", " ")
        Click(Security, "tsbtnSave")
        Assert.Equal({"User ID required !"}, Messages)
        Assert.Equal(FormDBStatus.NewData, Security.DBStatus)
        Assert.Empty(SystemDB().MST_ROLES.Select("ROLE_NAME = '" & Role & "'"))
        Click(Security, "tsbtnCancel")
    End Sub

    ' Slips in a new rights line: only a check box clicked (no screen), saved, is refused with the
    ' message .NET Framework's grid gives, and the line stays; Cancel then, that line current, leaves
    ' no role and no message. A screen the role has, left for another line, is refused with the
    ' grid's message and the grid back on it; Cancel again leaves no role.
    <Fact>
    Public Sub RightsLineSlipsAreRefused()
        Dim Role As String = "Slips " & Server.SystemManager.GetKey("SECTEST")
        Dim Security As StdDBForm = OpenFromMenu(LogInAsAdmin(), "Security Settings")
        NewRole(Security, Role)
        Dim Rights As DataGridView = Ctl(Of DataGridView)(Security, "MST_ROLEFORMDataGridView")
        GridTyping.ClickCell(Rights, Rights.NewRowIndex, "ALLOW_ADD")
        Click(Security, "tsbtnSave")
        Assert.Contains("Column 'FORMNO' does not allow nulls.", Messages)
        Assert.Equal(FormDBStatus.NewData, Security.DBStatus)
        Assert.Equal(1, CType(Rights.DataSource, BindingSource).Count)
        Messages.Clear()
        Click(Security, "tsbtnCancel")
        Assert.Empty(Messages)
        Assert.Empty(SystemDB().MST_ROLES.Select("ROLE_NAME = '" & Role & "'"))

        NewRole(Security, Role)
        GridTyping.TypeLine(Rights, "FORMNO", "Vendor Settings")
        Dim Row As Integer = GridTyping.TypeLine(Rights, "FORMNO", "Vendor Settings")
        GridTyping.ClickCell(Rights, 0, "ALLOW_PRN")
        Assert.Single(Messages)
        Assert.Contains("constrained to be unique", Messages(0))
        Assert.Equal(Row, Rights.CurrentCell.RowIndex)
        Click(Security, "tsbtnCancel")
        Assert.Empty(SystemDB().MST_ROLES.Select("ROLE_NAME = '" & Role & "'"))

        ' By keys: Return on a new line without a screen reports it and keeps the line; Cancel leaves no line.
        NewRole(Security, Role)
        GridTyping.TypeLine(Rights, "FORMNO", "Vendor Settings")
        GridTyping.ClickCell(Rights, Rights.NewRowIndex, "ALLOW_ADD")
        Messages.Clear()
        GridTyping.Press(Rights, "{ENTER}")
        Assert.Equal({"Column 'FORMNO' does not allow nulls."}, Messages)
        Assert.Equal(1, Rights.CurrentCell.RowIndex)
        Click(Security, "tsbtnCancel")
        Assert.Equal(CType(Rights.DataSource, BindingSource).Count, Rights.Rows.Count)
        Assert.Empty(SystemDB().MST_ROLES.Select("ROLE_NAME = '" & Role & "'"))

        ' A new line's screen list opened by its arrow and left without a pick by Escape, Escape: Save stores the typed line alone.
        NewRole(Security, Role)
        GridTyping.TypeLine(Rights, "FORMNO", "Vendor Settings")
        GridTyping.ClickCell(Rights, Rights.NewRowIndex, "FORMNO")
        If Rights.EditingControl Is Nothing Then GridTyping.Press(Rights, "{F2}")
        DropDownKeys(CType(Rights.EditingControl, ComboBox), Keys.Escape, Keys.Escape)
        Application.DoEvents()
        Assert.False(Rights.IsCurrentCellInEditMode)
        Messages.Clear()
        Click(Security, "tsbtnSave")
        Assert.Empty(Messages)
        Dim Saved As CSSystemDBDataset = SystemDB()
        Assert.Single(Saved.MST_ROLEFORM.Select("ROLENO = " & CInt(Saved.MST_ROLES.Select("ROLE_NAME = '" & Role & "'")(0)("ROLENO"))))

        ' Edit: the new-row line's screen cell given F2 (as F4, Mono opens no list) and left by a
        ' click on line 1 (the grid's mouse handling alone: ClickCell's window activation would leave
        ' the grid first): no message, and Save stores the role's line as it was.
        Click(Security, "tsbtnEdit")
        GridTyping.ClickCell(Rights, Rights.NewRowIndex, "FORMNO")
        GridTyping.Press(Rights, "{F2}")
        GridTyping.MouseClick(Rights, 0, 0)
        Click(Security, "tsbtnSave")
        Assert.Empty(Messages)
        Saved = SystemDB()
        Assert.Single(Saved.MST_ROLEFORM.Select("ROLENO = " & CInt(Saved.MST_ROLES.Select("ROLE_NAME = '" & Role & "'")(0)("ROLENO"))))

        ' The first screen typed after a later one: its list starts on no item, not on the first.
        NewRole(Security, Role & " 2")
        GridTyping.TypeLine(Rights, "FORMNO", "POS User Setting")
        GridTyping.TypeLine(Rights, "FORMNO", "Vendor Settings")
        Click(Security, "tsbtnSave")
        Assert.Empty(Messages)
        Saved = SystemDB()
        Assert.Equal(2, Saved.MST_ROLEFORM.Select("ROLENO = " & CInt(Saved.MST_ROLES.Select("ROLE_NAME = '" & Role & " 2'")(0)("ROLENO"))).Length)
    End Sub

    ''' <summary>New on Security Settings, and the role's name typed.</summary>
    Private Sub NewRole(ByVal InSecurity As StdDBForm, ByVal InRole As String)
        Click(InSecurity, "tsbtnNew")
        Ctl(Of TextBox)(InSecurity, "ROLE_NAMETextBox").Text = InRole
    End Sub

    Private Function SystemDB() As CSSystemDBDataset
        Server.SystemManager.LoadCSSystemDBDataset()
        Return Server.SystemManager.GetCSSystemDBDataset()
    End Function

    ''' <summary>Takes the Windows login out of MST_USER, so that only this test's role applies to it.</summary>
    Private Sub RemoveWindowsUser()
        Dim ds As CSSystemDBDataset = SystemDB()
        For Each User As DataRow In ds.MST_USER.Select("USERID = '" & Environment.UserName.Replace("'", "''") & "'")
            User.Delete()
        Next
        Server.SystemManager.SaveCSSystemDBDataset(ds)
    End Sub

    Private Function LogInAsAdmin() As Backend.FmMain
        Dim Crypto As New JalsaLia.CSSimpleCrypto
        Dim Admin As CompsDBs.AdminDataRow = Server.SystemManager.GetCompsDBs().AdminData(0)
        Return LogIn(Crypto.Decrypt(Admin.AdminName), Crypto.Decrypt(Admin.AdminPass))
    End Function

    ''' <summary>Logs in through the login dialog and returns the back office's window, shown.</summary>
    Private Function LogIn(ByVal InUserID As String, ByVal InPassword As String) As Backend.FmMain
        Dim Dlg As New Backend.FmLogin With {.SystemManager = Server.SystemManager}
        Opened.Add(Dlg)
        Dlg.InitControls()
        Dlg.Show()
        Ctl(Of TextBox)(Dlg, "UserID").Text = InUserID
        Ctl(Of TextBox)(Dlg, "UserPasswd").Text = InPassword
        Ctl(Of Button)(Dlg, "OK_Button").PerformClick()
        Assert.Equal(DialogResult.OK, Dlg.DialogResult)
        Dlg.Hide()
        Dim Main As New Backend.FmMain(Dlg)
        Opened.Insert(0, Main)
        Main.Show()
        Return Main
    End Function

    ''' <summary>Clicks the menu entry InText of the back office's window and returns the screen it opened.</summary>
    Private Shared Function OpenFromMenu(ByVal InMain As Backend.FmMain, ByVal InText As String) As StdDBForm
        InMain.MainMenuStrip.Items.Cast(Of ToolStripMenuItem)().SelectMany(Function(m) m.DropDownItems.Cast(Of ToolStripItem)()).Single(Function(i) i.Text = InText).PerformClick()
        Application.DoEvents()
        Return CType(InMain.MdiChildren.Last(), StdDBForm)
    End Function
End Class
