Imports PasswordKeeperPlus

Public Class EditTests
    Inherits ProgramTest

    ''' <summary>
    ''' Index 2 selects the third tab, whose editor is RichTextBox3. Each test then works on that
    ''' page.
    ''' </summary>
    Private Function Page(ByVal text As String) As MainForm
        Dim form As MainForm = Open("edit tests")
        form.TabControl1.SelectedIndex = 2
        form.RichTextBox3.Text = text
        Return form
    End Function

    <Fact>
    Public Sub SelectedTabBecomesTheEditorThatMenusWorkOn()
        Run(Sub()
                Dim form As MainForm = Page("third page")
                ' Editor follows TabControl1's selection. Menu commands act on it rather than on
                ' RichTextBox1.
                Assert.Same(form.RichTextBox3, form.Editor)
                form.mnuSelectAll.PerformClick()
                Assert.Equal("third page", form.RichTextBox3.SelectedText)
                Assert.Equal(0, form.RichTextBox1.SelectionLength)
                ' Index 9 is the last of the ten tabs.
                form.TabControl1.SelectedIndex = 9
                Assert.Same(form.RichTextBox10, form.Editor)
            End Sub)
    End Sub

    <Fact>
    Public Sub UndoAndRedoShowTheirNamesAndWork()
        Run(Sub()
                Dim form As MainForm = Page("")
                Type(form.RichTextBox3, "typed")
                ' The Undo and Redo items are checked while the Edit drop-down is open, where
                ' their text starts with the action name.
                form.mnuEdit.ShowDropDown()
                Assert.StartsWith("Undo ", form.mnuUndo.Text)
                Assert.True(form.mnuUndo.Enabled)
                form.mnuEdit.HideDropDown()
                ' The toolbar buttons drive the same undo history: undo empties the page, and redo
                ' brings "typed" back.
                form.UndoToolButton.PerformClick()
                Assert.Equal("", form.RichTextBox3.Text)
                form.mnuEdit.ShowDropDown()
                Assert.StartsWith("Redo ", form.mnuRedo.Text)
                form.mnuEdit.HideDropDown()
                form.RedoToolButton.PerformClick()
                Assert.Equal("typed", form.RichTextBox3.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CutCopyAndPasteMoveTheSelection()
        Run(Sub()
                Dim form As MainForm = Page("alpha beta")
                form.RichTextBox3.Select(0, 5)
                form.mnuCopy.PerformClick()
                form.RichTextBox3.Select(10, 0)
                form.mnuPaste.PerformClick()
                ' Pasting at offset 10, the end of "alpha beta", appends the copied "alpha".
                ' TrimEnd ignores a trailing line break.
                Assert.Equal("alpha betaalpha", form.RichTextBox3.Text.TrimEnd())
                form.RichTextBox3.Select(0, 6)
                form.CutToolButton.PerformClick()
                ' Cut removes "alpha " (six characters) and puts it on the clipboard, so pasting
                ' it at offset 0 rebuilds the opening.
                Assert.Equal("betaalpha", form.RichTextBox3.Text.TrimEnd())
                form.RichTextBox3.Select(0, 0)
                form.PasteToolButton.PerformClick()
                Assert.StartsWith("alpha betaalpha", form.RichTextBox3.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteTakesTheSelectionOrTheNextCharacter()
        Run(Sub()
                Dim form As MainForm = Page("abcdef")
                form.RichTextBox3.Select(1, 2)
                form.mnuDelete.PerformClick()
                ' With a selection, Delete removes only it: "bc" at 1..2 goes, leaving "adef".
                Assert.Equal("adef", form.RichTextBox3.Text)
                form.RichTextBox3.Select(0, 0)
                ' With no selection, Delete removes the character after the caret, so "a" goes.
                form.mnuDelete.PerformClick()
                Assert.Equal("def", form.RichTextBox3.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub InsertTimeDateAtTheCaret()
        Run(Sub()
                Dim form As MainForm = Page("[]")
                form.RichTextBox3.Select(0, 1)
                ' The "[" is bolded first so the test can show that the insertion leaves earlier
                ' formatting alone.
                form.mnuBold.PerformClick()
                form.RichTextBox3.Select(1, 0)
                form.mnuInsertTimeDate.PerformClick()
                ' The text is inserted between the brackets. It ends with a space and the long
                ' date, and the "]" that followed the caret comes after it.
                Assert.EndsWith(" " & Date.Now.ToLongDateString() & "]", form.RichTextBox3.Text)
                ' The caret ends after the inserted text, just before "]", which is Length - 1.
                Assert.Equal(form.RichTextBox3.Text.Length - 1, form.RichTextBox3.SelectionStart)
                form.RichTextBox3.Select(0, 1)
                Assert.True(form.RichTextBox3.SelectionFont.Bold)
            End Sub)
    End Sub

End Class
