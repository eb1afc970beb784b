''' <summary>
''' The back office's login: the company (GetCompsDBs), the user, the business date and the view
''' window. The administrator of CompsDBs.AdminData enters with the password and has every right;
''' any other user is the operating-system login, which must be listed in the company's MST_USER.
''' </summary>
Public Class FmLogin
    Private MyCrypto As New JalsaLia.CSSimpleCrypto
    Private CompsDBs As ZalnoTia.CompsDBs
    Public SystemManager As ZalnoTia.IZalnoTia
    ''' <summary>The company's security tables, loaded on OK.</summary>
    Public SystemDB As ZalnoTia.CSSystemDBDataset
    ''' <summary>The user's MST_USER row; Nothing for the administrator.</summary>
    Public User As ZalnoTia.CSSystemDBDataset.MST_USERRow

    Public Overrides Sub InitControls()
        MyBase.InitControls()
        SystemInfo = New JalsaLia.CSSystemInfo
        CompsDBs = SystemManager.GetCompsDBs()
        cmbCompany.DisplayMember = "CompName"
        cmbCompany.ValueMember = "DBName"
        cmbCompany.DataSource = CompsDBs.CompDB
        UserID.Text = Environment.UserName
        BusinessDate.Value = Today
        StartDate.Value = Today.AddMonths(-1)
        EndDate.Value = Today
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        SystemManager.SetConnectionStr(CStr(cmbCompany.SelectedValue))
        SystemManager.LoadCSSystemDBDataset()
        SystemDB = SystemManager.GetCSSystemDBDataset()
        Dim Company As ZalnoTia.CSSystemDBDataset.MST_COMPANYRow = SystemDB.MST_COMPANY(0)
        SystemInfo.GenerateAccPeriod(Company.ACC_YEAR, Company.START_MONTH)
        SystemInfo.BusinessDate = BusinessDate.Value
        SystemInfo.StartDate = StartDate.Value
        SystemInfo.EndDate = EndDate.Value
        If SystemInfo.BusinessPeriod.AccYear = 0 Then
            MsgBox("Business date out of range, Valid Acc Year is " & Company.ACC_YEAR)
        ElseIf ValidateUser() Then
            DialogResult = DialogResult.OK
        End If
    End Sub

    Private Function ValidateUser() As Boolean
        Dim Admin As ZalnoTia.CompsDBs.AdminDataRow = CompsDBs.AdminData(0)
        If MyCrypto.Decrypt(Admin.AdminName) = UserID.Text Then
            If MyCrypto.Decrypt(Admin.AdminPass) <> UserPasswd.Text Then
                MsgBox("Invalid Admin password !")
                Return False
            End If
            User = Nothing
            SystemInfo.UserInfo.UserID = UserID.Text
            Return True
        End If
        User = SystemDB.MST_USER.Cast(Of ZalnoTia.CSSystemDBDataset.MST_USERRow)().FirstOrDefault(Function(u) Not u.IsUSERIDNull() AndAlso String.Equals(u.USERID, Environment.UserName, StringComparison.OrdinalIgnoreCase))
        If User Is Nothing OrElse Not String.Equals(UserID.Text, Environment.UserName, StringComparison.OrdinalIgnoreCase) Then
            MsgBox("No such User !")
            Return False
        End If
        SystemInfo.UserInfo.UserNo = User.USERNO
        SystemInfo.UserInfo.UserID = User.USERID
        Return True
    End Function
End Class
