Imports System.ComponentModel

''' <summary>
''' Security settings: the roles, with the users of each role (USERID is the user's Windows
''' login) and the role's rights per screen of MST_FORMS. A role sees only the screens it has a
''' row for; ALLOW_ADD, ALLOW_EDT, ALLOW_DEL and ALLOW_PRN gate the screen's buttons.
''' </summary>
Public Class FmSecurity

    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        ROLE_NAMETextBox.Enabled = InValue
        For Each Grid As DataGridView In New DataGridView() {MST_USERDataGridView, MST_ROLEFORMDataGridView}
            Grid.ReadOnly = Not InValue
            Grid.AllowUserToAddRows = InValue
            Grid.AllowUserToDeleteRows = InValue
        Next
    End Sub

    Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal Value As ZalnoTia.IZalnoTia)
            MyBase.SystemManager = Value
            Try
                LoadData()
            Catch ex As System.Exception
                If TypeOf (ex) Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                Else
                    Throw ex
                End If
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Loads the security tables from the server and rebinds the lists to them. Run again after a
    ''' save, as the server numbers new roles and users itself.
    ''' </summary>
    Private Sub LoadData()
        SystemManager.LoadCSSystemDBDataset()
        CSSystemDBDataset = SystemManager.GetCSSystemDBDataset
        Dataset = CSSystemDBDataset
        MST_FORMSBindingSource.DataSource = CSSystemDBDataset
        MST_ROLESBindingSource.DataSource = CSSystemDBDataset
    End Sub

    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            m_KeyInfo.KeyNo = CType(MST_ROLESBindingSource.Current, DataRowView)("ROLENO")
            m_KeyInfo.KeyCode = CType(MST_ROLESBindingSource.Current, DataRowView)("ROLE_NAME").ToString
            Return MyBase.KeyInfo
        End Get
        Set(ByVal Value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = Value
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return ROLE_NAMETextBox
        End Get
    End Property

    Private Sub FmSecurity_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindDataSource(MST_ROLESBindingSource)
    End Sub

    Private Sub MST_ROLESBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_ROLESBindingSource.AddingNew
        Dim NewRole As ZalnoTia.CSSystemDBDataset.MST_ROLESRow = CSSystemDBDataset.MST_ROLES.NewMST_ROLESRow
        NewRole.ROLE_NAME = ""
        e.NewObject = NewRole
        CSSystemDBDataset.MST_ROLES.AddMST_ROLESRow(NewRole)
        MST_ROLESBindingSource.Position = MST_ROLESBindingSource.Count
    End Sub

    Private Sub ROLE_NAMETextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles ROLE_NAMETextBox.Validating
        e.Cancel = Not ValidateLength(ROLE_NAMETextBox, True)
    End Sub

    ''' <summary>Every user of the role needs a user ID, the login it is known by.</summary>
    Private Sub FmSecurity_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.BeforesbtnSaveclick
        MST_USERBindingSource.EndEdit()
        For Each User As ZalnoTia.CSSystemDBDataset.MST_USERRow In CSSystemDBDataset.MST_USER.Select("", "", DataViewRowState.CurrentRows)
            If User.IsUSERIDNull OrElse User.USERID.Trim = "" Then
                MsgBox("User ID required !")
                e.Cancel = True
                Exit Sub
            End If
        Next
    End Sub

    Private Sub FmSecurity_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
        Dim Position As Integer = MST_ROLESBindingSource.Position
        MST_ROLESBindingSource.EndEdit()
        MST_USERBindingSource.EndEdit()
        MST_ROLEFORMBindingSource.EndEdit()
        SystemManager.SaveCSSystemDBDataset(CSSystemDBDataset)
        LoadData()
        MST_ROLESBindingSource.Position = Position
    End Sub

    Private Sub FmSecurity_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick
        MST_ROLEFORMBindingSource.CancelEdit()
        MST_USERBindingSource.CancelEdit()
        MST_ROLESBindingSource.CancelEdit()
        CSSystemDBDataset.RejectChanges()
    End Sub

    Private Sub Grid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MST_USERDataGridView.DataError, MST_ROLEFORMDataGridView.DataError
        HandleGridError(sender, e)
    End Sub
End Class
