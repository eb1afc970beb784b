' Code for the yearly item-balance grid of FmInvTotal, covering three jobs. Double-clicking a
' summary column shows or hides its twelve monthly columns. Double-clicking any other column opens
' a modal FmInvHistory for the current item. Typing in the search box moves the current row to the
' first item whose code or name starts with the typed text. The HisForm field is set by the
' double-click handler and read by MyForm_Load, and both read the current row of
' TRN_ITEM_BALBindingSource. Grid data errors go to HandleGridError.
Option Strict Off
Option Explicit On
Imports ZalnoTia
Partial Friend Class FmInvTotal
    Inherits ZalnoTia.StdDBForm

    ''' <summary>
    ''' Chooses an action by the clicked column's DataPropertyName, not by its row, so every cell in
    ''' a column behaves the same. RC_QTY, DO_QTY, AJ_QTY, RO_QTY, RI_QTY and TOTAL_YEAR each toggle
    ''' a group of twelve monthly columns. Every other column opens the history dialog.
    ''' </summary>
    Private Sub YearGrid_CellDoubleClick_1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles YearGrid.CellDoubleClick
        ' A negative column index means the row-header column was clicked, and passing it to
        ' Columns would throw.
        If e.ColumnIndex < 0 Then Exit Sub

        ' Each monthly column's Visible is flipped on its own rather than set to one shared value.
        ' The twelve stay in step only if they start in step, and a second double-click restores
        ' the first state.
        If YearGrid.Columns(e.ColumnIndex).DataPropertyName = "RC_QTY" Then
            RCQTY01DataGridViewTextBoxColumn.Visible = Not RCQTY01DataGridViewTextBoxColumn.Visible
            RCQTY02DataGridViewTextBoxColumn.Visible = Not RCQTY02DataGridViewTextBoxColumn.Visible
            RCQTY03DataGridViewTextBoxColumn.Visible = Not RCQTY03DataGridViewTextBoxColumn.Visible
            RCQTY04DataGridViewTextBoxColumn.Visible = Not RCQTY04DataGridViewTextBoxColumn.Visible
            RCQTY05DataGridViewTextBoxColumn.Visible = Not RCQTY05DataGridViewTextBoxColumn.Visible
            RCQTY06DataGridViewTextBoxColumn.Visible = Not RCQTY06DataGridViewTextBoxColumn.Visible
            RCQTY07DataGridViewTextBoxColumn.Visible = Not RCQTY07DataGridViewTextBoxColumn.Visible
            RCQTY08DataGridViewTextBoxColumn.Visible = Not RCQTY08DataGridViewTextBoxColumn.Visible
            RCQTY09DataGridViewTextBoxColumn.Visible = Not RCQTY09DataGridViewTextBoxColumn.Visible
            RCQTY10DataGridViewTextBoxColumn.Visible = Not RCQTY10DataGridViewTextBoxColumn.Visible
            RCQTY11DataGridViewTextBoxColumn.Visible = Not RCQTY11DataGridViewTextBoxColumn.Visible
            RCQTY12DataGridViewTextBoxColumn.Visible = Not RCQTY12DataGridViewTextBoxColumn.Visible
        ElseIf YearGrid.Columns(e.ColumnIndex).DataPropertyName = "DO_QTY" Then
            DOQTY01DataGridViewTextBoxColumn.Visible = Not DOQTY01DataGridViewTextBoxColumn.Visible
            DOQTY02DataGridViewTextBoxColumn.Visible = Not DOQTY02DataGridViewTextBoxColumn.Visible
            DOQTY03DataGridViewTextBoxColumn.Visible = Not DOQTY03DataGridViewTextBoxColumn.Visible
            DOQTY04DataGridViewTextBoxColumn.Visible = Not DOQTY04DataGridViewTextBoxColumn.Visible
            DOQTY05DataGridViewTextBoxColumn.Visible = Not DOQTY05DataGridViewTextBoxColumn.Visible
            DOQTY06DataGridViewTextBoxColumn.Visible = Not DOQTY06DataGridViewTextBoxColumn.Visible
            DOQTY07DataGridViewTextBoxColumn.Visible = Not DOQTY07DataGridViewTextBoxColumn.Visible
            DOQTY08DataGridViewTextBoxColumn.Visible = Not DOQTY08DataGridViewTextBoxColumn.Visible
            DOQTY09DataGridViewTextBoxColumn.Visible = Not DOQTY09DataGridViewTextBoxColumn.Visible
            DOQTY10DataGridViewTextBoxColumn.Visible = Not DOQTY10DataGridViewTextBoxColumn.Visible
            DOQTY11DataGridViewTextBoxColumn.Visible = Not DOQTY11DataGridViewTextBoxColumn.Visible
            DOQTY12DataGridViewTextBoxColumn.Visible = Not DOQTY12DataGridViewTextBoxColumn.Visible
        ElseIf YearGrid.Columns(e.ColumnIndex).DataPropertyName = "AJ_QTY" Then
            AJQTY01DataGridViewTextBoxColumn.Visible = Not AJQTY01DataGridViewTextBoxColumn.Visible
            AJQTY02DataGridViewTextBoxColumn.Visible = Not AJQTY02DataGridViewTextBoxColumn.Visible
            AJQTY03DataGridViewTextBoxColumn.Visible = Not AJQTY03DataGridViewTextBoxColumn.Visible
            AJQTY04DataGridViewTextBoxColumn.Visible = Not AJQTY04DataGridViewTextBoxColumn.Visible
            AJQTY05DataGridViewTextBoxColumn.Visible = Not AJQTY05DataGridViewTextBoxColumn.Visible
            AJQTY06DataGridViewTextBoxColumn.Visible = Not AJQTY06DataGridViewTextBoxColumn.Visible
            AJQTY07DataGridViewTextBoxColumn.Visible = Not AJQTY07DataGridViewTextBoxColumn.Visible
            AJQTY08DataGridViewTextBoxColumn.Visible = Not AJQTY08DataGridViewTextBoxColumn.Visible
            AJQTY09DataGridViewTextBoxColumn.Visible = Not AJQTY09DataGridViewTextBoxColumn.Visible
            AJQTY10DataGridViewTextBoxColumn.Visible = Not AJQTY10DataGridViewTextBoxColumn.Visible
            AJQTY11DataGridViewTextBoxColumn.Visible = Not AJQTY11DataGridViewTextBoxColumn.Visible
            AJQTY12DataGridViewTextBoxColumn.Visible = Not AJQTY12DataGridViewTextBoxColumn.Visible
        ElseIf YearGrid.Columns(e.ColumnIndex).DataPropertyName = "RO_QTY" Then
            ROQTY01DataGridViewTextBoxColumn.Visible = Not ROQTY01DataGridViewTextBoxColumn.Visible
            ROQTY02DataGridViewTextBoxColumn.Visible = Not ROQTY02DataGridViewTextBoxColumn.Visible
            ROQTY03DataGridViewTextBoxColumn.Visible = Not ROQTY03DataGridViewTextBoxColumn.Visible
            ROQTY04DataGridViewTextBoxColumn.Visible = Not ROQTY04DataGridViewTextBoxColumn.Visible
            ROQTY05DataGridViewTextBoxColumn.Visible = Not ROQTY05DataGridViewTextBoxColumn.Visible
            ROQTY06DataGridViewTextBoxColumn.Visible = Not ROQTY06DataGridViewTextBoxColumn.Visible
            ROQTY07DataGridViewTextBoxColumn.Visible = Not ROQTY07DataGridViewTextBoxColumn.Visible
            ROQTY08DataGridViewTextBoxColumn.Visible = Not ROQTY08DataGridViewTextBoxColumn.Visible
            ROQTY09DataGridViewTextBoxColumn.Visible = Not ROQTY09DataGridViewTextBoxColumn.Visible
            ROQTY10DataGridViewTextBoxColumn.Visible = Not ROQTY10DataGridViewTextBoxColumn.Visible
            ROQTY11DataGridViewTextBoxColumn.Visible = Not ROQTY11DataGridViewTextBoxColumn.Visible
            ROQTY12DataGridViewTextBoxColumn.Visible = Not ROQTY12DataGridViewTextBoxColumn.Visible
        ElseIf YearGrid.Columns(e.ColumnIndex).DataPropertyName = "RI_QTY" Then
            RIQTY01DataGridViewTextBoxColumn.Visible = Not RIQTY01DataGridViewTextBoxColumn.Visible
            RIQTY02DataGridViewTextBoxColumn.Visible = Not RIQTY02DataGridViewTextBoxColumn.Visible
            RIQTY03DataGridViewTextBoxColumn.Visible = Not RIQTY03DataGridViewTextBoxColumn.Visible
            RIQTY04DataGridViewTextBoxColumn.Visible = Not RIQTY04DataGridViewTextBoxColumn.Visible
            RIQTY05DataGridViewTextBoxColumn.Visible = Not RIQTY05DataGridViewTextBoxColumn.Visible
            RIQTY06DataGridViewTextBoxColumn.Visible = Not RIQTY06DataGridViewTextBoxColumn.Visible
            RIQTY07DataGridViewTextBoxColumn.Visible = Not RIQTY07DataGridViewTextBoxColumn.Visible
            RIQTY08DataGridViewTextBoxColumn.Visible = Not RIQTY08DataGridViewTextBoxColumn.Visible
            RIQTY09DataGridViewTextBoxColumn.Visible = Not RIQTY09DataGridViewTextBoxColumn.Visible
            RIQTY10DataGridViewTextBoxColumn.Visible = Not RIQTY10DataGridViewTextBoxColumn.Visible
            RIQTY11DataGridViewTextBoxColumn.Visible = Not RIQTY11DataGridViewTextBoxColumn.Visible
            RIQTY12DataGridViewTextBoxColumn.Visible = Not RIQTY12DataGridViewTextBoxColumn.Visible
        ElseIf YearGrid.Columns(e.ColumnIndex).DataPropertyName = "TOTAL_YEAR" Then
            ' The TOTAL_YEAR toggle works the same way, but on the TOTAL_nn columns.
            TOTAL_01.Visible = Not TOTAL_01.Visible
            TOTAL_02.Visible = Not TOTAL_02.Visible
            TOTAL_03.Visible = Not TOTAL_03.Visible
            TOTAL_04.Visible = Not TOTAL_04.Visible
            TOTAL_05.Visible = Not TOTAL_05.Visible
            TOTAL_06.Visible = Not TOTAL_06.Visible
            TOTAL_07.Visible = Not TOTAL_07.Visible
            TOTAL_08.Visible = Not TOTAL_08.Visible
            TOTAL_09.Visible = Not TOTAL_09.Visible
            TOTAL_10.Visible = Not TOTAL_10.Visible
            TOTAL_11.Visible = Not TOTAL_11.Visible
            TOTAL_12.Visible = Not TOTAL_12.Visible
        Else
            ' With no current row, for example on an empty table, there is no item to show history
            ' for.
            If TRN_ITEM_BALBindingSource.Current Is Nothing Then Exit Sub
            ' The new form is stored in the field, not a local, because MyForm_Load reads it when
            ' the dialog loads.
            HisForm = New FmInvHistory
            Dim DRv As DataRowView
            DRv = CType(TRN_ITEM_BALBindingSource.Current, DataRowView)
            ' The shared context is copied to the dialog before it is shown, so it is in place by
            ' the time Load fires.
            HisForm.SystemInfo = Me.SystemInfo
            HisForm.SystemManager = Me.SystemManager
            HisForm.FormsSecurityInfo = Me.FormsSecurityInfo
            HisForm.PrintEngine = Me.PrintEngine
            ' Sizing reads MdiParent, so this form must be open as an MDI child when this runs.
            HisForm.Size = New Size(Me.MdiParent.Size.Width, Me.MdiParent.Size.Height)
            ' The handler is attached before ShowDialog because Load fires during ShowDialog, and
            ' a handler attached afterwards would never run.
            AddHandler HisForm.Load, AddressOf MyForm_Load
            ' ShowDialog blocks until the dialog closes. A modal form is not disposed on close, so
            ' it is disposed explicitly here.
            HisForm.ShowDialog()
            HisForm.Close()
            HisForm.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Runs as the history dialog's Load handler. It reads the current item again from this form's
    ''' binding source and asks SystemManager to load that item's history for the selected year and
    ''' warehouse. It copies the result into the dialog's own dataset and then binds the dialog's
    ''' grid to it.
    ''' </summary>
    Private Sub MyForm_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim DRv As DataRowView
        DRv = CType(TRN_ITEM_BALBindingSource.Current, DataRowView)
        ' The table is cleared first because Merge adds rows alongside any rows already present.
        HisForm.GarvoZaSummaryDataset.TRN_ITMHISTORY.Clear()
        ' CInt rounds the year spinner's value. Warehouse SelectedValue and the row's ITEM_NO must
        ' both convert to Integer, or this throws during the dialog's Load.
        Me.SystemManager.LoadInvSummaryDataset_His(CInt(udYear.Value), -1, CInt(WHCombobox.SelectedValue), CInt(DRv.Item("ITEM_NO")))
        HisForm.FormsSecurityInfo = Me.FormsSecurityInfo
        ' Merge copies the manager's rows into the dialog's dataset, so the dialog does not bind
        ' to the manager's table directly.
        HisForm.GarvoZaSummaryDataset.TRN_ITMHISTORY.Merge(Me.SystemManager.GetInvSummaryDataset.TRN_ITMHISTORY)
        HisForm.WHCombobox.SelectedValue = WHCombobox.SelectedValue
        HisForm.udYear.Value = udYear.Value
        ' The binding source and the grid are wired up only after the data is in place.
        HisForm.TRN_ITMHISTORYBindingSource.DataSource = HisForm.GarvoZaSummaryDataset
        HisForm.HistoryGrid.DataSource = HisForm.TRN_ITMHISTORYBindingSource
    End Sub
    ''' <summary>
    ''' Runs on every change to the text. It builds a prefix filter, for example "AB" becomes
    ''' ITEM_CODE LIKE 'AB*', and takes the first row that Select returns. Empty text gives LIKE
    ''' '*', which matches every row. When nothing matches, the position is left unchanged.
    ''' </summary>
    Private Sub SearchItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchItem.TextChanged

        Dim DRArr() As DataRow
        ' The radio button decides whether the code or the name is searched, and both branches
        ' then move the position the same way.
        If rbItemCode.Checked = True Then
            DRArr = GarvoZaSummaryDataset.TRN_ITEM_BAL.Select(String.Format("ITEM_CODE LIKE '{0}*'", EscapeLikeValue(SearchItem.Text)))
            If DRArr.Length > 0 Then
                ' Find looks the row up by ITEM_NO within the binding source's own view. That
                ' view's order can differ from the order Select returns rows in.
                TRN_ITEM_BALBindingSource.Position = TRN_ITEM_BALBindingSource.Find("ITEM_NO", CInt(DRArr(0).Item("ITEM_NO")))
            End If
        Else
            DRArr = GarvoZaSummaryDataset.TRN_ITEM_BAL.Select(String.Format("ITEM_NAME LIKE '{0}*'", EscapeLikeValue(SearchItem.Text)))
            If DRArr.Length > 0 Then
                TRN_ITEM_BALBindingSource.Position = TRN_ITEM_BALBindingSource.Find("ITEM_NO", CInt(DRArr(0).Item("ITEM_NO")))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Makes text safe to put inside a quoted DataColumn LIKE pattern. The wildcards * and %, and
    ''' the brackets themselves, are wrapped in brackets so they match literally. A single quote is
    ''' doubled so it cannot end the string literal. For example, 50%'s becomes 50[%]''s. Nothing
    ''' becomes an empty string, which the callers turn into a match-all pattern.
    ''' </summary>
    Friend Shared Function EscapeLikeValue(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        If value Is Nothing Then Return String.Empty
        For Each c As Char In value
            Select Case c
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Handling this event stops the grid's default error dialog, and HandleGridError decides what
    ''' happens instead.
    ''' </summary>
    Private Sub YearGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles YearGrid.DataError
        HandleGridError(sender, e)
    End Sub
End Class
