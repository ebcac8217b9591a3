''' <summary>
''' Login window: loads the saved host, user name and password, checks them against the server, and
''' on success passes the credentials to Form1 and shows it. The remember checkbox decides whether
''' the settings keep the values or are blanked. Its menu handlers are Friend so Form1 can attach
''' them to its own menus.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.host
        ToolStripTextBox1.Text = My.Settings.username
        ToolStripTextBox2.Text = My.Settings.password
        ' The joined string is empty only when all three are empty, so any one saved value ticks
        ' the box.
        CheckBox1.Checked = My.Settings.host & My.Settings.username & My.Settings.password <> ""
        Call New Language().greekf3()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Settings are written before the login test, so even a failed login updates them; with
        ' the box unchecked all three become empty.
        My.Settings.host = If(CheckBox1.Checked, TextBox1.Text, "")
        My.Settings.username = If(CheckBox1.Checked, ToolStripTextBox1.Text, "")
        My.Settings.password = If(CheckBox1.Checked, ToolStripTextBox2.Text, "")
        Try
            Dim request As WebRequest = WebRequest.Create("ftp://" & TextBox1.Text & "/")
            request.Method = WebRequestMethods.Ftp.ListDirectory
            request.Credentials = New NetworkCredential(ToolStripTextBox1.Text, ToolStripTextBox2.Text)
            ' A failed login or unreachable host makes GetResponse throw; the response itself is
            ' closed at once because only success matters.
            request.GetResponse().Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Form1 uploads with its own boxes, so the credentials are copied; the host is still read
        ' from this form's TextBox1 at upload time.
        Form1.ToolStripTextBox1.Text = ToolStripTextBox1.Text
        Form1.ToolStripTextBox2.Text = ToolStripTextBox2.Text
        Form1.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button10.Click
        ' Closes the upload window.
        Form1.Close()
    End Sub

    Friend Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.ShowDialog()
    End Sub

    Friend Sub FeedBackToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FeedBackToolStripMenuItem.Click
        Form2.ShowDialog()
    End Sub

    Friend Sub GreekToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GreekToolStripMenuItem.Click
        ' Greek passes True and English passes False to the same method.
        Call New Language().setlanguage(True)
    End Sub

    Friend Sub EnglishToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EnglishToolStripMenuItem.Click
        Call New Language().setlanguage(False)
    End Sub
End Class
