Imports System.Windows.Forms
Imports System.Drawing

Public Class ColorForm
    Private ColorSpec As String = "Blue"
    ''' <summary>
    ''' Filled on load with every KnownColor that is not a system UI color, in enum order; each
    ''' index matches one swatch label.
    ''' </summary>
    Dim AllColors As New List(Of Color)

    Private Sub ColorForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Size = Panel2.Size
        FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Dim namedColor As Color
        ' Clearing first keeps a repeated load from adding duplicate swatches.
        AllColors.Clear()
        Dim strColor As String
        For Each strColor In [Enum].GetNames(GetType(KnownColor))
            namedColor = Color.FromName(strColor)
            ' Skips colors such as the window or control theme colors, leaving the named colors.
            If (Not (namedColor.IsSystemColor)) Then
                AllColors.Add(namedColor)
            End If
        Next

        Dim MyStartX As Integer = 4
        Dim MyStartY As Integer = 4

        Dim OffX As Integer = 0
        Dim OffY As Integer = 0

        Dim MySize = New Size(16, 16)

        Dim Index = -1

        System.Diagnostics.Debug.Print((AllColors.Count - 1) \ 30)

        ' Swatches are laid out 30 per row on a 20-pixel pitch, each 16 pixels square with a
        ' 4-pixel margin; for example, index 31 lands in row 2, column 2 at (24, 24).
        For r As Integer = 1 To ((AllColors.Count - 1) \ 20)
            OffX = 0
            For c As Integer = 1 To 30
                Dim MyLabel As New Label

                AddHandler MyLabel.Click, AddressOf ColorSelect

                Index = Index + 1
                MyLabel.Name = "Label" + Index.ToString
                MyLabel.Location = New Point(OffX + MyStartX, OffY + MyStartY)
                MyLabel.Text = ""
                MyLabel.Size = MySize
                MyLabel.BorderStyle = BorderStyle.FixedSingle
                ' Once the index passes the last color, the handler returns; the label just made
                ' is never added to the panel.
                If Index > AllColors.Count - 1 Then
                    Exit Sub
                End If
                MyLabel.BackColor = AllColors(Index)
                Me.Panel2.Controls.Add(MyLabel)

                OffX += 20

            Next

            OffY += 20

        Next

    End Sub

    ''' <summary>
    ''' Reads the clicked label's name and back color through late binding, shows and stores that
    ''' color, then closes the form.
    ''' </summary>
    Private Sub ColorSelect(sender As System.Object, e As System.EventArgs)
        System.Diagnostics.Debug.Print(sender.name)
        Dim f As Color = sender.backcolor
        Me.Label10.Text = "Selected Color: " & f.Name
        Me.MyColor.BackColor = f
        CurrentColor = f
        Me.Close()
    End Sub

    Private Sub ColorForm_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseHover

    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click
        ' Static keeps the custom color slots between clicks on this form, starting with pure red,
        ' green and blue.
        Static CustomColors() As Integer = {RGB(255, 0, 0), RGB(0, 255, 0), RGB(0, 0, 255)}
        Try

            With ColorDialog1

                .Color = Me.MyColor.BackColor
                .CustomColors = CustomColors
                .AllowFullOpen = True
                .AnyColor = True
                .FullOpen = False
                .SolidColorOnly = False 'Allow for non-solid colors in basic section
                .ShowHelp = False 'No help button

                If .ShowDialog() = DialogResult.OK Then

                    'show the chosen color and keep track
                    'of the custom colors we have added

                    MyColor.BackColor = .Color
                    Me.Label10.Text = "Selected Color = " & .Color.ToString
                    ' Saving the dialog's custom colors lets the next opening show the ones the
                    ' user added.
                    CustomColors = .CustomColors
                End If
                ' Reset puts the dialog back to its defaults; the custom colors survive in the
                ' static array.
                ColorDialog1.Reset()

            End With

        Catch ex As Exception
            ' Any error is shown in a message box captioned with the form's title.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Text)
        End Try
    End Sub


    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub


End Class
