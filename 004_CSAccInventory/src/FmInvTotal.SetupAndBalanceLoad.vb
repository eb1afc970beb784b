' Loads warehouse summary data when a system manager is assigned, presets the year selector to the
' accounting year and binds warehouses to a shared dataset. The button then loads balances for the
' chosen year and warehouse and replaces only that dataset's TRN_ITEM_BAL table, so the manager
' must be set first.
#Region "Imports"

Imports ZalnoTia

#End Region

Partial Friend Class FmInvTotal

    Inherits StdDBForm

#Region "Controls"

#End Region

#Region "Setup and Teardown"

    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = value
            Try
                SystemManager.LoadInvSummaryDataset_WH()
                udYear.Value = CType(SystemInfo.BusinessPeriod.AccYear, Decimal)
                GarvoZaSummaryDataset = SystemManager.GetInvSummaryDataset()
                MST_WAREHOUSEBindingSource.DataSource = GarvoZaSummaryDataset
            Catch ex As System.Exception
                ' Only a SocketException is handled here: it shows a message and returns with the
                ' warehouse binding left unset, while anything else propagates.
                If TypeOf ex Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Return
                End If
                Throw ex
            End Try
        End Set
    End Property

    Private Sub FmInvTotal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        udYear.Value = CType(SystemInfo.BusinessPeriod.AccYear, Decimal)
    End Sub

#End Region

#Region "Public Functions and Properties"

    Private Sub YearGrid_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

#End Region

#Region "Private Functions and Properties"

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SystemManager.LoadInvSummaryDataset_Bal(CType(udYear.Value, Integer), Me.WHCombobox.SelectedValue)
        ' Clearing first stops rows from an earlier year or warehouse from lingering, since Merge
        ' adds to existing rows rather than replacing them.
        GarvoZaSummaryDataset.TRN_ITEM_BAL.Clear()
        GarvoZaSummaryDataset.TRN_ITEM_BAL.Merge(SystemManager.GetInvSummaryDataset().TRN_ITEM_BAL)
        TRN_ITEM_BALBindingSource.DataSource = GarvoZaSummaryDataset
    End Sub

#End Region

End Class
