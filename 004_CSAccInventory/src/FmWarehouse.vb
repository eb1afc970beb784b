''' <summary>
''' Provides a form for editing warehouse master rows held in the shared dataset. Assigning
''' SystemManager loads that dataset and points MST_WAREHOUSEBindingSource at it, and the later
''' handlers depend on that assignment having happened. The form's Load event then binds the binding
''' source. New rows get their WHNO from SystemManager.GetKey. Before a save, the form checks that
''' the name is not empty and is unique. Saving writes the dataset and then accepts the table's
''' changes, and cancelling rejects them. A warehouse that has item history cannot be deleted, and
''' its WHNO box is disabled.
''' </summary>
Public Class FmWarehouse

    ''' <summary>
    ''' WHNOTextBox is not in this list, so its enabled state is set by the after-new/edit handler
    ''' instead.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        WH_NAMETextBox.Enabled = InValue
        AddressGrp.Enabled = InValue
        WH_PHONEMaskedTextBox.Enabled = InValue
        WH_FAXMaskedTextBox.Enabled = InValue
        CONTACTTextBox.Enabled = InValue
    End Sub

    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal Value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = Value
            ' Only a socket failure is caught and reported, which leaves the dataset fields
            ' unassigned; any other exception is rethrown.
            Try
                SystemManager.LoadGarvoZaDataset()
                CSAccInvDataset = SystemManager.GetGarvoZaDataset
                Dataset = CSAccInvDataset
                MST_WAREHOUSEBindingSource.DataSource = CSAccInvDataset
            Catch ex As Exception
                If TypeOf ex Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                Else
                    Throw (ex)
                End If

            End Try
        End Set
    End Property

    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            ' Both KeyNo and KeyCode take the current row's WHNO before the base getter returns.
            m_KeyInfo.KeyNo = CType(MST_WAREHOUSEBindingSource.Current, DataRowView).Item("WHNO")
            m_KeyInfo.KeyCode = CType(MST_WAREHOUSEBindingSource.Current, DataRowView).Item("WHNO")
            Return MyBase.KeyInfo
        End Get
        Set(ByVal Value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = Value
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return WH_NAMETextBox
        End Get
    End Property
    Private Sub FmWarehouse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindDataSource(MST_WAREHOUSEBindingSource)
    End Sub

    Private Sub MST_WAREHOUSEBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_WAREHOUSEBindingSource.AddingNew
        Dim T_WH As ZalnoTia.CSAccInvDataset.MST_WAREHOUSERow
        ' The row gets its key and an empty name, is handed to the binding source through
        ' e.NewObject, and is then added to the table.
        T_WH = CSAccInvDataset.MST_WAREHOUSE.NewMST_WAREHOUSERow
        T_WH.Item("WHNO") = SystemManager.GetKey("WHNO")
        T_WH.Item("WH_NAME") = ""
        e.NewObject = T_WH
        CSAccInvDataset.MST_WAREHOUSE.AddMST_WAREHOUSERow(T_WH)
        ' Moving to the end makes the newly added row the current one.
        MST_WAREHOUSEBindingSource.Position = MST_WAREHOUSEBindingSource.Count
    End Sub

    Private Sub WH_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WH_NAMETextBox.Validating
        ' When CheckSkipValidate returns True, both the required-name check and the length check
        ' are bypassed.
        If CheckSkipValidate() Then Exit Sub
        If Me.WH_NAMETextBox.Text = "" Then
            SetFormError(WH_NAMETextBox, "Warehouse Name required !")
            e.Cancel = True
        Else
            SetFormError(WH_NAMETextBox, "")
            ' A non-empty name clears the error, and the outcome of ValidateLength alone then
            ' decides whether focus stays.
            e.Cancel = Not ValidateLength(Me.WH_NAMETextBox, True)
        End If
    End Sub

    Private Sub FmWarehouse_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforeDelete
        Dim drWH As DataRowView
        drWH = CType(MST_WAREHOUSEBindingSource.Current, DataRowView)
        If Not drWH Is Nothing Then
            ' Deletion is blocked only when a current row exists and has item history.
            If SystemManager.CheckItmHistoryExistsByWarehouse(drWH.Item("WHNO")) Then
                MsgBox("Cannot delete warehouse with transaction !")
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub FmWarehouse_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        ' EndEdit pushes pending control edits into the row so the save includes them.
        ' AcceptChanges runs only if the save does not throw.
        MST_WAREHOUSEBindingSource.EndEdit()
        SystemManager.SaveGarvoZaDataset(Me.CSAccInvDataset)
        CSAccInvDataset.MST_WAREHOUSE.AcceptChanges()
    End Sub

    Private Sub FmWarehouse_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        MST_WAREHOUSEBindingSource.CancelEdit()
        ' RejectChanges drops every pending change in the table, including rows added through
        ' AddingNew.
        CSAccInvDataset.MST_WAREHOUSE.RejectChanges()
    End Sub

    Private Sub FmWarehouse_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforesbtnSaveclick
        Dim drWH As DataRowView
        drWH = CType(MST_WAREHOUSEBindingSource.Current, DataRowView)
        Dim drNameChk() As DataRow
        ' Matches another row with the same name. Apostrophes are doubled for the filter syntax,
        ' so O'Neil is searched as O''Neil. Only rows already loaded in the table are compared.
        drNameChk = CSAccInvDataset.MST_WAREHOUSE.Select("(WHNO <> '" & drWH.Item("WHNO") & "') AND (WH_NAME='" & Replace(CStr(drWH.Item("WH_NAME")), "'", "''") & "')")
        If drNameChk.Length > 0 Then
            MsgBox("Warehouse Name exists, please use another name !")
            e.Cancel = True
            Exit Sub
        End If
    End Sub
    Private Sub FmWarehouse_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.AfterNewAndEdit
        Dim drWH As DataRowView
        drWH = CType(MST_WAREHOUSEBindingSource.Current, DataRowView)
        If Not drWH Is Nothing Then
            If SystemManager.CheckItmHistoryExistsByWarehouse(drWH.Item("WHNO")) Then
                ' Once a warehouse has history, its number can no longer be edited.
                WHNOTextBox.Enabled = False
            End If
        End If
    End Sub
End Class
