' Edits customer master records on a form whose base class drives the new, edit, save, cancel and
' delete cycle through overrides and events. Assigning SystemManager loads the customer master
' data and points every binding source at the one dataset it returns, so the customer fields and
' the currency, salesman, customer type and two tax combos share one set of tables. New rows take
' defaults from the first company row and the current salesman and customer type, but
' BeforeNewAndEdit refuses a new record until those tables have rows. Existing AR transactions
' block deletion and lock the customer code and any tax combo whose code they use. Save pushes the
' dataset through the system manager before accepting local changes, and cancel rolls the customer
' table back.
Imports System.ComponentModel
Imports ZalnoTia
Public Class FmCustomer

    ''' <summary>
    ''' Sets Enabled on each bound input control to the same value; the lookup buttons are not
    ''' touched. AfterNewAndEdit can turn some of these off again, and FirstControl reads the
    ''' customer code box's state, so the value set here decides which control it returns.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        CUSTOMER_CODETextBox.Enabled = InValue
        CUSTOMER_NAMETextBox.Enabled = InValue
        REG_CODETextBox.Enabled = InValue
        ADDR1TextBox.Enabled = InValue
        ADDR2TextBox.Enabled = InValue
        ADDR3TextBox.Enabled = InValue
        ADDR4TextBox.Enabled = InValue
        PHONEMaskedTextBox.Enabled = InValue
        FAXMaskedTextBox.Enabled = InValue
        DUEDAYTextBox.Enabled = InValue
        DISCDAYTextBox.Enabled = InValue
        DISCPTGTextBox.Enabled = InValue
        CURR_CODEComboBox.Enabled = InValue
        WEBPAGETextBox.Enabled = InValue
        EMAILTextBox.Enabled = InValue
        CONTACT1TextBox.Enabled = InValue
        C1PHONEMaskedTextBox.Enabled = InValue
        C1FAXMaskedTextBox.Enabled = InValue
        CONTACT2TextBox.Enabled = InValue
        C2PHONEMaskedTextBox.Enabled = InValue
        C2FAXMaskedTextBox.Enabled = InValue
        SALES_CODEComboBox.Enabled = InValue
        CUSTTYPE_CODEComboBox.Enabled = InValue
        CREDIT_LIMITTextBox.Enabled = InValue
        NOTESTextBox.Enabled = InValue
        IS_CODCheckBox.Enabled = InValue
        IS_SUSPENDCheckBox.Enabled = InValue
        IS_PRINTSTMCheckBox.Enabled = InValue
        TAX_CODE1ComboBox.Enabled = InValue
        TAX_CODE2ComboBox.Enabled = InValue
        TAXEXAMPNO1TextBox.Enabled = InValue
        TAXEXAMPNO2TextBox.Enabled = InValue
        SHIPNAMETextBox.Enabled = InValue
        SHIPADDR1TextBox.Enabled = InValue
        SHIPADDR2TextBox.Enabled = InValue
        SHIPADDR3TextBox.Enabled = InValue
        SHIPADDR4TextBox.Enabled = InValue
    End Sub

    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = value
            ' Loading must come before GetCSMasterDataset so the dataset bound below already holds
            ' the customer master tables.
            Try
                SystemManager.LoadCSCustomerMaster()
                CSMasterDataset = SystemManager.GetCSMasterDataset
                Me.Dataset = CSMasterDataset
                MST_CUSTOMERBindingSource.DataSource = CSMasterDataset
                MSTCURRENCYBindingSource.DataSource = CSMasterDataset
                MSTCUSTTYPEBindingSource.DataSource = CSMasterDataset
                MSTSALESMANBindingSource.DataSource = CSMasterDataset
                MSTTAXBindingSource.DataSource = CSMasterDataset
                ' The second tax binding source exists so the two tax combos on the same MST_TAX
                ' table keep separate current positions.
                MSTTAXBindingSource1.DataSource = CSMasterDataset

            Catch ex As Exception
                ' Only a socket exception becomes a message; any binding sources assigned before
                ' the failure stay as they are, and every other exception is rethrown to the
                ' caller.
                If TypeOf (ex) Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                Else
                    Throw ex
                End If
            End Try
        End Set
    End Property
    ''' <summary>
    ''' The getter needs a current customer row: it fills m_KeyInfo with KeyNo -1 and the current
    ''' CUSTOMER_CODE before returning the base KeyInfo.
    ''' </summary>
    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            m_KeyInfo.KeyNo = -1
            m_KeyInfo.KeyCode = CType(MST_CUSTOMERBindingSource.Current, DataRowView)("CUSTOMER_CODE")
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property
    ''' <summary>
    ''' The code box is chosen only while enabled, which AfterNewAndEdit prevents for an existing
    ''' customer that already has AR transactions; otherwise the name box is returned.
    ''' </summary>
    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            If Me.CUSTOMER_CODETextBox.Enabled Then
                Return CUSTOMER_CODETextBox
            Else
                Return Me.CUSTOMER_NAMETextBox
            End If
        End Get
    End Property
    ''' <summary>
    ''' Builds the new row itself, fills defaults, adds it to MST_CUSTOMER and returns it through
    ''' e.NewObject, so the binding source uses this row instead of creating its own.
    ''' </summary>
    Private Sub MST_CUSTOMERBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_CUSTOMERBindingSource.AddingNew
        Dim oNewRow As CSMasterDataset.MST_CUSTOMERRow
        oNewRow = CSMasterDataset.MST_CUSTOMER.NewMST_CUSTOMERRow
        Dim oCompRow As DataRow
        ' Rows(0) and the salesman and customer type Current values need at least one row each,
        ' which BeforeNewAndEdit checks before a new record is started.
        oCompRow = CSMasterDataset.MST_COMPANY.Rows(0)
        Dim oSalesRow As DataRowView
        oSalesRow = CType(MSTSALESMANBindingSource.Current, DataRowView)
        Dim oCustTypeRow As DataRowView
        oCustTypeRow = CType(MSTCUSTTYPEBindingSource.Current, DataRowView)
        Dim oTaxRow As DataRowView
        oTaxRow = CType(MSTTAXBindingSource.Current, DataRowView)
        ' Code, name and reg code start as empty strings rather than DBNull; code and name are
        ' then checked by their Validating handlers with ValidateLength's True argument.
        oNewRow.Item("CUSTOMER_CODE") = ""
        oNewRow.Item("CUSTOMER_NAME") = ""
        oNewRow.Item("REG_CODE") = ""
        ' Currency defaults to the company's currency, while salesman and customer type take
        ' whatever row each lookup binding source is currently on.
        oNewRow.Item("CURR_CODE") = oCompRow.Item("CURR_CODE")
        oNewRow.Item("SALES_CODE") = oSalesRow.Item("SALES_CODE")
        oNewRow.Item("CUSTTYPE_CODE") = oCustTypeRow.Item("CUSTTYPE_CODE")
        oNewRow.Item("IS_SUSPEND") = False
        oNewRow.Item("IS_PRINTSTM") = True
        oNewRow.Item("IS_COD") = False
        oNewRow.Item("CREDIT_LIMIT") = 0
        CSMasterDataset.MST_CUSTOMER.AddMST_CUSTOMERRow(oNewRow)
        e.NewObject = oNewRow
        MST_CUSTOMERBindingSource.Position = MST_CUSTOMERBindingSource.Count
    End Sub

    ''' <summary>
    ''' CallForm opens the maintenance form named by the string for the given table; afterwards the
    ''' combo's BindingContext is assigned back to itself.
    ''' </summary>
    Private Sub btnCurrency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurrency.Click
        Me.CallForm("IxveRio.FmCurrency", "MST_CURRENCY", "", "")
        Me.CURR_CODEComboBox.BindingContext = Me.CURR_CODEComboBox.BindingContext

    End Sub

    Private Sub btnSalesman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalesman.Click
        Me.CallForm("CSAccReceivable.FmSalesman", "MST_SALESMAN", "", "")
        Me.SALES_CODEComboBox.BindingContext = Me.SALES_CODEComboBox.BindingContext
    End Sub

    Private Sub btnCustType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustType.Click
        Me.CallForm("CSAccReceivable.FmCustType", "MST_CUSTTYPE", "", "")
        Me.CUSTTYPE_CODEComboBox.BindingContext = Me.CUSTTYPE_CODEComboBox.BindingContext
    End Sub

    Private Sub btnTax1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTax1.Click
        Me.CallForm("CSAccReceivable.FmTax", "MST_TAX", "", "")
        Me.TAX_CODE1ComboBox.BindingContext = Me.TAX_CODE1ComboBox.BindingContext
    End Sub

    ''' <summary>
    ''' Both tax buttons open the same tax form on MST_TAX; they differ only in which combo is
    ''' handled afterwards.
    ''' </summary>
    Private Sub btnTax2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTax2.Click
        Me.CallForm("CSAccReceivable.FmTax", "MST_TAX", "", "")
        Me.TAX_CODE2ComboBox.BindingContext = Me.TAX_CODE2ComboBox.BindingContext
    End Sub

    ''' <summary>
    ''' Deletion goes ahead unless the system manager reports AR transactions for the current
    ''' customer code; with no rows the check is skipped and e.Cancel stays False.
    ''' </summary>
    Private Sub FmCustomer_BeforeDelete(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.BeforeDelete
        e.Cancel = False
        If Me.MST_CUSTOMERBindingSource.Count > 0 Then
            If SystemManager.CheckARTranExistsByCustomer(CType(MST_CUSTOMERBindingSource.Current, DataRowView)("CUSTOMER_CODE")) Then
                MsgBox("Cannot delete customer if transaction already exists !")
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Customer code and name are the only fields that honour CheckSkipValidate and pass True to
    ''' ValidateLength.
    ''' </summary>
    Private Sub CUSTOMER_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CUSTOMER_CODETextBox.Validating
        If Me.CheckSkipValidate Then Exit Sub
        e.Cancel = Not (Me.ValidateLength(Me.CUSTOMER_CODETextBox, True))
    End Sub

    ''' <summary>
    ''' Hands the customer binding source to the base form, which binds it as the form's main data
    ''' source.
    ''' </summary>
    Private Sub FmCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BindDataSource(MST_CUSTOMERBindingSource)

    End Sub

    ''' <summary>
    ''' EndEdit must come first so the pending edit of the current row is in the dataset when it is
    ''' saved; AcceptChanges runs only if SaveCSCustomerMaster returns, so a failed save leaves the
    ''' rows marked as changed, and only MST_CUSTOMER has its row states reset.
    ''' </summary>
    Private Sub FmCustomer_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        MST_CUSTOMERBindingSource.EndEdit()
        SystemManager.SaveCSCustomerMaster(CSMasterDataset)
        CSMasterDataset.MST_CUSTOMER.AcceptChanges()
    End Sub

    ''' <summary>
    ''' CancelEdit drops the pending edit, then RejectChanges rolls back every unsaved customer row,
    ''' removing rows added by AddingNew and restoring edited ones.
    ''' </summary>
    Private Sub FmCustomer_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        MST_CUSTOMERBindingSource.CancelEdit()
        CSMasterDataset.MST_CUSTOMER.RejectChanges()

    End Sub

    ''' <summary>
    ''' Edits of existing records pass without checks; for a new record each missing table is tested
    ''' separately, so with no company and no salesman both messages appear and e.Cancel ends True.
    ''' </summary>
    Private Sub FmCustomer_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.BeforeNewAndEdit
        e.Cancel = False
        If (e.IsNew) Then
            If Me.CSMasterDataset.MST_COMPANY.Rows.Count = 0 Then
                MsgBox("Please Create Company Information first !")
                e.Cancel = True
            End If
            If Me.MSTCURRENCYBindingSource.Count = 0 Then
                MsgBox("Please create Currency record first !")
                e.Cancel = True
            End If
            If Me.MSTCUSTTYPEBindingSource.Count = 0 Then
                MsgBox("Please create Cust. Type record first !")
                e.Cancel = True
            End If
            If Me.MSTSALESMANBindingSource.Count = 0 Then
                MsgBox("Please create Salesman record first !")
                e.Cancel = True
            End If

        End If
    End Sub

    Private Sub CUSTOMER_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CUSTOMER_NAMETextBox.Validating
        If Me.CheckSkipValidate Then Exit Sub
        e.Cancel = Not (Me.ValidateLength(Me.CUSTOMER_NAMETextBox, True))
    End Sub

    ''' <summary>
    ''' Narrows the set of enabled controls after a new or edit starts: a tax combo is locked when
    ''' AR transactions use its current tax code, and the customer code is locked for an existing
    ''' customer with transactions.
    ''' </summary>
    Private Sub FmCustomer_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles Me.AfterNewAndEdit
        Dim oRowView As DataRowView
        oRowView = CType(MST_CUSTOMERBindingSource.Current, DataRowView)

        ' For a new row from AddingNew both tax codes are DBNull, so both tax checks are skipped
        ' and the tax combos keep their state.
        If Not IsDBNull(oRowView.Item("TAX_CODE1")) Then
            If SystemManager.CheckARTranExistsByTax(oRowView.Item("TAX_CODE1")) Then
                Me.TAX_CODE1ComboBox.Enabled = False
            End If
        End If

        If Not IsDBNull(oRowView.Item("TAX_CODE2")) Then
            If SystemManager.CheckARTranExistsByTax(oRowView.Item("TAX_CODE2")) Then
                Me.TAX_CODE2ComboBox.Enabled = False
            End If
        End If

        If Not e.IsNew Then
            If SystemManager.CheckARTranExistsByCustomer(CType(MST_CUSTOMERBindingSource.Current, DataRowView)("CUSTOMER_CODE")) Then
                Me.CUSTOMER_CODETextBox.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The whole master dataset is passed to the CustomerListing report.
    ''' </summary>
    Private Sub FmCustomer_tsbtnPrintClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.tsbtnPrintClick
        Me.PrintReport("CustomerListing.rdlc", CSMasterDataset, "")
    End Sub

    ''' <summary>
    ''' Every other text field always runs ValidateLength with False, even when CheckSkipValidate
    ''' would be set.
    ''' </summary>
    Private Sub REG_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles REG_CODETextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.REG_CODETextBox, False))
    End Sub

    Private Sub ADDR1TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ADDR1TextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.ADDR1TextBox, False))
    End Sub

    Private Sub ADDR2TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ADDR2TextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.ADDR2TextBox, False))
    End Sub

    Private Sub ADDR3TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ADDR3TextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.ADDR3TextBox, False))
    End Sub

    Private Sub ADDR4TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ADDR4TextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.ADDR4TextBox, False))
    End Sub

    Private Sub EMAILTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles EMAILTextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.EMAILTextBox, False))
    End Sub

    Private Sub WEBPAGETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WEBPAGETextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.WEBPAGETextBox, False))
    End Sub

    Private Sub NOTESTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NOTESTextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.NOTESTextBox, False))
    End Sub
    Private Sub CONTACT1TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CONTACT1TextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.CONTACT1TextBox, False))
    End Sub

    Private Sub CONTACT2TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CONTACT2TextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.CONTACT2TextBox, False))
    End Sub

    Private Sub TAXEXAMPNO1TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TAXEXAMPNO1TextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.TAXEXAMPNO1TextBox, False))
    End Sub

    Private Sub TAXEXAMPNO2TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TAXEXAMPNO2TextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.TAXEXAMPNO2TextBox, False))
    End Sub

    Private Sub SHIPNAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SHIPNAMETextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.SHIPNAMETextBox, False))
    End Sub

    Private Sub SHIPADDR1TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SHIPADDR1TextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.SHIPADDR1TextBox, False))
    End Sub

    Private Sub SHIPADDR2TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SHIPADDR2TextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.SHIPADDR2TextBox, False))
    End Sub

    Private Sub SHIPADDR3TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SHIPADDR3TextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.SHIPADDR3TextBox, False))
    End Sub

    Private Sub SHIPADDR4TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SHIPADDR4TextBox.Validating
        e.Cancel = Not (Me.ValidateLength(Me.SHIPADDR4TextBox, False))
    End Sub

End Class
