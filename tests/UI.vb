Imports System.Reflection
Imports System.Threading
Imports System.Collections.Concurrent

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers. Every form is touched on one STA thread, so that My.Forms' default instances are
''' the same ones that the program's own code reaches. Modal dialogs are answered by a timer from a
''' queue of answers that each test sets before it starts the job.
''' </summary>
Friend Module UI
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly uithread As Thread = StartThread()
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private answerer As Windows.Forms.Timer
    Private answered As Form
    ''' <summary>Title and text of every dialog met, in order; an unexpected one is cancelled.</summary>
    Friend ReadOnly Seen As New List(Of String)

    Private Function StartThread() As Thread
        Dim t As New Thread(Sub()
                                For Each a As Action In work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Return t
    End Function

    Friend ReadOnly Property Forms As Hidden_Fixer.My.MyProject.MyForms
        Get
            Return Hidden_Fixer.My.MyProject.Forms
        End Get
    End Property

    Friend ReadOnly Property Settings As Hidden_Fixer.My.MySettings
        Get
            Return Hidden_Fixer.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' Runs a test body on the UI thread with fresh forms and default settings (no automatic update,
    ''' no folder opened after a fix), and fails when a dialog was left unanswered or unexpected.
    ''' </summary>
    Friend Sub Run(body As Action)
        Dim err As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         Fresh()
                         body()
                         Pump(100)
                         Assert.True(answers.Count = 0, "dialogs not met: " & answers.Count & "; seen: " & String.Join(" | ", Seen))
                     Catch ex As Exception
                         err = ex
                     Finally
                         answers.Clear()
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(60000) Then Throw New TimeoutException("the UI thread hangs; seen: " & String.Join(" | ", Seen))
        If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
    End Sub

    Private Sub Fresh()
        Forms.settings = Nothing
        Forms.Main = Nothing
        Forms.FixChoice = Nothing
        Forms.general = Nothing
        Forms.language = Nothing
        Forms.theme = Nothing
        Forms.tool = Nothing
        Forms.about = Nothing
        Forms.waitingform = Nothing
        Forms.updater = Nothing
        Settings.Reset()
        Settings.autoupdate = "false"
        Settings.openafter = "false"
        Seen.Clear()
        ' Mono's file dialogs open in the folder last used, kept in ~/.mono/mwf_config; listing /tmp,
        ' where the runtime keeps its debug pipes, hangs, so the dialogs start in a folder of the test's.
        GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig").GetMethod("SetValue", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(Nothing, {"FileDialog", "LastFolder", TempDir()})
    End Sub

    ''' <summary>Keeps the message loop running for ms milliseconds, or until done says so.</summary>
    Friend Sub Pump(ms As Integer, Optional done As Func(Of Boolean) = Nothing)
        Dim until As Date = Now.AddMilliseconds(ms)
        While Now < until AndAlso (done Is Nothing OrElse Not done())
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Queues answers for the next modal dialogs, in order.</summary>
    Friend Sub Answer(ParamArray actions As Action(Of Form)())
        For Each a As Action(Of Form) In actions
            answers.Enqueue(a)
        Next
        If answerer Is Nothing Then
            answerer = New Windows.Forms.Timer With {.Interval = 100}
            AddHandler answerer.Tick, AddressOf Answering
            answerer.Start()
        End If
    End Sub

    Private Sub Answering(sender As Object, e As EventArgs)
        Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso x IsNot answered)
        If f Is Nothing Then Return
        Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Seen.Add(f.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(f))))
        answered = f
        ' A dialog component shows the same form each time: it counts as new once it has hidden.
        Dim hidden As EventHandler = Nothing
        hidden = Sub()
                     answered = Nothing
                     RemoveHandler f.VisibleChanged, hidden
                 End Sub
        AddHandler f.VisibleChanged, hidden
        If answers.Count = 0 Then
            f.DialogResult = DialogResult.Cancel
        Else
            ' Answered after the tick, so that a dialog that the answer opens is met by a later tick.
            Dim a As Action(Of Form) = answers.Dequeue()
            f.BeginInvoke(Sub()
                              Try
                                  a(f)
                              Catch ex As Exception
                                  Seen.Add(ex.ToString())
                                  f.DialogResult = DialogResult.Cancel
                              End Try
                          End Sub)
        End If
    End Sub

    Friend ReadOnly Yes As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.Yes
    Friend ReadOnly No As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.No
    Friend ReadOnly OK As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.OK

    ''' <summary>Raises a control's Click as a mouse click on it does.</summary>
    Friend Sub Click(c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Friend Sub Raise(c As Control, method As String, e As EventArgs)
        Try
            c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    Friend Function TempDir() As String
        Dim d As String = Path.Combine(Path.GetTempPath(), "hftest-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function
End Module

Friend Module Dialogs
    ''' <summary>Types a file name into an open or save dialog and presses its accept button.</summary>
    Friend Function Pick(file As String) As Action(Of Form)
        Return Sub(f)
                   Dim box As Control = All(f).Last(Function(c) c.GetType() Is GetType(ComboBox))
                   box.Text = file
                   All(f).OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
               End Sub
    End Function

    Friend Function All(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(All(x)))
    End Function
End Module
