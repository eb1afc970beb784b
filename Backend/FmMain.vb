Imports System.Configuration
Imports JalsaLia
Imports ZalnoTia

''' <summary>
''' The back office's MDI window: a menu per module of App.config with the screens that its
''' FormsInfo registers and the user may view. OpenScreen opens a screen.
''' </summary>
Public Class FmMain
    Private ReadOnly Login As FmLogin
    ''' <summary>The user's rights (FormCreateInfoDef) on each screen of the menu.</summary>
    Public ReadOnly FormsSecurityInfo As New ArrayList

    Public Sub New(ByVal InLogin As FmLogin)
        InitializeComponent()
        Login = InLogin
        Text &= " - " & InLogin.cmbCompany.Text & " - " & InLogin.SystemInfo.UserInfo.UserID
        Dim Modules As New List(Of FormsInfoDef)
        For Each Name As String In ConfigurationManager.OpenExeConfiguration(GetType(FmMain).Assembly.Location).AppSettings.Settings("Modules").Value.Split(","c)
            Dim ModuleAssembly As Reflection.Assembly
            Try
                ModuleAssembly = Reflection.Assembly.Load(Name)
            Catch ex As IO.FileNotFoundException
                Continue For
            End Try
            Modules.Add(CType(Activator.CreateInstance(ModuleAssembly.GetType(Name & ".FormsInfo", True)), FormsInfoDef))
        Next
        RegisterForms(Modules)
        For Each Info As FormsInfoDef In Modules
            Dim ModuleMenu As New ToolStripMenuItem(Info.GetType().Assembly.GetName().Name)
            For Each Entry As FormCreateInfoDef In Info.Forms
                Dim Rights As FormCreateInfoDef = GetRights(Entry)
                If Not Rights.AllowView Then Continue For
                FormsSecurityInfo.Add(Rights)
                ModuleMenu.DropDownItems.Add(Entry.Description, If(Entry.ImageIndex < 0, Nothing, Info.Images(Entry.ImageIndex)), Sub() OpenScreen(Rights.ClassName))
            Next
            If ModuleMenu.HasDropDownItems Then MenuStrip1.Items.Add(ModuleMenu)
        Next
    End Sub

    ''' <summary>
    ''' Roles get their rights per MST_FORMS row (MST_ROLEFORM), and nothing else fills MST_FORMS:
    ''' each registered screen that it lacks is added, so that roles can be given rights to it.
    ''' </summary>
    Private Sub RegisterForms(ByVal InModules As List(Of FormsInfoDef))
        For Each Entry As FormCreateInfoDef In InModules.SelectMany(Function(m) m.Forms)
            If FindScreen(Entry.ClassName) Is Nothing Then Login.SystemDB.MST_FORMS.AddMST_FORMSRow(Entry.AssemblyName, Entry.ClassName, Entry.Description)
        Next
        If Not Login.SystemDB.HasChanges() Then Return
        Login.SystemManager.SaveCSSystemDBDataset(Login.SystemDB)
        Login.SystemManager.LoadCSSystemDBDataset()
        Login.SystemDB = Login.SystemManager.GetCSSystemDBDataset()
    End Sub

    Private Function FindScreen(ByVal InClassName As String) As CSSystemDBDataset.MST_FORMSRow
        Return Login.SystemDB.MST_FORMS.Cast(Of CSSystemDBDataset.MST_FORMSRow)().FirstOrDefault(Function(f) Not f.IsFORM_CLASSNull() AndAlso String.Equals(f.FORM_CLASS, InClassName, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>
    ''' The user's rights on a screen: all for the administrator; for a user, those of the role's
    ''' MST_ROLEFORM row for the screen, and none (not even the view) without such a row.
    ''' </summary>
    Private Function GetRights(ByVal InEntry As FormCreateInfoDef) As FormCreateInfoDef
        Dim Form As CSSystemDBDataset.MST_FORMSRow = FindScreen(InEntry.ClassName)
        Dim Admin As Boolean = Login.User Is Nothing
        Dim Role As CSSystemDBDataset.MST_ROLEFORMRow = Nothing
        If Form IsNot Nothing Then
            InEntry.FormNo = Form.FORMNO
            If Not Admin Then Role = Login.SystemDB.MST_ROLEFORM.FindByROLENOFORMNO(Login.User.ROLENO, Form.FORMNO)
        End If
        InEntry.AllowView = Admin OrElse Role IsNot Nothing
        InEntry.AllowAdd = Admin OrElse Role IsNot Nothing AndAlso Role.ALLOW_ADD
        InEntry.AllowEdit = Admin OrElse Role IsNot Nothing AndAlso Role.ALLOW_EDT
        InEntry.AllowDel = Admin OrElse Role IsNot Nothing AndAlso Role.ALLOW_DEL
        InEntry.AllowPrint = Admin OrElse Role IsNot Nothing AndAlso Role.ALLOW_PRN
        Return InEntry
    End Function

    ''' <summary>
    ''' Opens the screen InClassName ("Assembly.Class", any case) in this window, set up in the
    ''' order the screens need: SystemInfo, SystemManager, the user's rights, CallAfterFormInit,
    ''' MdiParent, Show.
    ''' </summary>
    Public Function OpenScreen(ByVal InClassName As String) As StdDBForm
        Dim Screen As StdDBForm = CType(Activator.CreateInstance(StdDBForm.FindFormType(InClassName)), StdDBForm)
        Dim Rights As FormCreateInfoDef = GetRights(New FormCreateInfoDef With {.ClassName = InClassName})
        Screen.SystemInfo = Login.SystemInfo
        Screen.SystemManager = Login.SystemManager
        Screen.FormsSecurityInfo = FormsSecurityInfo
        Screen.AllowAdd = Rights.AllowAdd
        Screen.AllowEdit = Rights.AllowEdit
        Screen.AllowDel = Rights.AllowDel
        Screen.AllowPrint = Rights.AllowPrint
        Screen.CallAfterFormInit()
        Screen.MdiParent = Me
        Screen.Show()
        Return Screen
    End Function
End Class
