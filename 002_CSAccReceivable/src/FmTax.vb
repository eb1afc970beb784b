' Provides the data-entry form for tax master records on top of a base form that runs new, edit,
' save, cancel and delete through overridden members and events. Setting SystemManager loads the
' tax master and binds the tax and account binding sources to the shared master dataset. Load then
' hands the tax binding source to the base form. New rows are built in AddingNew, which takes its
' default account from the filtered account list that BeforeNewAndEdit requires to be non-empty.
' Saving and cancelling commit or revert the tax table, and taxes that CheckTaxExists reports as
' used cannot be deleted or have their account changed.
Option Strict On
Public Class FmTax
    Inherits ZalnoTia.StdDBTranForm

    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        TAX_CODETextBox.Enabled = InValue
        TAX_NAMETextBox.Enabled = InValue
        TAX_RATETextBox.Enabled = InValue
        TAX_ACCComboBox.Enabled = InValue
    End Sub

    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = value
            ' A socket failure while loading only shows a message and leaves the binding sources
            ' unbound, so the form opens with no data; any other exception is passed on.
            Try
                SystemManager.LoadCSTaxMaster()
                CSMasterDataset = SystemManager.GetCSMasterDataset
                Dataset = CSMasterDataset
                MST_TAXBindingSource.DataSource = CSMasterDataset
                MSTACCOUNTBindingSource.DataSource = CSMasterDataset
            Catch ex As Exception
                If TypeOf (ex) Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                Else
                    Throw (ex)
                End If
            End Try

        End Set
    End Property

    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            m_KeyInfo.KeyNo = -1
            ' Reading the key requires a current tax row, because the TAX_CODE comes straight from
            ' MST_TAXBindingSource.Current.
            m_KeyInfo.KeyCode = CStr(CType(MST_TAXBindingSource.Current, DataRowView)("TAX_CODE"))
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property
    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return TAX_CODETextBox
        End Get
    End Property

    Private Sub btnTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTax.Click
        ' Opens the account form by name so a missing tax account can be created without leaving
        ' this form.
        CallForm("IxveRio.FmAccount", "MST_ACCOUNT", "", "")
        TAX_ACCComboBox.BindingContext = TAX_ACCComboBox.BindingContext
    End Sub

    Private Sub FmTax_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.AfterNewAndEdit
        ' On edit only, a tax that CheckTaxExists reports as existing has its account combo
        ' disabled again after DBControlsEnabled has enabled all four controls.
        If e.IsNew = False AndAlso MST_TAXBindingSource.Count > 0 AndAlso SystemManager.CheckTaxExists(CType(MST_TAXBindingSource.Current, DataRowView)("TAX_CODE").ToString) = True Then
            TAX_ACCComboBox.Enabled = False
        End If
    End Sub

    Private Sub FmTax_tsbtnSaveClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        ' EndEdit pushes pending control values into the row before saving, and AcceptChanges then
        ' marks the tax rows unchanged so they are not sent again on the next save.
        MST_TAXBindingSource.EndEdit()
        SystemManager.SaveCSTaxMaster(CSMasterDataset)
        CSMasterDataset.MST_TAX.AcceptChanges()
    End Sub

    Private Sub FmTax_tsbtnCancelClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        MST_TAXBindingSource.CancelEdit()
        ' RejectChanges reverts every tax row to its last accepted state and also drops a row
        ' added by AddingNew.
        CSMasterDataset.MST_TAX.RejectChanges()
    End Sub

    Private Sub TAX_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TAX_CODETextBox.Validating
        e.Cancel = False
        ' The checks run only when there is at least one tax row: empty text cancels with an
        ' error, and otherwise ValidateLength decides.
        If CheckSkipValidate() = True Then Exit Sub
        If MST_TAXBindingSource.Count > 0 Then
            If TAX_CODETextBox.Text.Length = 0 Then
                SetFormError(TAX_CODETextBox, "Tax Code Required !")
                e.Cancel = True
            Else
                SetFormError(TAX_CODETextBox, "")
                e.Cancel = Not ValidateLength(TAX_CODETextBox, True)
            End If
        End If
    End Sub

    Private Sub FmTax_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforeDelete
        e.Cancel = False
        ' A tax that CheckTaxExists reports as existing cannot be deleted.
        If MST_TAXBindingSource.Count > 0 AndAlso SystemManager.CheckTaxExists(CType(MST_TAXBindingSource.Current, DataRowView)("TAX_CODE").ToString) = True Then
            MsgBox("Cannot delete tax record if transaction exists !")
            e.Cancel = True
        End If
    End Sub

    Private Sub FmTax_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        BindDataSource(MST_TAXBindingSource)
    End Sub

    Private Sub FmTax_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.BeforeNewAndEdit
        If e.IsNew = True Then
            e.Cancel = False
            ' A new record is refused while no ACC_TYPE=4 account exists, which guarantees
            ' AddingNew a current account row. The filter stays set after this check.
            MSTACCOUNTBindingSource.Filter = "ACC_TYPE=4"
            If MSTACCOUNTBindingSource.Count = 0 Then
                MsgBox("Please create Tax's Account first ! (Must be in type Current Liability)")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub MST_TAXBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_TAXBindingSource.AddingNew
        Dim TAXRow As ZalnoTia.CSMasterDataset.MST_TAXRow
        TAXRow = CSMasterDataset.MST_TAX.NewMST_TAXRow
        TAXRow("TAX_CODE") = ""
        TAXRow("TAX_NAME") = ""
        TAXRow("TAX_RATE") = 0
        ' The new row's default account is the first account in the filtered list.
        TAXRow("TAX_ACC") = CStr(CType(MSTACCOUNTBindingSource.Current, DataRowView)("ACC_CODE"))
        CSMasterDataset.MST_TAX.AddMST_TAXRow(TAXRow)
        e.NewObject = TAXRow
        ' Moves the binding source to the end of the list, where the added row sits.
        MST_TAXBindingSource.Position = MST_TAXBindingSource.Count
    End Sub

    Private Sub FmTax_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforesbtnSaveclick
        e.Cancel = False
        If Me.DBStatus = ZalnoTia.FormDBStatus.NewStatus Then
            Dim FindRows() As DataRow
            ' Quotes are doubled for the Select expression, so a code O'R is searched as
            ' TAX_CODE='O''R'.
            FindRows = CSMasterDataset.MST_TAX.Select("TAX_CODE='" & CStr(CType(MST_TAXBindingSource.Current, DataRowView)("TAX_CODE")).Replace("'", "''") & "'")
            If FindRows.Length > 0 Then
                MsgBox("Tax# already exists !")
                TAX_CODETextBox.Select()
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub TAX_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TAX_NAMETextBox.Validating
        ' The name is checked only by ValidateLength, with no separate empty-text check as the
        ' code has.
        e.Cancel = Not ValidateLength(TAX_NAMETextBox, True)
    End Sub

End Class
