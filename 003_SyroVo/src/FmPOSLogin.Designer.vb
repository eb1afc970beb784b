<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmPOSLogin
    Inherits ZalnoTia.CSStdDlg

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label4 As System.Windows.Forms.Label
        Dim UserLabel As System.Windows.Forms.Label
        Dim PasswdLabel As System.Windows.Forms.Label
        Dim UserNoLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.cmbWarehouse = New System.Windows.Forms.ComboBox
        Me.MST_WAREHOUSEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDBDataset = New SyroVo.POSDBDataset
        Me.CompsDBs = New ZalnoTia.CompsDBs
        Me.BusinessDate = New System.Windows.Forms.DateTimePicker
        Me.UserPasswd = New System.Windows.Forms.TextBox
        Me.UserID = New System.Windows.Forms.TextBox
        Me.EditButton = New System.Windows.Forms.Button
        Me.EndDate = New System.Windows.Forms.DateTimePicker
        Me.StartDate = New System.Windows.Forms.DateTimePicker
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Label4 = New System.Windows.Forms.Label
        UserLabel = New System.Windows.Forms.Label
        PasswdLabel = New System.Windows.Forms.Label
        UserNoLabel = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.MST_WAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDBDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompsDBs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Location = New System.Drawing.Point(225, 14)
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Button.Location = New System.Drawing.Point(225, 41)
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(28, 142)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(44, 13)
        Label4.TabIndex = 21
        Label4.Text = "Outlet : "
        '
        'UserLabel
        '
        UserLabel.AutoSize = True
        UserLabel.Location = New System.Drawing.Point(34, 67)
        UserLabel.Name = "Label1"
        UserLabel.Size = New System.Drawing.Size(39, 13)
        UserLabel.TabIndex = 20
        UserLabel.Text = "Date : "
        '
        'PasswdLabel
        '
        PasswdLabel.AutoSize = True
        PasswdLabel.Location = New System.Drawing.Point(11, 41)
        PasswdLabel.Name = "PASSWDLabel"
        PasswdLabel.Size = New System.Drawing.Size(62, 13)
        PasswdLabel.TabIndex = 19
        PasswdLabel.Text = "Password : "
        '
        'UserNoLabel
        '
        UserNoLabel.AutoSize = True
        UserNoLabel.Location = New System.Drawing.Point(21, 15)
        UserNoLabel.Name = "USERNOLabel"
        UserNoLabel.Size = New System.Drawing.Size(52, 13)
        UserNoLabel.TabIndex = 18
        UserNoLabel.Text = "User ID : "
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(12, 116)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(61, 13)
        Label3.TabIndex = 27
        Label3.Text = "End Date : "
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(9, 92)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(64, 13)
        Label2.TabIndex = 26
        Label2.Text = "Start Date : "
        '
        'cmbWarehouse
        '
        Me.cmbWarehouse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbWarehouse.DataSource = Me.MST_WAREHOUSEBindingSource
        Me.cmbWarehouse.DisplayMember = "WH_NAME"
        Me.cmbWarehouse.Enabled = False
        Me.cmbWarehouse.FormattingEnabled = True
        Me.cmbWarehouse.Location = New System.Drawing.Point(76, 138)
        Me.cmbWarehouse.Name = "cmbWarehouse"
        Me.cmbWarehouse.Size = New System.Drawing.Size(140, 21)
        Me.cmbWarehouse.TabIndex = 22
        Me.cmbWarehouse.ValueMember = "WHNO"
        '
        'MST_WAREHOUSEBindingSource
        '
        Me.MST_WAREHOUSEBindingSource.DataMember = "MST_WAREHOUSE"
        Me.MST_WAREHOUSEBindingSource.DataSource = Me.POSDBDataset
        '
        'POSDBDataset
        '
        Me.POSDBDataset.DataSetName = "POSDBDataset"
        Me.POSDBDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompsDBs
        '
        Me.CompsDBs.DataSetName = "CompsDBs"
        Me.CompsDBs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BusinessDate
        '
        Me.BusinessDate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BusinessDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.BusinessDate.Location = New System.Drawing.Point(76, 62)
        Me.BusinessDate.Name = "BusinessDate"
        Me.BusinessDate.Size = New System.Drawing.Size(140, 20)
        Me.BusinessDate.TabIndex = 17
        '
        'UserPasswd
        '
        Me.UserPasswd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UserPasswd.Location = New System.Drawing.Point(76, 37)
        Me.UserPasswd.Name = "UserPasswd"
        Me.UserPasswd.Size = New System.Drawing.Size(140, 20)
        Me.UserPasswd.TabIndex = 16
        Me.UserPasswd.UseSystemPasswordChar = True
        '
        'UserID
        '
        Me.UserID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UserID.Location = New System.Drawing.Point(76, 12)
        Me.UserID.Name = "UserID"
        Me.UserID.Size = New System.Drawing.Size(140, 20)
        Me.UserID.TabIndex = 15
        '
        'EditButton
        '
        Me.EditButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EditButton.Location = New System.Drawing.Point(218, 138)
        Me.EditButton.Name = "a"
        Me.EditButton.Size = New System.Drawing.Size(18, 21)
        Me.EditButton.TabIndex = 23
        Me.EditButton.Text = "E"
        Me.EditButton.UseVisualStyleBackColor = True
        '
        'EndDate
        '
        Me.EndDate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDate.Location = New System.Drawing.Point(76, 113)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(140, 20)
        Me.EndDate.TabIndex = 25
        '
        'StartDate
        '
        Me.StartDate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDate.Location = New System.Drawing.Point(76, 88)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(140, 20)
        Me.StartDate.TabIndex = 24
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'FmPOSLogin
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(304, 176)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.EndDate)
        Me.Controls.Add(Me.StartDate)
        Me.Controls.Add(Me.EditButton)
        Me.Controls.Add(Me.cmbWarehouse)
        Me.Controls.Add(Label4)
        Me.Controls.Add(UserLabel)
        Me.Controls.Add(Me.BusinessDate)
        Me.Controls.Add(PasswdLabel)
        Me.Controls.Add(Me.UserPasswd)
        Me.Controls.Add(UserNoLabel)
        Me.Controls.Add(Me.UserID)
        Me.HelpProvider1.SetHelpKeyword(Me, "92010")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.KeyPreview = True
        Me.Name = "FmPOSLogin"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "POS Login Dialog"
        Me.Controls.SetChildIndex(Me.Cancel_Button, 0)
        Me.Controls.SetChildIndex(Me.OK_Button, 0)
        Me.Controls.SetChildIndex(Me.UserID, 0)
        Me.Controls.SetChildIndex(UserNoLabel, 0)
        Me.Controls.SetChildIndex(Me.UserPasswd, 0)
        Me.Controls.SetChildIndex(PasswdLabel, 0)
        Me.Controls.SetChildIndex(Me.BusinessDate, 0)
        Me.Controls.SetChildIndex(UserLabel, 0)
        Me.Controls.SetChildIndex(Label4, 0)
        Me.Controls.SetChildIndex(Me.cmbWarehouse, 0)
        Me.Controls.SetChildIndex(Me.EditButton, 0)
        Me.Controls.SetChildIndex(Me.StartDate, 0)
        Me.Controls.SetChildIndex(Me.EndDate, 0)
        Me.Controls.SetChildIndex(Label2, 0)
        Me.Controls.SetChildIndex(Label3, 0)
        CType(Me.MST_WAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDBDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompsDBs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbWarehouse As System.Windows.Forms.ComboBox
    Friend WithEvents BusinessDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents UserPasswd As System.Windows.Forms.TextBox
    Friend WithEvents UserID As System.Windows.Forms.TextBox
    Friend WithEvents CompsDBs As ZalnoTia.CompsDBs
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents MST_WAREHOUSEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents StartDate As System.Windows.Forms.DateTimePicker
    Public WithEvents POSDBDataset As SyroVo.POSDBDataset
    Public WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
