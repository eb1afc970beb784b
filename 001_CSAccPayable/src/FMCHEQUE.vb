' Edits cheques that pay vendor invoices: a header row in TRN_CHEQUE, detail lines in TRN_CHEQUED
' that each point at an invoice in TRN_APINV, all held in one dataset that is loaded when
' SystemManager is assigned. The invoices offered, whether through the grid's invoice combo or the
' picking dialog, are filtered to the chosen vendor, the cheque's currency rate and invoices still
' below their discounted amount. An invoice's PAIDAMT is kept as the sum of cheque lines against
' it. Opening a cheque for edit subtracts its own lines from PAIDAMT, saving adds them back, and
' cancelling rejects the changes, which also undoes that subtraction.
Imports System.ComponentModel
Public Class FmCheque

    ''' <summary>
    ''' Invoice-picking dialog, created on first use by SetupInvoiceDlg and then reused, with its
    ''' filter rebuilt whenever the vendor or currency changes; the grid's KeyDown handler uses it
    ''' without a null check, so SetupInvoiceDlg must have run first, which the SystemManager setter
    ''' ensures.
    ''' </summary>
    Dim MyDlg As FmSelAPinvDlg = Nothing
    ''' <summary>
    ''' Re-entrancy guard for CellValidating: it is true while RefreshGridCells runs, and any
    ''' validation raised during that refresh returns at once instead of repeating the checks and
    ''' message boxes.
    ''' </summary>
    Dim GridRefreshing As Boolean = False

    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            ' Copies the current cheque's internal number and its user-entered code into the key
            ' info before returning it; the getter fails if the header binding source has no
            ' current row.
            m_KeyInfo.KeyNo = CType(TRN_CHEQUEBindingSource.Current, DataRowView)("APCHEQUENO")
            m_KeyInfo.KeyCode = CType(TRN_CHEQUEBindingSource.Current, DataRowView)("APCHEQUE_CODE")
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Toggles the header editors and the line grid together, then calls UpdateVendorState, which
    ''' disables vendor and currency again while the cheque has lines, so passing True does not
    ''' unlock them in that case.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        APCHEQUE_CODETextBox.Enabled = InValue
        VENDOR_CODEComboBox.Enabled = InValue
        BANKNOComboBox.Enabled = InValue
        CHEQUE_DATEDateTimePicker.Enabled = InValue
        ACC_PERIODNumericUpDown.Enabled = InValue
        CHEQUE_AMTTextBox.Enabled = InValue
        ACC_YEARNumericUpDown.Enabled = InValue
        ACC_PERIODNumericUpDown.Enabled = InValue
        TRN_CHEQUEDDataGridView.ReadOnly = Not InValue
        CURR_CODEComboBox.Enabled = InValue
        btnClearDetail.Enabled = InValue
        UpdateVendorState()
    End Sub

    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = value
            Try
                ' Loads only cheques within the StartDate to EndDate range, so later uniqueness
                ' checks and lookups see that range alone.
                SystemManager.LoadCSAPChequeDataset(SystemInfo.StartDate, SystemInfo.EndDate)
                CSAPChequeDataset = SystemManager.GetCSAPChequeDataset()
                Me.Dataset = CSAPChequeDataset
                TRNAPINVBindingSource.DataSource = CSAPChequeDataset
                TRNAPINVBindingSource1.DataSource = CSAPChequeDataset
                TRN_CHEQUEBindingSource.DataSource = CSAPChequeDataset
                ' The detail source is chained to the header binding source rather than to the
                ' dataset.
                TRN_CHEQUEDBindingSource.DataSource = TRN_CHEQUEBindingSource
                MSTVENDORBindingSource.DataSource = CSAPChequeDataset
                MSTBANKBindingSource.DataSource = CSAPChequeDataset
                MSTCURRENCYBindingSource.DataSource = CSAPChequeDataset
                ' Builds the dialog once the dataset exists, so the grid's space-key handler
                ' always has a dialog to show.
                SetupInvoiceDlg()
            Catch ex As Exception
                ' A socket failure only shows a message and returns, leaving the form without
                ' bound data; any other exception is rethrown to the caller.
                If (TypeOf ex Is System.Net.Sockets.SocketException) Then
                    MsgBox("Server inactive or no network connection !")
                    Return
                End If
                Throw ex
            End Try
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return APCHEQUE_CODETextBox
        End Get
    End Property

    Private Sub btnVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVendor.Click
        Me.CallForm("CSAccPayable.FmVendor", "MST_VENDOR", "", "")
        VENDOR_CODEComboBox.BindingContext = VENDOR_CODEComboBox.BindingContext
    End Sub

    Private Sub BtnBank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBank.Click
        Me.CallForm("IxveRio.FmBank", "MST_BANK", "", "")
        BANKNOComboBox.BindingContext = BANKNOComboBox.BindingContext
    End Sub

    Private Sub FmCheque_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.BindDataSource(TRN_CHEQUEBindingSource)
    End Sub

    Private Sub BtnCurrency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCurrency.Click
        Me.CallForm("IxveRio.FmCurrency", "MST_CURRENCY", "", "")
        CURR_CODEComboBox.BindingContext = CURR_CODEComboBox.BindingContext
    End Sub

    Private Sub TRN_CHEQUEDDataGridView_DataError(ByVal sender As Object, _
                                ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TRN_CHEQUEDDataGridView.DataError
        Me.HandleGridError(sender, e)
    End Sub

    Private Sub TRN_CHEQUEBindingSource_AddingNew(ByVal sender As Object, _
                ByVal e As System.ComponentModel.AddingNewEventArgs) _
                Handles TRN_CHEQUEBindingSource.AddingNew
        ' Fills a new cheque from whichever vendor and bank rows are current in their binding
        ' sources, and takes currency and rate from the vendor's currency row; BeforeNewAndEdit
        ' has already refused to add when vendor, bank or currency tables are empty.
        Dim Row As ZalnoTia.CSAPChequeDataset.TRN_CHEQUERow

        Dim VendorDrv As DataRowView
        Dim BankDrv As DataRowView
        Dim CurrRow As DataRow

        ' Commits pending edits on the previous cheque before a new row is created.
        TRN_CHEQUEBindingSource.EndEdit()

        VendorDrv = MSTVENDORBindingSource.Current
        BankDrv = MSTBANKBindingSource.Current
        CurrRow = CSAPChequeDataset.MST_CURRENCY.FindByCURR_CODE(VendorDrv("CURR_CODE"))

        Row = CSAPChequeDataset.TRN_CHEQUE.NewTRN_CHEQUERow()
        ' The internal number comes from the key generator; the visible code starts empty so
        ' APCHEQUE_CODETextBox_Validating forces the user to enter one.
        Row("APCHEQUENO") = SystemManager.GetKey("CHEQUENO")
        Row("APCHEQUE_CODE") = ""
        Row("VENDOR_CODE") = VendorDrv("VENDOR_CODE")
        Row("BANKNO") = BankDrv("BANKNO")
        Row("CURR_CODE") = CurrRow("CURR_CODE")
        Row("CURR_RATE") = CurrRow("CURR_RATE")
        ' Date, year and period come from the business period; BeforeNewAndEdit later compares
        ' ACC_YEAR with the business year to block edits of other years.
        Row("CHEQUE_DATE") = SystemInfo.BusinessDate
        Row("ACC_YEAR") = SystemInfo.BusinessPeriod.AccYear
        Row("ACC_PERIOD") = SystemInfo.BusinessPeriod.AccPeriod
        Row("RECONCILED") = False
        Row("CHEQUE_AMT") = 0
        ' The row is added to the table directly and handed back as NewObject, so the binding
        ' source does not build its own row.
        CSAPChequeDataset.TRN_CHEQUE.AddTRN_CHEQUERow(Row)
        e.NewObject = Row
        ' Setting Position to Count is past the last index, so the binding source clamps it to the
        ' last row; with 5 rows after the add, 5 becomes 4.
        TRN_CHEQUEBindingSource.Position = TRN_CHEQUEBindingSource.Count
    End Sub

    Private Sub TRN_CHEQUEDBindingSource_AddingNew(ByVal sender As Object, _
        ByVal e As System.ComponentModel.AddingNewEventArgs) _
        Handles TRN_CHEQUEDBindingSource.AddingNew

        Dim Row As ZalnoTia.CSAPChequeDataset.TRN_CHEQUEDRow
        Dim DRV As DataRowView

        ' A line is created only when the filtered invoice list has a current invoice; otherwise
        ' no object is supplied here.
        TRN_CHEQUEBindingSource.EndEdit()
        If Not TRNAPINVBindingSource1.Current Is Nothing Then
            Row = CSAPChequeDataset.TRN_CHEQUED.NewTRN_CHEQUEDRow()
            DRV = TRN_CHEQUEBindingSource.Current
            ' The line gets its own generated key and the current cheque's number as its parent
            ' link.
            Row("APCHEQUEDNO") = SystemManager.GetKey("CHEQUEDNO")
            Row("APCHEQUENO") = DRV("APCHEQUENO")

            If (TRNAPINVBindingSource1.Current Is Nothing) Then
                TRNAPINVBindingSource1.Position = 0
            End If
            If Not TRNAPINVBindingSource1.Current Is Nothing Then
                ' The new line defaults to the invoice currently selected in the filtered list,
                ' which AfterNewAndEdit and the currency handler put on the first one.
                Row("APINVNO") = CType(TRNAPINVBindingSource1.Current, DataRowView)("APINVNO")
            End If

            CSAPChequeDataset.TRN_CHEQUED.AddTRN_CHEQUEDRow(Row)
            e.NewObject = Row
            TRN_CHEQUEDBindingSource.Position = TRN_CHEQUEDBindingSource.Count
            ' Moves the grid to the first column of the new row.
            SendKeys.Send("{Home}")
            DRV = TRN_CHEQUEDBindingSource.Current
            DRV.BeginEdit()
            ' Defaults the line amount to what is still owed: with DISC_INVAMT 1000 and the
            ' invoice's PAIDAMT 400, CHEQUEAMT becomes 600.
            DRV("CHEQUEAMT") = CDec(DRV("DISC_INVAMT")) - CDec(CType(TRNAPINVBindingSource1.Current, DataRowView)("PAIDAMT"))
            DRV.EndEdit()
        End If
    End Sub

    Private Sub FmCheque_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles MyBase.BeforeNewAndEdit
        ' Every failing check shows its own message, so several can appear before the add is
        ' cancelled.
        e.Cancel = False
        If e.IsNew Then
            ' Cannot add record if no company information
            If CSAPChequeDataset.MST_COMPANY.Count = 0 Then
                MsgBox("Please create company information first !")
                e.Cancel = True
            End If
            If MSTVENDORBindingSource.Count = 0 Then
                MsgBox("No Vendor exists !")
                e.Cancel = True
            End If
            If MSTBANKBindingSource.Count = 0 Then
                MsgBox("No Bank exists !")
                e.Cancel = True
            End If
            If MSTCURRENCYBindingSource.Count = 0 Then
                MsgBox("No Currency exists !")
                e.Cancel = True
            End If
        Else
            ' Only cheques whose accounting year equals the business year can be edited; a cheque
            ' from any other year is refused.
            If SystemInfo.BusinessPeriod.AccYear <> Convert.ToInt32(ACC_YEARNumericUpDown.Value) Then
                MsgBox("Cannot edit closed transactions !")
                e.Cancel = True
            End If
        End If
        ' Runs even when the action was cancelled, so grid state and dialog filter always match
        ' the current header.
        UpdateDetailGridState()
    End Sub

    Private Sub FmCheque_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        Dim DetailRow As DataRow
        Dim InvRow As DataRow
        Dim RowArr() As DataRow
        Dim I As Integer
        ' Commits pending header and line edits so the server save sees them.
        TRN_CHEQUEBindingSource.EndEdit()
        TRN_CHEQUEDBindingSource.EndEdit()
        SystemManager.SaveCSAPChequeDataset(CSAPChequeDataset)
        ' Accepts locally only after SaveCSAPChequeDataset returns; if it throws, the rows stay
        ' modified and cancel can still reject them.
        CSAPChequeDataset.TRN_CHEQUE.AcceptChanges()
        CSAPChequeDataset.TRN_CHEQUED.AcceptChanges()
        ' Line amounts are added back to PAIDAMT only when the cheque is not being deleted.
        If DBStatus <> ZalnoTia.FormDBStatus.DB_DELETE Then
            If (TRN_CHEQUEBindingSource.Count > 0) Then
                ' Update paid amt for invoice
                RowArr = CSAPChequeDataset.TRN_CHEQUED.Select("APCHEQUENO='" & CStr(CType(TRN_CHEQUEBindingSource.Current, DataRowView)("APCHEQUENO")) & "'")
                For I = 0 To RowArr.Length - 1
                    DetailRow = RowArr(I)
                    InvRow = CSAPChequeDataset.TRN_APINV.FindByAPINVNO(DetailRow("APINVNO"))
                    InvRow.BeginEdit()
                    InvRow("PAIDAMT") = CDec(InvRow("PAIDAMT")) + CDec(DetailRow("CHEQUEAMT"))
                    InvRow.EndEdit()
                Next
            End If
        End If
        ' Accepting TRN_APINV makes the adjusted paid amounts the new baseline, so a later cancel
        ' does not reject them.
        CSAPChequeDataset.TRN_APINV.AcceptChanges()
        TRN_CHEQUEDDataGridView.AllowUserToAddRows = False
    End Sub

    Private Sub FmCheque_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        ' Mono: the lines' list would stay on a line the rejected cheque's lines no longer have; it goes to the first.
        TRN_CHEQUEDBindingSource.Position = 0
        TRN_CHEQUEBindingSource.CancelEdit()
        TRN_CHEQUEDBindingSource.CancelEdit()
        ' Rejecting all three tables discards new cheques and lines from the AddingNew handlers
        ' and restores PAIDAMT values that AfterNewAndEdit or BeforeDelete reduced.
        CSAPChequeDataset.TRN_CHEQUE.RejectChanges()
        CSAPChequeDataset.TRN_CHEQUED.RejectChanges()
        CSAPChequeDataset.TRN_APINV.RejectChanges()
        TRN_CHEQUEDDataGridView.AllowUserToAddRows = False
    End Sub
    Private Sub FmCheque_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles MyBase.AfterNewAndEdit
        Dim RowArr() As DataRow
        Dim DetailRow As DataRow
        Dim InvRow As DataRow
        Dim I As Integer
        Dim DRV As DataRowView
        If Not e.IsNew Then
            ' Update paid amt for invoice
            RowArr = CSAPChequeDataset.TRN_CHEQUED.Select("APCHEQUENO='" & CStr(CType(TRN_CHEQUEBindingSource.Current, DataRowView)("APCHEQUENO")) & "'")
            For I = 0 To RowArr.Length - 1
                DetailRow = RowArr(I)
                InvRow = CSAPChequeDataset.TRN_APINV.FindByAPINVNO(DetailRow("APINVNO"))
                InvRow.BeginEdit()
                InvRow("PAIDAMT") = CDec(InvRow("PAIDAMT")) - CDec(DetailRow("CHEQUEAMT"))
                InvRow.EndEdit()
            Next
        End If
        DRV = TRN_CHEQUEBindingSource.Current
        ' Only invoices of the selected vendor are offered, at exactly the cheque's currency rate,
        ' with PAIDAMT still below INVAMT - DISCAMT. The vendor and currency SelectedIndexChanged
        ' handlers and SetupInvoiceDlg build the same filter, so keep all four in step.
        TRNAPINVBindingSource1.Filter = "(VENDOR_CODE='" & CStr(VENDOR_CODEComboBox.SelectedValue) & _
                            "') AND (CURR_RATE=" & CStr(DRV("CURR_RATE")) & ") AND (PAIDAMT < (INVAMT - DISCAMT))"
        ' Puts the filtered list on its first invoice, which the detail AddingNew handler uses as
        ' the default for a new line.
        TRNAPINVBindingSource1.Position = 0
        ' New rows are allowed only in edit mode; save, cancel and their after-events switch it
        ' off again.
        TRN_CHEQUEDDataGridView.AllowUserToAddRows = True
        UpdateDetailGridState()
        ' These columns only display invoice data and are never typed into.
        DateComboBoxColumn.ReadOnly = True
        INVAMTComboBoxColumn.ReadOnly = True
        PAIDAMTComboBoxColumn.ReadOnly = True
        DomesticAmtTextBoxColumn.ReadOnly = True
    End Sub

    Private Sub FmCheque_AftertsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AftertsbtnCancelClick
        TRN_CHEQUEDDataGridView.AllowUserToAddRows = False
    End Sub

    Private Sub CURR_CODEComboBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles CURR_CODEComboBox.Validated
        Dim CurrDrv As DataRowView
        Dim mstCurrDrv As DataRowView
        ' Takes the rate from whatever row the currency binding source has current, and does
        ' nothing when there is no current cheque.
        CurrDrv = TRN_CHEQUEBindingSource.Current
        If Not CurrDrv Is Nothing Then
            mstCurrDrv = MSTCURRENCYBindingSource.Current
            CurrDrv.BeginEdit()
            CurrDrv("CURR_RATE") = mstCurrDrv("CURR_RATE")
            CurrDrv.EndEdit()
        End If
    End Sub

    Private Sub btnClearDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearDetail.Click
        ' Removes lines one at a time until none are left; they stay as deleted rows until save
        ' accepts them or cancel rejects them.
        While TRN_CHEQUEDBindingSource.Count > 0
            TRN_CHEQUEDBindingSource.RemoveCurrent()
        End While
    End Sub

    Private Sub FmCheque_AftertsbtnSaveclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AftertsbtnSaveclick
        TRN_CHEQUEDDataGridView.AllowUserToAddRows = False
    End Sub

    Private Sub APCHEQUE_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles APCHEQUE_CODETextBox.Validating
        ' CheckSkipValidate lets the base form bypass these checks; when no cheque exists the
        ' field is not validated at all.
        e.Cancel = False
        If CheckSkipValidate() Then Return
        If TRN_CHEQUEBindingSource.Count > 0 Then
            If (APCHEQUE_CODETextBox.Text.Length = 0) Then
                SetFormError(APCHEQUE_CODETextBox, "Cheque No. required !")
                e.Cancel = True

            Else
                e.Cancel = Not ValidateLength(APCHEQUE_CODETextBox, True)
                If Not e.Cancel Then
                    Dim Str As String = APCHEQUE_CODETextBox.Text
                    ' Quotes are doubled for the Select expression, so a code of O'Neil is
                    ' searched as O''Neil.
                    Str = Str.Replace("'", "''")
                    Dim RowArr() As DataRow = CSAPChequeDataset.TRN_CHEQUE.Select("APCHEQUE_CODE='" & Str & "'")
                    If (RowArr.Length > 0) Then
                        ' A match is a duplicate only when it belongs to another cheque, so
                        ' revalidating the current cheque's own code passes and clears the error.
                        If (CInt(RowArr(0)("APCHEQUENO")) <> CInt(CType(TRN_CHEQUEBindingSource.Current, DataRowView)("APCHEQUENO"))) Then
                            SetFormError(APCHEQUE_CODETextBox, "Cheque No must be unique !")
                            e.Cancel = True
                        Else
                            SetFormError(APCHEQUE_CODETextBox, "")
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub FmCheque_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforesbtnSaveclick
        ' Commits pending edits so TOTAL_CHEQUE and the line amounts read below are current.
        TRN_CHEQUEBindingSource.EndEdit()
        TRN_CHEQUEDBindingSource.EndEdit()
        e.Cancel = False
        If DBStatus <> ZalnoTia.FormDBStatus.DB_DELETE Then
            If (TRN_CHEQUEDBindingSource.Count > 0) Then
                ' The header amount is replaced by the lines' total only when lines exist; a
                ' cheque without lines keeps the amount typed in.
                CType(TRN_CHEQUEBindingSource.Current, DataRowView)("CHEQUE_AMT") = CType(TRN_CHEQUEBindingSource.Current, DataRowView)("TOTAL_CHEQUE")
                Dim I As Integer
                Dim DetailRow As DataRow
                Dim InvRow As DataRow
                Dim RowArr() As DataRow = CSAPChequeDataset.TRN_CHEQUED.Select("APCHEQUENO='" & CStr(CType(TRN_CHEQUEBindingSource.Current, DataRowView)("APCHEQUENO")) & "'")
                For I = 0 To RowArr.Length - 1
                    DetailRow = RowArr(I)
                    InvRow = CSAPChequeDataset.TRN_APINV.FindByAPINVNO(DetailRow("APINVNO"))
                    If Not InvRow Is Nothing Then
                        ' Because editing has already subtracted this cheque's lines, PAIDAMT here
                        ' holds other payments: with DISC_INVAMT 900, PAIDAMT 500 and a line of
                        ' 450, 950 exceeds 900 and the save is cancelled. Each offending invoice
                        ' gets its own message, and lines whose invoice is not loaded are skipped.
                        If CDec(InvRow("PAIDAMT")) + CDec(DetailRow("CHEQUEAMT")) > CDec(DetailRow("DISC_INVAMT")) Then
                            MsgBox("Invoice : " & CStr(InvRow("INVOICENO")) & " pay amount exceeds bill amount !")
                            e.Cancel = True
                        End If
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub FmCheque_BeforeDelete(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.BeforeDelete
        Dim DetailRow As DataRow
        Dim InvRow As DataRow
        Dim I As Integer
        If (TRN_CHEQUEBindingSource.Count > 0) Then
            ' Takes each line's amount off its invoice's PAIDAMT; since the save skips the
            ' add-back when deleting, the reduction stays after the delete is saved.
            Dim RowArr() As DataRow = CSAPChequeDataset.TRN_CHEQUED.Select("APCHEQUENO=" & CStr(CType(TRN_CHEQUEBindingSource.Current, DataRowView)("APCHEQUENO")))
            For I = 0 To RowArr.Length - 1
                DetailRow = RowArr(I)
                InvRow = CSAPChequeDataset.TRN_APINV.FindByAPINVNO(DetailRow("APINVNO"))
                InvRow("PAIDAMT") = CDec(InvRow("PAIDAMT")) - CDec(DetailRow("CHEQUEAMT"))
            Next
        End If
    End Sub

    Private Sub FmCheque_tsbtnPrintClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnPrintClick
        ' The report gets the whole loaded dataset with an empty third argument.
        PrintReport("VendorCheques.rdlc", CSAPChequeDataset, "")
    End Sub

    Private Sub VENDOR_CODEComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VENDOR_CODEComboBox.SelectedIndexChanged
        Dim DRV As DataRowView
        Dim CurrRow As DataRow
        Dim VendorRow As DataRow
        If CheckSkipValidate() Then
            Return
        End If
        ' Follows the vendor's currency and that currency's current rate, then rebuilds the
        ' invoice filter; if the vendor code is not found, currency and rate are left as they
        ' were.
        VendorRow = CSAPChequeDataset.MST_VENDOR.FindByVENDOR_CODE(VENDOR_CODEComboBox.SelectedValue)
        DRV = TRN_CHEQUEBindingSource.Current()
        CurrRow = Nothing
        If Not VendorRow Is Nothing Then
            CurrRow = CSAPChequeDataset.MST_CURRENCY.FindByCURR_CODE(VendorRow("CURR_CODE"))
            ' Setting SelectedValue can raise the currency combo's own SelectedIndexChanged, which
            ' sets the rate and rebuilds the filter as well.
            CURR_CODEComboBox.SelectedValue = VendorRow("CURR_CODE")
            DRV("CURR_CODE") = VendorRow("CURR_CODE")
        End If
        If Not CurrRow Is Nothing Then
            DRV("CURR_RATE") = CurrRow("CURR_RATE")
        End If
        TRNAPINVBindingSource1.Filter = "(VENDOR_CODE='" & CStr(VENDOR_CODEComboBox.SelectedValue) & _
                                        "') AND (CURR_RATE=" & CStr(DRV("CURR_RATE")) & ") AND (PAIDAMT < (INVAMT - DISCAMT))"
        ' setup invoice dlg
        UpdateDetailGridState()
    End Sub

    Private Sub CURR_CODEComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CURR_CODEComboBox.SelectedIndexChanged
        Dim DRV As DataRowView
        Dim CurrRow As DataRow
        Dim VendorRow As DataRow
        If CheckSkipValidate() Then Return
        VendorRow = CSAPChequeDataset.MST_VENDOR.FindByVENDOR_CODE(VENDOR_CODEComboBox.SelectedValue)
        ' Expects the selected currency code to exist in MST_CURRENCY, since its rate is read
        ' without a check.
        CurrRow = CSAPChequeDataset.MST_CURRENCY.FindByCURR_CODE(CURR_CODEComboBox.SelectedValue)
        DRV = TRN_CHEQUEBindingSource.Current()
        ' Shows the rate and stores it on the cheque, so the filter below uses the new rate at
        ' once.
        CURR_RATETextBox.Text = CurrRow("CURR_RATE")
        DRV("CURR_RATE") = CurrRow("CURR_RATE")
        TRNAPINVBindingSource1.Filter = "(VENDOR_CODE='" & CStr(VENDOR_CODEComboBox.SelectedValue) & _
                                        "') AND (CURR_RATE=" & CStr(DRV("CURR_RATE")) & ") AND (PAIDAMT < (INVAMT - DISCAMT))"
        ' Moves back to the first eligible invoice, since the one current before may have been
        ' filtered out.
        TRNAPINVBindingSource1.Position = 0
        UpdateDetailGridState()
    End Sub

    Private Sub TRN_CHEQUEDBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TRN_CHEQUEDBindingSource.PositionChanged
        UpdateVendorState()
    End Sub

    Private Sub UpdateVendorState()
        If CheckSkipValidate() Then Return
        ' While a cheque has lines, vendor and currency are locked, because those lines were
        ' chosen under the current vendor and rate filter.
        If (TRN_CHEQUEDBindingSource.Count > 0) Then
            VENDOR_CODEComboBox.Enabled = False
            CURR_CODEComboBox.Enabled = False
        Else
            VENDOR_CODEComboBox.Enabled = True
            CURR_CODEComboBox.Enabled = True
        End If
    End Sub

    Private Sub UpdateDetailGridState()
        ' The grid is disabled only when there are no eligible invoices and no lines: 0 invoices
        ' with 0 lines disables it, while 0 invoices with 2 lines keeps it enabled so the lines
        ' can still be reached.
        TRN_CHEQUEDDataGridView.Enabled = Not ((TRNAPINVBindingSource1.Count <= 0) And (TRN_CHEQUEDBindingSource.Count = 0))
        SetupInvoiceDlg()
    End Sub

    Private Sub SetupInvoiceDlg()
        ' The dialog is reused, but its dataset and filter are refreshed on every call so it
        ' offers the same invoices as the grid's combo.
        If (MyDlg Is Nothing) Then
            MyDlg = New FmSelAPinvDlg
        End If
        MyDlg.Dataset = CSAPChequeDataset
        Dim DRV As DataRowView = TRN_CHEQUEBindingSource.Current
        If Not DRV Is Nothing Then
            MyDlg.TRN_APINVBindingSource.Filter = "(VENDOR_CODE='" & CStr(VENDOR_CODEComboBox.SelectedValue) & _
                                                  "') AND (CURR_RATE=" & CStr(DRV("CURR_RATE")) & ") AND (PAIDAMT < (INVAMT - DISCAMT))"
        End If
    End Sub

    Private Sub TRN_CHEQUEDDataGridView_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        ' Marks Space as an input key for the combo editor, so its KeyDown handler receives it.
        If e.KeyCode = Keys.Space Then
            e.IsInputKey = True
        End If
    End Sub

    Private Sub TRN_CHEQUEDDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Swallows the typed space so it never reaches the combo's text.
        If e.KeyChar = ChrW(Keys.Space) Then e.Handled = True
    End Sub
    Private Sub TRN_CHEQUEDDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim DRV As DataRowView
        ' Space on the invoice column opens the picking dialog for the current line.
        If TRN_CHEQUEDDataGridView.SelectedCells.Count > 0 Then
            If TRN_CHEQUEDDataGridView.Columns(TRN_CHEQUEDDataGridView.SelectedCells(0).ColumnIndex).DataPropertyName = "APINVNO" Then
                If e.KeyCode = Keys.Space Then
                    DRV = TRN_CHEQUEDBindingSource.Current
                    If MyDlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                        Dim RowArr() As DataRow
                        ' Looks for another line of the same cheque with the picked invoice,
                        ' excluding the current line through APCHEQUEDNO, so re-picking the line's
                        ' own invoice is not a duplicate.
                        RowArr = CSAPChequeDataset.TRN_CHEQUED.Select(String.Format("(APCHEQUEDNO<>{0:D}) AND (APCHEQUENO={1:D}) AND (APINVNO={2:D})", _
                                    CInt(DRV("APCHEQUEDNO")), CInt(DRV("APCHEQUENO")), MyDlg.APINVNO))
                        If (RowArr.Length = 0) Then
                            DRV("APINVNO") = MyDlg.APINVNO
                            ' Commits the invoice change before the amount is computed, so the
                            ' amount is set on a row that already holds the new invoice.
                            DRV.EndEdit()
                            DRV.BeginEdit()
                            ' The line amount is DISC_INVAMT less the dialog's PayAmt: with 1000
                            ' and 250 it becomes 750.
                            DRV("CHEQUEAMT") = CDec(DRV("DISC_INVAMT")) - MyDlg.PayAmt
                            DRV.EndEdit()
                            INVOICENOComboboxColumn.ReadOnly = True
                            INVOICENOComboboxColumn.ReadOnly = False
                            ' Mono's grid stays in the edit, its combo on the invoice it showed; it is put on the picked one.
                            If TypeOf TRN_CHEQUEDDataGridView.EditingControl Is ComboBox Then CType(TRN_CHEQUEDDataGridView.EditingControl, ComboBox).SelectedValue = MyDlg.APINVNO
                        Else
                            Dim TmpInvRow As DataRow = CSAPChequeDataset.TRN_APINV.FindByAPINVNO(MyDlg.APINVNO)
                            If Not TmpInvRow Is Nothing Then
                                MsgBox(String.Format("Invoice {0:D} already exists, please select another invoice !", CStr(TmpInvRow("INVOICENO"))))
                            End If
                        End If
                    End If
                    ' The key is consumed whether or not the dialog was confirmed, so Space never
                    ' changes the combo's selection.
                    e.SuppressKeyPress = True
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TRN_CHEQUEDDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles TRN_CHEQUEDDataGridView.EditingControlShowing
        Dim CtlCombo As ComboBox
        If TypeOf (e.Control) Is TextBox Then
            ' Only the description column gets a multi-line editor; other text cells stay
            ' single-line.
            If TRN_CHEQUEDDataGridView.Columns(TRN_CHEQUEDDataGridView.CurrentCell.ColumnIndex).Name = "INVDESCComboBoxColumn" Then
                CType(e.Control, TextBox).Multiline = True
                CType(e.Control, TextBox).WordWrap = True
            Else
                CType(e.Control, TextBox).Multiline = False
                CType(e.Control, TextBox).WordWrap = True
            End If
        ElseIf TypeOf (e.Control) Is ComboBox Then
            CtlCombo = CType(e.Control, ComboBox)
            CtlCombo.CausesValidation = True
            ' The grid reuses its editing controls, so handlers are removed before being added
            ' again; otherwise each time the combo is shown another copy would attach and the
            ' dialog would open more than once per key.
            RemoveHandler CtlCombo.PreviewKeyDown, AddressOf TRN_CHEQUEDDataGridView_PreviewKeyDown
            RemoveHandler CtlCombo.KeyDown, AddressOf TRN_CHEQUEDDataGridView_KeyDown
            RemoveHandler CtlCombo.KeyPress, AddressOf TRN_CHEQUEDDataGridView_KeyPress
            AddHandler CtlCombo.PreviewKeyDown, AddressOf TRN_CHEQUEDDataGridView_PreviewKeyDown
            AddHandler CtlCombo.KeyDown, AddressOf TRN_CHEQUEDDataGridView_KeyDown
            AddHandler CtlCombo.KeyPress, AddressOf TRN_CHEQUEDDataGridView_KeyPress
        End If
    End Sub

    Private Sub TRN_CHEQUEDDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TRN_CHEQUEDDataGridView.CellEnter

    End Sub

    Private Sub TRN_CHEQUEDDataGridView_CellValidating(ByVal sender As Object, _
                                ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TRN_CHEQUEDDataGridView.CellValidating
        Dim DRV As DataRowView
        Dim RowArr() As DataRow
        If CheckSkipValidate() Then Return
        If GridRefreshing Then Return
        ' Mono's grid keeps the focus while its combo cell is edited; .NET Framework's gives it to the editor.
        If TypeOf TRN_CHEQUEDDataGridView.EditingControl Is ComboBox Then TRN_CHEQUEDDataGridView.EditingControl.Focus()
        If TRN_CHEQUEDDataGridView.Columns(e.ColumnIndex).DataPropertyName = "APINVNO" Then
            ' Invoice checks run only while focus is on the grid or its combo editor; while the
            ' combo is editing, its SelectedValue is used, because the cell still holds the
            ' earlier value until the edit is committed.
            If Me.ActiveControl Is sender Or TypeOf (Me.ActiveControl) Is DataGridViewComboBoxEditingControl Then
                DRV = TRN_CHEQUEDBindingSource.Current
                If TypeOf (Me.ActiveControl) Is DataGridViewComboBoxEditingControl Then
                    RowArr = CSAPChequeDataset.TRN_CHEQUED.Select(String.Format("(APCHEQUEDNO<>{0:D}) AND (APCHEQUENO={1:D}) AND (APINVNO={2:D})", _
                                    CInt(DRV("APCHEQUEDNO")), CInt(DRV("APCHEQUENO")), CType(Me.ActiveControl, ComboBox).SelectedValue))
                Else
                    RowArr = CSAPChequeDataset.TRN_CHEQUED.Select(String.Format("(APCHEQUEDNO<>{0:D}) AND (APCHEQUENO={1:D}) AND (APINVNO={2:D})", _
                                   CInt(DRV("APCHEQUEDNO")), CInt(DRV("APCHEQUENO")), CInt(TRN_CHEQUEDDataGridView.CurrentRow.Cells(e.ColumnIndex).Value)))
                End If
                ' A duplicate is another line of this cheque using the same invoice; the message
                ' uses the combo's text while editing, else the invoice's INVOICENO.
                If (RowArr.Length > 0) Then
                    Dim TmpInvRow As DataRow = CSAPChequeDataset.TRN_APINV.FindByAPINVNO(TRN_CHEQUEDDataGridView.CurrentRow.Cells(e.ColumnIndex).Value)
                    If TypeOf (Me.ActiveControl) Is DataGridViewComboBoxEditingControl Then
                        MsgBox(String.Format("Invoice {0:D} already exists, please select another invoice !", CType(Me.ActiveControl, ComboBox).Text))
                    ElseIf Not TmpInvRow Is Nothing Then
                        MsgBox(String.Format("Invoice {0:D} already exists, please select another invoice !", CStr(TmpInvRow("INVOICENO"))))
                    End If
                    e.Cancel = True
                End If
                If Not e.Cancel Then
                    If TypeOf (Me.ActiveControl) Is DataGridViewComboBoxEditingControl Then
                        ' An invoice missing from the filtered list belongs to another vendor, has
                        ' another rate or is already fully paid, so it is refused.
                        If TRNAPINVBindingSource1.Find("APINVNO", CType(Me.ActiveControl, ComboBox).SelectedValue) = -1 Then
                            MsgBox(String.Format("Invoice {0:D} does not belong to current vendor !", CType(Me.ActiveControl, ComboBox).Text))
                            e.Cancel = True
                        End If
                    ElseIf TRNAPINVBindingSource1.Find("APINVNO", CInt(TRN_CHEQUEDDataGridView.CurrentRow.Cells(e.ColumnIndex).Value)) = -1 Then
                        MsgBox(String.Format("Invoice {0:D} does not belong to current vendor !", CStr(TRN_CHEQUEDDataGridView.CurrentRow.Cells(e.ColumnIndex).FormattedValue)))
                        e.Cancel = True
                    End If
                End If
            End If
        End If
        ' Cells are refreshed even when validation was cancelled; the guard keeps validation
        ' raised by the refresh from running the checks again.
        Try
            GridRefreshing = True
            RefreshGridCells(TRN_CHEQUEDDataGridView)
        Finally
            GridRefreshing = False
        End Try
    End Sub

End Class
