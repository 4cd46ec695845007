' Shared helpers in a class with a private constructor: a check for a missing or empty string, and
' a wrapper that opens a file with its associated application through the Windows ShellExecute
' call.
Imports Microsoft.VisualBasic
Imports System.Runtime.InteropServices


Friend Class UtilityMethods

    Private Declare Auto Function APIShellExecute Lib "shell32.dll" Alias "ShellExecute" (ByVal hWnd As _
        Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As _
        String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    Private Sub New()
    End Sub

    Public Shared Function IsStringNZ(ByVal s As String) As Boolean
        ' True for Nothing or a zero-length string; OrElse skips reading Length when s is Nothing.
        Return s Is Nothing OrElse s.Length = 0
    End Function

    Public Shared Function OpenFileWithApp(ByVal filename As String, Optional ByVal hwnd As Integer = 0) As Boolean
        ' A Nothing verb runs the file's default action, and show command 1 shows the window
        ' normally.
        Dim Result As Integer = APIShellExecute(hwnd, _
            Nothing, _
            filename, _
            Nothing, _
            Nothing, _
            1)
        ' ShellExecute returns a value above 32 on success; 32 or less is an error code.
        Return Result > 32
    End Function
End Class
