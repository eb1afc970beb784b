Imports ZalnoTia

''' <summary>
''' Bank maintenance (MST_BANK): code, name and the ledger account of the bank. The cheque screens
''' open it through CallForm("IxveRio.FmBank", "MST_BANK", ...).
''' </summary>
Public Class FmBank

    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        BANK_CODETextBox.Enabled = InValue
        BANK_NAMETextBox.Enabled = InValue
        ACC_CODEComboBox.Enabled = InValue
    End Sub

    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As IZalnoTia)
            ' Only the master dataset is loaded; it feeds both the bank list and
            ' MSTACCOUNTBindingSource, the account list of the combo. A SocketException shows a
            ' message and leaves nothing bound; any other error is thrown again.
            MyBase.SystemManager = value
            Try
                SystemManager.LoadCSMasterDataset()
                CSMasterDataset = SystemManager.GetCSMasterDataset
                Me.Dataset = CSMasterDataset
                Me.MSTACCOUNTBindingSource.DataSource = CSMasterDataset
                Me.MST_BANKBindingSource.DataSource = CSMasterDataset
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
            ' A bank is identified by both its BANKNO number and its BANK_CODE; reading them needs
            ' a current row.
            m_KeyInfo.KeyNo = CInt(CType(MST_BANKBindingSource.Current, DataRowView)("BANKNO"))
            m_KeyInfo.KeyCode = CStr(CType(MST_BANKBindingSource.Current, DataRowView)("BANK_CODE"))
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return BANK_CODETextBox
        End Get
    End Property

    Private Sub FmBank_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        BindDataSource(MST_BANKBindingSource)
    End Sub

    Private Sub FmBank_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles MyBase.BeforeNewAndEdit
        ' MST_BANKBindingSource_AddingNew gives a new bank the current account's ACC_CODE, so with
        ' no accounts the new or edit is cancelled.
        If MSTACCOUNTBindingSource.Count = 0 Then
            MsgBox("Please create the bank's account first !")
            e.Cancel = True
        End If
    End Sub

    Private Sub MST_BANKBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_BANKBindingSource.AddingNew
        Dim Row As CSMasterDataset.MST_BANKRow = CSMasterDataset.MST_BANK.NewMST_BANKRow
        ' GetKey raises LASTNO of the BANKNO key in SYS_KEYS inside a server transaction, starting
        ' at 1 when the key is missing, so the first bank gets 1 and the next gets 2. The number
        ' is taken as soon as the row is added, so a cancelled add still uses it up and the saved
        ' numbers can skip.
        Row.BANKNO = SystemManager.GetKey("BANKNO")
        Row.BANK_CODE = ""
        Row.BANK_NAME = ""
        Row.ACC_CODE = CStr(CType(MSTACCOUNTBindingSource.Current, DataRowView)("ACC_CODE"))
        CSMasterDataset.MST_BANK.AddMST_BANKRow(Row)
        e.NewObject = Row
        MST_BANKBindingSource.Position = MST_BANKBindingSource.Count
    End Sub

    Private Sub FmBank_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnSaveClick
        ' The whole master dataset goes to the server, but only MST_BANK is accepted afterwards; a
        ' failed save leaves the bank changes pending.
        MST_BANKBindingSource.EndEdit()
        SystemManager.SaveCSMasterDataset(CSMasterDataset)
        CSMasterDataset.MST_BANK.AcceptChanges()
    End Sub

    Private Sub FmBank_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnCancelClick
        ' Reverts all unsaved MST_BANK changes and removes added rows, though their BANKNO values
        ' stay taken in SYS_KEYS.
        MST_BANKBindingSource.CancelEdit()
        CSMasterDataset.MST_BANK.RejectChanges()
    End Sub

    Private Sub FmBank_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforeDelete
        ' The server is asked by BANKNO rather than by code; the Count guard keeps Current from
        ' being Nothing.
        If MST_BANKBindingSource.Count > 0 AndAlso SystemManager.CheckBankExists(CInt(CType(MST_BANKBindingSource.Current, DataRowView)("BANKNO"))) Then
            MsgBox("Cannot delete bank if cheques, payments or reconciliations use it !")
            e.Cancel = True
        End If
    End Sub

    Private Sub BANK_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles BANK_CODETextBox.Validating
        ' The same rules apply as for the account code: a blank code is refused, quotes are
        ' doubled for the filter, the current row is left out, only loaded rows are compared, and
        ' the length is checked last.
        If CheckSkipValidate() Then Exit Sub
        If BANK_CODETextBox.Text.Trim = "" Then
            SetFormError(BANK_CODETextBox, "Bank# required !")
            e.Cancel = True
        ElseIf CSMasterDataset.MST_BANK.Select("BANK_CODE='" & Replace(BANK_CODETextBox.Text, "'", "''") & "'").Any(Function(r) r IsNot CType(MST_BANKBindingSource.Current, DataRowView).Row) Then
            SetFormError(BANK_CODETextBox, "Bank# already exists !")
            e.Cancel = True
        Else
            SetFormError(BANK_CODETextBox, "")
            e.Cancel = Not ValidateLength(BANK_CODETextBox, True)
        End If
    End Sub

    Private Sub BANK_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles BANK_NAMETextBox.Validating
        e.Cancel = Not ValidateLength(BANK_NAMETextBox, True)
    End Sub
End Class
