<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmPOSUser
    Inherits ZalnoTia.StdDBTranForm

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
        Dim POSUSER_CODELabel As System.Windows.Forms.Label
        Dim POSUSER_NAMELabel As System.Windows.Forms.Label
        Dim lbPassword As System.Windows.Forms.Label
        Me.GALNODEXMasterDataset = New ZalnoTia.GALNODEXMasterDataset
        Me.MST_POSUSERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.POSUSER_CODETextBox = New System.Windows.Forms.TextBox
        Me.POSUSER_NAMETextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.txtPassword = New System.Windows.Forms.TextBox
        POSUSER_CODELabel = New System.Windows.Forms.Label
        POSUSER_NAMELabel = New System.Windows.Forms.Label
        lbPassword = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GALNODEXMasterDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_POSUSERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BrowsePage
        '
        Me.BrowsePage.Controls.Add(Me.BrowseGrid)
        Me.BrowsePage.Controls.SetChildIndex(Me.btnOKCancelPanel, 0)
        Me.BrowsePage.Controls.SetChildIndex(Me.BrowseGrid, 0)
        '
        'EditPage
        '
        Me.EditPage.Controls.Add(lbPassword)
        Me.EditPage.Controls.Add(Me.txtPassword)
        Me.EditPage.Controls.Add(Me.GroupBox1)
        Me.EditPage.Controls.Add(POSUSER_CODELabel)
        Me.EditPage.Controls.Add(Me.POSUSER_CODETextBox)
        Me.EditPage.Controls.Add(POSUSER_NAMELabel)
        Me.EditPage.Controls.Add(Me.POSUSER_NAMETextBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'POSUSER_CODELabel
        '
        POSUSER_CODELabel.AutoSize = True
        POSUSER_CODELabel.Location = New System.Drawing.Point(42, 18)
        POSUSER_CODELabel.Name = "POSUSER_CODELabel"
        POSUSER_CODELabel.Size = New System.Drawing.Size(45, 13)
        POSUSER_CODELabel.TabIndex = 2
        POSUSER_CODELabel.Text = "User# : "
        '
        'POSUSER_NAMELabel
        '
        POSUSER_NAMELabel.AutoSize = True
        POSUSER_NAMELabel.Location = New System.Drawing.Point(18, 44)
        POSUSER_NAMELabel.Name = "POSUSER_NAMELabel"
        POSUSER_NAMELabel.Size = New System.Drawing.Size(69, 13)
        POSUSER_NAMELabel.TabIndex = 4
        POSUSER_NAMELabel.Text = "User Name : "
        '
        'lbPassword
        '
        lbPassword.AutoSize = True
        lbPassword.Location = New System.Drawing.Point(25, 70)
        lbPassword.Name = "lbPassword"
        lbPassword.Size = New System.Drawing.Size(62, 13)
        lbPassword.TabIndex = 12
        lbPassword.Text = "Password : "
        '
        'GALNODEXMasterDataset
        '
        Me.GALNODEXMasterDataset.DataSetName = "GALNODEXMasterDataset"
        Me.GALNODEXMasterDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_POSUSERBindingSource
        '
        Me.MST_POSUSERBindingSource.DataMember = "MST_POSUSER"
        Me.MST_POSUSERBindingSource.DataSource = Me.GALNODEXMasterDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.BrowseGrid.DataSource = Me.MST_POSUSERBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 415)
        Me.BrowseGrid.TabIndex = 4
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "POSUSER_CODE"
        Me.DataGridViewTextBoxColumn2.HeaderText = "POS User#"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "POSUSER_NAME"
        Me.DataGridViewTextBoxColumn3.HeaderText = "POS User Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "POSUSER_GRPNAME"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Group"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'POSUSER_CODETextBox
        '
        Me.POSUSER_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_POSUSERBindingSource, "POSUSER_CODE", True))
        Me.POSUSER_CODETextBox.Location = New System.Drawing.Point(93, 15)
        Me.POSUSER_CODETextBox.Name = "POSUSER_CODETextBox"
        Me.POSUSER_CODETextBox.Size = New System.Drawing.Size(153, 20)
        Me.POSUSER_CODETextBox.TabIndex = 0
        '
        'POSUSER_NAMETextBox
        '
        Me.POSUSER_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_POSUSERBindingSource, "POSUSER_NAME", True))
        Me.POSUSER_NAMETextBox.Location = New System.Drawing.Point(93, 41)
        Me.POSUSER_NAMETextBox.Name = "POSUSER_NAMETextBox"
        Me.POSUSER_NAMETextBox.Size = New System.Drawing.Size(347, 20)
        Me.POSUSER_NAMETextBox.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(93, 93)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(153, 101)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "User Group"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(14, 65)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "ADMIN"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(14, 42)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(95, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "SUPERVISOR"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(14, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(71, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "NORMAL"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(93, 67)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(153, 20)
        Me.txtPassword.TabIndex = 2
        '
        'FmPOSUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "91020")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmPOSUser"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "POS User"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GALNODEXMasterDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_POSUSERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MST_POSUSERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GALNODEXMasterDataset As ZalnoTia.GALNODEXMasterDataset
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents POSUSER_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents POSUSER_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
End Class
