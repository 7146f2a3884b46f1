Imports System.Threading

''' <summary>
''' Runs form code on one STA thread with a message loop, as the program runs it, so the forms'
''' default instances are the same ones across tests; answers the message boxes it shows and
''' records their text.
''' </summary>
Public Module Ui
    Private host As Form
    Private ReadOnly started As New ManualResetEvent(False)
    Public ReadOnly Messages As New List(Of String)

    Private Sub Start()
        If host IsNot Nothing Then Exit Sub
        Dim t As New Thread(Sub()
                                host = New Form With {.ShowInTaskbar = False}
                                Dim handle = host.Handle
                                Dim answer As New Windows.Forms.Timer With {.Interval = 50}
                                AddHandler answer.Tick, AddressOf AnswerMessageBoxes
                                answer.Start()
                                started.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        started.WaitOne()
    End Sub

    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.GetType().Name <> "MessageBoxForm" Then Continue For
            Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            SyncLock Messages
                Messages.Add(CStr(field.GetValue(f)))
            End SyncLock
            ' A question (Yes/No) is answered Yes, as the user going on with the job answers it.
            Dim buttons = CType(f.GetType().GetField("msgbox_buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), MessageBoxButtons)
            f.DialogResult = If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK)
            f.Close()
        Next
    End Sub

    ''' <summary>Runs the action on the UI thread and waits for it; rethrows what it threw.</summary>
    Public Sub Run(ByVal action As Action)
        Start()
        Dim failure As Exception = Nothing
        host.Invoke(New MethodInvoker(Sub()
                                          Try
                                              action()
                                          Catch ex As Exception
                                              failure = ex
                                          End Try
                                      End Sub))
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>Lets the UI thread work until the condition holds (or the time is up).</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20) As Boolean
        Dim until = Date.Now.AddSeconds(seconds)
        Do
            Dim ok As Boolean
            Run(Sub() ok = condition())
            If ok Then Return True
            Thread.Sleep(50)
        Loop While Date.Now < until
        Return False
    End Function
    ''' <summary>The main window, as the program's forms reach it.</summary>
    Public ReadOnly Property Main As jalnerel.MDIJALNEREL
        Get
            Return jalnerel.My.MyProject.Forms.MDIJALNEREL
        End Get
    End Property

    ''' <summary>Clicks the main window's menu entry; the window it opened inside.</summary>
    Public Function Open(Of T As Form)(ByVal entry As ToolStripMenuItem) As T
        Main.Show()
        entry.PerformClick()
        Return Main.MdiChildren.OfType(Of T).Single()
    End Function

    ''' <summary>Logs in through the login form (the stand-in's passwords are the user names).</summary>
    Public Sub LogIn(ByVal user As String)
        Dim login = Open(Of jalnerel.Formlogin)(Main.LogInToolStripMenuItem)
        login.TextBoxusername.Text = user
        login.TextBoxPassword.Text = user
        login.Buttonlogin.PerformClick()
    End Sub

    ''' <summary>The message box texts shown since the last call; the record starts anew.</summary>
    Public Function TakeMessages() As String()
        SyncLock Messages
            Dim shown = Messages.ToArray()
            Messages.Clear()
            Return shown
        End SyncLock
    End Function

    ''' <summary>Answers the next file dialog the UI thread shows with the given file.</summary>
    Public Sub AnswerFileDialog(ByVal dialog As FileDialog, ByVal file As String)
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim form = CType(GetType(CommonDialog).GetField("form", flags).GetValue(dialog), Form)
                                   If form Is Nothing OrElse Not form.Visible Then Exit Sub
                                   timer.Stop()
                                   CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = file
                                   CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button).PerformClick()
                               End Sub
        timer.Start()
    End Sub
End Module
