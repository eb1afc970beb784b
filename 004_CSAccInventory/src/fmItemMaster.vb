' Edits item master rows held in a dataset from the system manager, with lookup lists for item
' types, accounts, colours, sizes, groups and two classes bound to that same dataset. Assigning
' SystemManager loads the dataset and wires every binding source, and the Load handler then hands
' MST_ITEMSBindingSource to the base form. New rows get defaults in AddingNew from the current
' lookup rows, field and barcode handlers validate input, and the pre-save handler rejects
' duplicate names or codes before the save handler writes and accepts changes. A restartable timer
' refreshes the group name label after navigation, and TextBox1 and TextBox2 form a small unit
' price calculator.
Imports ZalnoTia
Imports ZalnoTia.CSAccInvDataset

Public Class fmItemMaster
    ''' <summary>
    ''' One flag switches every bound editor and GSTGrp together; TextBox1 and TextBox2 are not in
    ''' this list, so the price calculator stays usable in every state.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        ITEM_CODETextBox.Enabled = InValue
        ITEM_NAMETextBox.Enabled = InValue
        ITEM_TYPE_NOComboBox.Enabled = InValue
        UNIT_PRICETextBox.Enabled = InValue
        STD_COSTTextBox.Enabled = InValue
        MEMOTextBox.Enabled = InValue
        COGS_ACCComboBox.Enabled = InValue
        INV_ACCComboBox.Enabled = InValue
        COLOR_CODEComboBox.Enabled = InValue
        SIZE_CODEComboBox.Enabled = InValue
        ITEM_CODETextBox.Enabled = InValue
        ITMGRP_CODETextBox.Enabled = InValue
        ISACTIVECheckBox.Enabled = InValue
        BARCODE1TextBox.Enabled = InValue
        BARCODE2TextBox.Enabled = InValue
        BARCODE3TextBox.Enabled = InValue
        BARCODE4TextBox.Enabled = InValue
        BARCODE5TextBox.Enabled = InValue
        CLASS1_CODEComboBox.Enabled = InValue
        CLASS2_CODEComboBox.Enabled = InValue
        GSTGrp.Enabled = InValue
    End Sub
    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As ZalnoTia.IZalnoTia)

            ' The base value is stored first because the calls below read it back through the
            ' SystemManager getter.
            MyBase.SystemManager = value
            ' Both loads run before the dataset is fetched, and every binding source then takes
            ' the same dataset object, so lookups and the item table share one set of rows.
            Try
                SystemManager.LoadGarvoZaDataset()
                SystemManager.LoadGarvoZaDataset_ItmGrp()
                CSAccInvDataset = SystemManager.GetGarvoZaDataset()
                Dataset = CSAccInvDataset
                MST_ITEMSBindingSource.DataSource = CSAccInvDataset
                MSTITEMTYPEBindingSource.DataSource = CSAccInvDataset
                MSTACCOUNTBindingSource1.DataSource = CSAccInvDataset
                MSTACCOUNTBindingSource2.DataSource = CSAccInvDataset
                MSTITMCOLORBindingSource.DataSource = CSAccInvDataset
                MSTITMSIZEBindingSource.DataSource = CSAccInvDataset
                MST_ITMGRPBindingSource.DataSource = CSAccInvDataset
                MSTCLASS1BindingSource.DataSource = CSAccInvDataset
                MSTCLASS2BindingSource.DataSource = CSAccInvDataset
            Catch ex As Exception
                ' A socket failure shows a message and leaves the setter with the manager already
                ' stored but the bindings unchanged; every other exception is thrown on to the
                ' caller.
                If TypeOf (ex) Is Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Exit Property
                End If
                Throw ex
            End Try
        End Set
    End Property

    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            ' The getter needs a current item row; ITEM_NO is copied into both KeyNo and KeyCode
            ' of m_KeyInfo, and then the base value is returned.
            m_KeyInfo.KeyNo = CType(MST_ITEMSBindingSource.Current, DataRowView)("ITEM_NO")
            m_KeyInfo.KeyCode = CType(MST_ITEMSBindingSource.Current, DataRowView)("ITEM_NO")
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            ' In edit mode focus goes to TextBox2 only when both calculator boxes hold text; in
            ' that mode otherwise, and in every other state, the item code box comes first.
            If DBStatus = FormDBStatus.EDIT Then
                If TextBox1.Text <> "" And TextBox2.Text <> "" Then
                    Return TextBox2
                Else
                    Return ITEM_CODETextBox
                End If
            End If
            Return ITEM_CODETextBox
        End Get
    End Property


    Private Sub FmItemMaster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The calculator boxes start at "0" so the Return key calculation in TextBox2 can parse
        ' both values without further input.
        BindDataSource(MST_ITEMSBindingSource)
        TextBox1.Text = "0"
        TextBox2.Text = "0"
    End Sub


    Private Sub btnItemType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItemType.Click
        CallForm("CSAccInventory.FmItemType", "MST_ITEM_TYPE", "", "")
        ITEM_CODETextBox.BindingContext = ITEM_CODETextBox.BindingContext
    End Sub

    Private Sub btnAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvAcc.Click, btnCOGSAcc.Click
        ' One handler serves both account buttons, so both account combos are touched whichever
        ' button opened the account form.
        CallForm("IxveRio.FmAccount", "MST_ACCOUNT", "", "")
        COGS_ACCComboBox.BindingContext = COGS_ACCComboBox.BindingContext
        INV_ACCComboBox.BindingContext = INV_ACCComboBox.BindingContext
    End Sub


    Private Sub fmItemMaster_tsbtnSaveClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        ' EndEdit pushes pending control values into the row before saving; AcceptChanges
        ' afterwards marks the rows unchanged, so a later cancel's RejectChanges cannot roll back
        ' what was saved.
        MST_ITEMSBindingSource.EndEdit()
        SystemManager.SaveGarvoZaDataset(CSAccInvDataset)

        CSAccInvDataset.MST_ITEMS.AcceptChanges()
    End Sub

    Private Sub fmItemMaster_tsbtnCancelClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        ' CancelEdit drops the uncommitted edit, then RejectChanges returns every MST_ITEMS row to
        ' its last accepted state, which also removes a row appended by AddingNew.
        MST_ITEMSBindingSource.CancelEdit()
        CSAccInvDataset.MST_ITEMS.RejectChanges()
    End Sub


    Private Sub fmItemMaster_BeforeNewAndEdit(ByVal Sender As System.Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.BeforeNewAndEdit
        ' Only new items are checked, because AddingNew reads the current row of each of these
        ' three sources; every empty source shows its own message and any one of them cancels.
        If e.IsNew Then
            e.Cancel = False
            If MSTACCOUNTBindingSource1.Count = 0 Then
                MsgBox("Cost Of Good Sold account record required !")
                e.Cancel = True
            End If
            If MSTACCOUNTBindingSource2.Count = 0 Then
                MsgBox("Inventory acocunt record required !")
                e.Cancel = True
            End If
            If MSTITEMTYPEBindingSource.Count = 0 Then
                MsgBox("Item Type account record required !")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub MST_ITEMSBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_ITEMSBindingSource.AddingNew
        ' The row is filled, appended to MST_ITEMS and handed back as e.NewObject; type and both
        ' accounts default to whichever lookup rows are current, and Position is aimed at the end
        ' of the list where the row was added.
        Dim NewRow As ZalnoTia.CSAccInvDataset.MST_ITEMSRow = CSAccInvDataset.MST_ITEMS.NewMST_ITEMSRow()
        Dim TypeRow, COGSRow, InvRow As DataRowView
        TypeRow = MSTITEMTYPEBindingSource.Current
        COGSRow = MSTACCOUNTBindingSource1.Current
        InvRow = MSTACCOUNTBindingSource2.Current
        ' GetKey is called once per new row to supply ITEM_NO, which later checks use to tell this
        ' item from the others.
        NewRow("ITEM_NO") = SystemManager.GetKey("ITEMNO")
        NewRow("ITEM_CODE") = ""
        NewRow("ITEM_NAME") = ""
        NewRow("ITEM_TYPE_NO") = TypeRow("ITEM_TYPE_NO")
        NewRow("UNIT_PRICE") = 0
        NewRow("STD_COST") = 0
        NewRow("COGS_ACC") = COGSRow("ACC_CODE")
        NewRow("INV_ACC") = InvRow("ACC_CODE")
        NewRow("MEMO") = ""
        NewRow("ISACTIVE") = True
        NewRow("BARCODE1") = ""
        NewRow("BARCODE2") = ""
        NewRow("BARCODE3") = ""
        NewRow("BARCODE4") = ""
        NewRow("BARCODE5") = ""
        e.NewObject = NewRow
        CSAccInvDataset.MST_ITEMS.AddMST_ITEMSRow(NewRow)
        MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Count
    End Sub

    ''' <summary>
    ''' ITEM_CODE and ITEM_NAME pass True to ValidateLength where the group code and memo pass
    ''' False; when CheckSkipValidate returns True the check is skipped and e.Cancel is left alone.
    ''' </summary>
    Private Sub ITEM_CODETextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ITEM_CODETextBox.Validating
        If CheckSkipValidate() Then Return
        e.Cancel = Not ValidateLength(ITEM_CODETextBox, True)
    End Sub

    Private Sub ITEM_NAMETextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ITEM_NAMETextBox.Validating
        If CheckSkipValidate() Then Return
        e.Cancel = Not ValidateLength(ITEM_NAMETextBox, True)
    End Sub

    Private Sub fmItemMaster_BeforesbtnSaveclick(ByVal sender As System.Object, _
                                       ByVal e As System.ComponentModel.CancelEventArgs) _
                               Handles Me.BeforesbtnSaveclick
        ' Quotes are doubled because the values go into a DataTable.Select literal, so O'Neil
        ' becomes 'O''Neil'. The filter skips this row's own ITEM_NO and matches on name or code,
        ' so saving item 5 with code A1 while item 7 has A1 finds one row and cancels the save.
        ' Only rows loaded in MST_ITEMS are searched.
        Dim ItemRow As DataRowView = CType(MST_ITEMSBindingSource.Current, DataRowView)
        Dim HDAccName As String = ItemRow("ITEM_NAME")
        Dim HDAccCode As String = ItemRow("ITEM_CODE")
        Dim HDs As DataRow()
        HDAccName = HDAccName.Replace("'", "''")
        HDAccCode = HDAccCode.Replace("'", "''")
        HDs = CSAccInvDataset.MST_ITEMS.Select(String.Format("(ITEM_NO<>{0}) AND ((ITEM_NAME='{1}') OR (ITEM_CODE='{2}'))", ItemRow("ITEM_NO"), HDAccName, HDAccCode))
        If HDs.Length > 0 Then
            MsgBox("Item# or Item Name already exists, please use another Item# or Item Name !")
            e.Cancel = True
        End If
    End Sub

    Private Sub fmItemMaster_BeforeDelete(ByVal sender As System.Object, _
                                          ByVal e As System.ComponentModel.CancelEventArgs) _
                              Handles Me.BeforeDelete
        ' With no current row the handler returns without cancelling; otherwise CheckItemExists
        ' decides, and an item it reports as used cannot be deleted.
        Dim CurrentRow As DataRowView = MST_ITEMSBindingSource.Current
        If CurrentRow Is Nothing Then Return
        If SystemManager.CheckItemExists(CurrentRow("ITEM_NO")) Then
            MsgBox("Cannot delete item if transaction exists !")
            e.Cancel = True
        End If
    End Sub


    Private Sub btnColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColor.Click
        CallForm("CSAccInventory.FmItmColor", "MST_ITMCOLOR", "", "")
    End Sub

    Private Sub btnSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSize.Click
        CallForm("CSAccInventory.FmItmSize", "MST_ITMSIZE", "", "")
    End Sub

    Private Sub btnItemGrp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItemGrp.Click
        CallForm("CSAccInventory.FmItmGrp", "MST_ITMGRP", "", "")
    End Sub

    Private Sub ITMGRP_CODETextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ITMGRP_CODETextBox.KeyDown
        ' Space opens the group picker, which receives a merged copy of the loaded groups; on OK
        ' both the code and the label are filled. SuppressKeyPress and Handled keep the space out
        ' of the text, and the KeyPress handler below discards typed spaces as well.
        If e.KeyCode = Keys.Space Then
            Dim Dlg As New fmItmGrpDlg
            Dlg.GarvoZaItemDataset.MST_ITMGRP.Merge(CSAccInvDataset.MST_ITMGRP)
            If Dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ITMGRP_CODETextBox.Text = Dlg.ItmGrpCode
                lbItmGrpName.Text = Dlg.ItmGrpName
            End If
            ' The dialog is disposed only after its ItmGrpCode and ItmGrpName have been read.
            Dlg.Dispose()
            e.SuppressKeyPress = True
            e.Handled = True
        End If
    End Sub

    Private Sub MST_ITEMSBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MST_ITEMSBindingSource.PositionChanged
        ' Turning the timer off and on restarts its interval, so fast navigation runs the group
        ' lookup once, after movement stops.
        Timer1.Enabled = False
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The tick turns itself off so each restart gives one lookup; the label is cleared first,
        ' so no row, a null group code or an unknown code all leave it blank.
        Timer1.Enabled = False
        lbItmGrpName.Text = ""
        Dim DRV As DataRowView = MST_ITEMSBindingSource.Current
        If DRV Is Nothing Then Return
        If DRV("ITMGRP_CODE") Is DBNull.Value Then Return

        ' FindByITMGRP_CODE is a key lookup in the local MST_ITMGRP table, so groups not loaded
        ' into the dataset show no name.
        Dim ItmGrpRow As DataRow = CSAccInvDataset.MST_ITMGRP.FindByITMGRP_CODE(DRV("ITMGRP_CODE"))
        If ItmGrpRow Is Nothing Then Return
        lbItmGrpName.Text = ItmGrpRow("ITMGRP_NAME")
    End Sub

    Private Sub ITMGRP_CODETextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ITMGRP_CODETextBox.Validating
        If CheckSkipValidate() Then Return
        e.Cancel = Not ValidateLength(ITMGRP_CODETextBox, False)
    End Sub

    Private Sub MEMOTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MEMOTextBox.Validating
        If CheckSkipValidate() Then Return
        e.Cancel = Not ValidateLength(MEMOTextBox, False)
    End Sub

    Private Sub ITMGRP_CODETextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ITMGRP_CODETextBox.KeyPress
        If e.KeyChar = " " Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all five barcode boxes, and an empty box always passes. The value is
    ''' first compared with the other four boxes on the form, so BARCODE3 = "123" with BARCODE1 =
    ''' "123" is flagged at once.
    ''' </summary>
    Private Sub ValidateBarcode(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles BARCODE5TextBox.Validating, BARCODE4TextBox.Validating, BARCODE3TextBox.Validating, BARCODE2TextBox.Validating, BARCODE1TextBox.Validating
        If CheckSkipValidate() Then Return
        If String.IsNullOrEmpty(CType(sender, TextBox).Text) Then Return
        Dim CurrentBarcodeBox As TextBox = CType(sender, TextBox)
        If CurrentBarcodeBox IsNot BARCODE1TextBox Then
            If CurrentBarcodeBox.Text = BARCODE1TextBox.Text Then
                SetFormError(CurrentBarcodeBox, "Barcode already exists !")
                e.Cancel = True
            End If
        End If
        If CurrentBarcodeBox IsNot BARCODE2TextBox Then
            If CurrentBarcodeBox.Text = BARCODE2TextBox.Text Then
                SetFormError(CurrentBarcodeBox, "Barcode already exists !")
                e.Cancel = True
            End If
        End If
        If CurrentBarcodeBox IsNot BARCODE3TextBox Then
            If CurrentBarcodeBox.Text = BARCODE3TextBox.Text Then
                SetFormError(CurrentBarcodeBox, "Barcode already exists !")
                e.Cancel = True
            End If
        End If
        If CurrentBarcodeBox IsNot BARCODE4TextBox Then
            If CurrentBarcodeBox.Text = BARCODE4TextBox.Text Then
                SetFormError(CurrentBarcodeBox, "Barcode already exists !")
                e.Cancel = True
            End If
        End If
        If CurrentBarcodeBox IsNot BARCODE5TextBox Then
            If CurrentBarcodeBox.Text = BARCODE5TextBox.Text Then
                SetFormError(CurrentBarcodeBox, "Barcode already exists !")
                e.Cancel = True
            End If
        End If
        ' The table is searched only when the item's own boxes have no clash. Other items are
        ' matched by ITEM_NO, not ITEM_CODE, and each barcode column is checked in turn.
        If Not e.Cancel Then
            Dim ItemNo As Integer = CType(MST_ITEMSBindingSource.Current, DataRowView)("ITEM_NO")
            Dim BarcodeText As String = CType(sender, TextBox).Text.Replace("'", "''")
            ' Each column is searched only when the previous one found nothing; the first hit sets
            ' the error and cancels, and only when all five searches are empty is the error
            ' cleared.
            Dim Rows() As DataRow = CSAccInvDataset.MST_ITEMS.Select(String.Format("(ITEM_NO <> {0}) AND (BARCODE1='{1}')", ItemNo, BarcodeText))

            If Rows.Length = 0 Then
                Rows = CSAccInvDataset.MST_ITEMS.Select(String.Format("(ITEM_NO <> {0}) AND (BARCODE2='{1}')", ItemNo, BarcodeText))
                If Rows.Length = 0 Then
                    Rows = CSAccInvDataset.MST_ITEMS.Select(String.Format("(ITEM_NO <> {0}) AND (BARCODE3='{1}')", ItemNo, BarcodeText))
                    If Rows.Length = 0 Then
                        Rows = CSAccInvDataset.MST_ITEMS.Select(String.Format("(ITEM_NO <> {0}) AND (BARCODE4='{1}')", ItemNo, BarcodeText))
                        If Rows.Length = 0 Then
                            Rows = CSAccInvDataset.MST_ITEMS.Select(String.Format("(ITEM_NO <> {0}) AND (BARCODE5='{1}')", ItemNo, BarcodeText))
                            If Rows.Length = 0 Then
                                ' An empty message removes any error left on this box by an
                                ' earlier failed check.
                                SetFormError(sender, "")
                                e.Cancel = False
                            Else
                                SetFormError(sender, "Barcode already exists !")
                                e.Cancel = True
                            End If
                        Else
                            SetFormError(sender, "Barcode already exists !")
                            e.Cancel = True
                        End If
                    Else
                        SetFormError(sender, "Barcode already exists !")
                        e.Cancel = True
                    End If
                Else
                    SetFormError(sender, "Barcode already exists !")
                    e.Cancel = True
                End If
            Else
                SetFormError(sender, "Barcode already exists !")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub TextBox1_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox1.Validating
        Dim DecValue As Decimal
        ' Bad input only shows a message; e.Cancel is untouched, so focus may leave, and the
        ' Return key calculation then does nothing because its parse fails.
        If Not Decimal.TryParse(TextBox1.Text, DecValue) Then
            MsgBox("Please enter decimal (etc. 0.1 for 10%) to calculate !")
        End If
    End Sub

    Private Sub TextBox2_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox2.Validating
        Dim DecValue As Decimal
        If Not Decimal.TryParse(TextBox2.Text, DecValue) Then
            ' Like TextBox1, this only warns and never blocks leaving the box.
            MsgBox("Please enter decimal (etc. 10 or 10.00) Only!")
        End If
    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        ' The rate is read as a percentage: a price of 118 with a rate of 18 gives 118 / 1.18 =
        ' 100.00, rounded to two places. If either box fails to parse, the unit price is left as
        ' it was.
        If e.KeyCode = Keys.Return Then
            Dim Price As Decimal
            Dim Rate As Decimal
            If Decimal.TryParse(TextBox2.Text, Price) Then
                If Decimal.TryParse(TextBox1.Text, Rate) Then
                    UNIT_PRICETextBox.Text = Math.Round(Price / (1 + Rate / 100D), 2)
                End If
            End If
        End If
    End Sub

    Private Sub TextBox2_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles TextBox2.PreviewKeyDown
        ' Marking Return as an input key makes it reach TextBox2_KeyDown as ordinary input instead
        ' of being taken by the form's own key handling.
        If e.KeyCode = Keys.Return Then
            e.IsInputKey = True
        End If
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1 and Button2 open maintenance forms for the two class lookup tables bound to
        ' CLASS1_CODEComboBox and CLASS2_CODEComboBox.
        CallForm("CSAccInventory.FmInvClass1", "MST_CLASS1", "", "")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CallForm("CSAccInventory.FmInvClass2", "MST_CLASS2", "", "")
    End Sub

    Private Sub fmItemMaster_AfterNewAndEdit(ByVal Sender As System.Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.AfterNewAndEdit
        ' Both account combos are turned back on first, so a lock set for an earlier item does not
        ' carry over; a new item always keeps them enabled.
        COGS_ACCComboBox.Enabled = True
        INV_ACCComboBox.Enabled = True
        If Not e.IsNew Then
            Dim CurrentRow As DataRowView = MST_ITEMSBindingSource.Current
            If CurrentRow Is Nothing Then Return
            ' An existing item that CheckItemExists reports as used keeps its COGS and inventory
            ' accounts fixed while its other fields stay editable.
            If SystemManager.CheckItemExists(CurrentRow("ITEM_NO")) Then
                COGS_ACCComboBox.Enabled = False
                INV_ACCComboBox.Enabled = False
            End If
        End If
    End Sub
End Class
