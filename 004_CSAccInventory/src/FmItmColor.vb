' Maintains item color records, each a code and a name, through controls bound to the MST_ITMCOLOR
' table of a dataset that the system manager loads. Assigning SystemManager loads that dataset and
' points the binding source at it, and the form's Load event then binds the base form to that
' binding source. Save writes the dataset through the system manager and cancel discards unsaved
' edits. A color that items still reference cannot be deleted, and its code is locked while
' editing.
Imports ZalnoTia
Public Class FmItmColor

    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        COLOR_CODETextBox.Enabled = InValue
        COLOR_NAMETextBox.Enabled = InValue
    End Sub

    Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As IZalnoTia)

            ' The base setter runs first so that SystemManager below returns the new value.
            MyBase.SystemManager = value
            Try
                SystemManager.LoadGarvoZaDataset()
                CSAccInvDataset = SystemManager.GetGarvoZaDataset
                Me.Dataset = CSAccInvDataset
                MST_ITMCOLORBindingSource.DataSource = CSAccInvDataset
            Catch ex As Exception
                ' A socket failure shows a message and leaves the dataset unassigned; any other
                ' exception is rethrown.
                If TypeOf ex Is Net.Sockets.SocketException Then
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
            ' Records are identified by the current row's COLOR_CODE, with KeyNo fixed at -1.
            m_KeyInfo.KeyNo = -1
            m_KeyInfo.KeyCode = CType(MST_ITMCOLORBindingSource.Current, DataRowView)("COLOR_CODE")
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property


    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return COLOR_CODETextBox
        End Get
    End Property

    Private Sub FmItmColor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BindDataSource(MST_ITMCOLORBindingSource)
    End Sub

    Private Sub FmItmColor_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnSaveClick
        ' EndEdit pushes pending control edits into the row before saving. AcceptChanges
        ' afterwards marks the rows unchanged so the next save does not send them again.
        MST_ITMCOLORBindingSource.EndEdit()
        SystemManager.SaveGarvoZaDataset(CSAccInvDataset)
        CSAccInvDataset.MST_ITMCOLOR.AcceptChanges()
    End Sub


    Private Sub FmItmColor_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnCancelClick
        ' RejectChanges reverts every unsaved change in the whole table, not only the current row.
        MST_ITMCOLORBindingSource.CancelEdit()
        CSAccInvDataset.MST_ITMCOLOR.RejectChanges()
    End Sub


    Private Sub FmItmColor_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforeDelete
        Dim DR As DataRowView
        DR = MST_ITMCOLORBindingSource.Current
        ' With no current row there is nothing to delete, so the delete is cancelled.
        If DR IsNot Nothing Then
            If SystemManager.CheckItemExistsByColor(DR("COLOR_CODE")) Then
                MsgBox("Cannot delete record because Color# exists in items master !")
                e.Cancel = True
                Exit Sub
            End If
        Else
            e.Cancel = True
            Exit Sub
        End If

    End Sub

    Private Sub COLOR_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles COLOR_CODETextBox.Validating
        e.Cancel = False
        If CheckSkipValidate() Then
            Exit Sub
        End If
        ' Validation applies only when the table has rows. An empty code sets an error; otherwise
        ' the error is cleared and the length check decides.
        If MST_ITMCOLORBindingSource.Count > 0 Then
            If Me.COLOR_CODETextBox.Text.Length = 0 Then
                SetFormError(COLOR_CODETextBox, "Color# required !")
                e.Cancel = True
            Else
                SetFormError(COLOR_CODETextBox, "")
                e.Cancel = Not ValidateLength(COLOR_CODETextBox, True)
            End If

        End If
    End Sub

    Private Sub COLOR_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles COLOR_NAMETextBox.Validating
        If CheckSkipValidate() Then
            Exit Sub
        End If
        e.Cancel = Not ValidateLength(COLOR_NAMETextBox, True)
    End Sub

    Private Sub FmItmColor_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles MyBase.AfterNewAndEdit
        ' On edits, but not new records, the code is locked when items use this color or when
        ' there is no current row.
        If e.IsNew = False Then

            Dim dr As DataRowView
            dr = MST_ITMCOLORBindingSource.Current
            If dr IsNot Nothing Then

                If SystemManager.CheckItemExistsByColor(dr("COLOR_CODE")) Then
                    COLOR_CODETextBox.Enabled = False
                End If
            Else
                COLOR_CODETextBox.Enabled = False
            End If
        End If
    End Sub
End Class
