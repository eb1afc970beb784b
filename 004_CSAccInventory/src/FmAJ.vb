' Runs a Windows Forms screen for inventory adjustments: a header row in TRN_AJ with detail lines
' in TRN_AJD, edited through bound controls and a grid. Setting SystemManager loads the dataset
' for the StartDate–EndDate period and binds every binding source, so it must happen before the
' form's rows are used. New header and detail rows are built in the AddingNew handlers, which fill
' keys and defaults from SystemManager and SystemInfo. In the ITEM_CODE cell, Space opens an item
' lookup dialog, and typed codes are checked against MST_ITEMS. The SkipItemCheck flag links these
' two paths.
Imports ZalnoTia

Public Class FmAJ
    ''' <summary>
    ''' A separate item dataset holding a merged copy of MST_ITEMS, given to the lookup dialog as
    ''' its data.
    ''' </summary>
    Dim ItemDB As GarvoZaItemDataset
    ''' <summary>
    ''' Set after a pick from the lookup dialog so that the next ITEM_CODE validation does not look
    ''' the code up again. The validation clears it once it has run.
    ''' </summary>
    Dim SkipItemCheck As Boolean = False

    Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            ' Reads the current header row, so a current row must exist when this getter runs.
            m_KeyInfo.KeyNo = CType(TRN_AJBindingSource.Current, DataRowView)("AJNO")
            m_KeyInfo.KeyCode = CType(TRN_AJBindingSource.Current, DataRowView)("TRAN_CODE")
            Return MyBase.KeyInfo
        End Get
        Set(ByVal Value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = Value
        End Set
    End Property

    Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        TRN_AJDDataGridView.ReadOnly = Not InValue
        TRN_AJDDataGridView.AllowUserToAddRows = InValue
        TRAN_CODETextBox.Enabled = InValue
        WHNOComboBox.Enabled = InValue
        TRAN_DATEDateTimePicker.Enabled = InValue
        MEMOTextBox.Enabled = InValue
        ACC_MONTHNumericUpDown.Enabled = InValue
        TRN_AJDDataGridView.Enabled = InValue
        AJ_TYPEComboBox.Enabled = InValue
        ' Whatever InValue is, these three controls stay read-only or disabled, because their
        ' values are computed or copied rather than typed.
        SubtotalColumn.ReadOnly = True
        ItemNameCoboboxColumn.ReadOnly = True
        AJ_AMTTextBox.Enabled = False
    End Sub

    Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal Value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = Value
            Try
                ' Loads only the transactions between StartDate and EndDate, then binds all four
                ' binding sources to the returned dataset.
                SystemManager.LoadGarvoZaAJDataset(SystemInfo.StartDate, SystemInfo.EndDate)
                GarvoZaAJDataset = SystemManager.GetGarvoZaAJDataset
                Dataset = GarvoZaAJDataset

                ItemDB = New GarvoZaItemDataset
                ItemDB.MST_ITEMS.Merge(GarvoZaAJDataset.MST_ITEMS)

                MSTWAREHOUSEBindingSource.DataSource = GarvoZaAJDataset
                MSTWAREHOUSEBindingSource1.DataSource = GarvoZaAJDataset
                MST_ITEMSBindingSource.DataSource = GarvoZaAJDataset
                TRN_AJBindingSource.DataSource = GarvoZaAJDataset
            Catch ex As Exception
                ' A socket failure shows a message and returns, which leaves the binding sources
                ' unbound. Any other exception is thrown again.
                If TypeOf ex Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Return
                End If
                Throw ex
            End Try
        End Set
    End Property

    Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return TRAN_CODETextBox
        End Get
    End Property

    Private Sub btnWH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWH.Click
        CallForm("CSAccInventory.FmWarehouse", "MST_WAREHOUSE", "", "")
        WHNOComboBox.BindingContext = WHNOComboBox.BindingContext
    End Sub

    Private Sub TRN_AJDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TRN_AJDDataGridView.CellContentClick
        If TRN_AJDDataGridView.Columns(e.ColumnIndex).Name = "ItemButtonColumn" Then
            CallForm("CSAccInventory.FmItemMaster", "MST_ITEMS", "", "")
            ' Merges again after the item master form closes, so that items added there reach the
            ' copy used by the lookup dialog.
            ItemDB.MST_ITEMS.Merge(GarvoZaAJDataset.MST_ITEMS)
        End If
    End Sub

    Private Sub FmAJ_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        ' EndEdit pushes pending control and grid edits into the tables before saving.
        ' AcceptChanges then marks the rows unchanged so a later save does not resend them. If the
        ' save throws, AcceptChanges is skipped and the changes stay pending.
        TRN_AJBindingSource.EndEdit()
        TRN_AJDBindingSource.EndEdit()
        SystemManager.SaveGarvoZaAJDataset(GarvoZaAJDataset)
        GarvoZaAJDataset.TRN_AJ.AcceptChanges()
        GarvoZaAJDataset.TRN_AJD.AcceptChanges()
    End Sub

    Private Sub FmAJ_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        ' CancelEdit drops the edit in progress. RejectChanges then rolls back every change since
        ' the last AcceptChanges, including rows added since then.
        TRN_AJBindingSource.CancelEdit()
        TRN_AJDBindingSource.CancelEdit()
        GarvoZaAJDataset.TRN_AJ.RejectChanges()
        GarvoZaAJDataset.TRN_AJD.RejectChanges()
    End Sub

    Private Sub TRN_AJBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_AJBindingSource.AddingNew
        ' Builds the row itself and hands it back through e.NewObject, so the defaults below are
        ' in place before the user sees the row.
        TRN_AJBindingSource.EndEdit()
        Dim curWHNO As DataRowView
        Dim AJRow As GarvoZaAJDataset.TRN_AJRow
        curWHNO = MSTWAREHOUSEBindingSource.Current
        AJRow = GarvoZaAJDataset.TRN_AJ.NewTRN_AJRow
        ' The new key comes from SystemManager rather than from the table.
        AJRow("AJNO") = SystemManager.GetKey("AJNO")
        AJRow("TRAN_CODE") = ""
        AJRow("TRAN_DATE") = SystemInfo.BusinessDate
        AJRow("MEMO") = ""
        ' The warehouse defaults to the current row of the first warehouse binding source.
        AJRow("WHNO") = curWHNO("WHNO")
        AJRow("AJ_AMT") = 0
        AJRow("ACC_YEAR") = SystemInfo.BusinessPeriod.AccYear
        AJRow("ACC_MONTH") = SystemInfo.BusinessPeriod.AccPeriod
        AJRow("AJ_TYPE") = "Adjustment"
        GarvoZaAJDataset.TRN_AJ.AddTRN_AJRow(AJRow)
        e.NewObject = AJRow
        ' Moves the header binding source to the newly added row.
        TRN_AJBindingSource.Position = TRN_AJBindingSource.Count
    End Sub

    Private Sub TRN_AJDBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_AJDBindingSource.AddingNew
        ' Commits pending header edits first, so the AJNO and WHNO copied below come from the
        ' committed header.
        TRN_AJBindingSource.EndEdit()
        TRN_AJDBindingSource.EndEdit()
        Dim newAJD As DataRowView
        Dim AJDRow As GarvoZaAJDataset.TRN_AJDRow
        AJDRow = GarvoZaAJDataset.TRN_AJD.NewTRN_AJDRow
        newAJD = MST_ITEMSBindingSource.Current
        AJDRow("AJDNO") = SystemManager.GetKey("AJDNO")
        AJDRow("AJNO") = CType(TRN_AJBindingSource.Current, DataRowView)("AJNO")
        AJDRow("WHNO") = CType(TRN_AJBindingSource.Current, DataRowView)("WHNO")
        ' Skips forward past inactive items, starting at the current item. With items at positions
        ' 0 to 3, where 0 and 1 are inactive and 2 is active, it stops at 2. If no active item
        ' follows, it stops on the last item even if that item is inactive.
        While (Not CBool(newAJD("ISACTIVE"))) And MST_ITEMSBindingSource.Position < MST_ITEMSBindingSource.Count - 1
            MST_ITEMSBindingSource.Position += 1
            newAJD = MST_ITEMSBindingSource.Current
        End While
        AJDRow("ITEM_NO") = newAJD("ITEM_NO")

        AJDRow("ITEM_CODE") = newAJD("ITEM_CODE")
        AJDRow("QTY") = 1
        AJDRow("STD_COST") = newAJD("STD_COST")
        GarvoZaAJDataset.TRN_AJD.AddTRN_AJDRow(AJDRow)
        e.NewObject = AJDRow
        TRN_AJDBindingSource.Position = TRN_AJDBindingSource.Count
    End Sub

    ''' <summary>
    ''' Asks about the detail lines only when the chosen warehouse differs from the header's stored
    ''' WHNO and at least one detail line exists.
    ''' </summary>
    Private Sub WHNOComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WHNOComboBox.Validating
        If CheckSkipValidate() Then
            Return
        End If

        Dim AJRow As DataRowView
        Dim curWH, selectWH As Integer
        AJRow = TRN_AJBindingSource.Current
        curWH = AJRow("WHNO")
        selectWH = WHNOComboBox.SelectedValue
        If curWH <> selectWH AndAlso TRN_AJDBindingSource.Count > 0 Then
            If MessageBox.Show("Do you want to change warehouse in details ?", _
                                "Change detail's warehouse", _
                                MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Question, _
                                MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                Dim rows() As DataRow
                rows = GarvoZaAJDataset.TRN_AJD.Select("AJNO=" & AJRow("AJNO"))
                Dim row As DataRow
                For Each row In rows
                    ' Only lines still on the old warehouse are moved. Lines already set to some
                    ' other warehouse keep it.
                    If CInt(row("WHNO")) = curWH Then
                        row.BeginEdit()
                        row("WHNO") = selectWH
                        row.EndEdit()
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub FmAJ_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.BeforeNewAndEdit
        ' Both checks run, so both messages can appear before the action is cancelled.
        If GarvoZaAJDataset.MST_WAREHOUSE.Rows.Count = 0 Then
            MsgBox("Warehouse record not exists, please create warehouse first !")
            e.Cancel = True
        End If

        If GarvoZaAJDataset.MST_ITEMS.Rows.Count = 0 Then
            MsgBox("Item record not exists, please create item first !")
            e.Cancel = True
        End If

        ' An existing record opens on the second tab. It cannot be edited when its ACC_YEAR
        ' differs from the current business year.
        If Not e.Cancel AndAlso Not e.IsNew Then
            TabControl.SelectedIndex = 1
            If SystemInfo.BusinessPeriod.AccYear <> Convert.ToInt32(ACC_YEARNumericUpDown.Value) Then
                MsgBox("Cannot edit closed transactions !")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub TRN_AJDDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TRN_AJDDataGridView.CellValidating
        ' Empty cells are not checked.
        If TRN_AJDDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value Is DBNull.Value Then
            Return
        End If
        ' Only the ITEM_CODE column is looked up, and only while its cell is being edited, not
        ' when focus merely passes through.
        If TRN_AJDDataGridView.Columns(e.ColumnIndex).DataPropertyName = "ITEM_CODE" AndAlso _
                TRN_AJDDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).IsInEditMode Then
            If Not SkipItemCheck Then
                Dim itemCode As String = e.FormattedValue
                ' Quotes are doubled for the Select filter expression, so a code typed as A'B is
                ' matched as 'A''B'.
                itemCode = itemCode.Replace("'", "''")
                Dim rows() As DataRow = GarvoZaAJDataset.MST_ITEMS.Select("ITEM_CODE='" + itemCode + "'")
                Dim AJDRow As DataRowView
                AJDRow = TRN_AJDBindingSource.Current
                If rows.Length > 0 Then
                    AJDRow.BeginEdit()
                    ' The first match sets the line's item number and standard cost. Without a
                    ' match the cell keeps focus.
                    AJDRow("ITEM_NO") = rows(0)("ITEM_NO")
                    AJDRow("STD_COST") = rows(0)("STD_COST")
                    AJDRow.EndEdit()
                Else
                    MsgBox("Item not found !")
                    e.Cancel = True
                End If
            End If
            ' The flag is cleared whether or not the check ran.
            SkipItemCheck = False
        End If
    End Sub

    Private Sub FmAJ_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforesbtnSaveclick
        ' No line-count check or amount copy in browse mode or on a delete.
        If DBStatus = ZalnoTia.FormDBStatus.Browse OrElse DBStatus = ZalnoTia.FormDBStatus.DB_DELETE Then
            Return
        End If
        ' A save is cancelled when the adjustment has no lines. Otherwise the header's TOTAL_COST
        ' value is copied into AJ_AMT, so the stored amount matches it at save time.
        If TRN_AJDBindingSource.Count = 0 Then
            MsgBox("Adjustment must at least have 1 item !")
            e.Cancel = True
        Else
            TRN_AJBindingSource.EndEdit()
            CType(TRN_AJBindingSource.Current, DataRowView)("AJ_AMT") = CType(TRN_AJBindingSource.Current, DataRowView)("TOTAL_COST")
        End If
    End Sub

    ''' <summary>
    ''' Attached to the grid's editing TextBox, not the grid. It marks Space as an input key so that
    ''' KeyDown receives it.
    ''' </summary>
    Private Sub TRN_AJDDataGridView_PreviewKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        If e.KeyCode = Keys.Space Then
            e.IsInputKey = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the lookup only for Space pressed in the ITEM_CODE column. Any other key or column
    ''' passes through.
    ''' </summary>
    Private Sub TRN_AJDDataGridView_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If TRN_AJDDataGridView.SelectedCells.Count = 0 _
                OrElse TRN_AJDDataGridView.Columns(TRN_AJDDataGridView.SelectedCells(0).ColumnIndex).DataPropertyName <> "ITEM_CODE" _
                OrElse e.KeyCode <> Keys.Space Then
            Return
        End If
        ' The sender is the editing TextBox, because the handler is attached to it in
        ' EditingControlShowing.
        Dim DBox As System.Windows.Forms.TextBox = sender
        Dim dlg As FmItemDlg
        Dim drv As DataRowView
        dlg = New FmItemDlg
        dlg.Dataset = ItemDB
        dlg.MST_ITEMSBindingSource.Filter = "ISACTIVE=1"
        dlg.SearchText(DBox.Text)
        If dlg.ShowDialog() = DialogResult.OK Then
            ' An ItemNo of -1 means no item was chosen, so the line is left as it is.
            If dlg.ItemNo <> -1 Then
                drv = TRN_AJDBindingSource.Current
                drv.EndEdit()
                drv.BeginEdit()
                drv("ITEM_CODE") = dlg.ItemCode
                drv("ITEM_NO") = dlg.ItemNo
                drv("STD_COST") = dlg.Cost
                drv.EndEdit()
                ' The edit box shows the picked code too, as the end of the edit writes its text back.
                DBox.Text = dlg.ItemCode
                ' Moves the item binding source to the picked item, so the next new line starts
                ' from it in TRN_AJDBindingSource_AddingNew.
                MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITEM_NO", dlg.ItemNo)
                SkipItemCheck = True
            End If
            ' The key press is suppressed only when the dialog returns OK.
            e.SuppressKeyPress = True
        End If
        dlg.Dispose()
    End Sub

    ''' <summary>
    ''' Swallows the space character so it is never typed into the cell.
    ''' </summary>
    Private Sub TRN_AJDDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = " "c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The grid reuses its editing TextBox, so each handler is removed before being added. This
    ''' keeps one subscription of each and stops the dialog from opening more than once per key.
    ''' </summary>
    Private Sub TRN_AJDDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles TRN_AJDDataGridView.EditingControlShowing
        Dim tb As TextBox
        If TypeOf e.Control Is TextBox Then
            tb = e.Control
            RemoveHandler tb.PreviewKeyDown, AddressOf TRN_AJDDataGridView_PreviewKeyDown
            RemoveHandler tb.KeyDown, AddressOf TRN_AJDDataGridView_KeyDown
            RemoveHandler tb.KeyPress, AddressOf TRN_AJDDataGridView_KeyPress
            AddHandler tb.PreviewKeyDown, AddressOf TRN_AJDDataGridView_PreviewKeyDown
            AddHandler tb.KeyDown, AddressOf TRN_AJDDataGridView_KeyDown
            AddHandler tb.KeyPress, AddressOf TRN_AJDDataGridView_KeyPress
        End If
    End Sub

    Private Sub TRAN_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TRAN_CODETextBox.Validating
        If CheckSkipValidate() Then
            Return
        End If
        ' An empty code is an error. Otherwise CheckAJExists is asked about the code together with
        ' the current row's AJNO, and a hit blocks leaving the box.
        If TRAN_CODETextBox.Text = "" Then
            SetFormError(TRAN_CODETextBox, "AJ# required !")
            e.Cancel = True
        Else
            Dim r As DataRowView
            r = TRN_AJBindingSource.Current
            If Not r Is Nothing Then
                If SystemManager.CheckAJExists(TRAN_CODETextBox.Text, r("AJNO")) Then
                    SetFormError(TRAN_CODETextBox, "AJ# already exists, please key in another no. !")
                    e.Cancel = True
                Else
                    SetFormError(TRAN_CODETextBox, "")
                    e.Cancel = Not ValidateLength(TRAN_CODETextBox, False)
                End If
            Else
                ' With no current row there is nothing to compare against, so validation passes.
                e.Cancel = False
            End If
        End If
    End Sub

    Private Sub FmAJ_tsbtnPrintClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnPrintClick
        ' The print button opens a menu of reports at a fixed offset under the navigator.
        ContextMenuStrip1.Show(BindingNavigator1, New Point(320, 25))
    End Sub

    Private Sub AdjustmentListingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdjustmentListingToolStripMenuItem.Click
        ' The report data is loaded for the same StartDate–EndDate period as the form.
        SystemManager.LoadInvReport_AJ(SystemInfo.StartDate, SystemInfo.EndDate)
        PrintReport("AJListing.rdlc", SystemManager.GetInvReport(), "")
    End Sub

    Private Sub FmAJ_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.AfterNewAndEdit
        ' Locks these columns again after new or edit begins.
        DataGridViewTextBoxColumn7.ReadOnly = True
        ItemNameCoboboxColumn.ReadOnly = True
        SubtotalColumn.ReadOnly = True
    End Sub

    Private Sub FmAJ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindDataSource(TRN_AJBindingSource)
    End Sub

    Private Sub MEMOTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MEMOTextBox.Validating
        e.Cancel = Not ValidateLength(MEMOTextBox, False)
    End Sub

    Private Sub TRN_AJDDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TRN_AJDDataGridView.DataError
        ' Grid data errors are handed to the shared handler.
        HandleGridError(sender, e)
    End Sub
End Class
