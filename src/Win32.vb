''' <summary>
''' Declares the user32 SendMessage import, passing message, wParam and lParam as unsigned integers.
''' </summary>
Public Class Win32
    <Runtime.InteropServices.DllImport("user32.dll")> _
    Public Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As UInteger, ByVal wParam As UInteger, ByVal lParam As UInteger) As UInteger
    End Function
End Class
