''' <summary>
''' Maintains customer type master records (a code and a name) through a binding source over the
''' shared master dataset that the system manager supplies. Setting SystemManager loads the table
''' and attaches it to the binding source, and the Load handler then hands that binding source to
''' the base form. Saving runs in two steps: BeforesbtnSaveclick rejects a duplicate code on new
''' rows, then tsbtnSaveClick commits the edit, saves and accepts changes. Delete and edit both ask
''' CheckCustTypeExists, so that a type already used by customers cannot be deleted or have its code
''' changed.
''' </summary>
Public Class FmCustType

    ''' <summary>
    ''' Both bound text boxes follow the same flag from the base form.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        Me.CUSTTYPE_CODETextBox.Enabled = InValue
        Me.CUSTTYPE_NAMETextBox.Enabled = InValue

    End Sub

    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = value
            Try
                SystemManager.LoadCSCustTypeMaster()
                Me.CSMasterDataset = SystemManager.GetCSMasterDataset()
                Me.Dataset = Me.CSMasterDataset

                Me.MST_CUSTTYPEBindingSource.DataSource = Me.CSMasterDataset

            Catch ex As Exception
                ' Only a socket failure is reported here and swallowed, which leaves the binding
                ' source without a data source; any other exception propagates.
                If TypeOf (ex) Is Net.Sockets.SocketException Then
                    Microsoft.VisualBasic.MsgBox("Server inactive or no network connection !")
                    Exit Property

                Else
                    Throw ex
                End If
            End Try

        End Set
    End Property

    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            ' Needs a current row: with an empty binding source Current is Nothing and the cast
            ' fails.
            m_KeyInfo.KeyNo = -1
            m_KeyInfo.KeyCode = CType(MST_CUSTTYPEBindingSource.Current, DataRowView).Item("CUSTTYPE_CODE")
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property
    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return Me.CUSTTYPE_CODETextBox
        End Get
    End Property

    Private Sub FmCustType_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BindDataSource(MST_CUSTTYPEBindingSource)
    End Sub

    Private Sub FmCustType_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforeDelete
        e.Cancel = False
        ' Deletion is cancelled only when a row is current and its code is still referenced in the
        ' customer master.
        If Me.MST_CUSTTYPEBindingSource.Count > 0 Then
            If SystemManager.CheckCustTypeExists(CType(MST_CUSTTYPEBindingSource.Current, DataRowView).Item("CUSTTYPE_CODE")) Then
                Microsoft.VisualBasic.MsgBox("Cannot delete Cust. Type if data exists in customer master file !")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub FmCustType_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnSaveClick
        ' EndEdit pushes pending text box values into the row before the save. AcceptChanges
        ' afterwards marks the rows unchanged, so the next save sends only later edits.
        Me.MST_CUSTTYPEBindingSource.EndEdit()
        Me.SystemManager.SaveCSCustTypeMaster(Me.CSMasterDataset)
        Me.CSMasterDataset.MST_CUSTTYPE.AcceptChanges()

    End Sub


    Private Sub FmCustType_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnCancelClick
        ' CancelEdit drops the uncommitted edit, and RejectChanges reverts every unsaved change in
        ' the table, including added rows.
        MST_CUSTTYPEBindingSource.CancelEdit()
        Me.CSMasterDataset.MST_CUSTTYPE.RejectChanges()
    End Sub


    Private Sub CUSTTYPE_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CUSTTYPE_CODETextBox.Validating
        e.Cancel = False
        ' When the base form reports that validation should be skipped, the field is accepted as
        ' is.
        If Me.CheckSkipValidate Then
            Exit Sub
        End If
        If MST_CUSTTYPEBindingSource.Count > 0 Then
            ' An empty code is rejected outright; otherwise the error is cleared and the length
            ' rule decides.
            If CUSTTYPE_CODETextBox.Text.Length = 0 Then
                Me.SetFormError(Me.CUSTTYPE_CODETextBox, "Cust Type Code required !")
                e.Cancel = True
            Else
                Me.SetFormError(Me.CUSTTYPE_CODETextBox, "")
                e.Cancel = Not ValidateLength(CUSTTYPE_CODETextBox, True)
            End If
        End If
    End Sub

    Private Sub FmCustType_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforesbtnSaveclick
        Dim CustTypeDataRows() As DataRow
        e.Cancel = False
        If Me.DBStatus = ZalnoTia.FormDBStatus.dbsNew Then
            ' The duplicate check runs only for new rows. Quotes are doubled so that a code such
            ' as O'NE becomes 'O''NE' inside the filter.
            CustTypeDataRows = Me.CSMasterDataset.MST_CUSTTYPE.Select("CUSTTYPE_CODE='" & Replace(CType(MST_CUSTTYPEBindingSource.Current, DataRowView).Item("CUSTTYPE_CODE"), "'", "''") & "'")
            If CustTypeDataRows.Length > 0 Then
                MsgBox("Cust. Type# already exists !")
                CUSTTYPE_CODETextBox.Select()
                e.Cancel = True
            End If
        End If
    End Sub


    Private Sub CUSTTYPE_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CUSTTYPE_NAMETextBox.Validating
        e.Cancel = Not ValidateLength(CUSTTYPE_NAMETextBox, False)
    End Sub

    Private Sub FmCustType_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.AfterNewAndEdit
        ' When an existing type is edited and customers already use it, the code box is locked.
        ' New rows keep it enabled.
        If Not e.IsNew Then
            If Me.MST_CUSTTYPEBindingSource.Count > 0 Then
                If SystemManager.CheckCustTypeExists(CType(MST_CUSTTYPEBindingSource.Current, DataRowView).Item("CUSTTYPE_CODE")) Then
                    Me.CUSTTYPE_CODETextBox.Enabled = False
                End If
            End If
        End If
    End Sub
End Class
