Imports Microsoft.Win32
Imports System.Security.Cryptography

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Documentation Menu Items"
    
    ''' <summary>
    ''' Process.Start hands the relative file name to the shell, so the PDF is looked up in the
    ''' current working directory and opened with whatever program is associated with .pdf files.
    ''' Any failure, whether the file is missing or no viewer is registered, shows the same
    ''' not-found message.
    ''' </summary>
    Private Sub mnuDocumentation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDocumentation.Click
        Try
            Process.Start("PasswordKeeperPlus.pdf")
        Catch ex As Exception
            MsgBox("PasswordKeeperPlus.pdf not found. Documentation not available.", MsgBoxStyle.Exclamation, Text)
        End Try
    End Sub
#End Region

    Private Sub ResetCounterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetCounterButton.Click
        ' Save writes the zeroed counter to the user settings store immediately rather than
        ' leaving it only in memory.
        My.Settings.UsageCount1 = 0
        My.Settings.Save()
    End Sub

#Region "Change Font Size"
    
    Private Sub LabelSmallText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelSmallText.Click
        ' The new font takes its family from RichTextBox1 rather than from the Editor, and this
        ' constructor gives Regular style. Bold or italic on the selection is therefore dropped.
        ' With nothing selected, the font applies to text typed next at the caret.
        Editor.SelectionFont = New Font(RichTextBox1.Font.Name, 10)
    End Sub

    Private Sub LabelMediumText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMediumText.Click
        Editor.SelectionFont = New Font(RichTextBox1.Font.Name, 16)
    End Sub

    Private Sub LabelLargeText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelLargeText.Click
        Editor.SelectionFont = New Font(RichTextBox1.Font.Name, 20)
    End Sub

    Private Sub LabelAllText_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelSmallText.MouseEnter, LabelMediumText.MouseEnter, LabelLargeText.MouseEnter
        ' The late-bound sender must expose BorderStyle.
        sender.BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub LabelAllText_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelSmallText.MouseLeave, LabelMediumText.MouseLeave, LabelLargeText.MouseLeave
        ' Setting BorderStyle on an Object works only through late binding, so this relies on
        ' Option Strict being off.
        sender.BorderStyle = BorderStyle.None
    End Sub
#End Region

    Private Sub mnuSetDefaultFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetDefaultFont.Click
        Try
            ' The dialog starts from RichTextBox1's current font and colour, and sizes are limited
            ' to 8–24 points.
            With FontDialog1
                .Font = RichTextBox1.Font
                .Color = RichTextBox1.ForeColor
                .ShowColor = True
                .ShowEffects = True
                .AllowScriptChange = True
                .AllowSimulations = False
                .AllowVectorFonts = False
                .AllowVerticalFonts = False
                .FixedPitchOnly = False
                .FontMustExist = True
                .MaxSize = 24
                .MinSize = 8

                ' Settings and all ten boxes change only on OK. Cancel leaves everything as it
                ' was.
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    My.Settings.TextColor = .Color
                    My.Settings.fnt = .Font
                    RichTextBox1.Font = .Font
                    RichTextBox2.Font = .Font
                    RichTextBox3.Font = .Font
                    RichTextBox4.Font = .Font
                    RichTextBox5.Font = .Font
                    RichTextBox6.Font = .Font
                    RichTextBox7.Font = .Font
                    RichTextBox8.Font = .Font
                    RichTextBox9.Font = .Font
                    RichTextBox10.Font = .Font

                    RichTextBox1.ForeColor = .Color
                    RichTextBox2.ForeColor = .Color
                    RichTextBox3.ForeColor = .Color
                    RichTextBox4.ForeColor = .Color
                    RichTextBox5.ForeColor = .Color
                    RichTextBox6.ForeColor = .Color
                    RichTextBox7.ForeColor = .Color
                    RichTextBox8.ForeColor = .Color
                    RichTextBox9.ForeColor = .Color
                    RichTextBox10.ForeColor = .Color

                End If
            End With
        Catch ex As Exception
            ' Any exception raised while configuring or applying the dialog is reported to the
            ' user here instead of propagating.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    Private Sub mnuSetDefaultColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetDefaultColor.Click
        ' Applies whatever CurrentColor holds once ColorForm closes.
        ColorForm.ShowDialog()
        RichTextBox1.ForeColor = CurrentColor
        RichTextBox2.ForeColor = CurrentColor
        RichTextBox3.ForeColor = CurrentColor
        RichTextBox4.ForeColor = CurrentColor
        RichTextBox5.ForeColor = CurrentColor
        RichTextBox6.ForeColor = CurrentColor
        RichTextBox7.ForeColor = CurrentColor
        RichTextBox8.ForeColor = CurrentColor
        RichTextBox9.ForeColor = CurrentColor
        RichTextBox10.ForeColor = CurrentColor
        ' Only TextColor is stored here. The font setting written by the font dialog path is left
        ' untouched.
        My.Settings.TextColor = CurrentColor
    End Sub

    Private Sub mnuSetPageTitles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetPageTitles.Click
        PageTitlesForm.ShowDialog()
    End Sub

#Region "Timer"

    Private Sub ColorPictureBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ColorPictureBox.MouseDown
        ' GetPixel reads bitmap coordinates, so the click position matches the intended pixel only
        ' when the image is drawn unscaled from the box's top-left corner.
        Dim bmp As Bitmap = DirectCast(ColorPictureBox.Image, Bitmap)
        Dim pixel As Color = Color.Black
        Try
            pixel = bmp.GetPixel(e.X, e.Y)
            ' Clicks on this exact near-white pixel are ignored, so the selection colour and
            ' CurrentColor stay unchanged.
            If pixel = Color.FromArgb(255, 250, 250, 250) Then Return   'we don't want this color.
        Catch ex As Exception
            ' A click outside the bitmap's bounds makes GetPixel throw, and the click is then
            ' ignored.
            Return
        End Try
        CurrentColor = pixel
        Editor.SelectionColor = CurrentColor
        ' Collapsing the selection leaves the caret at the selection start, so the recoloured text
        ' is no longer highlighted.
        Editor.SelectionLength = 0
    End Sub

    Private Sub SaveTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveTimer.Tick
        ' The text is snapshotted before saving. If edits arrive while SaveUserDoc runs, the
        ' snapshot no longer matches them, so the next tick saves again.
        Dim s As String = CurrentAllText()
        If s = AllText Then Return
        Me.Cursor = Cursors.WaitCursor
        SaveUserDoc()
        ' AllText advances only after SaveUserDoc returns. For example, if a tick sees "abc" while
        ' AllText holds "ab", it saves and then records "abc", so following ticks skip until the
        ' text changes again.
        AllText = s
        Me.Cursor = Cursors.Arrow
    End Sub

#End Region

    ''' <summary>
    ''' The handler draws nothing, so the panel shows only its default painting.
    ''' </summary>
    Private Sub BoldPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles BoldPanel.Paint

    End Sub
End Class
