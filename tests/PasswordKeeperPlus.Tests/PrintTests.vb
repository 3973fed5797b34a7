Imports System.Drawing.Printing
Imports System.IO
Imports PasswordKeeperPlus

Public Class PrintTests
    Inherits ProgramTest

    ''' <summary>
    ''' Holds the PageSettings of each page printed or previewed, filled by the handler that
    ''' WithText attaches.
    ''' </summary>
    Private ReadOnly Pages As New List(Of PageSettings)

    Private Function WithText(ByVal lines As Integer) As MainForm
        Dim form As MainForm = Open("print tests")
        form.TabControl1.SelectedIndex = 1
        ' Fills tab two (index 1) with numbered lines joined by line feeds: 200 lines overflow one
        ' page, and 3 fit on one.
        form.RichTextBox2.Text = String.Join(vbLf, Enumerable.Range(1, lines).Select(Function(n) "line " & n))
        ' Records every PrintPage event, so Pages.Count is the number of pages rendered.
        AddHandler form.PrintDocument1.PrintPage, Sub(sender, e) Pages.Add(e.PageSettings)
        Return form
    End Function

    <Fact>
    Public Sub PreviewOfALongPageShowsMoreThanOnePage()
        Run(Sub()
                Dim form As MainForm = WithText(200)
                ' The preview is closed as soon as it shows, since the test only counts the pages
                ' rendered for it.
                WhenModal(Sub(preview) preview.Close())
                form.mnuPreview.PerformClick()
                Assert.True(Pages.Count > 1)
                ' The default page setup is portrait.
                Assert.False(Pages(0).Landscape)
            End Sub)
    End Sub

    <Fact>
    Public Sub LandscapePageSetupMakesLandscapePages()
        Run(Sub()
                Dim form As MainForm = WithText(3)
                WhenModal(Sub(setup)
                              ' Checks the Landscape radio button in Page Setup. The setting must
                              ' carry into the later preview.
                              Found(Of RadioButton)(setup, "Landscape").Checked = True
                              Answer(setup, "OK")
                          End Sub)
                form.mnuPageSetup.PerformClick()
                WhenModal(Sub(preview) preview.Close())
                form.mnuPreview.PerformClick()
                Assert.Equal(1, Pages.Count)
                Assert.True(Pages(0).Landscape)
            End Sub)
    End Sub

    <Fact>
    Public Sub PrintAfterAPreviewSendsAJobToThePrinter()
        Run(Sub()
                Dim form As MainForm = WithText(3)
                WhenModal(Sub(preview) preview.Close())
                form.mnuPreview.PerformClick()
                ' Drops the preview's pages so only the print job's pages are counted.
                Pages.Clear()
                ' The printer is expected to write its output as a new file in a PDF folder under
                ' the user profile. Files already there are noted so only the new one counts.
                Dim spool As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
                Directory.CreateDirectory(spool)
                Dim before As String() = Directory.GetFiles(spool)
                WhenModal(Sub(dialog) Answer(dialog, "OK"))
                form.PrintToolButton.PerformClick()
                Assert.Equal(1, Pages.Count)
                Dim printed As String() = {}
                ' Polls for about ten seconds (100 tries, 100 ms apart), because the output file
                ' can appear after the click returns.
                For wait As Integer = 1 To 100
                    printed = Directory.GetFiles(spool).Except(before).ToArray()
                    If printed.Length > 0 Then Exit For
                    Threading.Thread.Sleep(100)
                Next
                Assert.Single(printed)
                ' Removes the printed file so the next run starts with the same folder contents.
                File.Delete(printed(0))
            End Sub)
    End Sub

End Class
