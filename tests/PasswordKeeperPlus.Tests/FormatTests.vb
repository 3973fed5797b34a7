Imports PasswordKeeperPlus

Public Class FormatTests
    Inherits ProgramTest

    <Fact>
    Public Sub WordWrapTogglesOnAllTenPages()
        Run(Sub()
                Dim form As MainForm = Open("format tests")
                ' One click turns word wrap on for every page, not only the selected one. A second
                ' click turns it off again, which is checked on a middle page.
                form.mnuWordWrap.PerformClick()
                Assert.True(form.mnuWordWrap.Checked)
                Assert.True(form.RichTextBox1.WordWrap)
                Assert.True(form.RichTextBox10.WordWrap)
                form.mnuWordWrap.PerformClick()
                Assert.False(form.RichTextBox5.WordWrap)
            End Sub)
    End Sub

    <Fact>
    Public Sub ConvertToUpperAndLowerChangeTheSelection()
        Run(Sub()
                Dim form As MainForm = Open("format tests")
                form.RichTextBox1.Text = "Mixed Case"
                form.RichTextBox1.Select(0, 5)
                ' Only the five selected characters change; the rest keeps its case.
                form.mnuConvertToUpper.PerformClick()
                Assert.Equal("MIXED Case", form.RichTextBox1.Text)
                form.RichTextBox1.SelectAll()
                form.mnuConvertToLower.PerformClick()
                Assert.Equal("mixed case", form.RichTextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DefaultColourSetsEveryPageAndIsKept()
        Run(Sub()
                Dim form As MainForm = Open("format tests")
                Dim picked As Color
                ' Set Default Colour shows the colour picker modally. Clicking swatch Label40
                ' chooses its BackColor and must close the picker.
                WhenModal(Sub(colours)
                              Dim swatch As Control = colours.Controls.Find("Label40", True)(0)
                              picked = swatch.BackColor
                              Click(swatch)
                          End Sub)
                form.mnuSetDefaultColor.PerformClick()
                Assert.Equal(picked, form.RichTextBox1.ForeColor)
                Assert.Equal(picked, form.RichTextBox10.ForeColor)
                ' The colour is also stored in Settings.TextColor. The restart below checks that a
                ' new MainForm applies it to its pages.
                Assert.Equal(picked, Settings.TextColor)
                form.Close()
                ' Start builds a fresh MainForm. ToArgb compares only the colour components.
                Assert.Equal(picked.ToArgb(), Start().RichTextBox6.ForeColor.ToArgb())
            End Sub)
    End Sub

    <Fact>
    Public Sub DefaultFontSetsEveryPageAndIsKept()
        Run(Sub()
                Dim form As MainForm = Open("format tests")
                WhenModal(Sub(dialog)
                              ' PickSize sets 18 points in the font dialog before OK. The size is
                              ' then checked on the pages, in Settings.fnt and on a restarted
                              ' form.
                              PickSize(dialog, 18)
                              Answer(dialog, "OK")
                          End Sub)
                form.mnuSetDefaultFont.PerformClick()
                Assert.Equal(18, form.RichTextBox1.Font.SizeInPoints)
                Assert.Equal(18, form.RichTextBox9.Font.SizeInPoints)
                Assert.Equal(18, Settings.fnt.SizeInPoints)
                form.Close()
                Assert.Equal(18, Start().RichTextBox4.Font.SizeInPoints)
            End Sub)
    End Sub

End Class
