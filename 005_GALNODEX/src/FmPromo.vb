' Edits promotions held in one dataset: each promo row owns rule rows and item rows, and each rule
' row owns repurchase rows, shown through binding sources chained from the promo source. Setting
' SystemManager must come first, because it loads the dataset, wires every binding source and
' fills ItemDB, the item copy that the lookup dialog searches. New child rows are created in the
' AddingNew handlers with keys from SystemManager.GetKey and are linked to the current parent row.
' Saving commits pending edits, sends the dataset back through SystemManager and then accepts
' changes, while Cancel rejects them. In the items grid, a typed item code is checked against
' MST_ITEMS, Space opens a lookup dialog, and SkipItemCheck carries the dialog's choice into the
' next cell validation.
Imports JalsaLia
Imports ZalnoTia
Imports CSAccInventory

Public Class FmPromo
    Inherits StdDBTranForm

    Public Overrides Property KeyInfo() As FormKeyInfo
        Get
            Return MyBase.KeyInfo
        End Get
        Set(ByVal Value As FormKeyInfo)
            MyBase.KeyInfo = Value
        End Set
    End Property

    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        PRM_CODETextBox.Enabled = InValue
        PRM_NAMETextBox.Enabled = InValue
        MEMOTextBox.Enabled = InValue
        STARTDATEDateTimePicker.Enabled = InValue
        ENDDATEDateTimePicker.Enabled = InValue
    End Sub

    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal Value As IZalnoTia)
            ' The base value is stored before loading, so it stays set even when loading fails
            ' below.
            MyBase.SystemManager = Value
            Try
                ' The dataset must be loaded before it is fetched; the same instance then backs
                ' the base form's Dataset and every binding source.
                SystemManager.LoadGALNODEXPromoDataset()
                GALNODEXPromoDataset = SystemManager.GetGALNODEXPromoDataset
                Dataset = GALNODEXPromoDataset
                MSTITEMSBindingSource.DataSource = GALNODEXPromoDataset
                TRN_PROMOBindingSource.DataSource = GALNODEXPromoDataset
                ' The rule and item sources take the promo binding source as their source rather
                ' than the dataset, so their lists are chained to it; repurchase rows are chained
                ' one level further, to the rules source.
                TRN_PRMRULESBindingSource.DataSource = TRN_PROMOBindingSource
                TRN_PROMOITMBindingSource.DataSource = TRN_PROMOBindingSource
                TRN_PROMORPBindingSource.DataSource = TRN_PRMRULESBindingSource
                ' ItemDB is a separate dataset that holds only a merged copy of the item master;
                ' it feeds FmItemDlg, so the dialog never works on the promo dataset's own table.
                ItemDB = New GarvoZaItemDataset
                ItemDB.MST_ITEMS.Merge(GALNODEXPromoDataset.MST_ITEMS)
            Catch ex As Exception
                ' A socket failure only shows a message and leaves the form without data; any
                ' other exception is rethrown to the caller.
                If TypeOf ex Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Exit Property
                Else
                    Throw ex
                End If
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Set after an item is picked in the lookup dialog, so the next cell validation skips the code
    ''' lookup; that validation clears it again.
    ''' </summary>
    Private SkipItemCheck As Boolean = False
    Private ItemDB As GarvoZaItemDataset

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return PRM_CODETextBox
        End Get
    End Property

    Private Sub FmPromo_tsbtnSaveClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnSaveClick
        ' All four sources end their edits first, so values still held in the grids or text boxes
        ' reach the dataset rows before they are sent.
        TRN_PROMORPBindingSource.EndEdit()
        TRN_PROMOITMBindingSource.EndEdit()
        TRN_PROMOBindingSource.EndEdit()
        TRN_PRMRULESBindingSource.EndEdit()

        SystemManager.SaveGALNODEXPromoDataset(GALNODEXPromoDataset)

        ' AcceptChanges runs only after the save call returns, marking rows unchanged so the next
        ' save does not resend them; if the save throws, these lines are skipped and the changes
        ' stay pending.
        GALNODEXPromoDataset.TRN_PROMO.AcceptChanges()
        GALNODEXPromoDataset.TRN_PRMRULES.AcceptChanges()
        GALNODEXPromoDataset.TRN_PROMORP.AcceptChanges()
        GALNODEXPromoDataset.TRN_PROMOITM.AcceptChanges()
    End Sub

    Private Sub FmPromo_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnCancelClick
        ' Pending edits are dropped child first, then RejectChanges returns every table to its
        ' last accepted state, which also removes rows added since the last save.
        TRN_PROMORPBindingSource.CancelEdit()
        TRN_PRMRULESBindingSource.CancelEdit()
        TRN_PROMOITMBindingSource.CancelEdit()
        TRN_PROMOBindingSource.CancelEdit()
        GALNODEXPromoDataset.TRN_PROMORP.RejectChanges()
        GALNODEXPromoDataset.TRN_PRMRULES.RejectChanges()
        GALNODEXPromoDataset.TRN_PROMOITM.RejectChanges()
        GALNODEXPromoDataset.TRN_PROMO.RejectChanges()
    End Sub

    Private Sub FmPromo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindDataSource(TRN_PROMOBindingSource)
        BrowseGrid.Select()
    End Sub

    Private Sub StandardValidating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MEMOTextBox.Validating, PRM_NAMETextBox.Validating
        ' ValidateLength returning False cancels the event, which keeps focus in the box.
        e.Cancel = Not ValidateLength(sender, False)
    End Sub

    Private Sub DataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles RulesGridView.DataError, ItemsGridView.DataError, RepurchaseGridView.DataError
        HandleGridError(sender, e)
    End Sub

    ''' <summary>
    ''' A promo code is required and must be unique among the loaded promo rows, with the current
    ''' row left out of the check by its PRMNO.
    ''' </summary>
    Private Sub PRM_CODETextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PRM_CODETextBox.Validating
        If CheckSkipValidate() Then Exit Sub

        Dim TextBox As TextBox

        TextBox = sender
        If TextBox.Text.Length = 0 Then
            SetFormError(TextBox, "Promo# required !")
            e.Cancel = True
        Else
            Dim CurView As DataRowView = TRN_PROMOBindingSource.Current

            If CurView IsNot Nothing Then
                ' Without a PRMNO the current row cannot be left out of the filter, so the
                ' duplicate check is skipped.
                If CurView("PRMNO") IsNot DBNull.Value Then

                    ' Single quotes are doubled for the filter expression: a code O'K becomes
                    ' PRM_CODE = 'O''K'.
                    Dim MyRows As DataRow() = GALNODEXPromoDataset.TRN_PROMO.Select( _
                        String.Format( _
                        "(PRMNO <> {0}) AND (PRM_CODE = '{1}')", _
                        CurView("PRMNO"), _
                        TextBox.Text.Replace("'", "''")))

                    If MyRows.Length > 0 Then
                        SetFormError(TextBox, "Promo# already exists !")
                        e.Cancel = True
                    Else
                        SetFormError(TextBox, "")
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub TRN_PROMOBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_PROMOBindingSource.AddingNew
        ' Any edit in progress on the current promo is committed before a new row is built.
        TRN_PROMOBindingSource.EndEdit()

        Dim PRMRow As GALNODEXPromoDataset.TRN_PROMORow = GALNODEXPromoDataset.TRN_PROMO.NewTRN_PROMORow

        ' The key comes from SystemManager.GetKey instead of the table, and the text fields start
        ' empty rather than null.
        PRMRow("PRMNO") = SystemManager.GetKey("PRMNO")
        PRMRow("PRM_CODE") = ""
        PRMRow("PRM_NAME") = ""
        PRMRow("MEMO") = ""
        PRMRow("STARTDATE") = SystemInfo.BusinessDate
        ' The promo runs by default from the business date through 365 days after it.
        PRMRow("ENDDATE") = SystemInfo.BusinessDate.AddDays(365)

        GALNODEXPromoDataset.TRN_PROMO.AddTRN_PROMORow(PRMRow)

        ' Handing the row to the binding source stops it from creating its own row; the row is
        ' already in the table.
        e.NewObject = PRMRow

        ' Setting Position to Count is clamped by the binding source to the last row, which moves
        ' it onto the new row.
        TRN_PROMOBindingSource.Position = TRN_PROMOBindingSource.Count()
    End Sub

    ''' <summary>
    ''' A new item line belongs to the current promo and defaults to the item current in
    ''' MSTITEMSBindingSource; BeforeNewAndEdit refuses a new promo when no items are loaded.
    ''' </summary>
    Private Sub TRN_PROMOITMBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_PROMOITMBindingSource.AddingNew
        TRN_PROMOITMBindingSource.EndEdit()

        Dim PRMView As DataRowView = TRN_PROMOBindingSource.Current
        Dim ItemView As DataRowView = MSTITEMSBindingSource.Current

        Dim PRMITMRow As GALNODEXPromoDataset.TRN_PROMOITMRow = GALNODEXPromoDataset.TRN_PROMOITM.NewTRN_PROMOITMRow

        PRMITMRow("PRMITMNO") = SystemManager.GetKey("PRMITMNO")
        PRMITMRow("PRMNO") = PRMView("PRMNO")
        PRMITMRow("ITEM_NO") = ItemView("ITEM_NO")
        PRMITMRow("ITEM_CODE") = ItemView("ITEM_CODE")

        ' The name is copied into the row so the grid can show it next to the code.
        PRMITMRow("ITEM_NAME") = ItemView("ITEM_NAME")

        GALNODEXPromoDataset.TRN_PROMOITM.AddTRN_PROMOITMRow(PRMITMRow)

        e.NewObject = PRMITMRow

        TRN_PROMOITMBindingSource.Position = TRN_PROMOITMBindingSource.Count
    End Sub

    Private Sub TRN_PRMRULESBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_PRMRULESBindingSource.AddingNew
        TRN_PRMRULESBindingSource.EndEdit()

        Dim PRMView As DataRowView = TRN_PROMOBindingSource.Current

        Dim PRMRULERow As GALNODEXPromoDataset.TRN_PRMRULESRow = GALNODEXPromoDataset.TRN_PRMRULES.NewTRN_PRMRULESRow

        ' A new rule belongs to the current promo and starts as a quantity range of 1 to 1 with no
        ' discount and no price.
        PRMRULERow("PRMRULENO") = SystemManager.GetKey("PRMRULENO")
        PRMRULERow("PRMNO") = PRMView("PRMNO")
        PRMRULERow("FRQTY") = 1
        PRMRULERow("TOQTY") = 1
        PRMRULERow("DISCOUNT") = 0
        PRMRULERow("PRICE") = 0

        GALNODEXPromoDataset.TRN_PRMRULES.AddTRN_PRMRULESRow(PRMRULERow)

        e.NewObject = PRMRULERow

        TRN_PRMRULESBindingSource.Position = TRN_PRMRULESBindingSource.Count

    End Sub

    ''' <summary>
    ''' A repurchase row hangs off the current rule rather than the promo, taking the rule's
    ''' PRMRULENO; its key column is PRMRP.
    ''' </summary>
    Private Sub TRN_PROMORPBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_PROMORPBindingSource.AddingNew
        TRN_PROMORPBindingSource.EndEdit()

        Dim PRMRULEView As DataRowView = TRN_PRMRULESBindingSource.Current

        Dim PRMRPRow As GALNODEXPromoDataset.TRN_PROMORPRow = GALNODEXPromoDataset.TRN_PROMORP.NewTRN_PROMORPRow

        PRMRPRow("PRMRP") = SystemManager.GetKey("PRMRP")
        PRMRPRow("PRMRULENO") = PRMRULEView("PRMRULENO")
        PRMRPRow("FRQTY") = 1
        PRMRPRow("TOQTY") = 1
        PRMRPRow("DISCOUNT") = 0
        PRMRPRow("PRICE") = 0

        GALNODEXPromoDataset.TRN_PROMORP.AddTRN_PROMORPRow(PRMRPRow)

        e.NewObject = PRMRPRow

        TRN_PROMORPBindingSource.Position = TRN_PROMORPBindingSource.Count

    End Sub

    Private Sub EditPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditPage.Click

    End Sub

    Private Sub btnAddItm_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim CurView As DataRowView

        CurView = TRN_PROMOITMBindingSource.Current
        Dim PRMView As DataRowView = TRN_PROMOBindingSource.Current
        Dim ItemView As DataRowView = MSTITEMSBindingSource.Current

        If CurView IsNot Nothing Then
            Dim MyRows As DataRow() = GALNODEXPromoDataset.TRN_PROMOITM.Select( _
                        String.Format( _
                     "(PRMITMNO <> {0}) AND (PRMNO = {1}) AND (ITEM_NO = {2})", _
                      CurView("PRMITMNO"), CurView("PRMNO"), CurView("ITEM_NO")))

            If MyRows.Length = 0 Then
                Dim PRMITMRow As GALNODEXPromoDataset.TRN_PROMOITMRow = GALNODEXPromoDataset.TRN_PROMOITM.NewTRN_PROMOITMRow

                PRMITMRow("PRMITMNO") = SystemManager.GetKey("PRMITMNO")
                PRMITMRow("PRMNO") = PRMView("PRMNO")
                PRMITMRow("ITEM_NO") = ItemView("ITEM_NO")

                GALNODEXPromoDataset.TRN_PROMOITM.AddTRN_PROMOITMRow(PRMITMRow)
            Else
                MsgBox("Item already exists !")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The three child grids can be edited only while a promo is current and the form is not in
    ''' Browse status; the repurchase grid also needs a current rule.
    ''' </summary>
    Private Sub RefreshGridsStatus()
        Dim PRMView As DataRowView = TRN_PROMOBindingSource.Current
        Dim RULEView As DataRowView = TRN_PRMRULESBindingSource.Current

        If PRMView IsNot Nothing Then
            If DBStatus <> FormDBStatus.Browse Then
                ItemsGridView.Enabled = True
                RulesGridView.Enabled = True

                If RULEView IsNot Nothing Then
                    RepurchaseGridView.Enabled = True
                Else
                    RepurchaseGridView.Enabled = False
                End If
            Else
                ItemsGridView.Enabled = False
                RulesGridView.Enabled = False
                RepurchaseGridView.Enabled = False
            End If
        Else
            ItemsGridView.Enabled = False
            RulesGridView.Enabled = False
            RepurchaseGridView.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' CurrentChanged fires when the position moves, and CurrentItemChanged when the current row
    ''' itself changes; both refresh the grid states.
    ''' </summary>
    Private Sub TRN_PROMOBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TRN_PROMOBindingSource.CurrentChanged
        RefreshGridsStatus()
    End Sub

    Private Sub TRN_PROMOBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TRN_PROMOBindingSource.CurrentItemChanged
        RefreshGridsStatus()
    End Sub


    Private Sub FmPromo_AfterNewAndEdit(ByVal Sender As Object, ByVal e As BeforeAfterEditNewEventAgrs) Handles MyBase.AfterNewAndEdit
        RefreshGridsStatus()
    End Sub

    ''' <summary>
    ''' Runs only for the ITEM_CODE column, and only when the cell holds a value; it resolves the
    ''' code to an item and then rejects an item already on the promo.
    ''' </summary>
    Private Sub ItemsGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles ItemsGridView.CellValidating
        If ItemsGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value IsNot DBNull.Value AndAlso _
           ItemsGridView.Columns(e.ColumnIndex).DataPropertyName = "ITEM_CODE" Then
            Dim CurView As DataRowView = TRN_PROMOITMBindingSource.Current()

            ' After a dialog pick, ITEM_NO and ITEM_NAME are already set, so only the duplicate
            ' check below runs.
            If Not SkipItemCheck Then
                Dim ItemCode As String = e.FormattedValue
                ItemCode = ItemCode.Replace("'", "''") 'Double single quotation characters

                Dim MyRows As DataRow() = GALNODEXPromoDataset.MST_ITEMS.Select("ITEM_CODE='" & ItemCode & "'")
                If CStr(e.FormattedValue) = "" Then
                    ' The line is deleted once the grid has ended its edit (Mono's grid fails on a
                    ' row removed under it); CurView is then Nothing, which the check below allows
                    ' for.
                    BeginInvoke(New MethodInvoker(Sub() ItemsGridView.CurrentCell = Nothing))
                    BeginInvoke(New MethodInvoker(AddressOf CurView.Delete))
                    CurView = Nothing
                ElseIf MyRows.Length > 0 Then
                    ' The first matching item supplies the number and name stored on the promo
                    ' item row.
                    CurView.BeginEdit()
                    CurView("ITEM_NO") = MyRows(0)("ITEM_NO")
                    CurView("ITEM_NAME") = MyRows(0)("ITEM_NAME")
                    CurView.EndEdit()
                Else
                    MsgBox("Item not found !")
                    ' Cancelling keeps the cell in edit so the code can be corrected.
                    e.Cancel = True
                End If
            End If

            If Not e.Cancel AndAlso CurView IsNot Nothing Then
                ' A duplicate is another row (different PRMITMNO) with the same PRMNO and ITEM_NO;
                ' for example, rows 10 and 11 both holding item 3 under promo 7 make row 11 fail.
                Dim MyRows As DataRow() = GALNODEXPromoDataset.TRN_PROMOITM.Select( _
                            String.Format( _
                         "(PRMITMNO <> {0}) AND (PRMNO = {1}) AND (ITEM_NO = {2})", _
                         CurView("PRMITMNO"), CurView("PRMNO"), CurView("ITEM_NO")))
                If MyRows.Length > 0 Then
                    MsgBox("Item already entered !")
                    e.Cancel = True
                Else
                    e.Cancel = False
                End If


            End If

            ' The flag is cleared whatever the outcome, so only one validation after a dialog pick
            ' skips the lookup.
            SkipItemCheck = False
        End If
    End Sub


    Private Sub ItemsGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ItemsGridView.CellContentClick
        If ItemsGridView.Columns(e.ColumnIndex).Name = "ItemButton" Then
            ' After the item master form returns, ItemDB is merged again from the promo dataset's
            ' item table so the lookup dialog sees its rows.
            CallForm("CSAccInventory.FmItemMaster", "MST_ITEMS", "", "")
            ItemDB.MST_ITEMS.Merge(GALNODEXPromoDataset.MST_ITEMS)
        End If
    End Sub

    Private Sub ItemsGridView_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles ItemsGridView.PreviewKeyDown
        If e.KeyCode = Keys.Space Then
            ' Marking Space as an input key sends it on to the grid's key handlers, where KeyDown
            ' opens the item dialog.
            e.IsInputKey = True
        ElseIf e.KeyCode = Keys.Down Then
            ' Down on the last line adds a new line, unless the current line repeats an item
            ' already on the promo; the duplicate filter is the same as in CellValidating.
            If (TRN_PROMOITMBindingSource.Position = (TRN_PROMOITMBindingSource.Count - 1)) Then
                Dim CurView As DataRowView = TRN_PROMOITMBindingSource.Current
                If CurView IsNot Nothing Then
                    Dim MyRows As DataRow() = GALNODEXPromoDataset.TRN_PROMOITM.Select( _
                                String.Format( _
                             "(PRMITMNO <> {0}) AND (PRMNO = {1}) AND (ITEM_NO = {2})", _
                             CurView("PRMITMNO"), CurView("PRMNO"), CurView("ITEM_NO")))
                    If MyRows.Length > 0 Then
                        MsgBox("Item already entered !")
                    Else
                        AddNewRow(TRN_PROMOITMBindingSource)
                    End If
                Else
                    AddNewRow(TRN_PROMOITMBindingSource)
                End If
                e.IsInputKey = True
            End If

        ElseIf e.KeyCode = Keys.Delete AndAlso ItemsGridView.CurrentCell IsNot Nothing AndAlso Not ItemsGridView.CurrentCell.IsInEditMode Then
            ' The position is moved back before removing, so the selection lands on the previous
            ' line: with the position at 2, it moves to 1 and index 2 is removed; at 0 it stays
            ' and row 0 is removed.
            Dim curpos As Integer = TRN_PROMOITMBindingSource.Position

            If curpos > 0 Then TRN_PROMOITMBindingSource.Position = curpos - 1

            TRN_PROMOITMBindingSource.RemoveAt(curpos)
        End If
    End Sub

    ''' <summary>
    ''' Handles both the grid and its editing text box, which EditingControlShowing wires up, so
    ''' sender can be either of them.
    ''' </summary>
    Private Sub ItemsGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ItemsGridView.KeyDown
        Dim CurView As DataRowView
        If ItemsGridView.SelectedCells.Count > 0 Then
            If ItemsGridView.Columns(ItemsGridView.SelectedCells.Item(0).ColumnIndex).DataPropertyName = "ITEM_CODE" Then
                CurView = TRN_PROMOITMBindingSource.Current
                ' Mono's grid starts the edit and hands Space to its editing box (which opened the
                ' dialog) before its own KeyDown: the dialog is not opened a second time.
                If e.KeyCode = Keys.Space AndAlso Not (sender Is ItemsGridView AndAlso ItemsGridView.IsCurrentCellInEditMode) Then
                    Dim TextBox As TextBox = TryCast(sender, TextBox)
                    ' The dialog searches for the text being typed when the key came from the
                    ' editing box; otherwise it searches for the cell's shown value.
                    Dim SearchFor As String = CStr(ItemsGridView.SelectedCells.Item(0).FormattedValue)
                    If TextBox IsNot Nothing Then SearchFor = TextBox.Text
                    Dim ItemDlgForm As New FmItemDlg
                    ItemDlgForm.Dataset = Me.ItemDB
                    ' Only active items are offered, and the dialog searches ItemDB rather than
                    ' the promo dataset.
                    ItemDlgForm.MST_ITEMSBindingSource.Filter = "ISACTIVE=1"
                    ItemDlgForm.SearchText(SearchFor)
                    If ItemDlgForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' An ItemNo of -1 means no item was chosen, and the row is left as it is.
                        If ItemDlgForm.ItemNo <> -1 Then
                            ' Ending the edit first commits any pending edit before the three
                            ' fields are written as one edit.
                            CurView.EndEdit()
                            CurView.BeginEdit()
                            CurView("ITEM_CODE") = ItemDlgForm.ItemCode
                            CurView("ITEM_NO") = ItemDlgForm.ItemNo
                            CurView("ITEM_NAME") = ItemDlgForm.ItemName
                            CurView.EndEdit()
                            ' RefreshEdit pushes the new code into the open editing control, and
                            ' the item source is moved to the chosen item so the next new line
                            ' defaults to it.
                            ItemsGridView.RefreshEdit()
                            MSTITEMSBindingSource.Position = MSTITEMSBindingSource.Find("ITEM_NO", ItemDlgForm.ItemNo)
                            SkipItemCheck = True
                        End If
                        ' After an OK result the Space itself is suppressed so it is not typed
                        ' into the code.
                        e.SuppressKeyPress = True
                    End If
                    ' A form shown with ShowDialog is not disposed on close, so it is released
                    ' here.
                    ItemDlgForm.Dispose()
                ElseIf e.KeyCode = Keys.Escape Then
                    ItemsGridView.CancelEdit()
                End If
            End If
        End If
    End Sub

    Private Sub ItemsGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ItemsGridView.KeyPress
        ' Space is kept out of the code text because it only triggers the lookup.
        If e.KeyChar = " "c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The grid can reuse its editing text box, so each handler is removed before it is added,
    ''' which keeps it attached once; removing a handler that is not attached does nothing.
    ''' </summary>
    Private Sub ItemsGridView_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles ItemsGridView.EditingControlShowing
        If TypeOf e.Control Is TextBox Then
            Dim EditTextBox As TextBox = e.Control
            RemoveHandler EditTextBox.PreviewKeyDown, AddressOf Me.ItemsGridView_PreviewKeyDown
            RemoveHandler EditTextBox.KeyDown, AddressOf Me.ItemsGridView_KeyDown
            RemoveHandler EditTextBox.KeyPress, AddressOf Me.ItemsGridView_KeyPress

            AddHandler EditTextBox.PreviewKeyDown, AddressOf Me.ItemsGridView_PreviewKeyDown
            AddHandler EditTextBox.KeyDown, AddressOf Me.ItemsGridView_KeyDown
            AddHandler EditTextBox.KeyPress, AddressOf Me.ItemsGridView_KeyPress
        End If
    End Sub

    Private Sub FmPromo_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As BeforeAfterEditNewEventAgrs) Handles MyBase.BeforeNewAndEdit
        ' Only new promos are checked; editing an existing promo is allowed with no items loaded.
        If e.IsNew AndAlso MSTITEMSBindingSource.Count = 0 Then
            MsgBox("Item record must exist !")
            e.Cancel = True
        End If
    End Sub

    Private Sub FmPromo_DBStatusChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DBStatusChanged
        RefreshGridsStatus()
    End Sub

    ''' <summary>
    ''' Down on the last rule adds a new rule; Delete moves the position back and then removes the
    ''' row it started on, and does nothing when there is no current row (position -1).
    ''' </summary>
    Private Sub RulesGridView_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles RulesGridView.PreviewKeyDown
        If e.KeyCode = Keys.Down Then
            If (TRN_PRMRULESBindingSource.Position = (TRN_PRMRULESBindingSource.Count - 1)) Then
                AddNewRow(TRN_PRMRULESBindingSource)
            End If
        ElseIf e.KeyCode = Keys.Delete Then
            Dim curpos As Integer = TRN_PRMRULESBindingSource.Position

            If curpos > 0 Then TRN_PRMRULESBindingSource.Position = curpos - 1

            If curpos >= 0 Then TRN_PRMRULESBindingSource.RemoveAt(curpos)
        End If
    End Sub

    ''' <summary>
    ''' Works the same way as the rules grid, applied to the repurchase rows of the current rule.
    ''' </summary>
    Private Sub RepurchaseGridView_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles RepurchaseGridView.PreviewKeyDown
        If e.KeyCode = Keys.Down Then
            If (TRN_PROMORPBindingSource.Position = (TRN_PROMORPBindingSource.Count - 1)) Then
                AddNewRow(TRN_PROMORPBindingSource)
            End If
        ElseIf e.KeyCode = Keys.Delete Then
            Dim curpos As Integer = TRN_PROMORPBindingSource.Position

            If curpos > 0 Then TRN_PROMORPBindingSource.Position = curpos - 1

            If curpos >= 0 Then TRN_PROMORPBindingSource.RemoveAt(curpos)
        End If
    End Sub
End Class
