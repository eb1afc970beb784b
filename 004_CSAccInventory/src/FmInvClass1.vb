Imports System.Net.Sockets
Imports ZalnoTia

''' <summary>
''' Item class 1, the twin of FmInvClass2: the item master calls it to maintain MST_CLASS1.
''' </summary>
Public Class FmInvClass1
    Inherits StdDBTranForm


    ''' <summary>
    ''' Only these two boxes follow the edit state, so any new editable field on this form must be
    ''' enabled or disabled here as well.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As System.Boolean)
        Me.CLASS1_CODETextBox.Enabled = InValue
        Me.CLASS1_NAMETextBox.Enabled = InValue
    End Sub


    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal Value As IZalnoTia)
            ' The base setter runs first, so Me.SystemManager in the lines below already returns
            ' the new value.
            MyBase.SystemManager = Value
            Try
                ' The class table is loaded before the dataset is fetched, and the binding source
                ' is pointed at that dataset last.
                Me.SystemManager.LoadGarvoZaDataset_Class()
                Me.CSAccInvDataset = Me.SystemManager.GetGarvoZaDataset()
                Me.Dataset = Me.CSAccInvDataset
                Me.MST_CLASS1BindingSource.DataSource = Me.CSAccInvDataset
            Catch ex As System.Exception
                ' On a socket error the form keeps the new SystemManager, but its dataset and
                ' binding source are left unset; any other error goes back to the caller.
                If TypeOf ex Is SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Exit Property
                Else
                    Throw ex
                End If
            End Try
        End Set
    End Property

    Public Overrides Property KeyInfo() As FormKeyInfo
        Get
            Me.m_KeyInfo.KeyNo = -1
            ' This needs a current row: with none, Current is Nothing and reading CLASS1_CODE
            ' throws.
            Me.m_KeyInfo.KeyCode = CStr(CType(Me.MST_CLASS1BindingSource.Current, DataRowView).Item("CLASS1_CODE"))
            Return MyBase.KeyInfo
        End Get
        Set(ByVal Value As FormKeyInfo)
            MyBase.KeyInfo = Value
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return CLASS1_CODETextBox
        End Get
    End Property

    Private Sub FmInvClass1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BindDataSource(MST_CLASS1BindingSource)
    End Sub


    Private Sub FmInvClass1_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        ' EndEdit first commits the edit still open in the text boxes to its row, so the save sees
        ' it.
        MST_CLASS1BindingSource.EndEdit()
        SystemManager.SaveGarvoZaDatset_Class(Me.CSAccInvDataset)
        ' After the save, the class rows are marked unchanged so a later save does not send them
        ' again; if the save throws, this line is skipped and the changes stay pending.
        CSAccInvDataset.MST_CLASS1.AcceptChanges()
    End Sub

    Private Sub FmInvClass1_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        MST_CLASS1BindingSource.CancelEdit()
        ' RejectChanges reverts every change in MST_CLASS1 made since the last accept, including
        ' rows added since then, and not only the current edit.
        CSAccInvDataset.MST_CLASS1.RejectChanges()
    End Sub

    Private Sub MST_CLASS1BindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_CLASS1BindingSource.AddingNew
        Dim NewClass1Row As CSAccInvDataset.MST_CLASS1Row = Me.CSAccInvDataset.MST_CLASS1.NewMST_CLASS1Row()
        ' Both fields start as empty strings rather than null.
        NewClass1Row("CLASS1_CODE") = ""
        NewClass1Row("CLASS1_NAME") = ""
        e.NewObject = NewClass1Row
        ' The row is added to the table at once and handed to the binding source through
        ' e.NewObject.
        Me.CSAccInvDataset.MST_CLASS1.AddMST_CLASS1Row(NewClass1Row)
        ' Count is one past the last index; the currency manager clamps it to the last row.
        Me.MST_CLASS1BindingSource.Position = Me.MST_CLASS1BindingSource.Count
    End Sub

    Private Sub CLASS1_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CLASS1_CODETextBox.Validating
        If Me.CheckSkipValidate() = True Then Exit Sub
        ' Setting e.Cancel when ValidateLength fails keeps focus in the box until the length is
        ' acceptable.
        e.Cancel = Not Me.ValidateLength(CLASS1_CODETextBox, True)
    End Sub


    Private Sub CLASS1_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CLASS1_NAMETextBox.Validating
        If Me.CheckSkipValidate() = True Then Exit Sub
        e.Cancel = Not Me.ValidateLength(CLASS1_NAMETextBox, True)
    End Sub

End Class
