<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FeedBackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LanguageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GreekToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ToolStripLabel3 As ToolStripLabel
    Friend WithEvents ToolStripTextBox2 As ToolStripTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Button10 As Button

    Private Sub InitializeComponent()
        Me.MenuStrip1 = New MenuStrip()
        Me.HelpToolStripMenuItem = New ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New ToolStripMenuItem()
        Me.FeedBackToolStripMenuItem = New ToolStripMenuItem()
        Me.LanguageToolStripMenuItem = New ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New ToolStripMenuItem()
        Me.GreekToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolStrip1 = New ToolStrip()
        Me.ToolStripLabel2 = New ToolStripLabel()
        Me.ToolStripTextBox1 = New ToolStripTextBox()
        Me.ToolStripLabel3 = New ToolStripLabel()
        Me.ToolStripTextBox2 = New ToolStripTextBox()
        Me.Label2 = New Label()
        Me.TextBox1 = New TextBox()
        Me.Button1 = New Button()
        Me.CheckBox1 = New CheckBox()
        Me.Button10 = New Button()
        Me.MenuStrip1.Items.AddRange(New ToolStripItem() {Me.HelpToolStripMenuItem, Me.LanguageToolStripMenuItem})
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.AboutToolStripMenuItem, Me.FeedBackToolStripMenuItem})
        Me.HelpToolStripMenuItem.Text = "Help"
        Me.AboutToolStripMenuItem.Text = "About FTP-X"
        Me.FeedBackToolStripMenuItem.Text = "Feedback"
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.EnglishToolStripMenuItem, Me.GreekToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Text = "Language"
        Me.EnglishToolStripMenuItem.Text = "English"
        Me.GreekToolStripMenuItem.Text = "Greek"
        Me.ToolStrip1.Items.AddRange(New ToolStripItem() {Me.ToolStripLabel2, Me.ToolStripTextBox1, Me.ToolStripLabel3, Me.ToolStripTextBox2})
        Me.ToolStripLabel2.Text = "Username"
        Me.ToolStripTextBox1.TextBox.MinimumSize = New Size(150, 0)
        Me.ToolStripLabel3.Text = "Password"
        Me.ToolStripTextBox2.TextBox.MinimumSize = New Size(150, 0)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(12, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Host"
        Me.TextBox1.Location = New Point(110, 62)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Size(300, 20)
        Me.Button1.Location = New Point(420, 60)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New Size(160, 23)
        Me.Button1.Text = "Connect"
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New Point(600, 64)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "Remember me"
        Me.Button10.Location = New Point(420, 90)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New Size(160, 23)
        Me.Button10.Text = "Disconnect"
        Me.ClientSize = New Size(840, 125)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "Form3"
        Me.Text = "FTP-X"

    End Sub

End Class
