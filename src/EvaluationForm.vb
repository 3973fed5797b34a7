''' <summary>
''' Closes itself on either button; Register first opens RegistrationForm modally, so this form
''' closes only after that dialog is dismissed.
''' </summary>
Public Class EvaluationForm

    Private Sub RegisterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterButton.Click
        RegistrationForm.ShowDialog()
        Me.Close()
    End Sub

    Private Sub ContinueButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueButton.Click
        Me.Close()
    End Sub
End Class
