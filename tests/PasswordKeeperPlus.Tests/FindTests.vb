Imports PasswordKeeperPlus

Public Class FindTests
    Inherits ProgramTest

    ''' <summary>
    ''' Puts the text on page one and opens the Find form from the menu. The form's default instance
    ''' is returned, and each test checks it against Program.RichTextBox1.
    ''' </summary>
    Private Function FindForm(ByVal text As String) As FindFrm
        Dim form As MainForm = Open("find tests")
        form.RichTextBox1.Text = text
        form.mnuFind.PerformClick()
        Return Global.PasswordKeeperPlus.My.MyProject.Forms.FindFrm
    End Function

    ''' <summary>
    ''' FindFrm is not modal, so it is closed after each test to keep a visible instance from
    ''' reaching the next one.
    ''' </summary>
    Public Overrides Sub Dispose()
        Run(Sub() Global.PasswordKeeperPlus.My.MyProject.Forms.FindFrm.Close())
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub FindSelectsTheFirstMatchAndFindNextTheFollowingOne()
        Run(Sub()
                Dim find As FindFrm = FindForm("Pin one, pin two, PIN three")
                Assert.True(find.Visible)
                find.searchWord.Text = "pin"
                find.FindButton.PerformClick()
                ' Without match case, "pin" finds "Pin" at offset 0 with length 3.
                Assert.Equal(0, Program.RichTextBox1.SelectionStart)
                Assert.Equal(3, Program.RichTextBox1.SelectionLength)
                find.FindNextButton.PerformClick()
                ' Find Next searches past the current match and finds the lowercase "pin" at 9.
                Assert.Equal(9, Program.RichTextBox1.SelectionStart)
                find.chkCase.Checked = True
                find.searchWord.Text = "PIN"
                ' With match case on, "PIN" passes over the earlier lowercase forms and lands at
                ' 18.
                find.FindNextButton.PerformClick()
                Assert.Equal(18, Program.RichTextBox1.SelectionStart)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReplaceChangesTheSelectedMatchAndMovesOn()
        Run(Sub()
                Dim find As FindFrm = FindForm("old and old")
                find.searchWord.Text = "old"
                find.ReplaceWord.Text = "new"
                find.FindButton.PerformClick()
                find.ReplaceButton.PerformClick()
                Assert.Equal("new and old", Program.RichTextBox1.Text)
                ' Replace changes the selected "old" and then moves on to the next match, which
                ' starts at 8 in "new and old".
                Assert.Equal(8, Program.RichTextBox1.SelectionStart)
                Program.RichTextBox1.Text = "oldold"
                find.FindButton.PerformClick()
                ' In "oldold", the next match directly follows the replaced one, so it is selected
                ' at 3 with length 3.
                find.ReplaceButton.PerformClick()
                Assert.Equal("newold", Program.RichTextBox1.Text)
                Assert.Equal(3, Program.RichTextBox1.SelectionStart)
                Assert.Equal(3, Program.RichTextBox1.SelectionLength)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReplaceAllFollowsMatchCase()
        Run(Sub()
                Dim find As FindFrm = FindForm("Key key KEY")
                find.searchWord.Text = "key"
                find.ReplaceWord.Text = "pin"
                find.FindButton.PerformClick()
                find.chkCase.Checked = True
                find.ReplaceAllButton.PerformClick()
                ' With match case, only the lowercase "key" becomes "pin". With it off, every
                ' casing is replaced.
                Assert.Equal("Key pin KEY", Program.RichTextBox1.Text)
                find.chkCase.Checked = False
                find.ReplaceAllButton.PerformClick()
                Assert.Equal("pin pin pin", Program.RichTextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub FindOfAMissingWordSaysSo()
        Run(Sub()
                Dim find As FindFrm = FindForm("nothing here")
                find.searchWord.Text = "absent"
                Dim said As Form = Nothing
                WhenModal(Sub(box)
                              said = box
                              box.Close()
                          End Sub)
                find.FindButton.PerformClick()
                Assert.Equal("MessageBoxForm", said.GetType().Name)
                ' A failed search shows a message box, disables Find Next and leaves nothing
                ' selected.
                Assert.False(find.FindNextButton.Enabled)
                Assert.Equal(0, Program.RichTextBox1.SelectionLength)
            End Sub)
    End Sub

End Class
