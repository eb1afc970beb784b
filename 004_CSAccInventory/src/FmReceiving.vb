' Edits receiving transactions as a header table of receipts (TRN_RC) and a detail table of
' received item lines (TRN_RCD) on a data-entry form built on the shared transaction form base.
' Setting SystemManager loads the receiving dataset for the period and points every binding source
' at it, so the bound controls only show data after it has been set. The AddingNew handlers build
' new header and detail rows, taking keys from SystemManager and defaults from the current
' warehouse, vendor and item. Each detail row takes its key and warehouse from the current header.
' Item codes typed in the grid are checked against the item table, or picked in a dialog opened
' with Space, and SkipItemCheck carries a dialog pick past the next cell validation.
Imports ZalnoTia
Imports System.Windows.Forms
Imports System.Data

Public Class FmReceiving
    Inherits StdDBTranForm
    ''' <summary>
    ''' Separate item dataset that receives a merged copy of the receiving dataset's item rows. It
    ''' feeds the item picker dialog and is merged again after the item master form closes.
    ''' </summary>
    Private ItemDB As GarvoZaItemDataset
    ''' <summary>
    ''' Set after an item is picked in the dialog so the next ITEM_CODE cell validation skips its
    ''' lookup. That validation always clears it again, so the skip applies once.
    ''' </summary>
    Private SkipItemCheck As Boolean = False

    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            ' Requires a current header row, because both key fields are read from it before the
            ' base value is returned.
            m_KeyInfo.KeyNo = CType(TRN_RCBindingSource.Current, DataRowView)("RCNO")
            m_KeyInfo.KeyCode = CType(TRN_RCBindingSource.Current, DataRowView)("TRAN_CODE")
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The subtotal column and the amount box stay locked in every mode, because RC_AMT is copied
    ''' from TOTAL_PRICE when the record is saved.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        TRN_RCDDataGridView.ReadOnly = Not InValue
        TRN_RCDDataGridView.AllowUserToAddRows = InValue
        TRAN_CODETextBox.Enabled = InValue
        WHNOComboBox.Enabled = InValue
        TRAN_DATEDateTimePicker.Enabled = InValue
        MEMOTextBox.Enabled = InValue
        ACC_MONTHNumericUpDown.Enabled = InValue
        TRN_RCDDataGridView.Enabled = InValue
        VendorCombobox.Enabled = InValue

        SubtotalColumn.ReadOnly = True
        RC_AMTTextBox.Enabled = False
    End Sub

    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = value
            Try
                ' Loads the data for the period between StartDate and EndDate, then fetches it.
                ' Passing it to Me.Dataset hands it to the base form.
                SystemManager.LoadGarvoZaRcvDataset(SystemInfo.StartDate, SystemInfo.EndDate)
                GarvoZaRcvDataset = SystemManager.GetGarvoZaRcvDataset()
                Me.Dataset = GarvoZaRcvDataset

                ' Merge copies the item rows into this separate dataset, which the picker dialog
                ' binds to.
                ItemDB = New GarvoZaItemDataset
                ItemDB.MST_ITEMS.Merge(GarvoZaRcvDataset.MST_ITEMS)

                MSTWAREHOUSEBindingSource.DataSource = GarvoZaRcvDataset
                MSTWAREHOUSEBindingSource1.DataSource = GarvoZaRcvDataset
                MST_ITEMSBindingSource.DataSource = GarvoZaRcvDataset
                TRN_RCBindingSource.DataSource = GarvoZaRcvDataset
                MSTVENDORBindingSource.DataSource = GarvoZaRcvDataset

            Catch ex As Net.Sockets.SocketException
                MsgBox("Server inactive or no network connection !")
                Exit Property
            Catch ex As Exception
                Throw ex
            End Try
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return TRAN_CODETextBox
        End Get
    End Property

    Private Sub btnWarehouse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWarehouse.Click
        CallForm("CSAccInventory.FmWarehouse", "MST_WAREHOUSE", "", "")
        WHNOComboBox.BindingContext = WHNOComboBox.BindingContext
    End Sub

    Private Sub TRN_RCDDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TRN_RCDDataGridView.CellContentClick
        ' Only the item button column opens the item master. Merging again afterwards brings items
        ' added or changed there into the picker's copy.
        If TRN_RCDDataGridView.Columns(e.ColumnIndex).Name = "ItemButtonColumn" Then
            CallForm("CSAccInventory.FmItemMaster", "MST_ITEMS", "", "")
            ItemDB.MST_ITEMS.Merge(GarvoZaRcvDataset.MST_ITEMS)
        End If
    End Sub

    Private Sub FmReceiving_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        ' Pending edits on both sources are committed into the tables before saving. AcceptChanges
        ' then marks the rows unchanged so the next save does not send them again. If the save
        ' throws, AcceptChanges is not reached and the changes stay pending.
        TRN_RCBindingSource.EndEdit()
        TRN_RCDBindingSource.EndEdit()
        SystemManager.SaveGarvoZaRcvDataset(GarvoZaRcvDataset)
        GarvoZaRcvDataset.TRN_RC.AcceptChanges()
        GarvoZaRcvDataset.TRN_RCD.AcceptChanges()
    End Sub

    Private Sub FmReceiving_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        ' CancelEdit drops the edit in progress. RejectChanges then returns both tables to their
        ' last accepted state, which also removes rows added since the last save.
        TRN_RCBindingSource.CancelEdit()
        TRN_RCDBindingSource.CancelEdit()
        GarvoZaRcvDataset.TRN_RC.RejectChanges()
        GarvoZaRcvDataset.TRN_RCD.RejectChanges()
    End Sub

    ''' <summary>
    ''' Builds the header row itself and returns it through e.NewObject. It needs a current
    ''' warehouse row and a current vendor row, and BeforeNewAndEdit refuses new records when either
    ''' table is empty.
    ''' </summary>
    Private Sub TRN_RCBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_RCBindingSource.AddingNew
        Dim RCRow As GarvoZaRcvDataset.TRN_RCRow
        ' Commits any pending header edit before a new row is added.
        TRN_RCBindingSource.EndEdit()
        Dim WarehouseRow As DataRowView = CType(MSTWAREHOUSEBindingSource.Current, DataRowView)
        Dim VendorRow As DataRowView = CType(MSTVENDORBindingSource.Current, DataRowView)
        RCRow = GarvoZaRcvDataset.TRN_RC.NewTRN_RCRow
        RCRow("RCNO") = SystemManager.GetKey("RCNO")
        RCRow("TRAN_CODE") = ""
        RCRow("TRAN_DATE") = SystemInfo.BusinessDate
        RCRow("MEMO") = ""
        RCRow("WHNO") = WarehouseRow("WHNO")
        RCRow("RC_AMT") = 0
        RCRow("ACC_YEAR") = SystemInfo.BusinessPeriod.AccYear
        RCRow("ACC_MONTH") = SystemInfo.BusinessPeriod.AccPeriod
        RCRow("VENDOR_CODE") = VendorRow("VENDOR_CODE")
        GarvoZaRcvDataset.TRN_RC.AddTRN_RCRow(RCRow)
        e.NewObject = RCRow
        ' The binding source clamps a position past the end to the last row, so this selects the
        ' newly added header.
        TRN_RCBindingSource.Position = TRN_RCBindingSource.Count
    End Sub

    ''' <summary>
    ''' Builds a detail row linked to the current header through RCNO. WHNO is copied from the
    ''' header, which is why the warehouse validation later rewrites the details.
    ''' </summary>
    Private Sub TRN_RCDBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_RCDBindingSource.AddingNew
        Dim RCDRow As GarvoZaRcvDataset.TRN_RCDRow
        Dim ItemRow As DataRowView
        TRN_RCBindingSource.EndEdit()
        TRN_RCDBindingSource.EndEdit()
        RCDRow = GarvoZaRcvDataset.TRN_RCD.NewTRN_RCDRow
        ItemRow = CType(MST_ITEMSBindingSource.Current, DataRowView)

        RCDRow("RCDNO") = SystemManager.GetKey("RCDNO")
        RCDRow("RCNO") = CType(TRN_RCBindingSource.Current, DataRowView)("RCNO")
        RCDRow("WHNO") = CType(TRN_RCBindingSource.Current, DataRowView)("WHNO")

        'skip to active item
        While Not CBool(ItemRow("ISACTIVE")) And MST_ITEMSBindingSource.Position < MST_ITEMSBindingSource.Count - 1
            MST_ITEMSBindingSource.Position += 1
            ItemRow = CType(MST_ITEMSBindingSource.Current, DataRowView)
        End While

        RCDRow("ITEM_NO") = ItemRow("ITEM_NO")
        RCDRow("ITEM_CODE") = ItemRow("ITEM_CODE")
        ' A new line defaults to a quantity of 1 priced at the item's standard cost.
        RCDRow("QTY") = 1
        RCDRow("UNIT_PRICE") = ItemRow("STD_COST")

        GarvoZaRcvDataset.TRN_RCD.AddTRN_RCDRow(RCDRow)
        e.NewObject = RCDRow
        TRN_RCDBindingSource.Position = TRN_RCDBindingSource.Count
    End Sub

    Private Sub FmReceiving_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        BindDataSource(TRN_RCBindingSource)
    End Sub

    ''' <summary>
    ''' When the warehouse changes and the receipt has details, the user is asked whether to move
    ''' them. On Yes, only the detail rows that still had the old warehouse are changed, and rows
    ''' already set to another warehouse are left alone. This validation never cancels.
    ''' </summary>
    Private Sub WHNOComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WHNOComboBox.Validating
        If CheckSkipValidate() Then
            Exit Sub
        End If

        Dim RecRow As DataRowView = CType(TRN_RCBindingSource.Current, DataRowView)
        Dim curWHNO As Integer = CInt(RecRow("WHNO"))
        Dim newWHNO As Integer = CInt(WHNOComboBox.SelectedValue)

        If curWHNO <> newWHNO Then
            If TRN_RCDBindingSource.Count > 0 Then
                Dim result As DialogResult

                result = MessageBox.Show("Do you want to change warehouse in details ?", _
                            "Change detail's warehouse", MessageBoxButtons.YesNo, _
                            MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                If result = Windows.Forms.DialogResult.Yes Then
                    Dim DODRows() As DataRow
                    Dim DODRow As DataRow

                    ' Selects directly on the detail table, unaffected by the binding source's
                    ' view, with RCNO placed unquoted as a number.
                    DODRows = GarvoZaRcvDataset.TRN_RCD.Select("RCNO=" & CStr(RecRow("RCNO")))
                    For Each DODRow In DODRows
                        If (CInt(DODRow("WHNO")) = curWHNO) Then
                            DODRow.BeginEdit()
                            DODRow("WHNO") = newWHNO
                            DODRow.EndEdit()
                        End If
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancels when any of the warehouse, item or vendor tables is empty, and more than one message
    ''' can appear. For an edit only, it switches to the second tab and refuses a receipt whose
    ''' accounting year differs from the current business year, for example one from the previous
    ''' year.
    ''' </summary>
    Private Sub FmReceiving_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.BeforeNewAndEdit
        If GarvoZaRcvDataset.MST_WAREHOUSE.Rows.Count = 0 Then
            MsgBox("Warehouse record not exists, please create warehouse first !")
            e.Cancel = True
        End If
        If GarvoZaRcvDataset.MST_ITEMS.Rows.Count = 0 Then
            MsgBox("Item record not exists, please create item first !")
            e.Cancel = True
        End If
        If GarvoZaRcvDataset.MST_VENDOR.Rows.Count = 0 Then
            MsgBox("Vendor Data not exists !")
            e.Cancel = True
        End If
        If Not e.Cancel AndAlso Not e.IsNew Then
            TabControl.SelectedIndex = 1
            If SystemInfo.BusinessPeriod.AccYear <> Convert.ToInt32(ACC_YEARNumericUpDown.Value) Then
                MsgBox("Cannot edit closed transactions !")
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Acts only on the ITEM_CODE column while its cell is in edit mode. It returns early when the
    ''' cell's stored value is null.
    ''' </summary>
    Private Sub TRN_RCDDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TRN_RCDDataGridView.CellValidating
        Dim StdItemRows() As DataRow
        Dim MST_ITEMSRow As DataRowView
        Dim ItemCode As String
        If TRN_RCDDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value Is DBNull.Value Then Exit Sub
        If TRN_RCDDataGridView.Columns(e.ColumnIndex).DataPropertyName = "ITEM_CODE" _
            AndAlso TRN_RCDDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).IsInEditMode Then
            If Not SkipItemCheck Then
                ItemCode = e.FormattedValue

                ' Doubling quotes keeps the filter valid, so a code like A'B becomes
                ' ITEM_CODE='A''B'.
                ItemCode = ItemCode.Replace("'", "''")
                StdItemRows = GarvoZaRcvDataset.MST_ITEMS.Select("ITEM_CODE='" & ItemCode & "'")
                ' Despite its name, this holds the current detail row, which takes the first
                ' matching item's number and standard cost. A code with no match cancels
                ' validation and keeps the cell in edit mode.
                MST_ITEMSRow = CType(TRN_RCDBindingSource.Current, DataRowView)
                If StdItemRows.Length > 0 Then
                    Try
                        MST_ITEMSRow.BeginEdit()
                        MST_ITEMSRow("ITEM_NO") = StdItemRows(0)("ITEM_NO")
                        MST_ITEMSRow("UNIT_PRICE") = StdItemRows(0)("STD_COST")
                        MST_ITEMSRow.EndEdit()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                    End Try
                Else
                    MsgBox("Item not found !")
                    e.Cancel = True
                End If
            End If
            SkipItemCheck = False
        End If
    End Sub

    Private Sub FmReceiving_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforesbtnSaveclick
        ' Applies only in new or edit mode. A receipt needs at least one detail line, and its
        ' RC_AMT is taken from the header's TOTAL_PRICE just before saving.
        If DBStatus <> FormDBStatus.Browse AndAlso DBStatus <> FormDBStatus.DB_DELETE Then
            If TRN_RCDBindingSource.Count = 0 Then
                MsgBox("Receiving must at least have 1 item !")
                e.Cancel = True
                Return
            Else
                TRN_RCBindingSource.EndEdit()
                CType(TRN_RCBindingSource.Current, DataRowView)("RC_AMT") = CType(TRN_RCBindingSource.Current, DataRowView)("TOTAL_PRICE")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks Space as an input key for the editing text box, so the KeyDown handler below receives
    ''' it.
    ''' </summary>
    Private Sub TRN_RCDDataGridView_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        If e.KeyCode = Keys.Space Then
            e.IsInputKey = True
        End If
    End Sub

    ''' <summary>
    ''' Attached to the grid's editing text box, so sender is that TextBox. Space in the ITEM_CODE
    ''' column opens the picker with active items only, searched with the typed text. On OK with a
    ''' real item, the code, number and cost are written to the current detail row.
    ''' </summary>
    Private Sub TRN_RCDDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If TRN_RCDDataGridView.SelectedCells.Count > 0 _
            AndAlso TRN_RCDDataGridView.Columns(TRN_RCDDataGridView.SelectedCells(0).ColumnIndex).DataPropertyName = "ITEM_CODE" Then
            If e.KeyCode = Keys.Space Then
                Dim frDlg As FmItemDlg
                Dim OrigText As TextBox = CType(sender, TextBox)

                frDlg = New FmItemDlg
                frDlg.Dataset = ItemDB
                frDlg.MST_ITEMSBindingSource.Filter = "ISACTIVE=1"
                frDlg.SearchText(OrigText.Text)

                If frDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If frDlg.ItemNo <> -1 Then
                        Dim TRN_RCDRow As DataRowView = CType(TRN_RCDBindingSource.Current, DataRowView)
                        ' Ends any edit in progress on the row before starting a fresh one for the
                        ' picked values.
                        TRN_RCDRow.EndEdit()
                        TRN_RCDRow.BeginEdit()
                        TRN_RCDRow("ITEM_CODE") = frDlg.ItemCode
                        TRN_RCDRow("ITEM_NO") = frDlg.ItemNo
                        TRN_RCDRow("UNIT_PRICE") = frDlg.Cost
                        TRN_RCDRow.EndEdit()
                        ' The edit box shows the picked code too, as the end of the edit writes its text back.
                        OrigText.Text = frDlg.ItemCode
                        ' Keeps the item binding source on the picked item, so the next new detail
                        ' row starts from it in AddingNew.
                        MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITEM_NO", frDlg.ItemNo)

                        ' Lets the CellValidating that follows the pick skip its lookup.
                        SkipItemCheck = True
                    End If

                    ' Any OK result swallows the Space key. On Cancel, the KeyPress handler still
                    ' drops the space.
                    e.SuppressKeyPress = True
                    e.Handled = True
                End If
                frDlg.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Attached to every text-box editing control, so a typed space is discarded in all text
    ''' columns of the grid, not only in ITEM_CODE.
    ''' </summary>
    Private Sub TRN_RCDDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = " "c Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' The grid reuses its editing control across cells. Removing the handlers before adding them
    ''' keeps each one attached once, so the dialog does not open several times.
    ''' </summary>
    Private Sub TRN_RCDDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles TRN_RCDDataGridView.EditingControlShowing
        If TypeOf (e.Control) Is TextBox Then
            Dim OrigText As TextBox = CType(e.Control, TextBox)
            RemoveHandler OrigText.PreviewKeyDown, AddressOf TRN_RCDDataGridView_PreviewKeyDown
            RemoveHandler OrigText.KeyDown, AddressOf TRN_RCDDataGridView_KeyDown
            RemoveHandler OrigText.KeyPress, AddressOf TRN_RCDDataGridView_KeyPress

            AddHandler OrigText.PreviewKeyDown, AddressOf TRN_RCDDataGridView_PreviewKeyDown
            AddHandler OrigText.KeyDown, AddressOf TRN_RCDDataGridView_KeyDown
            AddHandler OrigText.KeyPress, AddressOf TRN_RCDDataGridView_KeyPress

        End If
    End Sub

    ''' <summary>
    ''' An empty code is an error. Otherwise the code is checked for duplicates with the current
    ''' receipt's RCNO and then for length. Without a current row the value is accepted.
    ''' </summary>
    Private Sub TRAN_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TRAN_CODETextBox.Validating
        Dim TRN_RCRow As DataRowView
        If Me.CheckSkipValidate() Then Return
        If TRAN_CODETextBox.Text = "" Then
            SetFormError(TRAN_CODETextBox, "Rcv# required !")
            e.Cancel = True
        Else
            TRN_RCRow = CType(TRN_RCBindingSource.Current, DataRowView)
            If Not TRN_RCRow Is Nothing Then
                If SystemManager.CheckRCExists(TRAN_CODETextBox.Text, CType(TRN_RCRow("RCNO"), Integer)) Then
                    SetFormError(TRAN_CODETextBox, "Rcv# already exists, please key in another no. !")
                    e.Cancel = True
                Else
                    SetFormError(TRAN_CODETextBox, "")
                    e.Cancel = Not ValidateLength(TRAN_CODETextBox, True)
                End If
            Else
                e.Cancel = False
            End If

        End If
    End Sub

    Private Sub btnVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVendor.Click
        CallForm("CSAccPayable.FmVendor", "MST_VENDOR", "", "")
        VendorCombobox.BindingContext = VendorCombobox.BindingContext
    End Sub

    Private Sub RCListingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RCListingToolStripMenuItem.Click
        ' Loads the receiving report data for the same period before printing the listing.
        SystemManager.LoadInvReport_RC(SystemInfo.StartDate, SystemInfo.EndDate)
        PrintReport("RCListing.rdlc", SystemManager.GetInvReport, "")

    End Sub

    Private Sub FmReceiving_tsbtnPrintClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnPrintClick
        ' Print opens the context menu at a fixed offset from the navigator instead of printing
        ' directly.
        ContextMenuStrip1.Show(BindingNavigator1, New Point(320, 25))
    End Sub

    ''' <summary>
    ''' The subtotal and item name columns are locked again each time new or edit mode begins, so
    ''' they stay display-only.
    ''' </summary>
    Private Sub FmReceiving_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.AfterNewAndEdit
        SubtotalColumn.ReadOnly = True
        ItemNameComboboxColumn.ReadOnly = True
    End Sub

    Private Sub MEMOTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MEMOTextBox.Validating
        e.Cancel = Not ValidateLength(MEMOTextBox, False)
    End Sub

    Private Sub TRN_RCDDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TRN_RCDDataGridView.DataError
        HandleGridError(sender, e)
    End Sub
End Class
