<Assembly: Xunit.v3.Parallelization(Mode:=Xunit.Sdk.ParallelMode.None)>

Module TestSupport

    Sub New()
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", IO.Path.Combine(IO.Path.GetTempPath(), "xdg-open-tests.log"))
    End Sub

    ''' <summary>
    ''' Runs the tests. When they end, xunit starts a watchdog on the thread pool; Mono 6.8 can crash
    ''' if it shuts down while that watchdog is still starting, so the program waits a moment first.
    ''' </summary>
    Function Main(ByVal args As String()) As Integer
        Dim result = Xunit.Runner.InProc.SystemConsole.ConsoleRunner.Run(args).GetAwaiter().GetResult()
        Threading.Thread.Sleep(500)
        Return result
    End Function

    ''' <summary>
    ''' Runs a test body on a thread of its own, as the program runs its windows.
    ''' </summary>
    Sub OnUiThread(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(Sub()
                                               Try
                                                   body()
                                               Catch ex As Exception
                                                   failure = ex
                                               End Try
                                           End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(120000), "the test body did not finish")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Answers, as a user would, the dialogs that a click opens: an answer with a "/" is a path typed
    ''' into the save dialog before pressing Save; any other is the text of the button to press.
    ''' Returns the captions of the windows answered.
    ''' </summary>
    Function Click(ByVal button As Button, ByVal ParamArray answers() As String) As List(Of String)
        Dim pending As New Queue(Of String)(answers)
        Dim captions As New List(Of String)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   If pending.Count = 0 Then Return
                                   For Each dialog As Form In Application.OpenForms
                                       If TypeOf dialog Is MainForm Then Continue For
                                       Dim controls = AllControls(dialog)
                                       Dim answer = pending.Peek()
                                       If answer.Contains("/") Then
                                           Dim box = controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.Text = "")
                                           If box Is Nothing Then Continue For
                                           box.Text = answer
                                           answer = "Save"
                                       End If
                                       Dim target = controls.OfType(Of Button)().FirstOrDefault(Function(c) c.Text.Replace("&", "") = answer)
                                       If target Is Nothing Then Continue For
                                       pending.Dequeue()
                                       captions.Add(dialog.Text)
                                       target.PerformClick()
                                       Return
                                   Next
                               End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        Assert.Empty(pending)
        Return captions
    End Function

    Private Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function

    ''' <summary>
    ''' Raises a control's Click or DoubleClick as the mouse would.
    ''' </summary>
    Sub RaiseMouse(ByVal control As Control, ByVal eventName As String)
        GetType(Control).GetMethod("On" & eventName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    Sub ClearOpened()
        IO.File.Delete(Environment.GetEnvironmentVariable("XDG_OPEN_LOG"))
    End Sub

    ''' <summary>
    ''' Whether the desktop's opener (stubs/xdg-open) was asked to open the target, waiting a little
    ''' for it to write.
    ''' </summary>
    Function Opened(ByVal target As String) As Boolean
        Dim log = Environment.GetEnvironmentVariable("XDG_OPEN_LOG")
        For n = 1 To 50
            If IO.File.Exists(log) AndAlso IO.File.ReadAllLines(log).Contains(target) Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    Function NewPath(ByVal extension As String) As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & extension)
    End Function

    ''' <summary>
    ''' Starts one of the built programs beside the tests with mono and returns what it printed.
    ''' </summary>
    Function RunProgram(ByVal program As String, ByVal arguments As String, Optional ByRef exitCode As Integer = 0) As String()
        Dim start As New ProcessStartInfo("mono", Chr(34) & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, program) & Chr(34) & " " & arguments) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using child = Process.Start(start)
            Dim output = child.StandardOutput.ReadToEnd()
            Assert.True(child.WaitForExit(60000), program & " did not end")
            exitCode = child.ExitCode
            Return output.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    Function IsFirstName(ByVal name As String) As Boolean
        Return nMale.Contains(LCase(name)) Or nFemale.Contains(LCase(name))
    End Function

    Function IsSurname(ByVal name As String) As Boolean
        Return {nSurnames1, nSurnames2, nSurnames3, nSurnames4, nSurnames5, nSurnames6, nSurnames7, nSurnames8}.Any(Function(list) list.Contains(LCase(name)))
    End Function

End Module
