Option Strict On

Public Class FmOvrLogin
    ''' <summary>
    ''' Filled only when a password matches, so callers should read UserNo and RoleNo only after the
    ''' dialog returns OK; otherwise they stay zero.
    ''' </summary>
    Dim m_UserNo As Integer
    Dim m_RoleNo As Integer

    Public ReadOnly Property UserNo() As Integer
        Get
            Return m_UserNo
        End Get
    End Property
    Public ReadOnly Property RoleNo() As Integer
        Get
            Return m_RoleNo
        End Get
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If ValidateUser() = True Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            ' None keeps the dialog open so the user can correct the input and retry.
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If
    End Sub


    Private Function ValidateUser() As Boolean
        ' Doubling single quotes keeps the typed code inside the quoted literal of the DataTable
        ' filter; several rows may share the code.
        Dim MyUsers() As DataRow = POSDBDataset.MST_POSUSER.Select("(POSUSER_CODE='" & UserID.Text.Replace("'", "''") & "')")
        Dim Crypto As JalsaLia.CSSimpleCrypto = New JalsaLia.CSSimpleCrypto

        If (MyUsers.Length <= 0) Then  ' User does not exist
            MsgBox("No such User !")
            UserID.Select()
            UserID.SelectAll()
            Return False
        End If
        Dim HoldBadPass As Boolean = True
        ' Each matching row's stored password bytes are decrypted and compared with the typed
        ' text, and the first match supplies the user and role numbers.
        For Each UsrRow As DataRow In MyUsers
            Dim MyUserPass As String = Crypto.Decrypt(CType(UsrRow("POSUSER_PASS"), Byte()))
            If (MyUserPass = UserPasswd.Text) Then
                HoldBadPass = False
                m_UserNo = CType(UsrRow("POSUSERNO"), Integer)
                m_RoleNo = CType(UsrRow("POSUSER_GRP"), Integer)
                Return True   'Passed all Test, OK to login
            End If
        Next
        If (HoldBadPass) Then ' user exists but password does not match
            ' Reached only when the code exists but no row's password matches.
            MsgBox("Incorrect Passoword !")
            UserPasswd.Select()
            UserPasswd.SelectAll()
            Return False
        End If

    End Function

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FmOvrLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Focus starts on the user field.
        UserID.Select()
    End Sub
End Class
