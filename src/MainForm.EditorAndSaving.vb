Imports System.ComponentModel
Imports System.IO
Imports System.Security.Cryptography
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Text.RegularExpressions
Imports System.IO.StreamReader

Imports System


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the stamp as long time, a space, then long date in the current culture. Select(x, 0)
    ''' collapses any selection so the stamp is inserted at the caret without replacing text, and
    ''' the caret is then moved past it: at caret 5 with a 22-character stamp it ends at 27.
    ''' </summary>
    Private Sub mnuInsertTimeDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInsertTimeDate.Click
        Dim TimeDate As String = Date.Now.ToLongTimeString & " " & Date.Now.ToLongDateString
        Dim x As Integer = Editor.SelectionStart
        Editor.Select(x, 0)
        Editor.SelectedText = TimeDate
        Editor.SelectionLength = 0
        Editor.SelectionStart = x + TimeDate.Length

    End Sub

    ''' <summary>
    ''' Flips the active page's wrap and the menu check together, then copies the new value to all
    ''' ten boxes so every page matches whichever tab is selected next.
    ''' </summary>
    Private Sub mnuWordWrap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWordWrap.Click

        Editor.WordWrap = Not (Editor.WordWrap)
        mnuWordWrap.Checked = Not (mnuWordWrap.Checked)
        RichTextBox1.WordWrap = Editor.wordwrap
        RichTextBox2.WordWrap = Editor.wordwrap
        RichTextBox3.WordWrap = Editor.wordwrap
        RichTextBox4.WordWrap = Editor.wordwrap
        RichTextBox5.WordWrap = Editor.wordwrap
        RichTextBox6.WordWrap = Editor.wordwrap
        RichTextBox7.WordWrap = Editor.wordwrap
        RichTextBox8.WordWrap = Editor.wordwrap
        RichTextBox9.WordWrap = Editor.wordwrap
        RichTextBox10.WordWrap = Editor.wordwrap
    End Sub
    ''' <summary>
    ''' Replacing SelectedText rewrites only the selected span; with no selection an empty string is
    ''' inserted and the text is unchanged.
    ''' </summary>
    Private Sub mnuConvertToUpper_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuConvertToUpper.Click
        Editor.SelectedText = Editor.SelectedText.ToUpper

    End Sub

    Private Sub mnuConvertToLower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConvertToLower.Click
        Editor.SelectedText = Editor.SelectedText.ToLower

    End Sub

    ''' <summary>
    ''' Runs each time the Edit menu opens, so the Undo and Redo captions name the action the active
    ''' box would undo or redo right now, and an empty action name disables the item.
    ''' </summary>
    Private Sub mnuEdit_DropDownOpened(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEdit.DropDownOpened

        ' Change Undo menu text according to the edit action and enable/disable it
        If Editor.UndoActionName <> "" Then
            mnuUndo.Text = "Undo " & Editor.UndoActionName
            mnuUndo.Enabled = True
        Else
            mnuUndo.Text = "Undo"
            mnuUndo.Enabled = False
        End If

        ' Change Redo menu text according to the undone action and enable/disable it
        If Editor.RedoActionName <> "" Then
            mnuRedo.Text = "Redo " & Editor.RedoActionName
            mnuRedo.Enabled = True
        Else
            mnuRedo.Text = "Redo"
            mnuRedo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' SelectionFont is Nothing when the selection spans several fonts; the dialog then opens with
    ''' no preset font. ShowApply enables the Apply button handled by FontDialog1_Apply.
    ''' </summary>
    Private Sub mnuSetFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetFont.Click

        If Editor.SelectionFont IsNot Nothing Then
            FontDialog1.Font = Editor.SelectionFont
        Else
            FontDialog1.Font = Nothing
        End If

        FontDialog1.ShowApply = True

        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' On OK the font and the dialog's colour go to the selection, and the font's
                ' TypeConverter text, such as "Calibri, 24pt", is added to FontsComboBox in the
                ' same form as the entries seeded in MainForm_Load; each OK adds an entry even
                ' when the same text is already listed.
                Editor.SelectionFont = FontDialog1.Font
                Editor.SelectionColor = FontDialog1.Color

                Dim tc As TypeConverter = TypeDescriptor.GetConverter(GetType(Font))

                Debug.Print(tc.ConvertToString(FontDialog1.Font))

                FontsComboBox.Items.Add(tc.ConvertToString(FontDialog1.Font))
            End If
        Catch ex As Exception

            ' Errors from the dialog are reported through AnyErrors instead of leaving the
            ' handler.
            AnyErrors(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Fires on the dialog's Apply button while it is still open, so the selection shows the choice
    ''' before OK.
    ''' </summary>
    Private Sub FontDialog1_Apply(ByVal sender As Object, ByVal e As EventArgs) Handles FontDialog1.Apply

        ' A copy: under Mono the dialog disposes its fonts as the choice in it changes.
        Editor.SelectionFont = New Font(FontDialog1.Font, FontDialog1.Font.Style)
    End Sub

    ''' <summary>
    ''' This and the toolbar buttons and panels below only forward to the matching menu item through
    ''' PerformClick, so each command's checks live once, in its menu handler.
    ''' </summary>
    Private Sub PrintToolButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolButton.Click
        mnuPrint.PerformClick()

    End Sub
    Private Sub UndoToolButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UndoToolButton.Click
        mnuUndo.PerformClick()

    End Sub

    Private Sub RedoToolButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RedoToolButton.Click
        mnuRedo.PerformClick()

    End Sub

    Private Sub CutToolButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CutToolButton.Click
        mnuCut.PerformClick()

    End Sub

    Private Sub CopyToolButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToolButton.Click
        mnuCopy.PerformClick()

    End Sub

    Private Sub PasteToolButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PasteToolButton.Click
        mnuPaste.PerformClick()

    End Sub

    Private Sub FindToolButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FindToolButton.Click
        mnuFind.PerformClick()

    End Sub

    Private Sub HelpToolButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HelpToolButton.Click
        mnuDocumentation.PerformClick()

    End Sub


    Function encodeString(ByVal S As String) As String
        Dim strcode As String = ""
        Dim encodedStr As String = ""
        Dim MarkerCode As String = "/*/*/"

        For i As Integer = 1 To S.Length
            strcode = strcode & (Int(9 * Rnd()) + 1)
        Next

        For ival As Integer = 0 To S.Length - 1
            encodedStr = encodedStr & Chr(Asc(S.Substring(ival, 1)) + Val(strcode.Substring(ival, 1)))
        Next

        Return MarkerCode & strcode & MarkerCode & encodedStr

    End Function
    Function DecodeString(ByVal S As String) As String
        Dim ival As Integer = 0
        Dim indexOfEndbreck As Integer = 0
        Dim startOfString As Integer = 0
        Dim strcode As String
        Dim MarkerCode As String = "/*/*/"
        startOfString = MarkerCode.Length

        Dim markerCode2 As String

        Dim realString As String
        If S.Substring(0, startOfString) = MarkerCode Then
            ' File does start with correct markercode
            indexOfEndbreck = S.IndexOf(MarkerCode, startOfString + 1)
            If indexOfEndbreck > 0 Then
                ' End MarkerCode found.
                strcode = S.Substring(startOfString, (indexOfEndbreck - startOfString))

                ' Reads exactly as many characters after the second marker as there are digits;
                ' anything beyond them is ignored.
                markerCode2 = S.Substring(indexOfEndbreck + startOfString, strcode.Length)
                realString = ""
                For ival = 0 To strcode.Length - 1
                    realString = realString & Chr(Asc(markerCode2.Substring(ival, 1)) - Val(strcode.Substring(ival, 1)))
                Next

                Return realString
            Else
                Return "bad file"
            End If

        Else
            Return "bad file"
        End If

    End Function
    ''' <summary>
    ''' An empty password shows a message and returns an empty string. Otherwise the text goes to
    ''' Simple3Des keyed by the trimmed password; MasterPW has already passed CleanInput, so the
    ''' trim changes nothing for it.
    ''' </summary>
    Private Function DoEncoding(ByVal PlainText As String, ByVal PW As String) As String

        If PW = String.Empty Then
            MsgBox("The password is not declared")
            Return ""

        Else

            Dim s3 As New Simple3Des(PW.Trim)
            Return s3.EncryptData(PlainText)
        End If

    End Function
    ''' <summary>
    ''' Only a CryptographicException is caught; it is reported and an empty string comes back. Any
    ''' other exception from DecryptData propagates to the caller.
    ''' </summary>
    Private Function DoDecoding(ByVal cipherText As String, ByVal PW As String) As String

        Dim s3 As New Simple3Des(PW)

        Try
            Return s3.DecryptData(cipherText)
        Catch cex As System.Security.Cryptography.CryptographicException
            MsgBox("The data could not be decrypted with the given password.")
        End Try

        Return ""

    End Function
    Private Sub SaveToolButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveToolButton.Click
        SaveUserDoc()

    End Sub
    ''' <summary>
    ''' Xor flips only the bold bit and keeps the rest: Bold|Italic becomes Italic, and Italic
    ''' becomes Bold|Italic. Nothing happens when SelectionFont is Nothing, as with a selection of
    ''' mixed fonts.
    ''' </summary>
    Private Sub mnuBold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBold.Click

        If Editor.SelectionFont IsNot Nothing Then

            Dim currentFont As System.Drawing.Font = Editor.SelectionFont
            Dim newFontStyle As System.Drawing.FontStyle

            newFontStyle = currentFont.Style Xor FontStyle.Bold

            Editor.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)
        End If

    End Sub

    ''' <summary>
    ''' Same toggle as mnuBold_Click, on the italic bit.
    ''' </summary>
    Private Sub mnuItalic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItalic.Click

        If Editor.SelectionFont IsNot Nothing Then

            Dim currentFont As System.Drawing.Font = Editor.SelectionFont
            Dim newFontStyle As System.Drawing.FontStyle

            newFontStyle = currentFont.Style Xor FontStyle.Italic

            Editor.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as mnuBold_Click, on the underline bit.
    ''' </summary>
    Private Sub mnuUnderline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUnderline.Click

        If Editor.SelectionFont IsNot Nothing Then

            Dim currentFont As System.Drawing.Font = Editor.SelectionFont
            Dim newFontStyle As System.Drawing.FontStyle

            newFontStyle = currentFont.Style Xor FontStyle.Underline

            Editor.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)
        End If
    End Sub
    ''' <summary>
    ''' Empty or whitespace-only messages are ignored; anything else beeps and shows in a box titled
    ''' with the form's text.
    ''' </summary>
    Sub AnyErrors(ByVal Er As String)

        If Er.Trim.Length > 0 Then
            Beep()
            MessageBox.Show(Er & vbCrLf, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If


    End Sub
    ''' <summary>
    ''' Turns the listed text back into a Font with the same converter that wrote it in
    ''' mnuSetFont_Click, for example Comic Sans MS, 12pt, style=Italic.
    ''' </summary>
    Private Sub FontsComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontsComboBox.SelectedIndexChanged

        Dim tc As TypeConverter = TypeDescriptor.GetConverter(GetType(Font))

        Editor.SelectionFont = tc.ConvertFromString(FontsComboBox.SelectedItem.ToString)

    End Sub

    ''' <summary>
    ''' Writes all ten pages, each followed by pageDivider, as one encrypted line, overwriting the
    ''' file named by Filename. Filename is empty until OpenMasterFile derives it, and again after a
    ''' failed load, which is when the password prompt appears instead.
    ''' </summary>
    Private Sub ButnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButnSave.Click

        Debug.Print(sender.ToString)


        Dim pagesText As String
        pagesText = RichTextBox1.Rtf & pageDivider & RichTextBox2.Rtf & pageDivider & RichTextBox3.Rtf _
                  & pageDivider & RichTextBox4.Rtf & pageDivider & RichTextBox5.Rtf & pageDivider _
                  & RichTextBox6.Rtf & pageDivider & RichTextBox7.Rtf & pageDivider & RichTextBox8.Rtf & pageDivider _
                  & RichTextBox9.Rtf & pageDivider & RichTextBox10.Rtf & pageDivider

        If Filename.Length > 0 Then
            Dim tempFn1 As Integer = FreeFile()
            FileOpen(tempFn1, Filename, OpenMode.Output)

            PrintLine(tempFn1, DoEncoding(pagesText, MasterPW))
            FileClose(tempFn1)
            ButnSave.Visible = False
            SavedLabel.Visible = True
            ' DoEvents repaints between steps so the label visibly types out ..saved one character
            ' at a time; the one-second pause then blocks the form before the label hides.
            Application.DoEvents()

            Dim ds As String = "..saved"
            SavedLabel.Visible = True
            For i As Integer = 1 To ds.Length
                SavedLabel.Text = ds.Substring(0, i)
                Application.DoEvents()
            Next
            pauseSec(1)
            SavedLabel.Visible = False
            Application.DoEvents()
        Else
            MsgBox("Please enter Master Password.")
        End If


        ' The click moved focus to the button, so focus goes back to the box of the tab last
        ' recorded by TabControl1_SelectedIndexChanged.
        Select Case tabIndexValue
            Case 0
                RichTextBox1.Focus()
            Case 1
                RichTextBox2.Focus()
            Case 2
                RichTextBox3.Focus()
            Case 3
                RichTextBox4.Focus()
            Case 4
                RichTextBox5.Focus()
            Case 5
                RichTextBox6.Focus()
            Case 6
                RichTextBox7.Focus()
            Case 7
                RichTextBox8.Focus()
            Case 8
                RichTextBox9.Focus()
            Case 9
                RichTextBox10.Focus()
        End Select

    End Sub


    ''' <summary>
    ''' Enter opens the file named by the typed password, and Handled keeps the keystroke out of the
    ''' box. A blank entry is replaced by a fixed text, so it does not reach OpenMasterFile's
    ''' empty-password designator.
    ''' </summary>
    Private Sub txtMasterPassword_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMasterPassword.KeyPress

        If eventArgs.KeyChar = ControlChars.Cr Then
            eventArgs.Handled = True
            If txtMasterPassword.Text.Trim = String.Empty Then
                txtMasterPassword.Text = "returnkey"
            End If
            OpenMasterFile()
        End If

    End Sub

    Private Sub txtMasterPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMasterPassword.KeyDown

        ' Each function key puts its own fixed text in the password box and opens at once, so
        ' twelve files can be reached without typing.
        Select Case e.KeyCode
            Case Keys.F1
                txtMasterPassword.Text = "keyf1"
                OpenMasterFile()
            Case Keys.F2
                txtMasterPassword.Text = "keyf2"
                OpenMasterFile()
            Case Keys.F3
                txtMasterPassword.Text = "keyf3"
                OpenMasterFile()
            Case Keys.F4
                txtMasterPassword.Text = "keyf4"
                OpenMasterFile()
            Case Keys.F5
                txtMasterPassword.Text = "keyf5"
                OpenMasterFile()
            Case Keys.F6
                txtMasterPassword.Text = "keyf6"
                OpenMasterFile()
            Case Keys.F7
                txtMasterPassword.Text = "keyf7"
                OpenMasterFile()
            Case Keys.F8
                txtMasterPassword.Text = "keyf8"
                OpenMasterFile()
            Case Keys.F9
                txtMasterPassword.Text = "keyf9"
                OpenMasterFile()
            Case Keys.F10
                txtMasterPassword.Text = "keyf10"
                OpenMasterFile()
            Case Keys.F11
                txtMasterPassword.Text = "keyf11"
                OpenMasterFile()
            Case Keys.F12
                txtMasterPassword.Text = "keyf12"
                OpenMasterFile()
        End Select
    End Sub

    ''' <summary>
    ''' Keeps only ASCII letters and digits: ab-c 1! becomes abc1. OpenMasterFile upper-cases before
    ''' calling it, so every character left is one its lookup string contains.
    ''' </summary>
    Function CleanInput(ByVal strIn As String) As String
        ' Replace invalid characters with empty strings.
        Return Regex.Replace(strIn, "[^A-Za-z0-9]", "")
    End Function

    ''' <summary>
    ''' Shows the prompt on click; OpenMasterFile hides it again.
    ''' </summary>
    Private Sub txtMasterPassword_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtMasterPassword.MouseClick

        EnterYourMasterPasswordPromtLabel.Visible = True
    End Sub

    ''' <summary>
    ''' Same layout ButnSave_Click and SaveUserDoc write: ten RTF pages, each followed by
    ''' pageDivider, the last included. SaveTimer_Tick and MainForm_FormClosing compare it with
    ''' AllText to decide whether a save is needed.
    ''' </summary>
    Private Function CurrentAllText() As String

        Return RichTextBox1.Rtf & pageDivider & RichTextBox2.Rtf & pageDivider & RichTextBox3.Rtf _
                  & pageDivider & RichTextBox4.Rtf & pageDivider & RichTextBox5.Rtf & pageDivider _
                  & RichTextBox6.Rtf & pageDivider & RichTextBox7.Rtf & pageDivider & RichTextBox8.Rtf & pageDivider _
                  & RichTextBox9.Rtf & pageDivider & RichTextBox10.Rtf & pageDivider

    End Function
    ''' <summary>
    ''' Same write and label animation as ButnSave_Click, but with an empty Filename it skips the
    ''' file and any message and only restores focus, so timer and exit saves do nothing before a
    ''' file is chosen or after a failed load.
    ''' </summary>
    Private Sub SaveUserDoc()

        If Filename.Length > 0 Then
            Dim tempFn1 As Integer = FreeFile()
            FileOpen(tempFn1, Filename, OpenMode.Output)

            PrintLine(tempFn1, DoEncoding(CurrentAllText(), MasterPW))
            FileClose(tempFn1)

            SavedLabel.Visible = True

            Application.DoEvents()

            Dim ds As String = "..saved"
            SavedLabel.Visible = True
            For i As Integer = 1 To ds.Length
                SavedLabel.Text = ds.Substring(0, i)
                Application.DoEvents()
            Next
            pauseSec(1)
            SavedLabel.Visible = False
            Application.DoEvents()

        End If


        Select Case tabIndexValue
            Case 0
                RichTextBox1.Focus()

            Case 1
                RichTextBox2.Focus()
            Case 2
                RichTextBox3.Focus()
            Case 3
                RichTextBox4.Focus()
            Case 4
                RichTextBox5.Focus()
            Case 5
                RichTextBox6.Focus()
            Case 6
                RichTextBox7.Focus()
            Case 7
                RichTextBox8.Focus()
            Case 8
                RichTextBox9.Focus()
            Case 9
                RichTextBox10.Focus()

        End Select

    End Sub

    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseButton.Click
        Close()
    End Sub
    ''' <summary>
    ''' Sleeps the UI thread; S is in seconds, so 1 gives 1000 ms and 0.5 gives 500. The form cannot
    ''' repaint or respond meanwhile.
    ''' </summary>
    Public Sub pauseSec(ByVal S As Double)
        System.Threading.Thread.Sleep(CInt(S * 1000))
    End Sub

    Private Sub RichTextBoxAll_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox1.KeyDown, RichTextBox2.KeyDown, _
        RichTextBox3.KeyDown, RichTextBox4.KeyDown, RichTextBox5.KeyDown, RichTextBox6.KeyDown, _
        RichTextBox7.KeyDown, RichTextBox8.KeyDown, RichTextBox9.KeyDown, RichTextBox10.KeyDown

    End Sub

    Private Sub RichTextBoxAll_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged, RichTextBox2.TextChanged, _
        RichTextBox3.TextChanged, RichTextBox4.TextChanged, RichTextBox5.TextChanged, RichTextBox6.TextChanged, _
        RichTextBox7.TextChanged, RichTextBox8.TextChanged, RichTextBox9.TextChanged, RichTextBox10.TextChanged

    End Sub

    ''' <summary>
    ''' Keeps Editor pointing at the visible page's box so every edit, format and colour command
    ''' acts on it, and stores the index for the refocus after a save. An index outside 0 to 9
    ''' leaves Editor unchanged.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged


        tabIndexValue = TabControl1.SelectedIndex

        Select Case TabControl1.SelectedIndex
            Case 0
                Editor = RichTextBox1
            Case 1
                Editor = RichTextBox2
            Case 2
                Editor = RichTextBox3
            Case 3
                Editor = RichTextBox4
            Case 4
                Editor = RichTextBox5
            Case 5
                Editor = RichTextBox6
            Case 6
                Editor = RichTextBox7
            Case 7
                Editor = RichTextBox8
            Case 8
                Editor = RichTextBox9
            Case 9
                Editor = RichTextBox10
        End Select

    End Sub

    ''' <summary>
    ''' The selection takes whatever CurrentColor holds once ColorForm closes, then collapses.
    ''' </summary>
    Private Sub ColorButtonPanel_Click(sender As Object, e As EventArgs) Handles ColorButtonPanel.Click
        ColorForm.ShowDialog()
        Editor.SelectionColor = CurrentColor
        Editor.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' These panels forward to menu items, like the toolbar buttons above.
    ''' </summary>
    Private Sub FontPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontPanel.Click
        mnuSetFont.PerformClick()
    End Sub

    Private Sub SearchPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchPanel.Click
        mnuFind.PerformClick()

    End Sub

    Private Sub UnderlinePanel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UnderlinePanel.Click
        mnuUnderline.PerformClick()
    End Sub

    Private Sub ItalicsPanel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ItalicsPanel.Click
        mnuItalic.PerformClick()
    End Sub

    Private Sub BoldPanel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BoldPanel.Click
        mnuBold.PerformClick()
    End Sub

    Private Sub PrintPanel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintPanel.Click
        mnuPrint.PerformClick()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        AboutBox1.ShowDialog()
    End Sub


End Class
