Imports System.Windows.Forms
Imports ZalnoTia

''' <summary>
''' The receivables jobs (002) through their screens as the back office opens them after the
''' administrator's login (ScreenSteps in PayablesTests.vb), driven through their controls and
''' toolbar; then the rules they rest on. The masters a job does not maintain itself are stored
''' through the server (accounts, banks, items, warehouses and delivery orders directly).
''' </summary>
<Collection("Server")>
Public Class ReceivablesTests
    Implements IDisposable

    Private ReadOnly S As ScreenSteps
    Private ReadOnly Today As Date = Date.Today

    Public Sub New(ByVal InServer As TestServer)
        S = New ScreenSteps(InServer, "CSAccReceivable")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        S.Dispose()
    End Sub

#Region "Jobs"

    ' Two customer types and two salesmen added on their screens; a blank code is refused; an
    ' unused one is deleted.
    <Fact>
    Public Sub MaintainCustomerTypesAndSalesmen()
        Dim Key As Integer = S.SM.GetKey("TESTAR")
        Dim F As StdDBForm = S.Open("Customer Type")
        For Each Suffix As String In {"A", "B"}
            S.Click(F, "tsbtnNew")
            S.Ctl(Of TextBox)(F, "CUSTTYPE_CODETextBox").Text = "CT" & Key & Suffix
            S.Ctl(Of TextBox)(F, "CUSTTYPE_NAMETextBox").Text = "Type " & Suffix
            S.Save(F)
        Next
        Assert.Equal("Type B", S.Scalar("SELECT CUSTTYPE_NAME FROM MST_CUSTTYPE WHERE CUSTTYPE_CODE = @P", "CT" & Key & "B"))
        S.Click(F, "tsbtnNew")
        S.Click(F, "tsbtnSave")
        Assert.Equal("Cust Type Code required !", S.ErrorOf(F, "CUSTTYPE_CODETextBox"))
        S.Click(F, "tsbtnCancel")
        S.Position(F, "MST_CUSTTYPEBindingSource", "CUSTTYPE_CODE", "CT" & Key & "A")
        S.Click(F, "tsbtnDelete")
        Assert.Equal(0, CInt(S.Scalar("SELECT COUNT(*) FROM MST_CUSTTYPE WHERE CUSTTYPE_CODE = @P", "CT" & Key & "A")))

        F = S.Open("Salesman")
        For Each Suffix As String In {"A", "B"}
            S.Click(F, "tsbtnNew")
            S.Ctl(Of TextBox)(F, "SALES_CODETextBox").Text = "S" & Key & Suffix
            S.Ctl(Of TextBox)(F, "LAST_NAMETextBox").Text = "Lee"
            S.Ctl(Of TextBox)(F, "FIRST_NAMETextBox").Text = "Ann" & Suffix
            S.Ctl(Of TextBox)(F, "JOBTITLETextBox").Text = "Sales"
            S.Save(F)
        Next
        Assert.Equal("AnnB", S.Scalar("SELECT FIRST_NAME FROM MST_SALESMAN WHERE SALES_CODE = @P", "S" & Key & "B"))
        S.Click(F, "tsbtnNew")
        S.Click(F, "tsbtnSave")
        Assert.Equal("Salesman Code required !", S.ErrorOf(F, "SALES_CODETextBox"))
        S.Click(F, "tsbtnCancel")
        S.Position(F, "MST_SALESMANBindingSource", "SALES_CODE", "S" & Key & "A")
        S.Click(F, "tsbtnDelete")
        Assert.Equal(0, CInt(S.Scalar("SELECT COUNT(*) FROM MST_SALESMAN WHERE SALES_CODE = @P", "S" & Key & "A")))
    End Sub

    ' A tax code whose account is chosen among the current liability accounts only; a blank name
    ' is refused.
    <Fact>
    Public Sub MaintainTaxCodes()
        Dim M As Masters = NewMasters()
        Dim F As StdDBForm = S.Open("Tax Setup")
        S.Click(F, "tsbtnNew")
        Dim Accounts As BindingSource = S.Member(Of BindingSource)(F, "MSTACCOUNTBindingSource")
        Assert.True(Accounts.Cast(Of DataRowView)().All(Function(a) CInt(a("ACC_TYPE")) = 4))
        Assert.NotEqual(-1, Accounts.Find("ACC_CODE", M.TaxAccount))
        S.Ctl(Of TextBox)(F, "TAX_CODETextBox").Text = "N" & M.Key
        S.Ctl(Of TextBox)(F, "TAX_RATETextBox").Text = "5"
        S.Ctl(Of ComboBox)(F, "TAX_ACCComboBox").SelectedValue = M.TaxAccount
        S.Click(F, "tsbtnSave")
        Assert.Equal(FormDBStatus.NewData, F.DBStatus)
        S.Ctl(Of TextBox)(F, "TAX_NAMETextBox").Text = "Service tax"
        S.Save(F)
        Dim Row As DataRow = S.Query("SELECT * FROM MST_TAX WHERE TAX_CODE = @P", "N" & M.Key).Rows(0)
        Assert.Equal(5.0, CDbl(Row("TAX_RATE")))
        Assert.Equal(M.TaxAccount, Row("TAX_ACC"))
    End Sub

    ' A customer with currency, type, salesman, both taxes, terms and a ship-to address; a second
    ' one without a name is refused.
    <Fact>
    Public Sub MaintainCustomers()
        Dim M As Masters = NewMasters()
        Dim F As StdDBForm = S.Open("Customer Setup")
        S.Click(F, "tsbtnNew")
        S.Ctl(Of TextBox)(F, "CUSTOMER_CODETextBox").Text = "N" & M.Key
        S.Ctl(Of TextBox)(F, "CUSTOMER_NAMETextBox").Text = "Customer N" & M.Key
        S.Ctl(Of TextBox)(F, "DUEDAYTextBox").Text = "45"
        S.Ctl(Of TextBox)(F, "DISCDAYTextBox").Text = "7"
        S.Ctl(Of TextBox)(F, "DISCPTGTextBox").Text = "1.5"
        S.Ctl(Of ComboBox)(F, "CUSTTYPE_CODEComboBox").SelectedValue = M.CustType
        S.Ctl(Of ComboBox)(F, "SALES_CODEComboBox").SelectedValue = M.Salesman
        S.Ctl(Of ComboBox)(F, "TAX_CODE1ComboBox").SelectedValue = M.Tax
        S.Ctl(Of ComboBox)(F, "TAX_CODE2ComboBox").SelectedValue = M.Tax2
        S.Ctl(Of TextBox)(F, "SHIPNAMETextBox").Text = "Dock 4"
        S.Ctl(Of TextBox)(F, "SHIPADDR1TextBox").Text = "4 Quay Street"
        S.Ctl(Of CheckBox)(F, "IS_CODCheckBox").Checked = True
        S.Save(F)
        Dim Row As DataRow = S.Query("SELECT * FROM MST_CUSTOMER WHERE CUSTOMER_CODE = @P", "N" & M.Key).Rows(0)
        Assert.Equal("RM", Row("CURR_CODE"))
        Assert.Equal(M.CustType, Row("CUSTTYPE_CODE"))
        Assert.Equal(M.Salesman, Row("SALES_CODE"))
        Assert.Equal(M.Tax, Row("TAX_CODE1"))
        Assert.Equal(M.Tax2, Row("TAX_CODE2"))
        Assert.Equal(45, CInt(Row("DUEDAY")))
        Assert.Equal(1.5D, CDec(Row("DISCPTG")))
        Assert.Equal("4 Quay Street", Row("SHIPADDR1"))
        Assert.True(CBool(Row("IS_COD")))
        Assert.False(CBool(Row("IS_SUSPEND")))
        Assert.True(CBool(Row("IS_PRINTSTM")))

        S.Click(F, "tsbtnNew")
        S.Ctl(Of TextBox)(F, "CUSTOMER_CODETextBox").Text = "O" & M.Key
        S.Click(F, "tsbtnSave")
        Assert.Equal("Value required !", S.ErrorOf(F, "CUSTOMER_NAMETextBox"))
        S.Click(F, "tsbtnCancel")
        Assert.Equal(0, CInt(S.Scalar("SELECT COUNT(*) FROM MST_CUSTOMER WHERE CUSTOMER_CODE = @P", "O" & M.Key)))
    End Sub

