<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog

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
        Me.Button2 = New Button()
        Me.Button1 = New Button()
        Me.Label1 = New Label()
        Me.TextBox1 = New TextBox()
        Me.OpenFileDialog1 = New OpenFileDialog()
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
        Me.Button2.Location = New Point(12, 60)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New Size(160, 23)
        Me.Button2.Text = "Choose a file"
        Me.Button1.Location = New Point(180, 60)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New Size(160, 23)
        Me.Button1.Text = "Upload"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "File url:"
        Me.TextBox1.Location = New Point(110, 92)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New Size(400, 20)
        Me.ClientSize = New Size(540, 125)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "Form1"
        Me.Text = "FTP-X"

    End Sub

End Class
