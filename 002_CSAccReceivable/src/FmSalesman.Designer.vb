<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmSalesman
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
        Dim SALES_CODELabel As System.Windows.Forms.Label
        Dim LAST_NAMELabel As System.Windows.Forms.Label
        Dim FIRST_NAMELabel As System.Windows.Forms.Label
        Dim JOBTITLELabel As System.Windows.Forms.Label
        Dim HANDPHONE1Label As System.Windows.Forms.Label
        Dim HANDPHONE2Label As System.Windows.Forms.Label
        Dim HOMEPHONELabel As System.Windows.Forms.Label
        Dim EMAILLabel As System.Windows.Forms.Label
        Me.components = New System.ComponentModel.Container
        Me.CSMasterDataset = New ZalnoTia.CSMasterDataset
        Me.MST_SALESMANBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SALES_CODETextBox = New System.Windows.Forms.TextBox
        Me.LAST_NAMETextBox = New System.Windows.Forms.TextBox
        Me.FIRST_NAMETextBox = New System.Windows.Forms.TextBox
        Me.JOBTITLETextBox = New System.Windows.Forms.TextBox
        Me.HANDPHONE1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.HANDPHONE2MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.HOMEPHONEMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.EMAILTextBox = New System.Windows.Forms.TextBox
        SALES_CODELabel = New System.Windows.Forms.Label
        LAST_NAMELabel = New System.Windows.Forms.Label
        FIRST_NAMELabel = New System.Windows.Forms.Label
        JOBTITLELabel = New System.Windows.Forms.Label
        HANDPHONE1Label = New System.Windows.Forms.Label
        HANDPHONE2Label = New System.Windows.Forms.Label
        HOMEPHONELabel = New System.Windows.Forms.Label
        EMAILLabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSMasterDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_SALESMANBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BrowsePage
        '
        Me.BrowsePage.Controls.Add(Me.BrowseGrid)
        Me.BrowsePage.Controls.SetChildIndex(Me.BrowseGrid, 0)
        Me.BrowsePage.Controls.SetChildIndex(Me.btnOKCancelPanel, 0)
        '
        'EditPage
        '
        Me.EditPage.Controls.Add(SALES_CODELabel)
        Me.EditPage.Controls.Add(Me.SALES_CODETextBox)
        Me.EditPage.Controls.Add(LAST_NAMELabel)
        Me.EditPage.Controls.Add(Me.LAST_NAMETextBox)
        Me.EditPage.Controls.Add(FIRST_NAMELabel)
        Me.EditPage.Controls.Add(Me.FIRST_NAMETextBox)
        Me.EditPage.Controls.Add(JOBTITLELabel)
        Me.EditPage.Controls.Add(Me.JOBTITLETextBox)
        Me.EditPage.Controls.Add(HANDPHONE1Label)
        Me.EditPage.Controls.Add(Me.HANDPHONE1MaskedTextBox)
        Me.EditPage.Controls.Add(HANDPHONE2Label)
        Me.EditPage.Controls.Add(Me.HANDPHONE2MaskedTextBox)
        Me.EditPage.Controls.Add(HOMEPHONELabel)
        Me.EditPage.Controls.Add(Me.HOMEPHONEMaskedTextBox)
        Me.EditPage.Controls.Add(EMAILLabel)
        Me.EditPage.Controls.Add(Me.EMAILTextBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'SALES_CODELabel
        '
        SALES_CODELabel.AutoSize = True
        SALES_CODELabel.Location = New System.Drawing.Point(59, 21)
        SALES_CODELabel.Name = "SALES_CODELabel"
        SALES_CODELabel.Size = New System.Drawing.Size(49, 13)
        SALES_CODELabel.TabIndex = 0
        SALES_CODELabel.Text = "Sales# : "
        '
        'LAST_NAMELabel
        '
        LAST_NAMELabel.AutoSize = True
        LAST_NAMELabel.Location = New System.Drawing.Point(41, 47)
        LAST_NAMELabel.Name = "LAST_NAMELabel"
        LAST_NAMELabel.Size = New System.Drawing.Size(67, 13)
        LAST_NAMELabel.TabIndex = 2
        LAST_NAMELabel.Text = "Last Name : "
        '
        'FIRST_NAMELabel
        '
        FIRST_NAMELabel.AutoSize = True
        FIRST_NAMELabel.Location = New System.Drawing.Point(42, 73)
        FIRST_NAMELabel.Name = "FIRST_NAMELabel"
        FIRST_NAMELabel.Size = New System.Drawing.Size(66, 13)
        FIRST_NAMELabel.TabIndex = 4
        FIRST_NAMELabel.Text = "First Name : "
        '
        'JOBTITLELabel
        '
        JOBTITLELabel.AutoSize = True
        JOBTITLELabel.Location = New System.Drawing.Point(52, 99)
        JOBTITLELabel.Name = "JOBTITLELabel"
        JOBTITLELabel.Size = New System.Drawing.Size(56, 13)
        JOBTITLELabel.TabIndex = 6
        JOBTITLELabel.Text = "Job Title : "
        '
        'HANDPHONE1Label
        '
        HANDPHONE1Label.AutoSize = True
        HANDPHONE1Label.Location = New System.Drawing.Point(23, 125)
        HANDPHONE1Label.Name = "HANDPHONE1Label"
        HANDPHONE1Label.Size = New System.Drawing.Size(85, 13)
        HANDPHONE1Label.TabIndex = 8
        HANDPHONE1Label.Text = "Hand Phone 1 : "
        '
        'HANDPHONE2Label
        '
        HANDPHONE2Label.AutoSize = True
        HANDPHONE2Label.Location = New System.Drawing.Point(23, 151)
        HANDPHONE2Label.Name = "HANDPHONE2Label"
        HANDPHONE2Label.Size = New System.Drawing.Size(85, 13)
        HANDPHONE2Label.TabIndex = 10
        HANDPHONE2Label.Text = "Hand Phone 2 : "
        '
        'HOMEPHONELabel
        '
        HOMEPHONELabel.AutoSize = True
        HOMEPHONELabel.Location = New System.Drawing.Point(30, 177)
        HOMEPHONELabel.Name = "HOMEPHONELabel"
        HOMEPHONELabel.Size = New System.Drawing.Size(78, 13)
        HOMEPHONELabel.TabIndex = 12
        HOMEPHONELabel.Text = "Home Phone : "
        '
        'EMAILLabel
        '
        EMAILLabel.AutoSize = True
        EMAILLabel.Location = New System.Drawing.Point(67, 203)
        EMAILLabel.Name = "EMAILLabel"
        EMAILLabel.Size = New System.Drawing.Size(41, 13)
        EMAILLabel.TabIndex = 14
        EMAILLabel.Text = "Email : "
        '
        'CSMasterDataset
        '
        Me.CSMasterDataset.DataSetName = "CSMasterDataset"
        Me.CSMasterDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_SALESMANBindingSource
        '
        Me.MST_SALESMANBindingSource.DataMember = "MST_SALESMAN"
        Me.MST_SALESMANBindingSource.DataSource = Me.CSMasterDataset
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.BrowseGrid.DataSource = Me.MST_SALESMANBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SALES_CODE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Salesman#"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LAST_NAME"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Last Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "FIRST_NAME"
        Me.DataGridViewTextBoxColumn3.HeaderText = "First Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "JOBTITLE"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Job Title"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'SALES_CODETextBox
        '
        Me.SALES_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_SALESMANBindingSource, "SALES_CODE", True))
        Me.SALES_CODETextBox.Location = New System.Drawing.Point(114, 18)
        Me.SALES_CODETextBox.Name = "SALES_CODETextBox"
        Me.SALES_CODETextBox.Size = New System.Drawing.Size(89, 20)
        Me.SALES_CODETextBox.TabIndex = 1
        '
        'LAST_NAMETextBox
        '
        Me.LAST_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_SALESMANBindingSource, "LAST_NAME", True))
        Me.LAST_NAMETextBox.Location = New System.Drawing.Point(114, 44)
        Me.LAST_NAMETextBox.Name = "LAST_NAMETextBox"
        Me.LAST_NAMETextBox.Size = New System.Drawing.Size(143, 20)
        Me.LAST_NAMETextBox.TabIndex = 3
        '
        'FIRST_NAMETextBox
        '
        Me.FIRST_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_SALESMANBindingSource, "FIRST_NAME", True))
        Me.FIRST_NAMETextBox.Location = New System.Drawing.Point(114, 70)
        Me.FIRST_NAMETextBox.Name = "FIRST_NAMETextBox"
        Me.FIRST_NAMETextBox.Size = New System.Drawing.Size(143, 20)
        Me.FIRST_NAMETextBox.TabIndex = 5
        '
        'JOBTITLETextBox
        '
        Me.JOBTITLETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_SALESMANBindingSource, "JOBTITLE", True))
        Me.JOBTITLETextBox.Location = New System.Drawing.Point(114, 96)
        Me.JOBTITLETextBox.Name = "JOBTITLETextBox"
        Me.JOBTITLETextBox.Size = New System.Drawing.Size(143, 20)
        Me.JOBTITLETextBox.TabIndex = 7
        '
        'HANDPHONE1MaskedTextBox
        '
        Me.HANDPHONE1MaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_SALESMANBindingSource, "HANDPHONE1", True))
        Me.HANDPHONE1MaskedTextBox.Location = New System.Drawing.Point(114, 122)
        Me.HANDPHONE1MaskedTextBox.Mask = "(999) 0000-0000"
        Me.HANDPHONE1MaskedTextBox.Name = "HANDPHONE1MaskedTextBox"
        Me.HANDPHONE1MaskedTextBox.Size = New System.Drawing.Size(143, 20)
        Me.HANDPHONE1MaskedTextBox.TabIndex = 9
        '
        'HANDPHONE2MaskedTextBox
        '
        Me.HANDPHONE2MaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_SALESMANBindingSource, "HANDPHONE2", True))
        Me.HANDPHONE2MaskedTextBox.Location = New System.Drawing.Point(114, 148)
        Me.HANDPHONE2MaskedTextBox.Mask = "(999) 0000-0000"
        Me.HANDPHONE2MaskedTextBox.Name = "HANDPHONE2MaskedTextBox"
        Me.HANDPHONE2MaskedTextBox.Size = New System.Drawing.Size(143, 20)
        Me.HANDPHONE2MaskedTextBox.TabIndex = 11
        '
        'HOMEPHONEMaskedTextBox
        '
        Me.HOMEPHONEMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_SALESMANBindingSource, "HOMEPHONE", True))
        Me.HOMEPHONEMaskedTextBox.Location = New System.Drawing.Point(114, 174)
        Me.HOMEPHONEMaskedTextBox.Mask = "(999) 0000-0000"
        Me.HOMEPHONEMaskedTextBox.Name = "HOMEPHONEMaskedTextBox"
        Me.HOMEPHONEMaskedTextBox.Size = New System.Drawing.Size(143, 20)
        Me.HOMEPHONEMaskedTextBox.TabIndex = 13
        '
        'EMAILTextBox
        '
        Me.EMAILTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_SALESMANBindingSource, "EMAIL", True))
        Me.EMAILTextBox.Location = New System.Drawing.Point(114, 200)
        Me.EMAILTextBox.Name = "EMAILTextBox"
        Me.EMAILTextBox.Size = New System.Drawing.Size(264, 20)
        Me.EMAILTextBox.TabIndex = 15
        '
        'FmSalesman
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "50200")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmSalesman"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Salesman"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSMasterDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_SALESMANBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MST_SALESMANBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSMasterDataset As ZalnoTia.CSMasterDataset
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SALES_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents LAST_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents FIRST_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents JOBTITLETextBox As System.Windows.Forms.TextBox
    Friend WithEvents HANDPHONE1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents HANDPHONE2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents HOMEPHONEMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents EMAILTextBox As System.Windows.Forms.TextBox

End Class
