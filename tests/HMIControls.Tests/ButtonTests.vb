Imports Privelin.IOS4
Imports Privelin.Realview.HMIControls

Public Class ButtonTests

    ''' <summary>
    ''' Drives one latch button both ways. A click writes ValueToWriteOnCheck or
    ''' ValueToWriteOnUncheck to the write tag, while Checked and the caption follow only the
    ''' separate read tag.
    ''' </summary>
    <Fact>
    Public Sub LatchButtonWritesCheckAndUncheckValuesAndFollowsReadTag()
        Dim ios As Main = LoadIOS()
        ' Put waits until the write has finished, so the first refresh reads 0 and must show
        ' TextForFalseValue.
        Put(ios, "Latch.Status", "0")
        Dim btn As New HMILatchButton With {.TagNameToRead = "Latch.Status", .TagNameToWrite = "Latch.Command",
                                            .TextForTrueValue = "Running", .TextForFalseValue = "Stopped",
                                            .ValueToWriteOnCheck = "5", .ValueToWriteOnUncheck = "7"}
        Using frm As Form = ShowOnForm(btn)
            btn.IOS = ios
            ' RefreshData only starts the read; PumpUntil runs the message loop until the caption
            ' changes, failing after 5000 ms.
            btn.RefreshData()
            Assert.True(PumpUntil(Function() btn.Text = "Stopped"), btn.Text)
            Assert.False(btn.Checked)

            ' ClickOn invokes the protected OnClick by reflection, so the button's own click
            ' handling runs. The first click checks and writes 5, and the second unchecks and
            ' writes 7.
            ClickOn(btn)
            Assert.True(btn.Checked)
            Assert.Equal("5", Fetch(ios, "Latch.Command"))
            ClickOn(btn)
            Assert.Equal("7", Fetch(ios, "Latch.Command"))

            ' Here the status tag changes with no click, so only the read value can check the
            ' button and set the caption.
            Put(ios, "Latch.Status", "1")
            btn.RefreshData()
            Assert.True(PumpUntil(Function() btn.Text = "Running"), btn.Text)
            Assert.True(btn.Checked)
        End Using
        ' Made in code before the server is there, which comes later; the server goes again
        ' before the reset falls due, so the reset writes nothing.
        Dim made As New HMILatchButton(Nothing, "Latch.Status", "Latch.Command", "Running", "Stopped", "3", "4", True, "8", 100)
        Using frm As Form = ShowOnForm(made)
            made.IOS = ios
            ' Trace: the click writes 3, and the 100 ms reset falls inside the 300 ms pump while
            ' IOS is Nothing, so 8 never reaches the tag.
            ClickOn(made)
            made.IOS = Nothing
            Pump(300)
            made.IOS = ios
            Assert.Equal("3", Fetch(ios, "Latch.Command"))
        End Using
    End Sub

    ''' <summary>
    ''' The button writes ValueToWrite at once and ResetValueToWrite after ResetMillisecondDelay.
    ''' One tag is both read and written, so the caption can show the pressed value before the
    ''' reset.
    ''' </summary>
    <Fact>
    Public Sub MomentaryButtonWritesValueThenTimedReset()
        Dim ios As Main = LoadIOS()
        Put(ios, "Momentary.Command", "0")
        Dim btn As New HMIMomentaryButton With {.TagNameToRead = "Momentary.Command", .TagNameToWrite = "Momentary.Command",
                                                .TextForTrueValue = "On", .TextForFalseValue = "Off",
                                                .ValueToWrite = "1", .ResetValueToWrite = "0", .ResetMillisecondDelay = 1000}
        Using frm As Form = ShowOnForm(btn)
            btn.IOS = ios
            btn.PerformClick()
            ' The fetch sees 1 because the reset is still 1000 ms away.
            Assert.Equal("1", Fetch(ios, "Momentary.Command"))
            btn.RefreshData()
            Assert.True(PumpUntil(Function() btn.Text = "On"), btn.Text)
            ' The reset to 0 lands about a second later, inside the 5000 ms limit.
            Assert.True(PumpUntil(Function() Fetch(ios, "Momentary.Command") = "0"))
        End Using
        Dim made As New HMIMomentaryButton(Nothing, "Momentary.Command", "Momentary.Command", "On", "2")
        Using frm As Form = ShowOnForm(made)
            made.IOS = ios
            made.PerformClick()
            Assert.Equal("2", Fetch(ios, "Momentary.Command"))
        End Using
    End Sub

End Class
