'Started by the main app with the runas verb; tells whether it got administrator privileges.
Module ElevatedMain

    Sub Main()
        My.User.InitializeWithWindowsUser()
        If My.User.IsInRole(Microsoft.VisualBasic.ApplicationServices.BuiltInRole.Administrator) Then
            MessageBox.Show("Running with administrator privileges", "UAC Test Elevated")
        Else
            MessageBox.Show("Running without administrator privileges", "UAC Test Elevated")
        End If
    End Sub
End Module
