'The tests drive windows on one display, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Helpers for the tests: a UI thread of their own, message boxes read and closed, xdotool.
Module UiTest

    'Runs the action on a new STA thread, as a Windows Forms program runs, and rethrows what it throws.
    Sub RunOnStaThread(ByVal action As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(Sub()
                                               Try
                                                   action()
                                               Catch ex As Exception
                                                   failure = ex
                                               End Try
                                           End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(60000), "the UI thread did not end")
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    'Starts a timer on this thread that closes each message box shown here and keeps its text;
    'Mono's timers tick on any UI thread, so the caller disposes it.
    Function CloseMessageBoxes(ByVal texts As List(Of String)) As Timer
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                       'Mono's MessageBox keeps its text in this field.
                                       texts.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        Return timer
    End Function

    'The windows that xdotool prints, one id a line; search --sync waits at most 20 seconds.
    Function Xdotool(ByVal arguments As String) As String()
        Dim startInfo As New ProcessStartInfo("timeout", "20 xdotool " & arguments)
        startInfo.UseShellExecute = False
        startInfo.RedirectStandardOutput = True
        Using xdo As Process = Process.Start(startInfo)
            Dim output As String = xdo.StandardOutput.ReadToEnd()
            xdo.WaitForExit()
            Return output.Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function
End Module
