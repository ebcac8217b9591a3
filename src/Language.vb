''' <summary>
''' Each sub writes to the default instance of its form, so a copy created with New keeps its
''' existing texts.
''' </summary>
Public Class Language


#Region "Greek sub"
    ''' <summary>
    ''' Nothing happens when the greek setting is off; texts are not restored here, so switching
    ''' back to English has to set them elsewhere.
    ''' </summary>
    Public Sub greekf3()
        If My.Settings.greek = True Then
            Form3.HelpToolStripMenuItem.Text = "Βοήθεια"
            Form3.LanguageToolStripMenuItem.Text = "Γλώσσα"
            Form3.AboutToolStripMenuItem.Text = "Σχετικά με το FTP-X"
            Form3.EnglishToolStripMenuItem.Text = "Αγγλικά"
            Form3.GreekToolStripMenuItem.Text = "Ελληνικά"

            Form3.Label2.Text = "Υπολογιστής"
            Form3.ToolStripLabel3.Text = "Κωδικός"
            Form3.ToolStripLabel2.Text = "Όνομα Χρήστη"
            Form3.Button1.Text = "Σύνδεση"
            Form3.FeedBackToolStripMenuItem.Text = "Επικοινωνία"
            Form3.CheckBox1.Text = "Να με θυμάσαι"
            Form3.Button10.Text = "Αποσύνδεση"
            ' The checkbox is moved to a fixed left position of 700, and nothing here moves it
            ' back.
            Form3.CheckBox1.Left = 700
        End If

    End Sub
    Public Sub greekf2()
        If My.Settings.greek = True Then
            Form2.Label1.Text = "Όνομα:"
            Form2.Label3.Text = "Θέμα:"
            Form2.Label4.Text = "Το Μήνυμα Σας: *"
            Form2.Button1.Text = "Αποστολή"
            Form2.Button2.Text = "Ακύρωση"
        End If

    End Sub
    Public Sub greekf1()
        If My.Settings.greek = True Then
            Form1.ToolStripLabel2.Text = "Όνομα Χρήστη"
            Form1.ToolStripLabel3.Text = "Κωδικός"
            Form1.HelpToolStripMenuItem.Text = "Βοήθεια"
            Form1.AboutToolStripMenuItem.Text = "Σχετικά με το FTP-X"
            Form1.Button2.Text = "Επιλέξτε ενα Αρχείο"
            Form1.Button1.Text = "Ανεβάστε"
            Form1.Label1.Text = "Url αρχείου:"
            Form1.FeedBackToolStripMenuItem.Text = "Επικοινωνία"
            Form1.EnglishToolStripMenuItem.Text = "Αγγλικά"
            Form1.GreekToolStripMenuItem.Text = "Ελληνικά"
            Form1.LanguageToolStripMenuItem.Text = "Γλώσσα"
        End If
    End Sub
#End Region

End Class
