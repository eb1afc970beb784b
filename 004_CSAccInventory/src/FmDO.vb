' Runs the delivery-order screen, where a header row in TRN_DO holds the customer, warehouse,
' shipping details and accounting period, and detail rows in TRN_DOD hold the items with quantity,
' price and cost. The SystemManager setter loads the orders for the system's date range and points
' every binding source at that dataset. The detail binding source is chained to the header binding
' source, so the grid follows the current order. AddingNew handlers build new rows with defaults
' taken from the current warehouse, customer and item, and the grid's validation and key handlers
' look items up by code, refuse a repeated item and change quantities. Saving ends pending edits,
' copies TOTAL_PRICE into DO_AMT, saves through SystemManager and then accepts the changes, while
' Cancel rejects them.
Imports JalsaLia
Imports JalsaLia.GlobalVar
Imports ZalnoTia
Imports System.ComponentModel

Public Class FmDO
    Inherits StdDBTranForm
    ''' <summary>
    ''' Holds its own copy of MST_ITEMS, merged in from the order dataset. Only the Space-key item
    ''' dialog reads it.
    ''' </summary>
    Private ItemDB As GarvoZaItemDataset
    ''' <summary>
    ''' Set to True after an item is picked in the dialog, so that the next ITEM_CODE validation
    ''' skips the code lookup because the row already holds that item's number, price and cost.
    ''' CellValidating sets it back to False each time it checks that column.
    ''' </summary>
    Private SkipItemCheck As Boolean = False
#Region "Key Info"
    ''' <summary>
    ''' Only forwards to the base class and adds no behaviour.
    ''' </summary>
    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property

#End Region
#Region "Parent Overrides"
    ''' <summary>
    ''' Switches all editable header controls and the detail grid together. The DO_AMT box and the
    ''' subtotal column stay read-only in both states, because DO_AMT is copied from TOTAL_PRICE
    ''' just before saving and is not typed in.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        TRN_DODDataGridView.ReadOnly = Not InValue
        TRN_DODDataGridView.AllowUserToAddRows = InValue
        TRAN_CODETextBox.Enabled = InValue
        WHNOComboBox.Enabled = InValue
        TRAN_DATEDateTimePicker.Enabled = InValue
        MEMOTextBox.Enabled = InValue
        ACC_MONTHNumericUpDown.Enabled = InValue
        SHIPADDR1TextBox.Enabled = InValue
        SHIPADDR2TextBox.Enabled = InValue
        SHIPADDR3TextBox.Enabled = InValue
        SHIPADDR4TextBox.Enabled = InValue
        PHONEMaskedTextBox.Enabled = InValue
        FAXMaskedTextBox.Enabled = InValue
        TRN_DODDataGridView.Enabled = InValue
        CUSTOMER_CODEComboBox.Enabled = InValue
        DO_AMTTextBox.Enabled = False
        SubtotalColumn.ReadOnly = True
    End Sub

    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = value
            Try
                ' Only orders dated between the system start and end dates are loaded.
                SystemManager.LoadGarvoZaDODataset(SystemInfo.StartDate, SystemInfo.EndDate)
                GarvoZaDODataset = SystemManager.GetGarvoZaDODataset()
                Me.Dataset = GarvoZaDODataset
                ' ItemDB is rebuilt each time SystemManager is set, so it never keeps items from
                ' an earlier load.
                ItemDB = New GarvoZaItemDataset
                ItemDB.MST_ITEMS.Merge(GarvoZaDODataset.MST_ITEMS)
                MSTWAREHOUSEBindingSource.DataSource = GarvoZaDODataset
                MSTWAREHOUSEBindingSource1.DataSource = GarvoZaDODataset
                MST_ITEMSBindingSource.DataSource = GarvoZaDODataset
                MSTCUSTOMERBindingSource.DataSource = GarvoZaDODataset
                TRN_DOBindingSource.DataSource = GarvoZaDODataset
                ' This source is bound to the header binding source and not to the dataset, so the
                ' lines it lists change with the current header row.
                TRN_DODBindingSource.DataSource = TRN_DOBindingSource
            Catch ex As Exception
                ' A socket error shows a message and leaves the setter with the binding sources
                ' unset. Any other error is rethrown with its original stack.
                If TypeOf ex Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Exit Property
                Else
                    Throw
                End If
            End Try

        End Set
    End Property
    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return TRAN_CODETextBox
        End Get
    End Property

    Private Sub btnWarehous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWarehous.Click
        CallForm("CSAccInventory.FmWarehouse", "MST_WAREHOUSE", "", "")
        ' Giving the combo its own BindingContext again raises a binding-context change, which
        ' makes it re-read its list after the warehouse form has run.
        WHNOComboBox.BindingContext = WHNOComboBox.BindingContext
    End Sub

    Private Sub btnCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomer.Click
        CallForm("CSAccReceivable.FmCustomer", "MST_CUSTOMER", "", "")
        ' Re-reads the customer list in the same way as the warehouse combo.
        CUSTOMER_CODEComboBox.BindingContext = CUSTOMER_CODEComboBox.BindingContext
    End Sub

    Private Sub TRN_DODDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TRN_DODDataGridView.CellContentClick
        If Me.TRN_DODDataGridView.Columns(e.ColumnIndex).Name = "ItemButtonColumn" Then
            CallForm("CSAccInventory.FmItemMaster", "MST_ITEMS", "", "")
            ' The Space-key dialog reads ItemDB, not GarvoZaDODataset, so items are merged again
            ' after the item master form closes.
            ItemDB.MST_ITEMS.Merge(GarvoZaDODataset.MST_ITEMS)

        End If
    End Sub
