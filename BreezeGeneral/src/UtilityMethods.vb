Option Explicit On

Imports System

''' <summary>
''' Holds only shared members. The private constructor prevents creating instances.
''' </summary>
Friend Class UtilityMethods

	Private Sub New()
		' no need to call constructor of any base class, class constructor is declared as having no arguments
	End Sub

	Private Declare Auto Function APIShellExecute Lib "shell32.dll" Alias "ShellExecute" ( _
	  ByVal hWnd As Integer, _
	  ByVal lpOperation As String, _
	  ByVal lpFile As String, _
	  ByVal lpParameters As String, _
	  ByVal lpDirectory As String, _
	  ByVal nShowCmd As Integer _
	) As Integer ' HINSTANCE

	Public Shared Function OpenFileWithApp(ByVal filename As String, Optional ByVal hwnd As Integer = 0) As Boolean
	  Const SW_SHOW As Short = 1

		Dim Operation As String = Nothing
		Dim Parameters As String = Nothing
		Dim Directory As String = Nothing
		Dim Handle As Integer

		' A Nothing operation makes ShellExecute use the file's default verb in its associated
		' application.
		Handle = UtilityMethods.APIShellExecute(hwnd, Operation, filename, Parameters, Directory, SW_SHOW)
		' Results of 32 and below are ShellExecute error codes and yield False.
		Return (Handle > 32&)
	End Function

End Class
