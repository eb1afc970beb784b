Imports System.Reflection
Imports System.Windows.Forms
Imports ZalnoTia

''' <summary>
''' The back office as a person uses it: the login dialog through its controls and OK button, then
''' the MDI window's menu and its open routine.
''' </summary>
<Collection("Server")>
Public Class BackOfficeTests
    Implements IDisposable

    Private ReadOnly Server As TestServer
    Private ReadOnly Opened As New List(Of Form)

    Public Sub New(ByVal InServer As TestServer)
        Server = InServer
        InServer.SystemManager.SetConnectionStr(TestServer.CompanyDB)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each F As Form In Opened
            F.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' The operating-system login enters only once listed in MST_USER; the menu then offers only
    ''' the screens his role has rights on, and a screen opens with the server and those rights.
    ''' </summary>
    <Fact>
    Public Sub ListedUserOpensScreenWithRoleRights()
        Dim SM As IZalnoTia = Server.SystemManager
        Dim ds As CSSystemDBDataset = SystemDB()
        For Each User As CSSystemDBDataset.MST_USERRow In ds.MST_USER.Select("USERID = '" & Environment.UserName.Replace("'", "''") & "'")
            User.Delete()
        Next
        SM.SaveCSSystemDBDataset(ds)
        Dim Shown As String = Nothing
        Assert.NotEqual(DialogResult.OK, LogIn(Environment.UserName, "", Today, Shown).DialogResult)
        Assert.Equal("No such User !", Shown)

        ds = SystemDB()
        Dim Role As CSSystemDBDataset.MST_ROLESRow = ds.MST_ROLES.AddMST_ROLESRow("Storekeeper")
        Dim Warehouse As CSSystemDBDataset.MST_FORMSRow = ds.MST_FORMS.Select("FORM_CLASS = 'CSAccInventory.FmWarehouse'").Cast(Of CSSystemDBDataset.MST_FORMSRow)().FirstOrDefault()
        If Warehouse Is Nothing Then Warehouse = ds.MST_FORMS.AddMST_FORMSRow("CSAccInventory", "CSAccInventory.FmWarehouse", "Warehouse")
        ds.MST_ROLEFORM.AddMST_ROLEFORMRow(Role, Warehouse, True, True, False, False)
        ds.MST_USER.AddMST_USERRow(Role, Environment.UserName, Nothing, Nothing)
        SM.SaveCSSystemDBDataset(ds)

        Dim Dlg As Backend.FmLogin = LogIn(Environment.UserName, "", Today, Shown)
        Assert.Null(Shown)
        Assert.Equal(DialogResult.OK, Dlg.DialogResult)
        Dim Main As New Backend.FmMain(Dlg)
        Opened.Add(Main)
        Main.Show()
        Dim Offered = Main.MainMenuStrip.Items.Cast(Of ToolStripMenuItem)().SelectMany(Function(m) m.DropDownItems.Cast(Of ToolStripItem)()).Select(Function(i) i.Text)
        Assert.Equal({"Warehouse"}, Offered)

        Dim Screen As StdDBForm = Main.OpenScreen("CSAccInventory.FmWarehouse")
        Application.DoEvents()
        Assert.Same(Main, Screen.MdiParent)
        Assert.Same(SM, Screen.SystemManager)
        Assert.Same(Dlg.SystemInfo, Screen.SystemInfo)
        Assert.Equal({True, True, False, False}, {Screen.AllowAdd, Screen.AllowEdit, Screen.AllowDel, Screen.AllowPrint})
        Dim Toolbar As ToolStrip = CType(Screen.Controls.Find("BindingNavigator1", True)(0), ToolStrip)
        Assert.True(Toolbar.Items("tsbtnNew").Enabled)
        Assert.False(Toolbar.Items("tsbtnPrint").Enabled)
    End Sub

    ''' <summary>A wrong administrator password, an unknown user and a business date outside the company's fiscal year are refused with a message.</summary>
    <Theory>
    <InlineData("ADMIN", "WRONG", 0, "Invalid Admin password !")>
    <InlineData("NOBODY", "", 0, "No such User !")>
    <InlineData("ADMIN", "ADMIN", 1, "Business date out of range, Valid Acc Year is ")>
    Public Sub LoginRefuses(ByVal InUserID As String, ByVal InPassword As String, ByVal InYearsAhead As Integer, ByVal InMessage As String)
        Dim Shown As String = Nothing
        Dim Dlg As Backend.FmLogin = LogIn(InUserID, InPassword, Today.AddYears(InYearsAhead), Shown)
        Assert.StartsWith(InMessage, Shown)
        Assert.NotEqual(DialogResult.OK, Dlg.DialogResult)
    End Sub

    Private Function SystemDB() As CSSystemDBDataset
        Server.SystemManager.LoadCSSystemDBDataset()
        Return Server.SystemManager.GetCSSystemDBDataset()
    End Function

    ''' <summary>Fills the login dialog and clicks OK; OutMessage is the message box it showed, if any.</summary>
    Private Function LogIn(ByVal InUserID As String, ByVal InPassword As String, ByVal InBusinessDate As Date, ByRef OutMessage As String) As Backend.FmLogin
        Dim Dlg As New Backend.FmLogin With {.SystemManager = Server.SystemManager}
        Opened.Add(Dlg)
        Dlg.InitControls()
        Dlg.Show()
        CType(Dlg.Controls("UserID"), TextBox).Text = InUserID
        CType(Dlg.Controls("UserPasswd"), TextBox).Text = InPassword
        CType(Dlg.Controls("BusinessDate"), DateTimePicker).Value = InBusinessDate
        OutMessage = MessageOf(Sub() CType(Dlg.Controls("OK_Button"), Button).PerformClick())
        Return Dlg
    End Function

    ''' <summary>Runs InAction and returns the text of the message box it showed (closed at once), or Nothing.</summary>
    Private Shared Function MessageOf(ByVal InAction As Action) As String
        Dim Text As String = Nothing
        Using Poll As New Timer With {.Interval = 100}
            AddHandler Poll.Tick,
                Sub()
                    For Each Box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        Text = CStr(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box))
                        Box.Close()
                    Next
                End Sub
            Poll.Start()
            InAction()
        End Using
        Return Text
    End Function
End Class
