''' <summary>
''' A dialog that runs one synchronisation pass between the local POS database and a server reached
''' through a proxy. OK_Button_Click drives the sequence: connect, upload local POS transactions,
''' then load master and promotion data and download POS transactions, then disconnect, ticking one
''' checkbox for each step that succeeds. The upload result gates the two later steps unless
''' SkipPOSSync is set. Each data method catches its own exceptions, shows the message and returns
''' False, so a failed master load does not stop the POS download. MyProxy and ServerSystemManager
''' are created by ConnectServer and cleared by Disconnect, so the data methods only work between
''' those two calls.
''' </summary>
Public Class FmConnectionDlg
    Inherits ZalnoTia.CSStdDlg
    Dim MyProxy As JalsaLia.CSProxy
    ''' <summary>
    ''' Set in ConnectServer and reset to Nothing in Disconnect; every server call in the data
    ''' methods goes through it.
    ''' </summary>
    Public ServerSystemManager As ZalnoTia.IZalnoTia
    ''' <summary>
    ''' Only LoginDate.Year is used, with OutletNo, when LoadMaster asks the server for the
    ''' inventory balance summary, so the caller must set both before OK is pressed.
    ''' </summary>
    Public LoginDate As Date
    Public OutletNo As Integer
    ''' <summary>
    ''' When True, the POS upload and download are never called, their checkboxes are left as they
    ''' are, and the master load runs without waiting on an upload.
    ''' </summary>
    Public SkipPOSSync As Boolean = False
    Dim POSConnection As Boolean = False

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Reset first so the ticks shown after this run reflect only this run's results.
        cbConnectServer.Checked = False
        If Not SkipPOSSync Then cbUpldPOSData.Checked = False
        cbDwnlddMaster.Checked = False
        If Not SkipPOSSync Then cbDwnldPSData.Checked = False
        cbDisconnect.Checked = False

        If ConnectServer() Then
            cbConnectServer.Checked = True
            ' AndAlso keeps UploadPOSData from being called at all when POS sync is skipped.
            If Not SkipPOSSync AndAlso UploadPOSData() Then
                cbUpldPOSData.Checked = True
            End If
            ' If the upload fails, neither LoadMaster nor DownloadPOSData runs, so the local
            ' tables they clear are left as they were.
            If cbUpldPOSData.Checked Or SkipPOSSync Then
                If LoadMaster() Then
                    cbDwnlddMaster.Checked = True
                End If

                If Not SkipPOSSync AndAlso DownloadPOSData() Then
                    cbDwnldPSData.Checked = True
                End If

            End If
            ' Once a connection was made, Disconnect runs whatever the individual steps returned.
            Disconnect()
            cbDisconnect.Checked = True
            ' DialogResult None keeps the dialog open after the message so the user can read the
            ' checkboxes.
            Me.DialogResult = DialogResult.None
            MsgBox("Operation completed !")
        Else
            Me.DialogResult = DialogResult.None
            MsgBox("Connection to server not available !")
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Function DownloadPOSData() As Boolean
        Try
            POSDBDataset.ClearPOS()
            ' The upper bound passed is one day past SystemInfo.EndDate, e.g. an EndDate of 10
            ' March passes 11 March.
            ServerSystemManager.LoadGALNODEXDataset(SystemInfo.StartDate, SystemInfo.EndDate.AddDays(1))
            Dim LoadPOSDataset As ZalnoTia.GALNODEXDataset = ServerSystemManager.GetGALNODEXDataset

            POSDBDataset.TRN_POS.Clear()
            POSDBDataset.TRN_POSD.Clear()
            POSDBDataset.TRN_POSPAY.Clear()
            POSDBDataset.TRN_POS.Merge(LoadPOSDataset.TRN_POS)
            POSDBDataset.TRN_POSD.Merge(LoadPOSDataset.TRN_POSD)
            POSDBDataset.TRN_POSPAY.Merge(LoadPOSDataset.TRN_POSPAY)

            ' SetAdded marks every merged row as new so SavePOSToDB inserts it locally. SetAdded
            ' throws unless a row is Unchanged, and the Catch below would then report that.
            RowStateToAdd(POSDBDataset.TRN_POS.Rows)
            RowStateToAdd(POSDBDataset.TRN_POSD.Rows)
            RowStateToAdd(POSDBDataset.TRN_POSPAY.Rows)
            POSDBDataset.SavePOSToDB(True)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Private Function UploadPOSData() As Boolean
        Try
            Dim SavePOSDataset As New ZalnoTia.GALNODEXDataset()

            ' Merge copies the local rows together with their row states into a fresh dataset,
            ' which is the only thing sent to the server.
            POSDBDataset.SetLocalPOSRowState()

            SavePOSDataset.TRN_POS.Merge(POSDBDataset.TRN_POS)
            SavePOSDataset.TRN_POSD.Merge(POSDBDataset.TRN_POSD)
            SavePOSDataset.TRN_POSPAY.Merge(POSDBDataset.TRN_POSPAY)

            ServerSystemManager.SaveGALNODEXDataset(SavePOSDataset)

            ' This runs only after SaveGALNODEXDataset returns. If the server save throws, the
            ' local POS rows stay in place for the next attempt.
            POSDBDataset.TRN_POSPAY.Clear()
            POSDBDataset.TRN_POSD.Clear()
            POSDBDataset.TRN_POS.Clear()
            ' AcceptChanges after the tables are emptied leaves the dataset with no pending
            ' changes before it is saved and cleared.
            POSDBDataset.AcceptChanges()
            POSDBDataset.SavePOSToDB(True)
            POSDBDataset.ClearPOS()
            POSDBDataset.ClearPOSOp()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Private Function LoadMaster() As Boolean
        Try
            Dim myquery As New POSDBDatasetTableAdapters.QueriesTableAdapter

            ServerSystemManager.LoadGALNODEXMasterDataset_POSSet()
            ServerSystemManager.LoadGALNODEXMasterDataset_POSUser()
            GALNODEXMasterDataset = ServerSystemManager.GetGALNODEXMasterDataset

            ServerSystemManager.LoadGALNODEXPromoDataset()
            GALNODEXPromoDataset = ServerSystemManager.GetGALNODEXPromoDataset

            ServerSystemManager.LoadGarvoZaDataset()
            CSAccInvDataset = ServerSystemManager.GetGarvoZaDataset

            ServerSystemManager.LoadInvSummaryDataset_Bal(LoginDate.Year, OutletNo)
            ServerSystemManager.LoadCSMasterDataset()
            CSMasterDataset = ServerSystemManager.GetCSMasterDataset

            ' The local data is cleared both through the query adapter and in memory before the
            ' server tables are merged in.
            myquery.CLEARData()

            POSDBDataset.Clear()

            POSDBDataset.MST_WAREHOUSE.Merge(CSAccInvDataset.MST_WAREHOUSE)
            POSDBDataset.MST_ITEM_TYPE.Merge(CSAccInvDataset.MST_ITEM_TYPE)
            POSDBDataset.MST_ITMSIZE.Merge(CSAccInvDataset.MST_ITMSIZE)
            POSDBDataset.MST_ITMCOLOR.Merge(CSAccInvDataset.MST_ITMCOLOR)
            POSDBDataset.MST_ITMGRP.Merge(CSAccInvDataset.MST_ITMGRP)
            POSDBDataset.MST_ITEMS.Merge(CSAccInvDataset.MST_ITEMS)
            POSDBDataset.MST_POSUSER.Merge(GALNODEXMasterDataset.MST_POSUSER)
            POSDBDataset.MST_POSSET.Merge(GALNODEXMasterDataset.MST_POSSET)

            POSDBDataset.MST_CURRENCY.Merge(CSMasterDataset.MST_CURRENCY)
            POSDBDataset.MST_COMPANY.Merge(CSMasterDataset.MST_COMPANY)

            POSDBDataset.TRN_PROMO.Merge(GALNODEXPromoDataset.TRN_PROMO)
            POSDBDataset.TRN_PROMOITM.Merge(GALNODEXPromoDataset.TRN_PROMOITM)
            POSDBDataset.TRN_PRMRULES.Merge(GALNODEXPromoDataset.TRN_PRMRULES)
            POSDBDataset.TRN_PROMORP.Merge(GALNODEXPromoDataset.TRN_PROMORP)

            ' Marked Added so that each table adapter's Update below issues inserts for these
            ' rows.
            RowStateToAdd(POSDBDataset.MST_WAREHOUSE.Rows)
            RowStateToAdd(POSDBDataset.MST_ITEM_TYPE.Rows)
            RowStateToAdd(POSDBDataset.MST_ITMSIZE.Rows)
            RowStateToAdd(POSDBDataset.MST_ITMCOLOR.Rows)
            RowStateToAdd(POSDBDataset.MST_ITMGRP.Rows)
            RowStateToAdd(POSDBDataset.MST_ITEMS.Rows)
            RowStateToAdd(POSDBDataset.MST_POSUSER.Rows)
            RowStateToAdd(POSDBDataset.MST_POSSET.Rows)
            RowStateToAdd(POSDBDataset.MST_CURRENCY.Rows)
            RowStateToAdd(POSDBDataset.TRN_PROMO.Rows)
            RowStateToAdd(POSDBDataset.TRN_PROMOITM.Rows)
            RowStateToAdd(POSDBDataset.TRN_PRMRULES.Rows)
            RowStateToAdd(POSDBDataset.TRN_PROMORP.Rows)

            Dim WareHouseAdapter As New POSDBDatasetTableAdapters.MST_WAREHOUSETableAdapter
            Dim ItmTypeAdapter As New POSDBDatasetTableAdapters.MST_ITEM_TYPETableAdapter
            Dim ItmGrpAdapter As New POSDBDatasetTableAdapters.MST_ITMGRPTableAdapter
            Dim ItmSizeAdapter As New POSDBDatasetTableAdapters.MST_ITMSIZETableAdapter
            Dim ItmColorAdapter As New POSDBDatasetTableAdapters.MST_ITMCOLORTableAdapter
            Dim ItmAdapter As New POSDBDatasetTableAdapters.MST_ITEMSTableAdapter

            Dim POSUserAdapter As New POSDBDatasetTableAdapters.MST_POSUSERTableAdapter
            Dim POSSetAdapter As New POSDBDatasetTableAdapters.MST_POSSETTableAdapter

            Dim CurrencyAdapter As New POSDBDatasetTableAdapters.MST_CURRENCYTableAdapter
            Dim PromoAdapter As New POSDBDatasetTableAdapters.TRN_PROMOTableAdapter
            Dim PromoRuleAdapter As New POSDBDatasetTableAdapters.TRN_PRMRULESTableAdapter
            Dim PromoItmAdapter As New POSDBDatasetTableAdapters.TRN_PROMOITMTableAdapter
            Dim PromoRPAdapter As New POSDBDatasetTableAdapters.TRN_PROMORPTableAdapter

            ' Lookup tables (warehouse, item type, group, size, colour) are written before items,
            ' and promotions are written last. Each adapter writes only its own table from
            ' POSDBDataset.
            WareHouseAdapter.Update(POSDBDataset)
            ItmTypeAdapter.Update(POSDBDataset)
            ItmGrpAdapter.Update(POSDBDataset)
            ItmSizeAdapter.Update(POSDBDataset)
            ItmColorAdapter.Update(POSDBDataset)
            ItmAdapter.Update(POSDBDataset)
            POSUserAdapter.Update(POSDBDataset)
            POSSetAdapter.Update(POSDBDataset)
            CurrencyAdapter.Update(POSDBDataset)

            PromoAdapter.Update(POSDBDataset)
            PromoRuleAdapter.Update(POSDBDataset)
            PromoItmAdapter.Update(POSDBDataset)
            PromoRPAdapter.Update(POSDBDataset)

            ' Item groups and items are copied into a separate dataset and handed to FmItemDlg
            ' through its shared Dataset member.
            Dim MyEditDataset As New GarvoZaItemDataset

            MyEditDataset.MST_ITMGRP.Merge(POSDBDataset.MST_ITMGRP)
            MyEditDataset.MST_ITEMS.Merge(POSDBDataset.MST_ITEMS)

            FmItemDlg.Dataset = MyEditDataset
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Overload for a table's Rows collection. SetAdded requires every row to be Unchanged.
    ''' </summary>
    Private Sub RowStateToAdd(ByVal InRows As System.Data.DataRowCollection)
        For Each MyRow As DataRow In InRows
            MyRow.SetAdded()
        Next
    End Sub

    ''' <summary>
    ''' Overload for an array of rows, such as one returned by DataTable.Select.
    ''' </summary>
    Private Sub RowStateToAdd(ByVal InRows() As System.Data.DataRow)
        For Each MyRow As DataRow In InRows
            MyRow.SetAdded()
        Next
    End Sub

    Private Function ConnectServer() As Boolean
        Try
            MyProxy = New JalsaLia.CSProxy
            ' The proxy is typed to the IZalnoTia interface. The connection string comes from the
            ' DEFAULT_COMP terminal parameter.
            ServerSystemManager = MyProxy.CreateProxy(GetType(ZalnoTia.IZalnoTia))
            ServerSystemManager.SetConnectionStr(My.POSSettings.TerminalSettings.GetParam("DEFAULT_COMP"))
            POSConnection = True
            Return True
        Catch ex As Exception
            ' Any exception from proxy creation or from setting the connection string returns
            ' False, which OK_Button_Click reports as the server being unavailable.
            Return False
        End Try
    End Function

    Private Sub Disconnect()
        ' After this, ServerSystemManager is Nothing, so the data methods must not run until
        ' ConnectServer is called again.
        MyProxy = Nothing
        ServerSystemManager = Nothing
        POSConnection = False
    End Sub

    Private Sub FmConnectionDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


End Class
