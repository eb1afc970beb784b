' Edits the item-type master table through a form bound to a shared dataset. Assigning
' SystemManager loads the dataset and attaches it to the binding source, which Load then binds to
' the controls. New rows take their key from the manager. Save pushes the dataset back and then
' accepts local changes, while Cancel rejects them. Handlers that run before delete and before
' save search the local tables to block deleting a type that items still use, and saving a
' duplicate name.
Imports System.ComponentModel

Public Class FmItemType

    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean) ' disable/enable controls    
        ITEM_TYPE_NAMETextBox.Enabled = InValue
        IS_SERVICECheckBox.Enabled = InValue
    End Sub

    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal Value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = Value
            Try
                SystemManager.LoadGarvoZaDataset()
                CSAccInvDataset = SystemManager.GetGarvoZaDataset
                Dataset = CSAccInvDataset

                MST_ITEM_TYPEBindingSource.DataSource = CSAccInvDataset
            Catch ex As System.Exception
                ' Only socket failures are reported and swallowed, which leaves the binding source
                ' with no data source; every other exception is rethrown.
                If TypeOf (ex) Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                Else
                    Throw ex
                End If
            End Try
        End Set

    End Property

    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            ' Both KeyNo and KeyCode come from ITEM_TYPE_NO of the current row, so a row must be
            ' current when this getter is read.
            m_KeyInfo.KeyNo = CType(MST_ITEM_TYPEBindingSource.Current, DataRowView)("ITEM_TYPE_NO")
            m_KeyInfo.KeyCode = CType(MST_ITEM_TYPEBindingSource.Current, DataRowView)("ITEM_TYPE_NO")
            Return MyBase.KeyInfo
        End Get
        Set(ByVal Value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = Value
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return ITEM_TYPE_NAMETextBox
        End Get
    End Property

    Private Sub FmItemType_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindDataSource(MST_ITEM_TYPEBindingSource)
    End Sub

    Private Sub FmItemType_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        ' EndEdit first commits pending control edits into the row so the save includes them;
        ' AcceptChanges afterwards marks the local rows unchanged.
        MST_ITEM_TYPEBindingSource.EndEdit()
        SystemManager.SaveGarvoZaDataset(CSAccInvDataset)
        CSAccInvDataset.MST_ITEM_TYPE.AcceptChanges()
    End Sub

    Private Sub FmItemType_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        MST_ITEM_TYPEBindingSource.CancelEdit()
        ' RejectChanges reverts every uncommitted row in the table, not just the current one,
        ' including rows added through AddingNew.
        CSAccInvDataset.MST_ITEM_TYPE.RejectChanges()
    End Sub

    Private Sub FmItemType_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforeDelete
        Dim drv As DataRowView = MST_ITEM_TYPEBindingSource.Current
        e.Cancel = False

        If Not drv Is Nothing Then
            Dim rowFoundItems() As DataRow

            ' The key is concatenated unquoted, so key 7 gives the filter ITEM_TYPE_NO=7; any
            ' matching row in the loaded items table cancels the delete.
            rowFoundItems = CSAccInvDataset.MST_ITEMS.Select("ITEM_TYPE_NO=" & drv.Item("ITEM_TYPE_NO"))
            If rowFoundItems.Length > 0 Then
                MsgBox("Cannot delete item type if item record(s) exists !")
                e.Cancel = True
            End If

        End If
    End Sub

    Private Sub MST_ITEM_TYPEBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_ITEM_TYPEBindingSource.AddingNew
        Dim newitem_type As ZalnoTia.CSAccInvDataset.MST_ITEM_TYPERow
        newitem_type = CSAccInvDataset.MST_ITEM_TYPE.NewMST_ITEM_TYPERow
        ' The new row gets its key from GetKey("ITEMTYPENO"), with an empty name and IS_SERVICE 0
        ' as defaults.
        newitem_type.ITEM_TYPE_NO = SystemManager.GetKey("ITEMTYPENO")
        newitem_type.ITEM_TYPE_NAME = ""
        newitem_type.IS_SERVICE = 0

        e.NewObject = newitem_type

        CSAccInvDataset.MST_ITEM_TYPE.AddMST_ITEM_TYPERow(newitem_type)
        ' Position is set past the last index so the binding moves to the row just added.
        MST_ITEM_TYPEBindingSource.Position = MST_ITEM_TYPEBindingSource.Count
    End Sub

    Private Sub ITEM_TYPE_NAMETextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles ITEM_TYPE_NAMETextBox.Validating
        e.Cancel = Not ValidateLength(ITEM_TYPE_NAMETextBox, True)
    End Sub

    Private Sub FmItemType_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforesbtnSaveclick
        Dim drv As DataRowView = MST_ITEM_TYPEBindingSource.Current
        Dim It_Name As String = drv("ITEM_TYPE_NAME")
        ' Quotes are doubled, so O'Neil becomes O''Neil inside the filter literal; excluding the
        ' row's own key keeps an unchanged row from matching itself.
        It_Name = It_Name.Replace("'", "''")
        Dim rowFoundItemTypes() As DataRow
        rowFoundItemTypes = CSAccInvDataset.MST_ITEM_TYPE.Select("(ITEM_TYPE_NO <> '" & drv("ITEM_TYPE_NO") & "') AND (ITEM_TYPE_NAME='" & It_Name & "')")
        If rowFoundItemTypes.Length > 0 Then
            MsgBox("Item Type Name Exists, please use another name !")
            e.Cancel = True
        End If
    End Sub


End Class
