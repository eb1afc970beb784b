Imports ZalnoTia

''' <summary>
''' Currency maintenance (MST_CURRENCY): code, name and rate to the home currency. The screens
''' with a currency open it through CallForm("IxveRio.FmCurrency", "MST_CURRENCY", ...).
''' </summary>
Public Class FmCurrency

    ''' <summary>
    ''' Switches the three editable fields together; the code box may be turned off again for a
    ''' currency in use.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        CURR_CODETextBox.Enabled = InValue
        CURR_NAMETextBox.Enabled = InValue
        CURR_RATETextBox.Enabled = InValue
    End Sub

    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As IZalnoTia)
            ' Only the master dataset is needed. A SocketException shows a message and leaves
            ' nothing bound; other errors are thrown again.
            MyBase.SystemManager = value
            Try
                SystemManager.LoadCSMasterDataset()
                CSMasterDataset = SystemManager.GetCSMasterDataset
                Me.Dataset = CSMasterDataset
                Me.MST_CURRENCYBindingSource.DataSource = CSMasterDataset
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
            ' Currencies have no number key, so KeyNo is -1 and CURR_CODE identifies the row;
            ' reading it needs a current row.
            m_KeyInfo.KeyNo = -1
            m_KeyInfo.KeyCode = CStr(CType(MST_CURRENCYBindingSource.Current, DataRowView)("CURR_CODE"))
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return CURR_CODETextBox
        End Get
    End Property

    Private Sub FmCurrency_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        BindDataSource(MST_CURRENCYBindingSource)
    End Sub

    Private Sub MST_CURRENCYBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_CURRENCYBindingSource.AddingNew
        ' A new currency starts at rate 1, which passes CURR_RATETextBox_Validating; the row goes
        ' into MST_CURRENCY at once.
        Dim Row As CSMasterDataset.MST_CURRENCYRow = CSMasterDataset.MST_CURRENCY.NewMST_CURRENCYRow
        Row.CURR_CODE = ""
        Row.CURR_NAME = ""
        Row.CURR_RATE = 1
        CSMasterDataset.MST_CURRENCY.AddMST_CURRENCYRow(Row)
        e.NewObject = Row
        MST_CURRENCYBindingSource.Position = MST_CURRENCYBindingSource.Count
    End Sub

    Private Sub FmCurrency_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnSaveClick
        ' Sends the whole master dataset, then accepts only MST_CURRENCY; a failed save leaves the
        ' currency changes pending.
        MST_CURRENCYBindingSource.EndEdit()
        SystemManager.SaveCSMasterDataset(CSMasterDataset)
        CSMasterDataset.MST_CURRENCY.AcceptChanges()
    End Sub

    Private Sub FmCurrency_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnCancelClick
        ' RejectChanges reverts every unsaved currency change and removes the rows added since the
        ' last save.
        MST_CURRENCYBindingSource.CancelEdit()
        CSMasterDataset.MST_CURRENCY.RejectChanges()
    End Sub

    Private Sub FmCurrency_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforeDelete
        ' A Count above 0 keeps Current from being Nothing; a True answer from the server cancels
        ' the delete.
        If MST_CURRENCYBindingSource.Count > 0 AndAlso SystemManager.CheckCurrencyExists(CStr(CType(MST_CURRENCYBindingSource.Current, DataRowView)("CURR_CODE"))) Then
            MsgBox("Cannot delete currency if it is used by the company, vendors, customers or transactions !")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Runs only for an existing currency, and the server is asked about its stored code each time
    ''' an edit starts.
    ''' </summary>
    Private Sub FmCurrency_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles MyBase.AfterNewAndEdit
        ' A currency in use keeps its code.
        If Not e.IsNew AndAlso SystemManager.CheckCurrencyExists(CStr(CType(MST_CURRENCYBindingSource.Current, DataRowView)("CURR_CODE"))) Then
            CURR_CODETextBox.Enabled = False
        End If
    End Sub

    Private Sub CURR_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CURR_CODETextBox.Validating
        If CheckSkipValidate() Then Exit Sub
        ' Blank codes are refused. The duplicate filter doubles quotes, so A'B becomes
        ' CURR_CODE='A''B', and it leaves out the current row, so an unchanged code passes. Only
        ' the loaded rows are compared.
        If CURR_CODETextBox.Text.Trim = "" Then
            SetFormError(CURR_CODETextBox, "Currency# required !")
            e.Cancel = True
        ElseIf CSMasterDataset.MST_CURRENCY.Select("CURR_CODE='" & Replace(CURR_CODETextBox.Text, "'", "''") & "'").Any(Function(r) r IsNot CType(MST_CURRENCYBindingSource.Current, DataRowView).Row) Then
            SetFormError(CURR_CODETextBox, "Currency# already exists !")
            e.Cancel = True
        Else
            SetFormError(CURR_CODETextBox, "")
            e.Cancel = Not ValidateLength(CURR_CODETextBox, True)
        End If
    End Sub

    Private Sub CURR_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CURR_NAMETextBox.Validating
        ' Unlike the code and the rate, the name check does not consult CheckSkipValidate, and it
        ' passes False where the code check passes True.
        e.Cancel = Not ValidateLength(CURR_NAMETextBox, False)
    End Sub

    Private Sub CURR_RATETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CURR_RATETextBox.Validating
        ' The text is parsed with the current culture. Anything that fails to parse or is 0 or
        ' below is refused, so "0" and "-2" fail, while "1.5" passes where the decimal mark is a
        ' point.
        If CheckSkipValidate() Then Exit Sub
        Dim Rate As Decimal
        If Not Decimal.TryParse(CURR_RATETextBox.Text, Rate) OrElse Rate <= 0 Then
            SetFormError(CURR_RATETextBox, "Rate must be a number greater than 0 !")
            e.Cancel = True
        Else
            SetFormError(CURR_RATETextBox, "")
        End If
    End Sub
End Class
