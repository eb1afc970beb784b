' Windows form for editing account report templates, built as a four-level hierarchy: a template
' row, its detail lines, the account ranges under each detail line, and total links that add one
' detail line into another. All grids share one dataset that the SystemManager setter loads, and
' the setter rebinds every binding source to it, so SystemManager must be set before the form's
' controls show data. The AddingNew handlers build each new row with a key from
' SystemManager.GetKey and a parent key read from the current row of the source one level up. Save
' and copy send the whole dataset through SystemManager and then accept changes on all four
' tables, while cancel rejects them.
Imports ZalnoTia
Imports System.ComponentModel

Public Class FmAccReportTemp
    Inherits ZalnoTia.StdDBTranForm

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return Me.ACCRPT_NAMETextBox
        End Get
    End Property

    ''' <summary>
    ''' Switches the header fields and the three editable grids together between edit and view mode;
    ''' CheckAllowEditAccTotalGrid may later narrow the total grid again.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        Me.ACCRPT_NAMETextBox.Enabled = InValue
        Me.TEMPLATE_CODEComboBox.Enabled = InValue

        Me.MST_ACCREPORTDDataGridView.ReadOnly = Not InValue
        Me.MST_ACCREPORTDDataGridView.AllowUserToAddRows = InValue
        Me.MST_ACCREPORTDDataGridView.AllowUserToDeleteRows = InValue

        Me.MST_ACCREPORTDDDataGridView.ReadOnly = Not InValue
        Me.MST_ACCREPORTDDDataGridView.AllowUserToAddRows = InValue
        Me.MST_ACCREPORTDDDataGridView.AllowUserToDeleteRows = InValue

        Me.MST_ACCTOTALDataGridView.ReadOnly = Not InValue
        Me.MST_ACCTOTALDataGridView.AllowUserToAddRows = InValue
        Me.MST_ACCTOTALDataGridView.AllowUserToDeleteRows = InValue
    End Sub

    ''' <summary>
    ''' Setting the manager reloads the dataset from it and re-points every binding source, so
    ''' changing the manager replaces all data shown on the form.
    ''' </summary>
    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = value
            ' The base manager is already stored before the load is tried, so a failed load leaves
            ' the new manager set but the old bindings in place.
            Try
                SystemManager.LoadCSAccRptDataset()
                CSAccRptDataset = SystemManager.GetCSAccRptDataset
                Me.Dataset = CSAccRptDataset

                'Make sure all reference to tables are clear, primarly for server change
                Me.MSTACCOUNTBindingSource.DataSource = CSAccRptDataset
                Me.MSTACCOUNTBindingSource1.DataSource = CSAccRptDataset

                Me.MST_ACCREPORTBindingSource.DataSource = CSAccRptDataset
                ' The detail, range and total sources take their data through their parent source
                ' instead of the dataset, forming a chain whose parent current row is read by the
                ' AddingNew handlers below.
                Me.MST_ACCREPORTDBindingSource.DataSource = MST_ACCREPORTBindingSource
                Me.MST_ACCREPORTDDBindingSource.DataSource = MST_ACCREPORTDBindingSource
                Me.MST_ACCTOTALBindingSource.DataSource = MST_ACCREPORTDBindingSource

                Me.MSTTEMPLATEBindingSource.DataSource = CSAccRptDataset
                Me.SYSRPTTYPEBindingSource.DataSource = CSAccRptDataset
                ' A second source over the template's detail lines, kept apart from
                ' MST_ACCREPORTDBindingSource so a total row can name a different detail line than
                ' the one that owns it.
                Me.MSTACCREPORTDBindingSource.DataSource = MST_ACCREPORTBindingSource
            Catch e As System.Exception
                ' A socket failure only shows a message and leaves the setter; any other exception
                ' is rethrown to the caller.
                If TypeOf e Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Return
                End If
                Throw e
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The copy button stays off while edits are pending, because copying saves the whole dataset
    ''' and would send those edits with it.
    ''' </summary>
    Protected Overrides Sub CheckNvgButtons()
        MyBase.CheckNvgButtons()
        Me.btnCopyNew.Enabled = Not Me.NeedSave
    End Sub

    Private Sub FmAccReportTemp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BindDataSource(Me.MST_ACCREPORTBindingSource)
    End Sub

    ''' <summary>
    ''' Needs a current row in MSTTEMPLATEBindingSource, whose TEMPLATE_CODE becomes the new
    ''' template's code.
    ''' </summary>
    Private Sub MST_ACCREPORTBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_ACCREPORTBindingSource.AddingNew
        Dim NewRow As CSAccRptDataset.MST_ACCREPORTRow = CSAccRptDataset.MST_ACCREPORT.NewMST_ACCREPORTRow
        Dim drCurrent As DataRowView = Me.MSTTEMPLATEBindingSource.Current

        NewRow("ACCRPTNO") = SystemManager.GetKey("ACCRPTNO")
        NewRow("ACCRPT_NAME") = ""
        NewRow("TEMPLATE_CODE") = drCurrent("TEMPLATE_CODE")

        ' The row is added to the table here and handed back through e.NewObject, so the binding
        ' source uses this already-added row instead of creating its own.
        CSAccRptDataset.MST_ACCREPORT.AddMST_ACCREPORTRow(NewRow)
        e.NewObject = NewRow

        ' A position past the end is clamped by BindingSource to the last row; for example, with 5
        ' rows, Count 5 moves to index 4, the new row.
        Me.MST_ACCREPORTBindingSource.Position = Me.MST_ACCREPORTBindingSource.Count
    End Sub

    Private Sub MST_ACCREPORTDBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_ACCREPORTDBindingSource.AddingNew
        ' A detail line is only created when a template is current; otherwise e.NewObject stays
        ' unset and the source's default creation applies.
        Dim dr As DataRowView = Me.MST_ACCREPORTBindingSource.Current

        If dr IsNot Nothing Then
            Dim NewRow As CSAccRptDataset.MST_ACCREPORTDRow = CSAccRptDataset.MST_ACCREPORTD.NewMST_ACCREPORTDRow
            Dim drCurrent As DataRowView = Me.SYSRPTTYPEBindingSource.Current

            NewRow("ACCRPTDNO") = SystemManager.GetKey("ACCRPTDNO")
            NewRow("ACCRPTNO") = CInt(dr("ACCRPTNO"))
            NewRow("PRINTDESC") = ""

            NewRow("RPTTYPE_CODE") = drCurrent("RPTTYPE_CODE")
            ' New detail lines start with sort order 9999 until the user enters another value.
            NewRow("SORTORDER") = 9999

            CSAccRptDataset.MST_ACCREPORTD.AddMST_ACCREPORTDRow(NewRow)
            e.NewObject = NewRow

            Me.MST_ACCREPORTDBindingSource.Position = Me.MST_ACCREPORTDBindingSource.Count
        End If
    End Sub

    Private Sub MST_ACCREPORTDDBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_ACCREPORTDDBindingSource.AddingNew
        Dim dr As DataRowView = Me.MST_ACCREPORTDBindingSource.Current

        If dr IsNot Nothing Then
            Dim NewRow As CSAccRptDataset.MST_ACCREPORTDDRow = CSAccRptDataset.MST_ACCREPORTDD.NewMST_ACCREPORTDDRow
            ' Two separate account sources give independent defaults for the start and end of the
            ' range, each taken from that source's current account.
            Dim drCurrent As DataRowView = MSTACCOUNTBindingSource.Current
            Dim drCurrent1 As DataRowView = MSTACCOUNTBindingSource1.Current

            NewRow("ACCRPTDDNO") = SystemManager.GetKey("ACCRPTDDNO")
            NewRow("ACCRPTDNO") = dr("ACCRPTDNO")
            NewRow("FRACC") = drCurrent("ACC_CODE")
            NewRow("TOACC") = drCurrent1("ACC_CODE")

            CSAccRptDataset.MST_ACCREPORTDD.AddMST_ACCREPORTDDRow(NewRow)
            e.NewObject = NewRow

            Me.MST_ACCREPORTDDBindingSource.Position = Me.MST_ACCREPORTDDBindingSource.Count
        End If
    End Sub

    Private Sub MST_ACCTOTALBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_ACCTOTALBindingSource.AddingNew
        Dim dr As DataRowView = MST_ACCREPORTDBindingSource.Current

        ' Needs at least one detail line in MSTACCREPORTDBindingSource to choose as the target of
        ' the total.
        If Me.MSTACCREPORTDBindingSource.Count > 0 AndAlso dr IsNot Nothing Then
            Dim NewRow As CSAccRptDataset.MST_ACCTOTALRow = CSAccRptDataset.MST_ACCTOTAL.NewMST_ACCTOTALRow
            Dim drCurrent As DataRowView = Me.MSTACCREPORTDBindingSource.Current

            NewRow("ACCTOTALNO") = SystemManager.GetKey("ACCTOTALNO")

            ' ACCRPTDNO is the detail line that owns this total, and ADDTOTALNO is the detail line
            ' picked in the second source.
            NewRow("ACCRPTDNO") = dr("ACCRPTDNO")
            NewRow("ADDTOTALNO") = drCurrent("ACCRPTDNO")

            CSAccRptDataset.MST_ACCTOTAL.AddMST_ACCTOTALRow(NewRow)
            e.NewObject = NewRow

            Me.MST_ACCTOTALBindingSource.Position = Me.MST_ACCTOTALBindingSource.Count
        End If
    End Sub

    Private Sub FmAccReportTemp_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        ' EndEdit pushes any half-finished grid edits into the rows first, so the save sees them.
        Me.MST_ACCREPORTBindingSource.EndEdit()
        Me.MST_ACCREPORTDBindingSource.EndEdit()
        Me.MST_ACCREPORTDDBindingSource.EndEdit()
        Me.MST_ACCTOTALBindingSource.EndEdit()
        SystemManager.SaveCSAccRptDataset(CSAccRptDataset)
        ' AcceptChanges runs only after the save returns, so a failed save leaves the rows marked
        ' as changed for another try.
        CSAccRptDataset.MST_ACCREPORT.AcceptChanges()
        CSAccRptDataset.MST_ACCREPORTD.AcceptChanges()
        CSAccRptDataset.MST_ACCREPORTDD.AcceptChanges()
        CSAccRptDataset.MST_ACCTOTAL.AcceptChanges()
    End Sub

    Private Sub FmAccReportTemp_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        Me.MST_ACCREPORTBindingSource.CancelEdit()
        Me.MST_ACCREPORTDBindingSource.CancelEdit()
        Me.MST_ACCREPORTDDBindingSource.CancelEdit()
        Me.MST_ACCTOTALBindingSource.CancelEdit()
        ' RejectChanges discards every pending change in these tables, including rows added by the
        ' AddingNew handlers, and not only the current row.
        CSAccRptDataset.MST_ACCREPORT.RejectChanges()
        CSAccRptDataset.MST_ACCREPORTD.RejectChanges()
        CSAccRptDataset.MST_ACCREPORTDD.RejectChanges()
        CSAccRptDataset.MST_ACCTOTAL.RejectChanges()
    End Sub

    Private Sub MST_ACCREPORTDDataGridView_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MST_ACCREPORTDDataGridView.Validating
        ' With adding allowed, the grid's new-row placeholder counts as one row, so a RowCount of
        ' 1 or less means no real detail line has been entered yet.
        If Me.DBStatus <> ZalnoTia.FormDBStatus.NoData AndAlso Not Me.MST_ACCREPORTDDataGridView.ReadOnly AndAlso Me.MST_ACCREPORTDDataGridView.RowCount <= 1 AndAlso ACCRPT_NAMETextBox.Text <> "" Then
            MsgBox("Detail Name required !")
            e.Cancel = True
        End If
    End Sub

    Private Sub ACCRPT_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ACCRPT_NAMETextBox.Validating
        If Me.DBStatus <> ZalnoTia.FormDBStatus.NoData Then
            ' ValidateLength comes from the base form; a False result keeps focus in the name box.
            e.Cancel = Not ValidateLength(Me.ACCRPT_NAMETextBox, True)
        End If
    End Sub

    ''' <summary>
    ''' Set only between BeforeValidateSave and AfterValidateSave, so the account-range check below
    ''' does not block the save's own validation pass.
    ''' </summary>
    Dim SkipACCREPORTDDValidate As Boolean = False
    Private Sub MST_ACCREPORTDDDataGridView_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MST_ACCREPORTDDDataGridView.Validating
        If Me.DBStatus <> ZalnoTia.FormDBStatus.NoData AndAlso Not SkipACCREPORTDDValidate AndAlso Not Me.MST_ACCREPORTDDDataGridView.ReadOnly AndAlso Me.MST_ACCREPORTDDDataGridView.RowCount <= 1 AndAlso MST_ACCREPORTDBindingSource.Count > 0 Then
            Dim DRV As DataRowView = MST_ACCREPORTDBindingSource.Current

            ' Only lines of type DETAIL or DETAILR need at least one account range; other types
            ' may have none.
            If CStr(DRV("RPTTYPE_CODE")) = "DETAIL" Or CStr(DRV("RPTTYPE_CODE")) = "DETAILR" Then
                MsgBox("Please setup account range to add up for current detail name !")
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The total grid is editable only when there is a detail line to add into; in eQuery status it
    ''' is left unchanged.
    ''' </summary>
    Private Sub CheckAllowEditAccTotalGrid()
        If Me.DBStatus <> ZalnoTia.FormDBStatus.eQuery Then
            If Me.MSTACCREPORTDBindingSource.Count > 0 Then
                Me.MST_ACCTOTALDataGridView.ReadOnly = False
                Me.MST_ACCTOTALDataGridView.AllowUserToAddRows = True
                Me.MST_ACCTOTALDataGridView.AllowUserToDeleteRows = True
            Else
                Me.MST_ACCTOTALDataGridView.ReadOnly = True
                Me.MST_ACCTOTALDataGridView.AllowUserToAddRows = False
                Me.MST_ACCTOTALDataGridView.AllowUserToDeleteRows = False
            End If
        End If
    End Sub

    Private Sub MST_ACCREPORTDDataGridView_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MST_ACCREPORTDDataGridView.Validated
        If Me.DBStatus <> ZalnoTia.FormDBStatus.NoData Then
            CheckAllowEditAccTotalGrid()
        End If
    End Sub

    Private Sub FmAccReportTemp_AfterNewAndEdit(ByVal Sender As Object, _
                                                ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles MyBase.AfterNewAndEdit
        ' Rechecked for a new template too, whose total grid the enabled controls left editable.
        CheckAllowEditAccTotalGrid()
    End Sub

    ''' <summary>
    ''' Each branch checks one column, chosen by its DataPropertyName, against e.FormattedValue, the
    ''' text the user typed before it is written to the row.
    ''' </summary>
    Private Sub MST_ACCREPORTDDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles MST_ACCREPORTDDataGridView.CellValidating
        If Me.DBStatus <> ZalnoTia.FormDBStatus.NoData Then
            If MST_ACCREPORTDDataGridView.Columns(e.ColumnIndex).DataPropertyName = "RPTTYPE_CODE" Then
                If MST_ACCREPORTDBindingSource.Count > 0 Then
                    Dim DRV As DataRowView = MST_ACCREPORTDBindingSource.Current
                    ' The filter is built from the current detail line's number, e.g. "ADDTOTALNO
                    ' = 17", to find totals that add this line in.
                    Dim ACCTOTALS() As DataRow = CSAccRptDataset.MST_ACCTOTAL.Select("ADDTOTALNO = " & CStr(DRV("ACCRPTDNO")))

                    If ACCTOTALS.Length > 0 Then
                        ' The type is compared by its display text, so only the two "Total"
                        ' captions pass once the line is used in a total.
                        If Not (CStr(e.FormattedValue) = "Total" Or CStr(e.FormattedValue) = "Total With Reverse Value") Then
                            MsgBox("Only Type ""Total"" allowed to change if data exists in "" Add to Total "" !")
                            e.Cancel = True
                        End If
                    End If
                End If
            ElseIf MST_ACCREPORTDDataGridView.Columns(e.ColumnIndex).DataPropertyName = "PRINTDESC" Then
                ' A name of 41 characters or more is refused here, before it can reach the row.
                If e.FormattedValue.ToString.Length > 40 Then
                    MsgBox("Detail Name exceed limit [40] char(s)")
                    e.Cancel = True
                End If
            ElseIf MST_ACCREPORTDDataGridView.Columns(e.ColumnIndex).DataPropertyName = "SORTORDER" Then
                Dim Result As Integer

                ' Accepts an optional sign and thousands separators in the current culture; for
                ' example, "1,000" parses as 1000 while "12.5" is refused.
                If Not Integer.TryParse(e.FormattedValue.ToString, Globalization.NumberStyles.Integer Or Globalization.NumberStyles.AllowThousands, Nothing, Result) Then
                    MsgBox("Integer value required !")
                    e.Cancel = True
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' A detail line that any total row names as ADDTOTALNO cannot be deleted from the grid; the
    ''' check covers the whole MST_ACCTOTAL table.
    ''' </summary>
    Private Sub MST_ACCREPORTDDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles MST_ACCREPORTDDataGridView.UserDeletingRow
        If MST_ACCREPORTDBindingSource.Count > 0 Then
            Dim DRV As DataRowView = e.Row.DataBoundItem
            Dim ACCTOTALS() As DataRow = CSAccRptDataset.MST_ACCTOTAL.Select("ADDTOTALNO = " & CStr(DRV("ACCRPTDNO")))

            If ACCTOTALS.Length > 0 Then
                MsgBox("Cannot delete row if data exists in "" Add to Total "" !")
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns the account-range check back on once save validation has finished.
    ''' </summary>
    Private Sub FmAccReportTemp_AfterValidateSave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.AfterValidateSave
        Me.SkipACCREPORTDDValidate = False
    End Sub

    Private Sub FmAccReportTemp_BeforeValidateSave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.BeforeValidateSave
        Me.SkipACCREPORTDDValidate = True
    End Sub

    Private Sub MST_ACCREPORTDDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MST_ACCREPORTDDataGridView.DataError
        ' Grid data errors are passed to the base form's shared handler.
        Me.HandleGridError(sender, e)
    End Sub

    ''' <summary>
    ''' Copies the current template with all its detail lines, account ranges and total links under
    ''' new keys, then saves at once; dicNewOldID maps each old ACCRPTDNO to its new one.
    ''' </summary>
    Private Sub btnCopyNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyNew.Click
        Dim dicNewOldID As New Dictionary(Of Integer, Integer)

        With Me.CSAccRptDataset
            Dim dr As DataRowView = MST_ACCREPORTBindingSource.Current
            Dim NewACCREPORT As CSAccRptDataset.MST_ACCREPORTRow = .MST_ACCREPORT.NewMST_ACCREPORTRow
            Dim NewACCREPORTD As CSAccRptDataset.MST_ACCREPORTDRow
            Dim NewACCREPORTDD As CSAccRptDataset.MST_ACCREPORTDDRow
            Dim NewACCTOTAL As CSAccRptDataset.MST_ACCTOTALRow
            Dim copyFrom As CSAccRptDataset.MST_ACCREPORTDRow
            Dim copyFrom1 As CSAccRptDataset.MST_ACCREPORTDDRow
            Dim copyFrom2 As CSAccRptDataset.MST_ACCTOTALRow

            NewACCREPORT("ACCRPTNO") = SystemManager.GetKey("ACCRPTNO")
            ' The copy is named after its source with "_New" added, e.g. "Balance" becomes
            ' "Balance_New".
            NewACCREPORT("ACCRPT_NAME") = CStr(dr("ACCRPT_NAME")) & "_New"
            NewACCREPORT("TEMPLATE_CODE") = dr("TEMPLATE_CODE")
            .MST_ACCREPORT.AddMST_ACCREPORTRow(NewACCREPORT)

            'Copy MST_ACCREPORTD
            For Each copyFrom In .MST_ACCREPORTD.Select("ACCRPTNO=" & CStr(dr("ACCRPTNO")))
                ' The Select runs on the old ACCRPTNO, so detail lines added here under the new
                ' number are not picked up again by this loop.
                NewACCREPORTD = .MST_ACCREPORTD.NewMST_ACCREPORTDRow
                NewACCREPORTD("ACCRPTDNO") = SystemManager.GetKey("ACCRPTDNO")
                NewACCREPORTD("ACCRPTNO") = CInt(NewACCREPORT("ACCRPTNO"))
                NewACCREPORTD("PRINTDESC") = copyFrom("PRINTDESC")
                NewACCREPORTD("RPTTYPE_CODE") = copyFrom("RPTTYPE_CODE")
                NewACCREPORTD("SORTORDER") = copyFrom("SORTORDER")
                .MST_ACCREPORTD.AddMST_ACCREPORTDRow(NewACCREPORTD)

                ' Dictionary.Add throws if the same old detail number comes up twice.
                dicNewOldID.Add(CInt(copyFrom("ACCRPTDNO")), CInt(NewACCREPORTD("ACCRPTDNO")))
                'Copy MST_ACCREPORTDD
                For Each copyFrom1 In .MST_ACCREPORTDD.Select("ACCRPTDNO=" & CStr(copyFrom("ACCRPTDNO")))
                    NewACCREPORTDD = .MST_ACCREPORTDD.NewMST_ACCREPORTDDRow
                    NewACCREPORTDD("ACCRPTDDNO") = SystemManager.GetKey("ACCRPTDDNO")
                    NewACCREPORTDD("ACCRPTDNO") = NewACCREPORTD("ACCRPTDNO")
                    NewACCREPORTDD("FRACC") = copyFrom1("FRACC")
                    NewACCREPORTDD("TOACC") = copyFrom1("TOACC")
                    .MST_ACCREPORTDD.AddMST_ACCREPORTDDRow(NewACCREPORTDD)
                Next
            Next

            ' A second pass is needed because a total can point to a detail line later in the
            ' list, whose new number exists only after the first pass has mapped every line.
            For Each copyFrom In .MST_ACCREPORTD.Select("ACCRPTNO=" & CStr(dr("ACCRPTNO")))
                For Each copyFrom2 In .MST_ACCTOTAL.Select("ACCRPTDNO=" & CStr(copyFrom("ACCRPTDNO")))
                    NewACCTOTAL = CSAccRptDataset.MST_ACCTOTAL.NewMST_ACCTOTALRow
                    NewACCTOTAL("ACCTOTALNO") = SystemManager.GetKey("ACCTOTALNO")
                    ' Both ends of each total are translated through the map, so every ADDTOTALNO
                    ' must be a detail line of this template or the lookup throws.
                    NewACCTOTAL("ACCRPTDNO") = dicNewOldID(CInt(copyFrom("ACCRPTDNO")))
                    NewACCTOTAL("ADDTOTALNO") = dicNewOldID(CInt(copyFrom2("ADDTOTALNO")))
                    .MST_ACCTOTAL.AddMST_ACCTOTALRow(NewACCTOTAL)
                Next
            Next
        End With

        ' The copy is saved and accepted straight away, without going through the form's save
        ' button.
        SystemManager.SaveCSAccRptDataset(CSAccRptDataset)
        CSAccRptDataset.MST_ACCREPORT.AcceptChanges()
        CSAccRptDataset.MST_ACCREPORTD.AcceptChanges()
        CSAccRptDataset.MST_ACCREPORTDD.AcceptChanges()
        CSAccRptDataset.MST_ACCTOTAL.AcceptChanges()
        MsgBox("New template generated successfully !")
        ' Moves to the last template row, where the new copy was added.
        Me.MST_ACCREPORTBindingSource.Position = Me.MST_ACCREPORTBindingSource.Count
    End Sub

    ''' <summary>
    ''' The account range grid's data errors go to the same base handler.
    ''' </summary>
    Private Sub MST_ACCREPORTDDDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MST_ACCREPORTDDDataGridView.DataError
        Me.HandleGridError(sender, e)
    End Sub

    ''' <summary>
    ''' The total grid's data errors go to the same base handler.
    ''' </summary>
    Private Sub MST_ACCTOTALDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MST_ACCTOTALDataGridView.DataError
        Me.HandleGridError(sender, e)
    End Sub
End Class
