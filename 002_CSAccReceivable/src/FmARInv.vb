' Runs the accounts-receivable invoice screen, with a header row in TRN_ARINV and its lines in
' TRN_ARINVD, both held in the dataset that the SystemManager setter loads and binds. New rows are
' filled with defaults from the current customer, currency and tax rows. Line tax, price-with-tax
' and unit price are recomputed as grid cells are validated, and the header's amounts are set just
' before saving. SkipAssignTaxCode is raised around the base form's validate-save and enable-save
' phases so that customer and date changes don't overwrite header fields then. Lines can also be
' imported from a delivery order picked in another form, and an item dialog opens from the item
' code cell.
Imports System.Net.Sockets
Imports ZalnoTia

Public Class FmARInv
    Inherits StdDBTranForm

    ''' <summary>
    ''' Item data for the item lookup dialog opened from the grid's item code cell; loaded in the
    ''' SystemManager setter.
    ''' </summary>
    Dim ItemDB As GarvoZaItemDataset

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Overrides Property KeyInfo() As FormKeyInfo
        Get
            ' Both key fields are read again from the current header row each time the property is
            ' read, so the key always follows the row the navigator is on.
            m_KeyInfo.KeyNo = Me.TRN_ARINVBindingSource.Current("ARINVNO")
            m_KeyInfo.KeyCode = Me.TRN_ARINVBindingSource.Current("INVOICENO")
            Return MyBase.KeyInfo
        End Get
        Set(ByVal value As FormKeyInfo)
            MyBase.KeyInfo = value
        End Set
    End Property

    Public Overrides Sub DBControlsEnabled(InValue As Boolean)
        ' The grid and the header controls are switched together, so the lines are editable
        ' exactly when the header is.
        TRN_ARINVDDataGridView.ReadOnly = Not InValue
        TRN_ARINVDDataGridView.AllowUserToAddRows = InValue
        TRN_ARINVDDataGridView.AllowUserToDeleteRows = InValue

        INVOICENOTextBox.Enabled = InValue
        PONOTextBox.Enabled = InValue
        CUSTOMER_CODEComboBox.Enabled = InValue
        INVDATEDateTimePicker.Enabled = InValue
        DUEDATEDateTimePicker.Enabled = InValue
        INVDESCTextBox.Enabled = InValue
        DISCDATEDateTimePicker.Enabled = InValue
        DISCRATETextBox.Enabled = InValue
        ACC_PERIODNumericUpDown.Enabled = InValue
        CURR_CODEComboBox.Enabled = InValue
        INVAMTTextBox.Enabled = InValue
        TAX_CODE1ComboBox.Enabled = InValue
        TAX_CODE2ComboBox.Enabled = InValue
        btnImpDO.Enabled = InValue
        IS_CASHBILLCheckBox.Enabled = InValue
    End Sub
    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As IZalnoTia)
            MyBase.SystemManager = value
            Try
                ' Loads only the transactions between the system start and end dates, then takes
                ' the resulting dataset as the form's dataset.
                SystemManager.LoadCSAccReceivable(SystemInfo.StartDate, SystemInfo.EndDate)
                CSAccReceivableDataset = SystemManager.GetCSAccReceivableDataset
                Me.Dataset = CSAccReceivableDataset

                TRN_ARINVBindingSource.DataSource = CSAccReceivableDataset
                ' The detail source is bound to the header source rather than to the dataset, so
                ' it shows only the current invoice's lines through the dataset relation.
                TRN_ARINVDBindingSource.DataSource = TRN_ARINVBindingSource
                MSTCURRENCYBindingSource.DataSource = CSAccReceivableDataset
                MSTCUSTOMERBindingSource.DataSource = CSAccReceivableDataset
                MSTTAXBindingSource.DataSource = CSAccReceivableDataset
                MSTTAXBindingSource1.DataSource = CSAccReceivableDataset
                MSTTAXBindingSource2.DataSource = CSAccReceivableDataset

                ' The item dataset is loaded here as well, because the grid's item lookup uses
                ' ItemDB and has no other loader.
                SystemManager.LoadGarvoZaItemDataset()
                ItemDB = SystemManager.GetGarvoZaItemDataset

            Catch ex As Exception
                ' A socket failure shows a message and leaves the property, with the remaining
                ' bindings not set; any other exception is thrown on to the caller.
                If TypeOf ex Is SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Exit Property
                End If
                Throw ex
            End Try
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return INVOICENOTextBox
        End Get
    End Property

    Private Sub btnCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomer.Click
        ' Opens the customer master form so the user can add customers without leaving the
        ' invoice.
        CallForm("CSAccReceivable.FmCustomer", "MST_CUSTOMER", "", "")
        CUSTOMER_CODEComboBox.BindingContext = CUSTOMER_CODEComboBox.BindingContext
    End Sub

    Private Sub btnCurrency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurrency.Click
        CallForm("IxveRio.FmCurrency", "MST_CURRENCY", "", "")
        CURR_CODEComboBox.BindingContext = CURR_CODEComboBox.BindingContext
    End Sub

    Private Sub TRN_ARINVBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_ARINVBindingSource.AddingNew
        ' New invoice defaults come from whichever customer MSTCUSTOMERBindingSource is positioned
        ' on and from that customer's currency row; BeforeNewAndEdit refuses a new invoice when
        ' there are no customers or currencies, which this code depends on.
        Dim NewRow As CSAccReceivableDataset.TRN_ARINVRow = CSAccReceivableDataset.TRN_ARINV.NewTRN_ARINVRow
        Dim CurrID As DataRowView = MSTCUSTOMERBindingSource.Current
        Dim CurRow As DataRow = CSAccReceivableDataset.MST_CURRENCY.FindByCURR_CODE(CurrID("CURR_CODE"))
        Dim TaxID1 As DataRowView = MSTTAXBindingSource.Current
        Dim TaxID2 As DataRowView = MSTTAXBindingSource1.Current

        ' The internal number comes from the system key generator; INVOICENO starts empty and must
        ' be filled before INVOICENOTextBox validation lets the user move on.
        NewRow.ARINVNO = SystemManager.GetKey("ARINVNO")
        NewRow.INVOICENO = ""
        NewRow.CUSTOMER_CODE = CurrID("CUSTOMER_CODE")
        NewRow.CURR_CODE = CurRow("CURR_CODE")
        NewRow.INVDATE = SystemInfo.BusinessDate
        NewRow.ACC_YEAR = SystemInfo.BusinessPeriod.AccYear
        NewRow.ACC_PERIOD = SystemInfo.BusinessPeriod.AccPeriod
        NewRow.CURR_RATE = CurRow("CURR_RATE")
        ' Discount and due dates are the business date plus the customer's day counts, e.g. DUEDAY
        ' 30 gives a due date 30 days after the business date.
        NewRow.DISCDATE = SystemInfo.BusinessDate.AddDays(CurrID("DISCDAY"))
        NewRow.DUEDATE = SystemInfo.BusinessDate.AddDays(CurrID("DUEDAY"))
        NewRow.DISCRATE = CDec(CurrID("DISCPTG"))
        NewRow.INVAMT = 0
        NewRow.PAIDAMT = 0
        NewRow.DISCAMT = 0
        ' The tax codes are set by column name, so a null code on the customer is copied as null.
        NewRow("TAX_CODE1") = CurrID("TAX_CODE1")
        NewRow("TAX_CODE2") = CurrID("TAX_CODE2")
        NewRow.IS_CASHBILL = False

        ' The row is added to the table before it is handed back through e.NewObject, and the
        ' position then moves to the end so the new invoice becomes current.
        CSAccReceivableDataset.TRN_ARINV.AddTRN_ARINVRow(NewRow)

        e.NewObject = NewRow
        TRN_ARINVBindingSource.Position = TRN_ARINVBindingSource.Count

    End Sub

    Private Sub TRN_ARINVDBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TRN_ARINVDBindingSource.AddingNew
        ' A new line takes its default tax from the header's first tax code, so the header must
        ' already hold its edits; the grid's Enter handler ends the header edit for this.
        Dim NewRow As CSAccReceivableDataset.TRN_ARINVDRow = CSAccReceivableDataset.TRN_ARINVD.NewTRN_ARINVDRow
        Dim DefTax As String
        Dim TaxDB As CSAccReceivableDataset.MST_TAXDataTable

        ' A null header tax code is turned into an empty string before the lookup.
        If TRN_ARINVBindingSource.Current("TAX_CODE1") Is DBNull.Value Then
            DefTax = ""
        Else
            DefTax = TRN_ARINVBindingSource.Current("TAX_CODE1")
        End If
        TaxDB = CSAccReceivableDataset.MST_TAX

        ' ARINVNO links the line to the current invoice; the price, tax and discount fields start
        ' at zero and the quantity starts at 1.
        NewRow.ARINVDNO = SystemManager.GetKey("ARINVDNO")
        NewRow.ARINVNO = TRN_ARINVBindingSource.Current("ARINVNO")
        NewRow.ITEM_CODE = ""
        NewRow.ITEM_NAME = ""
        NewRow.UNIT_PRICE = 0
        NewRow.PRICEWTAX = 0
        NewRow.QTY = 1
        NewRow.DISCOUNT = 0

        Dim TaxRow As DataRow = TaxDB.FindByTAX_CODE(DefTax)

        ' When the header's tax code has a matching tax row, its code and rate are copied;
        ' otherwise the line gets rate 0 and no tax code.
        If Not TaxRow Is Nothing Then
            NewRow.TAX_CODE1 = TaxRow("TAX_CODE")
            NewRow.TAX_RATE1 = TaxRow("TAX_RATE")
            NewRow.TAX_AMT1 = 0
        Else
            NewRow.TAX_RATE1 = 0
            NewRow.TAX_AMT1 = 0

        End If

        CSAccReceivableDataset.TRN_ARINVD.AddTRN_ARINVDRow(NewRow)

        e.NewObject = NewRow
        TRN_ARINVDBindingSource.Position = TRN_ARINVDBindingSource.Count
        ' Sends a Home keystroke so the grid's cursor starts at the first cell of the new line.
        SendKeys.Send("{Home}")

    End Sub

    Private Sub FmARInv_tsbtnSaveClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        ' The second tax is worked out on the whole invoice rather than per line: INVAMT times the
        ' rate times the currency rate, rounded to 2 places. For example, INVAMT 200, rate 10 and
        ' currency rate 1.5 give 200 × 0.10 × 1.5 = 30.00.
        If TRN_ARINVBindingSource.Count > 0 Then
            Dim CurRow As DataRowView = TRN_ARINVBindingSource.Current

            Dim TaxID As DataRow
            Dim TaxRate As Double = 0
            If Not IsDBNull(CurRow("TAX_CODE2")) Then
                TaxID = CSAccReceivableDataset.MST_TAX.FindByTAX_CODE(CurRow("TAX_CODE2"))
                If Not TaxID Is Nothing Then
                    TaxRate = CDbl(TaxID("TAX_RATE"))
                    CurRow("TAX_AMT2") = Math.Round(CDbl(CDec(CurRow("INVAMT"))) * (TaxRate / 100) * CDbl(CDec(CurRow("CURR_RATE"))), 2)
                End If
            End If
        End If

        ' Pending edits on both sources are committed before the dataset is sent to be saved;
        ' AcceptChanges runs only after SaveCSAccReceivable returns, so a failed save leaves the
        ' rows pending.
        TRN_ARINVBindingSource.EndEdit()
        TRN_ARINVDBindingSource.EndEdit()
        SystemManager.SaveCSAccReceivable(CSAccReceivableDataset)
        CSAccReceivableDataset.TRN_ARINV.AcceptChanges()
        CSAccReceivableDataset.TRN_ARINVD.AcceptChanges()
    End Sub

    Private Sub FmARInv_tsbtnCancelClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        ' The detail edit is cancelled before the header edit, and then RejectChanges reverts
        ' every unsaved change in both tables, not only the current invoice.
        TRN_ARINVDBindingSource.CancelEdit()
        TRN_ARINVBindingSource.CancelEdit()
        CSAccReceivableDataset.TRN_ARINVD.RejectChanges()
        CSAccReceivableDataset.TRN_ARINV.RejectChanges()
    End Sub

    Private Sub FmARInv_BeforeNewAndEdit(ByVal Sender As Object, ByVal e As BeforeAfterEditNewEventAgrs) Handles Me.BeforeNewAndEdit
        ' Every check runs even after an earlier one fails, so the user can see more than one
        ' message before the action is cancelled.
        e.Cancel = False
        If e.IsNew Then
            If CSAccReceivableDataset.MST_COMPANY.Count = 0 Then
                MsgBox("Please create company information first !")
                e.Cancel = True
            End If
            If Me.MSTCURRENCYBindingSource.Count = 0 Then
                MsgBox("No Currency exists !")
                e.Cancel = True
            End If
            If Me.MSTCUSTOMERBindingSource.Count = 0 Then
                MsgBox("No Customer exists !")
                e.Cancel = True
            End If
        Else
            ' Editing is refused for an invoice that already has a payment, and for one whose
            ' accounting year differs from the current business year.
            If Me.TRN_ARINVBindingSource.Count > 0 Then
                If SystemManager.CheckARPaymentExists(Me.TRN_ARINVBindingSource.Current("ARINVNO")) Then
                    MsgBox("Cannot edit invoice already paid !")
                    e.Cancel = True
                End If
            End If
            If Me.SystemInfo.BusinessPeriod.AccYear <> ACC_YEARNumericUpDown.Value Then
                MsgBox("Cannot edit closed transactions !")
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub FmARInv_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforesbtnSaveclick
        ' The header's INVAMT and TAX_AMT1 are set here from TOTAL_AMT and CALC_TAX_AMT1; the save
        ' handler's second tax is computed from INVAMT. If TOTAL_AMT is null, e.Cancel keeps the
        ' value it came in with.
        If Me.TRN_ARINVBindingSource.Count > 0 Then
            TRN_ARINVBindingSource.EndEdit()
            TRN_ARINVDBindingSource.EndEdit()

            If Not IsDBNull(Me.TRN_ARINVBindingSource.Current("TOTAL_AMT")) Then
                Me.TRN_ARINVBindingSource.Current("INVAMT") = CDec(Me.TRN_ARINVBindingSource.Current("TOTAL_AMT"))
                If Me.TRN_ARINVBindingSource.Current("CALC_TAX_AMT1") Is DBNull.Value Then
                    Me.TRN_ARINVBindingSource.Current("TAX_AMT1") = 0
                Else
                    ' CALC_TAX_AMT1 is rounded to 2 places before it is stored, e.g. 12.345
                    ' becomes 12.34 under the Math.Round default of rounding half to even.
                    Me.TRN_ARINVBindingSource.Current("TAX_AMT1") = Math.Round(Me.TRN_ARINVBindingSource.Current("CALC_TAX_AMT1"), 2)
                End If

                e.Cancel = False
            End If
        Else
            e.Cancel = False
        End If
    End Sub

    Private Sub FmARInv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hands the header source to the base form, which drives navigation and the new, edit and
        ' save buttons through it.
        Me.BindDataSource(TRN_ARINVBindingSource)
    End Sub

    Private Sub INVOICENOTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles INVOICENOTextBox.Validating

        If CheckSkipValidate() Then
            Exit Sub
        End If

        ' The length check runs first; the uniqueness check runs only when the length is valid.
        e.Cancel = Not ValidateLength(INVOICENOTextBox, True)

        If Not e.Cancel Then
            Dim CurRow As DataRowView = TRN_ARINVBindingSource.Current
            ' The row's own ARINVNO is passed along with the typed number to the uniqueness check;
            ' a duplicate keeps focus in the box and shows the error.
            e.Cancel = SystemManager.CheckARInvExists(INVOICENOTextBox.Text, CurRow("ARINVNO"))
            If e.Cancel Then
                SetFormError(INVOICENOTextBox, "Invoice No must be unique !")
            Else
                SetFormError(INVOICENOTextBox, "")
            End If
        End If

    End Sub

    Private Sub TRN_ARINVDDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TRN_ARINVDDataGridView.CellValidating

        Dim dblValue As Decimal

        If CheckSkipValidate() Then
            Exit Sub
        End If

        ' The cases are column positions in the grid, so reordering or inserting grid columns
        ' changes which rule applies to which column.
        Select Case e.ColumnIndex
            Case 0 ' Item No
                If e.FormattedValue.ToString().Length = 0 Then
                    MsgBox("Item# must have a value !")
                    e.Cancel = True
                ElseIf e.FormattedValue.ToString().Length > 15 Then
                    MsgBox("Item# exceed limit [15] char(s) !")
                    e.Cancel = True
                End If
            Case 1 ' Item Name
                If e.FormattedValue.ToString().Length > 50 Then
                    MsgBox("Item Name exceed limit [50] char(s) !")
                    e.Cancel = True
                End If
            Case 2 ' Unit Price
                ' The typed text in e.FormattedValue is used because the cell's value is not yet
                ' committed during validation.
                If Decimal.TryParse(e.FormattedValue.ToString(), dblValue) Then
                    Dim CurRowParent As DataRowView = TRN_ARINVBindingSource.Current
                    Dim CurRow As DataRowView = TRN_ARINVDBindingSource.Current
                    If Not CurRow("TAX_CODE1") Is DBNull.Value Then
                        Dim TaxDB As CSAccReceivableDataset.MST_TAXDataTable = CSAccReceivableDataset.MST_TAX
                        ' The tax rate is read again from MST_TAX, so a changed master rate is
                        ' picked up when the price is typed; an unknown code gives rate 0.
                        Dim TaxRow As DataRow = TaxDB.FindByTAX_CODE(CurRow("TAX_CODE1"))
                        If Not TaxRow Is Nothing Then
                            CurRow("TAX_CODE1") = TaxRow("TAX_CODE")
                            CurRow("TAX_RATE1") = TaxRow("TAX_RATE")
                        Else
                            CurRow("TAX_RATE1") = 0
                        End If

                        ' Line tax is the rate applied to the net amount, converted by the
                        ' header's currency rate, with the discount amount rounded first. For
                        ' example, price 10, quantity 3, discount 5 and rate 6 at currency rate 1
                        ' give 30 − 1.50 = 28.50 and a tax of 1.71.
                        CurRow("TAX_AMT1") = Math.Round((CDec(CurRow("TAX_RATE1")) / 100) * ((CDec(e.FormattedValue) * CDec(CurRow("QTY"))) - Math.Round(((CDec(e.FormattedValue) * CDec(CurRow("QTY"))) * CDec(CurRow("DISCOUNT"))) / 100, 2)) * CDec(CurRowParent("CURR_RATE")), 2)
                        ' Price with tax is the unit price plus its rate, e.g. 10 at 6 gives
                        ' 10.60.
                        CurRow("PRICEWTAX") = Math.Round(CDec(e.FormattedValue) + (CDec(e.FormattedValue) * (CDec(CurRow("TAX_RATE1")) / 100)), 2)
                        CurRow("UNIT_PRICE") = Math.Round(CDec(e.FormattedValue), 2)
                        CurRow.EndEdit()
                    Else
                        ' With no tax code, the price with tax equals the unit price.
                        CurRow("PRICEWTAX") = Math.Round(CDec(e.FormattedValue), 2)
                        CurRow("UNIT_PRICE") = Math.Round(CDec(e.FormattedValue), 2)
                        CurRow.EndEdit()

                    End If
                Else
                    MsgBox("Decimal value required !")
                    e.Cancel = True
                End If

            Case 3 ' PriceWTax
                If Decimal.TryParse(e.FormattedValue.ToString(), dblValue) Then
                    Dim CurRowParent As DataRowView = TRN_ARINVBindingSource.Current
                    Dim CurRow As DataRowView = TRN_ARINVDBindingSource.Current
                    If Not CurRow("TAX_CODE1") Is DBNull.Value Then
                        Dim TaxDB As CSAccReceivableDataset.MST_TAXDataTable = CSAccReceivableDataset.MST_TAX
                        Dim TaxRow As DataRow = TaxDB.FindByTAX_CODE(CurRow("TAX_CODE1"))
                        CurRow("PRICEWTAX") = Math.Round(CDec(e.FormattedValue), 2)
                        ' The unit price is worked back from the price with tax using the rate
                        ' already on the row, before the lookup below refreshes it, e.g. 10.60 at
                        ' 6 gives 10.60 ÷ 1.06 = 10.00.
                        CurRow("UNIT_PRICE") = Math.Round(CDec(e.FormattedValue) / (1D + (CDec(CurRow("TAX_RATE1")) / 100)), 2)
                        If Not TaxRow Is Nothing Then
                            CurRow("TAX_CODE1") = TaxRow("TAX_CODE")
                            CurRow("TAX_RATE1") = TaxRow("TAX_RATE")
                        Else
                            CurRow("TAX_RATE1") = 0
                        End If
                        CurRow("TAX_AMT1") = Math.Round((CDec(CurRow("TAX_RATE1")) / 100) * ((CDec(CurRow("UNIT_PRICE")) * CDec(CurRow("QTY"))) - Math.Round(((CDec(CurRow("UNIT_PRICE")) * CDec(CurRow("QTY"))) * CDec(CurRow("DISCOUNT"))) / 100, 2)) * CDec(CurRowParent("CURR_RATE")), 2)
                        CurRow.EndEdit()
                    Else
                        CurRow("UNIT_PRICE") = CDec(e.FormattedValue)
                        CurRow.EndEdit()
                    End If

                Else
                    MsgBox("Decimal value required !")
                    e.Cancel = True
                End If

            Case 4 ' Qty
                If Decimal.TryParse(e.FormattedValue.ToString(), dblValue) Then
                    Dim CurRowParent As DataRowView = TRN_ARINVBindingSource.Current
                    Dim CurRow As DataRowView = TRN_ARINVDBindingSource.Current
                    ' A new quantity changes line tax only when the line has a tax code; otherwise
                    ' nothing on the row is recomputed here.
                    If Not CurRow("TAX_CODE1") Is DBNull.Value Then
                        Dim TaxDB As CSAccReceivableDataset.MST_TAXDataTable = CSAccReceivableDataset.MST_TAX
                        Dim TaxRow As DataRow = TaxDB.FindByTAX_CODE(CurRow("TAX_CODE1"))
                        If Not TaxRow Is Nothing Then
                            CurRow("TAX_CODE1") = TaxRow("TAX_CODE")
                            CurRow("TAX_RATE1") = TaxRow("TAX_RATE")
                        Else
                            CurRow("TAX_RATE1") = 0
                        End If
                        CurRow("TAX_AMT1") = Math.Round((CDec(CurRow("TAX_RATE1")) / 100) * ((CDec(CurRow("UNIT_PRICE")) * CDec(e.FormattedValue)) - Math.Round(((CDec(CurRow("UNIT_PRICE")) * CDec(e.FormattedValue)) * CDec(CurRow("DISCOUNT"))) / 100, 2)) * CDec(CurRowParent("CURR_RATE")), 2)
                        CurRow.EndEdit()
                    End If

                Else
                    MsgBox("Integer value required !")
                    e.Cancel = True
                End If

            Case 5 ' Discount
                If Decimal.TryParse(e.FormattedValue, dblValue) Then
                    Dim CurRowParent As DataRowView = TRN_ARINVBindingSource.Current
                    Dim CurRow As DataRowView = TRN_ARINVDBindingSource.Current
                    Dim TaxDB As CSAccReceivableDataset.MST_TAXDataTable = CSAccReceivableDataset.MST_TAX
                    ' The tax code is converted with ToString before the lookup, so a null code is
                    ' looked up as text and simply gives no match and rate 0.
                    Dim TaxRow As DataRow = TaxDB.FindByTAX_CODE(CurRow("TAX_CODE1").ToString)
                    If Not TaxRow Is Nothing Then
                        CurRow("TAX_CODE1") = TaxRow("TAX_CODE")
                        CurRow("TAX_RATE1") = TaxRow("TAX_RATE")
                    Else
                        CurRow("TAX_RATE1") = 0
                    End If
                    ' Same tax formula as the other columns, with the typed discount in place of
                    ' the stored one.
                    CurRow("TAX_AMT1") = Math.Round((CDec(CurRow("TAX_RATE1")) / 100) * ((CDec(CurRow("UNIT_PRICE")) * CDec(CurRow("QTY"))) - Math.Round(((CDec(CurRow("UNIT_PRICE")) * CDec(CurRow("QTY"))) * CDec(e.FormattedValue)) / 100, 2)) * CDec(CurRowParent("CURR_RATE")), 2)
                    CurRow.EndEdit()
                Else
                    MsgBox("Decimal value required !")
                    e.Cancel = True
                End If

            Case 8 ' Tax Code 1
                Dim CurRowParent As DataRowView = TRN_ARINVBindingSource.Current
                Dim CurRow As DataRowView = TRN_ARINVDBindingSource.Current
                Dim TaxDB As CSAccReceivableDataset.MST_TAXDataTable = CSAccReceivableDataset.MST_TAX
                ' A code with no match in MST_TAX sets the rate to 0, and the tax amount and price
                ' with tax are then recomputed from that rate.
                Dim TaxRow As DataRow = TaxDB.FindByTAX_CODE(e.FormattedValue.ToString)
                If Not TaxRow Is Nothing Then
                    CurRow("TAX_CODE1") = TaxRow("TAX_CODE")
                    CurRow("TAX_RATE1") = TaxRow("TAX_RATE")
                Else
                    CurRow("TAX_RATE1") = 0
                End If
                CurRow("TAX_AMT1") = Math.Round((CDec(CurRow("TAX_RATE1")) / 100) * ((CDec(CurRow("UNIT_PRICE")) * CDec(CurRow("QTY"))) - Math.Round(((CDec(CurRow("UNIT_PRICE")) * CDec(CurRow("QTY"))) * CDec(CurRow("DISCOUNT"))) / 100, 2)) * CDec(CurRowParent("CURR_RATE")), 2)
                CurRow("PRICEWTAX") = Math.Round(CDec(CurRow("UNIT_PRICE")) + (CDec(CurRow("UNIT_PRICE")) * (CDec(CurRow("TAX_RATE1")) / 100)), 2)
                CurRow.EndEdit()

        End Select
        ' Repaints the grid so that values written straight into the row, such as tax and price
        ' with tax, show at once.
        RefreshGridCells(TRN_ARINVDDataGridView)
    End Sub
    ''' <summary>
    ''' Raised while the base form validates or enables controls for a save; while it is set, the
    ''' customer combo and invoice date handlers make no changes to the header row.
    ''' </summary>
    Dim SkipAssignTaxCode As Boolean = False
    Private Sub FmARInv_BeforeValidateSave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.BeforeValidateSave
        SkipAssignTaxCode = True
    End Sub

    Private Sub FmARInv_AfterValidateSave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AfterValidateSave
        SkipAssignTaxCode = False
    End Sub

    Private Sub FmARInv_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforeDelete
        e.Cancel = False

        If Me.TRN_ARINVBindingSource.Count > 0 Then
            If SystemManager.CheckARPaymentExists(Me.TRN_ARINVBindingSource.Current("ARINVNO")) Then
                MsgBox("Cannot delete invoice already paid !")
                e.Cancel = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Both tax buttons open the same tax master form; each one then resets only its own combo's
    ''' binding context.
    ''' </summary>
    Private Sub btnTax1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTax1.Click
        CallForm("CSAccReceivable.FmTax", "MST_TAX", "", "")
        TAX_CODE1ComboBox.BindingContext = TAX_CODE1ComboBox.BindingContext
    End Sub

    Private Sub btnTax2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTax2.Click
        CallForm("CSAccReceivable.FmTax", "MST_TAX", "", "")
        TAX_CODE2ComboBox.BindingContext = TAX_CODE2ComboBox.BindingContext
    End Sub

    Private Sub FmARInv_tsbtnPrintClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnPrintClick
        ' The print button opens a menu of reports at a fixed offset under the navigator.
        ContextMenuStrip1.Show(Me.BindingNavigator1, New Point(320, 25))
    End Sub

    Private Sub CustomerInvoiceListingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerInvoiceListingToolStripMenuItem.Click
        ' The listing is printed from the whole loaded dataset, while the single invoice report
        ' receives the current ARINVNO.
        PrintReport("CustomerInvoices.rdlc", CSAccReceivableDataset, "")
    End Sub

    Private Sub CustomerInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerInvoiceToolStripMenuItem.Click
        ' Needs a current invoice row, since its ARINVNO is read without a check.
        PrintReport("CustomerInvoice.rdlc", CSAccReceivableDataset, TRN_ARINVBindingSource.Current("ARINVNO"))
    End Sub

    Private Sub TAX_CODE1ComboBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAX_CODE1ComboBox.Validated
        ' An emptied combo is stored as null, which the save handler treats as having no second
        ' tax and which new lines treat as having no default tax code.
        If Me.TAX_CODE1ComboBox.Text = "" Then
            Me.TRN_ARINVBindingSource.Current("TAX_CODE1") = DBNull.Value
        End If
    End Sub

    Private Sub TAX_CODE2ComboBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAX_CODE2ComboBox.Validated
        If Me.TAX_CODE2ComboBox.Text = "" Then
            Me.TRN_ARINVBindingSource.Current("TAX_CODE2") = DBNull.Value
        End If
    End Sub

    Private Sub TRN_ARINVDDataGridView_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TRN_ARINVDDataGridView.Enter
        ' Commits header edits as soon as the grid gets focus, so new lines can read the header's
        ' ARINVNO and TAX_CODE1.
        TRN_ARINVBindingSource.EndEdit()
    End Sub
    Private Sub CUSTOMER_CODEComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CUSTOMER_CODEComboBox.Validating
        If CheckSkipValidate() Then
            Exit Sub
        End If

        If Me.TRN_ARINVBindingSource.Count > 0 Then
            Dim CurRow As DataRowView = TRN_ARINVBindingSource.Current
            ' The suspend check reads the code already bound into the row, and it keeps focus in
            ' the combo while that customer is suspended.
            Dim Customer As DataRow = CSAccReceivableDataset.MST_CUSTOMER.FindByCUSTOMER_CODE(CurRow("CUSTOMER_CODE"))
            If CBool(Customer("IS_SUSPEND")) Then
                SetFormError(CUSTOMER_CODEComboBox, "Customer suspended !")
                e.Cancel = True
            Else
                SetFormError(CUSTOMER_CODEComboBox, "")
                e.Cancel = False
            End If
        End If
    End Sub

    Private Sub FmARInv_BeforeCtrlEnableSave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.BeforeCtrlEnableSave
        ' The same guard as around validate-save, so re-enabling the controls doesn't start the
        ' customer and date handlers.
        SkipAssignTaxCode = True
    End Sub

    Private Sub FmARInv_AfterCtrlEnableSave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AfterCtrlEnableSave
        SkipAssignTaxCode = False
    End Sub

    Private Sub CustomerInvoiceWithTaxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerInvoiceWithTaxToolStripMenuItem.Click
        ' This report reads a separate reporting dataset, which is loaded for the same date range
        ' before printing.
        SystemManager.LoadCSAccReporting_InvoiceWithTax(SystemInfo.StartDate, SystemInfo.EndDate)
        PrintReport("InvoiceWithTax.rdlc", SystemManager.GetCSAccReporting, "")
    End Sub

    Private Sub btnImpDO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImpDO.Click
        ' The delivery order is chosen in another form; the import itself runs in the
        ' AfterCallForm handler once that form closes.
        Dim CallResult As FormKeyInfo = CallForm("CSAccInventory.FmDO", "", "", "")
    End Sub

    Private Sub FmARInv_AfterCallForm(ByVal CurrentForm As StdDBForm, ByRef InFormKeyInfo As FormKeyInfo, ByRef InDataset As System.Data.DataSet) Handles Me.AfterCallForm
        ' The import runs only when the called form closed with OK and this form is editing an
        ' invoice (the button is enabled only then).
        If CurrentForm.DialogResult = Windows.Forms.DialogResult.OK Then
            If DBStatus <> FormDBStatus.Browse Then
                Dim DODB As GarvoZaDODataset = InDataset
                ' The chosen delivery order is found by the KeyNo that the called form returns.
                Dim SelectedDORows As DataRow() = DODB.TRN_DO.Select("DONO='" & InFormKeyInfo.KeyNo & "'")
                If SelectedDORows.Length > 0 Then
                    Dim InvoiceRow As DataRowView = Me.TRN_ARINVBindingSource.Current()
                    ' The header takes its description, customer and DONO from the delivery order,
                    ' and EndEdit commits these before the lines are replaced.
                    InvoiceRow("INVDESC") = "Imported from D.O. - {" & SelectedDORows(0)("TRAN_CODE") & "}"
                    InvoiceRow("CUSTOMER_CODE") = SelectedDORows(0)("CUSTOMER_CODE")
                    InvoiceRow("DONO") = SelectedDORows(0)("DONO")
                    InvoiceRow.EndEdit()

                    Dim SelectedDODRows As DataRow() = DODB.TRN_DOD.Select("DONO='" & InFormKeyInfo.KeyNo & "'")
                    Dim SelectedARInvDRows As DataRow() = Me.CSAccReceivableDataset.TRN_ARINVD.Select("ARINVNO='" & InvoiceRow("ARINVNO") & "'")

                    ' If the user refuses to clear the existing lines, they stay and the imported
                    ' lines are added after them.
                    If SelectedARInvDRows.Length <> 0 Then
                        If MessageBox.Show("Need to clear details before importing D.O, please confirm to clear details", "Clear details", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.OK Then
                            For Each IVD As DataRow In SelectedARInvDRows
                                IVD.Delete()
                            Next
                        End If
                    End If

                    ' The grid's new-row line is off while the lines come in: on Mono the first one
                    ' moves the grid onto that line, which adds it as a line of its own.
                    TRN_ARINVDDataGridView.AllowUserToAddRows = False
                    For Each DOD As GarvoZaDODataset.TRN_DODRow In SelectedDODRows
                        Dim NewDetailRow As CSAccReceivableDataset.TRN_ARINVDRow = Me.CSAccReceivableDataset.TRN_ARINVD.NewTRN_ARINVDRow()
                        Dim MstItemRow As DataRow() = DODB.MST_ITEMS.Select("ITEM_NO='" & DOD("ITEM_NO") & "'")

                        ' Each imported line gets a new key from the same generator as typed
                        ' lines, with its item name taken from the delivery order's item table.
                        NewDetailRow.ARINVDNO = SystemManager.GetKey("ARINVDNO")
                        NewDetailRow.ARINVNO = TRN_ARINVBindingSource.Current("ARINVNO")
                        NewDetailRow.ITEM_CODE = DOD("ITEM_CODE")
                        NewDetailRow.ITEM_NAME = MstItemRow(0)("ITEM_NAME")
                        NewDetailRow.UNIT_PRICE = DOD("UNIT_PRICE")
                        NewDetailRow.QTY = DOD("QTY")
                        ' Imported lines get no tax code or PRICEWTAX here; their tax rate is 0, as a typed line's
                        ' without a tax code.
                        NewDetailRow.TAX_RATE1 = 0
                        NewDetailRow.DISCOUNT = 0
                        Me.CSAccReceivableDataset.TRN_ARINVD.AddTRN_ARINVDRow(NewDetailRow)

                    Next
                    TRN_ARINVDDataGridView.AllowUserToAddRows = True

                    ' Once the lines are in, the header amount is set from TOTAL_AMT, so it
                    ' matches the new line total.
                    Me.TRN_ARINVDBindingSource.EndEdit()
                    InvoiceRow.BeginEdit()
                    InvoiceRow("INVAMT") = InvoiceRow("TOTAL_AMT")
                    InvoiceRow.EndEdit()
                End If
            End If
        End If
    End Sub

    Private Sub FmARInv_BeforeCallForm(ByVal CurrentForm As StdDBForm, ByRef InFormKeyInfo As FormKeyInfo, ByRef InDataset As System.Data.DataSet) Handles Me.BeforeCallForm
        ' Shows the OK/Cancel panel on the called form, which the after-call handler relies on
        ' when it checks for DialogResult OK; every form called from here must therefore be a
        ' StdDBTranForm.
        CType(CurrentForm, StdDBTranForm).btnOKCancelPanel.Visible = True
    End Sub

    Private Sub FmARInv_AfterNewAndEdit(ByVal Sender As Object, ByVal e As BeforeAfterEditNewEventAgrs) Handles Me.AfterNewAndEdit
        ' DBControlsEnabled clears ReadOnly for the whole grid, so the columns the form calculates
        ' itself are locked again after each new or edit.
        TOTAL_AMTColumn.ReadOnly = True
        DOMESTIC_AMTColumn.ReadOnly = True
        TAX_RATE1Column.ReadOnly = True
        TAX_AMT1Column.ReadOnly = True
    End Sub

    Private Sub PONOTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PONOTextBox.Validating
        e.Cancel = Not ValidateLength(PONOTextBox, False)
    End Sub

    Private Sub INVDESCTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles INVDESCTextBox.Validating
        e.Cancel = Not ValidateLength(INVDESCTextBox, False)
    End Sub

    Private Sub TRN_ARINVDDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TRN_ARINVDDataGridView.DataError
        ' Grid data errors go to the base form's shared handler instead of the grid's default
        ' error dialog.
        HandleGridError(sender, e)
    End Sub

    Private Sub CUSTOMER_CODEComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CUSTOMER_CODEComboBox.SelectedIndexChanged

        If CheckSkipValidate() Then
            Exit Sub
        End If

        If SkipAssignTaxCode Then
            Exit Sub
        End If

        Dim CurRowParent As DataRowView = TRN_ARINVBindingSource.Current
        If TRN_ARINVBindingSource.Count > 0 Then
            ' Picking a customer resets currency, rate, due and discount dates, discount rate and
            ' both tax codes on the header; the dates are counted from the invoice date, e.g.
            ' DUEDAY 30 gives a due date 30 days after INVDATE.
            Dim Customer As DataRow = CSAccReceivableDataset.MST_CUSTOMER.FindByCUSTOMER_CODE(CUSTOMER_CODEComboBox.SelectedValue)
            Dim CurRate As Object = CSAccReceivableDataset.MST_CURRENCY.FindByCURR_CODE(Customer("CURR_CODE"))
            CurRowParent("CUSTOMER_CODE") = CUSTOMER_CODEComboBox.SelectedValue
            CurRowParent("CURR_CODE") = Customer("CURR_CODE")
            CurRowParent("CURR_RATE") = CurRate("CURR_RATE")
            CurRowParent("DUEDATE") = CDate(CurRowParent("INVDATE")).AddDays(Customer("DUEDAY"))
            CurRowParent("DISCDATE") = CDate(CurRowParent("INVDATE")).AddDays(Customer("DISCDAY"))
            CurRowParent("DISCRATE") = Customer("DISCPTG")
            If Not IsDBNull(Customer) Then
                CurRowParent("TAX_CODE1") = Customer("TAX_CODE1")
                CurRowParent("TAX_CODE2") = Customer("TAX_CODE2")
            End If

            CurRowParent.EndEdit()
        End If

    End Sub

    Private Sub CURR_CODEComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CURR_CODEComboBox.SelectedIndexChanged
        If CheckSkipValidate() Then
            Exit Sub
        End If

        Dim CurRow As DataRowView = TRN_ARINVBindingSource.Current
        If Not CurRow Is Nothing Then
            ' CURR_CODE is always written, but the rate is taken only when the currency is found
            ' in MST_CURRENCY, so an unknown code keeps the old rate.
            Dim CurRate As DataRow = CSAccReceivableDataset.MST_CURRENCY.FindByCURR_CODE(CURR_CODEComboBox.SelectedValue)
            CurRow("CURR_CODE") = CURR_CODEComboBox.SelectedValue
            If Not CurRate Is Nothing Then
                CurRow("CURR_RATE") = CurRate("CURR_RATE")
            End If
            CurRow.EndEdit()

        End If
    End Sub

    Private Sub INVDATEDateTimePicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles INVDATEDateTimePicker.ValueChanged
        ' In browse the binding's own setting of the date changes nothing.
        If CheckSkipValidate() OrElse SkipAssignTaxCode Then
            Exit Sub
        End If
        Dim CurRow As DataRowView = TRN_ARINVBindingSource.Current
        If TRN_ARINVBindingSource.Count > 0 Then
            ' Changing the invoice date moves the due and discount dates by the current customer's
            ' day counts.
            Dim Customer As DataRow = CSAccReceivableDataset.MST_CUSTOMER.FindByCUSTOMER_CODE(CurRow("CUSTOMER_CODE"))
            Dim CurRowParent As DataRowView = TRN_ARINVBindingSource.Current
            CurRowParent("INVDATE") = INVDATEDateTimePicker.Value
            CurRowParent("DUEDATE") = INVDATEDateTimePicker.Value.AddDays(Customer("DUEDAY"))
            CurRowParent("DISCDATE") = INVDATEDateTimePicker.Value.AddDays(Customer("DISCDAY"))
            CurRowParent.EndEdit()

        End If
    End Sub

    Private Sub TRN_ARINVDDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles TRN_ARINVDDataGridView.EditingControlShowing
        Dim txt As TextBox

        ' references the DataGridView object 
        ' when the control being edited is a textbox 
        If TypeOf e.Control Is TextBox Then
            txt = CType(e.Control, TextBox)
            ' removes and then adds the event handler to force just one instance 
            RemoveHandler txt.PreviewKeyDown, AddressOf TRN_ARINVDDataGridView_PreviewKeyDown
            RemoveHandler txt.KeyDown, AddressOf TRN_ARINVDDataGridView_KeyDown
            RemoveHandler txt.KeyPress, AddressOf TRN_ARINVDDataGridView_KeyPress

            AddHandler txt.PreviewKeyDown, AddressOf TRN_ARINVDDataGridView_PreviewKeyDown
            AddHandler txt.KeyDown, AddressOf TRN_ARINVDDataGridView_KeyDown
            AddHandler txt.KeyPress, AddressOf TRN_ARINVDDataGridView_KeyPress
        End If


    End Sub
    Private Sub TRN_ARINVDDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Every typed space is swallowed in any text cell of the grid, so space works only as the
        ' item lookup key.
        If e.KeyChar = " "c Then
            e.Handled = True
        End If
    End Sub
    Private Sub TRN_ARINVDDataGridView_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        If e.KeyCode = Keys.Space Then
            ' Marks space as an input key so that KeyDown receives it in the edit box.
            e.IsInputKey = True
        End If
    End Sub
    Private Sub TRN_ARINVDDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If CheckSkipValidate() Then
            Exit Sub
        End If

        If TRN_ARINVDDataGridView.SelectedCells.Count > 0 Then
            ' The lookup opens only when the selected cell is bound to ITEM_CODE; the dialog
            ' starts with a search on the text already typed.
            If TRN_ARINVDDataGridView.Columns(TRN_ARINVDDataGridView.SelectedCells(0).ColumnIndex).DataPropertyName = "ITEM_CODE" Then
                If e.KeyCode = Keys.Space Then
                    Dim txt As TextBox = CType(sender, TextBox)
                    Dim dlg As New CSAccInventory.FmItemDlg()
                    dlg.Dataset = ItemDB
                    dlg.SearchText(txt.Text)

                    If dlg.ShowDialog() = DialogResult.OK Then
                        If dlg.ItemNo <> -1 Then
                            Dim CurRowChild As DataRowView = TRN_ARINVDBindingSource.Current
                            Dim CurRowParent As DataRowView = TRN_ARINVBindingSource.Current
                            ' A placeholder price is written and committed first, and then a new
                            ' edit is opened on the line before the picked item's values go in.
                            CurRowChild("UNIT_PRICE") = -100
                            CurRowChild.EndEdit()
                            CurRowChild.BeginEdit()   ' Force begin edit on current detail row

                            CurRowChild("ITEM_CODE") = dlg.ItemCode
                            CurRowChild("ITEM_NAME") = dlg.ItemName
                            CurRowChild("UNIT_PRICE") = dlg.Price
                            ' Tax and price with tax are worked out from the row's current tax
                            ' rate, just as in the Price and Tax Code columns.
                            CurRowChild("TAX_AMT1") = Math.Round((CDec(CurRowChild("TAX_RATE1")) / 100) * ((CDec(CurRowChild("UNIT_PRICE")) * CDec(CurRowChild("QTY"))) - Math.Round(((CDec(CurRowChild("UNIT_PRICE")) * CDec(CurRowChild("QTY"))) * CDec(CurRowChild("DISCOUNT"))) / 100, 2)) * CDec(CurRowParent("CURR_RATE")), 2)
                            ' PRICEWTAX is the unit price plus its tax rate, as in the Price column.
                            CurRowChild("PRICEWTAX") = Math.Round(CDec(CurRowChild("UNIT_PRICE")) + (CDec(CurRowChild("UNIT_PRICE")) * (CDec(CurRowChild("TAX_RATE1")) / 100)), 2)

                            TRN_ARINVDDataGridView.CurrentCell.Value = dlg.ItemCode
                            ' The edit box shows the picked code too, as the end of the edit writes its text back.
                            txt.Text = dlg.ItemCode
                            TRN_ARINVDDataGridView.EndEdit()
                            CurRowChild.EndEdit()
                        End If
                        ' Suppressing the key only after OK means that on Cancel the space goes no
                        ' further either way, since KeyPress already drops it.
                        e.SuppressKeyPress = True
                        e.Handled = True
                    End If
                    ' The dialog is disposed whether or not an item was picked.
                    dlg.Dispose()
                End If
            End If
        End If

    End Sub

End Class
