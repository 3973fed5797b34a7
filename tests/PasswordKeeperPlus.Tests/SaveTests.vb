Imports PasswordKeeperPlus

Public Class SaveTests
    Inherits ProgramTest

    <Fact>
    Public Sub CloseButtonSavesChangedPages()
        Run(Sub()
                ' The password picks the file the pages are saved to; Open records that file so
                ' Dispose deletes it.
                Dim form As MainForm = Open("closing saves")
                form.RichTextBox3.Text = "card 4444"
                form.CloseButton.PerformClick()
                Assert.True(form.IsDisposed)
                ' Opening again with the same password reads the saved pages back; trailing
                ' whitespace is left out of the comparison.
                Assert.Equal("card 4444", Open("closing saves").RichTextBox3.Text.TrimEnd())
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitSavesThePages()
        Run(Sub()
                Dim form As MainForm = Open("exit saves")
                form.RichTextBox2.Text = "share code"
                form.nmuExit.PerformClick()
                Assert.Equal("share code", Open("exit saves").RichTextBox2.Text.TrimEnd())
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveTimerSavesChangedPages()
        Run(Sub()
                Dim form As MainForm = Open("timer saves")
                form.RichTextBox4.Text = "timer text"
                ' A tick after an edit writes the file; the second tick, with nothing changed
                ' since, is expected to write nothing, so the deleted file stays gone.
                Raise(form.SaveTimer, "OnTick", EventArgs.Empty)
                Assert.True(IO.File.Exists(FileOf(form)))
                IO.File.Delete(FileOf(form))
                Raise(form.SaveTimer, "OnTick", EventArgs.Empty)
                Assert.False(IO.File.Exists(FileOf(form)))
            End Sub)
    End Sub

End Class
