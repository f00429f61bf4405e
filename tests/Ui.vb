Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Every test class is in this collection, so that its fixture ends the UI after the last test.</summary>
<CollectionDefinition("Ui")>
Public Class UiCollection
    Implements ICollectionFixture(Of UiSession)
End Class

''' <summary>Disposes the forms left open, so that no finalizer disposes them at exit (under Mono that
''' can fail on a font already finalized, and the runner then ends with an error).</summary>
Public Class UiSession
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Close()
    End Sub
End Class

''' <summary>
''' Runs each test's steps on one UI thread, in a run folder of its own (temp\ and template\ as
''' the program expects), and answers the dialogs that the program opens, in the order expected.
''' </summary>
Friend Module Ui
    Friend ReadOnly RunFolder As String = Path.Combine(Path.GetTempPath(), "htmltag-run-" & Process.GetCurrentProcess().Id)
    Friend ReadOnly StubLog As String = Environment.GetEnvironmentVariable("HTMLTAG_STUB_LOG")

    Private invoker As Control
    Private ReadOnly steps As New Queue(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private ReadOnly timers As New List(Of Windows.Forms.Timer)
    Private failure As Exception

    ''' <summary>The program's main window, its default instance, shown.</summary>
    Friend ReadOnly Property Main As html_tag_editor.main
        Get
            Dim form = html_tag_editor.My.MyProject.Forms.main
            If Not form.Visible Then form.Show()
            Return form
        End Get
    End Property

    ''' <summary>Runs a test's steps on the UI thread with an empty, unchanged editor; rethrows what failed.</summary>
    Friend Sub Run(action As Action)
        If invoker Is Nothing Then Start()
        invoker.Invoke(New MethodInvoker(Sub() Guard(Sub()
                                                          Main.TabControl1.SelectedTab = Main.TabPage1
                                                          Main.TextBox1.Text = ""
                                                          Main.TextBox1.Modified = False
                                                          Main.filetitle.Text = "無題"
                                                          action()
                                                      End Sub)))
        Finish()
    End Sub

    ''' <summary>Runs action on a new UI thread of its own (for the program's own start).</summary>
    Friend Sub RunOnNewThread(action As Action)
        If invoker Is Nothing Then Start()
        Dim t As New Thread(Sub() Guard(action))
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        Finish()
    End Sub

    ''' <summary>When a shown form of type T is next in line, act on it.</summary>
    Friend Sub Expect(Of T As Form)(act As Action(Of T))
        Enqueue(Function(f) TypeOf f Is T, Sub(f) act(CType(f, T)))
    End Sub

    ''' <summary>Answers the next message box with that result; hands its text to seen.</summary>
    Friend Sub ExpectMessage(answer As DialogResult, Optional seen As Action(Of String) = Nothing)
        Enqueue(Function(f) f.GetType().Name = "MessageBoxForm",
                Sub(f)
                    If seen IsNot Nothing Then seen(CStr(Field(f, "msgbox_text")))
                    f.DialogResult = answer
                End Sub)
    End Sub

    ''' <summary>Answers the next open or save dialog with a file name.</summary>
    Friend Sub ExpectFile(fileName As String)
        Enqueue(Function(f) f.GetType().Name = "DialogForm",
                Sub(f)
                    Dim dialog = Field(f, "owner")
                    CType(Field(dialog, "fileNameComboBox"), ComboBox).Text = fileName
                    CType(Field(dialog, "openSaveButton"), Button).PerformClick()
                End Sub)
    End Sub

    ''' <summary>A file in the run folder with this text in Shift_JIS.</summary>
    Friend Function MakeFile(name As String, text As String) As String
        Dim full = Path.Combine(RunFolder, name)
        File.WriteAllText(full, text, System.Text.Encoding.GetEncoding("shift_jis"))
        Return full
    End Function

    Friend Function ReadFile(full As String) As String
        Return File.ReadAllText(full, System.Text.Encoding.GetEncoding("shift_jis"))
    End Function

    ''' <summary>The stand-ins' reports so far, and clears them.</summary>
    Friend Function TakeStubLog() As String
        If Not File.Exists(StubLog) Then Return ""
        Dim text = File.ReadAllText(StubLog)
        File.Delete(StubLog)
        Return text
    End Function

    ''' <summary>Waits up to five seconds for what a started program does.</summary>
    Friend Sub WaitFor(condition As Func(Of Boolean))
        Dim waited = Stopwatch.StartNew()
        While Not condition() AndAlso waited.ElapsedMilliseconds < 5000
            Thread.Sleep(50)
        End While
    End Sub

    Friend Function Field(target As Object, name As String) As Object
        Dim type = target.GetType()
        Do
            Dim info = type.GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
            If info IsNot Nothing Then Return info.GetValue(target)
            type = type.BaseType
        Loop
    End Function

    ''' <summary>Calls one of the program's own private event handlers.</summary>
    Friend Sub Handler(target As Object, name As String, e As EventArgs)
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {target, e})
    End Sub

    Sub New()
        Directory.CreateDirectory(Path.Combine(RunFolder, "temp"))
        Directory.CreateDirectory(Path.Combine(RunFolder, "template"))
        Environment.CurrentDirectory = RunFolder
    End Sub

    Friend Sub Close()
        If invoker Is Nothing Then Return
        invoker.Invoke(New MethodInvoker(Sub()
                                             For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                                                 form.Dispose()
                                             Next
                                         End Sub))
    End Sub

    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                invoker = New Control()
                                invoker.CreateControl()
                                Dim handle = invoker.Handle
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    Private Sub Enqueue(match As Func(Of Form, Boolean), act As Action(Of Form))
        steps.Enqueue(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(match, act))
        If timers.Count = 0 Then StartTimer()
    End Sub

    Private Sub StartTimer()
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, AddressOf Tick
        timers.Add(timer)
        timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        If steps.Count = 0 Then Return
        Dim head = steps.Peek()
        Dim form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso head.Key(f))
        If form Is Nothing Then Return
        steps.Dequeue()
        ' Act from a timer of its own: a timer does not tick again while its handler waits on a
        ' dialog, and this one has to go on answering the dialogs that the step opens.
        Dim once As New Windows.Forms.Timer With {.Interval = 1}
        timers.Add(once)
        AddHandler once.Tick, Sub()
                                  once.Stop()
                                  Try
                                      head.Value.Invoke(form)
                                  Catch ex As Exception
                                      If failure Is Nothing Then failure = ex
                                      form.Close()
                                  End Try
                              End Sub
        once.Start()
    End Sub

    Private Sub Guard(action As Action)
        Try
            action()
        Catch ex As Exception
            If failure Is Nothing Then failure = If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex)
        End Try
        For Each timer In timers
            timer.Dispose()
        Next
        timers.Clear()
    End Sub

    Private Sub Finish()
        Dim left = steps.Count
        steps.Clear()
        Dim ex = failure
        failure = Nothing
        If ex IsNot Nothing Then ExceptionDispatchInfo.Capture(ex).Throw()
        If left > 0 Then Throw New Xunit.Sdk.XunitException(left & " expected dialog(s) never opened")
    End Sub
End Module