#End Region

#Region "Steps"

    Private Class Masters
        Public Key As Integer
        Public CustType, Salesman, Tax, Tax2, TaxAccount, Customer, Suspended, BankAccount As String
        Public Bank As Integer
    End Class

    ''' <summary>
    ''' A customer type, a salesman, a current liability account with a 6% and a 10% tax code on it,
    ''' a customer C&lt;n&gt; with the 6% tax (due in 30 days, 2% discount within 10), a suspended
    ''' customer and a bank.
    ''' </summary>
    Private Function NewMasters() As Masters
        Dim M As New Masters With {.Key = S.SM.GetKey("TESTAR")}
        M.CustType = "CT" & M.Key
        M.Salesman = "S" & M.Key
        M.Tax = "T" & M.Key
        M.Tax2 = "U" & M.Key
        M.TaxAccount = "X" & M.Key
        M.Customer = "C" & M.Key
        M.Suspended = "Z" & M.Key
        M.BankAccount = "K" & M.Key
        S.Exec("INSERT INTO MST_ACCOUNT (ACC_CODE, ACC_NAME, ACC_TYPE, RETAINED_EARNINGS, IS_ACTIVE) VALUES (@P, 'Tax payable', 4, 0, 1)", M.TaxAccount)
        S.Exec("INSERT INTO MST_ACCOUNT (ACC_CODE, ACC_NAME, ACC_TYPE, RETAINED_EARNINGS, IS_ACTIVE) VALUES (@P, 'Bank', 2, 0, 1)", M.BankAccount)
        M.Bank = S.SM.GetKey("BANKNO")
        S.Exec("INSERT INTO MST_BANK (BANKNO, BANK_CODE, BANK_NAME, ACC_CODE) VALUES (" & M.Bank & ", 'B" & M.Key & "', 'Bank', @P)", M.BankAccount)
        S.SM.LoadCSCustomerMaster()
        Dim ds As CSMasterDataset = S.SM.GetCSMasterDataset()
        S.AddRow(ds.MST_CUSTTYPE, "CUSTTYPE_CODE", M.CustType, "CUSTTYPE_NAME", "Retail " & M.Key)
        S.SM.SaveCSCustTypeMaster(ds)
        S.AddRow(ds.MST_SALESMAN, "SALES_CODE", M.Salesman, "LAST_NAME", "Tan", "FIRST_NAME", "Bo")
        S.SM.SaveCSSalesManMaster(ds)
        S.AddRow(ds.MST_TAX, "TAX_CODE", M.Tax, "TAX_NAME", "Sales tax " & M.Key, "TAX_RATE", 6.0, "TAX_ACC", M.TaxAccount)
        S.AddRow(ds.MST_TAX, "TAX_CODE", M.Tax2, "TAX_NAME", "Levy " & M.Key, "TAX_RATE", 10.0, "TAX_ACC", M.TaxAccount)
        S.SM.SaveCSTaxMaster(ds)
        For Each Code As String In {M.Customer, M.Suspended}
            S.AddRow(ds.MST_CUSTOMER, "CUSTOMER_CODE", Code, "CUSTOMER_NAME", "Customer " & Code, "DISCDAY", 10, "DISCPTG", 2D, "DUEDAY", 30,
                     "CURR_CODE", "RM", "IS_COD", False, "CREDIT_LIMIT", 0D, "IS_SUSPEND", Code = M.Suspended, "IS_PRINTSTM", True,
                     "TAX_CODE1", M.Tax, "SALES_CODE", M.Salesman, "CUSTTYPE_CODE", M.CustType)
        Next
        S.SM.SaveCSCustomerMaster(ds)
        Return M
    End Function

#End Region

End Class
