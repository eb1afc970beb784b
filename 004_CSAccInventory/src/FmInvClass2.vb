Imports System.Net.Sockets
Imports ZalnoTia
Imports JalsaLia

Public Class FmInvClass2
    Inherits StdDBTranForm


    ''' <summary>
    ''' Enables or disables the code and name text boxes together, so both fields are always
    ''' editable or locked as a pair.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As System.Boolean)
        Me.CLASS2_CODETextBox.Enabled = InValue
        Me.CLASS2_NAMETextBox.Enabled = InValue
    End Sub


    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal Value As IZalnoTia)
            MyBase.SystemManager = Value
            ' Loads the class data and binds it. If the server cannot be reached, the user sees a
            ' message and the dataset and binding source stay unassigned. Any other error is
            ' passed on to the caller.
            Try
                Me.SystemManager.LoadGarvoZaDataset_Class()
                Me.CSAccInvDataset = Me.SystemManager.GetGarvoZaDataset()
                Me.Dataset = Me.CSAccInvDataset
                Me.MST_CLASS2BindingSource.DataSource = Me.CSAccInvDataset
            Catch ex As System.Exception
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
            ' Builds the key from the row the binding source is currently on, so a current row
            ' must exist when this getter runs.
            Me.m_KeyInfo.KeyNo = -1
            Me.m_KeyInfo.KeyCode = CStr(CType(Me.MST_CLASS2BindingSource.Current, DataRowView).Item("Class2_CODE"))
            Return MyBase.KeyInfo
        End Get
        Set(ByVal Value As FormKeyInfo)
            MyBase.KeyInfo = Value
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return CLASS2_CODETextBox
        End Get
    End Property

    Private Sub FmInvClass2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BindDataSource(MST_CLASS2BindingSource)
    End Sub


    Private Sub FmInvClass2_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        ' Pushes any pending edit from the text boxes into the row before saving. After the save,
        ' AcceptChanges marks the table's rows as unchanged, so the next save starts from that
        ' state.
        MST_CLASS2BindingSource.EndEdit()
        SystemManager.SaveGarvoZaDatset_Class(Me.CSAccInvDataset)
        CSAccInvDataset.MST_CLASS2.AcceptChanges()

    End Sub

    Private Sub FmInvClass2_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        ' Cancels the edit in progress, then rejects every unsaved change in the whole table, not
        ' just the current row.
        MST_CLASS2BindingSource.CancelEdit()
        CSAccInvDataset.MST_CLASS2.RejectChanges()
    End Sub

    Private Sub MST_Class2BindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_CLASS2BindingSource.AddingNew
        Dim NewClass2Row As CSAccInvDataset.MST_CLASS2Row = Me.CSAccInvDataset.MST_CLASS2.NewMST_CLASS2Row()

        ' Both fields start as empty strings instead of null.
        NewClass2Row("Class2_CODE") = ""
        NewClass2Row("Class2_NAME") = ""

        ' Hands the prepared row to the binding source as its new item. The row is then added to
        ' the table, and the position moves to the end.
        e.NewObject = NewClass2Row

        Me.CSAccInvDataset.MST_CLASS2.AddMST_CLASS2Row(NewClass2Row)
        Me.MST_CLASS2BindingSource.Position = Me.MST_CLASS2BindingSource.Count

    End Sub

    Private Sub CLASS2_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CLASS2_CODETextBox.Validating
        ' When CheckSkipValidate returns true, the check is skipped. Otherwise, a failed length
        ' check cancels the focus change and keeps the user in the field.
        If Me.CheckSkipValidate() = True Then Exit Sub
        e.Cancel = Not Me.ValidateLength(CLASS2_CODETextBox, True)
    End Sub


    Private Sub Class2_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CLASS2_NAMETextBox.Validating
        ' Uses the same skip-then-length-check rule as the code field.
        If Me.CheckSkipValidate() = True Then Exit Sub
        e.Cancel = Not Me.ValidateLength(CLASS2_NAMETextBox, True)
    End Sub

End Class
