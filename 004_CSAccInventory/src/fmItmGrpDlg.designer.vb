<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmItmGrpDlg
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ITMGRPCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ITMGRPNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MST_ITMGRPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarvoZaItemDataset = New ZalnoTia.GarvoZaItemDataset
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.rbItmGrpCode = New System.Windows.Forms.RadioButton
        Me.rbItmGrpName = New System.Windows.Forms.RadioButton
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ITMGRPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarvoZaItemDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(251, 337)
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(324, 337)
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ITMGRPCODEDataGridViewTextBoxColumn, Me.ITMGRPNAMEDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.MST_ITMGRPBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(10, 65)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 10
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(379, 265)
        Me.DataGridView1.TabIndex = 9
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
        Me.ITMGRPNAMEDataGridViewTextBoxColumn.Width = 250
        '
        'MST_ITMGRPBindingSource
        '
        Me.MST_ITMGRPBindingSource.DataMember = "MST_ITMGRP"
        Me.MST_ITMGRPBindingSource.DataSource = Me.GarvoZaItemDataset
        '
        'GarvoZaItemDataset
        '
        Me.GarvoZaItemDataset.DataSetName = "GarvoZaItemDataset"
        Me.GarvoZaItemDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "ItmGrp# : "
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(63, 32)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(306, 20)
        Me.TextBox1.TabIndex = 8
        '
        'rbItmGrpCode
        '
        Me.rbItmGrpCode.AutoSize = True
        Me.rbItmGrpCode.Checked = True
        Me.rbItmGrpCode.Location = New System.Drawing.Point(57, 9)
        Me.rbItmGrpCode.Name = "rbItmGrpCode"
        Me.rbItmGrpCode.Size = New System.Drawing.Size(105, 17)
        Me.rbItmGrpCode.TabIndex = 11
        Me.rbItmGrpCode.TabStop = True
        Me.rbItmGrpCode.Text = "[Ctrl+1] - ItmGrp#"
        Me.rbItmGrpCode.UseVisualStyleBackColor = True
        '
        'rbItmGrpName
        '
        Me.rbItmGrpName.AutoSize = True
        Me.rbItmGrpName.Location = New System.Drawing.Point(183, 9)
        Me.rbItmGrpName.Name = "rbItmGrpName"
        Me.rbItmGrpName.Size = New System.Drawing.Size(127, 17)
        Me.rbItmGrpName.TabIndex = 12
        Me.rbItmGrpName.Text = "[Ctrl+2] - Group Name"
        Me.rbItmGrpName.UseVisualStyleBackColor = True
        '
        'fmItmGrpDlg
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(398, 369)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.rbItmGrpCode)
        Me.Controls.Add(Me.rbItmGrpName)
        Me.Name = "fmItmGrpDlg"
        Me.Text = "Item Group"
        Me.Controls.SetChildIndex(Me.Cancel_Button, 0)
        Me.Controls.SetChildIndex(Me.OK_Button, 0)
        Me.Controls.SetChildIndex(Me.rbItmGrpName, 0)
        Me.Controls.SetChildIndex(Me.rbItmGrpCode, 0)
        Me.Controls.SetChildIndex(Me.TextBox1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DataGridView1, 0)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ITMGRPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarvoZaItemDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents rbItmGrpCode As System.Windows.Forms.RadioButton
    Friend WithEvents rbItmGrpName As System.Windows.Forms.RadioButton
    Friend WithEvents MST_ITMGRPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GarvoZaItemDataset As ZalnoTia.GarvoZaItemDataset
    Friend WithEvents ITMGRPCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITMGRPNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
