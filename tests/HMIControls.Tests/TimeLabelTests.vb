Imports Privelin.IOS4
Imports Privelin.Realview.HMIControls

Public Class TimeLabelTests

    ''' <summary>
    ''' Three labels read the same clock values: one tag per field, packed tags shared by several
    ''' fields, and a label with no year tag.
    ''' </summary>
    <Fact>
    Public Sub TimeLabelBuildsDateAndTimeFromSeparateAndPackedTags()
        Dim ios As Main = LoadIOS()
        For Each pair As String() In {({"Clock.Year", "2024"}), ({"Clock.Month", "3"}), ({"Clock.Day", "7"}), ({"Clock.Hour", "8"}),
                                      ({"Clock.Minute", "9"}), ({"Clock.Second", "10"}), ({"Clock.YYYYMMDD", "20231225"}),
                                      ({"Clock.MMDD", "1130"}), ({"Clock.HHMM", "2359"})}
            Put(ios, pair(0), pair(1))
        Next
        Dim separate As New HMITimeLabel With {.TagNameForYear = "Clock.Year", .TagNameForMonth = "Clock.Month", .TagNameForDay = "Clock.Day",
                                               .TagNameForHour = "Clock.Hour", .TagNameForMinute = "Clock.Minute", .TagNameForSecond = "Clock.Second"}
        ' Year, month and day all name Clock.YYYYMMDD, so 20231225 splits into 2023, 12 and 25.
        ' Clock.HHMM 2359 splits into 23 and 59.
        Dim packed As New HMITimeLabel With {.DisplayFormat = "yyyy-MM-dd HH:mm", .TagNameForYear = "Clock.YYYYMMDD", .TagNameForMonth = "Clock.YYYYMMDD",
                                             .TagNameForDay = "Clock.YYYYMMDD", .TagNameForHour = "Clock.HHMM", .TagNameForMinute = "Clock.HHMM"}
        ' No year tag: the year leads the default format and is left out.
        Dim noYear As New HMITimeLabel With {.TagNameForMonth = "Clock.MMDD", .TagNameForDay = "Clock.MMDD",
                                             .TagNameForHour = "Clock.HHMM", .TagNameForMinute = "Clock.HHMM"}
        Using frm As Form = ShowOnForm(separate, packed, noYear)
            HMIControlUtilities.SetIOSForChildControls(frm.Controls, ios)
            HMIControlUtilities.RefreshDataForChildControls(frm.Controls)
            ' The default format pads with zeros and uses slash and colon separators, so month 3
            ' and hour 8 show as 03 and 08.
            Assert.True(PumpUntil(Function() separate.Text = "2024/03/07 08:09:10"), separate.Text)
            Assert.True(PumpUntil(Function() packed.Text = "2023-12-25 23:59"), packed.Text)
            ' MMDD 1130 gives month 11 and day 30. With no year or second tag, the default format
            ' drops both, leaving 11/30 23:59.
            Assert.True(PumpUntil(Function() noYear.Text = "11/30 23:59"), noYear.Text)
        End Using
    End Sub

End Class
