''' <summary>
''' Uploads a chosen local file to the FTP host typed in Form3 and shows the resulting URL. Button2
''' stores the picked path in the shared file field, and Button1 uploads whatever that field holds,
''' so a file must be chosen first. The user name and password come from this form's tool strip
''' boxes, which Form3 fills when its login test succeeds. The menu items reuse Form3's handlers.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Friend so the path can also be set without the dialog; Button1 reads it when it runs.
    ''' </summary>
    Friend file As String

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Call New Language().greekf1()
        ' The menus do what those of the main window do.
        AddHandler AboutToolStripMenuItem.Click, AddressOf Form3.AboutToolStripMenuItem_Click
        AddHandler FeedBackToolStripMenuItem.Click, AddressOf Form3.FeedBackToolStripMenuItem_Click
        AddHandler GreekToolStripMenuItem.Click, AddressOf Form3.GreekToolStripMenuItem_Click
        AddHandler EnglishToolStripMenuItem.Click, AddressOf Form3.EnglishToolStripMenuItem_Click
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then file = OpenFileDialog1.FileName
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Dim url As String = "ftp://" & Form3.TextBox1.Text & "/" & IO.Path.GetFileName(file)
        Try
            Using client As New WebClient()
                client.Credentials = New NetworkCredential(ToolStripTextBox1.Text, ToolStripTextBox2.Text)
                client.UploadFile(url, file)
            End Using
            ' Reached only when UploadFile returns without throwing, so the box never shows the
            ' URL of a failed upload.
            TextBox1.Text = url
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
