<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmOvrLogin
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
        Me.POSDBDataset = New SyroVo.POSDBDataset
        Me.UserPasswd = New System.Windows.Forms.TextBox
        Me.UserID = New System.Windows.Forms.TextBox
        Dim PASSWDLabel As System.Windows.Forms.Label
        Dim USERNOLabel As System.Windows.Forms.Label
        PASSWDLabel = New System.Windows.Forms.Label
        USERNOLabel = New System.Windows.Forms.Label
        CType(Me.POSDBDataset, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'PASSWDLabel
        '
        PASSWDLabel.AutoSize = True
        PASSWDLabel.Location = New System.Drawing.Point(11, 41)
        PASSWDLabel.Name = "PASSWDLabel"
        PASSWDLabel.Size = New System.Drawing.Size(62, 13)
        PASSWDLabel.TabIndex = 19
        PASSWDLabel.Text = "Password : "
        '
        'USERNOLabel
        '
        USERNOLabel.AutoSize = True
        USERNOLabel.Location = New System.Drawing.Point(21, 15)
        USERNOLabel.Name = "USERNOLabel"
        USERNOLabel.Size = New System.Drawing.Size(52, 13)
        USERNOLabel.TabIndex = 18
        USERNOLabel.Text = "User ID : "
        '
        'POSDBDataset
        '
        Me.POSDBDataset.DataSetName = "POSDBDataset"
        Me.POSDBDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'FmOvrLogin
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(304, 87)
        Me.Controls.Add(PASSWDLabel)
        Me.Controls.Add(Me.UserPasswd)
        Me.Controls.Add(USERNOLabel)
        Me.Controls.Add(Me.UserID)
        Me.Name = "FmOvrLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Override Login Dialog"
        Me.Controls.SetChildIndex(Me.Cancel_Button, 0)
        Me.Controls.SetChildIndex(Me.OK_Button, 0)
        Me.Controls.SetChildIndex(Me.UserID, 0)
        Me.Controls.SetChildIndex(USERNOLabel, 0)
        Me.Controls.SetChildIndex(Me.UserPasswd, 0)
        Me.Controls.SetChildIndex(PASSWDLabel, 0)
        CType(Me.POSDBDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UserPasswd As System.Windows.Forms.TextBox
    Friend WithEvents UserID As System.Windows.Forms.TextBox
    Public WithEvents POSDBDataset As SyroVo.POSDBDataset

End Class
