Imports System.IO
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports PasswordKeeperPlus.Controls.RichTextBox.Extensions
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "form controls"

    ''' <summary>
    ''' Saves the pages only when they differ from AllText, the text last loaded or saved, then
    ''' stores the font and colour of RichTextBox1 and all ten tab titles, writing the settings at
    ''' once.
    ''' </summary>
    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim currentText As String = CurrentAllText()
        If AllText <> currentText Then
            Me.Cursor = Cursors.WaitCursor
            SaveUserDoc()
            AllText = currentText
            Me.Cursor = Cursors.Arrow
        End If
        My.Settings.fnt = RichTextBox1.Font
        My.Settings.TextColor = RichTextBox1.ForeColor
        My.Settings.T1 = TabPage1.Text
        My.Settings.T2 = TabPage2.Text
        My.Settings.T3 = TabPage3.Text
        My.Settings.T4 = TabPage4.Text
        My.Settings.T5 = TabPage5.Text
        My.Settings.T6 = TabPage6.Text
        My.Settings.T7 = TabPage7.Text
        My.Settings.T8 = TabPage8.Text
        My.Settings.T9 = TabPage9.Text
        My.Settings.T10 = TabPage10.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Keeps the tab control 40 pixels narrower and 230 shorter than the form and sizes every box
    ''' to page one: at 1000 by 700 the tabs become 960 by 470. Setting Width below 800 raises
    ''' SizeChanged again, which reruns this layout at the clamped width.
    ''' </summary>
    Private Sub MainForm_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        TabControl1.Width = Me.Width - 40
        TabControl1.Height = Me.Height - 230
        TabPage1.Size = TabControl1.Size
        RichTextBox1.Size = TabPage1.Size
        RichTextBox2.Size = TabPage1.Size
        RichTextBox3.Size = TabPage1.Size
        RichTextBox4.Size = TabPage1.Size
        RichTextBox5.Size = TabPage1.Size
        RichTextBox6.Size = TabPage1.Size
        RichTextBox7.Size = TabPage1.Size
        RichTextBox8.Size = TabPage1.Size
        RichTextBox9.Size = TabPage1.Size
        RichTextBox10.Size = TabPage1.Size
        If Me.Width < 800 Then Me.Width = 800
    End Sub

    Private Sub MainForm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' A right-click on the form's own surface toggles a label showing the current data file
        ' path, refreshed each time it is shown.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If PathLabel.Visible Then
                PathLabel.Visible = False
            Else
                PathLabel.Visible = True
                PathLabel.Text = Filename
            End If
        End If
    End Sub

    Private Sub MainForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Focus requested during Load, before the window is visible, does not take, so it is set
        ' again here.
        txtMasterPassword.Focus()
    End Sub

    ''' <summary>
    ''' Starts locked: tabs, toolbar and formatting group stay disabled until OpenMasterFile runs.
    ''' Autosave is armed at once with a one-minute interval, and SaveTimer_Tick's save writes
    ''' nothing while Filename is empty. The seeded font entries use the TypeConverter text that
    ''' FontsComboBox_SelectedIndexChanged parses back.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PathLabel.Visible = False   'studio does not allow anything other than a blank initially set in properties
        PathLabel.Text = ""
        TabControl1.Enabled = False
        ToolStripStatusLabel1.Text = Space(10)
        ToolStripStatusLabel2.Text = Space(10)
        ButnSave.Visible = False
        dateTimeLabel.Text = "PasswordKeeperPlus " & DateTime.Now
        Editor = RichTextBox1
        Editor.WordWrap = False
        mnuWordWrap.Checked = False
        ToolStrip1.Enabled = False
        GroupBox1.Enabled = False
        SaveTimer.Interval = 60000 '60000= 1 min
        SaveTimer.Enabled = True
        FontsComboBox.Items.Add("Calibri, 15.75pt")
        FontsComboBox.Items.Add("Calibri, 24pt")
        FontsComboBox.Items.Add("Comic Sans MS, 12pt, style=Italic")
        FontsComboBox.Items.Add("Comic Sans MS, 15.75pt, style=Italic")
' Target of GoTo Restart after a registration attempt; regcode is set from the literal below and
' matched against two exact strings, with anything else falling to Case Else.
Restart:
        Dim regcode = "no registration required"
        Select Case regcode
            Case "No Registration"  'user is in Evaluation Mode
                Dim ucount As Integer = My.Settings.UsageCount1
                ' Past MaxCount the registration dialog opens; quitProgram closes the form,
                ' otherwise the whole check runs again from Restart.
                If ucount > MaxCount Then
                    Dim msg As String
                    msg = "Your evaluation period of 10 attempts has expired. You can obtain a Registration Key by purchasing Password Keeper."
                    MessageBox.Show(msg, MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    RegistrationForm.ShowDialog()
                    If quitProgram Then
                        Me.Close()
                        Exit Sub
                    Else
                        GoTo Restart
                    End If
                Else
                    Me.Show()
                    EvaluationForm.ShowDialog()
                    If RegistrationSuccessfull Then
                        regcode = GetRegistrationCode()
                    Else
                        Evaluation = True
                        ' The count is raised and saved only when registration did not succeed,
                        ' and the message shows the new value, so a stored 3 reads 4/10.
                        Dim current As Integer = ucount + 1
                        regcode = "Evaluating Password Keeper.  You have used this software " & current.ToString & _
                            "/10 times. Purchase TOUCH to get a Registration Key at " & WebAddress & "."
                        ucount += 1
                        My.Settings.UsageCount1 = ucount
                        My.Settings.Save()
                    End If
                End If

            Case "Bad Registration"
                Dim msg As String
                msg = "The product registration key is invalid.  Please purchase Password Keeper and obtain a valid registration key."
                MessageBox.Show(msg, MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
                Exit Sub

            Case Else

                ' A non-empty regcode is shown as the registration code; only an empty one shows
                ' the evaluation text.
                If regcode.Length > 0 Then
                    RegCodeLabel.Text = "Registration Code: " & regcode
                Else
                    RegCodeLabel.Text = "Evaluation Period Active"
                End If

        End Select
        ' Saved font, colour and tab titles are applied on every path that reaches this point.
        SetFont()
        TabPage1.Text = My.Settings.T1
        TabPage2.Text = My.Settings.T2
        TabPage3.Text = My.Settings.T3
        TabPage4.Text = My.Settings.T4
        TabPage5.Text = My.Settings.T5
        TabPage6.Text = My.Settings.T6
        TabPage7.Text = My.Settings.T7
        TabPage8.Text = My.Settings.T8
        TabPage9.Text = My.Settings.T9
        TabPage10.Text = My.Settings.T10
        txtMasterPassword.Focus()
    End Sub

    ''' <summary>
    ''' Turns the typed password into MasterPW and a file name, then loads and decrypts that file
    ''' into the ten pages, or blanks them when no file exists. The tab control is enabled first and
    ''' the toolbar and group box at the end, so the early return on a bad file leaves those two
    ''' disabled.
    ''' </summary>
    Private Sub OpenMasterFile()
        Dim ALPHACHARS As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789"
        Dim NUMCHAR As String = "ZTUK1A3BO52N8CSVQWXJ96IDYFLHG7P4MRE0"
        Dim TextBuffer As String
        MasterPW = CleanInput(txtMasterPassword.Text.ToUpper)
        EnterYourMasterPasswordPromtLabel.Visible = False
        TabControl1.Enabled = True
        RichTextBox1.Focus()
        Dim filedesignator As String = ""
        ' Upper-casing plus CleanInput leave only A-Z and 0-9, so each character is found in
        ' ALPHACHARS and replaced by the NUMCHAR character at the same position, giving a
        ' designator as long as the password. An empty cleaned password uses a fixed designator.
        If MasterPW.Length > 0 Then
            For i As Integer = 0 To (MasterPW.Length - 1)
                Dim C As Char = MasterPW.Substring(i)
                Dim x As Integer = ALPHACHARS.IndexOf(C)
                If x > -1 Then
                    filedesignator += NUMCHAR.Substring(x, 1)
                End If
            Next
        Else
            filedesignator = "Pk2011j"
        End If
        ' The designator is written twice, in the executable's folder: a designator XY gives
        ' XYXY.com.
        Filename = Application.StartupPath & "\" & filedesignator & filedesignator & ".com"
        If File.Exists(Filename) Then
            ' ReadOnly stops further typing in the password box once an existing file is found.
            txtMasterPassword.ReadOnly = True
            Dim MyFile As Integer = FreeFile()
            FileOpen(MyFile, Filename, OpenMode.Binary, OpenAccess.Default)
            ' In binary mode FileGet fills a string up to its current length, so the buffer is
            ' pre-sized to the whole file with Space.
            Dim DataLength As Integer = LOF(MyFile)
            TextBuffer = Space(DataLength)
            FileGet(MyFile, TextBuffer)
            FileClose(MyFile)
            Dim masterfiletext As String = DoDecoding(TextBuffer, MasterPW)
            If masterfiletext = "bad file" Then
                MsgBox("I am unable to read the Password File.  File may be corrupted!  Sorry !!!", MsgBoxStyle.Exclamation, Me.Text)
                CloseButton.Focus()
                Exit Sub
            End If

            ' Baseline for the change checks in SaveTimer_Tick and MainForm_FormClosing.
            AllText = masterfiletext        'set the reference
            'Fill page TEXTS
            Dim page(10) As String
            page(1) = masterfiletext
            page(2) = ""
            page(3) = ""
            page(4) = ""
            page(5) = ""
            page(6) = ""

            page(7) = ""
            page(8) = ""
            page(9) = ""
            page(10) = ""

            ' Splits at each pageDivider in turn, keeping the text before it: A·B· with · as the
            ' divider gives pages A and B and leaves 3 to 10 empty. If no divider is found at all,
            ' page 1 keeps the whole text.
            For p As Integer = 1 To 10
                Dim x As Integer = masterfiletext.IndexOf(pageDivider)
                If x > -1 Then
                    page(p) = masterfiletext.Substring(0, x)
                    masterfiletext = masterfiletext.Substring(x + pageDivider.Length)
                Else
                    Exit For
                End If
            Next
            ' The Rtf setter throws on text it rejects, and one catch covers all ten assignments,
            ' so boxes after the failing one keep their earlier contents.
            Try
                RichTextBox1.Rtf = page(1)
                RichTextBox2.Rtf = page(2)
                RichTextBox3.Rtf = page(3)
                RichTextBox4.Rtf = page(4)
                RichTextBox5.Rtf = page(5)
                RichTextBox6.Rtf = page(6)

                RichTextBox7.Rtf = page(7)
                RichTextBox8.Rtf = page(8)
                RichTextBox9.Rtf = page(9)
                RichTextBox10.Rtf = page(10)
            Catch ex As Exception
                MsgBox("I am unable to read the Password File.  File may be corrupted!  Sorry !!!", MsgBoxStyle.Exclamation, Me.Text)
                Filename = ""   'keeps the saves from overwriting the pages that were not read
            End Try
            ' Puts the caret at the top of page one.
            RichTextBox1.SelectionStart = 0 ' Put cursor position at beginning
            RichTextBox1.SelectionLength = 0

        Else
            ' No file yet: the pages start blank and Filename keeps the derived path, so the first
            ' save creates the file.
            RichTextBox1.Rtf = ""
            RichTextBox2.Rtf = ""
            RichTextBox3.Rtf = ""
            RichTextBox4.Rtf = ""
            RichTextBox5.Rtf = ""
            RichTextBox6.Rtf = ""

            RichTextBox7.Rtf = ""
            RichTextBox8.Rtf = ""
            RichTextBox9.Rtf = ""
            RichTextBox10.Rtf = ""

        End If
        ToolStrip1.Enabled = True
        GroupBox1.Enabled = True
    End Sub

#End Region 'form controls

#Region "Font Style and Size Names"
    Private Sub SetFont()
        Dim fnt As Font = My.Settings.fnt
        ' A Nothing font or an empty colour means no saved choice, and the boxes keep their
        ' designer values.
        If fnt Is Nothing = False Then
            RichTextBox1.Font = fnt
            RichTextBox2.Font = fnt
            RichTextBox3.Font = fnt
            RichTextBox4.Font = fnt
            RichTextBox5.Font = fnt
            RichTextBox6.Font = fnt
            RichTextBox7.Font = fnt
            RichTextBox8.Font = fnt
            RichTextBox9.Font = fnt
            RichTextBox10.Font = fnt
        End If
        Dim c As Color = My.Settings.TextColor
        If c = Color.Empty = False Then
            RichTextBox1.ForeColor = c
            RichTextBox2.ForeColor = c
            RichTextBox3.ForeColor = c
            RichTextBox4.ForeColor = c
            RichTextBox5.ForeColor = c
            RichTextBox6.ForeColor = c
            RichTextBox7.ForeColor = c
            RichTextBox8.ForeColor = c
            RichTextBox9.ForeColor = c
            RichTextBox10.ForeColor = c
        End If

    End Sub
#End Region 'Font Style and Size Names

#Region "Main Menue"

    ''' <summary>
    ''' Page setup is copied into PrintDocument1, the document the Print and PrintPreview extensions
    ''' hand to the dialogs.
    ''' </summary>
    Private Sub mnuPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPageSetup.Click
        Try
            If PageSetupDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
            End If
        Catch ex As Exception
            AnyErrors(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each test matches only its own tab, so one page is previewed; an index outside 0 to 9
    ''' previews nothing.
    ''' </summary>
    Private Sub mnuPreview_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuPreview.Click
        If TabControl1.SelectedIndex = 0 Then RichTextBox1.PrintPreview()
        If TabControl1.SelectedIndex = 1 Then RichTextBox2.PrintPreview()
        If TabControl1.SelectedIndex = 2 Then RichTextBox3.PrintPreview()
        If TabControl1.SelectedIndex = 3 Then RichTextBox4.PrintPreview()
        If TabControl1.SelectedIndex = 4 Then RichTextBox5.PrintPreview()
        If TabControl1.SelectedIndex = 5 Then RichTextBox6.PrintPreview()


        If TabControl1.SelectedIndex = 6 Then RichTextBox7.PrintPreview()
        If TabControl1.SelectedIndex = 7 Then RichTextBox8.PrintPreview()
        If TabControl1.SelectedIndex = 8 Then RichTextBox9.PrintPreview()
        If TabControl1.SelectedIndex = 9 Then RichTextBox10.PrintPreview()

    End Sub

    ''' <summary>
    ''' Same per-tab dispatch as mnuPreview_Click, through the print dialog instead.
    ''' </summary>
    Private Sub mnuPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuPrint.Click
        If TabControl1.SelectedIndex = 0 Then RichTextBox1.Print()
        If TabControl1.SelectedIndex = 1 Then RichTextBox2.Print()
        If TabControl1.SelectedIndex = 2 Then RichTextBox3.Print()
        If TabControl1.SelectedIndex = 3 Then RichTextBox4.Print()
        If TabControl1.SelectedIndex = 4 Then RichTextBox5.Print()
        If TabControl1.SelectedIndex = 5 Then RichTextBox6.Print()


        If TabControl1.SelectedIndex = 6 Then RichTextBox7.Print()
        If TabControl1.SelectedIndex = 7 Then RichTextBox8.Print()
        If TabControl1.SelectedIndex = 8 Then RichTextBox9.Print()
        If TabControl1.SelectedIndex = 9 Then RichTextBox10.Print()

    End Sub

