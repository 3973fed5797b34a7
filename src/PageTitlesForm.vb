''' <summary>
''' Lets the user rename the ten tab pages of MainForm. On load, each text box is filled from the
''' matching tab's caption. OK copies every box back to its tab and closes, while Cancel closes
''' without touching the tabs.
''' </summary>
Public Class PageTitlesForm

    ''' <summary>
    ''' TextBoxN always pairs with TabPageN. Reading the captions at load means the dialog starts
    ''' from the tabs' current titles, including titles set on an earlier visit.
    ''' </summary>
    Private Sub PageTitlesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = MainForm.TabPage1.Text
        TextBox2.Text = MainForm.TabPage2.Text
        TextBox3.Text = MainForm.TabPage3.Text
        TextBox4.Text = MainForm.TabPage4.Text
        TextBox5.Text = MainForm.TabPage5.Text
        TextBox6.Text = MainForm.TabPage6.Text
        TextBox7.Text = MainForm.TabPage7.Text
        TextBox8.Text = MainForm.TabPage8.Text
        TextBox9.Text = MainForm.TabPage9.Text
        TextBox10.Text = MainForm.TabPage10.Text
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' All ten boxes are written back, so an unchanged box rewrites its own caption and an
        ' emptied box gives its tab an empty caption.
        MainForm.TabPage1.Text = TextBox1.Text
        MainForm.TabPage2.Text = TextBox2.Text
        MainForm.TabPage3.Text = TextBox3.Text
        MainForm.TabPage4.Text = TextBox4.Text
        MainForm.TabPage5.Text = TextBox5.Text
        MainForm.TabPage6.Text = TextBox6.Text
        MainForm.TabPage7.Text = TextBox7.Text
        MainForm.TabPage8.Text = TextBox8.Text
        MainForm.TabPage9.Text = TextBox9.Text
        MainForm.TabPage10.Text = TextBox10.Text
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Closing without writing drops any edits made in the boxes.
        Me.Close()
    End Sub
End Class
