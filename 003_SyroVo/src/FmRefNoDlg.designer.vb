<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmRefNoDlg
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
        Me.POSDBDataset = New SyroVo.POSDBDataset
        Me.TRN_POSPAYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.REFNOTextBox = New System.Windows.Forms.TextBox
        Dim REFNOLabel As System.Windows.Forms.Label
        REFNOLabel = New System.Windows.Forms.Label
        CType(Me.POSDBDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_POSPAYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(251, 68)
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(324, 68)
        '
        'POSDBDataset
        '
        Me.POSDBDataset.DataSetName = "POSDBDataset"
        Me.POSDBDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TRN_POSPAYBindingSource
        '
        Me.TRN_POSPAYBindingSource.DataMember = "TRN_POSPAY"
        Me.TRN_POSPAYBindingSource.DataSource = Me.POSDBDataset
        '
        'REFNOLabel
        '
        REFNOLabel.AutoSize = True
        REFNOLabel.Location = New System.Drawing.Point(6, 15)
        REFNOLabel.Name = "REFNOLabel"
        REFNOLabel.Size = New System.Drawing.Size(163, 13)
        REFNOLabel.TabIndex = 4
        REFNOLabel.Text = "Reference No / Credit Card No : "
        '
        'REFNOTextBox
        '
        Me.REFNOTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.REFNOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRN_POSPAYBindingSource, "REFNO", True))
        Me.REFNOTextBox.Location = New System.Drawing.Point(9, 31)
        Me.REFNOTextBox.Name = "REFNOTextBox"
        Me.REFNOTextBox.Size = New System.Drawing.Size(382, 20)
        Me.REFNOTextBox.TabIndex = 5
        '
        'FmRefNoDlg
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(398, 100)
        Me.Controls.Add(REFNOLabel)
        Me.Controls.Add(Me.REFNOTextBox)
        Me.Name = "FmRefNoDlg"
        Me.Text = "Reference No"
        Me.Controls.SetChildIndex(Me.Cancel_Button, 0)
        Me.Controls.SetChildIndex(Me.OK_Button, 0)
        Me.Controls.SetChildIndex(Me.REFNOTextBox, 0)
        Me.Controls.SetChildIndex(REFNOLabel, 0)
        CType(Me.POSDBDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_POSPAYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TRN_POSPAYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents REFNOTextBox As System.Windows.Forms.TextBox
    Public WithEvents POSDBDataset As SyroVo.POSDBDataset
End Class
