''' <summary>
''' Edits a fixed set of point-of-sale settings, stored as name/value rows in the MST_POSSET table
''' of the master dataset, with one control for each setting instead of a grid. Assigning
''' SystemManager loads the table and adds any of the seven expected setting rows that are missing,
''' each with a default value. It then binds the account lists and copies the row values into the
''' controls through RefreshData. On save, ControlsToDB writes the controls back into the matching
''' rows before the dataset is saved and its changes accepted; on cancel, edits to stored rows are
''' rejected and the controls are reloaded. Settings are found by their POSSET_NAME text, so each
''' name string must match across the setter, RefreshData and ControlsToDB.
''' </summary>
Public Class FmPOSSetting


    ''' <summary>
    ''' Turns all seven settings controls on or off as one group, so a new settings control must be
    ''' added here too if it should follow the form's edit state.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        txtGST.Enabled = InValue
        cbCash.Enabled = InValue
        cbSales.Enabled = InValue
        cbDiscount.Enabled = InValue
        cbTax.Enabled = InValue
        cxPriceTax.Enabled = InValue
        cxRoundd.Enabled = InValue
    End Sub

    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As ZalnoTia.IZalnoTia)
            ' The record navigator is hidden because the settings appear as one set of controls
            ' rather than rows to step through.
            SetNavigatorVisible(False)
            ' The base setter runs first so that SystemManager returns the new value for the load
            ' and lookup calls below.
            MyBase.SystemManager = value
            Try
                ' The settings table is loaded before the dataset is fetched, and the fetched
                ' dataset becomes this form's Dataset, so later edits and saves work on that same
                ' object.
                SystemManager.LoadGALNODEXMasterDataset_POSSet()

                GALNODEXMasterDataset = SystemManager.GetGALNODEXMasterDataset
                Dataset = GALNODEXMasterDataset
                Dim foundrows As DataRow()
                ' Each block below makes sure a row exists for one setting name. A missing row is
                ' created with a new POSSETNO key from GetKey and a default value: "0" for
                ' GST/VAT, an empty string for the four account settings and "False" for the two
                ' flags. New rows stay in the Added state until a save accepts them, which the
                ' cancel handler relies on to keep them.
                foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'GST/VAT'"))
                If foundrows.Length = 0 Then
                    Dim POSSETRow As ZalnoTia.GALNODEXMasterDataset.MST_POSSETRow
                    POSSETRow = GALNODEXMasterDataset.MST_POSSET.NewMST_POSSETRow
                    POSSETRow.POSSETNO = SystemManager.GetKey("POSSETNO")
                    POSSETRow.POSSET_NAME = "GST/VAT"
                    POSSETRow.POSSET_VALUE = "0"
                    GALNODEXMasterDataset.MST_POSSET.AddMST_POSSETRow(POSSETRow)
                End If
                foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'CASHACC'"))
                If foundrows.Length = 0 Then
                    Dim POSSETRow As ZalnoTia.GALNODEXMasterDataset.MST_POSSETRow
                    POSSETRow = GALNODEXMasterDataset.MST_POSSET.NewMST_POSSETRow
                    POSSETRow.POSSETNO = SystemManager.GetKey("POSSETNO")
                    POSSETRow.POSSET_NAME = "CASHACC"
                    POSSETRow.POSSET_VALUE = ""
                    GALNODEXMasterDataset.MST_POSSET.AddMST_POSSETRow(POSSETRow)
                End If
                foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'SALESACC'"))
                If foundrows.Length = 0 Then
                    Dim POSSETRow As ZalnoTia.GALNODEXMasterDataset.MST_POSSETRow
                    POSSETRow = GALNODEXMasterDataset.MST_POSSET.NewMST_POSSETRow
                    POSSETRow.POSSETNO = SystemManager.GetKey("POSSETNO")
                    POSSETRow.POSSET_NAME = "SALESACC"
                    POSSETRow.POSSET_VALUE = ""
                    GALNODEXMasterDataset.MST_POSSET.AddMST_POSSETRow(POSSETRow)
                End If
                foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'DISCACC'"))
                If foundrows.Length = 0 Then
                    Dim POSSETRow As ZalnoTia.GALNODEXMasterDataset.MST_POSSETRow
                    POSSETRow = GALNODEXMasterDataset.MST_POSSET.NewMST_POSSETRow
                    POSSETRow.POSSETNO = SystemManager.GetKey("POSSETNO")
                    POSSETRow.POSSET_NAME = "DISCACC"
                    POSSETRow.POSSET_VALUE = ""
                    GALNODEXMasterDataset.MST_POSSET.AddMST_POSSETRow(POSSETRow)
                End If
                foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'TAXACC'"))
                If foundrows.Length = 0 Then
                    Dim POSSETRow As ZalnoTia.GALNODEXMasterDataset.MST_POSSETRow
                    POSSETRow = GALNODEXMasterDataset.MST_POSSET.NewMST_POSSETRow
                    POSSETRow.POSSETNO = SystemManager.GetKey("POSSETNO")
                    POSSETRow.POSSET_NAME = "TAXACC"
                    POSSETRow.POSSET_VALUE = ""
                    GALNODEXMasterDataset.MST_POSSET.AddMST_POSSETRow(POSSETRow)
                End If
                foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'PRICETAX'"))
                If foundrows.Length = 0 Then
                    Dim POSSETRow As ZalnoTia.GALNODEXMasterDataset.MST_POSSETRow
                    POSSETRow = GALNODEXMasterDataset.MST_POSSET.NewMST_POSSETRow
                    POSSETRow.POSSETNO = SystemManager.GetKey("POSSETNO")
                    POSSETRow.POSSET_NAME = "PRICETAX"
                    ' The flag defaults are the text "False" so that CBool in RefreshData turns
                    ' them into an unchecked box rather than failing.
                    POSSETRow.POSSET_VALUE = "False"
                    GALNODEXMasterDataset.MST_POSSET.AddMST_POSSETRow(POSSETRow)
                End If
                foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'ROUNDD'"))
                If foundrows.Length = 0 Then
                    Dim POSSETRow As ZalnoTia.GALNODEXMasterDataset.MST_POSSETRow
                    POSSETRow = GALNODEXMasterDataset.MST_POSSET.NewMST_POSSETRow
                    POSSETRow.POSSETNO = SystemManager.GetKey("POSSETNO")
                    POSSETRow.POSSET_NAME = "ROUNDD"
                    POSSETRow.POSSET_VALUE = "False"
                    GALNODEXMasterDataset.MST_POSSET.AddMST_POSSETRow(POSSETRow)
                End If


                ' Binding is set only after the default rows exist, and RefreshData runs last, so
                ' the controls are filled from rows that are already present.
                MST_POSSETBindingSource.DataSource = GALNODEXMasterDataset
                MSTACCOUNTBindingSource.DataSource = GALNODEXMasterDataset
                MSTACCOUNTBindingSource1.DataSource = GALNODEXMasterDataset
                MSTACCOUNTBindingSource2.DataSource = GALNODEXMasterDataset
                MSTACCOUNTBindingSource3.DataSource = GALNODEXMasterDataset
                RefreshData()
            Catch ex As Exception
                ' Only a socket failure is reported to the user, and the data then stays unloaded;
                ' any other exception is thrown again to the caller.
                If TypeOf (ex) Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                Else
                    Throw ex
                End If
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Copies each setting into its control, reading only the first row that matches a name. A
    ''' DBNull value is skipped, so that control keeps what it showed before. For the flags, CBool
    ''' converts the stored text: "False" clears the box and "True" checks it, while text CBool
    ''' cannot convert raises an exception.
    ''' </summary>
    Private Sub RefreshData()
        Dim foundrows As DataRow()

        foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'GST/VAT'"))
        If foundrows.Length > 0 Then
            If foundrows(0)("POSSET_VALUE") IsNot DBNull.Value Then
                txtGST.Text = CStr(foundrows(0)!POSSET_VALUE)
            End If
        End If
        foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'CASHACC'"))
        If foundrows.Length > 0 Then
            If foundrows(0)("POSSET_VALUE") IsNot DBNull.Value Then
                cbCash.SelectedValue = CStr(foundrows(0)!POSSET_VALUE)
            End If
        End If
        foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'SALESACC'"))
        If foundrows.Length > 0 Then
            If foundrows(0)("POSSET_VALUE") IsNot DBNull.Value Then
                cbSales.SelectedValue = CStr(foundrows(0)!POSSET_VALUE)
            End If
        End If
        foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'DISCACC'"))
        If foundrows.Length > 0 Then
            If foundrows(0)("POSSET_VALUE") IsNot DBNull.Value Then
                cbDiscount.SelectedValue = CStr(foundrows(0)!POSSET_VALUE)
            End If
        End If
        foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'TAXACC'"))
        If foundrows.Length > 0 Then
            If foundrows(0)("POSSET_VALUE") IsNot DBNull.Value Then
                cbTax.SelectedValue = CStr(foundrows(0)!POSSET_VALUE)
            End If
        End If
        foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'PRICETAX'"))
        If foundrows.Length > 0 Then
            If foundrows(0)("POSSET_VALUE") IsNot DBNull.Value Then
                cxPriceTax.Checked = CBool(foundrows(0)!POSSET_VALUE)
            End If
        End If

        foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'ROUNDD'"))
        If foundrows.Length > 0 Then
            If foundrows(0)("POSSET_VALUE") IsNot DBNull.Value Then
                cxRoundd.Checked = CBool(foundrows(0)!POSSET_VALUE)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works the other way from RefreshData: it writes each control into the first row with the
    ''' matching name and does nothing for a name with no row. Check boxes are stored as "True" or
    ''' "False" through CStr, which CBool reads back the same way. Account settings take the combo's
    ''' SelectedValue object as it is. GST text is stored unparsed, so txtGST_Validating is what
    ''' keeps it a decimal from 0 to 100.
    ''' </summary>
    Private Sub ControlsToDB()
        Dim foundrows As DataRow()
        foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'GST/VAT'"))
        If foundrows.Length > 0 Then
            foundrows(0)("POSSET_VALUE") = txtGST.Text
        End If
        foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'CASHACC'"))
        If foundrows.Length > 0 Then
            foundrows(0)("POSSET_VALUE") = cbCash.SelectedValue
        End If
        foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'SALESACC'"))
        If foundrows.Length > 0 Then
            foundrows(0)("POSSET_VALUE") = cbSales.SelectedValue
        End If
        foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'DISCACC'"))
        If foundrows.Length > 0 Then
            foundrows(0)("POSSET_VALUE") = cbDiscount.SelectedValue
        End If
        foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'TAXACC'"))
        If foundrows.Length > 0 Then
            foundrows(0)("POSSET_VALUE") = cbTax.SelectedValue
        End If
        foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'PRICETAX'"))
        If foundrows.Length > 0 Then
            foundrows(0)("POSSET_VALUE") = CStr(cxPriceTax.Checked)
        End If
        foundrows = GALNODEXMasterDataset.MST_POSSET.Select(String.Format("POSSET_NAME = 'ROUNDD'"))
        If foundrows.Length > 0 Then
            foundrows(0)("POSSET_VALUE") = CStr(cxRoundd.Checked)
        End If
    End Sub

    Public Overrides Sub CallAfterFormInit()
        ' Adding and deleting rows are switched off before the base initialisation runs, so the
        ' settings rows stay limited to those the SystemManager setter creates.
        AllowAdd = False
        AllowDel = False
        MyBase.CallAfterFormInit()
    End Sub

    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            ' KeyNo is fixed at -1 and KeyCode is the POSSET_NAME of the binding source's current
            ' row. This needs a current row: if Current is Nothing, the indexer call on the cast
            ' result throws.
            m_KeyInfo.KeyNo = -1
            m_KeyInfo.KeyCode = CStr(CType(MST_POSSETBindingSource.Current, DataRowView)("POSSET_NAME"))

            Return MyBase.KeyInfo
        End Get
        Set(ByVal Value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = Value
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return txtGST
        End Get
    End Property

    Private Sub FmPOSSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hands the settings binding source to the base form's BindDataSource when the form loads.
        BindDataSource(MST_POSSETBindingSource)
    End Sub

    Private Sub FmPOSSetting_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnSaveClick
        ' The order matters. ControlsToDB first puts the control values into the rows, EndEdit
        ' then commits any pending edit on the current row, and only then is the dataset saved.
        ' AcceptChanges afterwards marks the MST_POSSET rows Unchanged, so a later cancel keeps
        ' the saved values, and the default rows leave the Added state.
        ControlsToDB()
        MST_POSSETBindingSource.EndEdit()
        SystemManager.SaveGALNODEXMasterDataset(GALNODEXMasterDataset)

        GALNODEXMasterDataset.MST_POSSET.AcceptChanges()
    End Sub

    Private Sub FmPOSSetting_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnCancelClick
        MST_POSSETBindingSource.CancelEdit()
        ' Drops every unsaved change to stored MST_POSSET rows. Default rows still in the Added
        ' state are kept. RefreshData then reloads the controls from what is left.
        For Each row As DataRow In GALNODEXMasterDataset.MST_POSSET.Rows
            If row.RowState <> DataRowState.Added Then row.RejectChanges()
        Next
        RefreshData()
    End Sub

    Private Sub BrowseGrid_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        ' Forwards grid data errors to the shared HandleGridError routine.
        HandleGridError(sender, e)
    End Sub

    Private Sub MST_POSSETBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_POSSETBindingSource.AddingNew
        ' Builds a settings row with a new POSSETNO key and empty name and value.
        Dim POSSETRow As ZalnoTia.GALNODEXMasterDataset.MST_POSSETRow
        POSSETRow = GALNODEXMasterDataset.MST_POSSET.NewMST_POSSETRow
        POSSETRow.POSSETNO = SystemManager.GetKey("POSSETNO")
        POSSETRow.POSSET_NAME = ""
        POSSETRow.POSSET_VALUE = ""
    End Sub

   
    Private Sub BrowseGrid_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs)
        If e.ColumnIndex = 1 Then
            Dim drv As DataRowView = MST_POSSETBindingSource.Current
            If drv IsNot Nothing Then
                If CStr(drv!POSSET_NAME) = "GST/VAT" Then
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Decimal.TryParse uses the current culture. Text that does not parse, or a value outside 0 to
    ''' 100 inclusive, shows a message and sets e.Cancel, so focus stays in the box. For example,
    ''' "7.5" passes, "150" fails the range check and "abc" fails parsing.
    ''' </summary>
    Private Sub txtGST_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGST.Validating
        Dim val As Decimal
        If Decimal.TryParse(txtGST.Text, val) = False Then
            MsgBox("Value must be decimal !")
            e.Cancel = True
        Else
            ' Both bounds are inclusive, so 0 and 100 are accepted.
            If (val >= 0 And val <= 100) = False Then
                MsgBox("Value must between 0 - 100 !")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub FmPOSSetting_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforesbtnSaveclick
        ' The four account combos are checked in the order cash, sales, discount, tax. The first
        ' one with no selection shows its message and sets e.Cancel, so each attempt reports at
        ' most one missing account.
        If cbCash.SelectedValue Is Nothing Then
            MsgBox("Cash account not setup !")
            e.Cancel = True
        ElseIf cbSales.SelectedValue Is Nothing Then
            MsgBox("Sales account not setup !")
            e.Cancel = True
        ElseIf cbDiscount.SelectedValue Is Nothing Then
            MsgBox("Discount account not setup !")
            e.Cancel = True
        ElseIf cbTax.SelectedValue Is Nothing Then
            MsgBox("Tax account not setup !")
            e.Cancel = True
        End If
    End Sub

End Class
