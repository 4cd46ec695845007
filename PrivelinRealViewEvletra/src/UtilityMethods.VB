Option Explicit On 

Friend Class UtilityMethods
    Private Declare Auto Function APIShellExecute Lib "shell32.dll" Alias "ShellExecute" (ByVal hWnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    Private Sub New()
    End Sub

    Public Shared Function IsStringNZ(ByVal s As String) As Boolean
        Return (s Is Nothing) OrElse (s.Length = 0)
    End Function

    Public Shared Function OpenFileWithApp(ByVal filename As String, Optional ByVal hwnd As Integer = 0) As Boolean
        Dim retVal As Integer = UtilityMethods.APIShellExecute(hwnd, vbNullString, filename, vbNullString, vbNullString, 1)
        Return (retVal > 32)
    End Function
End Class

    Public Enum CGALinearityDisplayEnum
        StandardLinearity
        CGA
        None
    End Enum
