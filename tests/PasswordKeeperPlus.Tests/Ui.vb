Imports System.Collections.Concurrent
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports PasswordKeeperPlus

''' <summary>
''' Runs the tests' form code on one thread, as the program runs on its one UI thread, and gives
''' the controls a user's key, click or mouse press through their own On... methods.
''' </summary>
Public Module Ui

    ''' <summary>
    ''' The single worker takes the queued test bodies one at a time, so form code never runs on two
    ''' threads.
    ''' </summary>
    Private ReadOnly Jobs As New BlockingCollection(Of Action)
    ''' <summary>
    ''' Started by the field initializer the first time the module is used.
    ''' </summary>
    Private ReadOnly Worker As Thread = StartWorker()
    ''' <summary>
    ''' Set by a failed WhenModal answer on the worker, then read and cleared by Run on the test
    ''' thread.
    ''' </summary>
    Private AnswerFailure As ExceptionDispatchInfo

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each job As Action In Jobs.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        ' Background so a stuck worker does not keep the test process alive; STA because Windows
        ' Forms dialogs and OLE need a single-threaded apartment.
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Public Sub Run(ByVal body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            Jobs.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             ' Captured rather than thrown here so Run can rethrow it on the test
                             ' thread with its original stack trace.
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            ' A timeout leaves the worker blocked, so every later Run queues behind it.
            If Not done.Wait(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("The form code did not return; a modal form may be waiting.")
        End Using
        ' A failure of the body wins over a failed answer; clearing AnswerFailure keeps it from
        ' failing the next test.
        If failure Is Nothing Then failure = AnswerFailure
        AnswerFailure = Nothing
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        ' Looks up the On... method whose single parameter matches the type of args, e.g.
        ' OnKeyPress for KeyPressEventArgs, and calls it though it is protected.
        Invoke(target, method, args, args.GetType())
    End Sub

    Private Sub Invoke(ByVal target As Object, ByVal method As String, ByVal arg As Object, ByVal argType As System.Type)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public,
                                   Nothing, New System.Type() {argType}, Nothing).Invoke(target, New Object() {arg})
    End Sub

    Public Sub Click(ByVal target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Type(ByVal box As Control, ByVal text As String)
        Const WM_CHAR As Integer = &H102
        For Each c As Char In text
            ' Each character goes to WndProc as a WM_CHAR message; WndProc takes the Message
            ' ByRef, hence the by-ref parameter type, and reading box.Handle creates the handle if
            ' needed.
            Invoke(box, "WndProc", Message.Create(box.Handle, WM_CHAR, New IntPtr(AscW(c)), IntPtr.Zero), GetType(Message).MakeByRefType())
        Next
    End Sub

    Public Sub PressEnter(ByVal box As TextBox)
        ' Character 13 is the Enter key.
        Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    ''' <summary>
    ''' Answers the next modal form (a dialog or a message box) once it shows. What fails in the
    ''' answer closes that form and fails the test when its form code returns.
    ''' </summary>
    Public Sub WhenModal(ByVal answer As Action(Of Form))
        ' A Windows Forms timer ticks on the thread that created it, here the worker, and only
        ' while a message loop such as ShowDialog's or DoEvents runs there.
        Dim poll As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler poll.Tick, Sub()
                                  ' Scans from the last opened form so a modal form shown over
                                  ' another is answered first.
                                  For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                                      Dim f As Form = Application.OpenForms(i)
                                      If f.Modal AndAlso f.Visible Then
                                          ' Disposed before answering so this call answers only
                                          ' one form; a second modal form needs its own WhenModal.
                                          poll.Dispose()
                                          Try
                                              answer(f)
                                          Catch ex As Exception
                                              AnswerFailure = ExceptionDispatchInfo.Capture(ex)
                                              ' Closing the form lets its ShowDialog return
                                              ' instead of waiting out Run's timeout.
                                              f.Close()
                                          End Try
                                          Return
                                      End If
                                  Next
                              End Sub
        poll.Start()
    End Sub

    ''' <summary>Clicks the button of a modal form, as the user does to answer it.</summary>
    Public Sub Answer(ByVal dialog As Form, ByVal button As String)
        Found(Of Button)(dialog, button).PerformClick()
    End Sub

    Public Sub PickSize(ByVal fontDialog As Form, ByVal size As Integer)
        ' Sets the size in whichever list holds the exact text; if none does, nothing is selected.
        For Each sizes As ListBox In fontDialog.Controls.OfType(Of ListBox)()
            If sizes.FindStringExact(size.ToString()) >= 0 Then sizes.SelectedIndex = sizes.FindStringExact(size.ToString())
        Next
    End Sub

    Public Function Found(Of T As Control)(ByVal parent As Control, ByVal text As String) As T
        For Each c As Control In parent.Controls
            ' Ampersands are removed so a mnemonic caption like "&Apply" matches "Apply"; the
            ' search goes depth first and returns Nothing when no control matches.
            If TypeOf c Is T AndAlso c.Text.Replace("&", "") = text Then Return DirectCast(c, T)
            Dim inner As T = Found(Of T)(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

End Module

''' <summary>
''' Each test starts MainForm as the application framework does (the default instance, shown) and
''' ends by closing it, as the window's close box does, removing the password files it wrote and
''' putting My.Settings back to its defaults.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    ''' <summary>
    ''' Files of the pages opened in this test, deleted by Dispose.
    ''' </summary>
    Private ReadOnly Written As New List(Of String)

    Protected Shared ReadOnly Property Program As MainForm
        Get
            Return Global.PasswordKeeperPlus.My.MyProject.Forms.MainForm
        End Get
    End Property

    Friend Shared ReadOnly Property Settings As Global.PasswordKeeperPlus.My.MySettings
        Get
            Return Global.PasswordKeeperPlus.My.Settings
        End Get
    End Property

    Protected Function Start() As MainForm
        Program.Show()
        ' Lets pending messages, such as those from showing the form, run before the test reads
        ' it.
        Application.DoEvents()
        Return Program
    End Function

    Protected Function Open(ByVal password As String) As MainForm
        Dim form As MainForm = Start()
        form.txtMasterPassword.Text = password
        PressEnter(form.txtMasterPassword)
        ' The file is read after the password is entered, since FileOf returns the form's current
        ' Filename field.
        Written.Add(FileOf(form))
        Return form
    End Function

    Protected Shared Function FileOf(ByVal form As MainForm) As String
        Return CStr(GetType(MainForm).GetField("Filename", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form))
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Run(Sub()
                ' The backing field is read instead of My.Forms.MainForm, whose getter creates a
                ' new instance when none is live, so a test that never started the form does not
                ' create one here.
                Dim running As MainForm = Global.PasswordKeeperPlus.My.MyProject.Forms.m_MainForm
                If running IsNot Nothing AndAlso Not running.IsDisposed Then running.Close()
                For Each path As String In Written
                    File.Delete(path)
                Next
                ' Restores default settings, such as the T2 title and the registration key, for
                ' the next test.
                Settings.Reset()
            End Sub)
    End Sub
End Class
