' Opening a file with the program Windows associates with it, through the shell32 ShellExecute
' call, plus a test for an empty string.
Option Strict On
Option Explicit On

Imports System.Runtime.InteropServices

Friend Class UtilityMethods
  Private Sub New()
    '---------------------------------------------------------
    'This class is NOT creatable.
    '---------------------------------------------------------
  End Sub
  '
  Public Shared Function IsStringNZ(s As String) As Boolean
    ' True when s is Nothing or has no characters, so "" gives True and "a" gives False.
    Return (s Is Nothing OrElse s.Length = 0)
  End Function
  '
  Public Shared Function OpenFileWithApp(filename As String, Optional hwnd As Integer = 0) As Boolean
    '---------------------------------------------------------
    'Returns true if the call was successful.
    '---------------------------------------------------------
    Dim vhWnd As Integer
    Dim strOperation As String
    Dim strLpParameters As String
    Dim strLpDirectory As String
    Dim strFile As String
    Dim lngRetVal As Integer

    ' An hwnd of 0, the default, passes no owner window for any message the shell shows.
    vhWnd = hwnd
    ' A null operation makes ShellExecute run the file's default verb for its type rather than a
    ' named one such as print.
    strOperation = Nothing
    strFile = filename
    ' No parameters or working directory are passed, so only the file itself is handed to the
    ' shell.
    strLpParameters = Nothing
    strLpDirectory = Nothing
    'SW_SHOWNORMAL = 1
    lngRetVal = APIShellExecute(hWnd:=vhWnd, lpOperation:=strOperation, lpFile:=strFile, lpParameters:=strLpParameters, lpDirectory:=strLpDirectory, nShowCmd:=1)

    'Return values greater than 32 indicate success
    Return (lngRetVal > 32)
  End Function
  '
  <DllImport("shell32.dll", EntryPoint:="ShellExecute", CharSet:=CharSet.Auto, SetLastError:=True)> _
  Private Shared Function APIShellExecute(ByVal hWnd As Integer, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpOperation As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpFile As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpParameters As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpDirectory As String, ByVal nShowCmd As Integer) As Integer
  End Function
  '
End Class
