' A Windows Forms screen for entering salesman master records, bound through
' MST_SALESMANBindingSource to a dataset that SystemManager supplies. Assigning SystemManager
' loads the salesman master and attaches the dataset to both the form and the binding source. Save
' and cancel first end or cancel the binding source's pending edit, then accept or reject the
' table's changes. The before-save and before-delete handlers can stop those actions by setting
' e.Cancel, and field validators block focus from leaving fields that fail their checks.
Imports ZalnoTia
Public Class FmSalesman

    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)

        SALES_CODETextBox.Enabled = InValue
        LAST_NAMETextBox.Enabled = InValue
        FIRST_NAMETextBox.Enabled = InValue
        JOBTITLETextBox.Enabled = InValue
        HANDPHONE1MaskedTextBox.Enabled = InValue
        HANDPHONE2MaskedTextBox.Enabled = InValue
        HOMEPHONEMaskedTextBox.Enabled = InValue
        EMAILTextBox.Enabled = InValue

    End Sub

    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As IZalnoTia)
            MyBase.SystemManager = value
            Try
                ' A socket failure shows a message and leaves the property without loading the
                ' dataset. Any other exception is thrown again to the caller.
                SystemManager.LoadCSSalesManMaster()
                CSMasterDataset = SystemManager.GetCSMasterDataset
                Me.Dataset = CSMasterDataset
                Me.MST_SALESMANBindingSource.DataSource = CSMasterDataset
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
            ' KeyNo is reset and KeyCode is refilled from the current row on every read, so the
            ' returned key follows the binding position.
            m_KeyInfo.KeyNo = -1
            m_KeyInfo.KeyCode = CStr(CType(MST_SALESMANBindingSource.Current, DataRowView)("SALES_CODE"))
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return SALES_CODETextBox
        End Get
    End Property
    Private Sub FmSalesman_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        BindDataSource(MST_SALESMANBindingSource)

    End Sub
    Private Sub FmSalesman_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnSaveClick
        ' EndEdit pushes the values still held in the bound controls into the row, so the save
        ' below sees them.
        MST_SALESMANBindingSource.EndEdit()
        SystemManager.SaveCSSalesManMaster(CSMasterDataset)
        ' After a save, AcceptChanges marks the rows unchanged, so the next save does not send
        ' them again.
        CSMasterDataset.MST_SALESMAN.AcceptChanges()

    End Sub

    Private Sub FmSalesman_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnCancelClick
        ' CancelEdit drops the edit in progress, and RejectChanges then reverts every uncommitted
        ' change in the table, including added or deleted rows.
        MST_SALESMANBindingSource.CancelEdit()
        CSMasterDataset.MST_SALESMAN.RejectChanges()

    End Sub

    Private Sub FmSalesman_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforeDelete
        e.Cancel = False

        ' Current is read only when the list has rows. A salesman still referenced by customer
        ' master records cannot be deleted.
        If MST_SALESMANBindingSource.Count > 0 Then
            If SystemManager.CheckSalesManExists(CStr(CType(MST_SALESMANBindingSource.Current, DataRowView)("SALES_CODE"))) Then
                MsgBox("Cannot delete salesman if data exists in customer master file !")
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub SALES_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SALES_CODETextBox.Validating
        e.Cancel = False

        ' When CheckSkipValidate returns true, validation is skipped and e.Cancel stays False.
        If CheckSkipValidate() Then Exit Sub
        If MST_SALESMANBindingSource.Count > 0 Then
            ' An empty code sets an error and holds focus. Otherwise any earlier error is cleared
            ' and the result of ValidateLength decides.
            If SALES_CODETextBox.Text.Length = 0 Then
                SetFormError(SALES_CODETextBox, "Salesman Code required !")
                e.Cancel = True
            Else
                SetFormError(SALES_CODETextBox, "")
                e.Cancel = Not ValidateLength(SALES_CODETextBox, True)
            End If
        End If

    End Sub

    Private Sub FmSalesman_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforesbtnSaveclick
        e.Cancel = False

        ' The duplicate check runs only while inserting. Single quotes in the code are doubled for
        ' the Select filter, so O'Neil becomes SALES_CODE='O''Neil'.
        If DBStatus = FormDBStatus.Insert Then
            Dim dtrs() As DataRow = CSMasterDataset.MST_SALESMAN.Select("SALES_CODE='" & Replace(CStr(CType(MST_SALESMANBindingSource.Current, DataRowView)("SALES_CODE")), "'", "''") & "'")
            If dtrs.Length > 0 Then
                MsgBox("Sales# already exists !")
                SALES_CODETextBox.Select()
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub LAST_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles LAST_NAMETextBox.Validating
        ' Optional fields call ValidateLength with False, unlike the code field, which passes
        ' True.
        e.Cancel = Not ValidateLength(LAST_NAMETextBox, False)
    End Sub

    Private Sub FIRST_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FIRST_NAMETextBox.Validating
        e.Cancel = Not ValidateLength(FIRST_NAMETextBox, False)
    End Sub

    Private Sub JOBTITLETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles JOBTITLETextBox.Validating
        e.Cancel = Not ValidateLength(JOBTITLETextBox, False)
    End Sub

    Private Sub EMAILTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles EMAILTextBox.Validating
        e.Cancel = Not ValidateLength(EMAILTextBox, False)
    End Sub

    Private Sub FmSalesman_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles MyBase.AfterNewAndEdit
        ' This runs only when editing an existing record. If CheckSalesManExists is true for the
        ' current code, the code box is disabled.
        If Not e.IsNew Then
            If MST_SALESMANBindingSource.Count > 0 Then
                If SystemManager.CheckSalesManExists(CStr(CType(MST_SALESMANBindingSource.Current, DataRowView)("SALES_CODE"))) Then
                    SALES_CODETextBox.Enabled = False
                End If
            End If
        End If
    End Sub
End Class
