Imports System.Reflection
Imports System.Windows.Forms
Imports ZalnoTia

<Collection("Server")>
Public Class InventoryTests
    Implements IDisposable

    Private ReadOnly Server As TestServer
    Private ReadOnly SM As IZalnoTia
    Private ReadOnly Opened As New List(Of Form)

    Public Sub New(ByVal InServer As TestServer)
        Server = InServer
        SM = InServer.SystemManager
        SM.SetConnectionStr(TestServer.CompanyDB)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each F As Form In Opened
            F.Close()
            F.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub Experiment()
        Dim Item As String = NewItem()
        NewWarehouse()
        NewCustomer()
        Dim Info As New JalsaLia.CSSystemInfo
        Info.GenerateAccPeriod(CShort(Date.Today.Year), 1)
        Info.BusinessDate = Date.Today
        Info.StartDate = New Date(Date.Today.Year, 1, 1)
        Info.EndDate = New Date(Date.Today.Year, 12, 31)
        Dim F As New CSAccInventory.FmDO
        F.SystemInfo = Info
        F.SystemManager = SM
        F.CallAfterFormInit()
        F.Show()
        Opened.Add(F)
        Application.DoEvents()
        Dim Grid As DataGridView = CType(F.Controls.Find("TRN_DODDataGridView", True)(0), DataGridView)
        Console.WriteLine("rows " & Grid.Rows.Count)
        For Each N As String In {"MSTWAREHOUSEBindingSource", "MSTCUSTOMERBindingSource", "MST_ITEMSBindingSource", "TRN_DOBindingSource", "TRN_DODBindingSource"}
            Dim B As BindingSource = Member(Of BindingSource)(F, N)
            Console.WriteLine(N & " " & B.DataMember & " " & B.List.GetType().Name & " " & B.Count & " " & If(B.Current Is Nothing, "-", B.Current.GetType().Name))
        Next
        Click(F, "tsbtnNew")
        For Each N As String In {"TRN_DOBindingSource", "TRN_DODBindingSource"}
            Dim B As BindingSource = Member(Of BindingSource)(F, N)
            Console.WriteLine(N & " " & B.DataMember & " " & B.List.GetType().Name & " " & B.Count & " " & B.Position & " " & B.AllowNew & " " & If(B.Current Is Nothing, "-", B.Current.GetType().Name))
        Next
        Console.WriteLine("status " & F.DBStatus.ToString() & " rows " & Grid.Rows.Count & " allowadd " & Grid.AllowUserToAddRows)
        Ctl(Of TextBox)(F, "TRAN_CODETextBox").Text = "DOX" & SM.GetKey("TESTINV")
        Grid.Focus()
        Grid.CurrentCell = Grid.Rows(Grid.NewRowIndex).Cells(0)
        Try
            Console.WriteLine("begin " & Grid.BeginEdit(True))
            Console.WriteLine("editing " & (Grid.EditingControl IsNot Nothing))
            Grid.EditingControl.Text = Item
            Console.WriteLine("end " & Grid.EndEdit())
        Catch ex As Exception
            Console.WriteLine(ex.ToString())
        End Try
        Dim ds As GarvoZaDODataset = CType(F.Dataset, GarvoZaDODataset)
        Console.WriteLine("lines " & ds.TRN_DOD.Select("", "", DataViewRowState.Added).Length & " rows " & Grid.Rows.Count)
    End Sub

    Private Function NewItem() As String
        SM.LoadGarvoZaDataset()
        Dim ds As CSAccInvDataset = SM.GetGarvoZaDataset()
        If ds.MST_ITEM_TYPE.Rows.Count = 0 Then
            ds.MST_ITEM_TYPE.AddMST_ITEM_TYPERow(SM.GetKey("ITEMTYPENO"), "Goods", False)
        End If
        Dim No As Integer = SM.GetKey("ITEMNO")
        Dim R As DataRow = ds.MST_ITEMS.NewRow()
        R("ITEM_NO") = No : R("ITEM_CODE") = "IT" & No : R("ITEM_NAME") = "Item " & No : R("ITEM_TYPE_NO") = ds.MST_ITEM_TYPE(0).ITEM_TYPE_NO
        R("UNIT_PRICE") = 10D : R("STD_COST") = 4D : R("COGS_ACC") = "7200" : R("INV_ACC") = "2100" : R("ISACTIVE") = True : R("MEMO") = ""
        ds.MST_ITEMS.Rows.Add(R)
        SM.SaveGarvoZaDataset(ds)
        Return "IT" & No
    End Function

    Private Function NewWarehouse() As Integer
        SM.LoadGarvoZaDataset()
        Dim ds As CSAccInvDataset = SM.GetGarvoZaDataset()
        Dim No As Integer = SM.GetKey("WHNO")
        AddRow(ds.MST_WAREHOUSE, "WHNO", No, "WH_NAME", "Store " & No)
        SM.SaveGarvoZaDataset(ds)
        Return No
    End Function

    Private Function NewCustomer() As String
        SM.LoadCSCustomerMaster()
        Dim ds As CSMasterDataset = SM.GetCSMasterDataset()
        Dim Code As String = "C" & SM.GetKey("TESTINV")
        AddRow(ds.MST_CUSTOMER, "CUSTOMER_CODE", Code, "CUSTOMER_NAME", "Customer " & Code, "DISCDAY", 0, "DISCPTG", 0D, "DUEDAY", 30,
               "CURR_CODE", "RM", "IS_COD", False, "CREDIT_LIMIT", 0D, "IS_SUSPEND", False, "IS_PRINTSTM", False,
               "SHIPADDR1", "1 Road", "SHIPADDR2", "", "SHIPADDR3", "", "SHIPADDR4", "", "PHONE", "123", "FAX", "")
        SM.SaveCSCustomerMaster(ds)
        Return Code
    End Function

    Private Shared Function AddRow(ByVal InTable As DataTable, ByVal ParamArray InValues() As Object) As DataRow
        Dim Row As DataRow = InTable.NewRow()
        For i As Integer = 0 To InValues.Length - 2 Step 2
            Row(CStr(InValues(i))) = InValues(i + 1)
        Next
        InTable.Rows.Add(Row)
        Return Row
    End Function

    Private Shared Function Member(Of T)(ByVal InObject As Object, ByVal InName As String) As T
        Return CType(InObject.GetType().GetProperty(InName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(InObject), T)
    End Function

    Private Shared Sub Click(ByVal F As Form, ByVal InName As String)
        CType(F.Controls("BindingNavigator1"), ToolStrip).Items(InName).PerformClick()
    End Sub

    Private Shared Function Ctl(Of T As Control)(ByVal F As Form, ByVal InName As String) As T
        Return CType(F.Controls.Find(InName, True)(0), T)
    End Function
End Class
