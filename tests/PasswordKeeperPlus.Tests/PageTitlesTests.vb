Imports PasswordKeeperPlus

Public Class PageTitlesTests
    Inherits ProgramTest

    <Fact>
    Public Sub TitlesSetInTheFormNameTheTabsAfterARestart()
        Run(Sub()
                Dim form As MainForm = Start()
                Dim filled As String = Nothing
                ' While the titles dialog is open, TextBox2 shows tab two's current caption. Boxes
                ' one and ten are edited before OK.
                WhenModal(Sub(titles)
                              filled = titles.Controls("TextBox2").Text
                              titles.Controls("TextBox1").Text = "Logins"
                              titles.Controls("TextBox10").Text = "Licences"
                              Answer(titles, "OK")
                          End Sub)
                form.mnuSetPageTitles.PerformClick()
                ' "Banks" is the caption tab two starts with. After OK, the edited tabs are
                ' renamed at once.
                Assert.Equal("Banks", filled)
                Assert.Equal("Logins", form.TabPage1.Text)
                Assert.Equal("Licences", form.TabPage10.Text)
                ' Closing and starting again checks that titles are kept, both the edited one and
                ' the untouched one.
                form.Close()
                form = Start()
                Assert.Equal("Logins", form.TabPage1.Text)
                Assert.Equal("Banks", form.TabPage2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelLeavesTheTitles()
        Run(Sub()
                Dim form As MainForm = Start()
                WhenModal(Sub(titles)
                              titles.Controls("TextBox3").Text = "Changed"
                              Answer(titles, "Cancel")
                          End Sub)
                form.mnuSetPageTitles.PerformClick()
                ' After Cancel, tab three keeps its starting caption, "Cards".
                Assert.Equal("Cards", form.TabPage3.Text)
            End Sub)
    End Sub

End Class
