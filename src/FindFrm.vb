''' <summary>
''' Find-and-replace dialog that works on the main form's Editor rich text box. The editor's current
''' selection acts as the search cursor shared between the buttons. Find locates a first match,
''' selects it and enables the other buttons. Find Next searches on from that selection. Replace
''' overwrites the selected match and then clicks Find Next itself. Replace All rewrites the whole
''' text in one pass.
''' </summary>
Public Class FindFrm

    Private Sub FindFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Offsets the dialog 200 pixels right of and below the main form's top-left corner.
        Me.Left = MainForm.Left + 200
        Me.Top = MainForm.Top + 200

    End Sub

    Private Sub FindButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindButton.Click
        ' The caret position is the start point only for the case-sensitive search; the other
        ' branch searches from the start of the text.
        Dim found As Integer = MainForm.Editor.SelectionStart

        If chkCase.Checked Then
            found = MainForm.Editor.Find(searchWord.Text, found, RichTextBoxFinds.MatchCase)
        Else
            found = MainForm.Editor.Find(searchWord.Text, 0, RichTextBoxFinds.None)
        End If

        ' Find returns -1 when there is no match, and the selection and button states are then
        ' left unchanged.
        If found = -1 Then
            MsgBox("Can't find word")
            Exit Sub
        End If

        ' Selecting the match with the typed word's length gives Find Next and Replace the range
        ' they work from.
        MainForm.Editor.Select(found, searchWord.Text.Length)
        FindNextButton.Enabled = True
        ReplaceButton.Enabled = True
        ReplaceAllButton.Enabled = True
        MainForm.Editor.ScrollToCaret()
        MainForm.Editor.Focus()

    End Sub

    Private Sub FindNextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindNextButton.Click

        Dim found As Integer = MainForm.Editor.SelectionStart

        If chkCase.Checked Then
            ' Starting one past a selected match keeps Find from returning it again; with no
            ' selection, as after Replace, the search starts at the caret.
            found = MainForm.Editor.Find(searchWord.Text, MainForm.Editor.SelectionStart + Math.Min(MainForm.Editor.SelectionLength, 1), RichTextBoxFinds.MatchCase)
        Else
            found = MainForm.Editor.Find(searchWord.Text, MainForm.Editor.SelectionStart + Math.Min(MainForm.Editor.SelectionLength, 1), RichTextBoxFinds.None)
        End If

        If found = -1 Then
            ' AnyErrors beeps before showing the message.
            AnyErrors("No more matches")
            Exit Sub
        End If

        MainForm.Editor.Select(found, searchWord.Text.Length)
        MainForm.Editor.ScrollToCaret()
        MainForm.Editor.Focus()

    End Sub

    Private Sub ReplaceButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplaceButton.Click

        ' With nothing selected, the click only moves on to the next match. For example, after
        ' "cat" at 10 becomes "dog", the caret sits at 13 with an empty selection, so Find Next
        ' searches from 13.
        If (MainForm.Editor.SelectedText <> "") Then
            MainForm.Editor.SelectedText = ReplaceWord.Text
        End If

        FindNextButton.PerformClick()
    End Sub

    Private Sub ReplaceAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplaceAllButton.Click

        ' Assigning Text replaces the whole content, so the selection is saved here and restored
        ' afterwards.
        Dim Ssel As Integer = MainForm.Editor.SelectionStart
        Dim Slen As Integer = MainForm.Editor.SelectionLength

        If (chkCase.Checked) Then
            ' Both words are trimmed first. Binary matches case exactly, while Text ignores case.
            MainForm.Editor.Text = Replace(MainForm.Editor.Text, searchWord.Text.Trim(), ReplaceWord.Text.Trim(), _
                               Compare:=CompareMethod.Binary)
        Else
            MainForm.Editor.Text = Replace(MainForm.Editor.Text, searchWord.Text.Trim(), ReplaceWord.Text.Trim(), _
                               Compare:=CompareMethod.Text)

        End If
        MainForm.Editor.SelectionStart = Ssel
        MainForm.Editor.SelectionLength = Slen

    End Sub

    Public Sub AnyErrors(ByVal Er As String)

        ' Blank or whitespace-only messages produce no beep and no box.
        If Er.Trim.Length > 0 Then
            Beep()
            MessageBox.Show(Er & vbCrLf, "Qbank", _
                    MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub
End Class
