''' <summary>
''' Tests the elevation feature three ways: by driving the real exe under mono with xdotool, by
''' clicking the button on an in-process MainForm whose folder lacks the elevated program, and by
''' invoking the elevated program's entry point directly. In-process message boxes are closed, and
''' their texts collected, by the CloseMessageBoxes timer. In-process UI work runs on an STA thread
''' through RunOnStaThread.
''' </summary>
Public Class ElevateTests

    Private ReadOnly folder As String = AppDomain.CurrentDomain.BaseDirectory

    <Fact>
    Public Sub ElevateStartsTheElevatedProgramBesideTheExeAndTheFormStaysResponsiveWhileItRuns()
        ' The path is quoted so that a folder name with spaces stays one argument to mono.
        Using app As Process = Process.Start("mono", """" & Path.Combine(folder, "UACTestMainApp.exe") & """")
            Try
                ' The anchored pattern matches only the window titled exactly UAC, and Single
                ' fails if none or several such windows appear within the 20 seconds.
                Dim main As String = Xdotool("search --sync --onlyvisible --name ^UAC$").Single()
                'Elevate Privileges has the focus when the window opens.
                Xdotool("key --window " & main & " space")
                Dim box As String = Xdotool("search --sync --onlyvisible --name ""UAC Test Elevated""").Single()
                'While the elevated program runs the form still takes a click, which starts it once more.
                Xdotool("key --window " & main & " space")
                Dim second As String = Nothing
                For i As Integer = 1 To 100
                    ' Polls up to 100 times at 200 milliseconds, about 20 seconds in all, and
                    ' skips the first box's id so only a new box counts.
                    second = Xdotool("search --onlyvisible --name ""UAC Test Elevated""").FirstOrDefault(Function(w) w <> box)
                    If second IsNot Nothing Then Exit For
                    Threading.Thread.Sleep(200)
                Next
                Assert.NotNull(second)
                Xdotool("key --window " & box & " Return")
                Xdotool("key --window " & second & " Return")
            Finally
                ' Killing in Finally ends the app and its boxes even when an assertion fails, so
                ' later tests find no stray windows.
                app.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ElevateWithoutTheElevatedProgramShowsTheFailureAndTheFormStaysUsable()
        'In the test host, Application.ExecutablePath is the host's, whose folder lacks the elevated program.
        Assert.False(File.Exists(Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "UAC Test Elevated.exe")))
        Dim texts As New List(Of String)
        RunOnStaThread(Sub()
                           ' The timer is created on this thread before the click, so its ticks
                           ' close the failure box and PerformClick can return.
                           Using form As New MainForm(), closer As Timer = CloseMessageBoxes(texts)
                               form.Show()
                               Dim elevate As Button = DirectCast(form.Controls("elevateButton"), Button)
                               elevate.PerformClick()
                               Assert.True(form.Visible AndAlso form.Enabled AndAlso elevate.Enabled)
                           End Using
                       End Sub)
        Assert.Equal({"Failed to gain administator privileges"}, texts)
    End Sub

    <Fact>
    Public Sub TheElevatedProgramSaysWhetherItRunsAsAdministrator()
        Dim texts As New List(Of String)
        RunOnStaThread(Sub()
                           Using closer As Timer = CloseMessageBoxes(texts)
                               Reflection.Assembly.LoadFrom(Path.Combine(folder, "UAC Test Elevated.exe")).EntryPoint.Invoke(Nothing, Nothing)
                           End Using
                       End Sub)
        'Under Mono, root is the administrator.
        Dim expected As String = If(Environment.UserName = "root", "Running with administrator privileges", "Running without administrator privileges")
        Assert.Equal({expected}, texts)
    End Sub
End Class
