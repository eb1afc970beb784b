Imports ZalnoTia

''' <summary>
''' The general journal (TRN_GNLJNL with its lines TRN_GNLJNLD). A line's ACC_AMT is in the
''' journal's currency, debit positive and credit negative; the lines must sum to zero. The server
''' posts each line to the ledger at the journal's rate. FmAccHistory opens it on a journal through
''' CallForm("IxveRio.FmGL", "", "GNLJNLNO", ...).
''' </summary>
Public Class FmGL

    ''' <summary>
    ''' The getter refreshes the key from the current journal before the base returns it, so the key
    ''' always names the journal on screen; it needs a current row to read.
    ''' </summary>
    Public Overrides Property KeyInfo() As FormKeyInfo
        Get
            m_KeyInfo.KeyNo = CInt(CType(TRN_GNLJNLBindingSource.Current, DataRowView)("GNLJNLNO"))
            m_KeyInfo.KeyCode = Convert.ToString(CType(TRN_GNLJNLBindingSource.Current, DataRowView)("JNL_CODE"))
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property

    ''' <summary>
    ''' InValue turns editing of the journal header and its grid of lines on or off together.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        JNL_CODETextBox.Enabled = InValue
        JNL_DATEDateTimePicker.Enabled = InValue
        ACC_PERIODNumericUpDown.Enabled = InValue
        CURR_CODEComboBox.Enabled = InValue
        JNL_DESCTextBox.Enabled = InValue
        ' Read-only blocks editing of existing lines, while the two Allow settings stop rows being
        ' added or deleted.
        TRN_GNLJNLDDataGridView.ReadOnly = Not InValue
        TRN_GNLJNLDDataGridView.AllowUserToAddRows = InValue
        TRN_GNLJNLDDataGridView.AllowUserToDeleteRows = InValue
        ' The account name, debit and credit columns only show what the line holds.
        AccNameComboboxColumn.ReadOnly = True
        AccDebitColumn.ReadOnly = True
        AccCreditColumn.ReadOnly = True
    End Sub

    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As IZalnoTia)
            ' The base is set first, so SystemManager below already refers to the new value.
            MyBase.SystemManager = value
            Try
                ' Only journals of the login's window from StartDate to EndDate are loaded. Checks
                ' such as the duplicate journal number below only see these.
                SystemManager.LoadCSGLDataset(SystemInfo.StartDate, SystemInfo.EndDate)
                CSGLDataset = SystemManager.GetCSGLDataset
                ' Dataset is set before the binding sources are pointed at the same dataset
                ' instance.
                Dataset = CSGLDataset
                MSTACCOUNTBindingSource.DataSource = CSGLDataset
                MSTCURRENCYBindingSource.DataSource = CSGLDataset
                TRN_GNLJNLBindingSource.DataSource = CSGLDataset
            Catch ex As Exception
                ' A socket failure only shows a message and leaves the binding sources unbound.
                ' Any other error is thrown on to the caller.
                If TypeOf ex Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Return
                End If
                Throw ex
            End Try
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return JNL_CODETextBox
        End Get
    End Property

    Private Sub FmGL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form's base record navigation runs on the journal list.
        BindDataSource(TRN_GNLJNLBindingSource)
    End Sub

    ''' <summary>Credits less debits of the current journal's lines: zero when it balances.</summary>
    Private Function Difference() As Decimal
        Dim Value As Object = CType(TRN_GNLJNLBindingSource.Current, DataRowView)("TOTAL_DIFF")
        ' A null total, as on a journal with no lines, counts as balanced.
        Return If(IsDBNull(Value), 0D, CDec(Value))
    End Function

    Private Sub TRN_GNLJNLBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_GNLJNLBindingSource.AddingNew
        ' Pending edits of the current journal are committed before the new row takes its place.
        TRN_GNLJNLBindingSource.EndEdit()
        Dim Currency As DataRowView = CType(MSTCURRENCYBindingSource.Current, DataRowView)
        Dim Row As CSGLDataset.TRN_GNLJNLRow = CSGLDataset.TRN_GNLJNL.NewTRN_GNLJNLRow
        ' The server issues the key, so new journals get numbers that do not depend on this
        ' dataset.
        Row("GNLJNLNO") = SystemManager.GetKey("GNLJNLNO")
        Row("JNL_CODE") = ""
        Row("JNL_DESC") = ""
        Row("JNL_DATE") = SystemInfo.BusinessDate
        Row("JNL_AMT") = 0
        Row("ACC_YEAR") = SystemInfo.BusinessPeriod.AccYear
        Row("ACC_PERIOD") = SystemInfo.BusinessPeriod.AccPeriod
        ' The new journal takes the currency and rate of the currency list's current row.
        ' BeforeNewAndEdit refuses a new journal when MST_CURRENCY is empty, so a row is there.
        Row("CURR_CODE") = Currency("CURR_CODE")
        Row("CURR_RATE") = Currency("CURR_RATE")
        CSGLDataset.TRN_GNLJNL.AddTRN_GNLJNLRow(Row)
        e.NewObject = Row
        ' The list moves to its end, where the new journal was added.
        TRN_GNLJNLBindingSource.Position = TRN_GNLJNLBindingSource.Count
    End Sub

    ''' <summary>A new line takes the current account and the amount that balances the journal.</summary>
    Private Sub TRN_GNLJNLDBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_GNLJNLDBindingSource.AddingNew
        ' Both lists are committed first so that Difference includes the latest amounts. With
        ' lines of 100 and -30, Difference gives 30 - 100 = -70, and a new line of -70 brings the
        ' sum to zero.
        TRN_GNLJNLBindingSource.EndEdit()
        TRN_GNLJNLDBindingSource.EndEdit()
        Dim Row As CSGLDataset.TRN_GNLJNLDRow = CSGLDataset.TRN_GNLJNLD.NewTRN_GNLJNLDRow
        Row("GNLJNLDNO") = SystemManager.GetKey("GNLJNLDNO")
        ' The line belongs to the journal that is current when it is added.
        Row("GNLJNLNO") = CType(TRN_GNLJNLBindingSource.Current, DataRowView)("GNLJNLNO")
        ' The account list must have a current row. BeforeNewAndEdit refuses a journal when
        ' MST_ACCOUNT is empty.
        Row("ACC_CODE") = CType(MSTACCOUNTBindingSource.Current, DataRowView)("ACC_CODE")
        Row("ACC_MEMO") = ""
        Row("ACC_AMT") = Difference()
        CSGLDataset.TRN_GNLJNLD.AddTRN_GNLJNLDRow(Row)
        e.NewObject = Row
        TRN_GNLJNLDBindingSource.Position = TRN_GNLJNLDBindingSource.Count
    End Sub

    Private Sub FmGL_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles MyBase.BeforeNewAndEdit
        ' Accounts are checked before currencies, so the first missing master table is reported.
        ' The year check runs only when an existing journal is edited.
        If CSGLDataset.MST_ACCOUNT.Rows.Count = 0 Then
            MsgBox("Account record not exists, please create account first !")
            e.Cancel = True
        ElseIf CSGLDataset.MST_CURRENCY.Rows.Count = 0 Then
            MsgBox("Currency record not exists, please create currency first !")
            e.Cancel = True
        ElseIf Not e.IsNew Then
            TabControl.SelectedIndex = 1
            ' A journal whose ACC_YEAR differs from the business year cannot be edited, in either
            ' direction.
            If SystemInfo.BusinessPeriod.AccYear <> Convert.ToInt32(ACC_YEARNumericUpDown.Value) Then
                MsgBox("Cannot edit closed transactions !")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub FmGL_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnSaveClick
        TRN_GNLJNLBindingSource.EndEdit()
        TRN_GNLJNLDBindingSource.EndEdit()
        ' AcceptChanges runs only after the server save returns. If the save throws, the rows keep
        ' their pending changes and can be saved again.
        SystemManager.SaveCSGLDataset(CSGLDataset)
        CSGLDataset.TRN_GNLJNL.AcceptChanges()
        CSGLDataset.TRN_GNLJNLD.AcceptChanges()
    End Sub

    Private Sub FmGL_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnCancelClick
        ' Pending edits are dropped first. RejectChanges then reverts every unsaved row of both
        ' tables, not only the current journal.
        TRN_GNLJNLBindingSource.CancelEdit()
        TRN_GNLJNLDBindingSource.CancelEdit()
        CSGLDataset.TRN_GNLJNL.RejectChanges()
        CSGLDataset.TRN_GNLJNLD.RejectChanges()
    End Sub

    ''' <summary>A journal needs a line and must balance; its amount is then the total debit.</summary>
    Private Sub FmGL_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforesbtnSaveclick
        ' A delete skips the line and balance checks.
        If DBStatus = FormDBStatus.DB_DELETE Then Return
        TRN_GNLJNLDBindingSource.EndEdit()
        TRN_GNLJNLBindingSource.EndEdit()
        If TRN_GNLJNLDBindingSource.Count = 0 Then
            MsgBox("General journal must at least have 1 line !")
            e.Cancel = True
        ElseIf Difference() <> 0 Then
            MsgBox("Debit and credit are not balanced, difference " & Format(Difference(), "N2") & " !")
            e.Cancel = True
        Else
            Dim Current As DataRowView = CType(TRN_GNLJNLBindingSource.Current, DataRowView)
            Current("JNL_AMT") = Current("TOTAL_DEBIT")
        End If
    End Sub

    Private Sub JNL_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles JNL_CODETextBox.Validating
        If CheckSkipValidate() Then Return
        Dim Current As DataRowView = CType(TRN_GNLJNLBindingSource.Current, DataRowView)
        If JNL_CODETextBox.Text.Trim = "" Then
            SetFormError(JNL_CODETextBox, "Journal# required !")
            e.Cancel = True
        ElseIf CSGLDataset.TRN_GNLJNL.Select("JNL_CODE='" & Replace(JNL_CODETextBox.Text, "'", "''") & "' AND GNLJNLNO <> " & CStr(Current("GNLJNLNO"))).Length > 0 Then
            SetFormError(JNL_CODETextBox, "Journal# already exists, please key in another no. !")
            e.Cancel = True
        Else
            SetFormError(JNL_CODETextBox, "")
            e.Cancel = Not ValidateLength(JNL_CODETextBox, True)
        End If
    End Sub

    Private Sub JNL_DESCTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles JNL_DESCTextBox.Validating
        e.Cancel = Not ValidateLength(JNL_DESCTextBox, False)
    End Sub

    ''' <summary>The journal takes the rate of the currency chosen (the combo box moves the currency list).</summary>
    Private Sub CURR_CODEComboBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles CURR_CODEComboBox.Validated
        ' Nothing happens while validation is skipped or no currency is selected.
        If CheckSkipValidate() OrElse MSTCURRENCYBindingSource.Current Is Nothing Then Return
        Dim Rate As Object = CType(MSTCURRENCYBindingSource.Current, DataRowView)("CURR_RATE")
        ' The rate goes into both the row and the text box, so the screen shows it before the
        ' binding refreshes.
        CType(TRN_GNLJNLBindingSource.Current, DataRowView)("CURR_RATE") = Rate
        CURR_RATETextBox.Text = CStr(Rate)
    End Sub

    ''' <summary>A line's account must exist and be active.</summary>
    Private Sub TRN_GNLJNLDDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TRN_GNLJNLDDataGridView.CellValidating
        ' The check runs only on the ACC_CODE column while its cell is being edited, not on cells
        ' only passed through.
        If CheckSkipValidate() OrElse TRN_GNLJNLDDataGridView.Columns(e.ColumnIndex).DataPropertyName <> "ACC_CODE" _
                OrElse Not TRN_GNLJNLDDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).IsInEditMode Then Return
        ' An inactive account fails the check even if its code exists.
        Dim Found() As DataRow = CSGLDataset.MST_ACCOUNT.Select("ACC_CODE='" & Replace(CStr(e.FormattedValue), "'", "''") & "' AND IS_ACTIVE = True")
        If Found.Length = 0 Then
            MsgBox("Account not found or not active !")
            e.Cancel = True
        End If
    End Sub

    Private Sub TRN_GNLJNLDDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles TRN_GNLJNLDDataGridView.EditingControlShowing
        ' The editing text box of AccCodeColumn is handed to the shared helper.
        ForceUpperGridColumnTextbox(sender, e, "AccCodeColumn")
    End Sub

    Private Sub TRN_GNLJNLDDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TRN_GNLJNLDDataGridView.DataError
        ' Grid data errors go to the shared handler instead of the grid's default dialog.
        HandleGridError(sender, e)
    End Sub
End Class
