<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmItemDlg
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
        Me.ITEMCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ITEMNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ITMGRP_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLOR_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SIZE_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BARCODE1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BARCODE2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BARCODE3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BARCODE4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BARCODE5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MST_ITEMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarvoZaItemDataset = New ZalnoTia.GarvoZaItemDataset
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.rbItemCode = New System.Windows.Forms.RadioButton
        Me.rbItemName = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.rbItemGroup = New System.Windows.Forms.RadioButton
        Me.rbBarcode = New System.Windows.Forms.RadioButton
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarvoZaItemDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(475, 337)
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(548, 337)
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ITEMCODEDataGridViewTextBoxColumn, Me.ITEMNAMEDataGridViewTextBoxColumn, Me.ITMGRP_NAME, Me.COLOR_NAME, Me.SIZE_NAME, Me.BARCODE1, Me.BARCODE2, Me.BARCODE3, Me.BARCODE4, Me.BARCODE5})
        Me.DataGridView1.DataSource = Me.MST_ITEMSBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 67)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 10
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(603, 259)
        Me.DataGridView1.TabIndex = 1
        '
        'ITEMCODEDataGridViewTextBoxColumn
        '
        Me.ITEMCODEDataGridViewTextBoxColumn.DataPropertyName = "ITEM_CODE"
        Me.ITEMCODEDataGridViewTextBoxColumn.HeaderText = "Item#"
        Me.ITEMCODEDataGridViewTextBoxColumn.Name = "ITEMCODEDataGridViewTextBoxColumn"
        Me.ITEMCODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ITEMCODEDataGridViewTextBoxColumn.Width = 80
        '
        'ITEMNAMEDataGridViewTextBoxColumn
        '
        Me.ITEMNAMEDataGridViewTextBoxColumn.DataPropertyName = "ITEM_NAME"
        Me.ITEMNAMEDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.ITEMNAMEDataGridViewTextBoxColumn.Name = "ITEMNAMEDataGridViewTextBoxColumn"
        Me.ITEMNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ITEMNAMEDataGridViewTextBoxColumn.Width = 120
        '
        'ITMGRP_NAME
        '
        Me.ITMGRP_NAME.DataPropertyName = "ITMGRP_NAME"
        Me.ITMGRP_NAME.HeaderText = "Group"
        Me.ITMGRP_NAME.Name = "ITMGRP_NAME"
        Me.ITMGRP_NAME.ReadOnly = True
        Me.ITMGRP_NAME.Width = 120
        '
        'COLOR_NAME
        '
        Me.COLOR_NAME.DataPropertyName = "COLOR_NAME"
        Me.COLOR_NAME.HeaderText = "Color"
        Me.COLOR_NAME.Name = "COLOR_NAME"
        Me.COLOR_NAME.ReadOnly = True
        Me.COLOR_NAME.Width = 80
        '
        'SIZE_NAME
        '
        Me.SIZE_NAME.DataPropertyName = "SIZE_NAME"
        Me.SIZE_NAME.HeaderText = "Size"
        Me.SIZE_NAME.Name = "SIZE_NAME"
        Me.SIZE_NAME.ReadOnly = True
        Me.SIZE_NAME.Width = 80
        '
        'BARCODE1
        '
        Me.BARCODE1.DataPropertyName = "BARCODE1"
        Me.BARCODE1.HeaderText = "Barcode 1"
        Me.BARCODE1.Name = "BARCODE1"
        Me.BARCODE1.ReadOnly = True
        '
        'BARCODE2
        '
        Me.BARCODE2.DataPropertyName = "BARCODE2"
        Me.BARCODE2.HeaderText = "Barcode 2"
        Me.BARCODE2.Name = "BARCODE2"
        Me.BARCODE2.ReadOnly = True
        '
        'BARCODE3
        '
        Me.BARCODE3.DataPropertyName = "BARCODE3"
        Me.BARCODE3.HeaderText = "Barcode 3"
        Me.BARCODE3.Name = "BARCODE3"
        Me.BARCODE3.ReadOnly = True
        '
        'BARCODE4
        '
        Me.BARCODE4.DataPropertyName = "BARCODE4"
        Me.BARCODE4.HeaderText = "Barcode 4"
        Me.BARCODE4.Name = "BARCODE4"
        Me.BARCODE4.ReadOnly = True
        '
        'BARCODE5
        '
        Me.BARCODE5.DataPropertyName = "BARCODE5"
        Me.BARCODE5.HeaderText = "Barcode 5"
        Me.BARCODE5.Name = "BARCODE5"
        Me.BARCODE5.ReadOnly = True
        '
        'MST_ITEMSBindingSource
        '
        Me.MST_ITEMSBindingSource.DataMember = "MST_ITEMS"
        Me.MST_ITEMSBindingSource.DataSource = Me.GarvoZaItemDataset
        '
        'GarvoZaItemDataset
        '
        Me.GarvoZaItemDataset.DataSetName = "GarvoZaItemDataset"
        Me.GarvoZaItemDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Item# : "
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(56, 28)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(559, 20)
        Me.TextBox1.TabIndex = 0
        '
        'rbItemCode
        '
        Me.rbItemCode.AutoSize = True
        Me.rbItemCode.Checked = True
        Me.rbItemCode.Location = New System.Drawing.Point(59, 5)
        Me.rbItemCode.Name = "rbItemCode"
        Me.rbItemCode.Size = New System.Drawing.Size(94, 17)
        Me.rbItemCode.TabIndex = 6
        Me.rbItemCode.TabStop = True
        Me.rbItemCode.Text = "[Ctrl+1] - Item#"
        Me.rbItemCode.UseVisualStyleBackColor = True
        '
        'rbItemName
        '
        Me.rbItemName.AutoSize = True
        Me.rbItemName.Location = New System.Drawing.Point(168, 5)
        Me.rbItemName.Name = "rbItemName"
        Me.rbItemName.Size = New System.Drawing.Size(120, 17)
        Me.rbItemName.TabIndex = 7
        Me.rbItemName.Text = "[Ctrl+2] - Description"
        Me.rbItemName.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.Label2.Location = New System.Drawing.Point(14, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(359, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Type the search word then <ctrl+spacebar> to start search"
        '
        'rbItemGroup
        '
        Me.rbItemGroup.AutoSize = True
        Me.rbItemGroup.Location = New System.Drawing.Point(294, 5)
        Me.rbItemGroup.Name = "rbItemGroup"
        Me.rbItemGroup.Size = New System.Drawing.Size(96, 17)
        Me.rbItemGroup.TabIndex = 9
        Me.rbItemGroup.Text = "[Ctrl+3] - Group"
        Me.rbItemGroup.UseVisualStyleBackColor = True
        '
        'rbBarcode
        '
        Me.rbBarcode.AutoSize = True
        Me.rbBarcode.Location = New System.Drawing.Point(396, 5)
        Me.rbBarcode.Name = "rbBarcode"
        Me.rbBarcode.Size = New System.Drawing.Size(107, 17)
        Me.rbBarcode.TabIndex = 10
        Me.rbBarcode.Text = "[Ctrl+4] - Barcode"
        Me.rbBarcode.UseVisualStyleBackColor = True
        '
        'FmItemDlg
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(622, 369)
        Me.Controls.Add(Me.rbBarcode)
        Me.Controls.Add(Me.rbItemGroup)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.rbItemCode)
        Me.Controls.Add(Me.rbItemName)
        Me.KeyPreview = True
        Me.Name = "FmItemDlg"
        Me.Text = "Search Item"
        Me.Controls.SetChildIndex(Me.rbItemName, 0)
        Me.Controls.SetChildIndex(Me.rbItemCode, 0)
        Me.Controls.SetChildIndex(Me.TextBox1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DataGridView1, 0)
        Me.Controls.SetChildIndex(Me.Cancel_Button, 0)
        Me.Controls.SetChildIndex(Me.OK_Button, 0)
        Me.Controls.SetChildIndex(Me.rbItemGroup, 0)
        Me.Controls.SetChildIndex(Me.rbBarcode, 0)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarvoZaItemDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GarvoZaItemDataset As ZalnoTia.GarvoZaItemDataset
    Friend WithEvents rbItemCode As System.Windows.Forms.RadioButton
    Friend WithEvents rbItemName As System.Windows.Forms.RadioButton
    Public WithEvents MST_ITEMSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rbItemGroup As System.Windows.Forms.RadioButton
    Friend WithEvents ITEMCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITEMNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITMGRP_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLOR_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SIZE_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BARCODE1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BARCODE2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BARCODE3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BARCODE4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BARCODE5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rbBarcode As System.Windows.Forms.RadioButton
End Class
