''' <summary>
''' Shows account history rows from a summary dataset, lets the user narrow them through a filter
''' dialog, opens the source transaction on double-click and prints the rows left visible. The
''' SystemManager setter loads the dataset and binds both binding sources to it. The Load handler
''' then gives the dialog that same dataset, so the setter has to run first. Filtering and printing
''' both go through TRN_ACCHISTORYBindingSource.
''' </summary>
Public Class FmAccHistory
    Inherits ZalnoTia.StdDBForm

    Public MyDlg As FmFilterAccAccTypeYearDlg
    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal Value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = Value
            Try
                ' Loads four accounting years ending at the current one; for an accounting year of
                ' 10 this asks for years 7 through 10.
                SystemManager.LoadCSSummaryDataset(SystemInfo.BusinessPeriod.AccYear - 3, SystemInfo.BusinessPeriod.AccYear)
                CSSummaryDataset = SystemManager.GetCSSummaryDataset()
                Me.TRN_ACCHISTORYBindingSource.DataSource = CSSummaryDataset
                MSTACCOUNTBindingSource.DataSource = Me.CSSummaryDataset
            Catch ex As Exception
                ' Only socket failures are reported and swallowed, which leaves both binding
                ' sources without data; any other exception is thrown again.
                If TypeOf (ex) Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Exit Property
                End If

                Throw ex
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Builds a BindingSource filter expression from the dialog; with account A'1, years 3 to 5 and
    ''' no type it gives (ACC_CODE='A''1') AND (ACC_YEAR&gt;=3) AND (ACC_YEAR &lt;=5).
    ''' </summary>
    Public Function GenerateFilter() As String
        Dim sFilter As String = ""

        If CStr(MyDlg.Account.SelectedValue) <> "" Then
            sFilter = "(ACC_CODE='" & Replace(CStr(MyDlg.Account.SelectedValue), "'", "''") & "')"
        End If

        If sFilter <> "" Then
            sFilter = sFilter & " AND "
        End If

        ' The year range is added every time, so the result is never empty.
        sFilter = sFilter & "(ACC_YEAR>=" & CStr(MyDlg.FrYear.Value) & ") AND (ACC_YEAR <=" & CStr(MyDlg.ToYear.Value) & ")"

        ' Emptiness is tested on the shown text, but the inserted value is SelectedValue and is
        ' written without quotes.
        If MyDlg.AccType.Text <> "" Then
            sFilter = sFilter & " AND " & "(ACC_TYPE=" & CStr(MyDlg.AccType.SelectedValue) & ")"
        End If

        Return sFilter

    End Function
    Private Sub FilterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterToolStripMenuItem.Click
        ' Cancelling the dialog keeps whatever filter was applied before.
        If MyDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.TRN_ACCHISTORYBindingSource.Filter = GenerateFilter()
        End If
    End Sub

    Private Sub FmAccHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CreateMyDlg()
    End Sub

    ''' <summary>
    ''' The dialog is created only once and then reused, so its selections carry over between filter
    ''' requests.
    ''' </summary>
    Public Sub CreateMyDlg()
        If MyDlg Is Nothing Then
            MyDlg = New FmFilterAccAccTypeYearDlg
            MyDlg.SystemInfo = Me.SystemInfo
            MyDlg.Dataset = CSSummaryDataset
        End If
    End Sub

    Private Sub TRN_ACCHISTORYDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TRN_ACCHISTORYDataGridView.DoubleClick
        ' Current is Nothing when the grid has no rows, and the double-click then does nothing.
        Dim CurRow As DataRowView = TRN_ACCHISTORYBindingSource.Current

        If Not CurRow Is Nothing Then
            Dim TranType As String = CurRow("TRANTYPE")

            ' Each transaction type maps to a form name and key field, and TRAN_NO is passed as
            ' the key value; types not listed here are ignored.
            Select Case TranType
                Case "GNLJNL"
                    CallForm("IxveRio.FmGL", "", "GNLJNLNO", CurRow("TRAN_NO"))
                Case "ARINV"
                    CallForm("CSAccReceivable.FmARInv", "", "ARINVNO", CurRow("TRAN_NO"))
                Case "ARCHQ"
                    CallForm("CSAccReceivable.FmARCheque", "", "ARCHEQUENO", CurRow("TRAN_NO"))


                Case "APINV"
                    CallForm("CSAccPayable.FmAPInv", "", "APINVNO", CurRow("TRAN_NO"))
                Case "APCHQ"
                    CallForm("CSAccPayable.FmCheque", "", "APCHEQUENO", CurRow("TRAN_NO"))


                Case "RC"
                    CallForm("CSAccInventory.FmReceiving", "", "RCNO", CurRow("TRAN_NO"))
                Case "DO"
                    CallForm("CSAccInventory.FmDO", "", "DONO", CurRow("TRAN_NO"))
                Case "AJ"
                    CallForm("CSAccInventory.FmAJ", "", "AJNO", CurRow("TRAN_NO"))
            End Select
        End If
    End Sub

    Private Sub TRN_ACCHISTORYDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TRN_ACCHISTORYDataGridView.DataError
        HandleGridError(sender, e)
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' A new dataset lets the report see only the filtered rows, and the account and account
        ' type tables are merged in so lookups still resolve.
        Dim MyDataset As ZalnoTia.CSSummaryDataset = New ZalnoTia.CSSummaryDataset

        MyDataset.MST_ACCOUNT.Merge(CSSummaryDataset.MST_ACCOUNT)
        MyDataset.SYS_ACCTYPE.Merge(CSSummaryDataset.SYS_ACCTYPE)

        Dim SrcRow, DestRow As ZalnoTia.CSSummaryDataset.TRN_ACCHISTORYRow

        Dim I As Integer

        For Each SrcRow In CSSummaryDataset.TRN_ACCHISTORY.Rows
            ' Find searches only the filtered view, so -1 means the current filter hides this row.
            If TRN_ACCHISTORYBindingSource.Find("HISTORYNO", SrcRow.HISTORYNO) > -1 Then
                DestRow = MyDataset.TRN_ACCHISTORY.NewTRN_ACCHISTORYRow()
                ' Values are copied by column index, so both tables need the same column order.
                For I = 0 To CSSummaryDataset.TRN_ACCHISTORY.Columns.Count - 1
                    DestRow.Item(I) = SrcRow.Item(I)
                Next
                MyDataset.TRN_ACCHISTORY.AddTRN_ACCHISTORYRow(DestRow)

            End If
        Next

        PrintReport("AccHistoryListing.rdlc", MyDataset, "")

    End Sub
End Class
