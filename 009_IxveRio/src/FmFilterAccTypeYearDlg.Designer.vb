<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmFilterAccTypeYearDlg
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
        Dim AccTypeLabel As System.Windows.Forms.Label
        Dim FrYearLabel As System.Windows.Forms.Label
        Dim ToYearLabel As System.Windows.Forms.Label
        Me.AccType = New System.Windows.Forms.ComboBox
        Me.FrYear = New System.Windows.Forms.NumericUpDown
        Me.ToYear = New System.Windows.Forms.NumericUpDown
        AccTypeLabel = New System.Windows.Forms.Label
        FrYearLabel = New System.Windows.Forms.Label
        ToYearLabel = New System.Windows.Forms.Label
        CType(Me.FrYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AccTypeLabel
        '
        AccTypeLabel.AutoSize = True
        AccTypeLabel.Location = New System.Drawing.Point(21, 21)
        AccTypeLabel.Name = "AccTypeLabel"
        AccTypeLabel.Size = New System.Drawing.Size(83, 13)
        AccTypeLabel.Text = "Account Type : "
        '
        'AccType
        '
        Me.AccType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccType.FormattingEnabled = True
        Me.AccType.Location = New System.Drawing.Point(110, 18)
        Me.AccType.Name = "AccType"
        Me.AccType.Size = New System.Drawing.Size(220, 21)
        Me.AccType.TabIndex = 0
        '
        'FrYearLabel
        '
        FrYearLabel.AutoSize = True
        FrYearLabel.Location = New System.Drawing.Point(38, 48)
        FrYearLabel.Name = "FrYearLabel"
        FrYearLabel.Size = New System.Drawing.Size(66, 13)
        FrYearLabel.Text = "From Year : "
        '
        'FrYear
        '
        Me.FrYear.Location = New System.Drawing.Point(110, 45)
        Me.FrYear.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.FrYear.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.FrYear.Name = "FrYear"
        Me.FrYear.Size = New System.Drawing.Size(71, 20)
        Me.FrYear.TabIndex = 1
        Me.FrYear.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'ToYearLabel
        '
        ToYearLabel.AutoSize = True
        ToYearLabel.Location = New System.Drawing.Point(48, 74)
        ToYearLabel.Name = "ToYearLabel"
        ToYearLabel.Size = New System.Drawing.Size(56, 13)
        ToYearLabel.Text = "To Year : "
        '
        'ToYear
        '
        Me.ToYear.Location = New System.Drawing.Point(110, 71)
        Me.ToYear.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.ToYear.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.ToYear.Name = "ToYear"
        Me.ToYear.Size = New System.Drawing.Size(71, 20)
        Me.ToYear.TabIndex = 2
        Me.ToYear.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'FmFilterAccTypeYearDlg
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(360, 170)
        Me.Controls.Add(AccTypeLabel)
        Me.Controls.Add(Me.AccType)
        Me.Controls.Add(FrYearLabel)
        Me.Controls.Add(Me.FrYear)
        Me.Controls.Add(ToYearLabel)
        Me.Controls.Add(Me.ToYear)
        Me.Name = "FmFilterAccTypeYearDlg"
        Me.Text = "Filter"
        CType(Me.FrYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AccType As System.Windows.Forms.ComboBox
    Friend WithEvents FrYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToYear As System.Windows.Forms.NumericUpDown

End Class
