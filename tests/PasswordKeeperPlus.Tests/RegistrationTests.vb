Imports PasswordKeeperPlus

''' <summary>
''' Each test body runs through Run on the one form thread, and ProgramTest.Dispose resets
''' My.Settings afterwards, so a key set here does not reach the next test.
''' </summary>
Public Class RegistrationTests
    Inherits ProgramTest

    <Fact>
    Public Sub EmptyKeyIsNoRegistration()
        Run(Sub()
                Settings.RegistrationKey = ""
                Assert.Equal("No Registration", GetRegistrationCode())
            End Sub)
    End Sub

    <Fact>
    Public Sub UnknownKeyIsBadRegistrationAndIsCleared()
        Run(Sub()
                Settings.RegistrationKey = "not a key 0001"
                Assert.Equal("Bad Registration", GetRegistrationCode())
                ' GetRegistrationCode is expected both to report a key it does not accept and to
                ' clear it from the settings.
                Assert.Equal("", Settings.RegistrationKey)
            End Sub)
    End Sub

    <Fact>
    Public Sub RegistrationFormRefusesAnUnknownKeyAndQuitEnds()
        Run(Sub()
                Dim registration As RegistrationForm = Global.PasswordKeeperPlus.My.MyProject.Forms.RegistrationForm
                Dim refused As Form = Nothing
                Dim stayedOpen As Boolean
                ' Queued before ShowDialog, which blocks; the poll timer fires inside the dialog's
                ' own message loop.
                WhenModal(Sub(shown)
                              registration.RegistrationKeyTextBox.Text = "not a key 0001"
                              ' Queued before the click so the message box the refusal shows gets
                              ' closed and PerformClick can return.
                              WhenModal(Sub(box)
                                            refused = box
                                            box.Close()
                                        End Sub)
                              registration.RegisterButton.PerformClick()
                              stayedOpen = registration.Visible
                              registration.QuitButton.PerformClick()
                          End Sub)
                registration.ShowDialog()
                Assert.Equal("MessageBoxForm", refused.GetType().Name)
                Assert.True(stayedOpen)
                Assert.False(RegistrationSuccessfull)
                Assert.True(quitProgram)
                ' Dispose does not reset this flag, so the test puts it back itself.
                quitProgram = False
            End Sub)
    End Sub

End Class