#Region "File Menu"
    ''' <summary>
    ''' Saves even when nothing changed; MainForm_FormClosing then saves again if the text differs
    ''' from AllText, which this path does not update.
    ''' </summary>
    Private Sub nmuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nmuExit.Click
        SaveUserDoc()
        Me.Close()
    End Sub
#End Region 'File Menu

#Region "Edit Menu"

    ''' <summary>
    ''' Errors from Undo and Redo are swallowed, so a failing step leaves the menu silent.
    ''' </summary>
    Private Sub mnuUndo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuUndo.Click
        Try
            If Editor.CanUndo Then
                Editor.Undo()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuRedo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRedo.Click
        Try
            If Editor.CanRedo Then
                Editor.Redo()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Cut and Copy run only with text selected.
    ''' </summary>
    Private Sub mnuCut_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCut.Click
        If Editor.SelectionLength > 0 Then
            Editor.Cut()
        End If
    End Sub

    Private Sub mnuCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCopy.Click
        If Editor.SelectionLength > 0 Then
            Editor.Copy()
        End If
    End Sub

    Private Sub mnuPaste_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuPaste.Click
        ' Only text on the clipboard is pasted; other formats are ignored.
        If Clipboard.ContainsText Then
            Editor.Paste()
        End If
    End Sub

    ''' <summary>
    ''' With nothing selected, selects the one character right of the caret and deletes it, like the
    ''' Delete key; at the end of the text the selection stays empty and nothing is removed.
    ''' </summary>
    Private Sub mnuDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuDelete.Click
        If Editor.SelectedText = String.Empty Then
            Editor.SelectionLength = 1
        End If
        If Editor.SelectedText <> String.Empty Then
            Editor.SelectedText = String.Empty
        End If
    End Sub

    Private Sub mnuFind_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFind.Click
        ' Shown modeless and on top, so it stays over the editor while the user keeps working.
        FindFrm.TopMost = True
        FindFrm.Show()
    End Sub

    ''' <summary>
    ''' Selects everything on the active page only.
    ''' </summary>
    Private Sub mnuSelectAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSelectAll.Click
        Editor.SelectAll()
    End Sub

#End Region 'Edit Menu

#End Region 'Main Menue
End Class
