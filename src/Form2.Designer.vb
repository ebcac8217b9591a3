<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button

    Private Sub InitializeComponent()
        Me.Label1 = New Label()
        Me.TextBox1 = New TextBox()
        Me.Label3 = New Label()
        Me.TextBox2 = New TextBox()
        Me.Label4 = New Label()
        Me.TextBox3 = New TextBox()
        Me.Button1 = New Button()
        Me.Button2 = New Button()
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Name:"
        Me.TextBox1.Location = New Point(130, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Size(300, 20)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(12, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Subject:"
        Me.TextBox2.Location = New Point(130, 38)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Size(300, 20)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New Point(12, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Your message: *"
        Me.TextBox3.Location = New Point(130, 64)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Size(300, 120)
        Me.Button1.Location = New Point(250, 195)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New Size(85, 23)
        Me.Button1.Text = "Send"
        Me.Button2.Location = New Point(345, 195)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New Size(85, 23)
        Me.Button2.Text = "Cancel"
        Me.ClientSize = New Size(445, 230)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Name = "Form2"
        Me.Text = "Feedback"

    End Sub

End Class
