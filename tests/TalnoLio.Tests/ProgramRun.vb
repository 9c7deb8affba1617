Imports System.IO
Imports System.Windows.Forms
Imports TalnoLio

''' <summary>
''' Starts the program through EntryPoint.main, as its exe does, and runs a test's steps inside the
''' program's message loop once the expected first screen shows; then ends that loop.
''' </summary>
Friend Module ProgramRun
    ''' <summary>The stand-ins' work folder (job queue, presets, settings) for this test run.</summary>
    Friend ReadOnly WorkFolder As String = NewWorkFolder()

    Private Function NewWorkFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "talnolio-tests-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(folder)
        Environment.SetEnvironmentVariable("TALNOLIO_STUB_DIR", folder)
        Environment.SetEnvironmentVariable("MONO_IOMAP", "all")
        Return folder
    End Function

    ''' <summary>
    ''' Runs main with the command line in a new application domain (each start of the program gets a
    ''' fresh process state, as the exe does), then steps(screen) on the first visible form of type T.
    ''' steps must be a Shared method (a delegate that crosses application domains).
    ''' </summary>
    Friend Sub Run(Of T As Form)(ByVal commandLine As String, ByVal steps As Action(Of T))
        RunInNewDomain(Of T)(commandLine, steps, Nothing)
    End Sub

    ''' <summary>As Run, with values handed to the Shared method steps(screen, values).</summary>
    Friend Sub Run(Of T As Form)(ByVal commandLine As String, ByVal steps As Action(Of T, String()), ByVal ParamArray values As String())
        RunInNewDomain(Of T)(commandLine, steps, values)
    End Sub

    Private Sub RunInNewDomain(Of T As Form)(ByVal commandLine As String, ByVal steps As [Delegate], ByVal values As String())
        Dim domain As AppDomain = AppDomain.CreateDomain("program", Nothing, AppDomain.CurrentDomain.SetupInformation)
        Try
            Dim runner As DomainRunner = CType(domain.CreateInstanceAndUnwrap(GetType(DomainRunner).Assembly.FullName, GetType(DomainRunner).FullName), DomainRunner)
            Dim failure As String = runner.Start(Of T)(commandLine, steps, values)
            If failure IsNot Nothing Then Throw New Exception(failure)
        Finally
            AppDomain.Unload(domain)
        End Try
    End Sub

    Friend Class DomainRunner
        Inherits MarshalByRefObject
        Public Function Start(Of T As Form)(ByVal commandLine As String, ByVal steps As [Delegate], ByVal values As String()) As String
            Try
                RunHere(Of T)(commandLine, Sub(screen) If values Is Nothing Then steps.DynamicInvoke(screen) Else steps.DynamicInvoke(screen, values))
                Return Nothing
            Catch ex As Reflection.TargetInvocationException
                Return ex.InnerException.ToString()
            Catch ex As Exception
                Return ex.ToString()
            End Try
        End Function
    End Class

    Private Sub RunHere(Of T As Form)(ByVal commandLine As String, ByVal steps As Action(Of T))
        Dim failure As Exception = Nothing
        Dim ran As Boolean = False
        Dim started As Date = Now
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim screen As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                If screen Is Nothing AndAlso (Now - started).TotalSeconds < 60 Then Return
                timer.Stop()
                If screen Is Nothing Then
                    ' A box the start left open holds its own loop, where Idle never comes: close it.
                    failure = New TimeoutException(GetType(T).Name & " did not show")
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                        box.Close()
                    Next
                    Application.ExitThread()
                    Return
                End If
                ' The screen is visible while its panel may still be loading inside a wait loop of
                ' its own (Application.DoEvents until a server reply); a tick runs in that loop too.
                ' The steps start when the program's own message loop is idle (Mono raises Idle
                ' there, never in DoEvents), else the loading ends after them and its DoEvents
                ' takes away the quit message that ExitThread posts, and main never returns.
                Dim whenIdle As EventHandler = Nothing
                whenIdle = Sub()
                               RemoveHandler Application.Idle, whenIdle
                               Try
                                   ran = True
                                   steps(screen)
                               Catch ex As Reflection.TargetInvocationException
                                   failure = ex.InnerException
                               Catch ex As Exception
                                   failure = ex
                               End Try
                               Application.ExitThread()
                           End Sub
                AddHandler Application.Idle, whenIdle
            End Sub
        timer.Start()
        Dim args As String() = If(commandLine = "", New String() {}, commandLine.Split(" "c))
        EntryPoint.main(args)
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        If Not ran Then Throw New Exception("the program ended before its screen showed")
    End Sub

    ''' <summary>Pumps messages for the given time.</summary>
    Friend Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>The text of the message label in the form's lower status strip.</summary>
    Friend Function StatusMessage(ByVal screen As Form) As String
        For Each strip As StatusStrip In screen.Controls.OfType(Of StatusStrip)()
            Dim found As ToolStripItem() = strip.Items.Find("tslStatusMessage", False)
            If found.Length > 0 Then Return found(0).Text
        Next
        Return Nothing
    End Function

    ''' <summary>The requests the stand-in job server has queued so far.</summary>
    Friend Function JobQueue() As String()
        Dim queueFile As String = Path.Combine(WorkFolder, "jobqueue.txt")
        If Not File.Exists(queueFile) Then Return New String() {}
        Return File.ReadAllLines(queueFile)
    End Function

    ''' <summary>Answers the next modal message box with its default button; returns a list that gets its text.</summary>
    Friend Function AnswerNextMessageBox() As List(Of String)
        Return AnswerMessageBoxes(False)
    End Function

    ''' <summary>Answers every modal box with its default button from now on; the list gets each box's text.</summary>
    Friend Function AnswerEveryMessageBox() As List(Of String)
        Return AnswerMessageBoxes(True)
    End Function

    Private Function AnswerMessageBoxes(ByVal everyBox As Boolean) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' The newest modal form first: a box raised from within another dialog (a file dialog's OK) is the one waiting.
                For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
                    If f.Modal AndAlso f.AcceptButton IsNot Nothing AndAlso f.Visible Then
                        ' Mono's MessageBox draws its message itself (field msgbox_text); no control holds it.
                        Dim drawn As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        texts.Add(If(drawn Is Nothing, "", CStr(drawn.GetValue(f)) & " ") & String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                        If Not everyBox Then timer.Stop()
                        f.AcceptButton.PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        Return texts
    End Function
End Module
