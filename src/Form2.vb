''' <summary>
''' Sends user feedback by SMTP, using the host, port and address kept in the settings. The address
''' is both sender and recipient, TextBox2 is the subject, and the body is TextBox1 and TextBox3 on
''' separate lines. An empty message is refused before any connection is made.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Call New Language().greekf2()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Only an exactly empty string is refused; a message of spaces is still sent.
        If TextBox3.Text = "" Then
            MsgBox("Please write your message.")
            Exit Sub
        End If
        Try
            Using client As New Mail.SmtpClient(My.Settings.smtphost, My.Settings.smtpport)
                client.Send(My.Settings.feedbackmail, My.Settings.feedbackmail, TextBox2.Text, TextBox1.Text & vbCrLf & TextBox3.Text)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On failure the form stays open, so the typed text is kept for another try.
            Exit Sub
        End Try
        MsgBox("Your message was sent.")
        Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
