' Handlers that turn text typed into txtPOSEdit into changes on the current sale, working directly
' on the POSDBDataset tables through the binding sources. The TRN_POS header supplies the
' sale-wide DISCOUNT and GSTRate, TRN_POSD lines hold QTY, PRICE, line DISCOUNT, TOTALAMT and
' TAXAMT, and TRN_POSPAY receives tenders. Each edit recomputes the touched line's TOTALAMT and
' TAXAMT, with the PriceTax flag choosing tax-inclusive or tax-added arithmetic, then calls
' UpdatePOSTotal and clears the box. Price and discount edits first call ValidateOverride, which
' sets OverUserNo; those edits then write OverUserNo into EDITUSERNO. Successful edits reset
' POSSalesStatus or POSPaymentStatus.
Imports JalsaLia

Partial Public Class FmPOS
    Inherits System.Windows.Forms.Form

    Private Sub ProcessSalesItem()
        ' An empty box does nothing, so pressing Enter on a cleared field adds no line.
        If txtPOSEdit.Text = "" Then Exit Sub

        Dim foundRows() As DataRow
        ' Matches the typed text against ITEM_CODE or any of the five barcode columns, and doubles
        ' single quotes so the text stays inside the filter literal. If several items match, only
        ' the first is used.
        foundRows = POSDBDataset.MST_ITEMS.Select(String.Format("(ITEM_CODE = '{0}') OR (BARCODE1='{0}') OR (BARCODE2='{0}') OR (BARCODE3='{0}') OR(BARCODE4='{0}') OR (BARCODE5='{0}')", txtPOSEdit.Text.Replace("'", "''")))

        Dim PosDRowView As DataRowView
        PosDRowView = TRN_POSBindingSource.Current

        If foundRows.Length > 0 Then
            Dim PosDRow As POSDBDataset.TRN_POSDRow

            Dim foundPOSRows() As DataRow
            ' Scanning an item already on this sale reuses its line instead of adding a second
            ' line.
            foundPOSRows = POSDBDataset.TRN_POSD.Select(String.Format("(POSNO = '{0}') AND (ITEMNO = {1})", PosDRowView("POSNO"), foundRows(0)("ITEM_NO")))

            If foundPOSRows.Length > 0 Then
                PosDRow = foundPOSRows(0)
            Else
                PosDRow = POSDBDataset.TRN_POSD.NewTRN_POSDRow
            End If

            ' Every call assigns a fresh POSDNO, including on a reused line. The Find on POSDNO
            ' below looks up this new value.
            PosDRow("POSDNO") = Guid.NewGuid
            PosDRow("POSNO") = PosDRowView("POSNO")
            PosDRow("ITEMNO") = foundRows(0)("ITEM_NO")
            PosDRow("ITEM_CODE") = foundRows(0)("ITEM_CODE")
            PosDRow("ITEM_NAME") = foundRows(0)("ITEM_NAME")

            ' A new line starts at quantity 1 with the catalogue price and no line discount. Its
            ' tax uses the unit price alone, and the sale-wide discount is not applied.
            If foundPOSRows.Length = 0 Then
                PosDRow("QTY") = 1
                PosDRow("ORG_PRICE") = foundRows(0)("UNIT_PRICE")
                PosDRow("PRICE") = foundRows(0)("UNIT_PRICE")
                PosDRow("ORG_DISCOUNT") = 0
                PosDRow("DISCOUNT") = 0
                PosDRow("TOTALAMT") = foundRows(0)("UNIT_PRICE")

                ' With PriceTax on, the price already includes tax, so the tax is taken out of it:
                ' 10.70 at 7% gives round(10.70*100/107) = 10.00, and TAXAMT is 0.70. Otherwise
                ' tax is added on top: 10.00 at 7% gives 0.70.
                If PriceTax Then
                    Dim PriceBefTax, TaxRate, PriceAftTax As Decimal
                    PriceBefTax = Math.Round(CDec(foundRows(0)("UNIT_PRICE")), 2)
                    TaxRate = CDec(PosDRowView("GSTRate"))
                    PriceAftTax = Math.Round(PriceBefTax * 100 / (100 + TaxRate), 2)
                    PosDRow("TAXAMT") = Math.Round(PriceBefTax - PriceAftTax, 2)
                Else
                    Dim PriceBefTax, TaxRate As Decimal
                    PriceBefTax = Math.Round(CDec(foundRows(0)("UNIT_PRICE")), 2)
                    TaxRate = CDec(PosDRowView("GSTRate"))
                    PosDRow("TAXAMT") = Math.Round(PriceBefTax * (TaxRate / 100), 2)
                End If

                PosDRow("BARCODE") = txtPOSEdit.Text
            Else
                ' Repeat scan: the quantity goes up by one, and TOTALAMT is rebuilt from QTY times
                ' PRICE less the line discount percent. For example, 2 x 5.00 with 10% gives 10.00
                ' - 1.00 = 9.00.
                PosDRow("QTY") = CInt(PosDRow("QTY")) + 1

                Dim NewAmt, NewDisc As Decimal
                NewAmt = Math.Round(CInt(PosDRow("QTY")) * CDec(PosDRow("PRICE")), 2)
                NewDisc = Math.Round(NewAmt * CDec(PosDRow("DISCOUNT")) / 100, 2)
                PosDRow("TOTALAMT") = Math.Round(NewAmt - NewDisc, 2)

                ' The sale-wide DISCOUNT percent comes off the line total before tax. PriceAftDisc
                ' holds the discount amount, not the discounted price. For example, 9.00 with 5%
                ' off and 7% GST gives 0.45 off and 8.55 taxable. 8.55*100/107 rounds to 7.99, so
                ' TAXAMT is 0.56.
                If PriceTax Then
                    Dim PriceBefDisc, PriceAftDisc, PriceAftTax, Discount, TaxRate As Decimal
                    PriceBefDisc = Math.Round(CDec(PosDRow("TOTALAMT")), 2)
                    Discount = CDec(PosDRowView("DISCOUNT"))
                    TaxRate = CDec(PosDRowView("GSTRate"))
                    PriceAftDisc = Math.Round(PriceBefDisc * Discount / 100, 2)
                    Dim PriceBefTax As Decimal
                    PriceBefTax = Math.Round(PriceBefDisc - PriceAftDisc, 2)
                    PriceAftTax = Math.Round(PriceBefTax * (100 / (100 + TaxRate)), 2)
                    PosDRow("TAXAMT") = Math.Round(PriceBefTax - PriceAftTax, 2)
                Else
                    Dim PriceBefDisc, PriceAftDisc, TaxRate, Discount, PriceBefTax As Decimal
                    PriceBefDisc = Math.Round(CDec(PosDRow("TOTALAMT")), 2)
                    Discount = CDec(PosDRowView("DISCOUNT"))
                    TaxRate = CDec(PosDRowView("GSTRate"))
                    PriceAftDisc = Math.Round(PriceBefDisc * Discount / 100, 2)
                    PriceBefTax = Math.Round(PriceBefDisc - PriceAftDisc, 2)
                    PosDRow("TAXAMT") = Math.Round(PriceBefTax * (TaxRate / 100), 2)
                End If
                PosDRow("BARCODE") = txtPOSEdit.Text
            End If

            PosDRow("CREATEUSERNO") = SystemInfo.UserInfo.UserNo
            PosDRow("IS_DELETED") = 0

            ' Only a new row is added to the table. A reused row was edited in place.
            If foundPOSRows.Length = 0 Then
                POSDBDataset.TRN_POSD.AddTRN_POSDRow(PosDRow)
            End If
            ' Commits the pending edit so the new or changed line is visible before the grid is
            ' repositioned and totals are rebuilt.
            TRN_POSDBindingSource.EndEdit()

            TRN_POSDBindingSource.Position = TRN_POSDBindingSource.Find("POSDNO", PosDRow("POSDNO"))
            UpdatePOSTotal()

            txtPOSEdit.Text = ""
            txtPOSEdit.Select()
        Else
            ' An unknown code leaves the text in the box for correction.
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the current line's unit price with the typed value. An override login is required
    ''' unless the item's type is flagged IS_SERVICE.
    ''' </summary>
    Private Sub ProcessSalesPrice()
        Dim PosDRowView As DataRowView
        Dim ValidOverride As Boolean = True
        PosDRowView = TRN_POSDBindingSource.Current

        ' If there is no current line, or its item or item type cannot be found, ValidOverride
        ' keeps its default of True and no login is asked for.
        If Not PosDRowView Is Nothing Then
            Dim foundRows() As DataRow
            foundRows = POSDBDataset.MST_ITEMS.Select(String.Format("ITEM_NO = {0}", CInt(PosDRowView("ITEMNO"))))
            If foundRows.Length > 0 Then
                Dim foundItemTypeRow As DataRow
                foundItemTypeRow = POSDBDataset.MST_ITEM_TYPE.FindByITEM_TYPE_NO(CInt(foundRows(0)("ITEM_TYPE_NO")))
                If Not foundItemTypeRow Is Nothing Then
                    If CBool(foundItemTypeRow("IS_SERVICE")) = True Then
                        ValidOverride = True
                    Else
                        ValidOverride = ValidateOverride()
                    End If
                End If
            End If
        End If

        If ValidOverride = True Then
            Dim PosRowView As DataRowView
            PosRowView = TRN_POSBindingSource.Current

            Dim NewPrice As Decimal
            If Decimal.TryParse(txtPOSEdit.Text, NewPrice) Then
                PosDRowView.BeginEdit()
                PosDRowView("PRICE") = NewPrice
                ' TOTALAMT = round(QTY*PRICE) less round(that * line DISCOUNT%). For example, 3 x
                ' 2.50 with 10% gives 7.50 - 0.75 = 6.75. The same formula is repeated in the
                ' quantity, discount and dialog handlers.
                PosDRowView("TOTALAMT") = Math.Round(Math.Round(CInt(PosDRowView("QTY")) * CDec(PosDRowView("PRICE")), 2) - Math.Round(Math.Round(CInt(PosDRowView("QTY")) * CDec(PosDRowView("PRICE")), 2) * (CDec(PosDRowView("DISCOUNT")) / 100), 2), 2)

                ' Tax is worked on the line total after the header's sale-wide discount, exactly
                ' as on a repeat scan.
                If PriceTax Then
                    Dim PriceBefDisc, PriceBefTax, PriceAftTax, CustDisc, TaxRate As Decimal
                    PriceBefDisc = Math.Round(CDec(PosDRowView("TOTALAMT")), 2)
                    CustDisc = CDec(PosRowView("DISCOUNT"))
                    TaxRate = CDec(PosRowView("GSTRate"))
                    PriceBefTax = PriceBefDisc

                    Dim DiscPrice As Decimal
                    DiscPrice = Math.Round(PriceBefTax * CustDisc / 100, 2)
                    PriceBefTax = Math.Round(PriceBefTax - DiscPrice, 2)

                    PriceAftTax = Math.Round(PriceBefTax * (100 / (100 + TaxRate)), 2)
                    PosDRowView("TAXAMT") = Math.Round(PriceBefTax - PriceAftTax, 2)
                Else
                    Dim PriceBefDisc, TaxRate, PriceBefTax, CustDisc As Decimal
                    PriceBefDisc = Math.Round(CDec(PosDRowView("TOTALAMT")), 2)
                    CustDisc = CDec(PosRowView("DISCOUNT"))
                    TaxRate = CDec(PosRowView("GSTRate"))
                    PriceBefTax = PriceBefDisc

                    Dim DiscPrice As Decimal
                    DiscPrice = Math.Round(PriceBefTax * CustDisc / 100, 2)
                    PriceBefTax = Math.Round(PriceBefTax - DiscPrice, 2)
                    PosDRowView("TAXAMT") = Math.Round(PriceBefTax * TaxRate / 100, 2)
                End If
                ' For service items no override dialog runs here, so the user number left by the
                ' last ValidateOverride call is written.
                PosDRowView("EDITUSERNO") = OverUserNo
                PosDRowView.EndEdit()

                UpdatePOSTotal()

                POSSalesStatus = FmPOS.SalesStatus.Item
                txtPOSEdit.Text = ""
                txtPOSEdit.Select()
            Else
                ' A non-numeric price leaves the line and status unchanged.
                MsgBox("Invalid decimal value !")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the current line's quantity with no override check. Only whole numbers are accepted, so
    ''' input such as "1.5" is rejected.
    ''' </summary>
    Private Sub ProcessSalesQuantity()
        Dim PosRowView As DataRowView
        Dim PosDRowView As DataRowView
        PosRowView = TRN_POSBindingSource.Current
        PosDRowView = TRN_POSDBindingSource.Current

        Dim NewQty As Integer
        If Integer.TryParse(txtPOSEdit.Text, NewQty) Then
            PosDRowView.BeginEdit()
            PosDRowView("QTY") = NewQty
            PosDRowView("TOTALAMT") = Math.Round(Math.Round(CInt(PosDRowView("QTY")) * CDec(PosDRowView("PRICE")), 2) - Math.Round(Math.Round(CInt(PosDRowView("QTY")) * CDec(PosDRowView("PRICE")), 2) * (CDec(PosDRowView("DISCOUNT")) / 100), 2), 2)

            If PriceTax Then
                Dim PriceBefDisc, PriceBefTax, PriceAftTax, CustDisc, TaxRate As Decimal
                PriceBefDisc = Math.Round(CDec(PosDRowView("TOTALAMT")), 2)
                CustDisc = CDec(PosRowView("DISCOUNT"))
                TaxRate = CDec(PosRowView("GSTRate"))
                PriceBefTax = PriceBefDisc

                Dim DiscPrice As Decimal
                DiscPrice = Math.Round(PriceBefTax * CustDisc / 100, 2)
                PriceBefTax = Math.Round(PriceBefTax - DiscPrice, 2)

                PriceAftTax = Math.Round(PriceBefTax * (100 / (100 + TaxRate)), 2)
                PosDRowView("TAXAMT") = Math.Round(PriceBefTax - PriceAftTax, 2)
            Else
                Dim PriceBefDisc, TaxRate, PriceBefTax, CustDisc As Decimal
                PriceBefDisc = Math.Round(CDec(PosDRowView("TOTALAMT")), 2)
                CustDisc = CDec(PosRowView("DISCOUNT"))
                TaxRate = CDec(PosRowView("GSTRate"))
                PriceBefTax = PriceBefDisc

                Dim DiscPrice As Decimal
                DiscPrice = Math.Round(PriceBefTax * CustDisc / 100, 2)
                PriceBefTax = Math.Round(PriceBefTax - DiscPrice, 2)

                PosDRowView("TAXAMT") = Math.Round(PriceBefTax * TaxRate / 100, 2)
            End If
            PosDRowView.EndEdit()

            UpdatePOSTotal()

            POSSalesStatus = FmPOS.SalesStatus.Item
            txtPOSEdit.Text = ""
            txtPOSEdit.Select()
        Else
            MsgBox("Invalid decimal value !")
        End If
    End Sub

    ''' <summary>
    ''' Sets the current line's own discount percent. This always requires an override login, and
    ''' the line total and tax are then rebuilt from it.
    ''' </summary>
    Private Sub ProcessSalesDiscount()
        If ValidateOverride() = True Then
            Dim PosRowView As DataRowView
            PosRowView = TRN_POSBindingSource.Current

            Dim PosDRowView As DataRowView
            PosDRowView = TRN_POSDBindingSource.Current

            Dim NewDisc As Decimal
            If Decimal.TryParse(txtPOSEdit.Text, NewDisc) Then
                PosDRowView.BeginEdit()
                PosDRowView("DISCOUNT") = NewDisc
                ' The new DISCOUNT is already in the row when TOTALAMT is computed, so the total
                ' reflects it immediately.
                PosDRowView("TOTALAMT") = Math.Round(Math.Round(CInt(PosDRowView("QTY")) * CDec(PosDRowView("PRICE")), 2) - Math.Round(Math.Round(CInt(PosDRowView("QTY")) * CDec(PosDRowView("PRICE")), 2) * (CDec(PosDRowView("DISCOUNT")) / 100), 2), 2)

                If PriceTax Then
                    Dim PriceBefDisc, PriceBefTax, PriceAftTax, CustDisc, TaxRate As Decimal
                    PriceBefDisc = Math.Round(CDec(PosDRowView("TOTALAMT")), 2)
                    CustDisc = CDec(PosRowView("DISCOUNT"))
                    TaxRate = CDec(PosRowView("GSTRate"))
                    PriceBefTax = PriceBefDisc

                    Dim DiscPrice As Decimal
                    DiscPrice = Math.Round(PriceBefTax * CustDisc / 100, 2)
                    PriceBefTax = Math.Round(PriceBefTax - DiscPrice, 2)

                    PriceAftTax = Math.Round(PriceBefTax * (100 / (100 + TaxRate)), 2)
                    PosDRowView("TAXAMT") = Math.Round(PriceBefTax - PriceAftTax, 2)
                Else
                    Dim PriceBefDisc, PriceBefTax, CustDisc, TaxRate As Decimal
                    PriceBefDisc = Math.Round(CDec(PosDRowView("TOTALAMT")), 2)
                    CustDisc = CDec(PosRowView("DISCOUNT"))
                    TaxRate = CDec(PosRowView("GSTRate"))
                    PriceBefTax = PriceBefDisc

                    Dim DiscPrice As Decimal
                    DiscPrice = Math.Round(PriceBefTax * CustDisc / 100, 2)
                    PriceBefTax = Math.Round(PriceBefTax - DiscPrice, 2)
                    PosDRowView("TAXAMT") = Math.Round(PriceBefTax * TaxRate / 100, 2)
                End If
                PosDRowView("EDITUSERNO") = OverUserNo
                PosDRowView.EndEdit()

                UpdatePOSTotal()

                POSSalesStatus = FmPOS.SalesStatus.Item
                txtPOSEdit.Text = ""
                txtPOSEdit.Select()
            Else
                MsgBox("Invalid decimal value !")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the sale-wide discount percent on the header row after an override. Only the header row
    ''' is edited here.
    ''' </summary>
    Private Sub ProcessPaymentDiscount()
        If ValidateOverride() = True Then
            Dim PosRowView As DataRowView
            PosRowView = TRN_POSBindingSource.Current

            Dim CustDisc As Decimal
            If Decimal.TryParse(txtPOSEdit.Text, CustDisc) Then
                PosRowView.BeginEdit()
                PosRowView("DISCOUNT") = CustDisc
                PosRowView("EDITUSERNO") = OverUserNo
                PosRowView.EndEdit()

                UpdatePOSTotal()


                ' Moves the payment flow to the Total step once the discount is stored.
                POSPaymentStatus = FmPOS.PaymentStatus.Total
                txtPOSEdit.Text = ""
                txtPOSEdit.Select()
            Else
                MsgBox("Invalid decimal value !")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records one payment in the terminal's default currency for the typed amount, then compares
    ''' what has been paid with what is due.
    ''' </summary>
    Private Sub ProcessPaymentTotal()
        Dim PosRowView As DataRowView
        PosRowView = TRN_POSBindingSource.Current

        Dim PosPayRow As POSDBDataset.TRN_POSPAYRow
        ' The payment row is created before the input is checked. Every failure path exits before
        ' it is added to the table, so nothing is kept.
        PosPayRow = POSDBDataset.TRN_POSPAY.NewTRN_POSPAYRow
        PosPayRow("PAYNO") = Guid.NewGuid
        PosPayRow("POSNO") = PosRowView("POSNO")

        Dim NewPay As Decimal
        If Decimal.TryParse(txtPOSEdit.Text, NewPay) Then
            Dim foundRow As DataRow
            ' The DEFAULT_CURR terminal parameter must match a MST_CURRENCY row. Otherwise the
            ' payment is refused.
            foundRow = POSDBDataset.MST_CURRENCY.FindByCURR_CODE(My.POSSettings.TerminalSettings.GetParam("DEFAULT_CURR"))

            If Not foundRow Is Nothing Then
                PosPayRow("CURR_CODE") = My.POSSettings.TerminalSettings.GetParam("DEFAULT_CURR")
                PosPayRow("CURR_NAME") = foundRow("CURR_NAME")
                PosPayRow("CURR_RATE") = foundRow("CURR_RATE")
            Else
                MsgBox("Cannot find default tender/currency !")
                Exit Sub
            End If

            ' A zero rate is rejected before dividing. The typed amount is converted to currency
            ' units at the rate, so 10 at rate 4 gives CURR_AMT 2.50.
            If Not PosPayRow("CURR_RATE") Is Nothing And CDec(PosPayRow("CURR_RATE")) <> 0 Then
                PosPayRow("ORG_CURR_AMT") = Math.Round(NewPay / CDec(PosPayRow("CURR_RATE")), 2)
                PosPayRow("CURR_AMT") = Math.Round(NewPay / CDec(PosPayRow("CURR_RATE")), 2)
            Else
                MsgBox("Incorrect currency rate setup !")
                Exit Sub
            End If
        Else
            MsgBox("Value is not decimal !")
            Exit Sub
        End If

        PosPayRow("REFNO") = ""
        PosPayRow("MEMO") = ""
        ' PAYAMT is rebuilt from the rounded currency amount, so it can differ slightly from the
        ' typed value. For example, 10 at rate 3 gives 3.33 and PAYAMT 9.99.
        PosPayRow("PAYAMT") = CDec(PosPayRow("CURR_AMT")) * CDec(PosPayRow("CURR_RATE"))
        PosPayRow("CREATEUSERNO") = SystemInfo.UserInfo.UserNo
        PosPayRow("IS_DELETED") = 0
        POSDBDataset.TRN_POSPAY.AddTRN_POSPAYRow(PosPayRow)
        TRN_POSBindingSource.EndEdit()

        TRN_POSPAYBindingSource.Position = TRN_POSPAYBindingSource.Find("PAYNO", PosPayRow("PayNO"))

        ' The header's PAYAMT and CHGAMT are set from its TOTALPAY and TOTALCHG columns, read
        ' after the payment row has been added. A DBNull TOTALCHG leaves CHGAMT as it was.
        PosRowView.BeginEdit()
        If PosRowView("TOTALCHG") Is System.DBNull.Value Then
            PosRowView("PAYAMT") = CDec(PosRowView("TOTALPAY"))
        Else
            PosRowView("PAYAMT") = CDec(PosRowView("TOTALPAY")) - CDec(PosRowView("TOTALCHG"))
            PosRowView("CHGAMT") = CDec(PosRowView("TOTALCHG"))
        End If
        PosRowView.EndEdit()

        Dim ChangeAmount As Decimal
        ' With PriceTax on, TOTALAMT already contains tax. Otherwise GSTAMT is added to it to get
        ' the amount due. For example, 50.00 + 3.50 due with 60.00 paid gives -6.50.
        If PriceTax Then
            ChangeAmount = Math.Round(Math.Round(CDec(PosRowView("TOTALAMT")), 2) - CDec(PosRowView("TOTALPAY")), 2)
        Else
            ChangeAmount = Math.Round(Math.Round(CDec(PosRowView("TOTALAMT")), 2) + Math.Round(CDec(PosRowView("GSTAMT")), 2) - CDec(PosRowView("TOTALPAY")), 2)
        End If

        ' Only an exact match marks the sale Payed. Any other result, positive when payment is
        ' short and negative when it is over, is shown selected in the box so the next entry
        ' replaces it.
        If ChangeAmount = 0 Then
            txtPOSEdit.Text = ""
            txtPOSEdit.Select()

            POSPaymentStatus = FmPOS.PaymentStatus.Payed
        Else
            txtPOSEdit.Text = ChangeAmount
            txtPOSEdit.Select()
            txtPOSEdit.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Adds an item chosen in the item dialog to the sale, using the same reuse-or-add logic as a
    ''' scanned code. It does not set BARCODE and does not clear the edit box.
    ''' </summary>
    Private Sub ProcessSelectItemDlg()
        Dim PosRowView As DataRowView
        PosRowView = TRN_POSBindingSource.Current

        ' The dialog is given this form's dataset so it lists the same MST_ITEMS rows being sold
        ' from.
        FmItemDlg.POSDBDataset = POSDBDataset
        FmItemDlg.MST_ITEMSBindingSource.DataSource = POSDBDataset
        If (FmItemDlg.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Dim PosDRow As POSDBDataset.TRN_POSDRow

            Dim foundPOSRows() As DataRow
            ' Looks for an existing line for the same sale and item number so that a repeat pick
            ' raises the quantity instead of adding a line.
            foundPOSRows = POSDBDataset.TRN_POSD.Select(String.Format("(POSNO = '{0}') AND (ITEMNO = {1})", PosRowView("POSNO"), FmItemDlg.ItemNo))

            If foundPOSRows.Length > 0 Then
                PosDRow = foundPOSRows(0)
            Else
                PosDRow = POSDBDataset.TRN_POSD.NewTRN_POSDRow
            End If

            ' As with scanning, every pick gives the line a new POSDNO, which is then used to
            ' reposition the grid.
            PosDRow("POSDNO") = Guid.NewGuid
            PosDRow("POSNO") = PosRowView("POSNO")
            PosDRow("ITEMNO") = FmItemDlg.ItemNo
            PosDRow("ITEM_CODE") = FmItemDlg.ItemCode
            PosDRow("ITEM_NAME") = FmItemDlg.ItemName

            ' A new line takes the dialog's price at quantity 1 and no discounts. Its tax ignores
            ' the sale-wide discount, as for a first scan.
            If foundPOSRows.Length = 0 Then
                PosDRow("QTY") = 1
                PosDRow("ORG_PRICE") = FmItemDlg.Price
                PosDRow("PRICE") = FmItemDlg.Price
                PosDRow("ORG_DISCOUNT") = 0
                PosDRow("DISCOUNT") = 0
                PosDRow("TOTALAMT") = FmItemDlg.Price
                If PriceTax Then
                    Dim PriceBefTax, TaxRate, PriceAftTax As Decimal
                    PriceBefTax = Math.Round(CDec(FmItemDlg.Price), 2)
                    TaxRate = CDec(PosRowView("GSTRate"))
                    PriceAftTax = Math.Round(PriceBefTax * 100 / (100 + TaxRate), 2)
                    PosDRow("TAXAMT") = Math.Round(PriceBefTax - PriceAftTax, 2)
                Else
                    Dim PriceBefTax As Decimal
                    Dim TaxRate As Decimal
                    PriceBefTax = Math.Round(CDec(FmItemDlg.Price), 2)
                    TaxRate = CDec(PosRowView("GSTRate"))
                    PosDRow("TAXAMT") = Math.Round(PriceBefTax * (TaxRate / 100), 2)
                End If

            Else
                PosDRow("QTY") = CInt(PosDRow("QTY")) + 1
                PosDRow("TOTALAMT") = Math.Round(Math.Round(CInt(PosDRow("QTY")) * CDec(PosDRow("PRICE")), 2) - Math.Round(Math.Round(CInt(PosDRow("QTY")) * CDec(PosDRow("PRICE")), 2) * (CDec(PosDRow("DISCOUNT")) / 100), 2), 2)

                If PriceTax Then
                    Dim PriceBefTax, TaxRate As Decimal
                    ' On an existing line, tax comes from the line's new total less the sale
                    ' discount, as on a repeat scan.
                    PriceBefTax = Math.Round(CDec(PosDRow("TOTALAMT")) - Math.Round(CDec(PosDRow("TOTALAMT")) * CDec(PosRowView("DISCOUNT")) / 100, 2), 2)
                    TaxRate = CDec(PosRowView("GSTRate"))
                    Dim PriceAftTax As Decimal
                    PriceAftTax = Math.Round(PriceBefTax * 100 / (100 + TaxRate), 2)
                    PosDRow("TAXAMT") = Math.Round(PriceBefTax - PriceAftTax, 2)
                Else
                    Dim PriceBefTax As Decimal
                    Dim TaxRate As Decimal
                    PriceBefTax = Math.Round(CDec(PosDRow("TOTALAMT")) - Math.Round(CDec(PosDRow("TOTALAMT")) * CDec(PosRowView("DISCOUNT")) / 100, 2), 2)
                    TaxRate = CDec(PosRowView("GSTRate"))
                    PosDRow("TAXAMT") = Math.Round(PriceBefTax * (TaxRate / 100), 2)
                End If
            End If

            PosDRow("CREATEUSERNO") = SystemInfo.UserInfo.UserNo
            PosDRow("IS_DELETED") = 0

            ' An existing line is already in the table and is only edited, so only a new row is
            ' added.
            If foundPOSRows.Length = 0 Then
                POSDBDataset.TRN_POSD.AddTRN_POSDRow(PosDRow)
            End If
            TRN_POSDBindingSource.EndEdit()

            TRN_POSDBindingSource.Position = TRN_POSDBindingSource.Find("POSDNO", PosDRow("POSDNO"))
            UpdatePOSTotal()
        End If
    End Sub

    Private Sub txtPOSEdit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPOSEdit.KeyPress
        ' Swallows the space key (character 32) so it can never be typed into the edit box.
        If e.KeyChar = Chr(32) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows a fresh override login each call. It returns True only when the dialog closes with OK
    ''' and the logged-in RoleNo is 2, and only then does it replace OverUserNo with that user.
    ''' Cancelling or any other role returns False and leaves OverUserNo as it was.
    ''' </summary>
    Public Function ValidateOverride() As Boolean
        Dim FmOvrLogin As New FmOvrLogin
        FmOvrLogin.POSDBDataset = POSDBDataset
        If FmOvrLogin.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If FmOvrLogin.RoleNo = 2 Then
                OverUserNo = FmOvrLogin.UserNo
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

End Class