#End Region

    ''' <summary>
    ''' EndEdit on both sources pushes any pending control or grid edits into the rows before the
    ''' save. AcceptChanges afterwards marks the rows unchanged, so a later save does not send them
    ''' again. If the save throws, the accept is skipped and the rows keep their states.
    ''' </summary>
    Private Sub FmDO_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        TRN_DOBindingSource.EndEdit()
        TRN_DODBindingSource.EndEdit()
        SystemManager.SaveGarvoZaDODataset(GarvoZaDODataset)
        GarvoZaDODataset.TRN_DO.AcceptChanges()
        GarvoZaDODataset.TRN_DOD.AcceptChanges()

    End Sub

    ''' <summary>
    ''' CancelEdit drops the pending edit, then RejectChanges returns both tables to their last
    ''' accepted state, which removes any rows added since.
    ''' </summary>
    Private Sub FmDO_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        TRN_DOBindingSource.CancelEdit()
        TRN_DODBindingSource.CancelEdit()
        GarvoZaDODataset.TRN_DO.RejectChanges()
        GarvoZaDODataset.TRN_DOD.RejectChanges()
    End Sub

    ''' <summary>
    ''' Builds a header with a fresh DONO from SystemManager.GetKey, the business date and period,
    ''' the current warehouse and the current customer's shipping details. Both current rows must
    ''' exist, which FmDO_BeforeNewAndEdit ensures by cancelling when either table is empty.
    ''' </summary>
    Private Sub TRN_DOBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_DOBindingSource.AddingNew
        Dim rWarehouse As DataRowView = MSTWAREHOUSEBindingSource.Current
        Dim rCustomer As DataRowView = MSTCUSTOMERBindingSource.Current
        ' Ends any pending edit on the previous header before a new one is created.
        TRN_DOBindingSource.EndEdit()
        Dim r As GarvoZaDODataset.TRN_DORow
        r = GarvoZaDODataset.TRN_DO.NewTRN_DORow()
        r.DONO = SystemManager.GetKey("DONO")
        r.TRAN_CODE = ""
        r.TRAN_DATE = SystemInfo.BusinessDate
        r.MEMO = ""
        r.WHNO = rWarehouse.Item("WHNO")
        r.DO_AMT = 0
        r.ACC_YEAR = SystemInfo.BusinessPeriod.AccYear
        r.ACC_MONTH = SystemInfo.BusinessPeriod.AccPeriod
        r.CUSTOMER_CODE = rCustomer.Item("CUSTOMER_CODE")
        r.Item("SHIPADDR1") = rCustomer.Item("SHIPADDR1")
        r.Item("SHIPADDR2") = rCustomer.Item("SHIPADDR2")
        r.Item("SHIPADDR3") = rCustomer.Item("SHIPADDR3")
        r.Item("SHIPADDR4") = rCustomer.Item("SHIPADDR4")
        r.Item("PHONE") = rCustomer.Item("PHONE")
        r.Item("FAX") = rCustomer.Item("FAX")
        ' The row goes into the table at once and is handed to the binding source as its new
        ' object.
        GarvoZaDODataset.TRN_DO.AddTRN_DORow(r)
        e.NewObject = r
        ' A position of Count, one past the last index, is clamped by the binding source to the
        ' last row.
        TRN_DOBindingSource.Position = TRN_DOBindingSource.Count
    End Sub

    ''' <summary>
    ''' Builds a detail line keyed by a fresh DODNO, linked to the current header's DONO and
    ''' warehouse, with the item taken from the current position of MST_ITEMSBindingSource.
    ''' </summary>
    Private Sub TRN_DODBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_DODBindingSource.AddingNew
        TRN_DOBindingSource.EndEdit()
        TRN_DODBindingSource.EndEdit()
        Dim r As GarvoZaDODataset.TRN_DODRow
        Dim rItem As DataRowView
        r = GarvoZaDODataset.TRN_DOD.NewTRN_DODRow()
        rItem = MST_ITEMSBindingSource.Current
        r.DODNO = SystemManager.GetKey("DODNO")
        r.DONO = CType(TRN_DOBindingSource.Current, DataRowView).Item("DONO")
        r.WHNO = CType(TRN_DOBindingSource.Current, DataRowView).Item("WHNO")
        ' Moves forward past inactive items. For example, if position 0 is inactive and position 1
        ' is active, the line gets item 1. The loop stops at the last item even when that item is
        ' inactive, and the moved position stays in place for the next new line.
        While rItem.Item("ISACTIVE") = False And MST_ITEMSBindingSource.Position < MST_ITEMSBindingSource.Count - 1
            MST_ITEMSBindingSource.Position += 1
            rItem = MST_ITEMSBindingSource.Current
        End While

        r.ITEM_NO = rItem.Item("ITEM_NO")
        r.ITEM_CODE = rItem.Item("ITEM_CODE")
        ' Quantity starts at 1, and price and cost come from the chosen item.
        r.QTY = 1
        r.UNIT_PRICE = rItem.Item("UNIT_PRICE")
        r.STD_COST = rItem.Item("STD_COST")

        GarvoZaDODataset.TRN_DOD.AddTRN_DODRow(r)
        e.NewObject = r
        TRN_DODBindingSource.Position = TRN_DODBindingSource.Count
    End Sub

    ''' <summary>
    ''' When the header's warehouse changes and the order has lines, offers to move the lines as
    ''' well.
    ''' </summary>
    Private Sub WHNOComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WHNOComboBox.Validating
        If CheckSkipValidate() Then
            Exit Sub
        End If
        Dim rTranDO As DataRowView = TRN_DOBindingSource.Current
        Dim origWHNO, selWHNo As Integer
        origWHNO = rTranDO.Item("WHNO")
        selWHNo = WHNOComboBox.SelectedValue
        If origWHNO <> selWHNo Then
            If TRN_DODBindingSource.Count > 0 Then
                If MessageBox.Show("Do you want to change warehouse in details ?", "Change detail's warehouse", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    Dim rs As DataRow()

                    Dim PRow As DataRow
                    ' Filters the whole TRN_DOD table by this order's DONO, not only the bound
                    ' view.
                    rs = GarvoZaDODataset.TRN_DOD.Select("DONO=" & rTranDO.Item("DONO"))
                    For Each PRow In rs
                        ' Only lines still on the old warehouse are moved. For example, a change
                        ' from 1 to 2 turns lines with WHNO 1, 1 and 3 into 2, 2 and 3.
                        If CInt(PRow("WHNO")) = origWHNO Then
                            PRow.BeginEdit()
                            PRow("WHNO") = selWHNo
                            PRow.EndEdit()
                        End If

                    Next
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each empty master table shows its own message, and all three checks run, so more than one
    ''' message can appear. For an edit of an existing order the form switches to tab 1 and refuses
    ''' the edit when the displayed ACC_YEAR differs from the business year. The month is not
    ''' compared.
    ''' </summary>
    Private Sub FmDO_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.BeforeNewAndEdit
        If GarvoZaDODataset.MST_WAREHOUSE.Rows.Count = 0 Then
            MsgBox("Warehouse record not exists, please create warehouse first !")
            e.Cancel = True
        End If
        If GarvoZaDODataset.MST_ITEMS.Rows.Count = 0 Then
            MsgBox("Item record not exists, please create item first !")
            e.Cancel = True
        End If
        If GarvoZaDODataset.MST_CUSTOMER.Rows.Count = 0 Then
            MsgBox("Customer Data not exists !")
            e.Cancel = True
        End If
        If Not e.Cancel AndAlso Not e.IsNew Then
            TabControl.SelectedIndex = 1
            If SystemInfo.BusinessPeriod.AccYear <> CType(ACC_YEARNumericUpDown.Value, Integer) Then
                MsgBox("Cannot edit closed transactions !")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub TRN_DODDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TRN_DODDataGridView.CellValidating
        ' Tests the value already stored in the cell, not e.FormattedValue. A cell still holding
        ' DBNull skips every check below.
        If TRN_DODDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value Is DBNull.Value Then
            Exit Sub
        End If
        If TRN_DODDataGridView.Columns(e.ColumnIndex).DataPropertyName = "ITEM_CODE" Then
            Dim rDOD As DataRowView = TRN_DODBindingSource.Current
            ' After a pick in the dialog the lookup is skipped, but the duplicate check further
            ' down still runs.
            If Not SkipItemCheck Then
                If CStr(e.FormattedValue) = "" Then
                    ' An empty item code deletes the line, once the grid has ended its edit (Mono's
                    ' grid fails on a row removed under it). rDOD is then Nothing, which the check
                    ' below guards against.
                    BeginInvoke(New MethodInvoker(Sub() TRN_DODDataGridView.CurrentCell = Nothing))
                    BeginInvoke(New MethodInvoker(AddressOf rDOD.Delete))
                    rDOD = Nothing
                Else
                    Dim FindItemCode As String = e.FormattedValue
                    ' Doubling single quotes keeps the code intact inside the quoted filter
                    ' literal, so O'NEIL becomes 'O''NEIL'.
                    FindItemCode = FindItemCode.Replace("'", "''")
                    Dim rs() As DataRow = GarvoZaDODataset.MST_ITEMS.Select("ITEM_CODE='" & FindItemCode & "'")
                    ' When several items match, the first one is used.
                    If rs.Length > 0 Then
                        rDOD.BeginEdit()
                        rDOD.Item("ITEM_NO") = rs(0)("ITEM_NO")
                        rDOD.Item("UNIT_PRICE") = rs(0)("UNIT_PRICE")
                        rDOD.Item("STD_COST") = rs(0)("STD_COST")
                        rDOD.EndEdit()
                    Else
                        MsgBox("Item not found !")
                        ' Cancelling keeps the cell in edit until a known code is entered.
                        e.Cancel = True
                    End If
                End If
            End If
            If Not e.Cancel AndAlso Not rDOD Is Nothing Then
                'Item Duplicate check
                Dim ItemDups() As DataRow = GarvoZaDODataset.TRN_DOD.Select( _
                String.Format("(DODNO <> {0}) AND (DONO = {1}) AND (ITEM_NO = {2})", rDOD("DODNO"), rDOD("DONO"), rDOD("ITEM_NO")))
                If ItemDups.Length > 0 Then
                    MsgBox("Item already entered !")
                    e.Cancel = True
                Else
                    e.Cancel = False
                End If
            End If
            ' Cleared whatever the outcome, so the skip lasts for one validation only.
            SkipItemCheck = False

        End If
    End Sub

    ''' <summary>
    ''' Browse and delete states pass straight through. Otherwise the current order must have at
    ''' least one line, and TOTAL_PRICE is copied into DO_AMT so the saved amount matches the lines.
    ''' </summary>
    Private Sub FmDO_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforesbtnSaveclick
        If DBStatus = ZalnoTia.FormDBStatus.Browse OrElse DBStatus = ZalnoTia.FormDBStatus.DB_DELETE Then
            Exit Sub
        End If
        If TRN_DODBindingSource.Count = 0 Then
            MsgBox("D.O. must at least have 1 item !")
            e.Cancel = True
            Exit Sub
        End If
        ' Ending the edit first puts control values into the row before the copy is made.
        TRN_DOBindingSource.EndEdit()
        CType(TRN_DOBindingSource.Current, DataRowView).Item("DO_AMT") = CType(TRN_DOBindingSource.Current, DataRowView).Item("TOTAL_PRICE")

    End Sub

    ''' <summary>
    ''' Marks Space as an input key so that it reaches the edit box's KeyDown. The handler is
    ''' attached in EditingControlShowing, not through Handles.
    ''' </summary>
    Private Sub TRN_DODDataGridView_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        If e.KeyCode = Keys.Space Then
            e.IsInputKey = True
        End If
    End Sub

    ''' <summary>
    ''' Runs on the grid's edit text box, and only while the selected cell belongs to the ITEM_CODE
    ''' column. Space opens the item picker, plus and minus change the quantity, and Escape cancels
    ''' the cell edit.
    ''' </summary>
    Private Sub TRN_DODDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If TRN_DODDataGridView.SelectedCells.Count = 0 Then
            Exit Sub
        End If
        If Me.TRN_DODDataGridView.Columns(TRN_DODDataGridView.SelectedCells(0).ColumnIndex).DataPropertyName <> "ITEM_CODE" Then
            Exit Sub
        End If
        Dim rDOD As DataRowView = TRN_DODBindingSource.Current
        If e.KeyCode = Keys.Space Then
            ' The sender is the edit text box, because the handler is attached to it.
            Dim SourceText As TextBox = sender
            Dim ItemDlg As New FmItemDlg
            ItemDlg.Dataset = ItemDB
            ' The picker lists only active items and starts from the text typed so far.
            ItemDlg.MST_ITEMSBindingSource.Filter = "ISACTIVE=1"
            ItemDlg.SearchText(SourceText.Text)
            If ItemDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                'Locate Item
                If ItemDlg.ItemNo <> -1 Then
                    rDOD.EndEdit()
                    rDOD.BeginEdit()
                    rDOD.Item("ITEM_CODE") = ItemDlg.ItemCode
                    rDOD.Item("ITEM_NO") = ItemDlg.ItemNo
                    rDOD.Item("UNIT_PRICE") = ItemDlg.Price
                    rDOD.Item("STD_COST") = ItemDlg.Cost
                    rDOD.EndEdit()
                    ' The edit box shows the picked code too, as the end of the edit writes its text back.
                    SourceText.Text = ItemDlg.ItemCode
                    ' Moves the item source to the chosen item, so the next new line's default
                    ' search starts there.
                    MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITEM_NO", ItemDlg.ItemNo)
                    SkipItemCheck = True
                End If
                ' Stops the space from being typed, but only after an OK. The KeyPress handler
                ' swallows it in the other cases.
                e.SuppressKeyPress = True
            End If
            ItemDlg.Dispose()
        ElseIf e.KeyCode = Keys.Add Or e.KeyCode = Keys.Oemplus Then
            rDOD.EndEdit()
            rDOD.BeginEdit()
            ' The quantity changes in the row at once, and the key press is suppressed so the sign
            ' does not land in the item code.
            rDOD.Item("QTY") += 1
            rDOD.EndEdit()
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.Subtract Or e.KeyCode = Keys.OemMinus Then
            rDOD.EndEdit()
            rDOD.BeginEdit()
            ' The quantity does not go below 1.
            If rDOD.Item("QTY") > 1 Then
                rDOD.Item("QTY") -= 1
            End If
            rDOD.EndEdit()
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.Escape Then
            TRN_DODDataGridView.CancelEdit()
        End If
    End Sub

    ''' <summary>
    ''' Swallows the space character so that it never enters the item code text, even when the
    ''' picker is cancelled.
    ''' </summary>
    Private Sub TRN_DODDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = " "c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The grid reuses its editing control across cells, so each handler is removed before it is
    ''' added. Otherwise a handler would be attached again each time and fire twice per key.
    ''' Removing a handler that is not attached does nothing.
    ''' </summary>
    Private Sub TRN_DODDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles TRN_DODDataGridView.EditingControlShowing
        If TypeOf (e.Control) Is TextBox Then
            Dim EditTextBox As TextBox = e.Control
            RemoveHandler EditTextBox.PreviewKeyDown, AddressOf TRN_DODDataGridView_PreviewKeyDown
            RemoveHandler EditTextBox.KeyDown, AddressOf TRN_DODDataGridView_KeyDown
            RemoveHandler EditTextBox.KeyPress, AddressOf TRN_DODDataGridView_KeyPress
            AddHandler EditTextBox.PreviewKeyDown, AddressOf TRN_DODDataGridView_PreviewKeyDown
            AddHandler EditTextBox.KeyDown, AddressOf TRN_DODDataGridView_KeyDown
            AddHandler EditTextBox.KeyPress, AddressOf TRN_DODDataGridView_KeyPress
        End If
    End Sub

    ''' <summary>
    ''' After the length check (called with True, where the other text fields pass False), asks
    ''' SystemManager whether this code exists, passing the current DONO with it. The form error is
    ''' set or cleared to match the answer.
    ''' </summary>
    Private Sub TRAN_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TRAN_CODETextBox.Validating
        If CheckSkipValidate() Then
            Exit Sub
        End If
        e.Cancel = Not ValidateLength(TRAN_CODETextBox, True)
        If e.Cancel Then
            Exit Sub
        End If
        Dim row As DataRowView = TRN_DOBindingSource.Current
        If Not row Is Nothing Then
            If SystemManager.CheckDOExists(TRAN_CODETextBox.Text, row.Item("DONO")) Then
                SetFormError(TRAN_CODETextBox, "DO# already exists, please key in another no. !")
                e.Cancel = True
            Else
                SetFormError(TRAN_CODETextBox, "")
                e.Cancel = False
            End If
        Else
            e.Cancel = False
        End If

    End Sub

    Private Sub FmDO_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Binds the browse view through the base class and gives the browse grid the focus.
        BindDataSource(TRN_DOBindingSource)
        BrowseGrid.Select()
    End Sub

    ''' <summary>
    ''' Copies the newly current customer's shipping address, phone and fax over the header's
    ''' values, which replaces any manual edits. Only the customer row is tested for Nothing.
    ''' </summary>
    Private Sub CUSTOMER_CODEComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CUSTOMER_CODEComboBox.SelectedIndexChanged
        If CheckSkipValidate() Then
            Exit Sub
        End If
        Dim rCustomer As DataRowView = MSTCUSTOMERBindingSource.Current
        Dim rDO As DataRowView = TRN_DOBindingSource.Current
        If Not rCustomer Is Nothing Then
            rDO.Item("SHIPADDR1") = rCustomer.Item("SHIPADDR1")
            rDO.Item("SHIPADDR2") = rCustomer.Item("SHIPADDR2")
            rDO.Item("SHIPADDR3") = rCustomer.Item("SHIPADDR3")
            rDO.Item("SHIPADDR4") = rCustomer.Item("SHIPADDR4")
            rDO.Item("PHONE") = rCustomer.Item("PHONE")
            rDO.Item("FAX") = rCustomer.Item("FAX")
        End If
    End Sub

    ''' <summary>
    ''' Together with the Enter handler, brackets a customer change in one edit of the header row
    ''' that begins on entry and is committed here.
    ''' </summary>
    Private Sub CUSTOMER_CODEComboBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles CUSTOMER_CODEComboBox.Validated
        TRN_DOBindingSource.EndEdit()
    End Sub

    Private Sub CUSTOMER_CODEComboBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CUSTOMER_CODEComboBox.Enter
        CType(TRN_DOBindingSource.Current, DataRowView).BeginEdit()
    End Sub

    Private Sub DOListingToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DOListingToolStripMenuItem.Click
        ' The listing covers the system's date range.
        SystemManager.LoadInvReport_DO(SystemInfo.StartDate, SystemInfo.EndDate)
        PrintReport("DOListing.rdlc", SystemManager.GetInvReport(), "")
    End Sub

    Private Sub FmDO_tsbtnPrintClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnPrintClick
        ' The Print button opens a menu at a fixed point under the navigator, where the user
        ' chooses between the listing and the current order's print.
        ContextMenuStrip1.Show(Me.BindingNavigator1, New Point(320, 25))

    End Sub

    Private Sub DOPrintingToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DOPrintingToolStripMenuItem.Click
        Dim drv As DataRowView = TRN_DOBindingSource.Current

        ' Loads and prints only the current order, passing its DONO to the report as well.
        SystemManager.LoadInvReport_PrintDO(drv.Item("DONO"))
        PrintReport("DeliveryOrder.rdlc", SystemManager.GetInvReport, drv.Item("DONO"))
    End Sub

    Private Sub FmDO_AfterCallFormSearch(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AfterCallFormSearch
        ' Re-reads the browse grid's list after a search, in the same way as the combo refreshes.
        BrowseGrid.BindingContext = BrowseGrid.BindingContext
    End Sub

    Private Sub FmDO_BeforesbtnCancelClick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforesbtnCancelClick

    End Sub

    Private Sub BrowseGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BrowseGrid.KeyDown
        ' The OK/Cancel panel is shown when this form is used to pick an order. Enter then stores
        ' the current order's TRAN_CODE and DONO in m_KeyInfo and closes the form with OK.
        If btnOKCancelPanel.Visible Then
            If e.KeyCode = Keys.Enter Then

                Dim rYear As DataRowView = TRN_DOBindingSource.Current
                If Not rYear Is Nothing Then
                    m_KeyInfo.KeyCode = rYear.Item("TRAN_CODE")
                    m_KeyInfo.KeyNo = rYear.Item("DONO")
                End If
                Me.Close()
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Exit Sub
            End If
        End If
    End Sub

    Private Sub FmDO_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.AfterNewAndEdit
        ' The subtotal and item-name columns are set read-only again after every new or edit.
        SubtotalColumn.ReadOnly = True
        ITEMNAMEColumn.ReadOnly = True
    End Sub
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Stores the same keys as Enter does in the browse grid, but does not close the form
        ' itself.
        Dim rYear As DataRowView = TRN_DOBindingSource.Current
        If Not rYear Is Nothing Then
            m_KeyInfo.KeyCode = rYear.Item("TRAN_CODE")
            m_KeyInfo.KeyNo = rYear.Item("DONO")
        End If
    End Sub

    Private Sub SHIPADDR1TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SHIPADDR1TextBox.Validating
        ' The address, phone, fax and memo fields all use the length check with False, unlike
        ' TRAN_CODE.
        e.Cancel = Not ValidateLength(SHIPADDR1TextBox, False)
    End Sub

    Private Sub SHIPADDR2TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SHIPADDR2TextBox.Validating
        e.Cancel = Not ValidateLength(SHIPADDR2TextBox, False)
    End Sub

    Private Sub SHIPADDR3TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SHIPADDR3TextBox.Validating
        e.Cancel = Not ValidateLength(SHIPADDR3TextBox, False)
    End Sub

    Private Sub SHIPADDR4TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SHIPADDR4TextBox.Validating
        e.Cancel = Not ValidateLength(SHIPADDR4TextBox, False)
    End Sub

    Private Sub PHONEMaskedTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PHONEMaskedTextBox.Validating
        e.Cancel = Not ValidateLength(PHONEMaskedTextBox, False)
    End Sub

    Private Sub FAXMaskedTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FAXMaskedTextBox.Validating
        e.Cancel = Not ValidateLength(FAXMaskedTextBox, False)
    End Sub

    Private Sub MEMOTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MEMOTextBox.Validating
        e.Cancel = Not ValidateLength(MEMOTextBox, False)
    End Sub

    Private Sub TRN_DODDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TRN_DODDataGridView.DataError
        ' Grid data errors are passed to the base class's handler.
        HandleGridError(sender, e)
    End Sub
    Private Sub FmDO_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforeDelete
        ' An order without ARINVNO is deleted without a question. One with an invoice asks first,
        ' with No as the default button, and answering No cancels the delete.
        Dim rDO As DataRowView = TRN_DOBindingSource.Current
        If rDO("ARINVNO") Is DBNull.Value Then
            Exit Sub
        End If
        e.Cancel = MessageBox.Show("Customer's invoice exists, do you still want to delete ?", "Invoice exists, confirm delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No

    End Sub

End Class
