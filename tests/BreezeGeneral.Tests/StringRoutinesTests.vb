Imports Breeze.General

Public Class StringRoutinesTests

    <Fact>
    Public Sub Helpers_TestTruncateAndExtract()
        Assert.True(StringRoutines.IsStringNZS(vbTab & " "))
        Assert.False(StringRoutines.IsStringNZ(" "))
        Assert.Equal("abc", StringRoutines.TruncateString("abcdef", 3))
        Dim nextIndex As Integer
        Assert.Equal("x", StringRoutines.ExtractEnclosedString("ab[[x]]c[[y]]", "[[", "]]", 0, nextIndex))
        Assert.Equal(7, nextIndex)
        Assert.Equal("y", StringRoutines.ExtractEnclosedString("ab[[x]]c[[y]]", "[[", "]]", nextIndex, nextIndex))
        Assert.Equal(13, nextIndex)
        Assert.Equal("x", StringRoutines.ExtractEnclosedString("f(x)", "("c, ")"c))
    End Sub

    ' The one-delimiter form: a missing closing delimiter reads to the end; case-insensitive
    ' search keeps the text's own case.
    <Theory>
    <InlineData("a|bc|d", "|"c, True, "bc")>
    <InlineData("a|bc", "|"c, True, "bc")>
    <InlineData("abc", "|"c, True, "")>
    <InlineData("aXbCxd", "x"c, False, "bC")>
    Public Sub ExtractEnclosedString_OneDelimiter(ByVal text As String, ByVal delim As Char, ByVal caseSensitive As Boolean, ByVal expected As String)
        Assert.Equal(expected, StringRoutines.ExtractEnclosedString(text, delim, 0, caseSensitive))
    End Sub

    ' Prefix and suffix: the suffix is searched after the prefix; an empty suffix means the prefix
    ' closes too; the next index stays -1 unless both are found.
    <Theory>
    <InlineData("a)(b", "(", ")", "b", -1)>
    <InlineData("*ab*c", "*", "", "ab", 4)>
    <InlineData("", "(", ")", "", -1)>
    Public Sub ExtractEnclosedString_PrefixSuffix(ByVal text As String, ByVal prefix As String, ByVal suffix As String,
                                                  ByVal expected As String, ByVal expectedNext As Integer)
        Dim nextIndex As Integer = 99
        Assert.Equal(expected, StringRoutines.ExtractEnclosedString(text, prefix, suffix, 0, nextIndex))
        Assert.Equal(expectedNext, nextIndex)
    End Sub

End Class
