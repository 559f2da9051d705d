''' <summary>
''' Tests the main form in process: the exe's entry point and the form it opens, loading for a
''' principal with no roles, and the Registry Test button against a temporary Mono registry. UI work
''' runs on an STA thread through RunOnStaThread, and the values captured there are asserted after
''' that thread ends.
''' </summary>
Public Class MainAppTests

    <Fact>
    Public Sub TheExeOpensTheUacWindowWithItsMenusAndButtons()
        ' These are set inside the timer's tick on the UI thread and read only after
        ' RunOnStaThread has joined that thread.
        Dim title As String = Nothing
        Dim menus As String() = Nothing
        Dim buttons As String() = Nothing
        RunOnStaThread(Sub()
                           ' Polling is needed because the entry point blocks in its message loop,
                           ' and the ticks fire inside that loop.
                           Dim timer As New Timer With {.Interval = 200}
                           AddHandler timer.Tick, Sub()
                                                      Dim form As Form = Application.OpenForms.OfType(Of MainForm)().FirstOrDefault()
                                                      If form Is Nothing Then Return
                                                      ' Stopping first keeps a later tick from reading the
                                                      ' form again while it closes.
                                                      timer.Stop()
                                                      title = form.Text
                                                      menus = form.MainMenuStrip.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray()
                                                      buttons = form.Controls.OfType(Of Button)().Select(Function(b) b.Text).ToArray()
                                                      ' Closing the main form ends the message loop, so
                                                      ' Invoke returns and the thread finishes.
                                                      form.Close()
                                                  End Sub
                           timer.Start()
                           'The exe's entry point: the application framework creates MainForm and runs until it closes.
                           GetType(MainForm).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                       End Sub)
        Assert.Equal("UAC", title)
        Assert.Equal({"&File", "&Edit", "&Tools", "&Help"}, menus)
        Assert.Equal({"Registry Test", "Elevate Privileges"}, buttons)
    End Sub

    <Fact>
    Public Sub TheFormLoadsWithTheShieldForAUserWhoIsNoAdministrator()
        RunOnStaThread(Sub()
                           ' An empty role list makes IsInRole false for every role, including
                           ' Administrator.
                           Threading.Thread.CurrentPrincipal = New Security.Principal.GenericPrincipal(New Security.Principal.GenericIdentity("user"), New String() {})
                           Using form As New MainForm()
                               'OnLoad calls AddShield, and so Win32.SendMessage.
                               form.Show()
                               Assert.True(form.Visible)
                           End Using
                       End Sub)
    End Sub

    <Fact>
    Public Sub RegistryTestWritesTheValueUnderHklmSoftwareMicrosoft()
        Dim registryRoot As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(registryRoot, "LocalMachine", "software", "microsoft"))
        ' Mono keeps the registry in files under this folder, and the folders created above
        ' provide the SOFTWARE\Microsoft key that the form writes to.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", registryRoot)
        RunOnStaThread(Sub()
                           Using form As New MainForm()
                               form.Show()
                               DirectCast(form.Controls("registryTestButton"), Button).PerformClick()
                           End Using
                       End Sub)
        Assert.Equal("UAC Test", Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft").GetValue("Test"))
    End Sub
End Class
