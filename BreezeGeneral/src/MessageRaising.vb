Option Explicit On
Option Strict On

Imports System.Runtime.InteropServices

''' <summary>
''' The event is module-level, so every handler attached to Message receives messages from all
''' callers in the process. Sender is always Nothing.
''' </summary>
Public Module MessageRaising

    ' Declare the event.
    Public Event Message As MessageEventHandler

    ''' <summary>
    ''' Raises the MessageRaising.Message event.
    ''' </summary>
    ''' <param name="Category"></param>
    ''' <param name="SourceLocation"></param>
    ''' <param name="BasicText"></param>
    ''' <remarks></remarks>
    Public Sub RaiseMessage(ByVal Category As MessageCategoryEnum, ByVal SourceLocation As String, ByVal BasicText As String)

        ' If no handler is attached, RaiseEvent does nothing and the message is dropped.
        RaiseEvent Message(Nothing, New MessageEventArgs(Category, SourceLocation, BasicText))

    End Sub

    ''' <summary>
    ''' Raises the Message event, with the detail text values concatenated into a single string (separated by a semicolon).
    ''' </summary>
    ''' <param name="Category"></param>
    ''' <param name="SourceLocation"></param>
    ''' <param name="BasicText"></param>
    ''' <param name="DetailTexts">Param array (zero or more values for the DetailText). Either one value or multiple values must be provided.</param>
    ''' <remarks></remarks>
    Public Sub RaiseMessage(ByVal Category As MessageCategoryEnum, ByVal SourceLocation As String, ByVal BasicText As String, ByVal ParamArray DetailTexts() As String)

        Dim DetailText As String

        ' A call with exactly three arguments binds to the overload above, so this one
        ' normally sees at least one detail value.
        DetailText = ConvertDetailTextsToString(DetailTexts)

        RaiseEvent Message(Nothing, New MessageEventArgs(Category, SourceLocation, BasicText, DetailText))

    End Sub

    ''' <summary>
    ''' Convert a parameter array (an array of one or more strings) into a single string, concatenating the values in the array. Separated each value with a semicolon.
    ''' WARNING: Some checking is done to verify that the parameter array is well formed-the caller of this method must verify that the parameter array is legit.
    ''' </summary>
    ''' <param name="DetailTexts">Param array (zero or more values for the DetailText). Either one value or multiple values.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertDetailTextsToString(ByVal DetailTexts() As String) As String
        ' WARNING: Note that some error checking is performed here, including this procedure (if the params are bad)

        Dim sb As New Text.StringBuilder
        Dim i As Integer

        ' These asserts stop only in debug builds. In a release build an empty array skips to
        ' the loop and yields "".
        Debug.Assert(DetailTexts.Rank = 1, "[WELTAREL-0072]")
        Debug.Assert(DetailTexts.Length >= 1, "[WELTAREL-0073]")

        ' A single value is returned unchanged. Several values are joined with "; ", so {"A",
        ' "B"} gives "A; B".
        If DetailTexts.Length = 1 Then
            Return DetailTexts(0)
        Else
            For i = 0 To DetailTexts.Length - 1
                If i > 0 Then
                    sb.Append("; ")
                End If
                sb.Append(DetailTexts(i))
            Next

            Return sb.ToString
        End If

    End Function

    ''' <summary>
    ''' Handler signature for Message. The event data carries the category, the source and the
    ''' texts.
    ''' </summary>
    Public Delegate Sub MessageEventHandler(ByVal sender As Object, ByVal e As MessageEventArgs)

End Module
