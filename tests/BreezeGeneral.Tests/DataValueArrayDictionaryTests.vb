Imports Breeze.General

Public Class DataValueArrayDictionaryTests

    ''' <summary>
    ''' Builds a two-slot hourly real series that differs only by its key, which is the name the
    ''' dictionary stores and finds it under.
    ''' </summary>
    Private Shared Function Series(ByVal key As String) As DataValueArray
        Return New DataValueArray("test", New Date(2004, 1, 1), 2, DateInterval.Hour, 1, ExpectedDataTypeEnum.RealData, key:=key)
    End Function

    <Fact>
    Public Sub Series_AreKeptByTheirKeys()
        Dim dict As New DataValueArrayDictionary
        Dim so2 = Series("SO2"), nox = Series("NOX_RATE")
        dict.Add(so2)
        dict.Add(nox)
        Assert.True(dict.Contains("SO2"))
        Assert.Same(nox, dict("NOX_RATE"))
        Assert.Null(dict.ItemOrNothing("CO"))
        Dim seen As New List(Of String)
        For Each dva As DataValueArray In dict
            seen.Add(dva.Key)
        Next
        ' Sorting first means the check holds whatever order the dictionary enumerates in.
        Assert.Equal({"NOX_RATE", "SO2"}, seen.OrderBy(Function(k) k))
        dict.Remove("SO2")
        Assert.Same(nox, dict.FirstItem)
        ' A second series under a key already present is expected to throw ArgumentException.
        Assert.Throws(Of ArgumentException)(Sub() dict.Add(Series("NOX_RATE")))
    End Sub

End Class
