<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmItmGrp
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
        Dim ITMGRP_CODELabel As System.Windows.Forms.Label
        Dim ITMGRP_NAMELabel As System.Windows.Forms.Label
        Me.BrowseGrid = New System.Windows.Forms.DataGridView
        Me.ITMGRPCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ITMGRPNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MST_ITMGRPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CSAccInvDataset = New ZalnoTia.CSAccInvDataset
        Me.ITMGRP_CODETextBox = New System.Windows.Forms.TextBox
        Me.ITMGRP_NAMETextBox = New System.Windows.Forms.TextBox
        ITMGRP_CODELabel = New System.Windows.Forms.Label
        ITMGRP_NAMELabel = New System.Windows.Forms.Label
        Me.BrowsePage.SuspendLayout()
        Me.EditPage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.TabControl.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ITMGRPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.EditPage.Controls.Add(ITMGRP_NAMELabel)
        Me.EditPage.Controls.Add(Me.ITMGRP_NAMETextBox)
        Me.EditPage.Controls.Add(ITMGRP_CODELabel)
        Me.EditPage.Controls.Add(Me.ITMGRP_CODETextBox)
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        '
        'ITMGRP_CODELabel
        '
        ITMGRP_CODELabel.AutoSize = True
        ITMGRP_CODELabel.Location = New System.Drawing.Point(36, 22)
        ITMGRP_CODELabel.Name = "ITMGRP_CODELabel"
        ITMGRP_CODELabel.Size = New System.Drawing.Size(54, 13)
        ITMGRP_CODELabel.TabIndex = 0
        ITMGRP_CODELabel.Text = "ItmGrp# : "
        '
        'ITMGRP_NAMELabel
        '
        ITMGRP_NAMELabel.AutoSize = True
        ITMGRP_NAMELabel.Location = New System.Drawing.Point(14, 51)
        ITMGRP_NAMELabel.Name = "ITMGRP_NAMELabel"
        ITMGRP_NAMELabel.Size = New System.Drawing.Size(76, 13)
        ITMGRP_NAMELabel.TabIndex = 2
        ITMGRP_NAMELabel.Text = "Group Name : "
        '
        'BrowseGrid
        '
        Me.BrowseGrid.AllowUserToAddRows = False
        Me.BrowseGrid.AllowUserToDeleteRows = False
        Me.BrowseGrid.AutoGenerateColumns = False
        Me.BrowseGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BrowseGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ITMGRPCODEDataGridViewTextBoxColumn, Me.ITMGRPNAMEDataGridViewTextBoxColumn})
        Me.BrowseGrid.DataSource = Me.MST_ITMGRPBindingSource
        Me.BrowseGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseGrid.Location = New System.Drawing.Point(3, 3)
        Me.BrowseGrid.Name = "BrowseGrid"
        Me.BrowseGrid.ReadOnly = True
        Me.BrowseGrid.Size = New System.Drawing.Size(578, 444)
        Me.BrowseGrid.TabIndex = 5
        '
        'ITMGRPCODEDataGridViewTextBoxColumn
        '
        Me.ITMGRPCODEDataGridViewTextBoxColumn.DataPropertyName = "ITMGRP_CODE"
        Me.ITMGRPCODEDataGridViewTextBoxColumn.HeaderText = "ItmGrp#"
        Me.ITMGRPCODEDataGridViewTextBoxColumn.Name = "ITMGRPCODEDataGridViewTextBoxColumn"
        Me.ITMGRPCODEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ITMGRPNAMEDataGridViewTextBoxColumn
        '
        Me.ITMGRPNAMEDataGridViewTextBoxColumn.DataPropertyName = "ITMGRP_NAME"
        Me.ITMGRPNAMEDataGridViewTextBoxColumn.HeaderText = "Group Name"
        Me.ITMGRPNAMEDataGridViewTextBoxColumn.Name = "ITMGRPNAMEDataGridViewTextBoxColumn"
        Me.ITMGRPNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ITMGRPNAMEDataGridViewTextBoxColumn.Width = 200
        '
        'MST_ITMGRPBindingSource
        '
        Me.MST_ITMGRPBindingSource.DataMember = "MST_ITMGRP"
        Me.MST_ITMGRPBindingSource.DataSource = Me.CSAccInvDataset
        '
        'CSAccInvDataset
        '
        Me.CSAccInvDataset.DataSetName = "CSAccInvDataset"
        Me.CSAccInvDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ITMGRP_CODETextBox
        '
        Me.ITMGRP_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITMGRPBindingSource, "ITMGRP_CODE", True))
        Me.ITMGRP_CODETextBox.Location = New System.Drawing.Point(93, 19)
        Me.ITMGRP_CODETextBox.Name = "ITMGRP_CODETextBox"
        Me.ITMGRP_CODETextBox.Size = New System.Drawing.Size(85, 20)
        Me.ITMGRP_CODETextBox.TabIndex = 1
        '
        'ITMGRP_NAMETextBox
        '
        Me.ITMGRP_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MST_ITMGRPBindingSource, "ITMGRP_NAME", True))
        Me.ITMGRP_NAMETextBox.Location = New System.Drawing.Point(93, 48)
        Me.ITMGRP_NAMETextBox.Name = "ITMGRP_NAMETextBox"
        Me.ITMGRP_NAMETextBox.Size = New System.Drawing.Size(265, 20)
        Me.ITMGRP_NAMETextBox.TabIndex = 3
        '
        'FmItmGrp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.HelpProvider1.SetHelpKeyword(Me, "80900")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmItmGrp"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Item Group"
        Me.BrowsePage.ResumeLayout(False)
        Me.EditPage.ResumeLayout(False)
        Me.EditPage.PerformLayout()
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ITMGRPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrowseGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ITMGRP_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents MST_ITMGRPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CSAccInvDataset As ZalnoTia.CSAccInvDataset
    Friend WithEvents ITMGRP_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents ITMGRPCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITMGRPNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
