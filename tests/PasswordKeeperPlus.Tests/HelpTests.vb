Imports System.IO
Imports PasswordKeeperPlus

Public Class HelpTests
    Inherits ProgramTest

    <Fact>
    Public Sub AboutShowsTheAssemblyInformation()
        Run(Sub()
                Dim form As MainForm = Start()
                Dim shown As String() = Nothing
                ' Reads the About box's title and four labels while it is open, then closes it so
                ' the menu click can return.
                WhenModal(Sub(about)
                              shown = New String() {about.Text, about.Controls("Label1").Text, about.Controls("Label2").Text, about.Controls("Label3").Text, about.Controls("Label4").Text}
                              about.Close()
                          End Sub)
                form.mnuAbout.PerformClick()
                Assert.Equal(New String() {"About PasswordKeeperPlus", "PasswordKeeperPlus", "Version 3.0.0.0", "Written by Jane Roe ©", "Password Keeper helps you maintain your computer sensitive information such computer passwords, bank account numbers, card numbers and other information in a secure and easily accessible way."}, shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub DocumentationLiesNextToTheProgramAndHelpOpensIt()
        ' This check runs outside Run: the PDF has to sit beside the built assembly for Help to
        ' have something to open.
        Assert.True(File.Exists(Path.Combine(Path.GetDirectoryName(GetType(MainForm).Assembly.Location), "PasswordKeeperPlus.pdf")))
        Run(Sub()
                Dim form As MainForm = Start()
                Dim said As Form = Nothing
                ' The Help button is expected to show a message box. The hook keeps it for the
                ' type check and closes it.
                WhenModal(Sub(box)
                              said = box
                              box.Close()
                          End Sub)
                form.HelpToolButton.PerformClick()
                Assert.Equal("MessageBoxForm", said.GetType().Name)
            End Sub)
    End Sub

    <Fact>
    Public Sub ToolbarFindOpensTheFindForm()
        Run(Sub()
                Dim form As MainForm = Open("help tests")
                form.FindToolButton.PerformClick()
                ' The toolbar button shows the same FindFrm default instance the menu uses. It is
                ' closed here because it is not modal.
                Dim find As FindFrm = Global.PasswordKeeperPlus.My.MyProject.Forms.FindFrm
                Assert.True(find.Visible)
                find.Close()
            End Sub)
    End Sub

End Class
