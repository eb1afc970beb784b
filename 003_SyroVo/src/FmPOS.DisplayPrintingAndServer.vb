' Handles the output side of a sale on this form: recalculating the current sale's totals, showing
' item and payment lines on the customer display, printing a fixed-width receipt, loading local
' data and managing the server proxy. Each printer method does nothing when the PRINTER_PORT
' setting equals "NONE" in any letter case. ReprintReceipt calls them in a set order:
' PreparePrinter opens the port, the content methods write lines, PrintCut cuts, and StartPrint
' closes the port. Sale-level values come from the current row of TRN_POSBindingSource, and items
' and payments are picked from their tables by that row's POSNO. FormatText, AddSpace and AddLine
' build the fixed-width columns.
Imports JalsaLia
Imports ZalnoTia.AlviNorDatabase
Imports ZalnoTia.GarvoZaDb
Imports JalsaLia.IniFile
Imports JalsaLia.SharedModule
Imports JalsaLia.Miscell
Imports JalsaLia.GALNODEXDevices

Partial Public Class FmPOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes SUBTOTAL, TOTALAMT and GSTAMT on the current sale row. Example: SUBTOTAL 200.00
    ''' with DISCOUNT 10 gives a discount of 20.00 and TOTALAMT 180.00. With a GSTRATE of 6, the
    ''' tax-inclusive branch gives 18000/106 = 169.81, so GSTAMT is 10.19. The exclusive branch
    ''' gives 180*6/100 = 10.80.
    ''' </summary>
    Private Sub UpdatePOSTotal()
        Dim DvRec As DataRowView = DirectCast(Me.TRN_POSBindingSource.Current, DataRowView)

        ' BeginEdit and EndEdit make the three assignments one edit of the row, and the binding
        ' source EndEdit then commits it.
        DvRec.BeginEdit()
        DvRec("SUBTOTAL") = Math.Round(CDec(DvRec("TOTALSALES")), 2)
        ' DISCOUNT is a percentage. The discount amount is rounded to cents on its own before it
        ' is subtracted, so TOTALAMT stays a whole number of cents.
        DvRec("TOTALAMT") = Math.Round(CDec(DvRec("SUBTOTAL")) - Math.Round((CDec(DvRec("SUBTOTAL")) * (CDec(DvRec("DISCOUNT")) / 100)), 2), 2)
        ' When PriceTax is set, TOTALAMT already includes GST, so the tax is taken out of it.
        ' Otherwise the tax is computed on top of TOTALAMT, and TOTALAMT itself is left unchanged.
        If Me.PriceTax = True Then
            Dim gst_Rate As Decimal = DvRec("GSTRATE")
            Dim price As Decimal = DvRec("TOTALAMT")
            Dim Org_Amt As Decimal = Math.Round((price * 100) / (100 + gst_Rate), 2)
            DvRec("GSTAMT") = price - Org_Amt
        Else
            Dim gst_Rate As Decimal = DvRec("GSTRATE")
            Dim price As Decimal = DvRec("TOTALAMT")
            Dim gst_amt As Decimal = Math.Round((price * gst_Rate) / 100, 2)
            DvRec("GSTAMT") = gst_amt
        End If
        DvRec.EndEdit()
        Me.TRN_POSBindingSource.EndEdit()

    End Sub
    ''' <summary>
    ''' Closes the customer display, stops the header binding source from tracking changes and
    ''' clears its sort while the form shuts down.
    ''' </summary>
    Private Sub FmPOS_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        POSDisplay.Close()
        Me.TRN_POSBindingSource.SuspendBinding()
        Me.TRN_POSBindingSource.Sort = ""
    End Sub

    ''' <summary>
    ''' Returns SpaceNo spaces. A zero or negative count makes the loop run no times and returns an
    ''' empty string.
    ''' </summary>
    Private Function AddSpace(ByVal SpaceNo As Integer) As String
        Dim LoopCount As Integer
        Dim i As Integer
        Dim Result As String

        Result = ""
        LoopCount = 1
        For i = LoopCount To SpaceNo
            Result = Result & " "
        Next

        Return Result

    End Function
    ''' <summary>
    ''' Returns LineNo dashes. PrintLine uses 40 dashes, the full receipt width.
    ''' </summary>
    Private Function AddLine(ByVal LineNo As Integer) As String
        Dim LoopCount As Integer
        Dim i As Integer
        Dim Result As String

        Result = ""
        LoopCount = 1
        For i = LoopCount To LineNo
            Result = Result & "-"
        Next

        Return Result

    End Function
    ''' <summary>
    ''' Pads InText with spaces to CharNo characters and then cuts it to exactly CharNo. Example:
    ''' "Coffee" at width 10 gives "Coffee    " left-aligned or "    Coffee" right-aligned. Text
    ''' that is too long keeps only its first CharNo characters whichever way it is aligned, so
    ''' "Chocolate Milkshake" at 15 becomes "Chocolate Milks".
    ''' </summary>
    Private Function FormatText(ByVal InText As String, ByVal CharNo As Integer, Optional ByVal AlignLeft As Boolean = True) As String
        Dim NewSpace As Integer

        If InText.Length < CharNo Then
            NewSpace = CharNo - InText.Length
        Else
            NewSpace = 0
        End If
        If AlignLeft = True Then
            InText = InText & AddSpace(NewSpace)
        Else
            InText = AddSpace(NewSpace) & InText
        End If

        Return (InText.Substring(0, CharNo))

    End Function
    ''' <summary>
    ''' Shows the current item row on the customer display as two 20-character lines. The first is
    ''' the name (15), " x" and the quantity (3). The second is "@", the price (7), a space, the
    ''' discount as two digits with "%" (3) and the line total (8). Example: a 5 percent discount
    ''' appears as "05%".
    ''' </summary>
    Private Sub DisplaySalesRecord()
        Dim DvRec As DataRowView

        DvRec = DirectCast(Me.TRN_POSDBindingSource.Current, DataRowView)
        ' The item source can have no current row, for example when the sale has no items yet.
        If DvRec Is Nothing Then Exit Sub

        POSDisplay.Write(Me.FormatText(DvRec("ITEM_NAME").ToString, 15, True) & " x" & Me.FormatText(DvRec("QTY").ToString, 3, False), _
                             "@" & Me.FormatText(CDec(DvRec("PRICE")).ToString("#0.00"), 7, False) & _
                             " " & Me.FormatText(CDec(DvRec("DISCOUNT")).ToString("00") & "%", 3, False) & _
                             Me.FormatText(CDec(DvRec("TOTALAMT")).ToString("#0.00"), 8, False))

    End Sub

    ''' <summary>
    ''' Shows the current payment row as one 20-character line with an empty second line.
    ''' </summary>
    Private Sub DisplayPayRecord()
        Dim DvRec As DataRowView

        DvRec = DirectCast(Me.TRN_POSPAYBindingSource.Current, DataRowView)

        If DvRec Is Nothing Then Exit Sub

        ' A positive CURR_AMT is shown as a tendered amount with its currency code. A zero or
        ' negative amount is shown as change, with the sign flipped. Example: -2.50 shows "CHANGE
        ' AMT" followed by "2.50" right-aligned in 10 characters.
        If CDec(DvRec("CURR_AMT")) > 0 Then
            POSDisplay.Write(Me.FormatText(DvRec("CURR_CODE").ToString, 10, True) & Me.FormatText(CDec(DvRec("CURR_AMT")).ToString("#0.00"), 10, False), "")
        Else
            POSDisplay.Write("CHANGE AMT" & Me.FormatText((CDec(DvRec("CURR_AMT")) * -1).ToString("#0.00"), 10, False), "")
        End If

    End Sub

    Private Sub PrintHeader()
        Dim DvRec As DataRowView

        If My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT").ToUpper() <> "NONE" Then
            DvRec = DirectCast(Me.TRN_POSBindingSource.Current, DataRowView)
            If DvRec Is Nothing Then Exit Sub

            ' Pads the receipt number to 10 digits and right-aligns the date in general "G" format
            ' across 29 characters, so the line is 10+1+29 = 40 columns.
            POSPrinter.WriteLine(Me.FormatText(CInt(DvRec("RCPNO")).ToString("0000000000"), 10, True) & " " & Me.FormatText(CDate(DvRec("TRAN_DATE")).ToString("G"), 29, False))
            POSPrinter.WriteLine("")

            ' The four header texts come from the terminal settings and are printed as they are,
            ' without padding.
            POSPrinter.WriteLine(My.POSSettings.TerminalSettings.GetParam("RCPHEADER1"))
            POSPrinter.WriteLine(My.POSSettings.TerminalSettings.GetParam("RCPHEADER2"))
            POSPrinter.WriteLine(My.POSSettings.TerminalSettings.GetParam("RCPHEADER3"))
            POSPrinter.WriteLine(My.POSSettings.TerminalSettings.GetParam("RCPHEADER4"))
        End If

    End Sub

    Private Sub PrintCut()
        Dim DvRec As DataRowView

        ' The cut happens only when a current sale row exists. The drawer kick and blank lines
        ' have no such check.
        If My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT").ToUpper() <> "NONE" Then
            DvRec = DirectCast(Me.TRN_POSBindingSource.Current, DataRowView)
            If DvRec Is Nothing Then Exit Sub
            POSPrinter.Cut()
        End If

    End Sub
    Private Sub PrintKickDrawer()
        If My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT").ToUpper() <> "NONE" Then
            POSPrinter.KickDrawer()
        End If
    End Sub

    Private Sub PrintBlankLine()
        If My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT").ToUpper() <> "NONE" Then
            POSPrinter.WriteLine("")
        End If
    End Sub

    Private Sub PrintItemHeader()
        If My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT").ToUpper() <> "NONE" Then
            ' The column widths 15+1+3+1+7+1+2+1+9 add up to 40 and match the layout PrintItem
            ' uses.
            POSPrinter.WriteLine(Me.FormatText("Item Name", 15, True) & " " & _
                                Me.FormatText("Qty", 3, False) & " " & _
                                Me.FormatText("Price", 7, False) & " " & _
                                Me.FormatText("%", 2, False) & " " & _
                                Me.FormatText("Total", 9, False))
            Me.PrintLine()
        End If
    End Sub

    Private Sub PrintItems()
        Dim DvRec As DataRowView
        Dim dRows As System.Data.DataRow()

        If My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT").ToUpper() <> "NONE" Then
            DvRec = DirectCast(Me.TRN_POSBindingSource.Current, DataRowView)
            If DvRec Is Nothing Then Exit Sub

            ' Selects the detail rows from the whole TRN_POSD table with a filter on the current
            ' POSNO, which is quoted as a string value. This does not go through the related
            ' binding source.
            dRows = POSDBDataset.TRN_POSD.Select(String.Format("POSNO = '{0}'", DvRec("POSNO")))
            If dRows.Length > 0 Then
                Dim my_row As System.Data.DataRow
                For Each my_row In dRows
                    ' The row values are converted implicitly to the parameter types of PrintItem,
                    ' so QTY and DISCOUNT become Integer.
                    Me.PrintItem(my_row("ITEM_NAME"), my_row("QTY"), my_row("PRICE"), my_row("DISCOUNT"), my_row("TOTALAMT"))
                Next
            End If
        End If

    End Sub
    Private Sub PrintItem(ByVal ItemName As String, ByVal ItemQty As Integer, _
                ByVal ItemPrice As Decimal, ByVal ItemDiscount As Integer, ByVal ItemTotal As Decimal)

        If My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT").ToUpper() <> "NONE" Then
            POSPrinter.WriteLine(Me.FormatText(ItemName, 15, True) & " " & _
                                Me.FormatText(ItemQty, 3, False) & " " & _
                                Me.FormatText(ItemPrice.ToString("#0.00"), 7, False) & " " & _
                                Me.FormatText(ItemDiscount, 2, False) & " " & _
                                Me.FormatText(ItemTotal.ToString("#0.00"), 9, False))
        End If

    End Sub

    Private Sub PrintPays()
        Dim DvRec As DataRowView
        Dim dRows As System.Data.DataRow()

        If My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT").ToUpper() <> "NONE" Then
            DvRec = DirectCast(Me.TRN_POSBindingSource.Current, DataRowView)
            If DvRec Is Nothing Then Exit Sub
            ' Payment rows are found in the same way as the items, through a POSNO filter on
            ' TRN_POSPAY.
            dRows = POSDBDataset.TRN_POSPAY.Select(String.Format("POSNO = '{0}'", DvRec("POSNO")))
            If dRows.Length > 0 Then
                Dim my_row As System.Data.DataRow
                For Each my_row In dRows
                    ' Rows whose PAYAMT is zero or less are not printed.
                    If CDec(my_row("PAYAMT")) > 0 Then
                        Me.PrintPay(my_row("CURR_CODE"), my_row("CURR_AMT"), my_row("PAYAMT"))
                    End If
                Next
            End If
        End If

    End Sub
    Private Sub PrintPay(ByVal PayCurrCode As String, ByVal PayCurrAmt As Decimal, ByVal PayTotalAmt As Decimal)

        If My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT").ToUpper() <> "NONE" Then
            ' Widths of 10, 10 spaces, 7, 4 spaces and 9 make a 40-column payment line.
            POSPrinter.WriteLine(Me.FormatText(PayCurrCode, 10, True) & Me.AddSpace(10) & Me.FormatText(PayCurrAmt.ToString("#0.00"), 7, False) & Me.AddSpace(4) & Me.FormatText(PayTotalAmt.ToString("#0.00"), 9, False))
        End If

    End Sub

    Private Sub PrintLine()
        If My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT").ToUpper() <> "NONE" Then
            POSPrinter.WriteLine(Me.AddLine(40))
        End If
    End Sub

    Private Sub PreparePrinter()
        If My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT").ToUpper() <> "NONE" Then
            POSPrinter.Open(My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT"))
        End If
    End Sub
    Private Sub StartPrint()
        If My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT").ToUpper() <> "NONE" Then
            POSPrinter.Close()
        End If

    End Sub

    ''' <summary>
    ''' Each label and its right-aligned value add up to 40 columns. Example: "Subtotal " is 9
    ''' characters and the value takes 31; "Change Amt " is 11 and the value takes 29.
    ''' </summary>
    Private Sub PrintTotals()
        Dim DvRec As DataRowView

        If My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT").ToUpper() <> "NONE" Then
            DvRec = DirectCast(Me.TRN_POSBindingSource.Current, DataRowView)
            If DvRec Is Nothing Then Exit Sub

            POSPrinter.WriteLine("Subtotal " & Me.FormatText(CDec(DvRec("SUBTOTAL")).ToString("#0.00"), 31, False))
            POSPrinter.WriteLine("Discount(%) " & Me.FormatText(CInt(DvRec("DISCOUNT")).ToString, 28, False))
            Me.PrintLine()
            POSPrinter.WriteLine("Total Amt " & Me.FormatText(CDec(DvRec("TOTALAMT")).ToString("#0.00"), 30, False))
            POSPrinter.WriteLine("Pay Amt " & Me.FormatText(CDec(DvRec("PAYAMT")).ToString("#0.00"), 32, False))
            POSPrinter.WriteLine("Change Amt " & Me.FormatText(CDec(DvRec("CHGAMT")).ToString("#0.00"), 29, False))

            ' The GST lines are printed only when the sale row has a GSTRATE. GSTAMT is printed
            ' with the default number format rather than "#0.00".
            If DvRec("GSTRATE") IsNot DBNull.Value Then
                Me.PrintLine()
                POSPrinter.WriteLine("GST (%) " & Me.AddSpace(20) & Me.FormatText(CInt(DvRec("GSTRATE")).ToString, 3, False) & Me.FormatText(CDec(DvRec("GSTAMT")).ToString, 9, False))
            End If

        End If

    End Sub

    Private Sub PrintFooter()
        Dim DvRec As DataRowView

        If My.POSSettings.TerminalSettings.GetParam("PRINTER_PORT").ToUpper() <> "NONE" Then
            DvRec = DirectCast(Me.TRN_POSBindingSource.Current, DataRowView)
            If DvRec Is Nothing Then Exit Sub

            POSPrinter.WriteLine(My.POSSettings.TerminalSettings.GetParam("RCPFOOTER1"))
            POSPrinter.WriteLine(My.POSSettings.TerminalSettings.GetParam("RCPFOOTER2"))
            POSPrinter.WriteLine(My.POSSettings.TerminalSettings.GetParam("RCPFOOTER3"))
        End If

    End Sub

    ''' <summary>
    ''' Refills the local header, detail and payment tables in that order. When NeedResetKey is set,
    ''' it first resets the RCPNO key through the queries adapter.
    ''' </summary>
    Private Sub LoadLocalPOSData(Optional ByVal NeedResetKey As Boolean = True)
        Dim TRN_POSTableAdapter As New POSDBDatasetTableAdapters.TRN_POSTableAdapter
        Dim TRN_POSDTableAdapter As New POSDBDatasetTableAdapters.TRN_POSDTableAdapter
        Dim TRN_POSPAYTableAdapter As New POSDBDatasetTableAdapters.TRN_POSPAYTableAdapter

        If NeedResetKey Then
            Dim TA As New POSDBDatasetTableAdapters.QueriesTableAdapter
            TA.ResetKey("RCPNO")
        End If

        TRN_POSTableAdapter.Fill(Me.POSDBDataset.TRN_POS)
        TRN_POSDTableAdapter.Fill(Me.POSDBDataset.TRN_POSD)
        TRN_POSPAYTableAdapter.Fill(Me.POSDBDataset.TRN_POSPAY)

    End Sub

    ''' <summary>
    ''' Moves the input focus back to txtPOSEdit on every tick, so typed or scanned input keeps
    ''' landing in that box.
    ''' </summary>
    Private Sub FocusTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FocusTimer.Tick
        Me.txtPOSEdit.Select()
    End Sub
    ''' <summary>
    ''' Reuses an existing MyProxy or creates one, then asks it for a typed IZalnoTia proxy. Any
    ''' exception returns False and leaves POSConnection unchanged. A proxy created before a failure
    ''' stays assigned.
    ''' </summary>
    Private Function ConnectServer() As Boolean

        Try

            If MyProxy Is Nothing Then
                MyProxy = New JalsaLia.CSProxy
            End If
            ServerSystemManager = DirectCast(MyProxy.CreateProxy(GetType(ZalnoTia.IZalnoTia)), ZalnoTia.IZalnoTia)

            POSConnection = True

            Return True

        Catch ex As Exception

            Return False

        End Try
    End Function

    ''' <summary>
    ''' Drops both proxy references and marks the connection as lost.
    ''' </summary>
    Private Sub Disconnect()
        MyProxy = Nothing
        ServerSystemManager = Nothing
        POSConnection = False
    End Sub
    ''' <summary>
    ''' Binds the detail and payment sources through the relation sources to the header source. This
    ''' makes their Current rows follow the selected sale, which DisplaySalesRecord and
    ''' DisplayPayRecord rely on.
    ''' </summary>
    Private Sub RefreshBindingSource()

        Me.TRN_POSBindingSource.DataSource = POSDBDataset
        Me.FKTRNPOSDTRNPOSBindingSource.DataSource = Me.TRN_POSBindingSource
        Me.TRN_POSDBindingSource.DataSource = Me.FKTRNPOSDTRNPOSBindingSource
        Me.FKTRNPOSPAYTRNPOSBindingSource.DataSource = Me.TRN_POSBindingSource
        Me.TRN_POSPAYBindingSource.DataSource = Me.FKTRNPOSPAYTRNPOSBindingSource
        Me.MSTWAREHOUSEBindingSource.DataSource = POSDBDataset
        Me.MST_CURRENCYBindingSource.DataSource = POSDBDataset

    End Sub

    Private Sub FmPOS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Stops the focus timer first, so its ticks do not move focus while the form is closing.
        Me.FocusTimer.Enabled = False
        ' When the form closes while items are being entered, the RCPNO key is reset through the
        ' queries adapter.
        If Me.POSSalesStatus = SalesStatus.Item Then
            Dim TA As New POSDBDatasetTableAdapters.QueriesTableAdapter
            TA.ResetKey("RCPNO")
        End If

    End Sub

    ''' <summary>
    ''' PreparePrinter must run first to open the port, and StartPrint must run last because it
    ''' closes the port. Six blank lines are fed before the cut.
    ''' </summary>
    Private Sub ReprintReceipt()
        Me.PreparePrinter()
        Me.PrintHeader()
        Me.PrintBlankLine()
        Me.PrintItemHeader()
        Me.PrintItems()
        Me.PrintLine()
        Me.PrintTotals()
        Me.PrintLine()
        Me.PrintPays()
        Me.PrintBlankLine()
        Me.PrintFooter()
        Me.PrintBlankLine()
        Me.PrintBlankLine()
        Me.PrintBlankLine()
        Me.PrintBlankLine()
        Me.PrintBlankLine()
        Me.PrintBlankLine()
        Me.PrintCut()
        Me.StartPrint()
    End Sub

    Private Sub TRN_POSDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TRN_POSDDataGridView.CellContentClick

    End Sub

    Public Enum PaymentStatus As Integer
        None = 0
        Total = 1
        Payed = 2
        Discount = 3
    End Enum

    ''' <summary>
    ''' POSSalesStatus holds one of these values. FormClosing checks it for Item.
    ''' </summary>
    Public Enum SalesStatus As Integer
        None = 0
        Item = 1
        Price = 2
        Discount = 3
        Quantity = 4
    End Enum

End Class
