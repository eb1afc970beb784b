<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmFilterAccAccTypeYearDlg
    Inherits FmFilterAccTypeYearDlg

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
        Dim AccountLabel As System.Windows.Forms.Label
        Me.Account = New System.Windows.Forms.ComboBox
        AccountLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'AccountLabel
        '
        AccountLabel.AutoSize = True
        AccountLabel.Location = New System.Drawing.Point(46, 100)
        AccountLabel.Name = "AccountLabel"
        AccountLabel.Size = New System.Drawing.Size(58, 13)
        AccountLabel.Text = "Account : "
        '
        'Account
        '
        Me.Account.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Account.FormattingEnabled = True
        Me.Account.Location = New System.Drawing.Point(110, 97)
        Me.Account.Name = "Account"
        Me.Account.Size = New System.Drawing.Size(220, 21)
        Me.Account.TabIndex = 3
        '
        'FmFilterAccAccTypeYearDlg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(360, 170)
        Me.Controls.Add(AccountLabel)
        Me.Controls.Add(Me.Account)
        Me.Name = "FmFilterAccAccTypeYearDlg"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Account As System.Windows.Forms.ComboBox

End Class
