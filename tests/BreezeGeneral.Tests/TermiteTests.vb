Imports Breeze.General

Public Class TermiteTests

    <Fact>
    Public Sub TermiteValues_NullRoundingAndComparison()
        Dim fromDb As New TermiteInteger(DBNull.Value)
        Assert.True(fromDb.IsNull)
        Assert.Equal("", fromDb.ToString())
        Dim i As New TermiteInteger(CObj("12"))
        Assert.Equal(12, i.Value)
        Assert.True(i.Equals("12"))
        Dim r As New TermiteReal(2.346)
        r.Round("0.00")
        Assert.Equal(2.35, r.Value)
        Assert.True(r.IsEqual(2.349, 2))
        Assert.False(r.IsEqual(2.34, 2))
    End Sub

    ' With a null on either side IsEqual holds only if both are null; a failed conversion gives
    ' null, and Round leaves a null alone.
    <Theory>
    <InlineData(True, True, True)>
    <InlineData(True, False, False)>
    <InlineData(False, True, False)>
    Public Sub TermiteReal_IsEqual_WithNulls(ByVal leftNull As Boolean, ByVal rightNull As Boolean, ByVal equal As Boolean)
        Dim left As TermiteReal = If(leftNull, New TermiteReal(CObj("abc")), New TermiteReal(1.0))
        Dim right As TermiteReal = If(rightNull, New TermiteReal(True), New TermiteReal(1.0))
        Assert.Equal(equal, left.IsEqual(right, 2))
        left.Round("0")
        Assert.Equal(leftNull, left.IsNull)
    End Sub

End Class
