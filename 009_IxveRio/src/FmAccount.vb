Imports ZalnoTia

''' <summary>
''' Account maintenance (MST_ACCOUNT): code, name, account type, retained earnings and active
''' flags. The screens with accounts open it through CallForm("IxveRio.FmAccount", "MST_ACCOUNT", ...).
''' The account types come with the general journal's dataset.
''' </summary>
Public Class FmAccount

    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        ACC_CODETextBox.Enabled = InValue
        ACC_NAMETextBox.Enabled = InValue
        ACC_TYPEComboBox.Enabled = InValue
        RETAINED_EARNINGSCheckBox.Enabled = InValue
        IS_ACTIVECheckBox.Enabled = InValue
    End Sub

    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As IZalnoTia)
            ' The master dataset supplies the accounts and the general journal dataset supplies
            ' only the account types for the combo. Each Load runs on the server before its Get
            ' fetches the result, and the journal is loaded for the SystemInfo date range. A
            ' SocketException shows a message and leaves the property with the manager set but
            ' nothing bound; any other error is thrown again.
            MyBase.SystemManager = value
            Try
                SystemManager.LoadCSMasterDataset()
                CSMasterDataset = SystemManager.GetCSMasterDataset
                SystemManager.LoadCSGLDataset(SystemInfo.StartDate, SystemInfo.EndDate)
                CSGLDataset = SystemManager.GetCSGLDataset
                Me.Dataset = CSMasterDataset
                Me.SYSACCTYPEBindingSource.DataSource = CSGLDataset
                Me.MST_ACCOUNTBindingSource.DataSource = CSMasterDataset
            Catch ex As Exception
                If TypeOf ex Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Exit Property
                End If
                Throw ex
            End Try
        End Set
    End Property

    Public Overrides Property KeyInfo() As FormKeyInfo
        Get
            ' Accounts have no number key, so KeyNo is -1 and ACC_CODE alone identifies the
            ' account; reading it needs a current row.
            m_KeyInfo.KeyNo = -1
            m_KeyInfo.KeyCode = CStr(CType(MST_ACCOUNTBindingSource.Current, DataRowView)("ACC_CODE"))
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return ACC_CODETextBox
        End Get
    End Property

    Private Sub FmAccount_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        BindDataSource(MST_ACCOUNTBindingSource)
    End Sub

    Private Sub MST_ACCOUNTBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_ACCOUNTBindingSource.AddingNew
        ' The row is built and added to MST_ACCOUNT here, so the binding source receives a row
        ' already in the table. Its type is the current account type, which exists because
        ' FmAccount_BeforeNewAndEdit cancels when there are none.
        Dim Row As CSMasterDataset.MST_ACCOUNTRow = CSMasterDataset.MST_ACCOUNT.NewMST_ACCOUNTRow
        Row.ACC_CODE = ""
        Row.ACC_NAME = ""
        Row.ACC_TYPE = CByte(CType(SYSACCTYPEBindingSource.Current, DataRowView)("ACC_TYPE"))
        Row.RETAINED_EARNINGS = False
        Row.IS_ACTIVE = True
        CSMasterDataset.MST_ACCOUNT.AddMST_ACCOUNTRow(Row)
        e.NewObject = Row
        MST_ACCOUNTBindingSource.Position = MST_ACCOUNTBindingSource.Count
    End Sub

    Private Sub FmAccount_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnSaveClick
        ' EndEdit first moves the pending field values into the row so the server receives them.
        ' The whole master dataset is sent, but only MST_ACCOUNT is accepted afterwards, so
        ' changes pending in its other tables stay marked; if the save throws, AcceptChanges is
        ' skipped and the account changes stay pending.
        MST_ACCOUNTBindingSource.EndEdit()
        SystemManager.SaveCSMasterDataset(CSMasterDataset)
        CSMasterDataset.MST_ACCOUNT.AcceptChanges()
    End Sub

    Private Sub FmAccount_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnCancelClick
        ' RejectChanges reverts every unsaved change of MST_ACCOUNT, not just the current row, and
        ' removes the rows added since the last save.
        MST_ACCOUNTBindingSource.CancelEdit()
        CSMasterDataset.MST_ACCOUNT.RejectChanges()
    End Sub

    Private Sub FmAccount_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles MyBase.BeforeNewAndEdit
        If SYSACCTYPEBindingSource.Count = 0 Then
            MsgBox("Account types not found !")
            e.Cancel = True
        End If
    End Sub

    Private Sub FmAccount_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforeDelete
        ' The Count check keeps Current from being Nothing before its ACC_CODE is read; the
        ' server's answer alone decides, and True cancels the delete.
        If MST_ACCOUNTBindingSource.Count > 0 AndAlso SystemManager.CheckAccountExists(CStr(CType(MST_ACCOUNTBindingSource.Current, DataRowView)("ACC_CODE"))) Then
            MsgBox("Cannot delete account if transactions, the company, banks, taxes or items use it !")
            e.Cancel = True
        End If
    End Sub

    Private Sub FmAccount_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles MyBase.AfterNewAndEdit
        ' An account in use keeps its code.
        If Not e.IsNew AndAlso SystemManager.CheckAccountExists(CStr(CType(MST_ACCOUNTBindingSource.Current, DataRowView)("ACC_CODE"))) Then
            ACC_CODETextBox.Enabled = False
        End If
    End Sub

    Private Sub ACC_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ACC_CODETextBox.Validating
        ' Blank or all-space codes are refused, yet the duplicate check uses the untrimmed text.
        ' Quotes are doubled for the filter, so O'Neil becomes ACC_CODE='O''Neil'. The current row
        ' is left out, so an unchanged code passes. Only rows in the loaded table are compared,
        ' and the length check comes last.
        If CheckSkipValidate() Then Exit Sub
        If ACC_CODETextBox.Text.Trim = "" Then
            SetFormError(ACC_CODETextBox, "Account# required !")
            e.Cancel = True
        ElseIf CSMasterDataset.MST_ACCOUNT.Select("ACC_CODE='" & Replace(ACC_CODETextBox.Text, "'", "''") & "'").Any(Function(r) r IsNot CType(MST_ACCOUNTBindingSource.Current, DataRowView).Row) Then
            SetFormError(ACC_CODETextBox, "Account# already exists !")
            e.Cancel = True
        Else
            SetFormError(ACC_CODETextBox, "")
            e.Cancel = Not ValidateLength(ACC_CODETextBox, True)
        End If
    End Sub

    Private Sub ACC_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ACC_NAMETextBox.Validating
        e.Cancel = Not ValidateLength(ACC_NAMETextBox, True)
    End Sub
End Class
