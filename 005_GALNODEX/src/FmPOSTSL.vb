' Edits sales postings built from point-of-sale data. Each posting has a header with a date range,
' a warehouse range and four ledger accounts. Its detail lines hold cash, sales, discount and tax
' amounts, one line per warehouse. Setting SystemManager loads one dataset covering the system
' start and end dates and points every binding source at it; Load then hands the header source to
' the base form. New headers take default accounts from the MST_POSSET settings and are refused
' when master lists or settings are missing. The generate button fills detail lines from
' per-warehouse summaries, and saving copies totals into the header before sending the dataset
' through SystemManager.
Option Explicit On
Option Strict On
Imports ZalnoTia
Imports System.ComponentModel


Public Class FmPOSTSL
    Inherits StdDBTranForm

    ''' <summary>
    ''' Fills the key from the current header row's POSTSLNO, both as a number and as text, before
    ''' returning the base value. It assumes a current row exists: with an empty list, Current is
    ''' Nothing and the indexer fails.
    ''' </summary>
    Public Overrides Property KeyInfo() As FormKeyInfo
        Get
            m_KeyInfo.KeyNo = CInt(CType(TRN_POSTSLBindingSource.Current, DataRowView)("POSTSLNO"))
            m_KeyInfo.KeyCode = CStr(CType(TRN_POSTSLBindingSource.Current, DataRowView)("POSTSLNO"))
            Return MyBase.KeyInfo
        End Get
        Set(ByVal Value As FormKeyInfo)
            MyBase.KeyInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' The posting number stays disabled in every mode because new numbers come from
    ''' SystemManager.GetKey, not from the user. The grid's read-only flag and its new-row line
    ''' follow edit mode, so detail lines can only be added while editing.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)

        TRN_POSTSLDDataGridView.ReadOnly = Not InValue
        TRN_POSTSLDDataGridView.AllowUserToAddRows = InValue
        POSTSLNOTextBox.Enabled = False
        TRAN_DATEDateTimePicker.Enabled = InValue
        CASHACCComboBox.Enabled = InValue
        SALESACCComboBox.Enabled = InValue
        TAXACCComboBox.Enabled = InValue
        DISCACCComboBox.Enabled = InValue
        FRWHNOComboBox.Enabled = InValue
        TOWHNOComboBox.Enabled = InValue
        ACC_PERIODNumericUpDown.Enabled = InValue
        btnGenSales.Enabled = InValue
        FRDATEDateTimePicker.Enabled = InValue
        TODATEDateTimePicker.Enabled = InValue

    End Sub


    ''' <summary>
    ''' Assigning the manager reloads the dataset and rebinds all lists. The detail source is
    ''' chained to the header source rather than to the dataset. A socket failure shows a message
    ''' and leaves the bindings as they were; any other failure propagates to the caller.
    ''' </summary>
    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal Value As IZalnoTia)

            MyBase.SystemManager = Value
            Try
                SystemManager.LoadCSPOSPOSTDataset(SystemInfo.StartDate, SystemInfo.EndDate)
                CSPOSPOSTDataset = SystemManager.GetCSPOSPOSTDataset
                Dataset = CSPOSPOSTDataset
                MSTWAREHOUSEBindingSource.DataSource = CSPOSPOSTDataset
                MSTWAREHOUSEBindingSource1.DataSource = CSPOSPOSTDataset
                MSTWAREHOUSEBindingSource2.DataSource = CSPOSPOSTDataset
                MSTACCOUNTBindingSource.DataSource = CSPOSPOSTDataset
                MSTACCOUNTBindingSource1.DataSource = CSPOSPOSTDataset
                MSTACCOUNTBindingSource2.DataSource = CSPOSPOSTDataset
                MSTACCOUNTBindingSource3.DataSource = CSPOSPOSTDataset

                TRN_POSTSLBindingSource.DataSource = CSPOSPOSTDataset
                TRN_POSTSLDBindingSource.DataSource = TRN_POSTSLBindingSource

            Catch ex As System.Exception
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
    ''' Focus goes to the transaction date when editing starts.
    ''' </summary>
    Public Overrides ReadOnly Property FirstControl() As Control
        Get
            Return TRAN_DATEDateTimePicker
        End Get
    End Property

    ''' <summary>
    ''' Registers the header source with the base form. The DataSource it carries is set in the
    ''' SystemManager setter.
    ''' </summary>
    Private Sub FmPOSTSL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindDataSource(TRN_POSTSLBindingSource)
    End Sub

    ''' <summary>
    ''' After the account master form closes, reassigning DataSource makes this list re-read the
    ''' dataset so newly added accounts appear. Buttons 2 to 4 do the same for the other three
    ''' account lists.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CallForm("IxveRio.FmAccount", "MST_ACCOUNT", "", "")
        MSTACCOUNTBindingSource.DataSource = CSPOSPOSTDataset
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CallForm("IxveRio.FmAccount", "MST_ACCOUNT", "", "")
        MSTACCOUNTBindingSource1.DataSource = CSPOSPOSTDataset
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        CallForm("IxveRio.FmAccount", "MST_ACCOUNT", "", "")
        MSTACCOUNTBindingSource2.DataSource = CSPOSPOSTDataset
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        CallForm("IxveRio.FmAccount", "MST_ACCOUNT", "", "")
        MSTACCOUNTBindingSource3.DataSource = CSPOSPOSTDataset
    End Sub

    ''' <summary>
    ''' Same refresh for the warehouse lists. Button 5 refreshes the first list and Button 6 the
    ''' second.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        CallForm("CSAccInventory.FmWarehouse", "MST_WAREHOUSE", "", "")
        MSTWAREHOUSEBindingSource.DataSource = CSPOSPOSTDataset
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        CallForm("CSAccInventory.FmWarehouse", "MST_WAREHOUSE", "", "")
        MSTWAREHOUSEBindingSource1.DataSource = CSPOSPOSTDataset
    End Sub

    ''' <summary>
    ''' Grid data errors go to the base form's shared handler, so this form adds no handling of its
    ''' own.
    ''' </summary>
    Private Sub TRN_POSTSLDDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TRN_POSTSLDDataGridView.DataError
        HandleGridError(sender, e)
    End Sub

    ''' <summary>
    ''' Builds a new header with defaults and appends it to TRN_POSTSL. The warehouse range defaults
    ''' from the first warehouse in one list to the last in another, so a new posting spans every
    ''' listed warehouse. Each account comes from its MST_POSSET setting when a row with that name
    ''' exists, else from the current row of the matching account list. With an empty list Current
    ''' is Nothing and the lookup fails; the BeforeNewAndEdit handler refuses new records in that
    ''' case.
    ''' </summary>
    Private Sub TRN_POSTSLBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_POSTSLBindingSource.AddingNew
        Dim NewTRN_POSTSL As CSPOSPOSTDataset.TRN_POSTSLRow
        Dim MstWarehouseRowView As DataRowView
        Dim MstWarehouseRowView1 As DataRowView
        Dim dCashAcc As DataRow()
        Dim dDiscAcc As DataRow()
        Dim dTaxAcc As DataRow()
        NewTRN_POSTSL = CSPOSPOSTDataset.TRN_POSTSL.NewTRN_POSTSLRow

        ' Moving these positions also changes the warehouse combo boxes bound to these sources.
        MSTWAREHOUSEBindingSource.Position = 0
        MstWarehouseRowView = CType(MSTWAREHOUSEBindingSource.Current, DataRowView)
        MSTWAREHOUSEBindingSource1.Position = MSTWAREHOUSEBindingSource.Count - 1
        MstWarehouseRowView1 = CType(MSTWAREHOUSEBindingSource1.Current, DataRowView)

        dCashAcc = CSPOSPOSTDataset.MST_POSSET.Select( _
            String.Format("POSSET_NAME='{0}'", "CASHACC"))
        Dim dSalesAcc1 As DataRow()
        dSalesAcc1 = CSPOSPOSTDataset.MST_POSSET.Select( _
            String.Format("POSSET_NAME='{0}'", "SALESACC"))
        dDiscAcc = CSPOSPOSTDataset.MST_POSSET.Select( _
            String.Format("POSSET_NAME='{0}'", "DISCACC"))
        dTaxAcc = CSPOSPOSTDataset.MST_POSSET.Select( _
            String.Format("POSSET_NAME='{0}'", "TAXACC"))
        With NewTRN_POSTSL
            !POSTSLNO = SystemManager.GetKey("POSTSLNO")
            !TRAN_DATE = SystemInfo.BusinessDate
            !ACC_YEAR = SystemInfo.BusinessPeriod.AccYear
            !ACC_PERIOD = SystemInfo.BusinessPeriod.AccPeriod
            ' The date range is the whole month of the business date. For a date in February of a
            ' leap year, FRDate gets day 1 and TODate gets day DaysInMonth = 29.
            With SystemInfo.BusinessDate
                NewTRN_POSTSL!FRDate = DateSerial(.Year, .Month, 1)
                NewTRN_POSTSL!TODate = DateSerial(.Year, .Month, DateTime.DaysInMonth(.Year, .Month))
            End With
            !FRWHNO = MstWarehouseRowView("WHNO")
            !TOWHNO = MstWarehouseRowView1("WHNO")
            If dCashAcc.Length > 0 Then
                !CASHACC = dCashAcc(0)("POSSET_VALUE")
            Else
                !CASHACC = CType(MSTACCOUNTBindingSource.Current, DataRowView)("ACC_CODE")
            End If
            If dSalesAcc1.Length > 0 Then
                !SALESACC = dSalesAcc1(0)("POSSET_VALUE")
            Else
                !SALESACC = CType(MSTACCOUNTBindingSource1.Current, DataRowView)("ACC_CODE")
            End If
            If dTaxAcc.Length > 0 Then
                !TAXACC = dTaxAcc(0)("POSSET_VALUE")
            Else
                !TAXACC = CType(MSTACCOUNTBindingSource2.Current, DataRowView)("ACC_CODE")
            End If
            If dDiscAcc.Length > 0 Then
                !DISCACC = dDiscAcc(0)("POSSET_VALUE")
            Else
                !DISCACC = CType(MSTACCOUNTBindingSource3.Current, DataRowView)("ACC_CODE")
            End If
            !TCASHAMT = 0
            !TSALESAMT = 0
            !TDISCAMT = 0
            !TTAXAMT = 0
        End With

        ' The row is handed to the binding source and also added to the table directly. Position =
        ' Count is past the end, so the binding source lands on the last row, the one just added.
        e.NewObject = NewTRN_POSTSL
        CSPOSPOSTDataset.TRN_POSTSL.AddTRN_POSTSLRow(NewTRN_POSTSL)
        TRN_POSTSLBindingSource.Position = TRN_POSTSLBindingSource.Count

    End Sub

    ''' <summary>
    ''' Runs only for new records. The checks run in order and stop at the first failure, which
    ''' shows its message and cancels. Every warehouse and account list must be non-empty. Each of
    ''' the four settings must have a row, and a row whose value is blank counts as unset. The final
    ''' ElseIf is reached only when a tax row exists, so only the blank-value test matters there.
    ''' </summary>
    Private Sub FmPOSTSL_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.BeforeNewAndEdit
        Dim dCashAcc As DataRow()
        Dim dDiscAcc As DataRow()
        Dim dTaxAcc As DataRow()
        Dim dSalesAcc As DataRow()
        If e.IsNew Then
            dCashAcc = CSPOSPOSTDataset.MST_POSSET.Select( _
                String.Format("POSSET_NAME='{0}'", "CASHACC"))
            dSalesAcc = CSPOSPOSTDataset.MST_POSSET.Select( _
                String.Format("POSSET_NAME='{0}'", "SALESACC"))
            dDiscAcc = CSPOSPOSTDataset.MST_POSSET.Select( _
                String.Format("POSSET_NAME='{0}'", "DISCACC"))
            dTaxAcc = CSPOSPOSTDataset.MST_POSSET.Select( _
                String.Format("POSSET_NAME='{0}'", "TAXACC"))
            If MSTWAREHOUSEBindingSource.Count = 0 Then
                MsgBox("Outlet(s) / warehouse(s) needed !")
                e.Cancel = True
            ElseIf MSTACCOUNTBindingSource.Count = 0 Then
                MsgBox("Current asset acocunt(s) needed !")
                e.Cancel = True
            ElseIf MSTACCOUNTBindingSource1.Count = 0 Then
                MsgBox("Revenue account(s) needed !")
                e.Cancel = True
            ElseIf MSTACCOUNTBindingSource2.Count = 0 Then
                MsgBox("Current liability acocunt(s) needed !")
                e.Cancel = True
            ElseIf MSTACCOUNTBindingSource3.Count = 0 Then
                MsgBox("Expense account(s) needed !")
                e.Cancel = True
            ElseIf dCashAcc.Length = 0 Then
                MsgBox("Cash account not yet set !")
                e.Cancel = True
            ElseIf CStr(dCashAcc(0)("POSSET_VALUE")) = "" Then
                MsgBox("Cash account not yet set !")
                e.Cancel = True
            ElseIf dSalesAcc.Length = 0 Then
                MsgBox("Sales account not yet set !")
                e.Cancel = True
            ElseIf CStr(dSalesAcc(0)("POSSET_VALUE")) = "" Then
                MsgBox("Sales account not yet set !")
                e.Cancel = True
            ElseIf dDiscAcc.Length = 0 Then
                MsgBox("Cash discount account not yet set !")
                e.Cancel = True
            ElseIf CStr(dDiscAcc(0)("POSSET_VALUE")) = "" Then
                MsgBox("Cash discount account not yet set !")
                e.Cancel = True
            ElseIf dTaxAcc.Length = 0 Then
                MsgBox("Tax account not yet set !")
                e.Cancel = True
            ElseIf dTaxAcc.Length > 0 Then
                If CStr(dTaxAcc(0)("POSSET_VALUE")) = "" Then
                    MsgBox("Tax account not yet set !")
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' A new detail line joins the current header through its POSTSLNO. Its warehouse defaults to
    ''' the current row of the grid's warehouse list, and all four amounts start at zero. It is
    ''' appended the same way as a header row.
    ''' </summary>
    Private Sub TRN_POSTSLDBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_POSTSLDBindingSource.AddingNew
        Dim NewTRN_POSTSLD As CSPOSPOSTDataset.TRN_POSTSLDRow
        Dim DataRowView As DataRowView
        Dim MstWarehouse As DataRowView
        NewTRN_POSTSLD = CSPOSPOSTDataset.TRN_POSTSLD.NewTRN_POSTSLDRow
        DataRowView = CType(TRN_POSTSLBindingSource.Current, DataRowView)
        MstWarehouse = CType(MSTWAREHOUSEBindingSource2.Current, DataRowView)

        With NewTRN_POSTSLD
            !POSTSLDNO = SystemManager.GetKey("POSTSLDNO")
            !POSTSLNO = DataRowView("POSTSLNO")
            !WHNO = MstWarehouse("WHNO")
            !CASHAMT = 0
            !SALESAMT = 0
            !DISCAMT = 0
            !TAXAMT = 0
        End With

        e.NewObject = NewTRN_POSTSLD
        CSPOSPOSTDataset.TRN_POSTSLD.AddTRN_POSTSLDRow(NewTRN_POSTSLD)
        TRN_POSTSLDBindingSource.Position = TRN_POSTSLDBindingSource.Count
    End Sub

    Private Sub FmPOSTSL_BeforesbtnSaveclick(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforesbtnSaveclick
        Dim DRV As DataRowView

        DRV = CType(TRN_POSTSLBindingSource.Current, DataRowView)
        If Not DRV Is Nothing Then
            ' The stored totals take the values shown in the total boxes at save time. New rows
            ' start them at zero. EndEdit first: a row still being edited sums no lines.
            TRN_POSTSLBindingSource.EndEdit()
            DRV("TCASHAMT") = DRV("TOTALCASH")
            DRV("TSALESAMT") = DRV("TOTALSALES")
            DRV("TDISCAMT") = DRV("TOTALDISC")
            DRV("TTAXAMT") = DRV("TOTALTAX")
        End If
    End Sub

    Private Sub FmPOSTSL_BeforesbtnCancelClick(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforesbtnCancelClick

    End Sub

    ''' <summary>
    ''' Pulls POS summaries for the current header's FRDATE to TODATE and FRWHNO to TOWHNO into
    ''' TRN_POS and TRN_POSD. The two tables are cleared first so earlier results do not mix in. The
    ''' Finally block closes the message window even when the fetch fails.
    ''' </summary>
    Private Sub btnGenSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenSales.Click
        Dim DRV As DataRowView
        Dim FmMsg As New FmMessage
        Dim tCSPOSPOSTDataset As CSPOSPOSTDataset
        Dim DR As DataRow
        Dim PostDR As DataRow()
        Dim NewTRN_POSTSLD As CSPOSPOSTDataset.TRN_POSTSLDRow

        FmMsg.lbMsg.Text = "Collecting POS Data..."
        FmMsg.Show()
        ' Update paints the message before the blocking server call. Without it the window would
        ' appear blank until the call returns.
        FmMsg.Update()
        Try
            DRV = CType(TRN_POSTSLBindingSource.Current, DataRowView)
            If Not DRV Is Nothing Then
                CSPOSPOSTDataset.TRN_POS.Clear()
                CSPOSPOSTDataset.TRN_POSD.Clear()
                tCSPOSPOSTDataset = SystemManager.GetCSPOSPOSTWHSummary(CDate(DRV("FRDATE")), CDate(DRV("TODATE")), _
                    CInt(DRV("FRWHNO")), CInt(DRV("TOWHNO")))
                CSPOSPOSTDataset.TRN_POS.Merge(tCSPOSPOSTDataset.TRN_POS)
                CSPOSPOSTDataset.TRN_POSD.Merge(tCSPOSPOSTDataset.TRN_POSD)
                ' Each summary row is merged into the detail line for the same posting and outlet. An
                ' existing line is overwritten and a missing one is added, so running the summary
                ' again replaces amounts instead of duplicating lines. Lines for outlets absent from
                ' the summary keep their current amounts. The grid's new-row line is off meanwhile: on Mono
                ' the first line moves the grid onto it, which adds it as a line of its own.
                TRN_POSTSLDDataGridView.AllowUserToAddRows = False
                ' Amount mapping: CASHAMT is copied, SALESAMT takes TOTALBFDISCAMT, and TAXAMT
                ' takes GSTAMT. DISCAMT is the sum of line and header discounts. For example, a
                ' summary row for warehouse 3 with DISCAMT 5 and HDISCAMT 2 writes 7 into
                ' warehouse 3's line.
                For Each DR In CSPOSPOSTDataset.TRN_POSD.Rows
                    PostDR = CSPOSPOSTDataset.TRN_POSTSLD.Select( _
                        String.Format("(POSTSLNO={0}) AND (WHNO={1})", DRV("POSTSLNO"), DR("WHNO")))
                    If PostDR.Length > 0 Then
                        PostDR(0)("CASHAMT") = DR("CASHAMT")
                        PostDR(0)("SALESAMT") = DR("TOTALBFDISCAMT")
                        PostDR(0)("DISCAMT") = CDec(DR("DISCAMT")) + CDec(DR("HDISCAMT"))
                        PostDR(0)("TAXAMT") = DR("GSTAMT")
                    Else
                        NewTRN_POSTSLD = CSPOSPOSTDataset.TRN_POSTSLD.NewTRN_POSTSLDRow
                        With NewTRN_POSTSLD
                            !POSTSLDNO = SystemManager.GetKey("POSTSLDNO")
                            !POSTSLNO = DRV("POSTSLNO")
                            !WHNO = DR("WHNO")
                            !CASHAMT = DR("CASHAMT")
                            !SALESAMT = DR("TOTALBFDISCAMT")
                            !DISCAMT = CDec(DR("DISCAMT")) + CDec(DR("HDISCAMT"))
                            !TAXAMT = DR("GSTAMT")
                        End With
                        CSPOSPOSTDataset.TRN_POSTSLD.AddTRN_POSTSLDRow(NewTRN_POSTSLD)
                    End If
                Next
                TRN_POSTSLDDataGridView.AllowUserToAddRows = True
            End If
        Finally
            FmMsg.Close()
            FmMsg = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Rejects a warehouse that another line of the same posting already uses. The current line is
    ''' excluded by its POSTSLDNO. While a combo editor with a selected value is active, its pending
    ''' value is tested, because the cell has not yet written it to the row. Otherwise the row's
    ''' stored WHNO is tested. For example, choosing warehouse 2 when another line of posting 10
    ''' already has WHNO 2 shows the message and keeps the cell in edit.
    ''' </summary>
    Private Sub TRN_POSTSLDDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TRN_POSTSLDDataGridView.CellValidating
        Dim DRV As DataRowView
        Dim DRV1 As DataRowView
        Dim DataRows As DataRow()

        If CheckSkipValidate() Then
            Exit Sub
        End If
        If TRN_POSTSLDDataGridView.Columns(e.ColumnIndex).DataPropertyName = "WHNO" Then
            DRV = CType(TRN_POSTSLDBindingSource.Current, DataRowView)
            If Not DRV Is Nothing Then
                DRV1 = CType(TRN_POSTSLBindingSource.Current, DataRowView)
                If Not DRV1 Is Nothing Then
                    If Not (MyCombo Is Nothing) Then
                        If Not (MyCombo.SelectedValue Is Nothing) Then

                            DataRows = CSPOSPOSTDataset.TRN_POSTSLD.Select( _
                                    String.Format("(POSTSLDNO<>{0}) AND (POSTSLNO={1}) AND (WHNO={2})", _
                                                  DRV("POSTSLDNO"), _
                                                  DRV1("POSTSLNO"), _
                                                  MyCombo.SelectedValue))

                            If DataRows.Length > 0 Then
                                MsgBox("Warehouse already exists !")
                                e.Cancel = True
                            End If
                        Else
                            DataRows = CSPOSPOSTDataset.TRN_POSTSLD.Select( _
                                            String.Format("(POSTSLDNO<>{0}) AND (POSTSLNO={1}) AND (WHNO={2})", _
                                                          DRV("POSTSLDNO"), _
                                                          DRV1("POSTSLNO"), _
                                                          DRV("WHNO")))

                            If DataRows.Length > 0 Then
                                MsgBox("Warehouse already exists !")
                                e.Cancel = True
                            End If
                        End If

                    Else
                        DataRows = CSPOSPOSTDataset.TRN_POSTSLD.Select( _
                                        String.Format("(POSTSLDNO<>{0}) AND (POSTSLNO={1}) AND (WHNO={2})", _
                                                      DRV("POSTSLDNO"), _
                                                      DRV1("POSTSLNO"), _
                                                      DRV("WHNO")))

                        If DataRows.Length > 0 Then
                            MsgBox("Warehouse already exists !")
                            e.Cancel = True
                        End If
                    End If

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Holds the grid's current combo editor, or Nothing when the editor is of another type.
    ''' CellValidating reads it to see the uncommitted warehouse choice.
    ''' </summary>
    Private MyCombo As ComboBox = Nothing
    Private Sub TRN_POSTSLDDataGridView_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles TRN_POSTSLDDataGridView.EditingControlShowing
        If TypeOf e.Control Is ComboBox Then
            MyCombo = CType(e.Control, ComboBox)
        Else
            MyCombo = Nothing
        End If
    End Sub

    ''' <summary>
    ''' EndEdit on both sources pushes pending edits into the tables before saving. AcceptChanges
    ''' runs only after the save returns, marking the rows as unchanged so they are not sent again.
    ''' If the save throws, the changes stay pending.
    ''' </summary>
    Private Sub FmPOSTSL_tsbtnSaveClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        TRN_POSTSLBindingSource.EndEdit()
        TRN_POSTSLDBindingSource.EndEdit()
        SystemManager.SaveCSPOSPOSTDataset(CSPOSPOSTDataset)
        CSPOSPOSTDataset.TRN_POSTSL.AcceptChanges()
        CSPOSPOSTDataset.TRN_POSTSLD.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Pending edits on the detail source are dropped first, then those on the header.
    ''' RejectChanges then reverts both tables to their last accepted state. This also removes rows
    ''' added by the AddingNew handlers and by the generate button since the last save.
    ''' </summary>
    Private Sub FmPOSTSL_tsbtnCancelClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        TRN_POSTSLDBindingSource.CancelEdit()
        TRN_POSTSLBindingSource.CancelEdit()
        CSPOSPOSTDataset.TRN_POSTSLD.RejectChanges()
        CSPOSPOSTDataset.TRN_POSTSL.RejectChanges()
    End Sub
End Class
