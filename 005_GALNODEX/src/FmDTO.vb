' Edits one order record made of three related tables held in a single dataset: the header in
' TRN_DTO, item lines in TRN_DTOD and target warehouses in TRN_DTOWH. Setting SystemManager must
' come first, because it loads the dataset and wires the binding sources. Each AddingNew handler
' then builds its own row, taking its key from SystemManager.GetKey and its defaults from the
' current master rows. Save commits every pending grid edit, sends the dataset through
' SystemManager and accepts the changes. Cancel instead rejects everything not yet accepted.
Imports ZalnoTia
Imports ZalnoTia.CSPOSDTODataset
Imports JalsaLia.clsCommon
Imports ZalnoTia.clsConst

Public Class FmDTO
    Inherits StdDBTranForm


    ''' <summary>
    ''' Set once an item has been picked in the dialog, so the next ITEM_CODE validation skips the
    ''' lookup the dialog already did. The duplicate check still runs. It is cleared at the end of
    ''' every ITEM_CODE validation of a non-null cell.
    ''' </summary>
    Private SkipItemCheck As Boolean = False
    ''' <summary>
    ''' A separate dataset holding a merged copy of the item table, used only as the source for the
    ''' item picker dialog. It is merged again after the item master form is opened from the grid.
    ''' </summary>
    Private ItemDB As GarvoZaItemDataset

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region


#Region "Property"
    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            Return MyBase.KeyInfo
        End Get
        Set(ByVal Value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = Value
        End Set
    End Property
#End Region

#Region "Overriden Sub/Fucntion"

    ''' <summary>
    ''' Item name, total price and the year field stay locked whatever InValue is. Every other input
    ''' follows InValue.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        TRN_DTODDataGridView.AllowUserToAddRows = InValue
        TRAN_CODETextBox.Enabled = InValue
        TRN_DTODDataGridView.Enabled = InValue
        TRAN_DATEDateTimePicker.Enabled = InValue
        MEMOTextBox.Enabled = InValue
        ACC_YEARNumericUpDown.Enabled = False
        ACC_MONTHNumericUpDown.Enabled = InValue
        btnAdd.Enabled = InValue
        WH_NAMEComboBox.Enabled = InValue
        TRN_DTODDataGridView.Enabled = InValue
        ITEM_NAMEColumn.ReadOnly = True
        TotalPriceColumn.ReadOnly = True
        WHNOComboBox.Enabled = InValue
        TRN_DTOWHDataGridView.Enabled = InValue

    End Sub

    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal Value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = Value
            ' The date range is loaded before any binding source gets its data source. The detail
            ' source is bound to the header source, not to the dataset, so it takes its list from
            ' the header source's current item.
            Try
                SystemManager.LoadCSPOSDTODataset(SystemInfo.StartDate, SystemInfo.EndDate)
                CSPOSDTODataset = SystemManager.GetCSPOSDTODataset
                Dataset = CSPOSDTODataset
                ItemDB = New GarvoZaItemDataset
                ItemDB.MST_ITEMS.Merge(CSPOSDTODataset.MST_ITEMS)

                MST_ITEMSBindingSource.DataSource = CSPOSDTODataset
                MSTWAREHOUSEBindingSource.DataSource = CSPOSDTODataset
                MSTWAREHOUSEBindingSource1.DataSource = CSPOSDTODataset
                TRN_DTOBindingSource.DataSource = CSPOSDTODataset
                TRN_DTODBindingSource.DataSource = TRN_DTOBindingSource
            Catch ex As Exception
                ' A socket failure shows a message and leaves the property with the base manager
                ' already set, but the dataset and bindings may not be loaded. Any other exception
                ' propagates to the caller.
                If TypeOf ex Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Exit Property
                End If
                Throw ex
            End Try
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return TRAN_CODETextBox
        End Get
    End Property

    ''' <summary>
    ''' The length check runs first; the server check only runs if it passes. The current record's
    ''' DTONO is sent along with the typed code to CheckDTOExists. With no current header row, the
    ''' code is accepted after the length check alone.
    ''' </summary>
    Private Sub TRAN_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TRAN_CODETextBox.Validating
        If CheckSkipValidate() Then Exit Sub
        e.Cancel = Not ValidateLength(TRAN_CODETextBox, True)
        If Not e.Cancel Then
            Dim drv As DataRowView = TRN_DTOBindingSource.Current
            If Not drv Is Nothing Then
                If SystemManager.CheckDTOExists(TRAN_CODETextBox.Text, drv("DTONO")) Then
                    SetFormError(TRAN_CODETextBox, "DTO# already exists, please key in another no. !")
                    e.Cancel = True
                Else
                    SetFormError(TRAN_CODETextBox, "")
                    e.Cancel = False
                End If
            Else
                e.Cancel = False
            End If
        End If
    End Sub
#End Region

    Private Sub MEMOTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MEMOTextBox.Validating
        e.Cancel = Not ValidateLength(MEMOTextBox, False)
    End Sub

    Private Sub TRN_DTODDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TRN_DTODDataGridView.DataError
        HandleGridError(sender, e)
    End Sub


    Private Sub FmDTO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindDataSource(TRN_DTOBindingSource)
        BrowseGrid.Select()
    End Sub


    ''' <summary>
    ''' CancelEdit first drops the pending edit on each source. RejectChanges then returns all three
    ''' tables to their last accepted state. This also removes rows the AddingNew handlers and
    ''' btnAdd inserted since the last save.
    ''' </summary>
    Private Sub FmDTO_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnCancelClick
        TRN_DTOBindingSource.CancelEdit()
        TRN_DTODBindingSource.CancelEdit()
        TRN_DTOWHBindingSource.CancelEdit()

        CSPOSDTODataset.TRN_DTO.RejectChanges()
        CSPOSDTODataset.TRN_DTOD.RejectChanges()
        CSPOSDTODataset.TRN_DTOWH.RejectChanges()
    End Sub

    ''' <summary>
    ''' EndEdit commits any open edit on the previous header before the new row is built. The
    ''' default warehouse comes from MSTWAREHOUSEBindingSource1's current row. The row is added to
    ''' the table directly and handed back through e.NewObject, so the binding source does not
    ''' create one of its own.
    ''' </summary>
    Private Sub TRN_DTOBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_DTOBindingSource.AddingNew
        TRN_DTOBindingSource.EndEdit()
        Dim drv As DataRowView = MSTWAREHOUSEBindingSource1.Current
        Dim dr As CSPOSDTODataset.TRN_DTORow = CSPOSDTODataset.TRN_DTO.NewTRN_DTORow
        dr("DTONO") = SystemManager.GetKey("DTONO")
        dr("WHNO") = drv("WHNO")
        dr("TRAN_CODE") = ""
        dr("TRAN_DATE") = SystemInfo.BusinessDate
        dr("MEMO") = ""
        dr("DTO_AMT") = 0
        dr("ACC_YEAR") = SystemInfo.BusinessPeriod.AccYear
        dr("ACC_MONTH") = SystemInfo.BusinessPeriod.AccPeriod
        CSPOSDTODataset.TRN_DTO.AddTRN_DTORow(dr)
        e.NewObject = dr
        TRN_DTOBindingSource.Position = TRN_DTOBindingSource.Count
    End Sub

    ''' <summary>
    ''' The new warehouse line is tied to the current header's DTONO. Its warehouse comes from
    ''' MSTWAREHOUSEBindingSource, not from the combo used by btnAdd, and no duplicate check is made
    ''' here.
    ''' </summary>
    Private Sub TRN_DTOWHBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_DTOWHBindingSource.AddingNew
        TRN_DTOWHBindingSource.EndEdit()
        Dim drv As DataRowView = MSTWAREHOUSEBindingSource.Current
        Dim drvDTO As DataRowView = TRN_DTOBindingSource.Current
        Dim dr As CSPOSDTODataset.TRN_DTOWHRow = CSPOSDTODataset.TRN_DTOWH.NewTRN_DTOWHRow
        dr("DTOWHNO") = SystemManager.GetKey("DTOWHNO")
        dr("DTONO") = drvDTO("DTONO")
        dr("WHNO") = drv("WHNO")

        CSPOSDTODataset.TRN_DTOWH.AddTRN_DTOWHRow(dr)
        e.NewObject = dr
        TRN_DTOWHBindingSource.Position = TRN_DTOWHBindingSource.Count
    End Sub



    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim drv As DataRowView = TRN_DTOBindingSource.Current
        ' Values go into the filter unquoted, so header 12 with warehouse 3 gives "(DTONO=12) AND
        ' (WHNO=3)". A match means this warehouse is already on the order.
        Dim dr() As DataRow = CSPOSDTODataset.TRN_DTOWH.Select(String.Format("(DTONO={0}) AND (WHNO={1})", drv("DTONO"), WH_NAMEComboBox.SelectedValue))
        If dr.Length = 0 Then
            Dim drNew As CSPOSDTODataset.TRN_DTOWHRow = CSPOSDTODataset.TRN_DTOWH.NewTRN_DTOWHRow
            drNew("DTOWHNO") = SystemManager.GetKey("DTOWHNO")
            drNew("DTONO") = drv("DTONO")
            drNew("WHNO") = WH_NAMEComboBox.SelectedValue
            ' The row goes straight into the table, bypassing TRN_DTOWHBindingSource's AddingNew
            ' handler.
            CSPOSDTODataset.TRN_DTOWH.AddTRN_DTOWHRow(drNew)
        Else
            MsgBox(String.Format("Warehouse {0} already added !", WH_NAMEComboBox.Text))
        End If

    End Sub

    Private Sub WH_NAMEComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles WH_NAMEComboBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The event args are passed as Nothing; btnAdd_Click does not read them.
            btnAdd_Click(btnAdd, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' EndEdit on all three sources pushes pending grid edits into the tables so the save includes
    ''' them. AcceptChanges afterwards marks the rows unchanged, so a later Cancel cannot undo saved
    ''' work. If the save throws, the changes stay pending.
    ''' </summary>
    Private Sub FmDTO_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnSaveClick
        TRN_DTOBindingSource.EndEdit()
        TRN_DTODBindingSource.EndEdit()
        TRN_DTOWHBindingSource.EndEdit()
        SystemManager.SaveCSPOSDTODataset(CSPOSDTODataset)
        CSPOSDTODataset.TRN_DTO.AcceptChanges()
        CSPOSDTODataset.TRN_DTOD.AcceptChanges()
        CSPOSDTODataset.TRN_DTOWH.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Both checks run independently, so with no warehouses and no items the user sees both
    ''' messages.
    ''' </summary>
    Private Sub FmDTO_BeforeNewAndEdit(ByVal Sender As System.Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles MyBase.BeforeNewAndEdit
        If e.IsNew Then
            If CSPOSDTODataset.MST_WAREHOUSE.Count = 0 Then
                MsgBox("Please create warehouse first !")
                e.Cancel = True
            End If
            If CSPOSDTODataset.MST_ITEMS.Count = 0 Then
                MsgBox("Please create item first !")
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub WH_NAMEComboBox_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles WH_NAMEComboBox.PreviewKeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter as an input key lets the combo's KeyDown handler receive it and add
            ' the warehouse.
            e.IsInputKey = True
        End If
    End Sub

    Private Sub TRN_DTODBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_DTODBindingSource.AddingNew
        TRN_DTOBindingSource.EndEdit()
        TRN_DTODBindingSource.EndEdit()
        Dim dr As CSPOSDTODataset.TRN_DTODRow = CSPOSDTODataset.TRN_DTOD.NewTRN_DTODRow
        ' Item choice starts from the item source's current row. If it has none, the source falls
        ' back to the first row.
        Dim drv As DataRowView = MST_ITEMSBindingSource.Current
        If drv Is Nothing Then
            MST_ITEMSBindingSource.Position = 0
            drv = MST_ITEMSBindingSource.Current
        End If
        dr("DTODNO") = SystemManager.GetKey("DTODNO")
        dr("DTONO") = CType(TRN_DTOBindingSource.Current, DataRowView)("DTONO")
        ' Walks forward past inactive items. For example, if the positions hold inactive,
        ' inactive, active, the line gets the third item. Items before the start position are
        ' never looked at. If no active item follows, the last item is used even when it is
        ' inactive.
        Do While Not CBool(drv("ISACTIVE")) And (MST_ITEMSBindingSource.Position < MST_ITEMSBindingSource.Count - 1)
            MST_ITEMSBindingSource.Position += 1
            drv = MST_ITEMSBindingSource.Current
        Loop
        dr("ITEM_NO") = drv("ITEM_NO")
        dr("ITEM_CODE") = drv("ITEM_CODE")
        dr("ITEM_NAME") = drv("ITEM_NAME")
        dr("QTY") = 1
        dr("UNIT_PRICE") = drv("UNIT_PRICE")
        dr("STD_COST") = drv("STD_COST")

        CSPOSDTODataset.TRN_DTOD.AddTRN_DTODRow(dr)
        e.NewObject = dr
        TRN_DTODBindingSource.Position = TRN_DTODBindingSource.Count

    End Sub

    Private Sub TRN_DTODDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TRN_DTODDataGridView.CellValidating
        ' The test reads the cell's stored value, not the typed text. So a cell still holding
        ' DBNull skips all item checks.
        If Not TRN_DTODDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value Is System.DBNull.Value Then
            If TRN_DTODDataGridView.Columns(e.ColumnIndex).DataPropertyName = "ITEM_CODE" Then
                Dim drv As DataRowView = TRN_DTODBindingSource.Current
                If Not SkipItemCheck Then
                    If CStr(e.FormattedValue) = "" Then
                        ' An emptied item code removes the whole line, once the grid has ended its
                        ' edit (Mono's grid fails on a row removed under it). drv is then Nothing,
                        ' which is why the duplicate check tests for Nothing.
                        BeginInvoke(New MethodInvoker(Sub() TRN_DTODDataGridView.CurrentCell = Nothing))
                        BeginInvoke(New MethodInvoker(AddressOf drv.Delete))
                        drv = Nothing
                    Else
                        Dim itemcode As String = e.FormattedValue
                        ' Doubling quotes keeps the code inside the quoted filter literal. For
                        ' example, A'B becomes 'A''B'.
                        itemcode = itemcode.Replace("'", "''")
                        Dim dr() As DataRow = CSPOSDTODataset.MST_ITEMS.Select("ITEM_CODE='" + itemcode + "'")
                        If dr.Length > 0 Then
                            drv.BeginEdit()
                            drv("ITEM_NO") = dr(0)("ITEM_NO")
                            drv("ITEM_NAME") = dr(0)("ITEM_NAME")
                            drv("UNIT_PRICE") = dr(0)("UNIT_PRICE")
                            ' The found item's number, name, price and cost overwrite the line's;
                            ' the code typed stays as entered.
                            drv("STD_COST") = dr(0)("STD_COST")
                            drv.EndEdit()
                        Else
                            MsgBox("Item not found !")
                            e.Cancel = True
                        End If
                    End If
                End If
                If Not e.Cancel Then
                    If Not drv Is Nothing Then
                        Dim dr() As DataRow = CSPOSDTODataset.TRN_DTOD.Select(String.Format( _
                                                        "(DTODNO <> {0}) AND " + _
                                                        "(DTONO = {1}) AND " + _
                                                        "(ITEM_NO = {2})", drv("DTODNO"), drv("DTONO"), drv("ITEM_NO")))
                        If dr.Length > 0 Then
                            MsgBox("Item already entered !")
                            e.Cancel = True
                        Else
                            e.Cancel = False
                        End If
                    End If
                End If
                SkipItemCheck = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' After the item master form closes, its table is merged into ItemDB so the picker sees the
    ''' current items.
    ''' </summary>
    Private Sub TRN_DTODDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TRN_DTODDataGridView.CellContentClick
        If TRN_DTODDataGridView.Columns(e.ColumnIndex).Name = "ItemButton" Then
            CallForm("CSAccInventory.FmItemMaster", "MST_ITEMS", "", "")

            ItemDB.MST_ITEMS.Merge(CSPOSDTODataset.MST_ITEMS)
        End If
    End Sub

    Private Sub TRN_DTODDataGridView_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        ' Space and Escape are marked as input keys so the edit box's KeyDown handler gets them.
        If e.KeyCode = Keys.Space Or e.KeyCode = Keys.Escape Then
            e.IsInputKey = True
        End If
    End Sub

    ''' <summary>
    ''' Attached to the grid's text edit control, so sender is that TextBox. Acts only while the
    ''' first selected cell is in the ITEM_CODE column. Space opens the picker, plus and minus
    ''' change the quantity, and Escape cancels the cell edit.
    ''' </summary>
    Private Sub TRN_DTODDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If TRN_DTODDataGridView.SelectedCells.Count > 0 Then
            If TRN_DTODDataGridView.Columns(TRN_DTODDataGridView.SelectedCells(0).ColumnIndex).DataPropertyName = "ITEM_CODE" Then
                Dim drv As DataRowView = TRN_DTODBindingSource.Current
                If e.KeyCode = Keys.Space Then
                    Dim txt As TextBox = CType(sender, TextBox)
                    Dim f As New CSAccInventory.FmItemDlg
                    f.Dataset = ItemDB
                    ' The picker lists active items only and opens with the text typed so far.
                    f.MST_ITEMSBindingSource.Filter = "ISACTIVE=1"
                    f.SearchText(txt.Text)
                    If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                        If f.ItemNo <> -1 Then
                            ' Ending any open edit first means the picked values start a fresh
                            ' edit on the line.
                            drv.EndEdit()
                            drv.BeginEdit()
                            drv("ITEM_CODE") = f.ItemCode
                            drv("ITEM_NO") = f.ItemNo
                            drv("ITEM_NAME") = f.ItemName
                            drv("UNIT_PRICE") = f.Price
                            drv("STD_COST") = f.Cost
                            drv.EndEdit()
                            ' The edit box shows the picked code too, as the end of the edit writes its text back.
                            txt.Text = f.ItemCode
                            ' Moving the item source to the picked item makes the next new line
                            ' start its item search there.
                            MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITEM_NO", f.ItemNo)
                            SkipItemCheck = True
                        End If
                        ' The space is suppressed whenever the dialog returns OK, even when no
                        ' item was chosen.
                        e.SuppressKeyPress = True
                    End If
                    f.Dispose()
                ElseIf e.KeyCode = Keys.Add Or e.KeyCode = Keys.Oemplus Then
                    drv.EndEdit()
                    drv.BeginEdit()
                    drv("QTY") = CInt(drv("QTY")) + 1
                    drv.EndEdit()
                    e.SuppressKeyPress = True
                ElseIf e.KeyCode = Keys.Subtract Or e.KeyCode = Keys.OemMinus Then
                    drv.EndEdit()
                    drv.BeginEdit()
                    ' Quantity never drops below 1. A quantity of 3 becomes 2, and 1 stays 1.
                    If CInt(drv("QTY")) > 1 Then
                        drv("QTY") = CInt(drv("QTY")) - 1
                    End If
                    drv.EndEdit()
                    e.SuppressKeyPress = True
                ElseIf e.KeyCode = Keys.Escape Then
                    TRN_DTODDataGridView.CancelEdit()
                End If

            End If
        End If
    End Sub

    Private Sub TRN_DTODDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Swallows the space character so the key that opens the picker never lands in the item
        ' code text.
        If e.KeyChar = " "c Then
            e.Handled = True
        End If
    End Sub


    Private Sub TRN_DTODDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles TRN_DTODDataGridView.EditingControlShowing
        If TypeOf (e.Control) Is TextBox Then
            Dim txt As TextBox = CType(e.Control, TextBox)
            ' The grid reuses its editing control, so each handler is removed before being added
            ' again. This keeps exactly one subscription per event.
            RemoveHandler txt.PreviewKeyDown, AddressOf TRN_DTODDataGridView_PreviewKeyDown
            RemoveHandler txt.KeyDown, AddressOf TRN_DTODDataGridView_KeyDown
            RemoveHandler txt.KeyPress, AddressOf TRN_DTODDataGridView_KeyPress

            AddHandler txt.PreviewKeyDown, AddressOf TRN_DTODDataGridView_PreviewKeyDown
            AddHandler txt.KeyDown, AddressOf TRN_DTODDataGridView_KeyDown
            AddHandler txt.KeyPress, AddressOf TRN_DTODDataGridView_KeyPress
        End If
    End Sub

    ''' <summary>
    ''' The item check runs only if the warehouse check passed, so at most one message appears. The
    ''' counts are those of the binding sources' current lists.
    ''' </summary>
    Private Sub FmDTO_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforesbtnSaveclick
        If TRN_DTOWHBindingSource.Count = 0 Then
            MsgBox("Must have at least one warehouse to send item(s) !")
            e.Cancel = True
        End If
        If Not e.Cancel Then
            If TRN_DTODBindingSource.Count = 0 Then
                MsgBox("Must have at least one item to send !")
                e.Cancel = True
            End If
        End If
        If Not e.Cancel Then
            TRN_DTOBindingSource.EndEdit()
            ' The header amount is copied from its TOTAL_PRICE column just before saving.
            CType(TRN_DTOBindingSource.Current, DataRowView)("DTO_AMT") = CType(TRN_DTOBindingSource.Current, DataRowView)("TOTAL_PRICE")
        End If
    End Sub

    Private Sub btnWarehous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWarehous.Click
        CallForm("CSAccInventory.FmWarehouse", "MST_WAREHOUSE", "", "")
        WHNOComboBox.BindingContext = WHNOComboBox.BindingContext
        WH_NAMEComboBox.BindingContext = WH_NAMEComboBox.BindingContext
    End Sub

    Private Sub TRN_DTOWHDataGridView_UserDeletingRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles TRN_DTOWHDataGridView.UserDeletingRow
        ' Deleting a target warehouse is cancelled unless the order is a new, unsaved record.
        If Me.DBStatus <> ZalnoTia.FormDBStatus.NewData Then
            MsgBox("Warehouse can only be delete during insert of new records !")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Does the same as btnWarehous_Click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CallForm("CSAccInventory.FmWarehouse", "MST_WAREHOUSE", "", "")
        WHNOComboBox.BindingContext = WHNOComboBox.BindingContext
        WH_NAMEComboBox.BindingContext = WH_NAMEComboBox.BindingContext
    End Sub


End Class
