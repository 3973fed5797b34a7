''' <summary>
''' Fills an About dialog when it loads: the title and labels come from the assembly's metadata, and
''' the rich text box gets a fixed help text built paragraph by paragraph. The load handler picks a
''' window title first, then sets the labels, then builds the description by repeated appends, so
''' the order of those statements is the order the reader sees. The link and register handlers each
''' respond to one click: the first starts a process for a web address, the second opens the
''' registration form modally.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.

        Dim ApplicationTitle As String
        ' An empty Title attribute falls back to the assembly name with the text after its last
        ' dot removed, so a name "Keeper.exe" would give the caption "About Keeper".
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", ApplicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.Label1.Text = My.Application.Info.ProductName
        Me.Label2.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.Label3.Text = My.Application.Info.Copyright
        Me.Label4.Text = My.Application.Info.Description
        ' Clearing first drops any text set in the designer; each later statement appends to the
        ' current text, so every paragraph ends with a blank line except the last, which ends with
        ' one line break.
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Text = Me.RichTextBox1.Text + "Description:" + vbNewLine + vbNewLine
        Me.RichTextBox1.Text = Me.RichTextBox1.Text + "Password Keeper helps you maintain your computer sensitive information such computer passwords, bank account " & _
            "numbers, card numbers and other information in a secure and easily accessible way.   PasswordKeeper is easy to use." + vbNewLine + vbNewLine
        Me.RichTextBox1.Text = Me.RichTextBox1.Text + "When you launch Password Keeper you must enter a master password.  The master password should be something easy to " & _
           "remember (but not too easy for someone else to guess).  You should make the master password between 8 and 12 characters " & _
           "long.  After entering the master password press the enter key." + vbNewLine + vbNewLine
        Me.RichTextBox1.Text = Me.RichTextBox1.Text + "The first time you use Password Keeper a series of ten tabbed pages are displayed.  Use one or more pages as required. " & _
           "Click the tab at the top of the page to display the required page.  " + vbNewLine + vbNewLine
        Me.RichTextBox1.Text = Me.RichTextBox1.Text + "You may, if you wish, use only a single page but as you use Password Keeper for more of your sensitive information you may " & _
            "wish to use different pages for easier maintenance of different types of information (eg. passwords, bank account numbers, etc)." & _
            "Each page may have a different title and you can set the title for each page by clicking the Format- Set PageTitle menu command." & _
            "You can also change the font, font size and color with the Font menu command." + vbNewLine + vbNewLine
        Me.RichTextBox1.Text = Me.RichTextBox1.Text + "Your saved information is encoded using the master password as a key to the encoding scheme.  This will ensure that the " & _
           "information is kept secure." + vbNewLine + vbNewLine
        Me.RichTextBox1.Text = Me.RichTextBox1.Text + "When you have finished with Password keeper click the Close button to close and exit." + vbNewLine + vbNewLine

        Me.RichTextBox1.Text = Me.RichTextBox1.Text + "Please note that information you enter into Password Keeper is saved automatically as you enter it." + vbNewLine
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("www.calmelia.com.au")
    End Sub

    Private Sub RegisterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterButton.Click
        ' ShowDialog blocks here until the registration form closes, so the About box stays
        ' inactive until then.
        RegistrationForm.ShowDialog()       'show registration form
    End Sub
End Class
