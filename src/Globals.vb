''' <summary>
''' Shared values read and written across the whole program. Each field holds a single copy for the
''' life of the process, so a change here is seen by every form.
''' </summary>
Module Globals

    'The next few are obvious
    Public WebAddress As String = "www.raywinterbone.example"

    Public Evaluation As Boolean = False
    Public MsgBoxTitle As String = "App Title"

    Public quitProgram As Boolean = False

    'True if we have a registered version
    Public RegistrationSuccessfull As Boolean = False

    'PasswordKeeper 1.50.05 Done
    Public MaxCount As Integer = 10

    Public CurrentColor As Color = Color.Black

    'Tells me if I can print or not PasswordKeeper 2.0.0.0
    Public OKPrint As Boolean = True

    'Tells me if the Text box is empty of not PasswordKeeper 2.0.0.0
    Public AllText As String = ""

    'Tells me what has changed
    Public TabPrintFlag(10) As Boolean

End Module
