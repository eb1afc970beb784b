' Starts the point-of-sale form. On load it opens the customer display, reloads the master,
' promotion and settings tables into the form's dataset, and runs the login dialog. It then either
' reuses the last receipt or creates a new one. The login form reads users from the same dataset,
' so LoadLocalData (or a successful connection dialog) has to come before login. CreateNewRecord
' builds a blank receipt stamped with the business date plus the current clock time and a receipt
' number from GetKey, while form fields such as RoundDown, PriceTax and SystemInfo carry settings
' between these steps.
Imports JalsaLia
Imports JalsaLia.GALNODEXDevices

Partial Public Class FmPOS
    Inherits System.Windows.Forms.Form

    Private Sub FmPOS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This terminal-level value is only a default: LoadLocalData replaces it when the settings
        ' table has a ROUNDD row.
        RoundDown = My.POSSettings.TerminalSettings.GetParam("ROUNDD").ToUpper = "TRUE"

        If Not POSDisplay.Open Then
            ' A port set to NONE means no display is expected, so failing to open it is silent;
            ' any other port gets a message naming it.
            If My.POSSettings.TerminalSettings.GetParam("DISPLAY_PORT").ToString.ToUpper = "NONE" Then
            Else
                MsgBox(String.Format("POS display cannot connect to port : {0} ", My.POSSettings.TerminalSettings.GetParam("DISPLAY_PORT")))
            End If
        Else
            POSDisplay.Write(My.POSSettings.TerminalSettings.GetParam("WELCOMEMSG1"), _
                             My.POSSettings.TerminalSettings.GetParam("WELCOMEMSG2"))
        End If

        SystemInfo = New CSSystemInfo

        Dim POSLogin As New FmPOSLogin
        POSLogin.SystemInfo = SystemInfo


        System.Runtime.Remoting.RemotingConfiguration. _
            Configure(AppDomain.CurrentDomain.SetupInformation. _
                ConfigurationFile, False)

        POSLogin.UserID.Text = My.Settings.USERID
        ' Only the ADMIN account gets its saved password filled in, and after any successful login
        ' the saved password is blanked again.
        If My.Settings.USERID = "ADMIN" Then POSLogin.UserPasswd.Text = My.Settings.PASSWD

        ' Because of AndAlso, the connection dialog is shown only when the local load fails. If
        ' CallConnDlg also returns False, the form closes before login.
        If Not LoadLocalData() AndAlso Not CallConnDlg() Then
            Me.Close()
            Exit Sub
        End If

        POSLogin.POSDBDataset = Me.POSDBDataset
        POSLogin.SystemInfo = SystemInfo
        ' With no users loaded nobody can log in, so the connection dialog is offered again. Its
        ' result is ignored and login goes ahead anyway.
        If Me.POSDBDataset.MST_POSUSER.Count = 0 Then
            Call CallConnDlg()
        End If

        POSLogin.InitControls()

        Try
            If POSLogin.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Settings.USERID = POSLogin.UserID.Text
                My.Settings.PASSWD = ""
                My.Settings.Save()

                ' LoginDate and OutletNo come from the dialog, but CreateNewRecord stamps receipts
                ' from SystemInfo.BusinessDate and My.Settings.DEFAULT_WH instead.
                LoginDate = POSLogin.BusinessDate.Value
                OutletNo = POSLogin.cmbWarehouse.SelectedValue

                SystemInfo.UserInfo.UserID = POSLogin.UserID.Text
                SystemInfo.UserInfo.UserNo = POSLogin.UserNo

                Call LoadLocalPOSData(False)

                ' The last receipt is made current and reused when it has no rows in
                ' TRN_POSDBindingSource. A new receipt is created only when it already has rows or
                ' when no receipt exists.
                If TRN_POSBindingSource.Count > 0 Then
                    TRN_POSBindingSource.Position = TRN_POSBindingSource.Count - 1
                    If TRN_POSDBindingSource.Count > 0 Then
                        Call CreateNewRecord()
                    End If
                Else
                    Call CreateNewRecord()

                End If
                Me.POSSalesStatus = SalesStatus.Item
                Me.txtPOSEdit.Select()
                FocusTimer.Enabled = True
            Else
                ' A cancelled login shows the connection dialog and then closes the form.
                Call CallConnDlg()
                Me.Close()
            End If
        Catch ex As Exception
            ' Errors from the dialog or from loading are only shown as a message; the form stays
            ' open.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True when all fourteen tables load, and False after showing the message for any
    ''' exception, including a constraint failure found when constraints are switched back on.
    ''' </summary>
    Private Function LoadLocalData() As Boolean
        Dim Warehouse As POSDBDatasetTableAdapters.MST_WAREHOUSETableAdapter
        Dim Itemtype As POSDBDatasetTableAdapters.MST_ITEM_TYPETableAdapter
        Dim Itmgrp As POSDBDatasetTableAdapters.MST_ITMGRPTableAdapter
        Dim ItemSize As POSDBDatasetTableAdapters.MST_ITMSIZETableAdapter
        Dim ItemColor As POSDBDatasetTableAdapters.MST_ITMCOLORTableAdapter
        Dim Items As POSDBDatasetTableAdapters.MST_ITEMSTableAdapter
        Dim POSUser As POSDBDatasetTableAdapters.MST_POSUSERTableAdapter
        Dim POSSet As POSDBDatasetTableAdapters.MST_POSSETTableAdapter
        Dim Currency As POSDBDatasetTableAdapters.MST_CURRENCYTableAdapter
        Dim Promo As POSDBDatasetTableAdapters.TRN_PROMOTableAdapter
        Dim PromoRule As POSDBDatasetTableAdapters.TRN_PRMRULESTableAdapter
        Dim PromoItem As POSDBDatasetTableAdapters.TRN_PROMOITMTableAdapter
        Dim PromoRedeem As POSDBDatasetTableAdapters.TRN_PROMORPTableAdapter
        Dim Operation As POSDBDatasetTableAdapters.TRN_OPERATIONTableAdapter

        Try
            Warehouse = New POSDBDatasetTableAdapters.MST_WAREHOUSETableAdapter
            Itemtype = New POSDBDatasetTableAdapters.MST_ITEM_TYPETableAdapter
            Itmgrp = New POSDBDatasetTableAdapters.MST_ITMGRPTableAdapter
            ItemSize = New POSDBDatasetTableAdapters.MST_ITMSIZETableAdapter
            ItemColor = New POSDBDatasetTableAdapters.MST_ITMCOLORTableAdapter
            Items = New POSDBDatasetTableAdapters.MST_ITEMSTableAdapter
            POSUser = New POSDBDatasetTableAdapters.MST_POSUSERTableAdapter
            POSSet = New POSDBDatasetTableAdapters.MST_POSSETTableAdapter
            Currency = New POSDBDatasetTableAdapters.MST_CURRENCYTableAdapter
            Promo = New POSDBDatasetTableAdapters.TRN_PROMOTableAdapter
            PromoRule = New POSDBDatasetTableAdapters.TRN_PRMRULESTableAdapter
            PromoItem = New POSDBDatasetTableAdapters.TRN_PROMOITMTableAdapter
            PromoRedeem = New POSDBDatasetTableAdapters.TRN_PROMORPTableAdapter
            Operation = New POSDBDatasetTableAdapters.TRN_OPERATIONTableAdapter


            ' Clearing every table first lets this run again without leaving duplicate rows from
            ' an earlier load.
            Me.POSDBDataset.MST_WAREHOUSE.Clear()
            Me.POSDBDataset.MST_ITEM_TYPE.Clear()
            Me.POSDBDataset.MST_ITMGRP.Clear()
            Me.POSDBDataset.MST_ITMSIZE.Clear()
            Me.POSDBDataset.MST_ITMCOLOR.Clear()
            Me.POSDBDataset.MST_ITEMS.Clear()
            Me.POSDBDataset.MST_POSUSER.Clear()
            Me.POSDBDataset.MST_POSSET.Clear()
            Me.POSDBDataset.MST_CURRENCY.Clear()
            Me.POSDBDataset.TRN_PROMO.Clear()
            Me.POSDBDataset.TRN_PRMRULES.Clear()
            Me.POSDBDataset.TRN_PROMOITM.Clear()
            Me.POSDBDataset.TRN_PROMORP.Clear()
            Me.POSDBDataset.TRN_OPERATION.Clear()

            ' Constraints are off so tables can fill in this fixed order even when child rows
            ' arrive before their parents. The Finally block turns them back on, and any violating
            ' rows then raise an error that the outer Catch turns into False.
            Me.POSDBDataset.EnforceConstraints = False

            Try
                Warehouse.Fill(Me.POSDBDataset.MST_WAREHOUSE)
                Itemtype.Fill(Me.POSDBDataset.MST_ITEM_TYPE)
                Itmgrp.Fill(Me.POSDBDataset.MST_ITMGRP)
                ItemSize.Fill(Me.POSDBDataset.MST_ITMSIZE)
                ItemColor.Fill(Me.POSDBDataset.MST_ITMCOLOR)
                Items.Fill(Me.POSDBDataset.MST_ITEMS)
                POSUser.Fill(Me.POSDBDataset.MST_POSUSER)
                POSSet.Fill(Me.POSDBDataset.MST_POSSET)
                Currency.Fill(Me.POSDBDataset.MST_CURRENCY)
                Promo.Fill(Me.POSDBDataset.TRN_PROMO)
                PromoRule.Fill(Me.POSDBDataset.TRN_PRMRULES)
                PromoItem.Fill(Me.POSDBDataset.TRN_PROMOITM)
                PromoRedeem.Fill(Me.POSDBDataset.TRN_PROMORP)
                Operation.Fill(Me.POSDBDataset.TRN_OPERATION)

                ' A missing PRICETAX or ROUNDD row leaves the flag as it was, so RoundDown keeps
                ' the terminal setting from FmPOS_Load.
                Dim rows() As DataRow = POSDBDataset.MST_POSSET.Select(String.Format("POSSET_NAME = '{0}'", "PRICETAX"))
                If rows.Length > 0 Then
                    PriceTax = rows(0)("POSSET_VALUE").ToString.ToUpper = "TRUE"
                End If

                rows = POSDBDataset.MST_POSSET.Select(String.Format("POSSET_NAME = '{0}'", "ROUNDD"))
                If rows.Length > 0 Then
                    RoundDown = rows(0)("POSSET_VALUE").ToString.ToUpper = "TRUE"
                End If

                Me.MSTWAREHOUSEBindingSource.Position = Me.MSTWAREHOUSEBindingSource.Find("WHNO", My.Settings.DEFAULT_WH)
            Finally
                Me.POSDBDataset.EnforceConstraints = True
            End Try
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try


    End Function

    ''' <summary>
    ''' The query adapter returns the key through an output parameter. A null result gives -1, so a
    ''' receipt can be numbered -1.
    ''' </summary>
    Private Function GetKey(ByVal InKeyName As String) As Integer
        Dim KeyAdapter As New POSDBDatasetTableAdapters.QueriesTableAdapter
        Dim mKeyValue As Integer?

        KeyAdapter.GetKey(InKeyName, mKeyValue)
        If mKeyValue.HasValue Then
            Return mKeyValue
        Else
            Return -1
        End If
    End Function

    ''' <summary>
    ''' Appends a blank receipt to TRN_POS and makes it the current receipt, with all amounts at
    ''' zero and the tax rate taken from the GST/VAT setting.
    ''' </summary>
    Private Sub CreateNewRecord()

        Dim NewTran As POSDBDataset.TRN_POSRow
        Dim rows() As DataRow
        Dim TRAN_DATE As DateTime
        Dim NewDateTime As DateTime
        NewTran = Me.POSDBDataset.TRN_POS.NewTRN_POSRow
        ' When the GST/VAT row exists it must hold a number, or CDec throws. Math.Round on a
        ' Decimal rounds half to even, so 7.125 becomes 7.12.
        rows = POSDBDataset.MST_POSSET.Select(String.Format("POSSET_NAME = '{0}'", "GST/VAT"))
        With NewTran
            !POSNO = Guid.NewGuid
            !RCPNO = GetKey("RCPNO")
            !WHNO = My.Settings.DEFAULT_WH
            NewDateTime = Now
            ' The business date supplies the day and the clock supplies hours, minutes and
            ' seconds. A business date at midnight with a clock of 14:05:30.750 gives 14:05:30 on
            ' the business date, because milliseconds are dropped. Any time already in
            ' BusinessDate is added onto.
            TRAN_DATE = SystemInfo.BusinessDate.AddHours(NewDateTime.Hour)
            TRAN_DATE = TRAN_DATE.AddMinutes(NewDateTime.Minute)
            TRAN_DATE = TRAN_DATE.AddSeconds(NewDateTime.Second)
            !TRAN_DATE = TRAN_DATE
            !MEMO = ""
            !SUBTOTAL = 0
            !ORG_DISCOUNT = 0
            !DISCOUNT = 0
            !TOTALAMT = 0
            !PAYAMT = 0
            !CHGAMT = 0
            If rows.Length > 0 Then
                !GSTRATE = Math.Round(CDec(rows(0)("POSSET_VALUE")), 2)
            Else
                !GSTRATE = 0
            End If
            !GSTAMT = 0
            !CREATEUSERNO = SystemInfo.UserInfo.UserNo
            !IS_DELETED = False
        End With

        Me.POSDBDataset.TRN_POS.AddTRN_POSRow(NewTran)
        ' Mono tells the lines and payments of no new current row when it is the list's first.
        TRN_POSBindingSource.ResetBindings(False)
        ' Committing the edit on the current row view keeps the new row from staying in a pending
        ' edit state.
        CType(TRN_POSBindingSource.Current, DataRowView).EndEdit()
        ' This assumes the binding source shows TRN_POS rows in table order, so the appended row
        ' is the last one.
        TRN_POSBindingSource.Position = POSDBDataset.TRN_POS.Count - 1

    End Sub

    Private Sub txtPOSEdit_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtPOSEdit.PreviewKeyDown
        ' Marking Return and Space as input keys lets the edit box receive them in its key events
        ' rather than having the form use them for buttons.
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Space Then
            e.IsInputKey = True
        End If
    End Sub

End Class
