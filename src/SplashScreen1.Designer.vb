<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As Label

    Private Sub InitializeComponent()
        Me.Label1 = New Label()
        Me.Label1.Dock = DockStyle.Fill
        Me.Label1.Font = New Font("Microsoft Sans Serif", 36.0!)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "FTP-X"
        Me.Label1.TextAlign = ContentAlignment.MiddleCenter
        Me.ClientSize = New Size(400, 200)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Name = "SplashScreen1"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "FTP-X"

    End Sub

End Class
