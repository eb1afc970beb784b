' Shows inventory transaction history for a chosen year and warehouse in a read-only grid.
' Assigning the system manager loads warehouse summary data and binds the grid and both binding
' sources to one shared dataset, so that setter must run before the load button or search box is
' used. The load button refills the history table, the search box moves the current row to the
' first match, and double-clicking a row opens the form for that transaction's type.
Imports ZalnoTia
Imports JalsaLia.Utils
Imports System.Windows.Forms

Public Class FmInvHistory

    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = value
            ' A socket error only shows a message and leaves the form unbound; any other exception
            ' is rethrown to the caller.
            Try
                SystemManager.LoadInvSummaryDataset_WH()
                Me.GarvoZaSummaryDataset = SystemManager.GetInvSummaryDataset
                Me.HistoryGrid.DataSource = Me.GarvoZaSummaryDataset
                Me.TRN_ITMHISTORYBindingSource.DataSource = Me.GarvoZaSummaryDataset
                Me.MSTWAREHOUSEBindingSource.DataSource = Me.GarvoZaSummaryDataset
                ' The year selector starts at the accounting year of the current business period.
                Me.udYear.Value = SystemInfo.BusinessPeriod.AccYear

                Me.HistoryGrid.ReadOnly = True
            Catch ex As Exception
                If TypeOf ex Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Exit Property
                Else
                    Throw ex
                End If
            End Try

        End Set
    End Property

    Private Sub HistoryGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles HistoryGrid.DoubleClick
        Dim currentrow As DataRowView = Me.TRN_ITMHISTORYBindingSource.Current
        ' Current is Nothing when the binding source has no rows, so nothing opens.
        If currentrow Is Nothing Then Exit Sub
        ' Codes other than the ones listed fall through and do nothing.
        Select Case CStr(currentrow("TRAN_TYPE"))
            Case "RC", "RO" : CallForm("CSAccInventory.FmReceiving", "", "RCNO", currentrow("TRAN_NO"))
            Case "DO", "RI" : CallForm("CSAccInventory.FmDO", "", "DONO", currentrow("TRAN_NO"))
            Case "AJ" : CallForm("CSAccInventory.FmAJ", "", "AJNO", currentrow("TRAN_NO"))
            Case "SL"
                MsgBox("Point Of Sales View not link")
        End Select
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clearing first makes the merge leave only the newly fetched rows instead of adding them
        ' to the previous selection's rows.
        Me.GarvoZaSummaryDataset.TRN_ITMHISTORY.Clear()
        SystemManager.LoadInvSummaryDataset_His(CInt(Me.udYear.Value), CInt(Me.WHCombobox.SelectedValue), -1, -1)
        Me.GarvoZaSummaryDataset.TRN_ITMHISTORY.Merge(SystemManager.GetInvSummaryDataset.TRN_ITMHISTORY)
        Me.TRN_ITMHISTORYBindingSource.DataSource = Me.GarvoZaSummaryDataset
        Me.HistoryGrid.DataSource = Me.TRN_ITMHISTORYBindingSource
    End Sub

    Private Sub SearchItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchItem.TextChanged
        If rbItemCode.Checked Then
            ' Typing A*1 gives the filter ITEM_CODE LIKE 'A[*]1*', so only the appended asterisk
            ' acts as a wildcard.
            Dim dr() As DataRow = Me.GarvoZaSummaryDataset.TRN_ITMHISTORY.Select(String.Format("ITEM_CODE LIKE '{0}*'", EscapeLikeValue(Me.SearchItem.Text)))

            If dr.Length > 0 Then
                ' The binding source is searched again by ITEM_NO because its position order can
                ' differ from the row order that Select returns.
                Me.TRN_ITMHISTORYBindingSource.Position = Me.TRN_ITMHISTORYBindingSource.Find("ITEM_NO", CInt(dr(0).Item("ITEM_NO")))
            End If
        ElseIf rbItemName.Checked Then
            Dim dr() As DataRow = Me.GarvoZaSummaryDataset.TRN_ITMHISTORY.Select(String.Format("ITEM_NAME LIKE '{0}*'", EscapeLikeValue(Me.SearchItem.Text)))

            If dr.Length > 0 Then
                Me.TRN_ITMHISTORYBindingSource.Position = Me.TRN_ITMHISTORYBindingSource.Find("ITEM_NO", CInt(dr(0).Item("ITEM_NO")))
            End If
        Else
            ' When neither radio button is checked, the search uses TRAN_CODE.
            Dim dr() As DataRow = Me.GarvoZaSummaryDataset.TRN_ITMHISTORY.Select(String.Format("TRAN_CODE LIKE '{0}*'", EscapeLikeValue(Me.SearchItem.Text)))

            If dr.Length > 0 Then
                Me.TRN_ITMHISTORYBindingSource.Position = Me.TRN_ITMHISTORYBindingSource.Find("ITEM_NO", CInt(dr(0).Item("ITEM_NO")))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bracketing [, ], * and % makes them literal in a DataTable LIKE expression, and doubling a
    ''' quote keeps it from ending the string literal.
    ''' </summary>
    Private Shared Function EscapeLikeValue(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            Select Case ch
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Sub HistoryGrid_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles HistoryGrid.DataError
        ' The grid's data errors go to the shared HandleGridError handler.
        HandleGridError(sender, e)
    End Sub
End Class
