''' <summary>
''' Stores the key the user types in settings and checks it. A valid key sets the shared
''' RegistrationSuccessfull flag, and giving up sets quitProgram instead.
''' </summary>
Public Class RegistrationForm

    Private Sub RegisterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterButton.Click
        ' The key is stored before the check and is not cleared when it is rejected.
        My.Settings.RegistrationKey = RegistrationKeyTextBox.Text
        Dim regcode As String = GetRegistrationCode()
        If regcode = "No Registration" Or regcode = "Bad Registration" Then
            MessageBox.Show("The registration key is not valid.", MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        RegistrationSuccessfull = True
        Me.Close()
    End Sub

    Private Sub QuitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitButton.Click
        quitProgram = True
        Me.Close()
    End Sub
End Class
