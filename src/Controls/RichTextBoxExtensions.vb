Imports System.Drawing.Printing
Imports System.Runtime.CompilerServices

Namespace Controls.RichTextBox.Extensions

    ''' <summary>
    ''' Print and PrintPreview of a page, through MainForm's PrintDocument1, PrintDialog1 and
    ''' PrintPreviewDialog1, so the paper, orientation and margins of Page Setup are the ones used.
    ''' The box's text goes on as many pages as it needs, inside the margins, in its font and colour.
    ''' </summary>
    Public Module RichTextBoxExtensions

        Private PrintBox As System.Windows.Forms.RichTextBox
        Private PrintedChars As Integer

        <Extension()>
        Public Sub Print(ByVal Box As System.Windows.Forms.RichTextBox)
            If MainForm.PrintDialog1.ShowDialog() = DialogResult.OK Then
                ' Under Mono a preview leaves its own controller on the document; a standard one prints.
                MainForm.PrintDocument1.PrintController = New StandardPrintController()
                StartDocument(Box).Print()
            End If
        End Sub

        <Extension()>
        Public Sub PrintPreview(ByVal Box As System.Windows.Forms.RichTextBox)
            StartDocument(Box)
            MainForm.PrintPreviewDialog1.ShowDialog()
        End Sub

        Private Function StartDocument(ByVal Box As System.Windows.Forms.RichTextBox) As PrintDocument
            PrintBox = Box
            RemoveHandler MainForm.PrintDocument1.BeginPrint, AddressOf BeginPrint
            RemoveHandler MainForm.PrintDocument1.PrintPage, AddressOf PrintPage
            AddHandler MainForm.PrintDocument1.BeginPrint, AddressOf BeginPrint
            AddHandler MainForm.PrintDocument1.PrintPage, AddressOf PrintPage
            Return MainForm.PrintDocument1
        End Function

        Private Sub BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs)
            PrintedChars = 0
        End Sub

        Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            Dim PageText As String = PrintBox.Text.Substring(PrintedChars)
            Dim CharsOnPage As Integer
            Dim LinesOnPage As Integer
            e.Graphics.MeasureString(PageText, PrintBox.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, CharsOnPage, LinesOnPage)
            Using TextBrush As New SolidBrush(PrintBox.ForeColor)
                e.Graphics.DrawString(PageText.Substring(0, CharsOnPage), PrintBox.Font, TextBrush, e.MarginBounds, StringFormat.GenericTypographic)
            End Using
            PrintedChars += CharsOnPage
            e.HasMorePages = PrintedChars < PrintBox.Text.Length
        End Sub

    End Module

End Namespace
