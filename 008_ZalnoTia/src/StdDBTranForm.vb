''' <summary>
''' A data screen with a browse page (the list; the hidden OK/Cancel panel turns the screen into a
''' picker for a caller) and an edit page (the record's input controls).
''' </summary>
Partial Public Class StdDBTranForm

    Friend Overrides Sub ShowEditPage()
        TabControl.SelectedTab = EditPage
    End Sub

    ''' <summary>While a record is added, edited or deleted the list page stays closed.</summary>
    Private Sub TabControl_Selecting(ByVal sender As Object, ByVal e As TabControlCancelEventArgs) Handles TabControl.Selecting
        If e.TabPage Is BrowsePage AndAlso IsEditing() Then e.Cancel = True
    End Sub
End Class
