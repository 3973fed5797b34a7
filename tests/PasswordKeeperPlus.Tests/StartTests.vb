Imports System.Reflection
Imports PasswordKeeperPlus

Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub ApplicationFrameworkStartsMainFormAndSavesSettingsOnExit()
        Run(Sub()
                Dim app As Object = Global.PasswordKeeperPlus.My.MyProject.Application
                ' OnCreateMainForm and MainForm are protected members of the application
                ' framework, reached by reflection to run the same startup step the program runs.
                app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
                Dim mainForm As Object = app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app, Nothing)
                ' The framework must hand over the My.Forms default instance, the one every other
                ' test drives.
                Assert.Same(Program, mainForm)
                Assert.True(Global.PasswordKeeperPlus.My.MyProject.Application.SaveMySettingsOnExit)
            End Sub)
    End Sub

    <Fact>
    Public Sub StartShowsPageTitlesDateAndRegistration()
        Run(Sub()
                ' Only the second title is set; the others show their default setting values,
                ' since Dispose reset the settings after earlier tests.
                Settings.T2 = "Bank accounts"
                Dim form As MainForm = Start()
                Assert.Equal("Passwords", form.TabPage1.Text)
                Assert.Equal("Bank accounts", form.TabPage2.Text)
                Assert.Equal("Software", form.TabPage10.Text)
                Assert.StartsWith("PasswordKeeperPlus " & Date.Now.ToShortDateString(), form.dateTimeLabel.Text)
                Assert.Equal("Registration Code: no registration required", form.RegCodeLabel.Text)
                ' The pages stay disabled until a master password is entered.
                Assert.False(form.TabControl1.Enabled)
            End Sub)
    End Sub

End Class
