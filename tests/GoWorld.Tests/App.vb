Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports GoWorld.My

''' <summary>
''' Runs the program for the tests as it joins itself: its default form instances on one UI
''' thread, the application-data folder pointed at a temporary folder, the spoken lines read from
''' standard output and phrases typed into standard input (the speech stand-in's microphone).
''' Message boxes and dialogs the program opens are answered by the test.
''' </summary>
Public NotInheritable Class App
    Public Shared ReadOnly AppData As String = Path.Combine(Path.GetTempPath(), "goworld-tests-" & Guid.NewGuid().ToString("N"))
    Public Shared ReadOnly Data As String = Path.Combine(AppData, "GoWorldData")
    Public Shared ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs"))
    Private Shared ReadOnly Lines As New List(Of String)()
    Private Shared ReadOnly Typed As New BlockingCollection(Of String)()
    Private Shared ReadOnly Jobs As New BlockingCollection(Of Action)()
    Private Shared ReadOnly Closed As New List(Of String)()
    Private Shared Answer As DialogResult = DialogResult.OK
    Private Shared DialogTimer As Windows.Forms.Timer

    Shared Sub New()
        Directory.CreateDirectory(AppData)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", AppData)
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Console.SetOut(New Recorder(Console.Out))
        Console.SetIn(New Microphone())
        Dim ui As New Thread(Sub()
                                 For Each job In Jobs.GetConsumingEnumerable()
                                     job()
                                 Next
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
    End Sub

    ''' <summary>Runs a test's body on the UI thread and rethrows what it throws.</summary>
    Public Shared Sub Run(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim finished As New ManualResetEventSlim()
        Jobs.Add(Sub()
                     Try
                         If DialogTimer Is Nothing Then
                             DialogTimer = New Windows.Forms.Timer() With {.Interval = 200}
                             AddHandler DialogTimer.Tick, AddressOf AnswerDialogs
                             DialogTimer.Start()
                         End If
                         body()
                     Catch ex As Exception
                         failure = ExceptionDispatchInfo.Capture(ex)
                     Finally
                         finished.Set()
                     End Try
                 End Sub)
        If Not finished.Wait(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("the UI thread did not finish the test")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Starts the program afresh, as a new run does: new default forms, GoWorldData as given
    ''' (files name → text; a run that is not the first has FirstTime.txt), then Main shown.
    ''' </summary>
    Public Shared Function Start(Optional firstRun As Boolean = False, Optional files As Dictionary(Of String, String) = Nothing) As Main
        Dim forms = MyProject.Forms
        forms.Main = Nothing
        forms.Notes = Nothing
        forms.Tools = Nothing
        forms.Videos = Nothing
        For Each folder In {Data, Data & "COPY"}
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Next
        Directory.CreateDirectory(Data)
        If Not firstRun Then File.WriteAllText(Path.Combine(Data, "FirstTime.txt"), "84")
        If files IsNot Nothing Then
            For Each item In files
                File.WriteAllText(Path.Combine(Data, item.Key), item.Value)
            Next
        End If
        SyncLock Lines
            Lines.Clear()
        End SyncLock
        Closed.Clear()
        Dim main = forms.Main
        main.Show()
        Pump(300)
        Return main
    End Function

    ''' <summary>Lets the UI thread handle its messages, timers and posted events for a while.</summary>
    Public Shared Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub

    ''' <summary>Pumps until the condition holds, for at most ten seconds.</summary>
    Public Shared Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim until = DateTime.Now.AddSeconds(10)
        Do
            If condition() Then Return True
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While DateTime.Now < until
        Return condition()
    End Function

    ''' <summary>The lines the program spoke since it started (the `speak:` lines, without it).</summary>
    Public Shared Function Spoken() As List(Of String)
        SyncLock Lines
            Return Lines.Where(Function(l) l.StartsWith("speak: ")).Select(Function(l) l.Substring(7)).ToList()
        End SyncLock
    End Function

    Public Shared Function Said(text As String) As Boolean
        Return WaitFor(Function() Spoken().Contains(text))
    End Function

    ''' <summary>Every line written to standard output since the start (speech, stand-ins).</summary>
    Public Shared Function Output() As List(Of String)
        SyncLock Lines
            Return Lines.ToList()
        End SyncLock
    End Function

    ''' <summary>Types a line into standard input, the speech stand-in's microphone.</summary>
    Public Shared Sub Say(phrase As String)
        Typed.Add(phrase)
    End Sub

    ''' <summary>Captions of the message boxes and dialogs the tests closed since the start.</summary>
    Public Shared Function Dialogs() As List(Of String)
        Return Closed.ToList()
    End Function

    ''' <summary>The answer given to the next dialogs (OK unless a test says otherwise).</summary>
    Public Shared Sub AnswerWith(result As DialogResult)
        Answer = result
    End Sub

    Private Shared Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            If form.Modal Then
                Closed.Add(form.Text)
                form.DialogResult = Answer
            End If
        Next
    End Sub

    Public Shared Function Read(name As String) As String
        Dim file = Path.Combine(Data, name)
        Return If(IO.File.Exists(file), IO.File.ReadAllText(file), Nothing)
    End Function

    ''' <summary>A click as the user makes it, on a control whose handler is on Click.</summary>
    Public Shared Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>A mouse button released on a control whose handler is on MouseUp.</summary>
    Public Shared Sub MouseUp(control As Control, Optional button As MouseButtons = MouseButtons.Left)
        Raise(control, "OnMouseUp", New MouseEventArgs(button, 1, 1, 1, 0))
    End Sub

    ''' <summary>A mouse button released on a menu item whose handler is on MouseUp.</summary>
    Public Shared Sub MouseUp(item As ToolStripItem, Optional button As MouseButtons = MouseButtons.Left)
        Raise(item, "OnMouseUp", New MouseEventArgs(button, 1, 1, 1, 0))
    End Sub

    Public Shared Sub MouseEnter(control As Control)
        Raise(control, "OnMouseEnter", EventArgs.Empty)
    End Sub

    ''' <summary>Raises one of a control's or menu item's own events, as the user's action does.</summary>
    Public Shared Sub Raise(target As Object, method As String, args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
        Pump(50)
    End Sub

    ''' <summary>The country logos that are visible in the row at CountryTop.</summary>
    Public Shared Function Logos(main As Main) As List(Of String)
        Return main.Controls.OfType(Of PictureBox)().Where(Function(p) p.Visible AndAlso p.Top = 177).Select(Function(p) p.Name).ToList()
    End Function

    Private NotInheritable Class Recorder
        Inherits TextWriter
        Private ReadOnly Inner As TextWriter
        Private ReadOnly Pending As New Text.StringBuilder()

        Public Sub New(inner As TextWriter)
            Me.Inner = inner
        End Sub

        Public Overrides ReadOnly Property Encoding As Text.Encoding
            Get
                Return Inner.Encoding
            End Get
        End Property

        Public Overrides Sub Write(value As Char)
            SyncLock Lines
                If value = vbLf Then
                    Lines.Add(Pending.ToString().TrimEnd(ChrW(13)))
                    Pending.Clear()
                Else
                    Pending.Append(value)
                End If
            End SyncLock
            Inner.Write(value)
        End Sub
    End Class

    Private NotInheritable Class Microphone
        Inherits TextReader

        Public Overrides Function ReadLine() As String
            Return Typed.Take()
        End Function
    End Class
End Class
