<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmWarehouse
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
        Dim WHNOLabel As System.Windows.Forms.Label
        Dim WH_NAMELabel As System.Windows.Forms.Label
        Dim WH_PHONELabel As System.Windows.Forms.Label
        Dim WH_FAXLabel As System.Windows.Forms.Label
        Dim CONTACTLabel As System.Windows.Forms.Label
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.WHNODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WHNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CONTACT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MST_WAREHOUSEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CSAccInvDataset = New ZalnoTia.CSAccInvDataset
        Me.WHNOTextBox = New System.Windows.Forms.TextBox
        Me.WH_NAMETextBox = New System.Windows.Forms.TextBox
        Me.AddressGrp = New System.Windows.Forms.GroupBox
        Me.WH_ADDR4TextBox = New System.Windows.Forms.TextBox
        Me.WH_ADDR3TextBox = New System.Windows.Forms.TextBox
        Me.WH_ADDR2TextBox = New System.Windows.Forms.TextBox
        Me.WH_ADDR1TextBox = New System.Windows.Forms.TextBox
        Me.WH_PHONEMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.WH_FAXMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.CONTACTTextBox = New System.Windows.Forms.TextBox
        WHNOLabel = New System.Windows.Forms.Label
        WH_NAMELabel = New System.Windows.Forms.Label
        WH_PHONELabel = New System.Windows.Forms.Label
        WH_FAXLabel = New System.Windows.Forms.Label
        CONTACTLabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_WAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AddressGrp.SuspendLayout()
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
        Me.EditPage.Controls.Add(CONTACTLabel)
        Me.EditPage.Controls.Add(Me.CONTACTTextBox)
        Me.EditPage.Controls.Add(WH_FAXLabel)
        Me.EditPage.Controls.Add(Me.WH_FAXMaskedTextBox)
        Me.EditPage.Controls.Add(WH_PHONELabel)
        Me.EditPage.Controls.Add(Me.WH_PHONEMaskedTextBox)
        Me.EditPage.Controls.Add(Me.AddressGrp)
        Me.EditPage.Controls.Add(WH_NAMELabel)
        Me.EditPage.Controls.Add(Me.WH_NAMETextBox)
        Me.EditPage.Controls.Add(WHNOLabel)
        Me.EditPage.Controls.Add(Me.WHNOTextBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'WHNOLabel
        '
        WHNOLabel.AutoSize = True
        WHNOLabel.Location = New System.Drawing.Point(45, 18)
        WHNOLabel.Name = "WHNOLabel"
        WHNOLabel.Size = New System.Drawing.Size(49, 13)
        WHNOLabel.TabIndex = 0
        WHNOLabel.Text = "Serial# : "
        '
        'WH_NAMELabel
        '
        WH_NAMELabel.AutoSize = True
        WH_NAMELabel.Location = New System.Drawing.Point(23, 45)
        WH_NAMELabel.Name = "WH_NAMELabel"
        WH_NAMELabel.Size = New System.Drawing.Size(71, 13)
        WH_NAMELabel.TabIndex = 2
        WH_NAMELabel.Text = "Warehouse : "
        '
        'WH_PHONELabel
        '
        WH_PHONELabel.AutoSize = True
        WH_PHONELabel.Location = New System.Drawing.Point(47, 204)
        WH_PHONELabel.Name = "WH_PHONELabel"
        WH_PHONELabel.Size = New System.Drawing.Size(47, 13)
        WH_PHONELabel.TabIndex = 5
        WH_PHONELabel.Text = "Phone : "
        '
        'WH_FAXLabel
        '
        WH_FAXLabel.AutoSize = True
        WH_FAXLabel.Location = New System.Drawing.Point(267, 204)
        WH_FAXLabel.Name = "WH_FAXLabel"
        WH_FAXLabel.Size = New System.Drawing.Size(33, 13)
        WH_FAXLabel.TabIndex = 7
        WH_FAXLabel.Text = "Fax : "
        '
        'CONTACTLabel
        '
        CONTACTLabel.AutoSize = True
        CONTACTLabel.Location = New System.Drawing.Point(41, 233)
        CONTACTLabel.Name = "CONTACTLabel"
        CONTACTLabel.Size = New System.Drawing.Size(53, 13)
        CONTACTLabel.TabIndex = 9
        CONTACTLabel.Text = "Contact : "
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.WHNODataGridViewTextBoxColumn, Me.WHNAMEDataGridViewTextBoxColumn, Me.CONTACT})
        Me.BrowseGrid.DataSource = Me.MST_WAREHOUSEBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 0
        '
        'WHNODataGridViewTextBoxColumn
        '
        Me.WHNODataGridViewTextBoxColumn.DataPropertyName = "WHNO"
        Me.WHNODataGridViewTextBoxColumn.HeaderText = "Serial#"
        Me.WHNODataGridViewTextBoxColumn.Name = "WHNODataGridViewTextBoxColumn"
        Me.WHNODataGridViewTextBoxColumn.ReadOnly = True
        '
        'WHNAMEDataGridViewTextBoxColumn
        '
        Me.WHNAMEDataGridViewTextBoxColumn.DataPropertyName = "WH_NAME"
        Me.WHNAMEDataGridViewTextBoxColumn.HeaderText = "Warehouse"
        Me.WHNAMEDataGridViewTextBoxColumn.Name = "WHNAMEDataGridViewTextBoxColumn"
        Me.WHNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.WHNAMEDataGridViewTextBoxColumn.Width = 200
        '
        'CONTACT
        '
        Me.CONTACT.DataPropertyName = "CONTACT"
        Me.CONTACT.HeaderText = "Contact"
        Me.CONTACT.Name = "CONTACT"
        Me.CONTACT.ReadOnly = True
        Me.CONTACT.Width = 200
        '
        'MST_WAREHOUSEBindingSource
        '
        Me.MST_WAREHOUSEBindingSource.DataMember = "MST_WAREHOUSE"
        Me.MST_WAREHOUSEBindingSource.DataSource = Me.CSAccInvDataset
        '
        'CSAccInvDataset
        '
        Me.CSAccInvDataset.DataSetName = "CSAccInvDataset"
        Me.CSAccInvDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WHNOTextBox
        '
        Me.WHNOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_WAREHOUSEBindingSource, "WHNO", True))
        Me.WHNOTextBox.Enabled = False
        Me.WHNOTextBox.Location = New System.Drawing.Point(97, 14)
        Me.WHNOTextBox.Name = "WHNOTextBox"
        Me.WHNOTextBox.Size = New System.Drawing.Size(115, 20)
        Me.WHNOTextBox.TabIndex = 1
        '
        'WH_NAMETextBox
        '
        Me.WH_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_WAREHOUSEBindingSource, "WH_NAME", True))
        Me.WH_NAMETextBox.Location = New System.Drawing.Point(97, 41)
        Me.WH_NAMETextBox.Name = "WH_NAMETextBox"
        Me.WH_NAMETextBox.Size = New System.Drawing.Size(362, 20)
        Me.WH_NAMETextBox.TabIndex = 3
        '
        'AddressGrp
        '
        Me.AddressGrp.Controls.Add(Me.WH_ADDR4TextBox)
        Me.AddressGrp.Controls.Add(Me.WH_ADDR3TextBox)
        Me.AddressGrp.Controls.Add(Me.WH_ADDR2TextBox)
        Me.AddressGrp.Controls.Add(Me.WH_ADDR1TextBox)
        Me.AddressGrp.Location = New System.Drawing.Point(26, 73)
        Me.AddressGrp.Name = "AddressGrp"
        Me.AddressGrp.Size = New System.Drawing.Size(433, 115)
        Me.AddressGrp.TabIndex = 4
        Me.AddressGrp.TabStop = False
        Me.AddressGrp.Text = "Address"
        '
        'WH_ADDR4TextBox
        '
        Me.WH_ADDR4TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WH_ADDR4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_WAREHOUSEBindingSource, "WH_ADDR4", True))
        Me.WH_ADDR4TextBox.Location = New System.Drawing.Point(12, 82)
        Me.WH_ADDR4TextBox.Name = "WH_ADDR4TextBox"
        Me.WH_ADDR4TextBox.Size = New System.Drawing.Size(413, 20)
        Me.WH_ADDR4TextBox.TabIndex = 7
        '
        'WH_ADDR3TextBox
        '
        Me.WH_ADDR3TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WH_ADDR3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_WAREHOUSEBindingSource, "WH_ADDR3", True))
        Me.WH_ADDR3TextBox.Location = New System.Drawing.Point(12, 62)
        Me.WH_ADDR3TextBox.Name = "WH_ADDR3TextBox"
        Me.WH_ADDR3TextBox.Size = New System.Drawing.Size(413, 20)
        Me.WH_ADDR3TextBox.TabIndex = 5
        '
        'WH_ADDR2TextBox
        '
        Me.WH_ADDR2TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WH_ADDR2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_WAREHOUSEBindingSource, "WH_ADDR2", True))
        Me.WH_ADDR2TextBox.Location = New System.Drawing.Point(12, 41)
        Me.WH_ADDR2TextBox.Name = "WH_ADDR2TextBox"
        Me.WH_ADDR2TextBox.Size = New System.Drawing.Size(413, 20)
        Me.WH_ADDR2TextBox.TabIndex = 3
        '
        'WH_ADDR1TextBox
        '
        Me.WH_ADDR1TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WH_ADDR1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_WAREHOUSEBindingSource, "WH_ADDR1", True))
        Me.WH_ADDR1TextBox.Location = New System.Drawing.Point(12, 19)
        Me.WH_ADDR1TextBox.Name = "WH_ADDR1TextBox"
        Me.WH_ADDR1TextBox.Size = New System.Drawing.Size(413, 20)
        Me.WH_ADDR1TextBox.TabIndex = 1
        '
        'WH_PHONEMaskedTextBox
        '
        Me.WH_PHONEMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_WAREHOUSEBindingSource, "WH_PHONE", True))
        Me.WH_PHONEMaskedTextBox.Location = New System.Drawing.Point(97, 200)
        Me.WH_PHONEMaskedTextBox.Mask = "(999) 0000-0000"
        Me.WH_PHONEMaskedTextBox.Name = "WH_PHONEMaskedTextBox"
        Me.WH_PHONEMaskedTextBox.Size = New System.Drawing.Size(155, 20)
        Me.WH_PHONEMaskedTextBox.TabIndex = 6
        '
        'WH_FAXMaskedTextBox
        '
        Me.WH_FAXMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_WAREHOUSEBindingSource, "WH_FAX", True))
        Me.WH_FAXMaskedTextBox.Location = New System.Drawing.Point(303, 200)
        Me.WH_FAXMaskedTextBox.Mask = "(999) 0000-0000"
        Me.WH_FAXMaskedTextBox.Name = "WH_FAXMaskedTextBox"
        Me.WH_FAXMaskedTextBox.Size = New System.Drawing.Size(155, 20)
        Me.WH_FAXMaskedTextBox.TabIndex = 8
        '
        'CONTACTTextBox
        '
        Me.CONTACTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_WAREHOUSEBindingSource, "CONTACT", True))
        Me.CONTACTTextBox.Location = New System.Drawing.Point(97, 229)
        Me.CONTACTTextBox.Name = "CONTACTTextBox"
        Me.CONTACTTextBox.Size = New System.Drawing.Size(362, 20)
        Me.CONTACTTextBox.TabIndex = 10
        '
        'FmWarehouse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "80200")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmWarehouse"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Warehouse"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_WAREHOUSEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AddressGrp.ResumeLayout(False)
        Me.AddressGrp.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents WH_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents WHNOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CONTACTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WH_FAXMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents WH_PHONEMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents AddressGrp As System.Windows.Forms.GroupBox
    Friend WithEvents WH_ADDR4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents WH_ADDR3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents WH_ADDR2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents WH_ADDR1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents WHNODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WHNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONTACT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MST_WAREHOUSEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSAccInvDataset As ZalnoTia.CSAccInvDataset
End Class
