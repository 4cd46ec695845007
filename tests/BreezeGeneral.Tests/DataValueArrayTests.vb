Imports Breeze.General

Public Class DataValueArrayTests

    ''' <summary>
    ''' Every series in this class starts here, so a timestamp for slot n is Start plus n intervals.
    ''' </summary>
    Private Shared ReadOnly Start As New Date(2004, 1, 1)

    ''' <summary>
    ''' Gives `count` one-hour slots from Start, with change tracking on and every slot null at
    ''' first, so any slot not written reads as null and NotChanged.
    ''' </summary>
    Private Shared Function Hourly(ByVal type As ExpectedDataTypeEnum, Optional ByVal count As Integer = 24) As DataValueArray
        Return New DataValueArray("test", Start, count, DateInterval.Hour, 1, type, ignoreMCs:=False, key:="K",
                                  enableChangeTracking:=True, initializeToNull:=True)
    End Function

    <Fact>
    Public Sub TypedValues_MonitorCodes_ChangeFlags_Rounding()
        Dim dva = Hourly(ExpectedDataTypeEnum.RealData)
        dva.FormatString = "0.0"
        Assert.True(dva.GetValue_Real(5).IsNull)
        Assert.Equal(ChangeFlags.NotChanged, dva(5))
        ' Written by timestamp: Start plus 5 hours falls in slot 5, which the index-based reads
        ' below then see.
        dva.SetValue(Start.AddHours(5), 2.46)
        dva.SetMC(5, MCEnum.MC_Calibration)
        ' Read as an integer, the stored 2.46 gives 2.
        Assert.Equal(2, dva.GetValue_Integer(5).Value)
        Assert.Equal(MCEnum.MC_Calibration, dva.GetMC(Start.AddHours(5)))
        ' The indexer gives the slot's change flags: value and MC writes set separate flags that
        ' combine with Or, while slot 4, never written, stays NotChanged.
        Assert.Equal(ChangeFlags.ValueChanged Or ChangeFlags.MCChanged, dva(5))
        Assert.Equal(ChangeFlags.NotChanged, dva(4))
        ' Rounds by FormatString "0.0", so 2.46 becomes 2.5.
        dva.RoundAllValues()
        Assert.Equal(2.5, dva.GetValue_Real(5).Value)
        Assert.Equal((2.5).ToString("0.0"), dva.GetValue_String(5))
        Using c As New Captured
            ' Slot 24 is one past the end of a 24-slot series: the read gives null and raises one
            ' message, TGL-0012, instead of throwing.
            Assert.True(dva.GetValue_Real(24).IsNull)
            Assert.Equal("TGL-0012", c.Sources)
        End Using
    End Sub

    ' Slot = whole intervals since the start \ interval length; before the start is -1.
    <Theory>
    <InlineData(7, 2)>
    <InlineData(-1, -1)>
    <InlineData(30, 10)>
    Public Sub IndexForTimestamp_ThreeHourSlots(ByVal hoursFromStart As Integer, ByVal expected As Integer)
        ' Three-hour slots: 7 hours gives 7 \ 3 = 2, and 30 hours gives 10 even though there are
        ' only 8 slots. Only indexes inside 0-7 are mapped back, where slot 2 gives Start plus 6
        ' hours.
        Dim dva As New DataValueArray("test", Start, 8, DateInterval.Hour, 3, ExpectedDataTypeEnum.IntegerData)
        Assert.Equal(expected, dva.IndexForTimestamp(Start.AddHours(hoursFromStart)))
        If expected >= 0 AndAlso expected < 8 Then Assert.Equal(Start.AddHours(3 * expected), dva.TimestampForIndex(expected))
    End Sub

    <Fact>
    Public Sub SetValues_FillsRangeGivenEitherWay_AndRefusesPartlyOutside()
        Dim dva = Hourly(ExpectedDataTypeEnum.IntegerData, 6)
        ' The end comes before the start here, yet slots 2 to 4 are filled inclusively; slots 0, 1
        ' and 5 stay null and join as empty strings.
        dva.SetValues(Start.AddHours(4), Start.AddHours(2), 7)
        Assert.Equal(",,7,7,7,", String.Join(",", Enumerable.Range(0, 6).Select(Function(i) dva.GetValue_String(i))))
        Assert.Equal(ChangeFlags.ValueChanged, dva(3))
        Using c As New Captured
            ' Hours 4 to 6 reach slot 6 of a series with slots 0-5, so the whole call is refused
            ' with TGL-0049 and slot 4 keeps its 7.
            dva.SetValues(Start.AddHours(4), Start.AddHours(6), 9)
            Assert.Equal("TGL-0049", c.Sources)
        End Using
        Assert.Equal("7", dva.GetValue_String(4))
    End Sub

    ' Text that does not convert is reported and stored (or read) as null, over the old value.
    <Theory>
    <InlineData(ExpectedDataTypeEnum.RealData, "TGL-0032")>
    <InlineData(ExpectedDataTypeEnum.IntegerData, "TGL-0034")>
    Public Sub SetValue_UnparsableText_BecomesNull(ByVal type As ExpectedDataTypeEnum, ByVal code As String)
        Dim dva = Hourly(type, 2)
        ' "12" converts and reads back as 12.0; "n/a" then replaces it with null and reports the
        ' code for the series' type.
        dva.SetValue(1, "12")
        Assert.Equal(12.0, dva.GetValue_Real(1).Value)
        Using c As New Captured
            dva.SetValue(1, "n/a")
            Assert.Equal(code, c.Sources)
        End Using
        Assert.True(dva.GetValue_Real(1).IsNull)
    End Sub

    <Fact>
    Public Sub StringData_ReadAsNumber()
        Dim dva = Hourly(ExpectedDataTypeEnum.StringData, 2)
        ' String data is converted when read: the stored 3 reads back as integer 3, while "x"
        ' fails the real conversion with TGL-0015 and reads as null.
        dva.SetAllValues(3)
        Assert.Equal(3, dva.GetValue_Integer(1).Value)
        dva.SetValue(0, "x")
        Using c As New Captured
            Assert.True(dva.GetValue_Real(0).IsNull)
            Assert.Equal("TGL-0015", c.Sources)
        End Using
    End Sub

    ' While all values are the same, AreAllValuesNullOrZero reads slot 0 only; a recheck weighs MCs too.
    <Fact>
    Public Sub AllTheSame_AndNullOrZero_FollowTheWrites()
        ' All-null counts as null-or-zero; after slot 1 gets 0.0 the values differ, yet all are
        ' still null or zero until slot 2 gets 4.0.
        Dim dva = Hourly(ExpectedDataTypeEnum.RealData, 3)
        Assert.True(dva.AreAllValuesNullOrZero())
        dva.SetValue(1, 0.0)
        Assert.False(dva.AreAllValuesTheSame)
        Assert.True(dva.AreAllValuesNullOrZero())
        dva.SetValue(2, 4.0)
        Assert.False(dva.AreAllValuesNullOrZero())
        dva.SetAllValues(4.0)
        dva.SetValue(0, 4.0)
        ' Values are all 4.0 again; the differing MC in slot 2 only shows once the recheck runs,
        ' and setting it back to MC_Normal and rechecking makes them the same again.
        dva.SetMC(2, MCEnum.MC_Other)
        dva.RecheckAreAllValuesTheSameProperty()
        Assert.False(dva.AreAllValuesTheSame)
        dva.SetMC(2, MCEnum.MC_Normal)
        dva.RecheckAreAllValuesTheSameProperty()
        Assert.True(dva.AreAllValuesTheSame)
    End Sub

    <Fact>
    Public Sub Clone_CopiesWithoutSharing_AndCloneToIntegerConverts()
        Dim dva = Hourly(ExpectedDataTypeEnum.RealData, 3)
        dva.SetValue(0, 2.5)
        dva.SetValue(1, 3.5)
        dva.SetMC(1, MCEnum.MC_Other)
        ' The copy takes key "C"; changing its MC and value must leave the original's slots
        ' untouched.
        Dim copy = dva.Clone("C")
        copy.SetMC(1, MCEnum.MC_Normal)
        copy.SetValue(0, 1.0)
        Assert.Equal(MCEnum.MC_Other, dva.GetMC(1))
        Assert.Equal(2.5, dva.GetValue_Real(0).Value)
        Assert.Equal(ChangeFlags.NotChanged, copy(2))
        ' 2.5 becomes 2 and 3.5 becomes 4 (halves go to the even integer), the null slot stays
        ' empty, the MC carries over, and converted slots are flagged ValueChanged while the null
        ' one stays NotChanged.
        Dim ints = dva.CloneToInteger("I")
        Assert.Equal(ExpectedDataTypeEnum.IntegerData, ints.ExpectedDataType)
        Assert.Equal("2,4,", String.Join(",", Enumerable.Range(0, 3).Select(Function(i) ints.GetValue_String(i))))
        Assert.Equal(MCEnum.MC_Other, ints.GetMC(1))
        Assert.Equal(ChangeFlags.ValueChanged, ints(0))
        Assert.Equal(ChangeFlags.NotChanged, ints(2))
        dva.SetAllValues(2.5)
        ' When every value is 2.5, the integer copy keeps AreAllValuesTheSame.
        Assert.True(dva.CloneToInteger("J").AreAllValuesTheSame)
    End Sub

End Class
