Option Explicit On
Option Strict On

''' <summary>
''' Shared string helpers. IsStringNZ and IsStringNZS return True for a missing value, not for a
''' present one.
''' </summary>
Public Class StringRoutines

    ''' <summary>
    ''' Returns True for Nothing or "", and False for any other string, including " ".
    ''' </summary>
    <Diagnostics.DebuggerStepThrough()> _
    Public Shared Function IsStringNZ(ByVal s As String) As Boolean
        ' Returns True if the string is NULL or EMPTY
        ' -- Empty: S.Length=0 
        ' NOTE: This returns the OPPOSITE of what you think

        Return (s Is Nothing OrElse s.Length = 0)

    End Function

    ''' <summary>
    ''' A non-Nothing object is judged by its ToString text. DBNull.Value gives "", so it counts
    ''' as empty.
    ''' </summary>
    <Diagnostics.DebuggerStepThrough()> _
       Public Shared Function IsStringNZ(ByVal o As Object) As Boolean
        ' Returns True if the string is NULL or EMPTY
        ' -- Empty: S.Length=0 
        ' NOTE: This returns the OPPOSITE of what you think

        If o Is Nothing Then
            Return True
        Else
            Return IsStringNZ(o.ToString)
        End If

    End Function

    ''' <summary>
    ''' Trim removes all white space, not only spaces, so a string of tabs also returns True.
    ''' </summary>
    <Diagnostics.DebuggerStepThrough()> _
    Public Shared Function IsStringNZS(ByVal s As String) As Boolean
        ' Returns True if the string is NULL or EMPTY or contains only spaces
        ' -- Empty: S.Length=0 --OR-- s.Trim().Length=0
        ' NOTE: This returns the OPPOSITE of what you think

        Return (s Is Nothing OrElse s.Length = 0 OrElse s.Trim.Length = 0)

    End Function

    <Diagnostics.DebuggerStepThrough()> _
       Public Shared Function IsStringNZS(ByVal o As Object) As Boolean
        ' Returns True if the string is NULL or EMPTY or contains only spaces
        ' -- Empty: S.Length=0 --OR-- s.Trim().Length=0
        ' NOTE: This returns the OPPOSITE of what you think

        If o Is Nothing Then
            Return True
        Else
            Return IsStringNZS(o.ToString)
        End If

    End Function

    ''' <summary>
    ''' Nothing comes back as Nothing. A text at or under maxLength is returned as the same
    ''' instance. maxLength must not be negative when the text is longer, or Substring throws.
    ''' </summary>
    <Diagnostics.DebuggerStepThrough()> _
    Public Shared Function TruncateString(ByVal text As String, ByVal maxLength As Integer) As String
        ' Truncates text to be no longer than maxLength characters.

        If text Is Nothing Then
            Return Nothing
        ElseIf text.Length > maxLength Then
            Return text.Substring(0, maxLength)
        Else
            Return text
        End If

    End Function

    ''' <summary>
    ''' Return the string embedded (enclosed) in the first occurence of the delim (prefixAndSuffix) found in the string.
    ''' The first and second occurences of the delim are used.  Extra delims are ignored.
    ''' </summary>
    ''' <param name="inputText"></param>
    ''' <param name="prefixAndSuffix">The delim.</param>
    ''' <param name="startIndex">The index at which to begin searching for the delim (zero-based). The default is zero (the beginning of the string).</param>
    ''' <param name="caseSensitive">Case sensitivity of the compare between the delimiter (prefixAndSuffix) and the string.</param>
    ''' <returns>Returns the string embedded by the first and second occurences of the delim, else "".</returns>
    ''' <remarks></remarks>
    <Diagnostics.DebuggerStepThrough()> _
    Public Shared Function ExtractEnclosedString(ByVal inputText As String, ByVal prefixAndSuffix As Char, _
                                                 Optional ByVal startIndex As Integer = 0, _
                                                 Optional ByVal caseSensitive As Boolean = True) As String

        Dim inputString As String = inputText
        Dim startUptoDelimStr As Integer
        Dim endUptoDelimStr As Integer

        ' Empty input returns "" before startIndex is used. Otherwise startIndex must lie
        ' within 0 to the text length, or IndexOf throws.
        If IsStringNZ(inputText) Then
            Return ""

        Else
            ' Only the search copy is upper-cased. The result is cut from the original
            ' inputText, so its case is kept.
            If caseSensitive = False Then
                inputString = inputText.ToUpper
                prefixAndSuffix = Char.ToUpper(prefixAndSuffix)
            End If

            ' Find first ()
            startUptoDelimStr = inputString.IndexOf(prefixAndSuffix, startIndex)
            If startUptoDelimStr = -1 Then
                ' No delim
                Return ""
            End If

            ' Find second ()
            endUptoDelimStr = inputString.IndexOf(prefixAndSuffix, startUptoDelimStr + 1)
            ' With '|', "a|bc|d" gives "bc". "a|bc" also gives "bc", because a missing closing
            ' delimiter means read to the end of the string.
            If endUptoDelimStr = -1 Then
                ' Didn't find second delim, so spit out to end of string
                Return inputText.Substring(startUptoDelimStr + 1)
            End If

            ' The length leaves out both delimiters, so adjacent delimiters ("||") give "".
            Return inputText.Substring(startUptoDelimStr + 1, endUptoDelimStr - startUptoDelimStr - 1)
        End If

    End Function

    ''' <summary>
    ''' Return the string embedded (enclosed) in the first occurence of the delims (prefix and suffix) found in the string.
    ''' The first prefix and the first suffix after it are used.  Extra delims are ignored.
    ''' </summary>
    ''' <param name="inputText"></param>
    ''' <param name="prefix">The delim before the embedded string.</param>
    ''' <param name="suffix">The delim after the embedded string.</param>
    ''' <param name="startIndex">The index at which to begin searching for the delim (zero-based). The default is zero (the beginning of the string).</param>
    ''' <param name="caseSensitive">Case sensitivity of the compare between the delimiters (prefix, suffix) and the inputText string.</param>
    ''' <returns>Returns the string embedded by the first prefix and the following suffix, else "".</returns>
    ''' <remarks></remarks>
    <Diagnostics.DebuggerStepThrough()> _
    Public Shared Function ExtractEnclosedString(ByVal inputText As String, ByVal prefix As Char, ByVal suffix As Char, _
                                Optional ByVal startIndex As Integer = 0, _
                                Optional ByVal caseSensitive As Boolean = True) As String

        Dim inputString As String = inputText
        Dim startUptoDelimStr As Integer
        Dim endUptoDelimStr As Integer

        If IsStringNZ(inputText) Then
            Return ""

        Else
            If caseSensitive = False Then
                inputString = inputText.ToUpper
                prefix = Char.ToUpper(prefix)
                suffix = Char.ToUpper(suffix)
            End If

            ' Find first prefix
            startUptoDelimStr = inputString.IndexOf(prefix, startIndex)
            ' The suffix search starts just after the prefix. For example, "f(x)" with '(' and
            ' ')' gives "x", and "a)(b" gives "b".
            If startUptoDelimStr = -1 Then
                ' No delim
                Return ""
            End If

            ' Find first suffix
            endUptoDelimStr = inputString.IndexOf(suffix, startUptoDelimStr + 1)
            If endUptoDelimStr = -1 Then
                ' Didn't find suffix, so spit out to end of string
                Return inputText.Substring(startUptoDelimStr + 1)
            End If

            Return inputText.Substring(startUptoDelimStr + 1, endUptoDelimStr - startUptoDelimStr - 1)
        End If

    End Function

    ''' <summary>
    ''' Return the string embedded (enclosed) in the first occurence of the delims (prefix and suffix) found in the string.
    ''' The first prefix and the first suffix after it are used.  Extra delims are ignored.
    ''' </summary>
    ''' <param name="inputText"></param>
    ''' <param name="prefix">The delim before the embedded string.</param>
    ''' <param name="suffix">The delim after the embedded string.</param>
    ''' <param name="startIndex">The character index at which to begin searching for the delim (zero-based). The default is zero (the beginning of the string).</param>
    ''' <param name="nextIndexInString">(output) Index of character after the end of the suffix (= -1 if error; = Length of the string if suffix found but it is the last character).</param>
    ''' <param name="caseSensitive">Case sensitivity of the compare between the delimiters (prefix, suffix) and the inputText string.</param>
    ''' <returns>Returns the string embedded by the first prefix and the following suffix, else "".</returns>
    ''' <remarks></remarks>
    Public Shared Function ExtractEnclosedString(ByVal inputText As String, ByVal prefix As String, _
                     Optional ByVal suffix As String = "", Optional ByVal startIndex As Integer = 0, _
                     Optional ByRef nextIndexInString As Integer = -1, _
                     Optional ByVal caseSensitive As Boolean = True) As String

        Dim inputString As String = inputText
        Dim startUptoDelimStr As Integer
        Dim endUptoDelimStr As Integer

        ' The out index is reset first, so it stays -1 on every return except a full
        ' prefix-and-suffix match.
        nextIndexInString = -1

        If IsStringNZ(inputText) OrElse IsStringNZ(prefix) Then
            Return ""

        Else
            ' An empty suffix means the same delimiter closes the text as opened it.
            If IsStringNZ(suffix) Then
                suffix = prefix
            End If

            If caseSensitive = False Then
                inputString = inputText.ToUpper
                prefix = prefix.ToUpper
                suffix = suffix.ToUpper()
            End If

            ' Find start of delim
            startUptoDelimStr = inputString.IndexOf(prefix, startIndex)
            If startUptoDelimStr = -1 Then
                ' No delim
                Return ""
            End If

            ' Find end of delim
            endUptoDelimStr = inputString.IndexOf(suffix, startUptoDelimStr + prefix.Length)
            ' The suffix search begins after the whole prefix, so a suffix equal to the prefix
            ' is not matched inside it. On this path nextIndexInString stays -1 even though
            ' text is returned.
            If endUptoDelimStr = -1 Then
                ' Didn't find suffix, so spit out to end of string
                Return inputText.Substring(startUptoDelimStr + prefix.Length)
            End If

            ' Example: "ab[[x]]c" with "[[" and "]]" finds the prefix at 2 and the suffix at
            ' 5. The result is "x" and the next index is 7.
            nextIndexInString = endUptoDelimStr + suffix.Length

            Return inputText.Substring(startUptoDelimStr + prefix.Length, endUptoDelimStr - startUptoDelimStr - prefix.Length)
        End If

    End Function

End Class
