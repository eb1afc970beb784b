Imports ZalnoTia
Imports JalsaLia

''' <summary>
''' Form for maintaining rows of MST_POSUSER. Code, name and password boxes plus three radio buttons
''' edit the current row of MST_POSUSERBindingSource. The group and password values are copied
''' between the row and their controls by code, not through the binding source.
''' </summary>
Public Class FmPOSUser
    Inherits StdDBTranForm

    ''' <summary>
    ''' Called by the base form to switch editing on or off. GroupBox1.Enabled also serves as the
    ''' edit-mode flag that CurrentItemChanged reads.
    ''' </summary>
    Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
        POSUSER_CODETextBox.Enabled = InValue
        POSUSER_NAMETextBox.Enabled = InValue
        GroupBox1.Enabled = InValue
        txtPassword.Enabled = InValue
    End Sub

    Public Overrides Property SystemManager() As IZalnoTia
        Get
            Return MyBase.SystemManager
        End Get
        Set(ByVal Value As IZalnoTia)
            ' Assigning a manager loads the POS user table into the master dataset, then points
            ' both the base Dataset and the binding source at it. A SocketException shows a
            ' message and ends the setter, leaving the binding source without data. Any other
            ' exception is rethrown.
            MyBase.SystemManager = Value
            Try
                SystemManager.LoadGALNODEXMasterDataset_POSUser()
                GALNODEXMasterDataset = SystemManager.GetGALNODEXMasterDataset
                Dataset = GALNODEXMasterDataset
                MST_POSUSERBindingSource.DataSource = GALNODEXMasterDataset
            Catch ex As Exception
                If TypeOf ex Is System.Net.Sockets.SocketException Then
                    MsgBox("Server inactive or no network connection !")
                    Exit Property
                End If
                Throw ex
            End Try
        End Set
    End Property

    Public Overrides Property KeyInfo() As ZalnoTia.FormKeyInfo
        Get
            ' Requires a current row: Current is cast to DataRowView and indexed directly, so an
            ' empty source gives Nothing here.
            m_KeyInfo.KeyNo = CType(MST_POSUSERBindingSource.Current, DataRowView)("POSUSERNO")
            m_KeyInfo.KeyCode = CType(MST_POSUSERBindingSource.Current, DataRowView)("POSUSER_CODE")
            Return MyBase.KeyInfo
        End Get
        Set(ByVal Value As ZalnoTia.FormKeyInfo)
            MyBase.KeyInfo = Value
        End Set
    End Property

    Public Overrides ReadOnly Property FirstControl() As System.Windows.Forms.Control
        Get
            Return POSUSER_CODETextBox
        End Get
    End Property

    Private Sub FmPOSUser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindDataSource(MST_POSUSERBindingSource)
    End Sub

    Private Sub FmPOSUser_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnSaveClick
        ' EndEdit pushes pending control values into the row before the save call. AcceptChanges
        ' then marks the MST_POSUSER rows unchanged, but only if SaveGALNODEXMasterDataset
        ' returned without throwing.
        MST_POSUSERBindingSource.EndEdit()
        SystemManager.SaveGALNODEXMasterDataset(GALNODEXMasterDataset)
        GALNODEXMasterDataset.MST_POSUSER.AcceptChanges()
    End Sub

    Private Sub FmPOSUser_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.tsbtnCancelClick
        ' Discards the pending edit and every unsaved change in MST_POSUSER. RefreshUserGroup then
        ' reloads the radio buttons and password from the restored row, because nothing else
        ' resets those controls.
        MST_POSUSERBindingSource.CancelEdit()
        GALNODEXMasterDataset.MST_POSUSER.RejectChanges()
        RefreshUserGroup()
    End Sub

    Private Sub FmPOSUser_BeforeDelete(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforeDelete
        ' Deletion is cancelled when there is no current row, or when CheckPOSDataExists reports
        ' data for this POSUSERNO.
        Dim rowv As DataRowView = MST_POSUSERBindingSource.Current
        If Not rowv Is Nothing Then
            If SystemManager.CheckPOSDataExists(rowv("POSUSERNO")) Then
                MsgBox("POS data exists, cannot delete record !")
                e.Cancel = True
            End If
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub POSUSER_CODETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles POSUSER_CODETextBox.Validating
        e.Cancel = False
        If CheckSkipValidate() Then Exit Sub
        ' Checks run only when the source holds rows. An empty code sets an error and keeps focus.
        ' Otherwise ValidateLength alone decides.
        If MST_POSUSERBindingSource.Count > 0 Then
            If POSUSER_CODETextBox.Text.Length = 0 Then
                SetFormError(POSUSER_CODETextBox, "User# required !")
                e.Cancel = True
            Else
                SetFormError(POSUSER_CODETextBox, "")
                e.Cancel = Not ValidateLength(POSUSER_CODETextBox, True)
            End If
        End If
    End Sub

    Private Sub FmPOSUser_AfterNewAndEdit(ByVal Sender As Object, ByVal e As ZalnoTia.BeforeAfterEditNewEventAgrs) Handles MyBase.AfterNewAndEdit
        ' For an existing row that already has POS data, the code box is locked. It is also locked
        ' when there is no current row. New rows keep the state set by DBControlsEnabled.
        If Not e.IsNew Then
            Dim rowv As DataRowView = MST_POSUSERBindingSource.Current
            If Not rowv Is Nothing Then
                If SystemManager.CheckPOSDataExists(rowv("POSUSERno")) Then
                    POSUSER_CODETextBox.Enabled = False
                End If
            Else
                POSUSER_CODETextBox.Enabled = False
            End If

        End If

    End Sub

    Private Sub RefreshUserGroup()
        Dim rowv As DataRowView = MST_POSUSERBindingSource.Current
        If Not rowv Is Nothing Then
            If Not rowv("POSUSER_GRP") Is DBNull.Value Then
                ' Values 0, 1 and 2 select RadioButton1, RadioButton2 and RadioButton3. Any other
                ' value, or DBNull, leaves the radio buttons as they were.
                Select Case CInt(rowv("POSUSER_GRP"))
                    Case 0
                        RadioButton1.Checked = True
                    Case 1
                        RadioButton2.Checked = True
                    Case 2
                        RadioButton3.Checked = True
                End Select
            End If
            If Not rowv("POSUSER_PASS") Is DBNull.Value Then
                Dim sc As New JalsaLia.CSSimpleCrypto

                ' POSUSER_PASS holds a byte array that CSSimpleCrypto turns back into text for the
                ' box. A DBNull password leaves txtPassword unchanged.
                txtPassword.Text = sc.Decrypt(CType(rowv("POSUSER_PASS"), Byte()))
            End If
        End If


    End Sub

    Private Sub MST_POSUSERBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MST_POSUSERBindingSource.CurrentItemChanged
        ' In edit mode the controls are not reloaded when the current item changes, so a change to
        ' the row does not overwrite what the user has entered. Outside edit mode they are
        ' refreshed.
        If GroupBox1.Enabled Then Exit Sub
        RefreshUserGroup()
    End Sub

    Private Sub MST_POSUSERBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MST_POSUSERBindingSource.CurrentChanged
        ' Moving to another row always reloads the group and password controls, whatever the edit
        ' mode.
        RefreshUserGroup()
    End Sub

    Private Sub FmPOSUser_BeforesbtnSaveclick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforesbtnSaveclick
        Dim rowv As DataRowView = MST_POSUSERBindingSource.Current
        ' Writes the checked radio button back as 0, 1 or 2; if none is checked, POSUSER_GRP keeps
        ' its value. The password text is encrypted into POSUSER_PASS again on every save.
        If Not rowv Is Nothing Then
            If RadioButton1.Checked Then
                rowv("POSUSER_GRP") = 0
            ElseIf RadioButton2.Checked Then
                rowv("POSUSER_GRP") = 1
            ElseIf RadioButton3.Checked Then
                rowv("POSUSER_GRP") = 2
            End If
            Dim sc As New JalsaLia.CSSimpleCrypto
            rowv("POSUSER_PASS") = sc.Encrypt(txtPassword.Text)
        End If
    End Sub

    Private Sub POSUSER_NAMETextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles POSUSER_NAMETextBox.Validating
        If CheckSkipValidate() Then Exit Sub
        ' Only ValidateLength applies to the name; unlike the code, there is no separate empty
        ' check.
        e.Cancel = Not ValidateLength(POSUSER_NAMETextBox, True)
    End Sub

    Private Sub MST_POSUSERBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MST_POSUSERBindingSource.AddingNew
        ' A new row gets a key from GetKey, an empty code and name, group 0 and an encrypted empty
        ' string. That way RefreshUserGroup finds no DBNull in it. The row is added to the table
        ' directly and returned as NewObject.
        Dim NewRow As ZalnoTia.GALNODEXMasterDataset.MST_POSUSERRow = GALNODEXMasterDataset.MST_POSUSER.NewMST_POSUSERRow
        Dim sc As New JalsaLia.CSSimpleCrypto
        NewRow("POSUSERNO") = SystemManager.GetKey("POSUSERNO")
        NewRow("POSUSER_CODE") = ""
        NewRow("POSUSER_NAME") = ""
        NewRow("POSUSER_GRP") = 0
        NewRow("POSUSER_PASS") = sc.Encrypt("")
        e.NewObject = NewRow
        GALNODEXMasterDataset.MST_POSUSER.AddMST_POSUSERRow(NewRow)
        ' Count is one past the last index, so the binding source lands on the last row, the one
        ' just added.
        MST_POSUSERBindingSource.Position = MST_POSUSERBindingSource.Count
    End Sub

    Private Sub txtPassword_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPassword.Validating
        If CheckSkipValidate() Then Exit Sub
        ' An empty password sets an error but does not cancel, so focus may still leave. A length
        ' over 15, for example 16, sets an error and cancels.
        If String.IsNullOrEmpty(txtPassword.Text) Then
            SetFormError(txtPassword, "Password cannot be empty !")
            Exit Sub
        End If

        If txtPassword.Text.Length > 15 Then
            SetFormError(txtPassword, "Password length exceed limit [15] characters !")
            e.Cancel = True
        Else
            SetFormError(txtPassword, "")
        End If
    End Sub
End Class
