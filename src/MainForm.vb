' Shows a form that puts the UAC shield on its elevate button when the process is not running as
' administrator. Clicking the button starts an executable from the application's own folder with
' the runas verb, which raises the elevation prompt. It then waits for that process to exit
' without blocking the form. A second button writes a value under HKEY_LOCAL_MACHINE.
Imports System
Imports System.Windows.Forms
Imports System.Diagnostics
Imports System.IO
Imports Microsoft.Win32

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)

        ' The shield is added only for non-administrator users, since an elevated process needs no
        ' prompt.
        If Not IsAdmin Then
            AddShield(elevateButton)
        End If
    End Sub

    'Click the button
    Private Sub elevateButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles elevateButton.Click
        ElevatePrivileges()
    End Sub

    Private Function IsAdmin() As Boolean
        Return My.User.IsInRole(Microsoft.VisualBasic.ApplicationServices.BuiltInRole.Administrator)
    End Function

    'This will get the Main App's Path then look for the assembly called UAC Test Elevated
    Private Async Sub ElevatePrivileges()
        Dim startInfo As New ProcessStartInfo
        startInfo.UseShellExecute = True
        startInfo.WorkingDirectory = Environment.CurrentDirectory
        Dim mainAppPath As String = System.Windows.Forms.Application.ExecutablePath
        Dim mainAppDirectory As String = Path.GetDirectoryName(mainAppPath)
        startInfo.FileName = Path.Combine(mainAppDirectory, "UAC Test Elevated.exe")

        ' The runas verb asks Windows to start the file elevated, and it needs UseShellExecute set
        ' to True.
        startInfo.Verb = "runas"
        startInfo.ErrorDialog = True
        startInfo.ErrorDialogParentHandle = Me.Handle

        Try
            ' If the user declines the prompt or the file is missing, Start throws and the Catch
            ' shows the message.
            Dim elevatedProcess As Process = Process.Start(startInfo)
            ' Wait off the UI thread, so that the form keeps repainting while the program runs.
            Await Task.Run(Sub() elevatedProcess.WaitForExit())
            elevatedProcess.Dispose()
        Catch
            MessageBox.Show("Failed to gain administator privileges")
        End Try
    End Sub

    Private Shared Sub AddShield(ByVal button As Button)
        ' The button draws the shield glyph only when it uses the system style.
        button.FlatStyle = FlatStyle.System
        Win32.SendMessage(button.Handle, BCM_SETSHIELD, 0, 1)
    End Sub

    ''' <summary>
    ''' This is the button message base 0x1600 plus 0xC, and it is sent with lParam 1 to show the
    ''' shield.
    ''' </summary>
    Private Const BCM_SETSHIELD As Integer = &H1600 + &HC

    Private Sub registryTestButton_Click(sender As System.Object, e As System.EventArgs) Handles registryTestButton.Click
        'This will save to the Registry
        Dim key As Microsoft.Win32.RegistryKey

        Try
            ' Writing here needs administrator rights, and a SecurityException from the open or
            ' the write is reported below.
            key = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft", True)
            key.SetValue("Test", "UAC Test")
        Catch ex As Security.SecurityException
            MessageBox.Show("Failed to save to the Registry")
        End Try

    End Sub
End Class
