Imports PasswordKeeperPlus

Public Class ColourTests
    Inherits ProgramTest

    ''' <summary>
    ''' Opens a password page holding "red word" and selects its first three characters, "red", so a
    ''' colour change can be checked on exactly that span.
    ''' </summary>
    Private Function Selected() As MainForm
        Dim form As MainForm = Open("colour tests")
        form.RichTextBox1.Text = "red word"
        form.RichTextBox1.Select(0, 3)
        Return form
    End Function

    <Fact>
    Public Sub NamedColourPickedInColorFormColoursTheSelection()
        Run(Sub()
                Dim form As MainForm = Selected()
                Dim picked As Color
                ' ColorForm is shown modally by the colour button, and ShowDialog blocks until it
                ' closes. Clicking swatch Label20 must both pick its BackColor and end the dialog
                ' for the click below to return.
                WhenModal(Sub(colours)
                              Dim swatch As Control = colours.Controls.Find("Label20", True)(0)
                              picked = swatch.BackColor
                              Click(swatch)
                          End Sub)
                Click(form.ColorButtonPanel)
                Assert.NotEqual(Color.Empty, picked)
                ' Reselecting reads back the colour of the three characters. Comparing ToArgb
                ' checks only the colour components, not whether the Color is a named one.
                form.RichTextBox1.Select(0, 3)
                Assert.Equal(picked.ToArgb(), form.RichTextBox1.SelectionColor.ToArgb())
            End Sub)
    End Sub

    <Fact>
    Public Sub MoreColorsOpensTheColourDialog()
        Run(Sub()
                Open("colour tests")
                Dim colours As ColorForm = Global.PasswordKeeperPlus.My.MyProject.Forms.ColorForm
                Dim shown As String = Nothing
                Dim before As Color
                WhenModal(Sub(named)
                              before = colours.MyColor.BackColor
                              ' Panel1 opens a second modal dialog, answered OK here. The label is
                              ' then expected to name the colour MyColor held before that dialog,
                              ' in its ToString form.
                              WhenModal(Sub(dialog) Answer(dialog, "OK"))
                              Click(colours.Panel1)
                              shown = colours.Label10.Text
                              colours.CloseButton.PerformClick()
                          End Sub)
                colours.ShowDialog()
                Assert.Equal("Selected Color = " & before.ToString(), shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClickOnTheColourStripPicksItsPixel()
        Run(Sub()
                Dim form As MainForm = Selected()
                ' The point (170, 8) lies inside the strip image. The pixel read here is what a
                ' left mouse-down at the same point must make the current colour.
                Dim pixel As Color = DirectCast(form.ColorPictureBox.Image, Bitmap).GetPixel(170, 8)
                Raise(form.ColorPictureBox, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 170, 8, 0))
                Assert.Equal(pixel, CurrentColor)
                form.RichTextBox1.Select(0, 3)
                Assert.Equal(pixel.ToArgb(), form.RichTextBox1.SelectionColor.ToArgb())
                ' The strip is not one flat colour, so the match above cannot come from a colour
                ' found anywhere on the strip.
                Assert.NotEqual(DirectCast(form.ColorPictureBox.Image, Bitmap).GetPixel(10, 8), pixel)
            End Sub)
    End Sub

End Class
