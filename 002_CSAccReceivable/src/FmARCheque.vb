' Records customer cheque receipts: a header row in TRN_ARCHEQUE and detail lines in
' TRN_ARCHEQUED, where each line pays one invoice from TRN_ARINV. Setting SystemManager loads the
' dataset for the system's start and end dates and binds every binding source, so it has to happen
' before the form is used. Invoice PAIDAMT is kept in step with the lines: starting an edit
' subtracts the cheque's line amounts, saving adds them back, deleting subtracts them, and
' cancelling rejects pending changes on all three tables. An invoice reaches a line through the
' grid combo or through the dialog opened by Space, and both paths refuse an invoice already on
' the same cheque.
Imports ZalnoTia
Public Class FmARCheque
    Inherits StdDBTranForm
    ''' <summary>
    ''' Created on first use by SetupInvoiceDlg and then reused. Its invoice filter is rebuilt
    ''' whenever the customer or currency changes, so the Space-key pick offers only invoices of the
    ''' cheque's customer and rate that still have a balance.
    ''' </summary>
    Private MyDlg As FmSelARInvDlg = Nothing
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Overrides Property KeyInfo() As FormKeyInfo
        Get
            ' Reads the key straight from the current header row, so this getter needs a current
            ' cheque; with an empty list Current is Nothing and indexing it fails.
            m_KeyInfo.KeyNo = CInt(CType(TRN_ARCHEQUEBindingSource.Current, DataRowView)("ARCHEQUENO"))
            m_KeyInfo.KeyCode = CStr(CType(TRN_ARCHEQUEBindingSource.Current, DataRowView)("ARCHEQUE_CODE"))
            Return MyBase.KeyInfo
        End Get
        Set(ByVal Value As FormKeyInfo)
            MyBase.KeyInfo = Value
        End Set
    End Property
    ''' <summary>
    ''' Header fields and the detail grid are switched together. UpdateCustomerState can later
    ''' disable the customer and currency combos again while the cheque has lines.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        ARCHEQUE_CODETextBox.Enabled = InValue
        CUSTOMER_CODEComboBox.Enabled = InValue
        BANKNOComboBox.Enabled = InValue
        CHEQUE_DATEDateTimePicker.Enabled = InValue
        ACC_PERIODNumericUpDown.Enabled = InValue
        CHEQUE_AMTTextBox.Enabled = InValue
        ACC_PERIODNumericUpDown.Enabled = InValue
        ' The grid is made read-only here rather than disabled, because its Enabled flag belongs
        ' to UpdateDetailGridState.
        TRN_ARCHEQUEDDataGridView.ReadOnly = Not InValue
        CURR_CODEComboBox.Enabled = InValue

        btnClearDetail.Enabled = InValue

    End Sub
    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal Value As IZalnoTia)
            MyBase.SystemManager = Value
            Try
                ' The dataset must be loaded and fetched before any binding source is pointed at
                ' it, which is why binding happens inside this setter.
                SystemManager.LoadCSARChequeDataset(SystemInfo.StartDate, SystemInfo.EndDate)
                CSARChequeDataset = SystemManager.GetCSARChequeDataset

                Me.Dataset = CSARChequeDataset
                TRNARINVBindingSource.DataSource = CSARChequeDataset
                TRNARINVBindingSource1.DataSource = CSARChequeDataset
                TRN_ARCHEQUEBindingSource.DataSource = CSARChequeDataset
                ' This source is chained to the header binding source instead of the dataset, so
                ' the detail list can follow whichever cheque is current.
                TRN_ARCHEQUEDBindingSource.DataSource = TRN_ARCHEQUEBindingSource
                MSTCUSTOMERBindingSource.DataSource = CSARChequeDataset
                MSTBANKBindingSource.DataSource = CSARChequeDataset
                MSTCURRENCYBindingSource.DataSource = CSARChequeDataset
                ' Needs CSARChequeDataset assigned first, because the dialog is given the same
                ' dataset.
                SetupInvoiceDlg()
            Catch ex As Exception
                ' A socket failure only shows a message and leaves the property early, with the
                ' base SystemManager already set but the bindings after the failing call not done;
                ' every other exception is thrown on to the caller.
                If TypeOf ex Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !", MsgBoxStyle.OkOnly)
                    Exit Property
                End If
                Throw ex
            End Try
        End Set
    End Property
    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return ARCHEQUE_CODETextBox
        End Get
    End Property

    Private Sub btnCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomer.Click
        ' Opens the customer maintenance form for MST_CUSTOMER; the bank and currency buttons
        ' below follow the same pattern for their own tables.
        CallForm("CSAccReceivable.FmCustomer", "MST_CUSTOMER", "", "")
        CUSTOMER_CODEComboBox.BindingContext = CUSTOMER_CODEComboBox.BindingContext
    End Sub

    Private Sub BtnBank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBank.Click
        CallForm("IxveRio.FmBank", "MST_BANK", "", "")
        BANKNOComboBox.BindingContext = BANKNOComboBox.BindingContext
    End Sub

    Private Sub FmARCheque_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        BindDataSource(TRN_ARCHEQUEBindingSource)
    End Sub


    Private Sub BtnCurrency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCurrency.Click
        CallForm("IxveRio.FmCurrency", "MST_CURRENCY", "", "")
        CURR_CODEComboBox.BindingContext = CURR_CODEComboBox.BindingContext
    End Sub

    Private Sub TRN_ARCHEQUEDDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TRN_ARCHEQUEDDataGridView.DataError
        HandleGridError(sender, e)
    End Sub

    Private Sub TRN_ARCHEQUEBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_ARCHEQUEBindingSource.AddingNew
        ' Commits any pending header edit before a second header row is built.
        TRN_ARCHEQUEBindingSource.EndEdit()
        Dim CustomerRow As DataRowView
        Dim bankrow As DataRowView
        Dim drCurrency As DataRow

        ' These Current rows come from the master lists' current positions and are Nothing when a
        ' list is empty; BeforeNewAndEdit is where a new cheque is refused in that case.
        CustomerRow = MSTCUSTOMERBindingSource.Current
        bankrow = MSTBANKBindingSource.Current
        drCurrency = CSARChequeDataset.MST_CURRENCY.FindByCURR_CODE(CStr(CustomerRow("CURR_CODE")))
        Dim drCurr As DataRow

        Dim drNew As ZalnoTia.CSARChequeDataset.TRN_ARCHEQUERow = CSARChequeDataset.TRN_ARCHEQUE.NewTRN_ARCHEQUERow

        ' The key comes from SystemManager.GetKey; the visible cheque code starts empty, and
        ' ARCHEQUE_CODETextBox_Validating then demands one.
        drNew("ARCHEQUENO") = SystemManager.GetKey("ARCHQNO")
        drNew("ARCHEQUE_CODE") = ""
        drNew("CUSTOMER_CODE") = CustomerRow("CUSTOMER_CODE")
        drNew("BANKNO") = bankrow("BANKNO")
        ' The currency and its rate are taken from the customer's CURR_CODE. If that code has no
        ' MST_CURRENCY row, drCurr is Nothing and reading it throws.
        drCurr = CSARChequeDataset.MST_CURRENCY.FindByCURR_CODE(CStr(CustomerRow("CURR_CODE")))
        drNew("CURR_CODE") = drCurr("CURR_CODE")
        drNew("CURR_RATE") = drCurr("CURR_RATE")
        ' Date, year and period come from the current business period. The edit check in
        ' BeforeNewAndEdit later compares ACC_YEAR with the business year, so a cheque stays
        ' editable only within the year it was made in.
        drNew("CHEQUE_DATE") = SystemInfo.BusinessDate
        drNew("ACC_YEAR") = SystemInfo.BusinessPeriod.AccYear
        drNew("ACC_PERIOD") = SystemInfo.BusinessPeriod.AccPeriod
        drNew("RECONCILED") = False
        drNew("CHEQUE_AMT") = 0

        ' The row is added to the table here and handed back through e.NewObject, so the binding
        ' source uses this row rather than creating its own.
        CSARChequeDataset.TRN_ARCHEQUE.AddTRN_ARCHEQUERow(drNew)
        e.NewObject = drNew
        ' Count is one past the last index. The position is clamped to the last row, which is the
        ' one just added.
        TRN_ARCHEQUEBindingSource.Position = TRN_ARCHEQUEBindingSource.Count
    End Sub


    Private Sub TRN_ARCHEQUEDBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_ARCHEQUEDBindingSource.AddingNew
        ' The header edit is committed first, so the new line reads a settled ARCHEQUENO from the
        ' current cheque.
        TRN_ARCHEQUEBindingSource.EndEdit()
        Dim DetailRow As DataRowView
        Dim drNew As ZalnoTia.CSARChequeDataset.TRN_ARCHEQUEDRow = CSARChequeDataset.TRN_ARCHEQUED.NewTRN_ARCHEQUEDRow
        Dim dr As DataRowView = TRN_ARCHEQUEBindingSource.Current
        drNew("ARCHEQUEDNO") = SystemManager.GetKey("ARCHQDNO")
        drNew("ARCHEQUENO") = dr("ARCHEQUENO")
        ' The invoice comes from the current row of the customer-and-rate filtered list. When that
        ' list is empty, Current is Nothing and this line throws.
        drNew("ARINVNO") = CInt(CType(TRNARINVBindingSource1.Current, DataRowView)("ARINVNO"))
        drNew("CHEQUEAMT") = 0

        CSARChequeDataset.TRN_ARCHEQUED.AddTRN_ARCHEQUEDRow(drNew)
        e.NewObject = drNew
        TRN_ARCHEQUEDBindingSource.Position = TRN_ARCHEQUEDBindingSource.Count

        ' Sends Home to the focused grid so the current cell moves to the start of the new row.
        SendKeys.Send("{HOME}")
        DetailRow = CType(TRN_ARCHEQUEDBindingSource.Current(), DataRowView)
        DetailRow.BeginEdit()
        ' The line's default amount is the invoice's unpaid balance. For example, DISC_INVAMT 1000
        ' and PAIDAMT 400 give a CHEQUEAMT of 600.
        DetailRow("CHEQUEAMT") = CDec(DetailRow("DISC_INVAMT")) - CDec(CType(TRNARINVBindingSource1.Current, DataRowView)("PAIDAMT"))
        DetailRow.EndEdit()
    End Sub

    ''' <summary>
    ''' A missing company record only warns. A new cheque is cancelled when there is no customer,
    ''' bank or currency to default from, and an edit is cancelled when the cheque's ACC_YEAR is not
    ''' the current business year.
    ''' </summary>
    Private Sub FmARCheque_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.BeforeNewAndEdit
        e.Cancel = False
        If e.IsNew Then
            If CSARChequeDataset.MST_COMPANY.Count = 0 Then
                MsgBox("Please create company information first !", MsgBoxStyle.OkOnly)
            End If
            If MSTCUSTOMERBindingSource.Count = 0 Then
                MsgBox("No Vendor exists !", MsgBoxStyle.OkOnly)
                e.Cancel = True
            End If
            If MSTBANKBindingSource.Count = 0 Then
                MsgBox("No Bank exists !", MsgBoxStyle.OkOnly)
                e.Cancel = True
            End If
            If MSTCURRENCYBindingSource.Count = 0 Then
                MsgBox("No Currency exists !", MsgBoxStyle.OkOnly)
                e.Cancel = True
            End If
        Else
            If SystemInfo.BusinessPeriod.AccYear <> Convert.ToInt32(ACC_YEARNumericUpDown.Value) Then
                MsgBox("Cannot edit closed transactions !", MsgBoxStyle.OkOnly)
                e.Cancel = True
            End If
        End If
        If Not e.Cancel Then
            ' Rows may be added to the detail grid only while the invoice list has at least one
            ' row.
            If TRNARINVBindingSource.Count = 0 Then
                TRN_ARCHEQUEDDataGridView.AllowUserToAddRows = False
            Else
                TRN_ARCHEQUEDDataGridView.AllowUserToAddRows = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' Order matters here. Edits are ended, the dataset is saved, header and detail are accepted,
    ''' and then the cheque's line amounts are added back to each invoice's PAIDAMT. TRN_ARINV is
    ''' accepted last, so those increases do not stay pending for a later cancel.
    ''' </summary>
    Private Sub FmARCheque_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        TRN_ARCHEQUEBindingSource.EndEdit()
        TRN_ARCHEQUEDBindingSource.EndEdit()

        SystemManager.SaveCSARChequeDataset(CSARChequeDataset)
        CSARChequeDataset.TRN_ARCHEQUE.AcceptChanges()
        CSARChequeDataset.TRN_ARCHEQUED.AcceptChanges()
        ' Skipped on delete, because BeforeDelete has already subtracted this cheque's amounts.
        ' Worked case for an edit: an invoice at PAIDAMT 1000 with a 600 line drops to 400 when
        ' editing starts; if the line is changed to 500, saving adds it back to give 900.
        If DBStatus <> FormDBStatus.DB_DELETE AndAlso TRN_ARCHEQUEBindingSource.Count > 0 Then
            Dim foundrows As DataRow()
            Dim drARCheq As DataRow
            Dim drARCHQD As DataRow
            Dim INT_1 As Integer
            foundrows = CSARChequeDataset.TRN_ARCHEQUED.Select("ARCHEQUENO='" & _
             CStr(CType(TRN_ARCHEQUEBindingSource.Current(), DataRowView)("ARCHEQUENO")) & "'")
            For INT_1 = 0 To foundrows.Length - 1
                drARCHQD = foundrows(INT_1)
                ' Only the current cheque's lines are walked, and each one adjusts the invoice it
                ' points at.
                drARCheq = CSARChequeDataset.TRN_ARINV.FindByARINVNO(CInt(drARCHQD("ARINVNO")))
                drARCheq.BeginEdit()
                drARCheq("PAIDAMT") = CDec(drARCheq("PAIDAMT")) + CDec(drARCHQD("CHEQUEAMT"))
                drARCheq.EndEdit()
            Next

        End If

        CSARChequeDataset.TRN_ARINV.AcceptChanges()
    End Sub


    Private Sub FmARCheque_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        ' Mono: the lines' list would stay on a line the rejected cheque's lines no longer have; it goes to the first.
        TRN_ARCHEQUEDBindingSource.Position = 0
        TRN_ARCHEQUEBindingSource.CancelEdit()
        TRN_ARCHEQUEDBindingSource.CancelEdit()
        ' Rejecting TRN_ARINV as well undoes the PAIDAMT reductions made when editing began.
        ' Because the save accepts that table, only changes made since the last save are undone.
        CSARChequeDataset.TRN_ARCHEQUE.RejectChanges()
        CSARChequeDataset.TRN_ARCHEQUED.RejectChanges()
        CSARChequeDataset.TRN_ARINV.RejectChanges()
    End Sub


    Private Sub FmARCheque_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.AfterNewAndEdit

        ' Editing an existing cheque takes its line amounts out of the invoices' PAIDAMT. While
        ' the edit is open, each invoice then shows what was paid by other cheques, which is what
        ' the save check in BeforesbtnSaveclick relies on. New cheques have no saved lines, so
        ' nothing is subtracted.
        If Not e.IsNew Then
            'update associated detail
            'calculate payamt and update AR
            Dim foundrows As DataRow()
            Dim drARCheq As DataRow
            Dim drARCHQD As DataRow
            Dim INT_1 As Integer
            foundrows = CSARChequeDataset.TRN_ARCHEQUED.Select("ARCHEQUENO='" & _
             CStr(CType(TRN_ARCHEQUEBindingSource.Current(), DataRowView)("ARCHEQUENO")) & "'")
            For INT_1 = 0 To foundrows.Length - 1
                drARCHQD = foundrows(INT_1)
                drARCheq = CSARChequeDataset.TRN_ARINV.FindByARINVNO(CInt(drARCHQD("ARINVNO")))
                drARCheq.BeginEdit()
                drARCheq("PAIDAMT") = CDec(drARCheq("PAIDAMT")) - CDec(drARCHQD("CHEQUEAMT"))
                drARCheq.EndEdit()
            Next
        End If
        ' The invoice list for line entry is limited to the cheque's customer and the rate shown,
        ' inserted as a number, for example (CUSTOMER_CODE='C01') AND (CURR_RATE=1.5).
        TRNARINVBindingSource1.Filter = "(CUSTOMER_CODE='" + CStr(CUSTOMER_CODEComboBox.SelectedValue) + _
            "') AND (CURR_RATE=" + CURR_RATETextBox.Text + ")"

        UpdateDetailGridState()
        ' These columns only show invoice data, so they stay read-only whatever DBControlsEnabled
        ' set.
        DOMESTICAMTDataGridViewTextBoxColumn.ReadOnly = True
        DateComboBoxColumn.ReadOnly = True
        INVAMTComboBoxColumn.ReadOnly = True
        PAIDAMTComboBoxColumn.ReadOnly = True
    End Sub


    Private Sub FmARCheque_AftertsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.AftertsbtnCancelClick
        ' After cancel, and likewise after save below, no new detail rows can be added until
        ' BeforeNewAndEdit allows them again.
        TRN_ARCHEQUEDDataGridView.AllowUserToAddRows = False

    End Sub

    Private Sub btnClearDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearDetail.Click
        ' Removes the current line until none remain. Each removal moves the position, and through
        ' PositionChanged the customer and currency combos are unlocked once the count reaches
        ' zero.
        While TRN_ARCHEQUEDBindingSource.Count > 0
            TRN_ARCHEQUEDBindingSource.RemoveCurrent()
        End While
    End Sub

    Private Sub FmARCheque_AftertsbtnSaveclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.AftertsbtnSaveclick

        TRN_ARCHEQUEDDataGridView.AllowUserToAddRows = False
    End Sub


    Private Sub ARCHEQUE_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ARCHEQUE_CODETextBox.Validating
        ' The code is required, must pass ValidateLength, and must be unique within TRN_ARCHEQUE.
        ' A match carrying the same ARCHEQUENO is the row itself and clears the error.
        e.Cancel = False
        If CheckSkipValidate() Then Exit Sub
        If TRN_ARCHEQUEBindingSource.Count > 0 Then
            If ARCHEQUE_CODETextBox.Text.Length = 0 Then
                SetFormError(ARCHEQUE_CODETextBox, "Cheque No. required !")
                e.Cancel = True
            Else
                e.Cancel = Not ValidateLength(ARCHEQUE_CODETextBox, True)
                If Not e.Cancel Then
                    ' Single quotes are doubled for the filter expression, so a code such as O'K
                    ' is searched as 'O''K'.
                    Dim foundrows As DataRow() = CSARChequeDataset.TRN_ARCHEQUE.Select("ARCHEQUE_CODE='" + ARCHEQUE_CODETextBox.Text.Replace("'", "''") + "'")
                    If foundrows.Length > 0 Then
                        If CInt(foundrows(0)("ARCHEQUENO")) <> CInt(CType(TRN_ARCHEQUEBindingSource.Current(), DataRowView)("ARCHEQUENO")) Then
                            SetFormError(ARCHEQUE_CODETextBox, "Cheque No must be unique !")
                            e.Cancel = True
                        Else
                            SetFormError(ARCHEQUE_CODETextBox, "")
                        End If

                    End If
                End If
            End If
        End If
    End Sub

    Private Sub FmARCheque_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforesbtnSaveclick
        ' The header edit is committed first so that TOTAL_CHEQUE and the lines are read from
        ' settled rows.
        TRN_ARCHEQUEBindingSource.EndEdit()
        e.Cancel = False
        If DBStatus <> FormDBStatus.DB_DELETE Then
            If TRN_ARCHEQUEDBindingSource.Count > 0 Then
                ' With lines present, CHEQUE_AMT is replaced by the row's TOTAL_CHEQUE. A cheque
                ' without lines keeps the amount typed in.
                CType(TRN_ARCHEQUEBindingSource.Current(), DataRowView)("CHEQUE_AMT") = CDec(CType(TRN_ARCHEQUEBindingSource.Current(), DataRowView)("TOTAL_CHEQUE"))
            End If
            If TRN_ARCHEQUEDBindingSource.Count > 0 Then
                Dim foundrows As DataRow()
                Dim drArinv As DataRow
                Dim drARCHQD As DataRow
                Dim INT_1 As Integer
                foundrows = CSARChequeDataset.TRN_ARCHEQUED.Select("ARCHEQUENO='" & _
                 CStr(CType(TRN_ARCHEQUEBindingSource.Current(), DataRowView)("ARCHEQUENO")) & "'")
                For INT_1 = 0 To foundrows.Length - 1
                    drARCHQD = foundrows(INT_1)
                    drArinv = CSARChequeDataset.TRN_ARINV.FindByARINVNO(CInt(drARCHQD("ARINVNO")))
                    ' PAIDAMT plus this line may not exceed DISC_INVAMT. For example, PAIDAMT 400
                    ' plus CHEQUEAMT 700 gives 1100, which is over 1000, so the save is cancelled.
                    ' Each failing invoice gets its own message, and invoices not found are
                    ' skipped.
                    If Not drArinv Is Nothing AndAlso (CDec(drArinv("PAIDAMT")) + CDec(drARCHQD("CHEQUEAMT"))) > CDec(drARCHQD("DISC_INVAMT")) Then
                        MsgBox("Invoice : " + CStr(drArinv("INVOICENO")) + _
                         " pay amount exceeds bill amount, " & _
                         "please enter amount equal or less than bill amount.", MsgBoxStyle.OkOnly)

                        e.Cancel = True
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub FmARCheque_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforeDelete
        ' Before the cheque goes, its line amounts are taken off each invoice's PAIDAMT. The save
        ' handler then skips re-adding them because DBStatus is DB_DELETE.
        If TRN_ARCHEQUEBindingSource.Count > 0 Then
            Dim foundrows As DataRow()
            Dim drArinv As DataRow
            Dim drARCHQD As DataRow
            Dim INT_1 As Integer
            foundrows = CSARChequeDataset.TRN_ARCHEQUED.Select("ARCHEQUENO=" & _
             CStr(CType(TRN_ARCHEQUEBindingSource.Current(), DataRowView)("ARCHEQUENO")))
            For INT_1 = 0 To foundrows.Length - 1
                drARCHQD = foundrows(INT_1)
                drArinv = CSARChequeDataset.TRN_ARINV.FindByARINVNO(CInt(drARCHQD("ARINVNO")))
                drArinv("PAIDAMT") = CDec(drArinv("PAIDAMT")) - CDec(drARCHQD("CHEQUEAMT"))
            Next
        End If

    End Sub
    Private Sub FmARCheque_tsbtnPrintClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnPrintClick
        ' Printing offers a menu at a fixed offset under the navigator rather than printing
        ' directly.
        ContextMenuStrip1.Show(Me.BindingNavigator1, New Point(320, 25))
    End Sub

    Private Sub TRN_ARCHEQUEDDataGridView_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TRN_ARCHEQUEDDataGridView.Enter
        ' Entering the grid commits the header, so lines added next see the cheque's saved
        ' ARCHEQUENO and CURR_RATE.
        TRN_ARCHEQUEBindingSource.EndEdit()
    End Sub

    Private Sub CustomerReceiptListingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerReceiptListingToolStripMenuItem.Click
        ' The listing report gets an empty key, while the receipt below is keyed by the current
        ' cheque's ARCHEQUENO.
        PrintReport("CustomerPayments.rdlc", CSARChequeDataset, "")
    End Sub

    Private Sub CustomerReceiptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerReceiptToolStripMenuItem.Click
        PrintReport("CustomerReceipt.rdlc", CSARChequeDataset, CStr(CType(TRN_ARCHEQUEBindingSource.Current(), DataRowView)("ARCHEQUENO")))
    End Sub


    ''' <summary>
    ''' Picking a customer copies that customer's currency and its current rate into the cheque,
    ''' refreshes the currency combo and rate box, and refilters the invoice list to match.
    ''' </summary>
    Private Sub CUSTOMER_CODEComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CUSTOMER_CODEComboBox.SelectedIndexChanged
        If CheckSkipValidate() Then Exit Sub
        If TRN_ARCHEQUEBindingSource.Count > 0 Then
            Dim drCustomer As DataRow = CSARChequeDataset.MST_CUSTOMER.FindByCUSTOMER_CODE(CType(CUSTOMER_CODEComboBox.SelectedValue, String))
            Dim DRV As DataRowView = TRN_ARCHEQUEBindingSource.Current()
            Dim drCurrency As DataRow = CSARChequeDataset.MST_CURRENCY.FindByCURR_CODE(CStr(drCustomer("CURR_CODE")))
            DRV("CURR_CODE") = drCustomer("CURR_CODE")
            DRV("CURR_RATE") = drCurrency("CURR_RATE")
            CURR_CODEComboBox.SelectedValue = DRV("CURR_CODE")
            CURR_RATETextBox.Text = CStr(CDec(DRV("CURR_RATE")))
            TRNARINVBindingSource1.Filter = "(CUSTOMER_CODE='" + CStr(CUSTOMER_CODEComboBox.SelectedValue) + "') AND (CURR_RATE=" + CStr(drCurrency("CURR_RATE")) + ")"
        End If

        ' Runs even when there is no cheque, so the grid state and dialog filter always follow the
        ' latest selection.
        UpdateDetailGridState()
    End Sub

    ''' <summary>
    ''' Suspended customers are refused. A code with no MST_CUSTOMER row passes without an error
    ''' being set.
    ''' </summary>
    Private Sub CUSTOMER_CODEComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CUSTOMER_CODEComboBox.Validating
        If CheckSkipValidate() Then Exit Sub

        Dim drVendor As DataRow = CSARChequeDataset.MST_CUSTOMER.FindByCUSTOMER_CODE(CType(CUSTOMER_CODEComboBox.SelectedValue, String))
        If Not drVendor Is Nothing Then
            If CBool(drVendor("IS_SUSPEND")) Then
                SetFormError(CUSTOMER_CODEComboBox, "Customer suspended !")
                e.Cancel = True
            Else
                SetFormError(CUSTOMER_CODEComboBox, "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Changing the currency takes its rate from MST_CURRENCY and refilters the invoices, keeping
    ''' the customer filter unchanged.
    ''' </summary>
    Private Sub CURR_CODEComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CURR_CODEComboBox.SelectedIndexChanged
        If CheckSkipValidate() Then Exit Sub
        Dim DRV As DataRowView = CType(TRN_ARCHEQUEBindingSource.Current(), DataRowView)
        If Not DRV Is Nothing Then
            Dim drCurrency As DataRow = CSARChequeDataset.MST_CURRENCY.FindByCURR_CODE(CStr(CURR_CODEComboBox.SelectedValue))
            DRV("CURR_RATE") = drCurrency("CURR_RATE")
            CURR_RATETextBox.Text = CStr(drCurrency("CURR_RATE"))
            TRNARINVBindingSource1.Filter = "(CUSTOMER_CODE='" + CStr(CUSTOMER_CODEComboBox.SelectedValue) + "') AND (CURR_RATE=" + CStr(drCurrency("CURR_RATE")) + ")"
        End If
        UpdateDetailGridState()
    End Sub

    Private Sub UpdateDetailGridState()
        ' The grid is disabled only when there are no invoices to pick and no lines. For example,
        ' with 0 invoices and 2 lines it stays enabled, so the existing lines can still be seen
        ' and edited.
        TRN_ARCHEQUEDDataGridView.Enabled = Not (TRNARINVBindingSource1.Count <= 0 And TRN_ARCHEQUEDBindingSource.Count = 0)
        SetupInvoiceDlg()
    End Sub

    ''' <summary>
    ''' Reuses a single dialog and points it at the current dataset on every call.
    ''' </summary>
    Private Sub SetupInvoiceDlg()
        If MyDlg Is Nothing Then
            MyDlg = New FmSelARInvDlg
        End If
        MyDlg.Dataset = CSARChequeDataset
        Dim drv As DataRowView = CType(TRN_ARCHEQUEBindingSource.Current(), DataRowView)
        If Not drv Is Nothing Then
            ' Unlike the grid's invoice list, the dialog also drops fully paid invoices through
            ' PAIDAMT < INVAMT.
            MyDlg.TRN_ARINVBindingSource.Filter = "(CUSTOMER_CODE='" + CStr(CUSTOMER_CODEComboBox.SelectedValue) + _
                    "') AND (CURR_RATE=" + CStr(drv("CURR_RATE")) + ") AND (PAIDAMT < INVAMT )"
        End If
    End Sub
    ''' <summary>
    ''' These three key handlers have no Handles clause. They are attached to the grid's combo
    ''' editor in EditingControlShowing. Marking Space as an input key lets it reach KeyDown.
    ''' </summary>
    Private Sub TRN_ARCHEQUEDDataGridView_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        If e.KeyCode = Keys.Space Then
            e.IsInputKey = True
        End If
    End Sub

    Private Sub TRN_ARCHEQUEDDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Swallows the Space character so it does not also change the combo's text.
        If e.KeyChar = " "c Then
            e.Handled = True
        End If
    End Sub

    Private Sub TRN_ARCHEQUEDDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Only Space in the invoice column opens the picker.
        If TRN_ARCHEQUEDDataGridView.SelectedCells.Count > 0 AndAlso _
        TRN_ARCHEQUEDDataGridView.Columns(TRN_ARCHEQUEDDataGridView.SelectedCells(0).ColumnIndex).DataPropertyName = "ARINVNO" Then
            If e.KeyCode = Keys.Space Then
                Dim dvDetail As DataRowView = CType(TRN_ARCHEQUEDBindingSource.Current(), DataRowView)
                If MyDlg.ShowDialog() = DialogResult.OK Then
                    ' Looks for another line on this cheque already holding the picked invoice;
                    ' the current line is excluded by its own ARCHEQUEDNO.
                    Dim FoundRows() As DataRow = CSARChequeDataset.TRN_ARCHEQUED.Select(String.Format( _
                                                    "(ARCHEQUEDNO<>{0:D}) AND (ARCHEQUENO={1:D}) AND (ARINVNO={2:D})", _
                                                    CInt(dvDetail("ARCHEQUEDNO")), CInt(dvDetail("ARCHEQUENO")), MyDlg.ARINVNO))
                    If FoundRows.Length = 0 Then
                        dvDetail("ARINVNO") = MyDlg.ARINVNO
                        ' The invoice change is committed before a fresh edit reads DISC_INVAMT,
                        ' so the amount is worked out against the picked invoice: DISC_INVAMT
                        ' minus the dialog's PayAmt.
                        dvDetail.EndEdit()
                        dvDetail.BeginEdit()
                        dvDetail("CHEQUEAMT") = CDec(dvDetail("DISC_INVAMT")) - MyDlg.PayAmt
                        dvDetail.EndEdit()
                        INVOICENOComboboxColumn.ReadOnly = True
                        INVOICENOComboboxColumn.ReadOnly = False
                        ' Mono's grid stays in the edit, its combo on the invoice it showed; it is put on the picked one.
                        If TypeOf TRN_ARCHEQUEDDataGridView.EditingControl Is ComboBox Then CType(TRN_ARCHEQUEDDataGridView.EditingControl, ComboBox).SelectedValue = MyDlg.ARINVNO

                    Else
                        Dim drArInv As DataRow = CSARChequeDataset.TRN_ARINV.FindByARINVNO(MyDlg.ARINVNO)
                        If Not drArInv Is Nothing Then
                            MsgBox(String.Format("Invoice {0:D} already exists, please select another invoice !", CStr(drArInv("INVOICENO"))), MsgBoxStyle.OkOnly)
                        End If
                    End If
                End If
                ' The key is suppressed whether the dialog was confirmed or not, so Space never
                ' reaches the combo.
                e.SuppressKeyPress = True
                e.Handled = True
            End If
        End If

    End Sub

    Private Sub TRN_ARCHEQUEDDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles TRN_ARCHEQUEDDataGridView.EditingControlShowing
        ' Only the description column edits in a multi-line text box.
        If TypeOf (e.Control) Is TextBox Then
            If TRN_ARCHEQUEDDataGridView.Columns(TRN_ARCHEQUEDDataGridView.CurrentCell.ColumnIndex).Name = "INVDESCComboBoxColumn" Then
                CType(e.Control, TextBox).Multiline = True
                CType(e.Control, TextBox).WordWrap = True


            Else
                CType(e.Control, TextBox).Multiline = False
                CType(e.Control, TextBox).WordWrap = True
            End If
        ElseIf TypeOf (e.Control) Is ComboBox Then
            Dim cboParent As ComboBox = CType(e.Control, ComboBox)
            ' The grid reuses its editing control, so the handlers are removed before being added.
            ' Otherwise each time the editor is shown would add another copy, and one Space would
            ' open the dialog several times.
            RemoveHandler cboParent.PreviewKeyDown, AddressOf TRN_ARCHEQUEDDataGridView_PreviewKeyDown
            RemoveHandler cboParent.KeyDown, AddressOf TRN_ARCHEQUEDDataGridView_KeyDown
            RemoveHandler cboParent.KeyPress, AddressOf TRN_ARCHEQUEDDataGridView_KeyPress
            AddHandler cboParent.PreviewKeyDown, AddressOf TRN_ARCHEQUEDDataGridView_PreviewKeyDown
            AddHandler cboParent.KeyDown, AddressOf TRN_ARCHEQUEDDataGridView_KeyDown
            AddHandler cboParent.KeyPress, AddressOf TRN_ARCHEQUEDDataGridView_KeyPress
        End If
    End Sub

    Private Sub TRN_ARCHEQUEDBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TRN_ARCHEQUEDBindingSource.PositionChanged
        UpdateCustomerState()

    End Sub
    ''' <summary>
    ''' While the cheque has lines, customer and currency are locked, because each line's invoice
    ''' was chosen under that customer and rate filter.
    ''' </summary>
    Private Sub UpdateCustomerState()

        If CheckSkipValidate() Then Exit Sub

            If TRN_ARCHEQUEDBindingSource.Count > 0 Then
                CUSTOMER_CODEComboBox.Enabled = False
                CURR_CODEComboBox.Enabled = False
            Else
                CUSTOMER_CODEComboBox.Enabled = True
                CURR_CODEComboBox.Enabled = True
            End If

    End Sub
    Private Sub TRN_ARCHEQUEDDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TRN_ARCHEQUEDDataGridView.CellValidating
        If CheckSkipValidate() Then Exit Sub
        ' Mono's grid keeps the focus while its combo cell is edited; .NET Framework's gives it to the editor.
        If TypeOf TRN_ARCHEQUEDDataGridView.EditingControl Is ComboBox Then TRN_ARCHEQUEDDataGridView.EditingControl.Focus()
        ' Only the invoice column is checked, and only while the grid or its combo editor has
        ' focus, so leaving the grid for another control does not raise these messages.
        If TRN_ARCHEQUEDDataGridView.Columns(e.ColumnIndex).DataPropertyName = "ARINVNO" AndAlso (ActiveControl Is sender Or TypeOf (ActiveControl) Is DataGridViewComboBoxEditingControl) Then
            Dim FoundRows() As DataRow
            Dim DrV2 As DataRowView = CType(TRN_ARCHEQUEDBindingSource.Current(), DataRowView)
            ' When the combo editor is active, its SelectedValue is the pending invoice; otherwise
            ' the cell's committed value is checked.
            If TypeOf (ActiveControl) Is DataGridViewComboBoxEditingControl Then
                FoundRows = CSARChequeDataset.TRN_ARCHEQUED.Select(String.Format( _
                    "(ARCHEQUEDNO<>{0:D}) AND (ARCHEQUENO={1:D}) AND (ARINVNO={2:D})", _
                    CInt(DrV2("ARCHEQUEDNO")), CInt(DrV2("ARCHEQUENO")), CInt(CType(ActiveControl, DataGridViewComboBoxEditingControl).SelectedValue)))
            Else
                FoundRows = CSARChequeDataset.TRN_ARCHEQUED.Select(String.Format( _
                    "(ARCHEQUEDNO<>{0:D}) AND (ARCHEQUENO={1:D}) AND (ARINVNO={2:D})", _
                    CInt(DrV2("ARCHEQUEDNO")), CInt(DrV2("ARCHEQUENO")), _
                    CInt(TRN_ARCHEQUEDDataGridView.CurrentRow.Cells(e.ColumnIndex).Value)))

            End If

            ' A duplicate invoice on the same cheque keeps the cell in edit until another invoice
            ' is chosen.
            If FoundRows.Length > 0 Then
                If TypeOf (ActiveControl) Is DataGridViewComboBoxEditingControl Then
                    Dim drArInv As DataRow = CSARChequeDataset.TRN_ARINV.FindByARINVNO(CInt(CType(ActiveControl, DataGridViewComboBoxEditingControl).SelectedValue))
                    If Not drArInv Is Nothing Then
                        MsgBox(String.Format("Invoice {0:D} already exists, please select another invoice !", CStr(drArInv("INVOICENO"))), MsgBoxStyle.OkOnly)
                    End If
                    e.Cancel = True
                Else
                    Dim drArInv As DataRow = CSARChequeDataset.TRN_ARINV.FindByARINVNO(CInt(TRN_ARCHEQUEDDataGridView.CurrentRow.Cells(e.ColumnIndex).Value))
                    If Not drArInv Is Nothing Then
                        MsgBox(String.Format("Invoice {0:D} already exists, please select another invoice !", CStr(drArInv("INVOICENO"))), MsgBoxStyle.OkOnly)
                    End If
                    e.Cancel = True
                End If

            End If
            If Not e.Cancel Then
                If TypeOf (ActiveControl) Is DataGridViewComboBoxEditingControl Then
                    ' Find returns -1 when the invoice is not in the customer-and-rate filtered
                    ' list, so an invoice from another customer or rate is refused.
                    If TRNARINVBindingSource1.Find("ARINVNO", CType(ActiveControl, DataGridViewComboBoxEditingControl).SelectedValue) = -1 Then
                        MsgBox(String.Format("Invoice {0:D} does not belong to current vendor !", CType(ActiveControl, DataGridViewComboBoxEditingControl).Text), MsgBoxStyle.OkOnly)
                        e.Cancel = True
                    End If
                Else
                    If TRNARINVBindingSource1.Find("ARINVNO", CInt(TRN_ARCHEQUEDDataGridView.CurrentRow.Cells(e.ColumnIndex).Value)) = -1 Then
                        MsgBox(String.Format("Invoice {0:D} does not belong to current vendor !", CStr(TRN_ARCHEQUEDDataGridView.CurrentRow.Cells(e.ColumnIndex).FormattedValue)), MsgBoxStyle.OkOnly)
                        e.Cancel = True
                    End If
                End If
            End If
        End If
    End Sub
End Class
