''' <summary>
''' Static calendar helpers that place a date in its calendar quarter, snap a timestamp down to a
''' fixed-length period within its day, and turn packed integer dates into Date values. Quarter
''' methods look only at the month and build results with DateSerial, so the input's time of day is
''' dropped. The parsers return Date.MinValue for null or impossible input, which callers must treat
''' as no date.
''' </summary>
Public Class CalendarRoutines

    ''' <summary>
    ''' Durations in seconds, used as the unit and upper limit of CurrentIntegralTime.
    ''' </summary>
    Public Const c1Hour As Int32 = 60 * 60
    Public Const c24Hours As Int32 = c1Hour * 24

    Public Const c1Day As Int32 = c24Hours

    ''' <summary>
    ''' Months 10 to 12, and only those, reach Case Else.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Shared Function GetQuarterNumber(ByVal anyDate As Date) As Int32

        Select Case anyDate.Month
            Case 1, 2, 3 : Return 1
            Case 4, 5, 6 : Return 2
            Case 7, 8, 9 : Return 3
            Case Else : Return 4
        End Select

    End Function

    '''<summary>This returns the first date of the quarter. For example, date passed in is anyDate, will return 1/1/2003
    '''                    or 4/1/2003, or 7/1/2003 or 10/1/2003 </summary>
    ''' <example>This example returns "01/01/2005".
    '''<code>                        
    '''Dim currentDateTime as Date = "2005/02/28"
    '''Dim beginOfQuarter as Date = GetFirstDateInQuarter (currentDateTime )
    '''</code>
    ''' </example>
    <DebuggerStepThrough()> _
    Public Shared Function GetFirstDateInQuarter(ByVal anyDate As Date) As Date
        Select Case anyDate.Month
            Case 1, 2, 3 : Return DateSerial(anyDate.Year, 1, 1)
            Case 4, 5, 6 : Return DateSerial(anyDate.Year, 4, 1)
            Case 7, 8, 9 : Return DateSerial(anyDate.Year, 7, 1)
            Case 10, 11, 12 : Return DateSerial(anyDate.Year, 10, 1)
        End Select
    End Function

    ''' <summary>
    ''' Steps back three months from the quarter start, so 2005-02-28 gives 2004-10-01.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Shared Function GetFirstDateInPreviousQuarter(ByVal anyDate As Date) As Date

        Return DateAdd(DateInterval.Month, -3, GetFirstDateInQuarter(anyDate))

    End Function

    '''<summary>
    '''This returns the last date in the quarter - not necessarily midnight! So 1/23/2003 15:34:00 will return 
    '''3/31/2003 000000
    '''</summary>
    <DebuggerStepThrough()> _
    Public Shared Function GetLastDateInQuarter(ByVal anyDate As Date) As DateTime

        Select Case anyDate.Month
            Case 1, 2, 3 : Return DateSerial(anyDate.Year, 3, 31)
            Case 4, 5, 6 : Return DateSerial(anyDate.Year, 6, 30)
            Case 7, 8, 9 : Return DateSerial(anyDate.Year, 9, 30)
            Case 10, 11, 12 : Return DateSerial(anyDate.Year, 12, 31)
        End Select

    End Function

    ''' <summary>
    ''' Adds 23 hours 59 minutes to the midnight result, leaving seconds at zero.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Shared Function GetLastDateTimeInQuarter(ByVal anyDate As Date) As Date

        Return GetLastDateInQuarter(anyDate).AddHours(23).AddMinutes(59)

    End Function

    ''' <summary>
    ''' October to December rolls into the next year's March 31.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Shared Function GetLastDateInNextQuarter(ByVal anyDate As Date) As Date

        Select Case anyDate.Month
            Case 1, 2, 3 : Return DateSerial(anyDate.Year, 6, 30)
            Case 4, 5, 6 : Return DateSerial(anyDate.Year, 9, 30)
            Case 7, 8, 9 : Return DateSerial(anyDate.Year, 12, 31)
            Case Else : Return DateSerial(anyDate.Year + 1, 3, 31)
        End Select

    End Function

    ''' <summary>
    ''' For a quarter-end month on another day no Return runs, so the function ends with its default
    ''' False.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Shared Function IsLastDateInQuarter(ByVal anyDate As Date) As Boolean

        Select Case anyDate.Month
            Case 3
                If anyDate.Day = 31 Then
                    Return True
                Else
                End If
            Case 6
                If anyDate.Day = 30 Then
                    Return True
                Else
                End If
            Case 9
                If anyDate.Day = 30 Then
                    Return True
                Else
                End If
            Case 12
                If anyDate.Day = 31 Then
                    Return True
                Else
                End If
            Case Else
                Return False
        End Select

    End Function

    Public Shared Function GetFirstDateInQuarter(ByVal year As Int32, ByVal quarter As Int32) As System.DateTime
        If quarter < 1 Or quarter > 4 Then
            Throw New ArgumentException("Quarter must be 1-4. [TGL-0001]")
        End If
        ' Quarter 3 gives month (3 - 1) * 3 + 1 = 7.
        Return DateSerial(year, (quarter - 1) * 3 + 1, 1)
    End Function

    ''' <summary>
    ''' Hours from the quarter start to three months later: Q1 2003 spans 90 days, giving 2160.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Shared Function GetHoursInQuarter(ByVal anyDate As Date) As Int32

        anyDate = GetFirstDateInQuarter(anyDate)
        Return DateDiff(DateInterval.Hour, anyDate, anyDate.AddMonths(3))

    End Function

    ''' <summary>
    ''' periodLength is in seconds, 1 to 86400; anything else returns Date.MinValue, and a
    ''' Date.MinValue input comes back unchanged.
    ''' </summary>
    Public Shared Function CurrentIntegralTime(ByVal tstamp As Date, ByVal periodLength As Int32, Optional ByVal adjustToPreviousPeriod As Boolean = False) As Date
        'Return the date of the current period by chopping the tstamp down to the nearest periodLength boundary.
        If periodLength > c24Hours Or periodLength < 1 Then
            Return Date.MinValue
        ElseIf tstamp = Date.MinValue Then
            Return tstamp
        End If
        ' Integer division floors seconds since midnight to whole periods: 14:37:20 is 52640
        ' seconds, 58 periods of 900, giving 14:30:00.
        Dim periodsSinceMidnight As Long = (tstamp.Hour * c1Hour + tstamp.Minute * 60 + tstamp.Second) \ periodLength
        ' Stepping back gives 14:15:00 here; within the day's first period the count becomes -1
        ' and the result falls on the previous day.
        If adjustToPreviousPeriod Then periodsSinceMidnight -= 1
        Return DateAdd("s", periodsSinceMidnight * periodLength, DateSerial(tstamp.Year, tstamp.Month, tstamp.Day))
    End Function

    ''' <summary>
    ''' Reads yymmdd, so 30415 splits into year 3, month 4, day 15.
    ''' </summary>
    Public Shared Function ParseDateYYMMDD(ByVal input As TermiteInteger) As Date
        If input.IsNull Then Return Date.MinValue
        Dim yearLocal As Int32 = input.Value \ 10000
        Dim strDate As String
        If yearLocal > 99 Then
            ' A year above 99 is only reported; parsing goes on with it.
            Breeze.General.MessageRaising.RaiseMessage(MessageCategoryEnum.IllegalFieldValue, "TGL-0002", "'" & yearLocal.ToString & "' is not a valid EDR year.")
        End If
        ' Years 93 to 99 map to the 1900s and the rest to the 2000s, so the example becomes
        ' 2003-04-15.
        If yearLocal >= 93 Then
            yearLocal += 1900
        Else
            yearLocal += 2000
        End If
        Dim monthLocal As Int32 = (input.Value \ 100) Mod 100
        Dim dayLocal As Int32 = input.Value Mod 100
        strDate = CStr(yearLocal) & "/" & CStr(monthLocal) & "/" & CStr(dayLocal)
        ' IsDate on the rebuilt string rejects dates such as month 13 or 31 February without
        ' throwing.
        If IsDate(strDate) Then
            Return CType(strDate, Date)
        Else
            Return Date.MinValue
        End If
    End Function

    ''' <summary>
    ''' Four-digit-year variant: 20050228 gives 2005-02-28, with no century mapping or message.
    ''' </summary>
    Public Shared Function ParseDateYYYYMMDD(ByVal input As TermiteInteger) As Date
        If input.IsNull Then Return Date.MinValue
        Dim yearLocal As Int32 = input.Value \ 10000
        Dim strDate As String
        If yearLocal < 1993 Then
        End If
        Dim monthLocal As Int32 = (input.Value \ 100) Mod 100
        Dim dayLocal As Int32 = input.Value Mod 100
        strDate = CStr(yearLocal) & "/" & CStr(monthLocal) & "/" & CStr(dayLocal)
        If IsDate(strDate) Then
            Return CType(strDate, Date)
        Else
            Return Date.MinValue
        End If
    End Function

End Class
