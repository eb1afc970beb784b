' Shows account period totals from a summary dataset, lets the user narrow them by year range and
' account type, and opens an account history for the selected row. Setting SystemManager loads
' summaries for the current accounting year and the three before it, then binds both binding
' sources to that dataset. The filter dialog is created on Load and gets the same dataset, so the
' manager should be assigned before the form loads. Double-clicking a row hands this form's
' context to a history form and presets that form's dialog from the row.
Imports ZalnoTia

Public Class FmAccPeriodTotal
    Inherits ZalnoTia.StdDBForm
    Public MyDlg As FmFilterAccTypeYearDlg
    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager()
        End Get
        Set(ByVal value As IZalnoTia)
            MyBase.SystemManager = value
            Try
                Me.SystemManager.LoadCSSummaryDataset(SystemInfo.BusinessPeriod.AccYear - 3, SystemInfo.BusinessPeriod.AccYear)
                Me.CSSummaryDataset = Me.SystemManager.GetCSSummaryDataset
                TRN_ACCPERIODBindingSource.DataSource = CSSummaryDataset
                MSTACCOUNTBindingSource.DataSource = CSSummaryDataset
            Catch ex As Exception
                ' Only socket errors are reported to the user; any other exception is rethrown.
                If TypeOf ex Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                Else
                    Throw ex
                End If
            End Try
        End Set
    End Property

    Private Sub FilterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterToolStripMenuItem.Click
        Dim strFilter As String = ""
        If MyDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' For example, FrYear 3 and ToYear 5 give " (ACC_YEAR>=3) AND (ACC_YEAR <=5)".
            strFilter = " (ACC_YEAR>=" & MyDlg.FrYear.Value & ")" & " AND " & "(ACC_YEAR <=" & MyDlg.ToYear.Value & ")"
            ' The type clause is added only when the type combo shows text, and the selected value
            ' is inserted unquoted.
            If MyDlg.AccType.Text <> "" Then
                strFilter += " AND (ACC_TYPE=" & CStr(MyDlg.AccType.SelectedValue) & ")"
            End If

            Me.TRN_ACCPERIODBindingSource.Filter = strFilter
        End If
    End Sub

    Private Sub TRN_ACCPERIODDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TRN_ACCPERIODDataGridView.DoubleClick
        Dim f As New FmAccHistory
        Dim drv As DataRowView = Me.TRN_ACCPERIODBindingSource.Current
        f.SystemInfo = SystemInfo
        f.SystemManager = SystemManager
        f.FormsSecurityInfo = FormsSecurityInfo
        f.PrintEngine = PrintEngine
        ' The history form's dialog must exist before its controls are preset below.
        f.CreateMyDlg()
        If Not drv Is Nothing Then
            ' The type is set and FilterAccType run before the account is chosen.
            f.MyDlg.AccType.SelectedValue = CStr(CInt(drv.Item("ACC_TYPE")))
            f.MyDlg.FilterAccType()
            f.MyDlg.Account.SelectedValue = CStr(drv.Item("ACC_CODE"))
        End If
        ' The filter is built even when no row is current.
        f.TRN_ACCHISTORYBindingSource.Filter = f.GenerateFilter
        f.Size = MdiParent.Size
        f.ShowDialog()
        f.Close()
        f.Dispose()
    End Sub

    Private Sub FmAccPeriodTotal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CreateMyDlg()
    End Sub

    Public Sub CreateMyDlg()
        ' The dialog is created once and then reused, so its filter choices persist between
        ' openings.
        If MyDlg Is Nothing Then
            MyDlg = New FmFilterAccTypeYearDlg
            MyDlg.SystemInfo = SystemInfo
            MyDlg.Dataset = CSSummaryDataset
        End If
    End Sub

    Private Sub TRN_ACCPERIODDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TRN_ACCPERIODDataGridView.DataError
        HandleGridError(sender, e)
    End Sub
End Class
