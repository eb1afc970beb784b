<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmMain
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip With {.Name = "MenuStrip1"}
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.IsMdiContainer = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.WindowState = FormWindowState.Maximized
        Me.Name = "FmMain"
        Me.Text = "Back Office"
    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
End Class
