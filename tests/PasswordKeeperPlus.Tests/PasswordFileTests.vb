Imports System.IO
Imports PasswordKeeperPlus

' Mono's RichTextBox ends a page read back from its RTF with one more line break; TrimEnd sets it aside.
Public Class PasswordFileTests
    Inherits ProgramTest

    <Fact>
    Public Sub NewPasswordGivesTenEmptyEnabledPages()
        Run(Sub()
                Dim form As MainForm = Open("brand new 1")
                ' Opening a password with no file yet creates none. The pages still start empty
                ' and editable.
                Assert.False(File.Exists(FileOf(form)))
                Assert.True(form.TabControl1.Enabled)
                Assert.True(form.ToolStrip1.Enabled)
                For Each page As TabPage In form.TabControl1.TabPages
                    ' Each tab holds its editor as its first control.
                    Assert.Equal("", page.Controls(0).Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub SavedPagesAreReadBackWithTheSamePassword()
        Run(Sub()
                Dim form As MainForm = Open("kept pages")
                form.RichTextBox1.Text = "bank pin 1234"
                form.RichTextBox7.Text = "mail password"
                ' Saving, closing and reopening with the same password must bring every page back,
                ' and an untouched page stays empty.
                form.SaveToolButton.PerformClick()
                form.Close()
                form = Open("kept pages")
                Assert.Equal("bank pin 1234", form.RichTextBox1.Text.TrimEnd())
                Assert.Equal("", form.RichTextBox2.Text.TrimEnd())
                Assert.Equal("mail password", form.RichTextBox7.Text.TrimEnd())
                ' Once a file is open, the master password box is read-only.
                Assert.True(form.txtMasterPassword.ReadOnly)
            End Sub)
    End Sub

    <Fact>
    Public Sub APageThatIsNotRichTextIsToldAndTheFileIsNotOverwritten()
        Run(Sub()
                Dim form As MainForm = Open("bad page")
                Dim path As String = FileOf(form)
                form.Close()
                ' The file holds three RTF pages joined by "~pg##~", and the \'zz escape makes the
                ' second one invalid. The test expects the password "bad page" to decrypt what the
                ' key BADPAGE encrypted.
                Dim kept As String = New Simple3Des("BADPAGE").EncryptData("{\rtf1 first}~pg##~{\rtf1 \'zz}~pg##~{\rtf1 third}~pg##~")
                File.WriteAllText(path, kept)
                Dim said As Form = Nothing
                WhenModal(Sub(box)
                              said = box
                              box.Close()
                          End Sub)
                form = Start()
                form.txtMasterPassword.Text = "bad page"
                PressEnter(form.txtMasterPassword)
                ' A message box reports the bad page, yet the page before it still loads.
                Assert.NotNull(said)
                Assert.Equal("first", form.RichTextBox1.Text.TrimEnd())
                form.RichTextBox3.Text = "typed after"
                form.Close()
                ' After a bad page, closing with new text must leave the file exactly as it was
                ' written.
                Assert.Equal(kept, File.ReadAllText(path))
            End Sub)
    End Sub

    <Fact>
    Public Sub AnotherPasswordOpensAnotherFile()
        Run(Sub()
                Dim form As MainForm = Open("first file")
                form.RichTextBox1.Text = "first"
                ' Only Close follows the edit, so closing itself is expected to save the pages.
                form.Close()
                ' A different password maps to a different file, so page one starts empty.
                form = Open("second file")
                Assert.Equal("", form.RichTextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PasswordsDifferingInCaseOrSymbolsOpenTheSameFile()
        Run(Sub()
                Dim form As MainForm = Open("Same-File 42")
                form.RichTextBox1.Text = "shared"
                form.Close()
                ' Case, spaces and symbols do not change the file a password opens: "samefile42!"
                ' reads what "Same-File 42" wrote.
                form = Open("samefile42!")
                Assert.Equal("shared", form.RichTextBox1.Text.TrimEnd())
            End Sub)
    End Sub

    <Fact>
    Public Sub EnterOnAnEmptyBoxAndFunctionKeysOpenTheirOwnFiles()
        Run(Sub()
                Dim form As MainForm = Open("")
                ' Enter on an empty box fills in "returnkey" and opens that file.
                Assert.Equal("returnkey", form.txtMasterPassword.Text)
                Dim returnKeyFile As String = FileOf(form)
                form.Close()
                form = Start()
                ' F1 in the box works the same way with "keyf1" and opens a file other than the
                ' Enter one.
                Raise(form.txtMasterPassword, "OnKeyDown", New KeyEventArgs(Keys.F1))
                Assert.Equal("keyf1", form.txtMasterPassword.Text)
                Assert.True(form.TabControl1.Enabled)
                Assert.NotEqual(returnKeyFile, FileOf(form))
            End Sub)
    End Sub

    <Fact>
    Public Sub RightClickShowsThenHidesTheFilePath()
        Run(Sub()
                Dim form As MainForm = Open("help tests")
                ' A right mouse-down on the form toggles PathLabel, which shows the full path of
                ' the open file.
                Raise(form, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
                Assert.True(form.PathLabel.Visible)
                Assert.Equal(FileOf(form), form.PathLabel.Text)
                ' The file name for the password "help tests" is fixed, so any change in how
                ' passwords map to file names fails this check.
                Assert.EndsWith("\B1NVJ1XJXB1NVJ1XJX.com", form.PathLabel.Text)
                Raise(form, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
                Assert.False(form.PathLabel.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Simple3DesDecryptsWhatItEncrypted()
        Dim cipher As New Simple3Des("PASSWORD")
        Dim secret As String = "{\rtf1 pin 1234}~pg##~"
        Dim encrypted As String = cipher.EncryptData(secret)
        Assert.NotEqual(secret, encrypted)
        ' A new instance built from the same key string decrypts the text, while the ciphertext
        ' differs from the input.
        Assert.Equal(secret, New Simple3Des("PASSWORD").DecryptData(encrypted))
    End Sub

End Class
