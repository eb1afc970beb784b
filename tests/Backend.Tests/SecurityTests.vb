Imports System.Reflection
Imports System.Windows.Forms
Imports ZalnoTia

<Collection("Server")>
Public Class SecurityTests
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

    <Fact>
    Public Sub Experiment()
        Dim Main As Backend.FmMain = LogInAsAdmin()
        Console.WriteLine("menus " & String.Join(",", CType(Main.Controls("MenuStrip1"), MenuStrip).Items.Cast(Of ToolStripItem).Select(Function(i) i.Text)))
        Dim F As StdDBForm = Main.OpenScreen("CSSystem.FmSecurity")
        Application.DoEvents()
        Click(F, "tsbtnNew")
        Console.WriteLine("status " & F.DBStatus.ToString())
        Ctl(Of TextBox)(F, "ROLE_NAMETextBox").Text = "Cashiers"
        Dim Users As DataGridView = Ctl(Of DataGridView)(F, "MST_USERDataGridView")
        EditCell(Users, AddLine(Users), "USERIDDataGridViewTextBoxColumn", Environment.UserName)
        Dim Rights As DataGridView = Ctl(Of DataGridView)(F, "MST_ROLEFORMDataGridView")
        Dim R0 As Integer = AddLine(Rights)
        Rights.CurrentCell = Rights.Rows(R0).Cells(0)
        Console.WriteLine("begin " & Rights.BeginEdit(True))
        Dim Combo As ComboBox = CType(Rights.EditingControl, ComboBox)
        Console.WriteLine("combo items " & Combo.Items.Count)
        Combo.SelectedIndex = 1
        Console.WriteLine("end " & Rights.EndEdit())
        Rights.Rows(R0).Cells("ALLOWDELDataGridViewCheckBoxColumn").Value = False
        Console.WriteLine("rows " & Rights.Rows.Count & " users " & Users.Rows.Count)
        Dim ds As CSSystemDBDataset = CType(F.Dataset, CSSystemDBDataset)
        For Each R As DataRow In ds.MST_ROLEFORM.Rows
            Console.WriteLine("rf " & String.Join(",", R.ItemArray.Select(Function(x) x.ToString())) & " " & R.RowState.ToString())
        Next
        For Each R As DataRow In ds.MST_USER.Rows
            Console.WriteLine("u " & String.Join(",", R.ItemArray.Select(Function(x) x.ToString())) & " " & R.RowState.ToString())
        Next
        Click(F, "tsbtnSave")
        Console.WriteLine("status " & F.DBStatus.ToString())
        Server.SystemManager.LoadCSSystemDBDataset()
        Dim Saved As CSSystemDBDataset = Server.SystemManager.GetCSSystemDBDataset()
        For Each R As DataRow In Saved.MST_ROLEFORM.Rows
            Console.WriteLine("srf " & String.Join(",", R.ItemArray.Select(Function(x) x.ToString())))
        Next
        For Each R As DataRow In Saved.MST_USER.Rows
            Console.WriteLine("su " & String.Join(",", R.ItemArray.Select(Function(x) x.ToString())))
        Next
    End Sub

    Private Function LogInAsAdmin() As Backend.FmMain
        Dim Crypto As New JalsaLia.CSSimpleCrypto
        Dim Admin As CompsDBs.AdminDataRow = Server.SystemManager.GetCompsDBs().AdminData(0)
        Return LogIn(Crypto.Decrypt(Admin.AdminName), Crypto.Decrypt(Admin.AdminPass))
    End Function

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

    ''' <summary>
    ''' Adds a line to a detail grid as its new row does, through the grid's list (AddNew, with the
    ''' screen's AddingNew), and returns its index. Mono's grid adds rows of its own for its new row
    ''' and its BindingSource refuses the row that an AddingNew handler has already added, so the new
    ''' row is turned off and that refusal let pass.
    ''' </summary>
    Private Shared Function AddLine(ByVal Grid As DataGridView) As Integer
        Grid.AllowUserToAddRows = False
        Dim Source As BindingSource = CType(Grid.DataSource, BindingSource)
        Dim Count As Integer = Source.Count
        Try
            Source.AddNew()
        Catch ex As InvalidOperationException When Source.Count > Count
        End Try
        Return Source.Count - 1
    End Function

    Private Shared Sub EditCell(ByVal Grid As DataGridView, ByVal Row As Integer, ByVal Column As String, ByVal Text As String)
        Grid.CurrentCell = Grid.Rows(Row).Cells(Column)
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = Text
        Grid.EndEdit()
    End Sub

    Private Shared Sub Click(ByVal F As Form, ByVal InName As String)
        CType(F.Controls("BindingNavigator1"), ToolStrip).Items(InName).PerformClick()
    End Sub

    Private Shared Function Ctl(Of T As Control)(ByVal F As Control, ByVal InName As String) As T
        Return CType(F.Controls.Find(InName, True)(0), T)
    End Function
End Class
