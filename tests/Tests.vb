Imports ftp_x

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Subclass so the test can call MyApplication's startup methods without starting the application.
''' </summary>
Friend Class App
    Inherits MyApplication

    Sub Start()
        OnCreateSplashScreen()
        OnCreateMainForm()
        Assert.IsType(Of SplashScreen1)(SplashScreen)
        Assert.IsType(Of Form3)(MainForm)
    End Sub
End Class

' Needs the FTP and SMTP servers that tests/run starts.
Public Class Tests
    ''' <summary>
    ''' Root folder the test servers write into; its ftp and mail/new subfolders are read.
    ''' </summary>
    Private Shared ReadOnly dir As String = Environment.GetEnvironmentVariable("FTPX_TEST_DIR")
    ''' <summary>
    ''' Set by click's timer when it closed a message box, and reset at the start of each click.
    ''' </summary>
    Private Shared answered As Boolean

    ' Clicks the button and answers the message box that it may show.
    Private Shared Sub click(ByVal button As Button)
        answered = False
        ' PerformClick runs the handler synchronously, and while a message box is open its loop
        ' still dispatches ticks, so the tick can close it.
        Dim timer As New Timer With {.Interval = 200, .Enabled = True}
        AddHandler timer.Tick, Sub()
            Dim box = Application.OpenForms.Cast(Of Form).Last()
            ' Any other last form is left alone and checked again on the next tick.
            If TypeName(box) <> "MessageBoxForm" Then Return
            box.Close()
            answered = True
        End Sub
        button.PerformClick()
        ' Disposed after the click returns so no later form is closed by it.
        timer.Dispose()
    End Sub

    Private Shared Function connect(ByVal password As String) As Form3
        Dim f = MyProject.Forms.Form3
        f.Show()
        ' Closes any Form1 left from an earlier test.
        f.Button10.PerformClick()
        f.TextBox1.Text = "127.0.0.1:2122"
        f.ToolStripTextBox1.Text = "user"
        f.ToolStripTextBox2.Text = password
        click(f.Button1)
        Return f
    End Function

    Private Shared Function feedback(ByVal message As String) As Form2
        ' Points the feedback form at the test SMTP server.
        MySettings.Default("smtpport") = 2526
        Dim f = MyProject.Forms.Form2
        f.Show()
        f.TextBox1.Text = "Maria"
        f.TextBox2.Text = "Hello"
        f.TextBox3.Text = message
        click(f.Button1)
        Return f
    End Function

    Private Shared Function mails() As String
        ' All received mails joined; tests only search or compare the whole text.
        Return String.Join("", IO.Directory.GetFiles(dir & "/mail/new").Select(AddressOf IO.File.ReadAllText))
    End Function

    <Fact> Sub StartShowsSplashThenForm3()
        Call New App().Start()
    End Sub

    <Fact> Sub AboutShowsTitleProductAndVersion()
        Dim f = MyProject.Forms.AboutBox1
        f.Show()
        Assert.Equal({"About FTP-X", "FTP-X", "Version 1.0.0.0"}, {f.Text, f.LabelProductName.Text, f.LabelVersion.Text})
    End Sub

    <Fact> Sub GreekThenEnglishInEveryWindow()
        Dim f = MyProject.Forms
        f.Form1.Show()
        f.Form1.GreekToolStripMenuItem.PerformClick()
        Assert.True(MySettings.Default.greek)
        Assert.Equal({"Σύνδεση", "Ανεβάστε", "Αποστολή"}, {f.Form3.Button1.Text, f.Form1.Button1.Text, f.Form2.Button1.Text})
        ' The checkbox moves from 600 to 700 in Greek.
        Assert.Equal(700, f.Form3.CheckBox1.Left)
        f.Form3.EnglishToolStripMenuItem.PerformClick()
        Assert.False(MySettings.Default.greek)
        Assert.Equal({"Connect", "Upload", "Send"}, {f.Form3.Button1.Text, f.Form1.Button1.Text, f.Form2.Button1.Text})
        Assert.Equal(600, f.Form3.CheckBox1.Left)
    End Sub

    <Fact> Sub ConnectOpensUploadOnlyOnGoodLogin()
        ' A wrong password shows an error box and leaves Form1 hidden.
        connect("wrong")
        Assert.True(answered)
        Assert.False(MyProject.Forms.Form1.Visible)
        connect("pass")
        Assert.Equal("pass", MyProject.Forms.Form1.ToolStripTextBox2.Text)
        Assert.True(MyProject.Forms.Form1.Visible)
    End Sub

    <Fact> Sub RememberMeKeepsHostUserAndPassword()
        ' The first connect saves blanks because the box is ticked only afterwards; the second
        ' saves the values.
        connect("pass").CheckBox1.Checked = True
        connect("pass")
        ' Save then Reload proves the values persist; the new Form3 reads them on Load.
        MySettings.Default.Save()
        MySettings.Default.Reload()
        Dim f As New Form3()
        f.Show()
        Assert.Equal({"127.0.0.1:2122", "user", "pass"}, {f.TextBox1.Text, f.ToolStripTextBox1.Text, f.ToolStripTextBox2.Text})
        f.CheckBox1.Checked = False
        ' Unchecking and connecting again blanks all three settings.
        click(f.Button1)
        Assert.Equal("", MySettings.Default.host & MySettings.Default.username & MySettings.Default.password)
    End Sub

    <Fact> Sub DisconnectClosesUpload()
        Dim upload = connect("pass").Button10
        Dim f = MyProject.Forms.Form1
        upload.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact> Sub UploadPutsFileOnServerAndShowsUrl()
        connect("pass")
        Dim f = MyProject.Forms.Form1
        f.file = IO.Path.GetTempFileName()
        IO.File.WriteAllText(f.file, "FTP-X upload")
        click(f.Button1)
        Dim name = IO.Path.GetFileName(f.file)
        ' The test server stores uploads under dir/ftp by file name.
        Assert.Equal("FTP-X upload", IO.File.ReadAllText(dir & "/ftp/" & name))
        Assert.Equal("ftp://127.0.0.1:2122/" & name, f.TextBox1.Text)
    End Sub

    <Fact> Sub FeedbackArrivesBySmtp()
        ' A successful send closes Form2.
        Assert.False(feedback("Nice program").Visible)
        Assert.Contains("Subject: Hello", mails())
        Assert.Contains("Maria" & vbLf & "Nice program", mails())
    End Sub

    <Fact> Sub EmptyFeedbackSendsNothing()
        Dim before = mails()
        ' An empty message only shows a prompt, so the mail folder must not change.
        feedback("")
        Assert.True(answered)
        Assert.Equal(before, mails())
    End Sub
End Class
