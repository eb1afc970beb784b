' Drives a bank reconciliation form in which each reconciliation row ties a bank to an accounting
' year and month with opening and closing amounts. Setting SystemManager loads the shared dataset
' and binds all three binding sources to it, then LoadDetails fetches that bank account's period
' totals and history rows, works out the opening amount and fills in a running reconciled balance.
' Clicking the reconcile cell toggles one history row and recomputes balances from that row
' onward. Before a save, the reconciled total must equal the closing amount, and a new row must
' not repeat a bank, year and month already present.
Imports ZalnoTia
Public Class FmRecon
    Inherits ZalnoTia.StdDBTranForm

    Private OldACCCode As String
    Private OldAccYear As Integer
    Private OldAccPeriod As Integer
    Private StartLoadDetails As Boolean = False
    Private EnterBank As Boolean = False
    Private EnterYear As Boolean = False
    Private EnterMonth As Boolean = False

    ''' <summary>
    ''' The base form takes the bank combo as the first control of the data-entry area.
    ''' </summary>
    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return BANKNOComboBox
        End Get
    End Property

    ''' <summary>
    ''' The grid as a whole follows the edit state, but every column is then made read-only, so the
    ''' history grid is changed only through the RECONCILED toggle in the CellClick handler.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        BANKNOComboBox.Enabled = InValue
        ACC_YEARNumericUpDown.Enabled = InValue
        ACC_MONTHNumericUpDown.Enabled = InValue
        OPEN_AMTTextBox.Enabled = InValue
        CLOSE_AMTTextBox.Enabled = InValue
        TRN_ACCHISTORYDataGridView.ReadOnly = Not InValue

        Dim I As Integer
        For I = 0 To TRN_ACCHISTORYDataGridView.Columns.Count - 1
            TRN_ACCHISTORYDataGridView.Columns(I).ReadOnly = True
        Next

    End Sub

    ''' <summary>
    ''' Assigning the manager also loads the data. The reconciliation tables are filled for the
    ''' system's start and end dates and business year.
    ''' </summary>
    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As IZalnoTia)
            MyBase.SystemManager = value
            Try
                SystemManager.LoadCSReconDataset(SystemInfo.StartDate, SystemInfo.EndDate, SystemInfo.BusinessPeriod.AccYear)
                CSReconDataSet = SystemManager.GetCSReconDataset()
                Me.Dataset = CSReconDataSet
                ' All three binding sources share one dataset instance, so the recon rows, bank
                ' list and history rows read and write the same tables that LoadDetails and the
                ' save handler work on.
                TRN_RECONBindingSource.DataSource = CSReconDataSet
                TRN_ACCHISTORYBindingSource.DataSource = CSReconDataSet
                MSTBANKBindingSource.DataSource = CSReconDataSet
                LoadDetails()
            Catch ex As Exception

                ' A socket failure only shows a message and leaves the form without data. Any
                ' other exception is rethrown to the caller.
                If TypeOf ex Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                Else
                    Throw ex
                End If
            End Try

        End Set
    End Property

    Private Sub FmRecon_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.BindDataSource(TRN_RECONBindingSource)
    End Sub

    ''' <summary>
    ''' Pending grid and field edits are pushed into the rows before saving. Both tables are then
    ''' marked unchanged so that a later Cancel does not roll back what was just stored.
    ''' </summary>
    Private Sub FmRecon_tsbtnSaveClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnSaveClick
        TRN_RECONBindingSource.EndEdit()
        TRN_ACCHISTORYBindingSource.EndEdit()
        SystemManager.SaveCSReconDataset(CSReconDataSet)
        CSReconDataSet.TRN_RECON.AcceptChanges()
        CSReconDataSet.TRN_ACCHISTORY.AcceptChanges()

    End Sub

    ''' <summary>
    ''' RejectChanges returns both tables to their last accepted state, which is the state after the
    ''' last load or save.
    ''' </summary>
    Private Sub FmRecon_tsbtnCancelClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnCancelClick
        TRN_RECONBindingSource.CancelEdit()
        CSReconDataSet.TRN_RECON.RejectChanges()
        CSReconDataSet.TRN_ACCHISTORY.RejectChanges()
    End Sub

    ''' <summary>
    ''' The opening amount for a month is the year's opening plus the movements of every earlier
    ''' month, all read from the one row in TRN_ACCPERIOD. For AccPeriod 3 it is ACC_OPENING +
    ''' ACC_PERIOD01 + ACC_PERIOD02. For AccPeriod 1 the loop does not run and only ACC_OPENING is
    ''' returned. The result is 0 when no period row is loaded.
    ''' </summary>
    Private Function GetOpenAmt(ByVal AccPeriod As Integer) As Decimal
        Dim rec As DataRow
        Dim ACCAmounts() As Object
        Dim I As Integer
        GetOpenAmt = 0
        If CSReconDataSet.TRN_ACCPERIOD.Rows.Count > 0 Then
            rec = CSReconDataSet.TRN_ACCPERIOD.Rows(0)

            ACCAmounts = {rec("ACC_PERIOD01"), rec("ACC_PERIOD02"), rec("ACC_PERIOD03"), _
                       rec("ACC_PERIOD04"), rec("ACC_PERIOD05"), rec("ACC_PERIOD06"), _
                       rec("ACC_PERIOD07"), rec("ACC_PERIOD08"), rec("ACC_PERIOD09"), _
                       rec("ACC_PERIOD10"), rec("ACC_PERIOD11"), rec("ACC_PERIOD12")}
            GetOpenAmt = rec("ACC_OPENING")
            For I = 0 To AccPeriod - 2
                GetOpenAmt = GetOpenAmt + ACCAmounts(I)
            Next

        End If


    End Function

    ''' <summary>
    ''' A zero for AccYear or AccMonth means the value is taken from the form. On the first tab it
    ''' comes from the current grid row, on other tabs from the up-down controls.
    ''' </summary>
    Private Sub LoadDetails(Optional ByVal AccYear As Integer = 0, Optional ByVal AccMonth As Integer = 0)
        ' The flag blocks re-entry, because changing bound rows below can raise binding events
        ' that call back into this method. The Finally block always clears it.
        If StartLoadDetails Then
            Exit Sub
        End If
        Try
            StartLoadDetails = True
            Dim rec As DataRow

            If MSTBANKBindingSource.Count > 0 And Not TRN_RECONBindingSource.Current Is Nothing Then
                Dim drv As DataRowView
                'Get the bank details for the selected bank

                drv = TRN_RECONBindingSource.Current
                ' The bank combo has no value until the edit tab is first shown; the row's bank is read then.
                rec = CSReconDataSet.MST_BANK.FindByBANKNO(If(BANKNOComboBox.SelectedValue, drv("BANKNO")))

                If Not rec Is Nothing Then
                    drv = TRN_RECONBindingSource.Current

                    If AccYear = 0 Then
                        If TabControl.SelectedIndex = 0 Then
                            AccYear = drv("ACC_YEAR")
                        Else
                            AccYear = ACC_YEARNumericUpDown.Value
                        End If
                    End If
                    If AccMonth = 0 Then
                        If TabControl.SelectedIndex = 0 Then
                            AccMonth = drv("ACC_MONTH")
                        Else
                            AccMonth = ACC_MONTHNumericUpDown.Value
                        End If
                    End If
                    ' The server is queried again only when the account code, year or month
                    ' differs from the last load. Repeat calls for the same selection leave the
                    ' tables and balances as they are.
                    If OldACCCode <> CStr(rec("ACC_CODE")) Or OldAccYear <> AccYear Or OldAccPeriod <> AccMonth Then
                        ' Load the accummulated amount for the period selected.
                        CSReconDataSet.TRN_ACCPERIOD.Clear()
                        Dim B As CSReconDataSet.TRN_ACCPERIODDataTable
                        B = SystemManager.LoadCSReconACCPeriod(AccYear, AccMonth, rec("ACC_CODE"))
                        If Not B Is Nothing Then
                            CSReconDataSet.TRN_ACCPERIOD.Merge(B)
                        End If
                        ' The merged server rows are accepted at once so that they do not count as
                        ' pending changes for the save or cancel handlers.
                        CSReconDataSet.TRN_ACCPERIOD.AcceptChanges()

                        CSReconDataSet.TRN_ACCHISTORY.Clear()
                        Dim A As CSReconDataSet.TRN_ACCHISTORYDataTable
                        A = SystemManager.LoadCSReconHistory(AccYear, AccMonth, rec("ACC_CODE"))
                        If Not A Is Nothing Then
                            CSReconDataSet.TRN_ACCHISTORY.Merge(A)
                        End If
                        CSReconDataSet.TRN_ACCHISTORY.AcceptChanges()
                        Dim N2 As Decimal = GetOpenAmt(AccMonth)
                        OPEN_AMTTextBox.Text = N2
                        ' In view mode, or when there is no data, the computed opening amount is
                        ' accepted into the row so that it is not treated as a user edit.
                        drv("OPEN_AMT") = N2
                        If Me.DBStatus = FormDBStatus.csView OrElse Me.DBStatus = FormDBStatus.NoData Then
                            drv.Row.AcceptChanges()
                        End If
                        OldACCCode = rec("ACC_CODE")
                        OldAccYear = AccYear
                        OldAccPeriod = AccMonth

                        'Recalculate reconcile amount

                        Dim TranRows() As DataRow
                        ' An empty filter returns every history row. Each reconciled row gets the
                        ' opening amount plus the running total of reconciled amounts, and each
                        ' unreconciled row gets 0. With an opening of 100 and rows of reconciled
                        ' 20, unreconciled 5 and reconciled -10, the balances are 120, 0 and 110.
                        TranRows = CSReconDataSet.TRN_ACCHISTORY.Select("")
                        Dim Rec1 As DataRow

                        For Each Rec1 In TranRows
                            If CBool(Rec1("RECONCILED")) Then
                                N2 = N2 + CDec(Rec1("RECON_AMT"))
                                Rec1("RECONBAL") = N2
                            Else
                                Rec1("RECONBAL") = 0
                            End If
                            If Me.DBStatus = FormDBStatus.csView Then
                                Rec1.AcceptChanges()
                            End If
                        Next
                        ' The totals are sums over the details just loaded, so their labels read them again.
                        TOTAL_AMTLabel1.DataBindings(0).ReadValue()
                        TOTAL_RECONLabel1.DataBindings(0).ReadValue()

                    End If
                End If
            End If
        Finally
            StartLoadDetails = False
        End Try


    End Sub

    ''' <summary>
    ''' A new reconciliation row takes its key from SystemManager.GetKey, its bank from the current
    ''' bank row and its year and month from the business period. The new row is returned through
    ''' e.NewObject, so the binding source uses this row rather than creating one of its own.
    ''' </summary>
    Private Sub TRN_RECONBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_RECONBindingSource.AddingNew
        Dim rec As CSReconDataSet.TRN_RECONRow
        rec = CSReconDataSet.TRN_RECON.NewTRN_RECONRow
        Dim drv As DataRowView
        drv = CType(MSTBANKBindingSource.Current, DataRowView)
        Dim I As Short
        I = 0
        rec("RECONNO") = SystemManager.GetKey("RECONNO")
        rec("BANKNO") = drv("BANKNO")
        'Get Transcation record   
        If CSReconDataSet.TRN_ACCHISTORY.Count = 0 Then
            CSReconDataSet.TRN_ACCHISTORY.Clear()
            CSReconDataSet.TRN_ACCHISTORY.Merge(SystemManager.LoadCSReconHistory(SystemInfo.BusinessPeriod.AccYear, SystemInfo.BusinessPeriod.AccPeriod, drv("ACC_CODE")))
        End If
        rec("ACC_YEAR") = SystemInfo.BusinessPeriod.AccYear
        rec("ACC_MONTH") = SystemInfo.BusinessPeriod.AccPeriod
        ' The opening amount is worked out from whatever TRN_ACCPERIOD holds at this moment.
        rec("OPEN_AMT") = GetOpenAmt(SystemInfo.BusinessPeriod.AccPeriod)
        rec("CLOSE_AMT") = 0
        CSReconDataSet.TRN_RECON.AddTRN_RECONRow(rec)
        e.NewObject = rec
        ' The position moves to the end of the list, where AddTRN_RECONRow has just appended the
        ' new row.
        TRN_RECONBindingSource.Position = TRN_RECONBindingSource.Count


    End Sub

    Private Sub TRN_ACCHISTORYDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TRN_ACCHISTORYDataGridView.CellClick
        If e.ColumnIndex < 0 Then
            Exit Sub
        End If
        ' Only clicks in the RECONCILED column react, and only outside view mode. The flag is
        ' inverted in code and committed at once, because every grid column is read-only.
        If TRN_ACCHISTORYDataGridView.Columns(e.ColumnIndex).DataPropertyName = "RECONCILED" Then
            If TRN_ACCHISTORYBindingSource.Count > 0 Then
                If Me.DBStatus <> FormDBStatus.csView Then
                    Dim DRV As DataRowView
                    Dim Drv1 As DataRowView
                    DRV = TRN_ACCHISTORYBindingSource.Current
                    DRV("RECONCILED") = Not CBool(DRV("RECONCILED"))
                    TRN_ACCHISTORYBindingSource.EndEdit()
                    Drv1 = TRN_ACCHISTORYBindingSource.Current
                    If Drv1 IsNot DBNull.Value Then

                        ' Get the opening amount from the current record
                        Dim FilteredRows() As DataRow
                        ' The clicked row has just been unreconciled, so its balance becomes 0.
                        ' The running total then covers only the reconciled rows up to it.
                        If CBool(Drv1("RECONCILED")) = False Then

                            FilteredRows = CSReconDataSet.TRN_ACCHISTORY.Select("HISTORYNO = " & Drv1("HISTORYNO"))
                            If FilteredRows.Length > 0 Then
                                FilteredRows(0)("RECONBAL") = 0
                            End If

                            'Calculate the the totals up to and including this record 


                            Dim FilteredRows1() As DataRow
                            FilteredRows = CSReconDataSet.TRN_ACCHISTORY.Select("HISTORYNO <= " & Drv1("HISTORYNO"))
                            Dim ReconAmt As Decimal = 0
                            Dim DataRows As DataRow
                            For Each DataRows In FilteredRows
                                If CBool(DataRows("RECONCILED")) Then
                                    ReconAmt = ReconAmt + DataRows("RECON_AMT")
                                End If
                            Next

                            ' Load all subsequent record and recalculate 
                            FilteredRows1 = CSReconDataSet.TRN_ACCHISTORY.Select("HISTORYNO > " & Drv1("HISTORYNO"))
                            Dim DRV0 As DataRowView
                            DRV0 = TRN_RECONBindingSource.Current
                            Dim DRV2 As DataRow
                            For Each DRV2 In FilteredRows1
                                If CBool(DRV2("RECONCILED")) Then
                                    ReconAmt = ReconAmt + DRV2("RECON_AMT")
                                    DRV2("RECONBAL") = ReconAmt + DRV0("OPEN_AMT")
                                End If
                            Next

                        Else
                            'Calculate the the totals up to and including this record 

                            Dim FilteredRows1() As DataRow
                            FilteredRows = CSReconDataSet.TRN_ACCHISTORY.Select("HISTORYNO <= " & Drv1("HISTORYNO"))
                            Dim ReconAmt As Decimal = 0
                            Dim DataRows As DataRow
                            For Each DataRows In FilteredRows
                                If CBool(DataRows("RECONCILED")) Then
                                    ReconAmt = ReconAmt + DataRows("RECON_AMT")
                                End If
                            Next

                            'get the current record data
                            Dim DRV0 As DataRowView
                            DRV0 = TRN_RECONBindingSource.Current


                            ' update the recon totals for the current record
                            FilteredRows1 = CSReconDataSet.TRN_ACCHISTORY.Select("HISTORYNO = " & Drv1("HISTORYNO"))
                            If FilteredRows1.Length > 0 Then
                                If Not DRV0 Is Nothing Then
                                    FilteredRows1(0)("RECONBAL") = ReconAmt + DRV0("OPEN_AMT")
                                End If
                            End If

                            ' Load all subsequent record and recalculate 
                            FilteredRows1 = CSReconDataSet.TRN_ACCHISTORY.Select("HISTORYNO > " & Drv1("HISTORYNO"))
                            Dim DRV2 As DataRow
                            For Each DRV2 In FilteredRows1
                                If CBool(DRV2("RECONCILED")) Then
                                    ReconAmt = ReconAmt + DRV2("RECON_AMT")
                                    DRV2("RECONBAL") = ReconAmt + DRV0("OPEN_AMT")
                                End If
                            Next

                        End If

                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Before saving, the edit is committed. When history rows exist and the action is not a
    ''' delete, the reconciled total must equal the closing amount, or the save is cancelled.
    ''' </summary>
    Private Sub FmRecon_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforesbtnSaveclick
        TRN_RECONBindingSource.EndEdit()
        e.Cancel = False
        Dim DRV As DataRowView
        DRV = TRN_RECONBindingSource.Current
        If Me.DBStatus <> FormDBStatus.csDelete Then
            If TRN_ACCHISTORYBindingSource.Count > 0 Then
                If CDec(DRV("TOTAL_RECON")) <> CDec(DRV("CLOSE_AMT")) Then
                    MsgBox("Reconcile amount is different than Closing Amount !")
                    e.Cancel = True
                End If
            End If
        End If
        ' Only inserts are checked for duplicates. The filter finds any other row, with a
        ' different RECONNO, that has the same bank, year and month. For example, a new row for
        ' bank 5 in month 3 is refused if another bank 5, month 3 row of that year is already
        ' loaded.
        If Me.DBStatus = FormDBStatus.csInsert Then
            If Not e.Cancel Then
                Dim DataRows() As DataRow
                DataRows = CSReconDataSet.TRN_RECON.Select("(RECONNO <>" & DRV("RECONNO") & ") AND ((BANKNO=" _
                                                           & DRV("BANKNO") & ") AND (ACC_YEAR=" _
                                                           & DRV("ACC_YEAR") & ") AND (ACC_MONTH =" _
                                                           & DRV("ACC_MONTH") & "))")
                If DataRows.Length > 0 Then
                    MsgBox("Bank reconciliation for current Year and Month already exists !")
                    e.Cancel = True
                End If
            End If
        End If

    End Sub

    Private Sub TRN_ACCHISTORYDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TRN_ACCHISTORYDataGridView.DataError
        HandleGridError(sender, e)
    End Sub

    ''' <summary>
    ''' Changing the bank commits the edit and reloads the details. The EnterBank flag ignores
    ''' nested change events raised while this runs.
    ''' </summary>
    Private Sub BANKNOComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BANKNOComboBox.SelectedIndexChanged

        If CheckSkipValidate() Then
            Exit Sub
        End If
        If EnterBank Then
            Exit Sub
        End If
        Try
            EnterBank = True
            TRN_RECONBindingSource.EndEdit()

            LoadDetails()
        Finally
            EnterBank = False
        End Try

    End Sub

    ''' <summary>
    ''' Position changes only start the timer, and LoadDetails runs on the next tick. Setting
    ''' Enabled while the timer is already running changes nothing, so several moves before a tick
    ''' lead to one reload.
    ''' </summary>
    Private Sub TRN_RECONBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TRN_RECONBindingSource.PositionChanged
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        LoadDetails()
    End Sub

    ''' <summary>
    ''' A year change commits the bound edit and reloads the details. The EnterYear flag stops
    ''' nested calls.
    ''' </summary>
    Private Sub ACC_YEARNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ACC_YEARNumericUpDown.ValueChanged
        If CheckSkipValidate() Then
            Exit Sub
        End If
        If EnterYear Then
            Exit Sub
        End If
        Try
            EnterYear = True
            TRN_RECONBindingSource.EndEdit()

            LoadDetails()
        Finally
            EnterYear = False
        End Try

    End Sub


    ''' <summary>
    ''' The month is written into the current row before the edit is committed. LoadDetails then
    ''' finds the new month whether it reads from the grid row or from the up-down control.
    ''' </summary>
    Private Sub ACC_MONTHNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ACC_MONTHNumericUpDown.ValueChanged
        If CheckSkipValidate() Then
            Exit Sub
        End If
        If EnterMonth Then
            Exit Sub
        End If
        Try
            EnterMonth = True
            Dim DrV As DataRowView
            DrV = TRN_RECONBindingSource.Current

            If Not DrV Is Nothing Then
                DrV("ACC_MONTH") = ACC_MONTHNumericUpDown.Value
                TRN_RECONBindingSource.EndEdit()
            End If

            LoadDetails()

        Finally
            EnterMonth = False
        End Try
    End Sub

    ''' <summary>
    ''' New and edit are refused when there are no banks, because the AddingNew handler reads its
    ''' bank from the current bank row.
    ''' </summary>
    Private Sub FmRecon_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles MyBase.BeforeNewAndEdit
        If MSTBANKBindingSource.Count = 0 Then
            MsgBox("No bank record exists !")
            e.Cancel = True
            Exit Sub
        End If

    End Sub

End Class
