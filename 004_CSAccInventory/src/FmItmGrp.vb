' Maintains item groups in a form bound to the MST_ITMGRP table of a dataset that comes from the
' system manager. Assigning SystemManager loads that dataset and wires the binding source. The
' Load handler then binds the form to that source. Save commits the current edit, sends the
' dataset to the manager, then accepts the table's changes; Cancel discards them. A group whose
' code is used by items cannot be deleted, and its code box is disabled when it is edited.
Imports ZalnoTia

Public Class FmItmGrp

    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        ITMGRP_CODETextBox.Enabled = InValue
        ITMGRP_NAMETextBox.Enabled = InValue

    End Sub

    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As IZalnoTia)

            MyBase.SystemManager = value
            Try

                SystemManager.LoadGarvoZaDataset_ItmGrp()
                ' The form's Dataset, CSAccInvDataset and the binding source all take the dataset
                ' instance that GetGarvoZaDataset returns.
                CSAccInvDataset = SystemManager.GetGarvoZaDataset
                Me.Dataset = CSAccInvDataset
                Me.MST_ITMGRPBindingSource.DataSource = CSAccInvDataset
            Catch ex As System.Exception
                ' A socket failure only shows a message and leaves the dataset unassigned; any
                ' other exception goes to the caller.
                If TypeOf (ex) Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Exit Property
                Else
                    Throw ex
                End If

            End Try

        End Set
    End Property

    Public Overrides Property KeyInfo() As FormKeyInfo
        Get
            m_KeyInfo.KeyNo = -1
            ' KeyNo is fixed at -1 and KeyCode comes from the current row's ITMGRP_CODE; the base
            ' getter then returns the key info.
            m_KeyInfo.KeyCode = CType(Me.MST_ITMGRPBindingSource.Current, DataRowView).Item("ITMGRP_CODE")
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As FormKeyInfo)
            MyBase.KeyInfo() = value
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return ITMGRP_CODETextBox
        End Get
    End Property

    Private Sub FmItmGrp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.BindDataSource(Me.MST_ITMGRPBindingSource)
    End Sub

    Private Sub FmItmGrp_tsbtnSaveClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        ' EndEdit writes the control values into the row before saving; AcceptChanges is reached
        ' only when the save call does not throw.
        MST_ITMGRPBindingSource.EndEdit()
        SystemManager.SaveGarvoZaDataset_ItmGrp(CSAccInvDataset)
        CSAccInvDataset.MST_ITMGRP.AcceptChanges()
    End Sub

    Private Sub FmItmGrp_tsbtnCancelClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        Me.MST_ITMGRPBindingSource.CancelEdit()
        ' RejectChanges reverts every unaccepted change in the table, not just the current row.
        CSAccInvDataset.MST_ITMGRP.RejectChanges()
    End Sub

    Private Sub FmItmGrp_BeforeDelete(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforeDelete
        Dim LView As DataRowView
        LView = CType(Me.MST_ITMGRPBindingSource.Current, DataRowView)
        If Not LView Is Nothing Then
            If SystemManager.CheckItemExistsByItmGrp(CType(LView.Item("ITMGRP_CODE"), String)) Then
                MsgBox("Cannot delete record because Item group exists in items master !")
                e.Cancel = True
            End If
        Else
            ' With no current row the delete is cancelled.
            e.Cancel = True
        End If
    End Sub

    Private Sub ITMGRP_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ITMGRP_CODETextBox.Validating
        e.Cancel = False
        If CheckSkipValidate() Then Exit Sub
        ' The code is only required while the binding source holds at least one row.
        If Me.MST_ITMGRPBindingSource.Count > 0 Then
            If ITMGRP_CODETextBox.Text.Length = 0 Then
                Me.SetFormError(ITMGRP_CODETextBox, "ItmGrp# required !")
                e.Cancel = True
            Else
                Me.SetFormError(ITMGRP_CODETextBox, "")
            End If
        End If
    End Sub

    Private Sub FmItmGrp_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.AfterNewAndEdit
        ' When an existing group's code is used by items, or there is no current row, the code box
        ' is disabled.
        If Not e.IsNew Then
            Dim LView As DataRowView
            LView = CType(Me.MST_ITMGRPBindingSource.Current, DataRowView)
            If Not LView Is Nothing Then
                If SystemManager.CheckItemExistsByItmGrp(CType(LView.Item("ITMGRP_CODE"), String)) Then
                    ITMGRP_CODETextBox.Enabled = False
                End If
            Else
                ITMGRP_CODETextBox.Enabled = False
            End If
        End If
    End Sub

    Private Sub ITMGRP_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ITMGRP_NAMETextBox.Validating
        If CheckSkipValidate() Then Exit Sub
        ' Focus stays on the name box when ValidateLength returns False.
        e.Cancel = Not ValidateLength(Me.ITMGRP_NAMETextBox, True)
    End Sub

End Class
