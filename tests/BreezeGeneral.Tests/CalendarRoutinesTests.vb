Imports Breeze.General

''' <summary>
''' Checks the calendar helpers against fixed dates: quarter numbers, quarter start and end dates,
''' hours in a quarter, packed integer dates wrapped in TermiteInteger, and truncation of a
''' timestamp to a period boundary. Each test calls the helpers directly with literal inputs and
''' compares the result with a hand-worked value, so no state is shared and the tests can run in any
''' order.
''' </summary>
Public Class CalendarRoutinesTests

    <Fact>
    Public Sub QuarterArithmeticAndParsing()
        Dim d As New Date(2005, 2, 28, 15, 34, 0)
        Assert.Equal(1, CalendarRoutines.GetQuarterNumber(d))
        Assert.Equal(New Date(2005, 1, 1), CalendarRoutines.GetFirstDateInQuarter(d))
        Assert.Equal(New Date(2004, 10, 1), CalendarRoutines.GetFirstDateInPreviousQuarter(d))
        ' The expected end of quarter stops at 23:59 with zero seconds, so this pins minute
        ' precision rather than the last tick.
        Assert.Equal(New Date(2005, 3, 31, 23, 59, 0), CalendarRoutines.GetLastDateTimeInQuarter(d))
        Assert.Equal(New Date(2005, 6, 30), CalendarRoutines.GetLastDateInNextQuarter(d))
        ' The first quarter of 2005 is 31 + 28 + 31 = 90 days, and 90 × 24 = 2160.
        Assert.Equal(2160, CalendarRoutines.GetHoursInQuarter(d))
        Assert.Equal(New Date(2005, 7, 1), CalendarRoutines.GetFirstDateInQuarter(2005, 3))
        ' 50228 is the year 05, month 02 and day 28 with the leading zero of the year lost in the
        ' integer.
        Assert.Equal(New Date(2005, 2, 28), CalendarRoutines.ParseDateYYMMDD(New TermiteInteger(50228)))
        Assert.Equal(New Date(2005, 2, 28), CalendarRoutines.ParseDateYYYYMMDD(New TermiteInteger(20050228)))
        ' A period of 900 seconds is 15 minutes, so 15:34 falls back to 15:30.
        Assert.Equal(New Date(2005, 2, 28, 15, 30, 0), CalendarRoutines.CurrentIntegralTime(d, 900))
    End Sub

    ' Quarter edges: the last day of a quarter, the first of the next, and the year roll-over.
    <Theory>
    <InlineData(3, 31, 1, "2004-06-30", True, 2184)>
    <InlineData(4, 1, 2, "2004-09-30", False, 2184)>
    <InlineData(9, 30, 3, "2004-12-31", True, 2208)>
    <InlineData(12, 30, 4, "2005-03-31", False, 2208)>
    Public Sub QuarterEdges(ByVal month As Integer, ByVal day As Integer, ByVal quarter As Integer,
                            ByVal lastInNext As String, ByVal isLast As Boolean, ByVal hours As Integer)
        Dim d As New Date(2004, month, day)
        Assert.Equal(quarter, CalendarRoutines.GetQuarterNumber(d))
        Assert.Equal(Date.Parse(lastInNext), CalendarRoutines.GetLastDateInNextQuarter(d))
        Assert.Equal(isLast, CalendarRoutines.IsLastDateInQuarter(d))
        ' 2004 is a leap year, so the first and second quarters both have 91 days, or 2184 hours,
        ' and the last two have 92 days, or 2208 hours.
        Assert.Equal(hours, CalendarRoutines.GetHoursInQuarter(d))
        ' Checks that the date overload and the year-and-quarter overload agree.
        Assert.Equal(CalendarRoutines.GetFirstDateInQuarter(d), CalendarRoutines.GetFirstDateInQuarter(2004, quarter))
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(5)>
    Public Sub GetFirstDateInQuarter_RefusesBadQuarter(ByVal quarter As Integer)
        Assert.Throws(Of ArgumentException)(Sub() CalendarRoutines.GetFirstDateInQuarter(2004, quarter))
    End Sub

    ' Chops down to the period boundary; the adjustment steps back one period, across midnight.
    <Theory>
    <InlineData("2004-05-06 14:37:20", 900, True, "2004-05-06 14:15:00")>
    <InlineData("2004-05-06 00:05:00", 900, True, "2004-05-05 23:45:00")>
    <InlineData("2004-05-06 14:37:20", 86400, False, "2004-05-06 00:00:00")>
    <InlineData("2004-05-06 14:37:20", 86401, False, "0001-01-01 00:00:00")>
    <InlineData("2004-05-06 14:37:20", 0, False, "0001-01-01 00:00:00")>
    Public Sub CurrentIntegralTime_Periods(ByVal tstamp As String, ByVal period As Integer, ByVal previous As Boolean, ByVal expected As String)
        ' With the previous flag set, 00:05 truncates to 00:00 and then steps back 900 seconds to
        ' 23:45 on the day before.
        Assert.Equal(Date.Parse(expected), CalendarRoutines.CurrentIntegralTime(Date.Parse(tstamp), period, previous))
    End Sub

    ' Two-digit years 93-99 are the 1900s, the rest the 2000s; impossible dates and nulls give MinValue.
    <Theory>
    <InlineData(930101, "1993-01-01")>
    <InlineData(921231, "2092-12-31")>
    <InlineData(50230, "0001-01-01")>
    <InlineData(Int32.MinValue, "0001-01-01")>
    Public Sub ParseDateYYMMDD_Centuries(ByVal packed As Integer, ByVal expected As String)
        Assert.Equal(Date.Parse(expected), CalendarRoutines.ParseDateYYMMDD(New TermiteInteger(packed)))
    End Sub

End Class
