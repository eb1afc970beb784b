' Lets the user pick one row from the MST_ITEMS table of POSDBDataset, shown through
' MST_ITEMSBindingSource, and hands back that row's code, name, number, price and cost through
' properties. A caller can preload a search with SearchText, which moves the current row to an
' exact item-code match. While typing in TextBox1, Up and Down step through the rows, and
' Ctrl+Space searches the column picked by the radio buttons, first for an exact value and then
' for a prefix. OK copies fields from the current row into the backing fields, and both OK and
' Cancel close the dialog with a matching DialogResult.
Imports System.Windows.Forms

Public Class FmItemDlg


    ''' <summary>
    ''' Backing fields for the result; only OK_Button_Click fills them from a row, and SearchText or
    ''' the ItemCode and ItemName setters can also write code and name.
    ''' </summary>
    Private m_ItemCode As String
    Private m_ItemName As String
    Private m_ItemNo As Integer
    Private m_Price As Decimal
    Private m_Cost As Decimal

    ''' <summary>
    ''' Sets the text box and m_ItemCode to InText, then makes current the row whose ITEM_CODE
    ''' equals InText, using the binding source's Find rather than the prefix search that Ctrl+Space
    ''' falls back to.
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
        Set(ByVal value As String)
            m_ItemCode = value
        End Set
    End Property

    Public Property ItemName() As String
        Get
            Return m_ItemName
        End Get
        Set(ByVal value As String)
            m_ItemName = value
        End Set
    End Property

    ''' <summary>
    ''' -1 after Cancel or when OK finds no current row; otherwise the ITEM_NO of the chosen row.
    ''' </summary>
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

    ''' <summary>
    ''' Prepares text for a quoted DataTable.Select filter literal by doubling single quotes, so
    ''' O'Neil becomes O''Neil; Nothing gives an empty string, so the filter then asks for an empty
    ''' value.
    ''' </summary>
    Private Function FilterText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Like FilterText, and also wraps *, %, [ and ] in brackets so they match literally in a
    ''' LIKE pattern.
    ''' </summary>
    Private Function LikeText(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        ' Quotes are doubled first, so 50%'s becomes 50[%]''s, a literal match for the typed text
        ' once the caller appends the * wildcard.
        For Each c As Char In FilterText(value)
            If c = "*"c OrElse c = "%"c OrElse c = "["c OrElse c = "]"c Then
                sb.Append("[").Append(c).Append("]")
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Ctrl+1 to Ctrl+4 switch the search column between code, name, group and barcode; without
    ''' Ctrl, Enter and Escape act as the OK and Cancel buttons, passing Nothing as event args,
    ''' which neither handler reads.
    ''' </summary>
    Private Sub FmItemDlg_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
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
            If e.KeyCode = Keys.Enter Then
                OK_Button_Click(Me, Nothing)
            ElseIf e.KeyCode = Keys.Escape Then
                Cancel_Button_Click(Me, Nothing)
            End If
        End If
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        Select Case e.KeyCode
            Case Keys.Down
                ' Moves down only while a later row exists: with 5 rows and Position 4, 4+1 equals
                ' Count so nothing moves; an empty source has Position -1, so -1+1 equals Count 0
                ' and it also stays.
                If MST_ITEMSBindingSource.Position + 1 <> MST_ITEMSBindingSource.Count Then
                    MST_ITEMSBindingSource.Position += 1
                End If
                ' Suppressing the key keeps the arrow from reaching the text box as well.
                e.SuppressKeyPress = True

            Case Keys.Up
                If MST_ITEMSBindingSource.Position > 0 Then
                    MST_ITEMSBindingSource.Position -= 1
                End If
                e.SuppressKeyPress = True

            Case Keys.Space
                ' Plain Space falls through as typed text; only Ctrl+Space runs a search.
                If Not e.Control Then Return

                If rbItemCode.Checked Then
                    ' An exact match is tried first; the first matching row's value is then
                    ' located in the binding source so that row becomes current.
                    Dim rows() As DataRow = POSDBDataset.MST_ITEMS.Select(String.Format("ITEM_CODE='{0}'", FilterText(Me.TextBox1.Text)))
                    If rows.Length > 0 Then
                        MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITEM_CODE", rows(0)("ITEM_CODE"))

                    Else
                        ' With no exact match, a prefix search follows: typing AB builds ITEM_CODE
                        ' LIKE 'AB*', and the first row returned becomes current; if none match,
                        ' the position is left unchanged.
                        rows = POSDBDataset.MST_ITEMS.Select(String.Format("ITEM_CODE LIKE '{0}*'", LikeText(Me.TextBox1.Text)))
                        Dim re As String = ""
                        If rows.Length > 0 Then
                            re = rows(0)("ITEM_CODE")
                            MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITEM_CODE", re)
                        End If

                    End If
                ElseIf rbItemName.Checked Then
                    Dim rows() As DataRow = POSDBDataset.MST_ITEMS.Select(String.Format("ITEM_NAME='{0}'", FilterText(Me.TextBox1.Text)))
                    If rows.Length > 0 Then
                        MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITEM_NAME", rows(0)("ITEM_NAME"))

                    Else
                        rows = POSDBDataset.MST_ITEMS.Select(String.Format("ITEM_NAME LIKE '{0}*'", LikeText(Me.TextBox1.Text)))

                        Dim re As String = ""
                        If rows.Length > 0 Then
                            re = rows(0)("ITEM_NAME")
                            MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITEM_NAME", re)
                        End If

                    End If
                ElseIf rbItemGroup.Checked Then
                    Dim rows() As DataRow = POSDBDataset.MST_ITEMS.Select(String.Format("ITMGRP_NAME='{0}'", FilterText(Me.TextBox1.Text)))
                    If rows.Length > 0 Then
                        MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITMGRP_NAME", rows(0)("ITMGRP_NAME"))

                    Else
                        rows = POSDBDataset.MST_ITEMS.Select(String.Format("ITMGRP_NAME LIKE '{0}*'", LikeText(Me.TextBox1.Text)))
                        Dim re As String = ""
                        If rows.Length > 0 Then
                            re = rows(0)("ITMGRP_NAME")
                            MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find("ITMGRP_NAME", re)
                        End If

                    End If
                ElseIf rbBarcode.Checked Then
                    Dim rows() As DataRow
                    Dim field As String = ""
                    ' Barcodes are checked for an exact match across BARCODE1 to BARCODE5 in that
                    ' order, and field records the first column that returned rows, so a code held
                    ' in both BARCODE2 and BARCODE4 lands on the BARCODE2 match.
                    rows = POSDBDataset.MST_ITEMS.Select(String.Format("BARCODE1='{0}'", FilterText(Me.TextBox1.Text)))
                    If rows.Length = 0 Then
                        rows = POSDBDataset.MST_ITEMS.Select(String.Format("BARCODE2='{0}'", FilterText(Me.TextBox1.Text)))
                        If rows.Length = 0 Then
                            rows = POSDBDataset.MST_ITEMS.Select(String.Format("BARCODE3='{0}'", FilterText(Me.TextBox1.Text)))
                            If rows.Length = 0 Then
                                rows = POSDBDataset.MST_ITEMS.Select(String.Format("BARCODE4='{0}'", FilterText(Me.TextBox1.Text)))
                                If rows.Length = 0 Then
                                    rows = POSDBDataset.MST_ITEMS.Select(String.Format("BARCODE5='{0}'", FilterText(Me.TextBox1.Text)))
                                    If rows.Length > 0 Then
                                        field = "BARCODE5"
                                    End If
                                Else
                                    field = "BARCODE4"
                                End If
                            Else
                                field = "BARCODE3"
                            End If
                        Else
                            field = "BARCODE2"
                        End If
                    Else
                        field = "BARCODE1"
                    End If
                    If rows.Length > 0 Then
                        MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find(field, rows(0)(field))
                    Else
                        ' If no column matches exactly, the same column order is repeated with a
                        ' prefix LIKE; field stays empty when every column fails, so the Find
                        ' below is skipped.
                        rows = POSDBDataset.MST_ITEMS.Select(String.Format("BARCODE1 LIKE '{0}*'", LikeText(Me.TextBox1.Text)))
                        If rows.Length = 0 Then
                            rows = POSDBDataset.MST_ITEMS.Select(String.Format("BARCODE2 LIKE '{0}*'", LikeText(Me.TextBox1.Text)))
                            If rows.Length = 0 Then
                                rows = POSDBDataset.MST_ITEMS.Select(String.Format("BARCODE3 LIKE '{0}*'", LikeText(Me.TextBox1.Text)))
                                If rows.Length = 0 Then
                                    rows = POSDBDataset.MST_ITEMS.Select(String.Format("BARCODE4 LIKE '{0}*'", LikeText(Me.TextBox1.Text)))
                                    If rows.Length = 0 Then
                                        rows = POSDBDataset.MST_ITEMS.Select(String.Format("BARCODE5 LIKE '{0}*'", LikeText(Me.TextBox1.Text)))
                                        If rows.Length > 0 Then
                                            field = "BARCODE5"
                                        End If
                                    Else
                                        field = "BARCODE4"
                                    End If
                                Else
                                    field = "BARCODE3"
                                End If
                            Else
                                field = "BARCODE2"
                            End If
                        Else
                            field = "BARCODE1"
                        End If
                        Dim data As String = ""
                        If rows.Length > 0 Then
                            data = rows(0)(field)
                        End If
                        If field <> "" Then
                            MST_ITEMSBindingSource.Position = MST_ITEMSBindingSource.Find(field, data)
                        End If
                    End If

                End If

                ' Suppressing the key keeps the space from being typed into the search text.
                e.SuppressKeyPress = True
        End Select

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        ' The current row is read after Close; with no current row the result is an empty code and
        ' ItemNo -1, while name, price and cost keep whatever values they held before.
        Dim drv As DataRowView = CType(MST_ITEMSBindingSource.Current, DataRowView)

        If drv Is Nothing Then
            m_ItemCode = ""
            m_ItemNo = -1
        Else
            ' Row values are converted implicitly to the field types, so UNIT_PRICE and STD_COST
            ' become Decimal and ITEM_NO becomes Integer.
            m_ItemCode = drv("ITEM_CODE")
            m_ItemName = drv("ITEM_NAME")
            m_ItemNo = drv("ITEM_NO")
            m_Price = drv("UNIT_PRICE")
            m_Cost = drv("STD_COST")
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
        ' Only the code and number are reset, so ItemCode empty and ItemNo -1 signal no selection;
        ' name, price and cost keep earlier values.
        m_ItemCode = ""
        m_ItemNo = -1
    End Sub
End Class
