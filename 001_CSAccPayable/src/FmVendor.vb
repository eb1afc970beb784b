''' <summary>
''' A Windows Forms screen for maintaining vendor master records, built on a base form that drives
''' new, edit, save, cancel, delete and print through overridable members and events. Setting
''' SystemManager loads the accounts payable dataset and points the vendor and currency binding
''' sources at it, and Load then passes the vendor binding source to BindDataSource. The AddingNew
''' handler builds each new vendor row with defaults, and the Validating handlers require a code and
''' a name and check field lengths. A cancelable pre-save check rejects a duplicate code for new
''' data, and the save handler commits the edit, sends the dataset to SystemManager, then accepts
''' the vendor changes locally. Vendors that already have payable transactions cannot be deleted,
''' and their code box is disabled when they are edited, both through CheckAPTranExistsByVendor.
''' </summary>
Public Class FmVendor

    ''' <summary>
    ''' Switches every bound editor together, including the currency combo and the masked phone and
    ''' fax boxes; AfterNewAndEdit can separately disable the code box, and FirstControl reads that
    ''' box's Enabled state.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        VENDOR_CODETextBox.Enabled = InValue
        VENDOR_NAMETextBox.Enabled = InValue
        REG_CODETextBox.Enabled = InValue
        ADDR1TextBox.Enabled = InValue
        ADDR2TextBox.Enabled = InValue
        ADDR3TextBox.Enabled = InValue
        ADDR4TextBox.Enabled = InValue
        PHONEMaskedTextBox.Enabled = InValue
        FAXMaskedTextBox.Enabled = InValue
        TERMDAYTextBox.Enabled = InValue
        DUEDAYTextBox.Enabled = InValue
        DISCDAYTextBox.Enabled = InValue
        DISCPTGTextBox.Enabled = InValue
        CURR_CODEComboBox.Enabled = InValue
        WEBPAGETextBox.Enabled = InValue
        EMAILTextBox.Enabled = InValue
        CONTACT1TextBox.Enabled = InValue
        C1PHONEMaskedTextBox.Enabled = InValue
        C1FAXMaskedTextBox.Enabled = InValue
        CONTACT2TextBox.Enabled = InValue
        C2PHONEMaskedTextBox.Enabled = InValue
        C2FAXMaskedTextBox.Enabled = InValue
        INV_DESCTextBox.Enabled = InValue
        NOTESTextBox.Enabled = InValue

    End Sub
    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As ZalnoTia.IZalnoTia)
            ' The base value is assigned first so that the SystemManager getter used in the calls
            ' below returns the new manager.
            MyBase.SystemManager() = value
            ' The dataset must be loaded before it is fetched and bound; a SocketException only
            ' shows a message and leaves both binding sources without the dataset, while any other
            ' exception is rethrown.
            Try
                SystemManager.LoadCSAccPayableDataset()
                CSAccPayableDataset = SystemManager.GetCSAccPayableDataset()
                Dataset = CSAccPayableDataset
                MST_VENDORBindingSource.DataSource = CSAccPayableDataset
                MSTCURRENCYBindingSource.DataSource = CSAccPayableDataset
            Catch ex As Exception
                If TypeOf (ex) Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                Else
                    Throw ex
                End If
            End Try

        End Set
    End Property
    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            ' Focus starts on the code box when it is editable, otherwise on the name box, as when
            ' an existing vendor with transactions is being edited.
            If VENDOR_CODETextBox.Enabled Then
                Return VENDOR_CODETextBox
            Else
                Return VENDOR_NAMETextBox
            End If
        End Get

    End Property
    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            ' Fills m_KeyInfo with key number -1 and the current vendor code, then returns the
            ' base KeyInfo; a current row is required, because Current is cast to DataRowView and
            ' indexed.
            m_KeyInfo.KeyNo = -1
            m_KeyInfo.KeyCode = CType(MST_VENDORBindingSource.Current, DataRowView)("VENDOR_CODE")
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property
    Private Sub btnCurrency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurrency.Click
        ' Opens the currency maintenance form for MST_CURRENCY, from which the currency combo's
        ' choices come.
        CallForm("IxveRio.FmCurrency", "MST_CURRENCY", "", "")
        CURR_CODEComboBox.BindingContext = CURR_CODEComboBox.BindingContext
    End Sub

    Private Sub FmVendor_tsbtnSaveClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnSaveClick
        ' EndEdit pushes pending control edits into the row so they are included in the dataset
        ' that is saved; AcceptChanges afterwards resets row states only in MST_VENDOR.
        MST_VENDORBindingSource.EndEdit()
        SystemManager.SaveCSAccPayableMasterDataset(CSAccPayableDataset)
        CSAccPayableDataset.MST_VENDOR.AcceptChanges()
    End Sub

    Private Sub FmVendor_tsbtnCancelClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnCancelClick
        ' CancelEdit drops the pending edit on the current item, and RejectChanges then rolls back
        ' uncommitted changes in every table of the dataset, not only MST_VENDOR.
        MST_VENDORBindingSource.CancelEdit()
        CSAccPayableDataset.RejectChanges()
    End Sub

    Private Sub FmVendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        BindDataSource(MST_VENDORBindingSource)
    End Sub

    ''' <summary>
    ''' Supplies the new item itself instead of letting the binding source create one. Code and name
    ''' start empty; the currency comes from the first company row, or failing that from the first
    ''' currency row, and is left unset if both tables are empty. The row is added to MST_VENDOR
    ''' before it is returned through e.NewObject.
    ''' </summary>
    Private Sub MST_VENDORBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_VENDORBindingSource.AddingNew
        Dim NewRow As ZalnoTia.CSAccPayableDataset.MST_VENDORRow
        NewRow = CSAccPayableDataset.MST_VENDOR.NewMST_VENDORRow
        NewRow("VENDOR_CODE") = ""
        NewRow("VENDOR_NAME") = ""
        If CSAccPayableDataset.MST_COMPANY.Rows.Count > 0 Then
            NewRow("CURR_CODE") = CSAccPayableDataset.MST_COMPANY.Rows(0).Item("CURR_CODE")
        Else
            If CSAccPayableDataset.MST_CURRENCY.Rows.Count > 0 Then
                NewRow("CURR_CODE") = CSAccPayableDataset.MST_CURRENCY.Rows(0).Item("CURR_CODE")
            End If
        End If
        CSAccPayableDataset.MST_VENDOR.AddMST_VENDORRow(NewRow)
        e.NewObject = NewRow
        MST_VENDORBindingSource.Position = MST_VENDORBindingSource.Count
    End Sub

    Private Sub VENDOR_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles VENDOR_CODETextBox.Validating
        ' Skipped when CheckSkipValidate is true, and when the binding source holds no rows; an
        ' empty code shows an error and cancels, keeping focus in the box.
        If CheckSkipValidate() Then Exit Sub

        If MST_VENDORBindingSource.Count > 0 Then
            If VENDOR_CODETextBox.Text.Length = 0 Then
                SetFormError(VENDOR_CODETextBox, "Vendor# required !")
                e.Cancel = True
            Else
                SetFormError(VENDOR_CODETextBox, "")
                ' A non-empty code clears the error and is then checked by ValidateLength with
                ' True.
                e.Cancel = Not ValidateLength(VENDOR_CODETextBox, True)
            End If
        End If

    End Sub

    Private Sub VENDOR_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles VENDOR_NAMETextBox.Validating
        ' Uses the same rules as the code box: skipped on CheckSkipValidate or an empty binding
        ' source, an error on empty text, otherwise ValidateLength with True.
        If CheckSkipValidate() Then Exit Sub

        If MST_VENDORBindingSource.Count > 0 Then
            If VENDOR_NAMETextBox.Text.Length = 0 Then
                SetFormError(VENDOR_NAMETextBox, "Vendor Name required !")
                e.Cancel = True
            Else
                SetFormError(VENDOR_NAMETextBox, "")
                e.Cancel = Not ValidateLength(VENDOR_NAMETextBox, True)
            End If
        End If

    End Sub

    Private Sub FmVendor_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforesbtnSaveclick
        ' Applies only to new data. Quotes in the code are doubled for the Select filter, so
        ' O'Neil becomes VENDOR_CODE='O''Neil', and any matching row cancels the save and returns
        ' focus to the code box.
        e.Cancel = False
        Dim RowArr As DataRow()
        If DBStatus = ZalnoTia.FormDBStatus.NewData Then
            RowArr = CSAccPayableDataset.MST_VENDOR.Select("VENDOR_CODE='" & CStr(CType(MST_VENDORBindingSource.Current, DataRowView)("VENDOR_CODE")).Replace("'", "''") & "'")
            If RowArr.Length > 0 Then
                MsgBox("Vendor# already exists !")
                VENDOR_CODETextBox.Select()
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub FmVendor_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforeDelete
        e.Cancel = False
        ' Checked only when there is a current vendor; if CheckAPTranExistsByVendor finds payable
        ' transactions for its code, the delete is cancelled.
        If MST_VENDORBindingSource.Count > 0 Then
            If SystemManager.CheckAPTranExistsByVendor(MST_VENDORBindingSource.Current("VENDOR_CODE")) Then
                MsgBox("Cannot delete Vendor if transaction already exists !")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub FmVendor_tsbtnPrintClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnPrintClick
        ' The report receives the whole dataset, not only the current vendor.
        PrintReport("VendorListing.rdlc", CSAccPayableDataset, "")
    End Sub

    Private Sub FmVendor_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.AfterNewAndEdit
        ' Only existing vendors are checked; if transactions exist for the code, the code box is
        ' disabled for this edit, overriding DBControlsEnabled.
        If Not e.IsNew Then
            If SystemManager.CheckAPTranExistsByVendor(MST_VENDORBindingSource.Current("VENDOR_CODE")) Then
                VENDOR_CODETextBox.Enabled = False
            End If
        End If
    End Sub

    Private Sub REG_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles REG_CODETextBox.Validating
        ' This handler and the ones below call ValidateLength with False, unlike the code and name
        ' checks that pass True, and they run without the CheckSkipValidate or row-count guards.
        e.Cancel = Not ValidateLength(REG_CODETextBox, False)
    End Sub

    Private Sub ADDR1TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ADDR1TextBox.Validating
        e.Cancel = Not ValidateLength(ADDR1TextBox, False)
    End Sub

    Private Sub ADDR2TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ADDR2TextBox.Validating
        e.Cancel = Not ValidateLength(ADDR2TextBox, False)
    End Sub

    Private Sub ADDR3TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ADDR3TextBox.Validating
        e.Cancel = Not ValidateLength(ADDR3TextBox, False)
    End Sub

    Private Sub ADDR4TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ADDR4TextBox.Validating
        e.Cancel = Not ValidateLength(ADDR4TextBox, False)
    End Sub

    Private Sub WEBPAGETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WEBPAGETextBox.Validating
        e.Cancel = Not ValidateLength(WEBPAGETextBox, False)
    End Sub

    Private Sub EMAILTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles EMAILTextBox.Validating
        e.Cancel = Not ValidateLength(EMAILTextBox, False)
    End Sub

    Private Sub CONTACT1TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CONTACT1TextBox.Validating
        e.Cancel = Not ValidateLength(CONTACT1TextBox, False)
    End Sub

    Private Sub CONTACT2TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CONTACT2TextBox.Validating
        e.Cancel = Not ValidateLength(CONTACT2TextBox, False)
    End Sub

    Private Sub INV_DESCTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles INV_DESCTextBox.Validating
        e.Cancel = Not ValidateLength(INV_DESCTextBox, False)
    End Sub

    Private Sub NOTESTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NOTESTextBox.Validating
        e.Cancel = Not ValidateLength(NOTESTextBox, False)
    End Sub
End Class
