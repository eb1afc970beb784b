''' <summary>
''' Loads the terminal settings name/value table, adds default rows for any missing names, and on OK
''' saves the changes back. InitParamName adds a row only when FindByTMLSET_NAME finds no row with
''' that name, so values already stored are kept. OK ends pending edits, sends the dataset through
''' the table adapter, accepts the changes and returns DialogResult.OK.
''' </summary>
Public Class FmTerminalSettingsDlg

    Private Sub FmTerminalSettingsDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill must run before the defaults are added so the lookups can see stored rows; without
        ' it every default would be added as a new row.
        Me.MST_TMLSETTINGTableAdapter.Fill(Me.POSTMLSETDataset.MST_TMLSETTING)
        Call InitParamName("DEFAULT_COMP", "DEMO1DB")
        Call InitParamName("DEFAULT_VIEW_PERIOD", "120")
        Call InitParamName("DEFAULT_CURR", "RM")
        Call InitParamName("DISPLAY_PORT", "COM1")
        Call InitParamName("PRINTER_PORT", "LPT1:")

        Call InitParamName("WELCOMEMSG1", "Welcome to")
        Call InitParamName("WELCOMEMSG2", "     Dralerel Software")

        Call InitParamName("RCPHEADER1", "Welcome to Dralerel Software")
        Call InitParamName("RCPHEADER2", "1, Sample Road 1,")
        Call InitParamName("RCPHEADER3", "Example Park, 00000, City")
        Call InitParamName("RCPHEADER4", "+600000000000")

        Call InitParamName("RCPFOOTER1", "Thank you !")
        Call InitParamName("RCPFOOTER2", "Please come again")
        Call InitParamName("RCPFOOTER3", "")

    End Sub

    Private Sub InitParamName(ByVal InParamName As String, ByVal InParamValue As String)
        With POSTMLSETDataset
            Dim addrow As DataRow
                ' For example, a saved DEFAULT_CURR row is found here and left as it is; only
                ' names with no row get a default.
                Dim findRow As DataRow = .MST_TMLSETTING.FindByTMLSET_NAME(InParamName)
                If findRow Is Nothing Then
                    addrow = .MST_TMLSETTING.NewMST_TMLSETTINGRow
                    addrow("TMLSET_NAME") = InParamName
                    addrow("TMLSET_VALUE") = InParamValue
                    .MST_TMLSETTING.AddMST_TMLSETTINGRow(addrow)
                End If
        End With
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Validate()
        MST_TMLSETTINGBindingSource.EndEdit()
        ' Update writes added and modified rows to the database, and AcceptChanges then marks them
        ' unchanged.
        MST_TMLSETTINGTableAdapter.Update(POSTMLSETDataset)
        POSTMLSETDataset.AcceptChanges()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
