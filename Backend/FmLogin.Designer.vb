<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmLogin
    Inherits ZalnoTia.CSStdDlg

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.cmbCompany = New System.Windows.Forms.ComboBox With {.Name = "cmbCompany", .DropDownStyle = ComboBoxStyle.DropDownList}
        Me.UserID = New System.Windows.Forms.TextBox With {.Name = "UserID"}
        Me.UserPasswd = New System.Windows.Forms.TextBox With {.Name = "UserPasswd", .PasswordChar = "*"c}
        Me.BusinessDate = New System.Windows.Forms.DateTimePicker With {.Name = "BusinessDate", .Format = DateTimePickerFormat.Short}
        Me.StartDate = New System.Windows.Forms.DateTimePicker With {.Name = "StartDate", .Format = DateTimePickerFormat.Short}
        Me.EndDate = New System.Windows.Forms.DateTimePicker With {.Name = "EndDate", .Format = DateTimePickerFormat.Short}
        Dim Captions As String() = {"Company", "User ID", "Password", "Business date", "View from", "View to"}
        Dim Inputs As Control() = {Me.cmbCompany, Me.UserID, Me.UserPasswd, Me.BusinessDate, Me.StartDate, Me.EndDate}
        For i As Integer = 0 To Inputs.Length - 1
            Me.Controls.Add(New System.Windows.Forms.Label With {.Text = Captions(i), .Location = New System.Drawing.Point(12, 15 + 28 * i), .AutoSize = True})
            Inputs(i).Location = New System.Drawing.Point(110, 12 + 28 * i)
            Inputs(i).Size = New System.Drawing.Size(200, 20)
            Inputs(i).TabIndex = i
            Me.Controls.Add(Inputs(i))
        Next
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(330, 215)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Name = "FmLogin"
        Me.Text = "Back Office Login"
    End Sub
    Friend WithEvents cmbCompany As System.Windows.Forms.ComboBox
    Friend WithEvents UserID As System.Windows.Forms.TextBox
    Friend WithEvents UserPasswd As System.Windows.Forms.TextBox
    Friend WithEvents BusinessDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents StartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents EndDate As System.Windows.Forms.DateTimePicker
End Class
