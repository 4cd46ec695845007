Imports Privelin.IOS4
Imports Privelin.Realview.HMIControls

''' <summary>The rules, branches and error paths the controls' jobs rest on.</summary>
Public Class RuleTests

    ' Input checks by the write tag's data type: string lengths (24, 48, free), byte and word numeric
    ' only with no range and no message, a range of equal limits is no range.
    <Theory>
    <InlineData("Edit.Name24", "x", 24, True, 0)>
    <InlineData("Edit.Name24", "x", 25, False, 1)>
    <InlineData("Edit.Name48", "x", 48, True, 0)>
    <InlineData("Edit.Name48", "x", 49, False, 1)>
    <InlineData("Edit.Free", "x", 200, True, 0)>
    <InlineData("Edit.Byte", "abc", 1, False, 0)>
    <InlineData("Edit.Word", "999", 1, True, 0)>
    <InlineData("Edit.Count", "-5000", 1, True, 0)>
    Public Sub EditBoxChecksInputByDataType(ByVal tagName As String, ByVal text As String, ByVal times As Integer, ByVal accepted As Boolean, ByVal messages As Integer)
        Dim ios As Main = LoadIOS()
        Dim typed As String = String.Concat(Enumerable.Repeat(text, times))
        Dim box As New HMIEditBox With {.TagNameToRead = tagName, .TagNameToWrite = tagName, .Width = 200}
        Using frm As Form = ShowOnForm(box)
            box.IOS = ios
            Dim shown As String = box.EditDisplayBox.Text
            ClickOn(box.EditButton)
            box.EditBox.Text = typed
            Assert.Equal(messages, AnswerNo(Sub() PressKey(box.EditBox, ChrW(13))))
            Assert.Equal(If(accepted, typed, shown), box.EditBox.Text)
            Assert.Equal(If(accepted, typed, shown), box.EditDisplayBox.Text)
            Assert.True(PumpUntil(Function() Not ios.Tags(tagName).IsWritePending))
        End Using
    End Sub

    ' A state is taken only when its value equals the tag's text; no equal text ("03" is not "3")
    ' shows "#Error#", resets the colours and stops the flashing.
    <Theory>
    <InlineData("3", "#Error#", "Control", "ControlText")>
    Public Sub MultiStateLabelTakesOnlyAnEqualState(ByVal value As String, ByVal text As String, ByVal back As String, ByVal foreFlashOff As String)
        Dim ios As Main = LoadIOS()
        Dim lbl As New HMIMultiStateLabel With {.TagNameToRead = "State.Value", .ForeColorFlashOff = Color.Gray}
        lbl.States.Add(New HMILabelStateDefinition("1", "Stopped", Color.Black, Color.White, True))
        lbl.States.Add(New HMILabelStateDefinition("03", "Three", Color.Blue, Color.Blue, False))
        Using frm As Form = ShowOnForm(lbl)
            lbl.IOS = ios
            For Each pair As String() In {({"1", "Stopped"}), ({value, text})}
                Put(ios, "State.Value", pair(0))
                lbl.RefreshData()
                Assert.True(PumpUntil(Function() lbl.Text = pair(1)), lbl.Text)
            Next
            Assert.Equal(Color.FromName(back).ToArgb(), lbl.BackColor.ToArgb())
            lbl.Flash(False)
            Assert.Equal(Color.FromName(foreFlashOff).ToArgb(), lbl.ForeColor.ToArgb())
        End Using
    End Sub

    ' Flashable controls are found inside nested containers; stopping the flash leaves them on.
    <Fact>
    Public Sub FlashReachesNestedControlsAndStopsOn()
        Dim ios As Main = LoadIOS()
        Put(ios, "State.Value", "2")
        Dim lbl As New HMIMultiStateLabel With {.TagNameToRead = "State.Value", .ForeColorFlashOff = Color.Gray}
        lbl.States.Add(New HMILabelStateDefinition("2", "Alarm", Color.Red, Color.Yellow, True))
        Dim inner As New Panel
        inner.Controls.Add(lbl)
        Dim outer As New Panel With {.Size = New Size(300, 200)}
        outer.Controls.Add(inner)
        Dim flasher As New HMIFlashControl With {.Interval = 50}
        Using frm As Form = ShowOnForm(outer)
            lbl.IOS = ios
            flasher.FindFlashableControls(frm.Controls)
            lbl.RefreshData()
            Assert.True(PumpUntil(Function() lbl.Text = "Alarm"), lbl.Text)
            Assert.True(PumpUntil(Function() lbl.ForeColor = Color.Gray))
            flasher.Enabled = False
            Assert.Equal(Color.Red, lbl.ForeColor)
            flasher.Dispose()
        End Using
    End Sub

    ' Fields without a tag leave the format with their separators; a read error shows "Error".
    <Theory>
    <InlineData("Clock.Year", "Clock.Month", "Clock.Day", "", "", "", "2024/03/07")>
    <InlineData("", "", "", "Clock.Hour", "Clock.Minute", "Clock.Second", "08:09:10")>
    <InlineData("Lost.Value", "Clock.Month", "Clock.Day", "Clock.Hour", "", "", "Error")>
    Public Sub TimeLabelDropsFieldsWithoutTagAndShowsReadError(ByVal year As String, ByVal month As String, ByVal day As String,
                                                               ByVal hour As String, ByVal minute As String, ByVal second As String, ByVal expected As String)
        Dim ios As Main = LoadIOS()
        For Each pair As String() In {({"Clock.Year", "2024"}), ({"Clock.Month", "3"}), ({"Clock.Day", "7"}),
                                      ({"Clock.Hour", "8"}), ({"Clock.Minute", "9"}), ({"Clock.Second", "10"})}
            Put(ios, pair(0), pair(1))
        Next
        Dim lbl As New HMITimeLabel With {.TagNameForYear = year, .TagNameForMonth = month, .TagNameForDay = day,
                                          .TagNameForHour = hour, .TagNameForMinute = minute, .TagNameForSecond = second}
        Using frm As Form = ShowOnForm(lbl)
            lbl.IOS = ios
            lbl.RefreshData()
            Assert.True(PumpUntil(Function() lbl.Text = expected), lbl.Text)
        End Using
    End Sub

    ' A packed YYYYMMDD date stays packed when a prefix change renames its three fields one by one.
    <Fact>
    Public Sub TimeLabelKeepsPackedDateAcrossPrefixChange()
        Dim ios As Main = LoadIOS()
        Put(ios, "U2.Date", "20240229")
        Dim lbl As New HMITimeLabel With {.DisplayFormat = "yyyy-MM-dd", .TagNameForYear = "U1.Date", .TagNameForMonth = "U1.Date", .TagNameForDay = "U1.Date"}
        Using frm As Form = ShowOnForm(lbl)
            lbl.IOS = ios
            lbl.ChangeTagnamePrefixes("U1.", "U2.")
            Assert.True(PumpUntil(Function() lbl.Text = "2024-02-29"), lbl.Text)
            ' Once off a tag, the label no longer answers that tag's reads.
            lbl.ChangeTagnamePrefixes("U2.", "U9.")
            Fetch(ios, "U1.Date")
            Assert.Equal("2024-02-29", lbl.Text)
        End Using
    End Sub

    ' The read value sets the state and caption: numbers, on/yes/true and off/no/false in any case,
    ' other text keeps the caption's state; IsCheckedOnReadTrue False checks on a false value.
    <Theory>
    <InlineData("yes", "Stopped", True, True, "Running")>
    <InlineData("Off", "Running", True, False, "Stopped")>
    <InlineData("0", "Running", False, True, "Stopped")>
    <InlineData("maybe", "Running", True, True, "Running")>
    Public Sub LatchButtonTakesStateFromReadValue(ByVal value As String, ByVal before As String, ByVal checkedOnTrue As Boolean, ByVal checked As Boolean, ByVal caption As String)
        Dim ios As Main = LoadIOS()
        Put(ios, "Latch.Text", value)
        Dim btn As New HMILatchButton With {.TagNameToRead = "Latch.Text", .TagNameToWrite = "Latch.Command", .Text = before,
                                            .TextForTrueValue = "Running", .TextForFalseValue = "Stopped", .IsCheckedOnReadTrue = checkedOnTrue}
        Dim reads As Integer = 0
        AddHandler ios.Tags("Latch.Text").ReadComplete, Sub(s, e) reads += 1
        Using frm As Form = ShowOnForm(btn)
            btn.IOS = ios
            btn.RefreshData()
            Assert.True(PumpUntil(Function() reads = 1))
            Assert.Equal(checked, btn.Checked)
            Assert.Equal(caption, btn.Text)
        End Using
    End Sub

    ' The reset value follows a click after the delay (0 still resets); a negative delay never resets.
    <Theory>
    <InlineData(0, "0")>
    <InlineData(-1, "1")>
    Public Sub LatchButtonTimedReset(ByVal delay As Integer, ByVal expected As String)
        Dim ios As Main = LoadIOS()
        Put(ios, "Latch.Command", "9")
        Dim btn As New HMILatchButton With {.TagNameToWrite = "Latch.Command", .ValueToWriteOnCheck = "1", .ResetValueToWrite = "0", .ResetMillisecondDelay = delay}
        Using frm As Form = ShowOnForm(btn)
            btn.IOS = ios
            ClickOn(btn)
            Pump(200)
            Assert.Equal(expected, Fetch(ios, "Latch.Command"))
        End Using
    End Sub

    ' The first active condition colours the box; a condition is active when any of its tags reads
    ' its active value; a tag with a read error or not defined is never active and holds no cycle.
    <Theory>
    <InlineData("0", "0", "Lime")>
    <InlineData("0", "1", "Gray")>
    Public Sub GraphicTakesFirstActiveCondition(ByVal alarm As String, ByVal running As String, ByVal expected As String)
        Dim ios As Main = LoadIOS()
        Put(ios, "Box.Alarm", alarm)
        Put(ios, "Box.Running", running)
        Dim box As New HMIGraphicBox With {.Size = New Size(60, 40), .InactiveColor = Color.Gray}
        box.ActiveDefinitions.Add(New HMIActiveConditionDefinition("alarm", Color.Red, False, New List(Of HMIActiveTagDefinition) From {
            New HMIActiveTagDefinition("Lost.Value", True), New HMIActiveTagDefinition("No.Such", True), New HMIActiveTagDefinition("Box.Alarm", True)}))
        box.ActiveDefinitions.Add(New HMIActiveConditionDefinition("stopped", Color.Lime, False, New List(Of HMIActiveTagDefinition) From {
            New HMIActiveTagDefinition("Box.Running", False)}))
        Dim cycles As Integer = 0
        AddHandler box.ActiveStatesReadComplete, Sub(s, l) cycles += 1
        Using frm As Form = ShowOnForm(box)
            box.IOS = ios
            box.RefreshData()
            Assert.True(PumpUntil(Function() cycles = 1))
            Assert.Equal(Color.FromName(expected).ToArgb(), CentreColor(box).ToArgb())
        End Using
    End Sub

End Class
