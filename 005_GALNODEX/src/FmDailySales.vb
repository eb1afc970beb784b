''' <summary>
''' Shows daily sales by warehouse for a chosen range of warehouses and dates. Loading the form
''' reloads warehouse master data through SystemManager, rebinds the warehouse lists and sets the
''' date range to the current business month. Retrieve asks SystemManager for sales in that range.
''' It then copies the warehouse names and daily sales tables into the form's own dataset and uses
''' the names to label and size up to twenty fixed grid columns, in row order. Retrieve relies on
''' Load having already replaced GALNODEXDataset and bound the lists.
''' </summary>
Public Class FmDailySales

    Private Sub FmDailySales_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        SystemManager.LoadGALNODEXDataset_Warehouse()
        GALNODEXDataset = SystemManager.GetGALNODEXDataset()

        ' GALNODEXDataset was just replaced, so the outlet lists must be pointed at the new instance
        ' or they stay bound to the form's original one.
        MST_WAREHOUSEBindingSource.DataSource = GALNODEXDataset
        MST_WAREHOUSEBindingSource1.DataSource = GALNODEXDataset
        ' The second warehouse source starts on its last row while the first keeps its default
        ' position, so the initial selection spans from one end of the list to the other.
        MST_WAREHOUSEBindingSource1.Position = MST_WAREHOUSEBindingSource1.Count - 1
        Dim lwDataRow As DataRow
        Dim lwToday As Date = SystemInfo.BusinessDate
        With lwToday
            ' The default range is the whole business month. DaysInMonth covers short months and
            ' leap years: a leap-year February runs from day 1 to day 29.
            FrDate.Value = DateSerial(.Year, .Month, 1)
            ToDate.Value = DateSerial(.Year, .Month, DateTime.DaysInMonth(.Year, .Month))
        End With
        For Each lwDataRow In GALNODEXDataset.MST_WAREHOUSE.Rows

        Next
    End Sub

    ''' <summary>
    ''' Width grows with the header text at 6 pixels per character plus 5, so an 8-character
    ''' warehouse name gives a 53-pixel column. N2 shows cell values with two decimals and group
    ''' separators.
    ''' </summary>
    Private Sub SetColumn(ByVal InColumn As DataGridViewColumn, ByVal InStrLen As Integer)
        InColumn.Width = InStrLen * 6 + 5
        InColumn.DefaultCellStyle.Format = "N2"
    End Sub

    Private Sub btnRetrieve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrieve.Click
        ' SystemManager loads the sales for the selected warehouse IDs and dates into its own
        ' dataset, which the next lines fetch and copy from.
        SystemManager.LoadGALNODEXDataset_DailySales(CInt(FrWH_NAMEComboBox.SelectedValue), CInt(ToWH_NAMEComboBox.SelectedValue), FrDate.Value, ToDate.Value)
        Dim lwCount As Integer
        Dim lwGALNODEXDataset As ZalnoTia.GALNODEXDataset
        lwGALNODEXDataset = SystemManager.GetGALNODEXDataset()

        ' Clearing before each Merge stops rows from an earlier retrieval from mixing with the new
        ' ones. Merging into the existing tables keeps the same dataset instance that the form's
        ' bindings already point at.
        GALNODEXDataset.WHNAMES.Clear()
        GALNODEXDataset.WHNAMES.Merge(lwGALNODEXDataset.WHNAMES)
        GALNODEXDataset.DailySalesByWarehouses.Clear()
        GALNODEXDataset.DailySalesByWarehouses.Merge(lwGALNODEXDataset.DailySalesByWarehouses)
        DailySalesByWarehousesBindingSource.DataSource = GALNODEXDataset

        ' The counter matches each WHNAMES row to the grid column of the same number. With three
        ' rows, only WH01 to WH03 are relabelled. WH04 to WH20 keep the header and width they
        ' already had, and any rows past the twentieth match no case.
        lwCount = 1
        Dim lwDataRow As DataRow
        For Each lwDataRow In GALNODEXDataset.WHNAMES
            Select Case lwCount
                Case 1
                    SetColumn(WH01Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH01Column.HeaderText = CStr(lwDataRow("WH_NAME"))
                Case 2
                    SetColumn(WH02Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH02Column.HeaderText = CStr(lwDataRow("WH_NAME"))
                Case 3
                    SetColumn(WH03Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH03Column.HeaderText = CStr(lwDataRow("WH_NAME"))
                Case 4
                    SetColumn(WH04Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH04Column.HeaderText = CStr(lwDataRow("WH_NAME"))

                Case 5
                    SetColumn(WH05Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH05Column.HeaderText = CStr(lwDataRow("WH_NAME"))

                Case 6
                    SetColumn(WH06Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH06Column.HeaderText = CStr(lwDataRow("WH_NAME"))

                Case 7
                    SetColumn(WH07Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH07Column.HeaderText = CStr(lwDataRow("WH_NAME"))

                Case 8
                    SetColumn(WH08Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH08Column.HeaderText = CStr(lwDataRow("WH_NAME"))

                Case 9
                    SetColumn(WH09Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH09Column.HeaderText = CStr(lwDataRow("WH_NAME"))

                Case 10
                    SetColumn(WH10Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH10Column.HeaderText = CStr(lwDataRow("WH_NAME"))

                Case 11
                    SetColumn(WH11Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH11Column.HeaderText = CStr(lwDataRow("WH_NAME"))
                Case 12
                    SetColumn(WH12Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH12Column.HeaderText = CStr(lwDataRow("WH_NAME"))

                Case 13
                    SetColumn(WH13Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH13Column.HeaderText = CStr(lwDataRow("WH_NAME"))

                Case 14
                    SetColumn(WH14Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH14Column.HeaderText = CStr(lwDataRow("WH_NAME"))

                Case 15
                    SetColumn(WH15Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH15Column.HeaderText = CStr(lwDataRow("WH_NAME"))
                Case 16
                    SetColumn(WH16Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH16Column.HeaderText = CStr(lwDataRow("WH_NAME"))

                Case 17
                    SetColumn(WH17Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH17Column.HeaderText = CStr(lwDataRow("WH_NAME"))

                Case 18
                    SetColumn(WH18Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH18Column.HeaderText = CStr(lwDataRow("WH_NAME"))

                Case 19
                    SetColumn(WH19Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH19Column.HeaderText = CStr(lwDataRow("WH_NAME"))

                Case 20
                    SetColumn(WH20Column, CStr(lwDataRow("WH_NAME")).Length)
                    WH20Column.HeaderText = CStr(lwDataRow("WH_NAME"))

            End Select
            ' The counter advances for every row, including those that match no case, so column
            ' order always follows the row order of WHNAMES.
            lwCount = lwCount + 1

        Next
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub
End Class
