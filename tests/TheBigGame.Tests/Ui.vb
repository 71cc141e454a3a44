Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs every test body on one thread, the thread that owns the program's default form instances
''' (My.Forms keeps one set per thread), and drives the forms as a user would.
''' </summary>
Friend Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)()
    Private ReadOnly Worker As Thread = StartWorker()
    Private ReadOnly SoundConfig As String = UseNullSoundDevice()

    ''' <summary>
    ''' With no sound card, Mono plays a sound on a thread that never ends, and that thread can hold
    ''' up the end of the test run. ALSA's null device takes the game's sounds instead, so each ends.
    ''' </summary>
    Private Function UseNullSoundDevice() As String
        Dim config = IO.Path.Combine(IO.Path.GetTempPath(), "TheBigGame.Tests.asound.conf")
        IO.File.WriteAllText(config, "pcm.!default { type null }" & vbLf)
        Environment.SetEnvironmentVariable("ALSA_CONFIG_PATH", config)
        Return config
    End Function

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each job In Work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>The program's default form instances, as its own code reaches them.</summary>
    Friend ReadOnly Property Forms As Global.TheBigGame.My.MyProject.MyForms
        Get
            Return Global.TheBigGame.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs the body on the UI thread with every setting at its default, then disposes every
    ''' default form instance.
    ''' </summary>
    Sub Run(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         Global.TheBigGame.My.MySettings.Default.Reset()
                         body()
                     Catch ex As Exception
                         failure = ExceptionDispatchInfo.Capture(ex)
                     Finally
                         Try
                             For Each p In Forms.GetType().GetProperties()
                                 p.SetValue(Forms, Nothing)
                             Next
                             For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                 f.Dispose()
                             Next
                         Finally
                             done.Set()
                         End Try
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("a dialog was left open")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Runs the body and answers each modal window it opens: the answer gets the window and
    ''' clicks one of its buttons. Returns the type names of the modal windows, in order.
    ''' </summary>
    Function Answering(body As Action, answer As Action(Of Form)) As List(Of String)
        Dim opened As New List(Of String)()
        Dim seen As New HashSet(Of Form)()
        Dim timer As New System.Windows.Forms.Timer() With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   seen.RemoveWhere(Function(f) Not f.Visible) ' a window shown again is answered again
                                   For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.Modal AndAlso f.Visible AndAlso seen.Add(f) Then
                                           opened.Add(f.GetType().Name)
                                           answer(f)
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            body()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return opened
    End Function

    ''' <summary>Presses a key on a form: its KeyDown handlers run as for a real key press.</summary>
    Sub Press(form As Form, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, New Object() {New KeyEventArgs(key)})
    End Sub

    ''' <summary>A form's control or timer by its field name, for code written for more than one form.</summary>
    Function Member(form As Form, name As String) As Object
        Return form.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(form)
    End Function

    ''' <summary>Fires one tick of a timer: its Tick handlers run as when the timer fires.</summary>
    Sub Tick(timer As System.Windows.Forms.Timer)
        GetType(System.Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Reads settings back from the store, as a restart does.</summary>
    Sub Restart()
        Global.TheBigGame.My.MySettings.Default.Reload()
    End Sub
End Module
