' Maintains item size records, a code and a name, through controls bound to the MST_ITMSIZE table.
' Setting SystemManager loads the dataset and binds it to the binding source, so it must happen
' before the Load handler passes that source to the base form. Save and cancel commit or revert
' the table in memory after the edit ends. Deleting a size, or changing its code during an edit,
' is blocked while the item master still uses that size.
Imports ZalnoTia
Imports System.ComponentModel

Public Class FmItmSize

    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)

        SIZE_CODETextBox.Enabled = InValue
        SIZE_NAMETextBox.Enabled = InValue

    End Sub

    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal Value As IZalnoTia)
            ' The base setter runs first because the calls below read SystemManager back through
            ' MyBase, so they use the manager just assigned.
            MyBase.SystemManager() = Value
            Try
                SystemManager.LoadGarvoZaDataset()
                CSAccInvDataset = SystemManager.GetGarvoZaDataset()
                Dataset = CSAccInvDataset
                MST_ITMSIZEBindingSource.DataSource = CSAccInvDataset
            Catch ex As Exception
                ' Only a socket failure is reported and swallowed, which leaves the dataset
                ' unbound; any other exception is rethrown to the caller.
                If TypeOf ex Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Exit Property
                Else
                    Throw ex
                End If
            End Try
        End Set
    End Property

    Public Overrides Property KeyInfo() As FormKeyInfo
        Set(ByVal Value As FormKeyInfo)
            MyBase.KeyInfo() = Value
        End Set
        Get
            ' KeyNo is always -1 here and KeyCode comes from the current row's SIZE_CODE, so
            ' reading this property assumes a current row exists.
            m_KeyInfo.KeyNo = -1
            m_KeyInfo.KeyCode = CType(MST_ITMSIZEBindingSource.Current, DataRowView).Item("SIZE_CODE")
            Return MyBase.KeyInfo
        End Get
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return SIZE_CODETextBox
        End Get
    End Property

    Private Sub FmItmSize_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.BindDataSource(MST_ITMSIZEBindingSource)
    End Sub

    Private Sub FmItmSize_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        ' EndEdit pushes pending control values into the row before the save call; AcceptChanges
        ' afterwards marks the table's rows unchanged.
        MST_ITMSIZEBindingSource.EndEdit()
        SystemManager.SaveGarvoZaDataset(CSAccInvDataset)
        CSAccInvDataset.MST_ITMSIZE.AcceptChanges()
    End Sub

    Private Sub FmItmSize_tsbtnCancelClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        ' RejectChanges reverts every uncommitted row in MST_ITMSIZE, not just the one being
        ' edited.
        MST_ITMSIZEBindingSource.CancelEdit()
        CSAccInvDataset.MST_ITMSIZE.RejectChanges()
    End Sub


    Private Sub FmItmSize_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforeDelete
        Dim drv As DataRowView

        drv = CType(MST_ITMSIZEBindingSource.Current, DataRowView)
        ' With no current row the delete is cancelled outright.
        If Not drv Is Nothing Then
            If SystemManager.CheckItemExistsBySize(drv.Item("SIZE_CODE")) = True Then
                MsgBox("Cannot delete record because Size# exists in items master !")
                e.Cancel = True
            End If
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub SIZE_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SIZE_CODETextBox.Validating
        e.Cancel = False
        If CheckSkipValidate() Then Exit Sub

        ' When the binding source is empty, the code box is accepted without any check.
        If MST_ITMSIZEBindingSource.Count > 0 Then
            If SIZE_CODETextBox.Text.Length = 0 Then
                SetFormError(SIZE_CODETextBox, "SIZE# required !")
                e.Cancel = True
            Else
                SetFormError(SIZE_CODETextBox, "")
                e.Cancel = Not ValidateLength(SIZE_CODETextBox, True)
            End If
        End If
    End Sub

    Private Sub SIZE_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SIZE_NAMETextBox.Validating
        If CheckSkipValidate() Then Exit Sub
        e.Cancel = Not ValidateLength(SIZE_NAMETextBox, True)
    End Sub

    Private Sub FmItmSize_AfterNewAndEdit(ByVal Sender As System.Object, ByVal e As Global.ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.AfterNewAndEdit
        ' Only edits of existing rows lock the code box, when items use the size or no row is
        ' current; new rows keep it editable.
        If e.IsNew = False Then
            Dim drv As DataRowView

            drv = CType(MST_ITMSIZEBindingSource.Current, DataRowView)
            If Not drv Is Nothing Then
                If SystemManager.CheckItemExistsBySize(drv.Item("SIZE_CODE")) = True Then
                    SIZE_CODETextBox.Enabled = False
                End If
            Else
                SIZE_CODETextBox.Enabled = False
            End If
        End If
    End Sub
End Class
