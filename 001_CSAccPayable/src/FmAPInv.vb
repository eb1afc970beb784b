' Maintains accounts-payable invoices and their account-distribution lines on a data-bound form
' derived from ZalnoTia.StdDBTranForm. Setting SystemManager loads the dataset for the system date
' range and points every binding source at it, with the detail source taking the header source as
' its data source. New header and detail rows are built in the AddingNew handlers, with keys from
' SystemManager.GetKey and defaults taken from the current vendor, account and invoice. Base-class
' events gate new, edit, delete and save, and the Before/After event pairs raise and clear
' SkipValidateDiscDate so date handlers leave stored dates alone while those base steps run.
Imports System.ComponentModel

Public Class FmAPInv
    Inherits ZalnoTia.StdDBTranForm
    ''' <summary>
    ''' While True, the invoice-date Validated handler and the vendor SelectedIndexChanged handler
    ''' do not recompute discount date, due date or discount rate. It is set in each Before handler
    ''' and cleared in the matching After handler around validate-save and control-enable-save.
    ''' </summary>
    Private SkipValidateDiscDate As Boolean = False
    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            ' Refreshes the key from the current header row on every read, so a current invoice
            ' row must exist when KeyInfo is requested.
            m_KeyInfo.KeyNo = CType(TRN_APINVBindingSource.Current, DataRowView)("APINVNO")
            m_KeyInfo.KeyCode = CType(TRN_APINVBindingSource.Current, DataRowView)("INVOICENO")
            Return MyBase.KeyInfo
        End Get
        Set(ByVal Value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = Value
        End Set
    End Property
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        ' When editing is switched off, the grid also stops offering its blank new-row line, so no
        ' detail rows can be started.
        TRN_APINVDDataGridView.ReadOnly = Not InValue
        TRN_APINVDDataGridView.AllowUserToAddRows = InValue
        INVOICENOTextBox.Enabled = InValue
        PONOTextBox.Enabled = InValue
        VENDOR_CODEComboBox.Enabled = InValue
        INVDATEDateTimePicker.Enabled = InValue
        DUEDATEDateTimePicker.Enabled = InValue
        INVDESCTextBox.Enabled = InValue
        DISCDATEDateTimePicker.Enabled = InValue
        DISCRATETextBox.Enabled = InValue
        ACC_PERIODNumericUpDown.Enabled = InValue
        CURR_CODEComboBox.Enabled = InValue
        TOTAL_AMTTextBox.Enabled = InValue
        ' The domestic amount column stays read-only for both values of InValue.
        DOMESTICAMTDataGridViewTextBoxColumn.ReadOnly = True
    End Sub

    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As ZalnoTia.IZalnoTia)
            Dim ErrExp As System.Exception
            MyBase.SystemManager = value
            Try
                ' Invoices for the SystemInfo start-to-end date range are loaded first, because
                ' the dataset fetched on the next line is what every binding source is pointed at.
                SystemManager.LoadCSAPInvDataset(SystemInfo.StartDate, SystemInfo.EndDate)

                CSAccPayableDataset = SystemManager.GetCSAccPayableDataset
                Me.Dataset = CSAccPayableDataset
                TRN_APINVBindingSource.DataSource = CSAccPayableDataset
                ' The detail source is bound to the header source, not to the dataset, so the grid
                ' is fed through whatever invoice row the header source is on.
                TRN_APINVDBindingSource.DataSource = TRN_APINVBindingSource
                MSTCURRENCYBindingSource.DataSource = CSAccPayableDataset
                MSTVENDORBindingSource.DataSource = CSAccPayableDataset
                MSTACCOUNTBindingSource.DataSource = CSAccPayableDataset
            Catch ErrExp
                ' A socket failure only shows a message and leaves the setter, so the binding
                ' sources stay unbound; any other exception is passed on to the caller.
                If TypeOf (ErrExp) Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Exit Property
                Else
                    Throw ErrExp
                End If
            End Try
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            ' Focus starts on the invoice number while it is editable, otherwise on the PO number.
            If INVOICENOTextBox.Enabled Then
                Return INVOICENOTextBox
            Else
                Return PONOTextBox
            End If
        End Get
    End Property

    Private Sub FmAPInv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BindDataSource(TRN_APINVBindingSource)
    End Sub

    Private Sub CURR_CODEComboBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles CURR_CODEComboBox.Validated
        ' Copies CURR_RATE from whichever row is current in the currency binding source into the
        ' current invoice, and does nothing when no invoice is current.
        Dim CurrentCodeView As DataRowView = TRN_APINVBindingSource.Current
        If Not CurrentCodeView Is Nothing Then
            Dim CurrencyView As DataRowView = MSTCURRENCYBindingSource.Current
            CurrentCodeView.BeginEdit()
            CurrentCodeView("CURR_RATE") = CurrencyView("CURR_RATE")
            CurrentCodeView.EndEdit()
        End If
    End Sub

    Private Sub TRN_APINVDDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TRN_APINVDDataGridView.DataError
        HandleGridError(sender, e)
    End Sub


    Private Sub TRN_APINVDDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles TRN_APINVDDataGridView.EditingControlShowing
        ' The grid reuses one editing TextBox, so the key handlers are removed before being added
        ' again; without the removal every cell edit would add another subscription and the lookup
        ' dialog could open more than once per key.
        ForceUpperGridColumnTextbox(sender, e, "ACCCODEDataGridViewTextBoxColumn")
        Dim EditingTextBox As TextBox
        If TypeOf e.Control Is TextBox Then
            EditingTextBox = e.Control
            RemoveHandler EditingTextBox.PreviewKeyDown, AddressOf TRN_APINVDDATAGRIDVIEW_PreviewKeyDown
            RemoveHandler EditingTextBox.KeyDown, AddressOf TRN_APINVDDATAGRIDVIEW_KeyDown
            RemoveHandler EditingTextBox.KeyPress, AddressOf TRN_APINVDDATAGRIDVIEW_KeyPress
            AddHandler EditingTextBox.PreviewKeyDown, AddressOf TRN_APINVDDATAGRIDVIEW_PreviewKeyDown
            AddHandler EditingTextBox.KeyDown, AddressOf TRN_APINVDDATAGRIDVIEW_KeyDown
            AddHandler EditingTextBox.KeyPress, AddressOf TRN_APINVDDATAGRIDVIEW_KeyPress
        End If
    End Sub

    Private Sub TRN_APINVDDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TRN_APINVDDataGridView.CellContentClick
        Dim Col As DataGridViewColumn = TRN_APINVDDataGridView.Columns(e.ColumnIndex)
        ' Clicking the button column opens the account master form; other content clicks are
        ' ignored.
        If Col.Name = "AccButtonColumn" Then
            CallForm("IxveRio.FmAccount", "MST_ACCOUNT", "", "")
        End If
    End Sub

    Private Sub btnVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVendor.Click
        CallForm("CSAccPayable.FmVendor", "MST_VENDOR", "", "")
        Me.VENDOR_CODEComboBox.BindingContext = Me.VENDOR_CODEComboBox.BindingContext
    End Sub

    Private Sub btnCurrency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurrency.Click
        CallForm("IxveRio.FmCurrency", "MST_CURRENCY", "", "")
        Me.CURR_CODEComboBox.BindingContext = Me.CURR_CODEComboBox.BindingContext
    End Sub

 
    Private Sub TRN_APINVBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_APINVBindingSource.AddingNew
        Dim CurrencyRow As DataRow
        Dim APInvRow As ZalnoTia.CSAccPayableDataset.TRN_APINVRow
        Dim VendorView As DataRowView
        ' Pending header edits are committed before the new invoice is built from the row that is
        ' current in the vendor binding source.
        TRN_APINVBindingSource.EndEdit()
        VendorView = MSTVENDORBindingSource.Current

        ' The vendor's currency must exist in MST_CURRENCY; BeforeNewAndEdit only checks that the
        ' tables are not empty, so a currency code with no matching row leaves CurrencyRow as
        ' Nothing.
        CurrencyRow = CSAccPayableDataset.MST_CURRENCY.FindByCURR_CODE(CStr(VendorView("CURR_CODE")))
        APInvRow = CSAccPayableDataset.TRN_APINV.NewTRN_APINVRow
        APInvRow("APINVNO") = SystemManager.GetKey("APINVNO")
        APInvRow("INVOICENO") = ""
        APInvRow("VENDOR_CODE") = VendorView("VENDOR_CODE")
        APInvRow("CURR_CODE") = VendorView("CURR_CODE")
        APInvRow("CURR_RATE") = CurrencyRow("CURR_RATE")
        APInvRow("INVDATE") = SystemInfo.BusinessDate
        APInvRow("ACC_YEAR") = SystemInfo.BusinessPeriod.AccYear
        APInvRow("ACC_PERIOD") = SystemInfo.BusinessPeriod.AccPeriod
        ' Dates are offsets from the business date, for example a business date of 10 Jan with
        ' DISCDAY 10 and DUEDAY 30 gives a discount date of 20 Jan and a due date of 9 Feb.
        APInvRow("DISCDATE") = SystemInfo.BusinessDate.AddDays(CInt(VendorView("DISCDAY")))
        APInvRow("DUEDATE") = SystemInfo.BusinessDate.AddDays(CInt(VendorView("DUEDAY")))
        APInvRow("DISCRATE") = CDec(VendorView("DISCPTG"))
        APInvRow("PAIDAMT") = 0
        ' The row is added to the table here and handed back through e.NewObject, and the position
        ' is set past the end so the binding source lands on the last row.
        CSAccPayableDataset.TRN_APINV.AddTRN_APINVRow(APInvRow)
        e.NewObject = APInvRow
        TRN_APINVBindingSource.Position = TRN_APINVBindingSource.Count
    End Sub

    Private Sub FmAPInv_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.BeforeNewAndEdit
        ' For a new invoice each empty master table adds its own message, so several messages can
        ' appear before the cancel takes effect.
        e.Cancel = False
        If e.IsNew Then
            If CSAccPayableDataset.MST_COMPANY.Count = 0 Then
                MsgBox("Please create company information first !")
                e.Cancel = True
            End If
            If CSAccPayableDataset.MST_VENDOR.Count = 0 Then
                MsgBox("No Vendor exists !")
                e.Cancel = True
            End If
            If CSAccPayableDataset.MST_CURRENCY.Count = 0 Then
                MsgBox("No Currency exists !")
                e.Cancel = True
            End If
            If CSAccPayableDataset.MST_ACCOUNT.Count = 0 Then
                MsgBox("No Account exists !")
                e.Cancel = True
            End If
        Else
            ' Only invoices in the current business accounting year can be edited; any other year
            ' is treated as closed.
            If SystemInfo.BusinessPeriod.AccYear <> Convert.ToInt32(ACC_YEARNumericUpDown.Value) Then
                MsgBox("Cannot edit closed transactions !")
                e.Cancel = True
            Else
                ' The non-zero Count converts to True, so the payment check runs only when there
                ' is a current invoice.
                If TRN_APINVBindingSource.Count Then
                    If SystemManager.CheckAPPaymentExists(CType(TRN_APINVBindingSource.Current, DataRowView)("APINVNO")) Then
                        MsgBox("Cannot edit invoice already paid !")
                        e.Cancel = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub TRN_APINVDBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_APINVDBindingSource.AddingNew
        Dim APInvDRow As ZalnoTia.CSAccPayableDataset.TRN_APINVDRow
        Dim CurrView As DataRowView
        ' The header edit is committed first so the invoice amounts read below are current.
        TRN_APINVBindingSource.EndEdit()
        APInvDRow = CSAccPayableDataset.TRN_APINVD.NewTRN_APINVDRow
        APInvDRow("APINVDNO") = SystemManager.GetKey("APINVDNO")
        APInvDRow("APINVNO") = CType(TRN_APINVBindingSource.Current, DataRowView)("APINVNO")
        ' The new line starts with whatever account is current in the account binding source.
        APInvDRow("ACC_CODE") = CType(MSTACCOUNTBindingSource.Current, DataRowView)("ACC_CODE")
        CurrView = TRN_APINVBindingSource.Current
        ' The line takes the amount still unallocated, for example INVAMT 1000 with TOTAL_AMT 600
        ' gives 400; when TOTAL_AMT is null the whole invoice amount is used.
        If IsDBNull(CurrView("TOTAL_AMT")) Then
            APInvDRow("ACC_AMT") = CDec(CurrView("INVAMT"))
        Else
            APInvDRow("ACC_AMT") = CDec(CurrView("INVAMT")) - CDec(CurrView("TOTAL_AMT"))
        End If

        CSAccPayableDataset.TRN_APINVD.AddTRN_APINVDRow(APInvDRow)
        e.NewObject = APInvDRow
        TRN_APINVDBindingSource.Position = TRN_APINVDBindingSource.Count
        ' Sends Home to the grid so the caret starts at the first cell of the new line.
        SendKeys.Send("{HOME}")
    End Sub

    Private Sub INVOICENOTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles INVOICENOTextBox.Validating
        If CheckSkipValidate() Then Exit Sub
        ' The uniqueness check only runs after ValidateLength accepts the text, and the current
        ' row's APINVNO is passed along with the invoice number.
        e.Cancel = Not ValidateLength(INVOICENOTextBox, True)
        If Not e.Cancel Then
            Dim APInvView As DataRowView = TRN_APINVBindingSource.Current
            e.Cancel = SystemManager.CheckAPInvExists(INVOICENOTextBox.Text, APInvView("APINVNO"))
            If e.Cancel Then
                SetFormError(INVOICENOTextBox, "Invoice No must be unique !")
            Else
                SetFormError(INVOICENOTextBox, "")
            End If
        End If
    End Sub

    Private Sub FmAPInv_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnSaveClick
        ' Both sources are committed before saving so pending cell and field edits reach the
        ' dataset.
        TRN_APINVBindingSource.EndEdit()
        TRN_APINVDBindingSource.EndEdit()

        SystemManager.SaveCSAPInvDataset(CSAccPayableDataset)
        ' AcceptChanges runs only after SaveCSAPInvDataset returns; if that call throws, the rows
        ' keep their pending changes.
        CSAccPayableDataset.TRN_APINV.AcceptChanges()
        CSAccPayableDataset.TRN_APINVD.AcceptChanges()
    End Sub

    Private Sub FmAPInv_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnCancelClick
        ' Edits are cancelled on both sources, then the detail table is rolled back before the
        ' header table.
        TRN_APINVBindingSource.CancelEdit()
        TRN_APINVDBindingSource.CancelEdit()
        CSAccPayableDataset.TRN_APINVD.RejectChanges()
        CSAccPayableDataset.TRN_APINV.RejectChanges()
    End Sub

    Private Sub FmAPInv_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforesbtnSaveclick
        ' With no invoices nothing is checked and the save goes ahead.
        If TRN_APINVBindingSource.Count > 0 Then
            TRN_APINVBindingSource.EndEdit()
            TRN_APINVDBindingSource.EndEdit()
            ' A null TOTAL_AMT also counts as not tallying; for example INVAMT 1000 with TOTAL_AMT
            ' 990 cancels the save, while 1000 against 1000 lets it through.
            If Not IsDBNull(CType(TRN_APINVBindingSource.Current, DataRowView)("TOTAL_AMT")) Then
                If CDec(CType(TRN_APINVBindingSource.Current, DataRowView)("INVAMT")) <> CDec(CType(TRN_APINVBindingSource.Current, DataRowView)("TOTAL_AMT")) Then
                    MsgBox("Total Amount is not tally !")
                    e.Cancel = True
                Else
                    e.Cancel = False
                End If
            Else
                MsgBox("Total Amount is not tally !")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub TRN_APINVDDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TRN_APINVDDataGridView.CellValidating
        Dim AccountRow As DataRow = Nothing
        ' Only columns 1 and 3 are checked, so these indexes must match the grid's column order;
        ' every other column passes unchecked.
        Select Case e.ColumnIndex
            Case 1, 3 ' Acc# column or ComboBox Account column
                If e.ColumnIndex = 1 Then
                    ' Column 1 is looked up by account code through the primary key.
                    AccountRow = CSAccPayableDataset.MST_ACCOUNT.FindByACC_CODE(e.FormattedValue.ToString)
                Else
                    Dim AccName As String = e.FormattedValue.ToString
                    ' Single quotes are doubled for the DataTable.Select expression, so a name
                    ' like Owner's Equity is searched as 'Owner''s Equity', and the first match is
                    ' used.
                    AccName = AccName.Replace("'", "''")
                    Dim Rows() As DataRow = CSAccPayableDataset.MST_ACCOUNT.Select("ACC_NAME='" + AccName + "'")
                    If Rows.Length > 0 Then
                        AccountRow = Rows(0)
                    End If
                End If
                If Not (AccountRow Is Nothing) Then
                    ' IS_ACTIVE is converted to Boolean, so a false value blocks the cell even
                    ' though the account exists.
                    If Not AccountRow("IS_ACTIVE") Then
                        MsgBox("Account is not active !")
                        e.Cancel = True
                    End If
                Else
                    MsgBox("Incorrect Acc# !")
                    e.Cancel = True
                End If
        End Select
    End Sub

    Private Sub FmAPInv_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforeDelete
        ' The current row is committed before the paid-invoice check, and the delete goes ahead
        ' when there are no rows.
        TRN_APINVBindingSource.EndEdit()
        e.Cancel = False
        If TRN_APINVBindingSource.Count Then
            If SystemManager.CheckAPPaymentExists(CType(TRN_APINVBindingSource.Current, DataRowView)("APINVNO")) Then
                MsgBox("Cannot delete invoice already paid !")
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub FmAPInv_BeforeValidateSave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.BeforeValidateSave
        ' Stops stored dates being recalculated while the base class validates before saving.
        SkipValidateDiscDate = True
    End Sub

    Private Sub FmAPInv_AfterValidateSave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AfterValidateSave
        ' Restores recalculation once validation for save is done.
        SkipValidateDiscDate = False
    End Sub
#Region "Print Report"
    Private Sub FmAPInv_tsbtnPrintClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnPrintClick
        PrintReport("VendorInvoices.rdlc", CSAccPayableDataset, "")
    End Sub
#End Region

    Private Sub INVDATEDateTimePicker_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles INVDATEDateTimePicker.Validated
        ' Recomputes discount and due dates from the new invoice date using the row that is
        ' current in the vendor binding source, not the vendor picked in the combo.
        If Not SkipValidateDiscDate Then
            Dim VendorView As DataRowView = MSTVENDORBindingSource.Current
            DISCDATEDateTimePicker.Value = INVDATEDateTimePicker.Value.AddDays(CInt(VendorView("DISCDAY")))
            DUEDATEDateTimePicker.Value = INVDATEDateTimePicker.Value.AddDays(CInt(VendorView("DUEDAY")))
        End If
    End Sub

    Private Sub FmAPInv_BeforeCtrlEnableSave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.BeforeCtrlEnableSave
        ' Stops date recalculation while the base class switches the controls back for saving.
        SkipValidateDiscDate = True
    End Sub

    Private Sub FmAPInv_AfterCtrlEnableSave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AfterCtrlEnableSave
        ' Restores date recalculation after the controls have been switched back.
        SkipValidateDiscDate = False
    End Sub

    Private Sub PONOTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PONOTextBox.Validating
        e.Cancel = Not ValidateLength(PONOTextBox, False)
    End Sub

    Private Sub DISCRATETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DISCRATETextBox.Validating
        e.Cancel = Not ValidateLength(DISCRATETextBox, False)
    End Sub

    Private Sub TOTAL_AMTTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TOTAL_AMTTextBox.Validating
        e.Cancel = Not ValidateLength(TOTAL_AMTTextBox, True)
    End Sub

    Private Sub INVDESCTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles INVDESCTextBox.Validating
        e.Cancel = Not ValidateLength(INVDESCTextBox, False)
    End Sub

    Private Sub VENDOR_CODEComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VENDOR_CODEComboBox.SelectedIndexChanged
        ' The vendor is found by the combo's selected value; if it is not in MST_VENDOR both the
        ' date and currency updates are skipped.
        If CheckSkipValidate() Then Exit Sub
        Dim VendorRow As DataRow
        VendorRow = CSAccPayableDataset.MST_VENDOR.FindByVENDOR_CODE(CStr(Me.VENDOR_CODEComboBox.SelectedValue))
        If Not SkipValidateDiscDate Then
            If Not VendorRow Is Nothing Then
                Me.DISCDATEDateTimePicker.Value = Me.INVDATEDateTimePicker.Value.AddDays(CInt(VendorRow("DISCDAY")))
                Me.DUEDATEDateTimePicker.Value = Me.INVDATEDateTimePicker.Value.AddDays(CInt(VendorRow("DUEDAY")))
                ' The vendor's discount percentage is written as text with two decimals, for
                ' example 2.5 becomes 2.50.
                Me.DISCRATETextBox.Text = Format(CDec(VendorRow("DISCPTG")), "N2")
            End If
        End If

        Dim CurrencyRow As DataRow
        Dim APInvView As DataRowView
        ' The currency update runs even while SkipValidateDiscDate is set, so changing vendor
        ' always resets the currency code, the invoice's CURR_RATE and the rate label.
        If Not VendorRow Is Nothing Then
            CurrencyRow = CSAccPayableDataset.MST_CURRENCY.FindByCURR_CODE(CStr(VendorRow("CURR_CODE")))
            If Not CurrencyRow Is Nothing Then
                CURR_CODEComboBox.SelectedValue = CStr(CurrencyRow("CURR_CODE"))
                APInvView = TRN_APINVBindingSource.Current
                APInvView("CURR_RATE") = CDec(CurrencyRow("CURR_RATE"))
                CURR_RATELabel1.Text = CurrencyRow("CURR_RATE")
            End If
        End If
    End Sub

    Private Sub TRN_APINVDDATAGRIDVIEW_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        ' Marking Space as an input key lets it reach the KeyDown handler instead of being taken
        ' by the grid.
        If e.KeyCode = Keys.Space Then
            e.IsInputKey = True
        End If
    End Sub

    Private Sub TRN_APINVDDATAGRIDVIEW_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If TRN_APINVDDataGridView.SelectedCells.Count > 0 Then
            ' Only the first selected cell is checked, and only a column bound to ACC_CODE opens
            ' the lookup.
            If TRN_APINVDDataGridView.Columns(TRN_APINVDDataGridView.SelectedCells(0).ColumnIndex).DataPropertyName = "ACC_CODE" Then
                If e.KeyCode = Keys.Space Then
                    Dim EditingTextBox As TextBox = CType(sender, TextBox)
                    Dim DlgForm As New FmAccountDlg
                    ' The dialog gets merged copies of the account types and accounts, filtered to
                    ' active accounts, and its search starts from the text already typed in the
                    ' cell.
                    DlgForm.AlviNorDataset.SYS_ACCTYPE.Merge(CSAccPayableDataset.SYS_ACCTYPE)
                    DlgForm.AlviNorDataset.MST_ACCOUNT.Merge(CSAccPayableDataset.MST_ACCOUNT)
                    DlgForm.SYSACCTYPEBindingSource.DataSource = DlgForm.AlviNorDataset
                    DlgForm.MST_ACCOUNTBindingSource.DataSource = DlgForm.AlviNorDataset
                    DlgForm.MST_ACCOUNTBindingSource.Filter = "IS_ACTIVE=1"
                    DlgForm.SearchText(EditingTextBox.Text)
                    If DlgForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        If DlgForm.ACC_CODE <> "" Then
                            Dim AccView As DataRowView = TRN_APINVDBindingSource.Current
                            ' Pending edits are ended before the code is written, then the row,
                            ' the editing TextBox and the grid are all committed so the grid shows
                            ' the chosen code.
                            AccView.EndEdit()
                            AccView.BeginEdit()
                            AccView("ACC_CODE") = DlgForm.ACC_CODE
                            EditingTextBox.Text = DlgForm.ACC_CODE
                            AccView.EndEdit()
                            TRN_APINVDDataGridView.EndEdit()
                            ' Keeps the account binding source on the chosen account, which the
                            ' next new detail line uses as its default account.
                            MSTACCOUNTBindingSource.Position = MSTACCOUNTBindingSource.Find("ACC_CODE", DlgForm.ACC_CODE)
                        End If
                        ' The key is swallowed only when the dialog returns OK; otherwise the
                        ' space still goes on to KeyPress.
                        e.SuppressKeyPress = True
                        e.Handled = True
                    End If
                    DlgForm.Dispose()
                End If
            End If
        End If
    End Sub

    Private Sub TRN_APINVDDATAGRIDVIEW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Swallows every space typed in the grid's editing TextBox, in any column, so the space
        ' that opens the lookup never enters the cell text.
        If e.KeyChar = Chr(32) Then
            e.Handled = True
        End If
    End Sub
End Class
