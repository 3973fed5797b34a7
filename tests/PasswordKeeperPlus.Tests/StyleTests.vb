Imports PasswordKeeperPlus

Public Class StyleTests
    Inherits ProgramTest

    ''' <summary>
    ''' Opens the pages with a fixed password, fills the first box and selects its first four
    ''' characters, "word", so style changes land on that word only.
    ''' </summary>
    Private Function Selected(ByVal text As String) As MainForm
        Dim form As MainForm = Open("style tests")
        form.RichTextBox1.Text = text
        form.RichTextBox1.Select(0, 4)
        Return form
    End Function

    <Fact>
    Public Sub BoldItalicAndUnderlineToggleOnTheSelection()
        Run(Sub()
                Dim form As MainForm = Selected("word rest")
                ' The menu items and the panels toggle the same flags: the menu turns all three
                ' on, then clicking the bold and italic panels turns those two off, leaving
                ' underline.
                form.mnuBold.PerformClick()
                form.mnuItalic.PerformClick()
                form.mnuUnderline.PerformClick()
                Assert.Equal(FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline, form.RichTextBox1.SelectionFont.Style)
                Click(form.BoldPanel)
                Click(form.ItalicsPanel)
                Assert.Equal(FontStyle.Underline, form.RichTextBox1.SelectionFont.Style)
                Click(form.UnderlinePanel)
                Assert.Equal(FontStyle.Regular, form.RichTextBox1.SelectionFont.Style)
            End Sub)
    End Sub

    <Fact>
    Public Sub SizeLabelsSetTheSelectionSize()
        Run(Sub()
                Dim form As MainForm = Selected("word rest")
                ' Each size label sets one fixed size on the selection: small 10, medium 16, large
                ' 20 points.
                Click(form.LabelSmallText)
                Assert.Equal(10, form.RichTextBox1.SelectionFont.SizeInPoints)
                Click(form.LabelMediumText)
                Assert.Equal(16, form.RichTextBox1.SelectionFont.SizeInPoints)
                Click(form.LabelLargeText)
                Assert.Equal(20, form.RichTextBox1.SelectionFont.SizeInPoints)
            End Sub)
    End Sub

    <Fact>
    Public Sub FontPickedInTheComboBoxIsApplied()
        Run(Sub()
                Dim form As MainForm = Selected("word rest")
                ' Item 3 of the list is expected to be an italic 15.75-point font.
                form.FontsComboBox.SelectedIndex = 3
                Assert.Equal(15.75F, form.RichTextBox1.SelectionFont.SizeInPoints)
                Assert.True(form.RichTextBox1.SelectionFont.Italic)
            End Sub)
    End Sub

    <Fact>
    Public Sub FontDialogAppliesTheFontAndAddsItToTheComboBox()
        Run(Sub()
                Dim form As MainForm = Selected("word rest")
                Dim items As Integer = form.FontsComboBox.Items.Count
                Dim applied As Single
                ' Queued before Click, as the font dialog blocks; Apply applies the size while the
                ' dialog is still open, and OK then applies the underline too.
                WhenModal(Sub(dialog)
                              PickSize(dialog, 22)
                              Answer(dialog, "Apply")
                              applied = form.RichTextBox1.SelectionFont.SizeInPoints
                              Found(Of CheckBox)(dialog, "Underlined").Checked = True
                              Answer(dialog, "OK")
                          End Sub)
                Click(form.FontPanel)
                Assert.Equal(22, applied)
                Assert.True(form.RichTextBox1.SelectionFont.Underline)
                Assert.Equal(items + 1, form.FontsComboBox.Items.Count)
                ' The new entry sits at the old item count; picking it on "rest" shows the stored
                ' font carries the 22-point size.
                form.RichTextBox1.Select(5, 4)
                form.FontsComboBox.SelectedIndex = items
                Assert.Equal(22, form.RichTextBox1.SelectionFont.SizeInPoints)
            End Sub)
    End Sub

End Class
