' Loads warehouse data into the form's dataset and defaults the date range to the business date's
' month. Retrieve then fetches daily sales by tender for the chosen warehouse and range, and
' copies them into the form's own table.
Imports ZalnoTia.SystemInfo
Public Class FmDailySalesByTender

    Private Sub FmDailySalesByTender_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SystemManager.LoadGALNODEXDataset_Warehouse()
        Me.GALNODEXDataset = Me.SystemManager.GetGALNODEXDataset()
        MST_WAREHOUSEBindingSource.DataSource = Me.GALNODEXDataset
        Me.MST_WAREHOUSEBindingSource.DataSource = Me.GALNODEXDataset

        ' Preselects the last warehouse row.
        Me.MST_WAREHOUSEBindingSource.Position = Me.MST_WAREHOUSEBindingSource.Count - 1

        With BusinessDate
            FrDate.Value = DateSerial(.Year, .Month, 1)
            ' DaysInMonth handles month length, so a business date in February of a leap year
            ' gives days 1 to 29.
            ToDate.Value = DateSerial(.Year, .Month, DateTime.DaysInMonth(.Year, .Month))
        End With
    End Sub

    Private Sub btnRetrieve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrieve.Click
        Me.SystemManager.LoadGALNODEXDataset_DailySalesByTender(CInt(Me.FrWH_NAMEComboBox.SelectedValue), FrDate.Value, ToDate.Value)
        Dim ds As ZalnoTia.GALNODEXDataset = Me.SystemManager.GetGALNODEXDataset()
        With Me.GALNODEXDataset
            ' Clearing first stops rows from an earlier retrieval staying mixed in with the merged
            ' results.
            .DailySalesByTender.Clear()
            .DailySalesByTender.Merge(ds.DailySalesByTender)
        End With
        Me.DailySalesByTenderBindingSource.DataSource = Me.GALNODEXDataset

    End Sub
End Class
