' Handles every key pressed in the POS edit box as a small state machine driven by two form
' fields: POSSalesStatus routes typed input to a sales line (item, price, quantity or discount),
' and POSPaymentStatus routes it to the payment stage (total, discount or paid). Three binding
' sources hold the receipt: TRN_POSBindingSource for headers, TRN_POSDBindingSource for item lines
' and TRN_POSPAYBindingSource for payments. Enter hands the typed value to the Process* method for
' the current mode. Function keys switch modes or open dialogs that share POSDBDataset. Plus and
' minus change the current line's quantity and recompute its amounts before UpdatePOSTotal. In the
' Payed state, the receipt is saved through SavePOSToDB, printed, and replaced by a new record.
Imports JalsaLia.GALNODEXDevices

Partial Public Class FmPOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the current header, line and payment rows once, before any key changes a position, so
    ''' every branch below works on the same rows for this key press.
    ''' </summary>
    Private Sub txtPOSEdit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtPOSEdit.KeyDown
        Dim POSTRowView As DataRowView
        Dim POSDRowView As DataRowView
        Dim POSPRowView As DataRowView

        ' Ctrl+P is checked first and returns at once, so a reprint works in any sales or payment
        ' state.
        If e.Control = True And e.KeyCode = Keys.P Then
            ReprintReceipt()
            Exit Sub
        End If

        ' Ctrl+Alt+Shift+C loads local data before the connection dialog opens, whatever the
        ' dialog returns. The bindings are refreshed only when all four options are ticked, and an
        ' OK result resets both modes to None.
        If e.Control = True And e.Alt = True And e.Shift = True And e.KeyCode = Keys.C Then
            Dim FmConnectionDlg As New FmConnectionDlg
            FmConnectionDlg.SystemInfo = SystemInfo
            FmConnectionDlg.POSDBDataset = POSDBDataset
            LoadLocalPOSData(True)
            If FmConnectionDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                If FmConnectionDlg.cbConnectServer.Checked = True And _
                   FmConnectionDlg.cbDisconnect.Checked = True And _
                   FmConnectionDlg.cbDwnlddMaster.Checked = True And _
                   FmConnectionDlg.cbDwnldPSData.Checked = True Then
                    RefreshBindingSource()
                End If
                POSSalesStatus = SalesStatus.None
                POSPaymentStatus = PaymentStatus.None
            End If

            ' This runs whatever the dialog returned: with no headers at all a new record is made,
            ' otherwise the last receipt becomes current.
            If TRN_POSBindingSource.Count = 0 Then
                CreateNewRecord()
                POSSalesStatus = SalesStatus.Item
            Else
                TRN_POSBindingSource.Position = TRN_POSBindingSource.Count - 1
                ' A new receipt is started only when idle and when the last receipt already has
                ' both lines and payments, so a last receipt that is empty or unpaid is reused
                ' rather than left behind.
                If (POSSalesStatus = SalesStatus.None And POSPaymentStatus = PaymentStatus.None) AndAlso _
                    (TRN_POSDBindingSource.Count > 0 And TRN_POSPAYBindingSource.Count > 0) Then
                    CreateNewRecord()
                    POSSalesStatus = SalesStatus.Item
                End If
            End If
        End If

        ' Every other Ctrl combination, and the connection shortcut once handled, stops here, so
        ' Ctrl with Enter, plus or a function key does nothing.
        If e.Control = True Then
            Exit Sub
        End If

        POSTRowView = TRN_POSBindingSource.Current
        POSDRowView = TRN_POSDBindingSource.Current
        POSPRowView = TRN_POSPAYBindingSource.Current

        ' When both modes are None, only F1 (start selling), F2 (browse) and F8 (delete receipt)
        ' are passed through; Enter, arrows, plus and minus are ignored.
        If POSSalesStatus = SalesStatus.None And POSPaymentStatus = PaymentStatus.None Then
            If e.KeyCode <> Keys.F1 And e.KeyCode <> Keys.F2 And _
                e.KeyCode <> Keys.F8 Then Exit Sub
        End If

        ' Enter commits the typed value for the active mode. Payment entries are handled only
        ' while the sales mode is None. SuppressKeyPress keeps the Enter from reaching the text
        ' box.
        If e.KeyCode = Keys.Enter Then
            Select Case POSSalesStatus
                Case SalesStatus.None
                    Select Case POSPaymentStatus
                        Case PaymentStatus.Discount
                            ProcessPaymentDiscount()
                            DisplayPayRecord()
                        Case PaymentStatus.Total
                            ProcessPaymentTotal()
                            DisplayPayRecord()
                        Case PaymentStatus.Payed
                            ' Nothing is printed and the state stays Payed if the save returns
                            ' False, so Enter can be pressed again. The first Prepare/Kick/Start
                            ' sends the drawer kick on its own, and the second batch prints the
                            ' body, the spacing lines and the cut.
                            If POSDBDataset.SavePOSToDB(False) = True Then
                                PreparePrinter()
                                PrintKickDrawer()
                                StartPrint()
                                PreparePrinter()
                                PrintItems()
                                PrintLine()
                                PrintTotals()
                                PrintLine()
                                PrintPays()
                                PrintBlankLine()
                                PrintFooter()
                                PrintBlankLine()
                                PrintBlankLine()
                                PrintBlankLine()
                                PrintBlankLine()
                                PrintBlankLine()
                                PrintBlankLine()
                                PrintCut()
                                StartPrint()
                                ' Clearing PrintedHeader lets the next receipt's first F10 print
                                ' its own header, since the header is printed there and not here.
                                PrintedHeader = False
                                CreateNewRecord()
                                txtPOSEdit.Text = ""
                                txtPOSEdit.Select()
                                POSSalesStatus = SalesStatus.Item
                                POSDisplay.Write(My.POSSettings.TerminalSettings.GetParam("WELCOMEMSG1"), My.POSSettings.TerminalSettings.GetParam("WELCOMEMSG2"))
                            End If
                    End Select
                Case SalesStatus.Item
                    ProcessSalesItem()
                    DisplaySalesRecord()
                Case SalesStatus.Price
                    ProcessSalesPrice()
                    DisplaySalesRecord()
                Case SalesStatus.Quantity
                    ProcessSalesQuantity()
                    DisplaySalesRecord()
                Case SalesStatus.Discount
                    ProcessSalesDiscount()
                    DisplaySalesRecord()
            End Select
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.Space Then
            Select Case POSSalesStatus
                Case SalesStatus.None
                    Select Case POSPaymentStatus
                        Case PaymentStatus.Discount
                        Case PaymentStatus.Total, PaymentStatus.Payed
                    End Select
                Case SalesStatus.Item
                    ProcessSelectItemDlg()
                    DisplaySalesRecord()
                Case SalesStatus.Price
                Case SalesStatus.Discount
                Case SalesStatus.Quantity
            End Select
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.Oemplus Or e.KeyCode = Keys.Add Then
            ' Payment mode keeps the sales mode at None, so plus is ignored while taking payments.
            If POSSalesStatus = SalesStatus.None Then
                Exit Sub
            End If
            If Not POSDRowView Is Nothing Then
                POSDRowView.BeginEdit()
                POSDRowView.Item("QTY") = CInt(POSDRowView.Item("QTY")) + 1

                POSDRowView.Item("TOTALAMT") = Math.Round(Math.Round(CInt(POSDRowView.Item("QTY")) * CDec(POSDRowView.Item("PRICE")), 2) - _
                    Math.Round(Math.Round(CInt(POSDRowView.Item("QTY")) * CDec(POSDRowView.Item("PRICE")), 2) * (CDec(POSDRowView.Item("DISCOUNT")) / 100), 2), 2)

                ' With PriceTax, line amounts already include GST, so the tax is extracted: NonGST
                ' = taxable×100/(100+rate). Example: 5.37 with no header discount at 6% gives 5.07
                ' net and 0.30 TAXAMT.
                If PriceTax Then
                    Dim Amt, UnitAmt, Tax, TaxDisc As Decimal
                    Dim DiscUnitAmt As Decimal
                    Dim TaxableAmt As Decimal
                    Dim NonGSTAmt As Decimal
                    Dim GSTAmt As Decimal

                    Amt = Math.Round(CDec(POSDRowView.Item("TOTALAMT")), 2)
                    ' The discount and GST rate come from the header row, not the line, so the
                    ' receipt-level discount and rate apply to every line's tax.
                    TaxDisc = POSTRowView.Item("DISCOUNT")
                    Tax = POSTRowView.Item("GSTRate")

                    ' UnitAmt is the whole rounded line amount, not a per-unit price.
                    UnitAmt = Amt

                    DiscUnitAmt = Math.Round((UnitAmt * TaxDisc) / 100, 2)
                    TaxableAmt = Math.Round(UnitAmt - DiscUnitAmt, 2)

                    NonGSTAmt = Math.Round(TaxableAmt * (100 / (100 + Tax)), 2)
                    GSTAmt = Math.Round(TaxableAmt - NonGSTAmt, 2)
                    POSDRowView.Item("TAXAMT") = GSTAmt
                Else
                    ' Without PriceTax, GST is added on top: taxable×rate/100 rounded. Example:
                    ' 5.37 at 6% gives 0.3222, stored as 0.32.
                    Dim Amt, UnitAmt, Tax, TaxDisc As Decimal
                    Dim DiscUnitAmt As Decimal
                    Dim TaxableAmt As Decimal
                    Dim GSTAmt As Decimal

                    Amt = Math.Round(CDec(POSDRowView.Item("TOTALAMT")), 2)
                    TaxDisc = POSTRowView.Item("DISCOUNT")
                    Tax = POSTRowView.Item("GSTRate")

                    UnitAmt = Amt

                    DiscUnitAmt = Math.Round((UnitAmt * TaxDisc) / 100, 2)
                    TaxableAmt = Math.Round(UnitAmt - DiscUnitAmt, 2)

                    GSTAmt = Math.Round(TaxableAmt * Tax / 100, 2)
                    POSDRowView.Item("TAXAMT") = GSTAmt
                End If
                ' The line edit is committed, then the header's pending edit, before
                ' UpdatePOSTotal recomputes the receipt totals from the lines.
                POSDRowView.EndEdit()
                Dim POSRowView As DataRowView
                POSRowView = TRN_POSBindingSource.Current
                POSRowView.EndEdit()
                UpdatePOSTotal()
            End If
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.OemMinus Or e.KeyCode = Keys.Subtract Then
            If POSSalesStatus = SalesStatus.None Then
                Exit Sub
            End If
            If Not POSDRowView Is Nothing Then
                POSDRowView.BeginEdit()
                POSDRowView.Item("QTY") = CInt(POSDRowView.Item("QTY")) - 1
                POSDRowView.Item("TOTALAMT") = Math.Round(Math.Round(CInt(POSDRowView.Item("QTY")) * CDec(POSDRowView.Item("PRICE")), 2) - _
                    Math.Round(Math.Round(CInt(POSDRowView.Item("QTY")) * CDec(POSDRowView.Item("PRICE")), 2) * (CDec(POSDRowView.Item("DISCOUNT")) / 100), 2), 2)


                If PriceTax Then
                    Dim Amt, UnitAmt, Tax, TaxDisc As Decimal
                    Dim GSTAmt As Decimal
                    Dim DiscUnitAmt As Decimal
                    Dim TaxableAmt As Decimal
                    Dim NonGSTAmt As Decimal

                    Amt = Math.Round(CDec(POSDRowView.Item("TOTALAMT")), 2)
                    TaxDisc = POSTRowView.Item("DISCOUNT")
                    Tax = POSTRowView.Item("GSTRate")

                    UnitAmt = Amt
                    DiscUnitAmt = Math.Round((UnitAmt * TaxDisc) / 100, 2)
                    TaxableAmt = Math.Round(UnitAmt - DiscUnitAmt, 2)
                    NonGSTAmt = Math.Round(TaxableAmt * (100 / (100 + Tax)), 2)
                    GSTAmt = Math.Round(TaxableAmt - NonGSTAmt, 2)
                    POSDRowView.Item("TAXAMT") = GSTAmt
                Else
                    Dim Amt, UnitAmt, Tax, TaxDisc As Decimal
                    Dim GSTAmt As Decimal
                    Dim DiscUnitAmt As Decimal
                    Dim TaxableAmt As Decimal

                    Amt = Math.Round(CDec(POSDRowView.Item("TOTALAMT")), 2)
                    TaxDisc = POSTRowView.Item("DISCOUNT")
                    Tax = POSTRowView.Item("GSTRate")

                    UnitAmt = Amt
                    DiscUnitAmt = Math.Round((UnitAmt * TaxDisc) / 100, 2)
                    TaxableAmt = Math.Round(UnitAmt - DiscUnitAmt, 2)
                    GSTAmt = Math.Round(TaxableAmt * Tax / 100, 2)
                    POSDRowView.Item("TAXAMT") = GSTAmt

                End If

                POSDRowView.EndEdit()
                Dim POSRowView As DataRowView
                POSRowView = TRN_POSBindingSource.Current
                POSRowView.EndEdit()
                UpdatePOSTotal()
            End If
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.Up Then
            If POSSalesStatus <> SalesStatus.None Then
                If TRN_POSDBindingSource.Position > 0 Then
                    TRN_POSDBindingSource.Position -= 1
                End If
            Else
                If TRN_POSPAYBindingSource.Position > 0 Then
                    TRN_POSPAYBindingSource.Position -= 1
                End If
            End If
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.Down Then
            ' The upper bound is Count − 1, so with an empty list the bound is −1 and no move
            ' happens.
            If POSSalesStatus <> SalesStatus.None Then
                If TRN_POSDBindingSource.Position < TRN_POSDBindingSource.Count - 1 Then
                    TRN_POSDBindingSource.Position += 1
                End If
            Else
                If TRN_POSPAYBindingSource.Position < TRN_POSPAYBindingSource.Count - 1 Then
                    TRN_POSPAYBindingSource.Position += 1
                End If
            End If
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.F1 Then
            If POSSalesStatus = SalesStatus.None And POSPaymentStatus = PaymentStatus.None Then
                TRN_POSBindingSource.Position = TRN_POSBindingSource.Count - 1
                If TRN_POSDBindingSource.Count = 0 And TRN_POSPAYBindingSource.Count = 0 Then
                    POSSalesStatus = SalesStatus.Item
                Else
                    CreateNewRecord()
                    POSSalesStatus = SalesStatus.Item
                End If
            ElseIf POSPaymentStatus = PaymentStatus.None Then
                POSSalesStatus = SalesStatus.Item
            End If
            txtPOSEdit.Text = ""
            txtPOSEdit.Select()
        ElseIf e.KeyCode = Keys.F2 Then
            ' And binds tighter than Or, so browsing is allowed when the receipt has no lines and
            ' no payments, or when both modes are idle.
            If TRN_POSDBindingSource.Count = 0 And TRN_POSPAYBindingSource.Count = 0 Or (POSSalesStatus = SalesStatus.None And POSPaymentStatus = PaymentStatus.None) Then
                Dim FmPOSBrowseDlg As New FmPOSBrowseDlg
                FmPOSBrowseDlg.POSDBDataset = POSDBDataset
                FmPOSBrowseDlg.TRN_POSBindingSource.DataSource = FmPOSBrowseDlg.POSDBDataset
                ' Mono drops the sort when the data source changes; the positions below assume it.
                FmPOSBrowseDlg.TRN_POSBindingSource.Sort = "RCPNO"
                ' Positions are copied by index in both directions, so the dialog's source must
                ' order rows like the form's. After closing, both modes go to None whatever the
                ' result, and F1 is needed to sell again.
                FmPOSBrowseDlg.TRN_POSBindingSource.Position = TRN_POSBindingSource.Position
                If FmPOSBrowseDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                    TRN_POSBindingSource.Position = FmPOSBrowseDlg.TRN_POSBindingSource.Position
                End If
                POSSalesStatus = SalesStatus.None
                POSPaymentStatus = PaymentStatus.None
                txtPOSEdit.Text = ""
                txtPOSEdit.Select()
            End If
        ElseIf e.KeyCode = Keys.F3 Then
            ' Outside payment, F3 switches to line discount when there is at least one line.
            ' During payment, and only with the sales mode None, it switches to payment discount.
            If POSPaymentStatus = PaymentStatus.None Then
                If TRN_POSDBindingSource.Count > 0 Then
                    POSSalesStatus = SalesStatus.Discount
                End If
            Else
                If POSSalesStatus = SalesStatus.None Then
                    If TRN_POSBindingSource.Count > 0 Then
                        POSPaymentStatus = PaymentStatus.Discount
                    End If
                End If
            End If
        ElseIf e.KeyCode = Keys.F4 Then
            ' F4 (price) and F5 (quantity) change mode only from a sales mode with at least one
            ' line; the next Enter then goes to ProcessSalesPrice or ProcessSalesQuantity.
            If POSSalesStatus = SalesStatus.None Then Exit Sub
            If TRN_POSDBindingSource.Count > 0 Then
                POSSalesStatus = SalesStatus.Price
            End If
        ElseIf e.KeyCode = Keys.F5 Then
            If POSSalesStatus = SalesStatus.None Then Exit Sub
            If TRN_POSDBindingSource.Count > 0 Then
                POSSalesStatus = SalesStatus.Quantity
            End If
        ElseIf e.KeyCode = Keys.F8 Then
            ' When idle, F8 deletes the whole receipt by setting IS_DELETED on it rather than
            ' removing rows. OverUserNo is recorded as DELUSERNO once ValidateOverride passes, and
            ' the change is then saved.
            If (POSSalesStatus = SalesStatus.None) And (POSPaymentStatus = PaymentStatus.None) Then
                If MessageBox.Show("Confirm to delete this receipt ?", "Confirm Delete", _
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Warning, _
                                   MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    If ValidateOverride() Then
                        ' Selecting on the whole TRN_POSD table by the header's POSNO marks every
                        ' line of that receipt, not just those visible in the binding source.
                        Dim POSDRows As DataRow() = POSDBDataset.TRN_POSD.Select(String.Format("POSNO='{0}'", POSTRowView.Item("POSNO")))
                        For Each POSDRow As DataRow In POSDRows
                            POSDRow.BeginEdit()
                            POSDRow.Item("IS_DELETED") = True
                            POSDRow.EndEdit()
                        Next
                        POSTRowView.BeginEdit()
                        POSTRowView.Item("IS_DELETED") = True
                        POSTRowView.Item("DELUSERNO") = OverUserNo
                        POSTRowView.EndEdit()
                        POSDBDataset.SavePOSToDB(False)
                        txtPOSEdit.Text = ""
                        txtPOSEdit.Select()
                    End If
                    ' After Yes the handler returns whether or not the override passed. After No
                    ' it falls through, but both modes are None, so neither branch below runs.
                    Exit Sub
                End If
            End If
            ' In a sales mode, F8 removes the current line and goes back to Item mode. Totals are
            ' recomputed only if lines remain.
            If POSSalesStatus <> SalesStatus.None Then
                If MessageBox.Show("Confirm to delete current item ?", "Confirm Delete", _
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Warning, _
                                   MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    If TRN_POSDBindingSource.Count > 0 Then TRN_POSDBindingSource.RemoveCurrent()
                    If TRN_POSDBindingSource.Count > 0 Then UpdatePOSTotal()
                    POSSalesStatus = SalesStatus.Item
                    txtPOSEdit.Text = ""
                    txtPOSEdit.Select()
                End If
            ElseIf POSPaymentStatus <> PaymentStatus.None Then
                If MessageBox.Show("Confirm to delete current payment ?", "Confirm Delete", _
                              MessageBoxButtons.YesNo, MessageBoxIcon.Warning, _
                              MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    If TRN_POSPAYBindingSource.Count > 0 Then TRN_POSPAYBindingSource.RemoveCurrent()
                    POSPaymentStatus = PaymentStatus.Total
                    txtPOSEdit.Text = ""
                    txtPOSEdit.Select()
                End If
            End If
        ElseIf e.KeyCode = Keys.F10 Then
            ' F10 enters the payment stage and needs at least one line. EndEdit on the header
            ' commits pending edits before its totals are read.
            If TRN_POSDBindingSource.Count > 0 Then
                POSPaymentStatus = PaymentStatus.Total
                TRN_POSBindingSource.EndEdit()
                ' A null TOTALPAY means no payment yet, so the full amount is prefilled. With
                ' PriceTax, TOTALAMT already includes tax; otherwise GSTAMT is added to it.
                If POSTRowView.Item("TOTALPAY") Is DBNull.Value Then
                    If PriceTax Then
                        txtPOSEdit.Text = Math.Round(CDec(POSTRowView.Item("TOTALAMT")), 2)
                    Else
                        txtPOSEdit.Text = Math.Round(CDec(POSTRowView.Item("TOTALAMT")), 2) +
                                          Math.Round(CDec(POSTRowView.Item("GSTAMT")), 2)
                    End If
                    POSDisplay.Write("TOTAL AMT " +
                                      FormatText((Math.Round(CDec(POSTRowView.Item("TOTALAMT")), 2) +
                                      Math.Round(CDec(POSTRowView.Item("GSTAMT")), 2)).ToString("#0.00"), 10, False), "")
                Else
                    Dim BalanceAmt As Decimal
                    ' Without PriceTax, balance is TOTALAMT + GSTAMT − TOTALPAY, each rounded: 100.00 + 6.00 − 50.00
                    ' leaves 56.00 to prefill. With PriceTax, TOTALAMT already includes tax.
                    If PriceTax Then
                        BalanceAmt = Math.Round(Math.Round(CDec(POSTRowView.Item("TOTALAMT")), 2) -
                                                  CDec(POSTRowView.Item("TOTALPAY")), 2)
                    Else
                        BalanceAmt = Math.Round((Math.Round(CDec(POSTRowView.Item("TOTALAMT")), 2) +
                                                  Math.Round(CDec(POSTRowView.Item("GSTAMT")), 2)) -
                                                  CDec(POSTRowView.Item("TOTALPAY")), 2)
                    End If
                    ' A zero balance means the receipt is covered, so the mode becomes Payed and
                    ' the next Enter saves and prints. A negative (overpaid) balance is nonzero
                    ' and is prefilled as it is.
                    If BalanceAmt <> 0 Then
                        txtPOSEdit.Text = BalanceAmt
                        POSDisplay.Write("TOTAL AMT " +
                                          FormatText((Math.Round(CDec(POSTRowView.Item("TOTALAMT")), 2) +
                                          Math.Round(CDec(POSTRowView.Item("GSTAMT")), 2)).ToString("#0.00"), 10, False), "")
                    Else
                        POSPaymentStatus = PaymentStatus.Payed
                    End If
                End If

                ' The header and item heading are printed once per receipt, on its first F10, and
                ' the flag stops later F10 presses from printing them again.
                If PrintedHeader = False Then
                    PreparePrinter()
                    PrintHeader()
                    PrintBlankLine()
                    PrintItemHeader()
                    StartPrint()
                    PrintedHeader = True
                End If


                ' Selecting all the text lets the cashier's next typed amount replace the
                ' prefilled balance.
                txtPOSEdit.Select()
                txtPOSEdit.SelectAll()
                e.SuppressKeyPress = True
            End If
        ElseIf e.KeyCode = Keys.F11 Then
            ' F11 changes the currency of the current payment, but only in Total or Payed mode and
            ' when a payment exists. PAYAMT is CURR_AMT×CURR_RATE rounded; for example, 20 at rate
            ' 3.25 gives 65.00.
            If TRN_POSPAYBindingSource.Count > 0 Then
                If POSPaymentStatus = PaymentStatus.Total Or POSPaymentStatus = PaymentStatus.Payed Then
                    Dim FmCurrencyDlg As New FmCurrencyDlg
                    FmCurrencyDlg.POSDBDataset = POSDBDataset
                    FmCurrencyDlg.MST_CURRENCYBindingSource.DataSource = FmCurrencyDlg.POSDBDataset
                    If FmCurrencyDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                        POSPRowView.BeginEdit()
                        POSPRowView.Item("CURR_CODE") = FmCurrencyDlg.CurrCode
                        POSPRowView.Item("CURR_NAME") = FmCurrencyDlg.CurrName
                        POSPRowView.Item("CURR_RATE") = FmCurrencyDlg.CurrRate
                        POSPRowView.Item("PAYAMT") = Math.Round(CDec(POSPRowView.Item("CURR_AMT")) * CDec(POSPRowView.Item("CURR_RATE")), 2)
                        POSPRowView.EndEdit()

                        ' The balance is recomputed from the header's TOTALAMT, GSTAMT and
                        ' TOTALPAY, the same way F10 does it. If anything is left, it is prefilled
                        ' and the mode returns to Total; if not, the mode is unchanged.
                        Dim Amt As Decimal
                        If PriceTax Then
                            Amt = Math.Round(Math.Round(CDec(POSTRowView.Item("TOTALAMT")), 2) - CDec(POSTRowView.Item("TOTALPAY")), 2)
                        Else
                            Amt = Math.Round(Math.Round(CDec(POSTRowView.Item("TOTALAMT")), 2) + _
                                  Math.Round(CDec(POSTRowView.Item("GSTAMT")), 2) - _
                                  CDec(POSTRowView.Item("TOTALPAY")), 2)
                        End If
                        If Amt <> 0 Then
                            txtPOSEdit.Text = Amt
                            txtPOSEdit.SelectAll()
                            POSPaymentStatus = PaymentStatus.Total
                        End If
                        DisplayPayRecord()
                    End If
                End If
            End If
        ElseIf e.KeyCode = Keys.F12 Then
            ' F12 opens the reference dialog on the payment whose PAYNO matches the current
            ' payment row. The dialog is shown only when a payment row is current, and idle mode
            ' never reaches this branch.
            Dim FmRefNoDlg As New FmRefNoDlg
            FmRefNoDlg.POSDBDataset = POSDBDataset
            FmRefNoDlg.TRN_POSPAYBindingSource.DataSource = FmRefNoDlg.POSDBDataset
            If Not POSPRowView Is Nothing Then
                FmRefNoDlg.TRN_POSPAYBindingSource.Position = FmRefNoDlg.TRN_POSPAYBindingSource.Find("PAYNO", POSPRowView.Item("PAYNO"))
                FmRefNoDlg.ShowDialog()
            End If
        End If

    End Sub

End Class
