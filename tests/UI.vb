Imports System.Collections.Concurrent
Imports System.IO
Imports System.Threading
Imports telvatec

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one UI thread, where the program's forms live, on a fresh copy of the database
''' and a fresh meter, and answers the program's modal dialogs from a WinForms Timer.
''' </summary>
Friend Module UI
    Private ReadOnly work As New BlockingCollection(Of Action)()
    Private ReadOnly uiThread As Thread = StartThread()
    ''' <summary>Texts of the messages shown, in order.</summary>
    Public ReadOnly Shown As New List(Of String)
    ''' <summary>Steps for the dialogs to come: each takes the open dialog it fits and returns True.</summary>
    Public ReadOnly Steps As New Queue(Of Func(Of Form, Boolean))

    Private Function StartThread() As Thread
        Dim t As New Thread(Sub()
                                For Each a As Action In work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs the test on the UI thread with the answering timer going.</summary>
    Public Sub Run(ByVal test As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Dim answerer As New Windows.Forms.Timer With {.Interval = 50}
                         AddHandler answerer.Tick, AddressOf AnswerDialogs
                         answerer.Start()
                         Try
                             test()
                         Catch ex As Exception
                             failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                         End Try
                         answerer.Dispose()
                         done.Set()
                     End Sub)
            If Not done.Wait(TimeSpan.FromSeconds(120)) Then Throw New TimeoutException("Stuck; shown: " & String.Join(" | ", Shown))
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>A new database beside the program, started from another folder, a new meter and a new main window.</summary>
    Public Function Fresh() As TelvaTec
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "data"))
        File.Delete(Path.Combine(Application.StartupPath, "data", "dati.mdb"))
        Environment.CurrentDirectory = Path.GetTempPath()
        eseguicommad(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dati.sql")))
        IO.Ports.MBusMeter.Current = New IO.Ports.MBusMeter()
        If ComPort.IsOpen Then ComPort.Close()
        Shown.Clear()
        Steps.Clear()
        Return NewMain()
    End Function

    ''' <summary>Starts the main window again, as the next start of the program does.</summary>
    Public Function NewMain() As TelvaTec
        Global.telvatec.My.MyProject.Forms.TelvaTec = Nothing
        Dim f As TelvaTec = Global.telvatec.My.MyProject.Forms.TelvaTec
        f.Show()
        Pump(0.2)
        Return f
    End Function

    ''' <summary>Lets the program's timers and events run until the condition holds.</summary>
    Public Sub WaitUntil(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 40)
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        While Not condition()
            If Date.Now > limit Then Throw New TimeoutException("Shown: " & String.Join(" | ", Shown))
            Pump(0.02)
        End While
    End Sub

    Public Sub Pump(ByVal seconds As Double)
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        Do
            Application.DoEvents()
            Thread.Sleep(5)
        Loop While Date.Now < limit
    End Sub

    ''' <summary>Waits until the main window's exchange with the meter has ended.</summary>
    Public Sub WaitIdle(ByVal f As TelvaTec)
        Pump(0.1)
        WaitUntil(Function() Not f.Timer1.Enabled AndAlso Not f.Timer2.Enabled)
        Pump(0.1)
    End Sub

    ''' <summary>The next message (notice, confirmation or MsgBox) gets the button with this text.</summary>
    Public Sub Answer(ByVal ParamArray buttons() As String)
        For Each b As String In buttons
            Steps.Enqueue(Function(f) IsMessage(f) AndAlso Press(f, b))
        Next
    End Sub

    Private Function IsMessage(ByVal f As Form) As Boolean
        Return TypeOf f Is messaggio OrElse TypeOf f Is avviso OrElse TypeOf f Is ab1 OrElse f.GetType().Name = "MessageBoxForm"
    End Function

    Private Function Press(ByVal f As Form, ByVal text As String) As Boolean
        Dim label As Object
        If TypeOf f Is messaggio Then
            label = CType(f, messaggio).Label1.Text
        ElseIf TypeOf f Is avviso Then
            label = CType(f, avviso).Label1.Text
        ElseIf TypeOf f Is ab1 Then
            label = f.Text
        Else
            label = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
        End If
        Shown.Add(label.ToString())
        answered.Add(f)
        AddHandler f.VisibleChanged, AddressOf Forget
        Return Click(Buttons(f).First(Function(x) x.Text = text))
    End Function

    ''' <summary>Clicks the button once the answering tick is over, so that a dialog it opens is
    ''' answered too.</summary>
    Public Function Click(ByVal b As Button) As Boolean
        Dim f As Form = b.FindForm()
        pending.Add(f)
        b.BeginInvoke(New Action(Sub()
                                     pending.Remove(f)
                                     b.PerformClick()
                                 End Sub))
        Return True
    End Function
    Private ReadOnly pending As New HashSet(Of Form)
    ' Messages answered and not yet closed.
    Private ReadOnly answered As New HashSet(Of Form)

    Private Sub Forget(ByVal sender As Object, ByVal e As EventArgs)
        answered.Remove(sender)
        RemoveHandler CType(sender, Form).VisibleChanged, AddressOf Forget
    End Sub

    Private Function Buttons(ByVal c As Control) As IEnumerable(Of Button)
        Return c.Controls.OfType(Of Button)().Concat(c.Controls.Cast(Of Control)().SelectMany(Function(x) Buttons(x)))
    End Function

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Visible AndAlso f.Enabled AndAlso f.Modal AndAlso Not answered.Contains(f) AndAlso Not pending.Contains(f) Then
                If Steps.Count > 0 AndAlso Steps.Peek()(f) Then
                    Steps.Dequeue()
                ElseIf IsMessage(f) Then
                    Press(f, Buttons(f).Select(Function(b) b.Text).First(Function(t) t = "OK" OrElse t = "No"))
                End If
            End If
        Next
    End Sub
End Module
