<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StdDBTranForm
    Inherits ZalnoTia.StdDBForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.BrowsePage = New System.Windows.Forms.TabPage
        Me.btnOKCancelPanel = New System.Windows.Forms.Panel
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.EditPage = New System.Windows.Forms.TabPage
        Me.TabControl.SuspendLayout()
        Me.BrowsePage.SuspendLayout()
        Me.btnOKCancelPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.BrowsePage)
        Me.TabControl.Controls.Add(Me.EditPage)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 44)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(592, 479)
        Me.TabControl.TabIndex = 0
        '
        'BrowsePage
        '
        Me.BrowsePage.Controls.Add(Me.btnOKCancelPanel)
        Me.BrowsePage.Location = New System.Drawing.Point(4, 22)
        Me.BrowsePage.Name = "BrowsePage"
        Me.BrowsePage.Size = New System.Drawing.Size(584, 453)
        Me.BrowsePage.TabIndex = 0
        Me.BrowsePage.Text = "Browse"
        Me.BrowsePage.UseVisualStyleBackColor = True
        '
        'btnOKCancelPanel
        '
        Me.btnOKCancelPanel.Controls.Add(Me.btnOK)
        Me.btnOKCancelPanel.Controls.Add(Me.btnCancel)
        Me.btnOKCancelPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnOKCancelPanel.Location = New System.Drawing.Point(0, 418)
        Me.btnOKCancelPanel.Name = "btnOKCancelPanel"
        Me.btnOKCancelPanel.Size = New System.Drawing.Size(584, 35)
        Me.btnOKCancelPanel.TabIndex = 1
        Me.btnOKCancelPanel.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(431, 6)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(67, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(504, 6)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(67, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        '
        'EditPage
        '
        Me.EditPage.Location = New System.Drawing.Point(4, 22)
        Me.EditPage.Name = "EditPage"
        Me.EditPage.Size = New System.Drawing.Size(584, 453)
        Me.EditPage.TabIndex = 1
        Me.EditPage.Text = "Edit"
        Me.EditPage.UseVisualStyleBackColor = True
        '
        'StdDBTranForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.SetChildIndex(Me.TabControl, 0)
        Me.Name = "StdDBTranForm"
        Me.TabControl.ResumeLayout(False)
        Me.BrowsePage.ResumeLayout(False)
        Me.btnOKCancelPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Protected Friend WithEvents BrowsePage As System.Windows.Forms.TabPage
    Protected Friend WithEvents EditPage As System.Windows.Forms.TabPage
    Public WithEvents btnOKCancelPanel As System.Windows.Forms.Panel
    Protected Friend WithEvents btnOK As System.Windows.Forms.Button
    Protected Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
