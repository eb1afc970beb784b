''' <summary>
''' A modal item picker bound to the MST_ITEMS table of the DataSet given through Dataset, which
''' must be assigned before any search runs, since every search reads that table. Typing in TextBox1
''' with Up/Down moves the current row, and Ctrl+Space jumps to the first row matching the text in
''' the column chosen by the radio buttons (Ctrl+1 to Ctrl+4 also pick them). Each search first
''' tries an exact match, then a prefix match. OK copies the current row into the fields behind
''' ItemCode, ItemName, ItemNo, Price and Cost, so callers read them after the dialog closes; Cancel
''' or an empty list leaves ItemCode "" and ItemNo -1.
''' </summary>
Public Class FmItemDlg


    ''' <summary>
    ''' Preloads the search box and stored code, then moves to the row whose ITEM_CODE equals InText
    ''' exactly; no prefix fallback happens here.
    ''' </summary>
    Public Sub SearchText(ByVal InText As String)
        TextBox1.Text = InText
        m_ItemCode = InText
        MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITEM_CODE", InText)
    End Sub
    Public Property ItemCode() As String
        Get
            Return m_ItemCode
        End Get
        Set(ByVal Value As String)
            m_ItemCode = Value
        End Set
    End Property
    Public Property ItemName() As String
        Get
            Return m_ItemName
        End Get
        Set(ByVal Value As String)
            m_ItemName = Value
        End Set
    End Property
    Public ReadOnly Property ItemNo() As Integer
        Get
            Return m_ItemNo
        End Get
    End Property
    Public ReadOnly Property Price() As Decimal
        Get
            Return m_Price
        End Get
    End Property
    Public ReadOnly Property Cost() As Decimal
        Get
            Return m_Cost
        End Get
    End Property
    Public Overrides Property Dataset() As System.Data.DataSet
        Get
            Return MyBase.Dataset
        End Get
        Set(ByVal value As System.Data.DataSet)
            ' The base keeps the DataSet, and the typed copy feeds both the binding source and the
            ' Select calls in TextBox1_KeyDown.
            MyBase.Dataset = value
            ' The assigned DataSet must be a GarvoZaItemDataset, or this conversion fails at run
            ' time.
            GarvoZaItemDataset = value
            MST_ITEMSBindingSource.DataSource = GarvoZaItemDataset

        End Set
    End Property


    Private m_ItemCode As String
    Private m_ItemName As String

    ''' <summary>
    ''' Set to -1 by Cancel or by OK with no current row, so callers can tell nothing was picked.
    ''' </summary>
    Private m_ItemNo As Integer
    Private m_Price As Decimal
    Private m_Cost As Decimal

    ''' <summary>
    ''' Doubles single quotes so the text can sit inside a quoted DataTable.Select literal; for
    ''' example O'Neil becomes O''Neil.
    ''' </summary>
    Private Shared Function FilterValue(ByVal Text As String) As String
        Return Text.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Builds a LIKE prefix pattern that matches the typed text literally: each *, %, [ or ] is
    ''' wrapped in brackets, so 50% becomes 50[%], and quotes are then doubled through FilterValue.
    ''' </summary>
    Private Shared Function LikeValue(ByVal Text As String) As String
        Dim sb As New System.Text.StringBuilder
        For Each ch As Char In Text
            If ch = "*"c OrElse ch = "%"c OrElse ch = "["c OrElse ch = "]"c Then
                sb.Append("[").Append(ch).Append("]")
            Else
                sb.Append(ch)
            End If
        Next
        Return FilterValue(sb.ToString())
    End Function

    Private Sub FmItemDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Select()
    End Sub

    Private Sub FmItemDlg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Control Then
            If e.KeyCode = Keys.D1 Then
                rbItemCode.Checked = True
            ElseIf e.KeyCode = Keys.D2 Then
                rbItemName.Checked = True
            ElseIf e.KeyCode = Keys.D3 Then
                rbItemGroup.Checked = True
            ElseIf e.KeyCode = Keys.D4 Then
                rbBarcode.Checked = True
            End If
        Else
            ' Enter and Escape go through the same handlers as the OK and Cancel buttons, passing
            ' Nothing as the event args.
            If e.KeyCode = Keys.Enter Then
                Me.OK_Button_Click(Me, Nothing)
            ElseIf e.KeyCode = Keys.Escape Then
                Me.Cancel_Button_Click(Me, Nothing)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Lets the user browse and search while focus stays in the text box.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        Dim ary() As System.Data.DataRow
        Dim str As String
        Select Case e.KeyCode
            Case Keys.Up
                ' Moving is clamped to the list, and the key press is suppressed so the caret in
                ' the text box does not move as well.
                If MST_ITEMSBindingSource.Position > 0 Then MST_ITEMSBindingSource.Position -= 1
                e.SuppressKeyPress = True
            Case Keys.Down
                ' With an empty list Position is -1 and Count is 0, so the test is 0 <> 0 and
                ' nothing moves.
                If MST_ITEMSBindingSource.Position + 1 <> MST_ITEMSBindingSource.Count Then
                    MST_ITEMSBindingSource.Position += 1
                End If
                e.SuppressKeyPress = True
            Case Keys.Space
                ' A plain Space returns before any suppression, so it types into the box as usual;
                ' only Ctrl+Space searches.
                If e.Control = False Then Return
                If rbItemCode.Checked Then
                    ' An exact match is tried first, and a prefix match only when nothing equals
                    ' the text.
                    ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("ITEM_CODE='{0}'", FilterValue(TextBox1.Text)))
                    If ary.Length > 0 Then
                        ' Select returns rows in table order, and Find then looks up that value in
                        ' the binding source's own list; with duplicate values it lands on the
                        ' first one in that list.
                        MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITEM_CODE", ary(0)("ITEM_CODE"))
                    Else
                        ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("ITEM_CODE LIKE '{0}*'", LikeValue(TextBox1.Text)))
                        str = ""
                        If ary.Length > 0 Then str = ary(0)("ITEM_CODE")
                        ' If the prefix search also finds nothing, the position stays where it
                        ' was.
                        If ary.Length > 0 Then MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITEM_CODE", str)
                    End If
                ElseIf rbItemName.Checked Then
                    ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("ITEM_NAME='{0}'", FilterValue(TextBox1.Text)))
                    If ary.Length > 0 Then
                        MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITEM_NAME", ary(0)("ITEM_NAME"))
                    Else
                        ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("ITEM_NAME LIKE '{0}*'", LikeValue(TextBox1.Text)))
                        str = ""
                        If ary.Length > 0 Then str = ary(0)("ITEM_NAME")
                        If ary.Length > 0 Then MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITEM_NAME", str)
                    End If
                ElseIf rbItemGroup.Checked Then
                    ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("ITMGRP_NAME='{0}'", FilterValue(TextBox1.Text)))
                    If ary.Length > 0 Then
                        MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITMGRP_NAME", ary(0)("ITMGRP_NAME"))
                    Else
                        ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("ITMGRP_NAME LIKE '{0}*'", LikeValue(TextBox1.Text)))
                        str = ""
                        If ary.Length > 0 Then str = ary(0)("ITMGRP_NAME")
                        If ary.Length > 0 Then MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITMGRP_NAME", str)
                    End If
                ElseIf rbBarcode.Checked Then
                    ' ColName records which of the five barcode columns matched, so the later Find
                    ' searches that same column.
                    Dim ColName As String = ""
                    ' Barcode columns are tried in order 1 to 5, and the first one holding an
                    ' exact match wins.
                    ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("BARCODE1='{0}'", FilterValue(TextBox1.Text)))
                    If ary.Length = 0 Then
                        ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("BARCODE2='{0}'", FilterValue(TextBox1.Text)))
                        If ary.Length = 0 Then
                            ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("BARCODE3='{0}'", FilterValue(TextBox1.Text)))
                            If ary.Length = 0 Then
                                ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("BARCODE4='{0}'", FilterValue(TextBox1.Text)))
                                If ary.Length = 0 Then
                                    ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("BARCODE5='{0}'", FilterValue(TextBox1.Text)))
                                    If ary.Length > 0 Then
                                        ColName = "BARCODE5"
                                    End If
                                Else
                                    ColName = "BARCODE4"
                                End If
                            Else
                                ColName = "BARCODE3"
                            End If
                        Else
                            ColName = "BARCODE2"
                        End If
                    Else
                        ColName = "BARCODE1"
                    End If
                    If ary.Length > 0 Then
                        MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find(ColName, ary(0)(ColName))
                    Else

                        ' Only reached when no exact match was found, so ColName is still "" here.
                        ' For example, text 490 with no row whose BARCODE1 starts with it but one
                        ' whose BARCODE2 does sets ColName to BARCODE2, and Find then seeks that
                        ' row's full BARCODE2 value.
                        ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("BARCODE1 LIKE '{0}*'", LikeValue(TextBox1.Text)))
                        If ary.Length = 0 Then
                            ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("BARCODE2 LIKE '{0}*'", LikeValue(TextBox1.Text)))
                            If ary.Length = 0 Then
                                ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("BARCODE3 LIKE '{0}*'", LikeValue(TextBox1.Text)))
                                If ary.Length = 0 Then
                                    ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("BARCODE4 LIKE '{0}*'", LikeValue(TextBox1.Text)))
                                    If ary.Length = 0 Then
                                        ary = GarvoZaItemDataset.MST_ITEMS.Select(String.Format("BARCODE5 LIKE '{0}*'", LikeValue(TextBox1.Text)))
                                        If ary.Length > 0 Then
                                            ColName = "BARCODE5"
                                        End If
                                    Else
                                        ColName = "BARCODE4"
                                    End If

                                Else
                                    ColName = "BARCODE3"
                                End If
                            Else
                                ColName = "BARCODE2"
                            End If
                        Else
                            ColName = "BARCODE1"
                        End If
                        Dim BarcodeStr As String = ""
                        If ary.Length > 0 Then BarcodeStr = ary(0)(ColName)

                        ' If no column matched, ColName stays "" and the position is left
                        ' unchanged.
                        If ColName <> "" Then MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find(ColName, BarcodeStr)
                    End If
                End If
                ' Suppresses the Ctrl+Space press in every search mode, whether or not a row was
                ' found.
                e.SuppressKeyPress = True
        End Select
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' The row is read from the binding source after Close, and the copied values are what the
        ' public properties return to the caller.
        Me.Close()
        Dim rowv As DataRowView
        rowv = MST_ITEMSBindingSource.Current
        ' With no current row only ItemCode and ItemNo are reset; ItemName, Price and Cost keep
        ' their earlier values.
        If rowv Is Nothing Then
            m_ItemCode = ""
            m_ItemNo = -1
        Else
            ' Each field is converted from the row's object value by an implicit conversion into
            ' the typed field.
            m_ItemCode = rowv("ITEM_CODE")
            m_ItemName = rowv("ITEM_NAME")
            m_ItemNo = rowv("ITEM_NO")
            m_Price = rowv("UNIT_PRICE")
            m_Cost = rowv("STD_COST")
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

        ' These are the same markers that OK uses when nothing is selected.
        m_ItemCode = ""
        m_ItemNo = -1
    End Sub

End Class
