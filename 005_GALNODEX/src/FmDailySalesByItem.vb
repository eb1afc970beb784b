' Lets the user pick a warehouse and date range, then shows daily sales by item with a grand
' total. On load, the warehouse list comes from the shared dataset and the range defaults to the
' business date's month. Retrieve has SystemManager reload the data for the chosen filters, copies
' DailySalesByItem into the form's dataset, and sums TOTALAMT.
Imports ZalnoTia
Public Class FmDailySalesByItem

    Private Sub FmDailySalesByItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SystemManager.LoadGALNODEXDataset_Warehouse()
        GALNODEXDataset = SystemManager.GetGALNODEXDataset()
        MST_WAREHOUSEBindingSource.DataSource = GALNODEXDataset

        'BindingSource WarehouseName
        MST_WAREHOUSEBindingSource.DataSource = GALNODEXDataset
        ' Preselects the last warehouse row.
        MST_WAREHOUSEBindingSource.Position = MST_WAREHOUSEBindingSource.Count - 1


        Dim tDate As Date = SystemInfo.BusinessDate
        FrDate.Value = DateSerial(tDate.Year, tDate.Month, 1)
        ' For a business date of 15 Feb 2024 the range becomes 1 Feb to 29 Feb 2024.
        ToDate.Value = DateSerial(tDate.Year, tDate.Month, DateTime.DaysInMonth(tDate.Year, tDate.Month))

    End Sub

    Private Sub btnRetrieve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrieve.Click
        SystemManager.LoadGALNODEXDataset_DailySalesByItem(CInt(FrWH_NAMEComboBox.SelectedValue), FrDate.Value, ToDate.Value)

        Dim GALNODEXDatasetTemp As ZalnoTia.GALNODEXDataset = SystemManager.GetGALNODEXDataset()
        ' Clearing first keeps rows from an earlier retrieval out, since Merge only adds or
        ' updates rows.
        GALNODEXDataset.DailySalesByItem.Clear()
        GALNODEXDataset.DailySalesByItem.Merge(GALNODEXDatasetTemp.DailySalesByItem)
        DailySalesByItemBindingSource.DataSource = GALNODEXDataset

        Dim i As DataRow
        Dim Total As Decimal = 0
        For Each i In GALNODEXDataset.DailySalesByItem.Rows
            Total += CDec(i.Item("TOTALAMT"))
        Next
        ' Always shows two decimals, so a total of 1234.5 appears as 1234.50.
        lbTotalAmt.Text = Total.ToString("#0.00")
    End Sub
End Class
