''' <summary>
''' Each sub writes to the default instance of its form, so a copy created with New keeps its
''' existing texts.
''' </summary>
Public Class Language


#Region "Greek sub"
    ''' <summary>
    ''' Nothing happens when the greek setting is off; the English subs below restore the texts.
    ''' </summary>
    Public Sub greekf3()
        ' The check reads the stored setting rather than a parameter, so this sub only changes
        ' texts after My.Settings.greek has been set to True.
        If My.Settings.greek Then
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
            ' The checkbox is moved to a fixed left position of 700; englishf3 moves it back.
            Form3.CheckBox1.Left = 700
        End If

    End Sub
    ''' <summary>
    ''' Only the Form2 controls Label1, Label3, Label4, Button1 and Button2 are translated; any
    ''' other Form2 control keeps its current text.
    ''' </summary>
    Public Sub greekf2()
        If My.Settings.greek Then
            Form2.Label1.Text = "Όνομα:"
            Form2.Label3.Text = "Θέμα:"
            Form2.Label4.Text = "Το Μήνυμα Σας: *"
            Form2.Button1.Text = "Αποστολή"
            Form2.Button2.Text = "Ακύρωση"
        End If

    End Sub
    ''' <summary>
    ''' Unlike greekf3, this sub moves no controls; it only replaces eleven Form1 texts.
    ''' </summary>
    Public Sub greekf1()
        If My.Settings.greek Then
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

#Region "English sub"
    ''' <summary>
    ''' This sub has no setting check, so it overwrites the texts even while My.Settings.greek is
    ''' True, leaving the saved choice and the shown language out of step.
    ''' </summary>
    Public Sub englishf3()
        Form3.HelpToolStripMenuItem.Text = "Help"
        Form3.LanguageToolStripMenuItem.Text = "Language"
        Form3.AboutToolStripMenuItem.Text = "About FTP-X"
        Form3.EnglishToolStripMenuItem.Text = "English"
        Form3.GreekToolStripMenuItem.Text = "Greek"

        Form3.Label2.Text = "Host"
        Form3.ToolStripLabel3.Text = "Password"
        Form3.ToolStripLabel2.Text = "Username"
        Form3.Button1.Text = "Connect"
        Form3.FeedBackToolStripMenuItem.Text = "Feedback"
        Form3.CheckBox1.Text = "Remember me"
        Form3.Button10.Text = "Disconnect"
        ' Both language subs assign a fixed Left value (600 or 700) instead of shifting it, so
        ' switching back and forth any number of times never moves the checkbox past those two
        ' positions.
        Form3.CheckBox1.Left = 600
    End Sub
    ''' <summary>
    ''' This sub writes the same five Form2 controls as greekf2, so a control added to one list must
    ''' also be added to the other.
    ''' </summary>
    Public Sub englishf2()
        Form2.Label1.Text = "Name:"
        Form2.Label3.Text = "Subject:"
        Form2.Label4.Text = "Your message: *"
        Form2.Button1.Text = "Send"
        Form2.Button2.Text = "Cancel"
    End Sub
    ''' <summary>
    ''' This sub mirrors greekf1 control for control, so the two lists must be kept in step.
    ''' </summary>
    Public Sub englishf1()
        Form1.ToolStripLabel2.Text = "Username"
        Form1.ToolStripLabel3.Text = "Password"
        Form1.HelpToolStripMenuItem.Text = "Help"
        Form1.AboutToolStripMenuItem.Text = "About FTP-X"
        Form1.Button2.Text = "Choose a file"
        Form1.Button1.Text = "Upload"
        Form1.Label1.Text = "File url:"
        Form1.FeedBackToolStripMenuItem.Text = "Feedback"
        Form1.EnglishToolStripMenuItem.Text = "English"
        Form1.GreekToolStripMenuItem.Text = "Greek"
        Form1.LanguageToolStripMenuItem.Text = "Language"
    End Sub
#End Region

    ' Keeps the choice in the greek setting and shows its texts in every window.
    Public Sub setlanguage(ByVal greek As Boolean)
        ' The setting is saved before the branch because each greek sub checks My.Settings.greek
        ' itself; without this line a switch to Greek would leave every text unchanged.
        My.Settings.greek = greek
        If greek Then
            greekf3()
            greekf1()
            greekf2()
        Else
            englishf3()
            englishf1()
            englishf2()
        End If
    End Sub

End Class
