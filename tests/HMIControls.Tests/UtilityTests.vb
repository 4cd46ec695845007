Imports Privelin.IOS4
Imports Privelin.Realview.HMIControls

Public Class UtilityTests

    ''' <summary>
    ''' The controls sit both on the form and inside a panel, so the utility calls must reach nested
    ''' controls. Each U1 tag has a U2 twin holding a different value.
    ''' </summary>
    <Fact>
    Public Sub IOSRefreshAndPrefixChangeReachEveryControlInContainer()
        Dim ios As Main = LoadIOS()
        For Each pair As String() In {({"U1.Level", "1"}), ({"U2.Level", "2"}), ({"U1.Flow", "10"}), ({"U2.Flow", "20"}),
                                      ({"U1.Alarm", "0"}), ({"U2.Alarm", "1"}), ({"U1.Command", "0"}), ({"U2.Command", "0"})}
            Put(ios, pair(0), pair(1))
        Next
        Dim lbl As New HMILabel With {.TagNameToRead = "U1.Level"}
        Dim box As New HMIEditBox With {.TagNameToRead = "U1.Flow", .TagNameToWrite = "U1.Flow", .Location = New Point(0, 40)}
        Dim alarm As New HMIGraphicBox With {.Size = New Size(60, 40), .InactiveColor = Color.Gray, .Location = New Point(0, 80)}
        alarm.ActiveDefinitions.Add(New HMIActiveConditionDefinition("alarm", Color.Red, False, New List(Of HMIActiveTagDefinition) From {New HMIActiveTagDefinition("U1.Alarm", True)}))
        Dim valve As New HMIGraphicValve With {.Size = New Size(60, 40), .Location = New Point(100, 0), .TagNameToWrite = "U1.Command", .ValueToWrite = "11"}
        Dim bottle As New HMIGraphicBottle With {.Size = New Size(40, 80), .Location = New Point(200, 0), .TagNameToWrite = "U1.Command", .ValueToWrite = "12"}
        Dim inner As New Panel With {.Size = New Size(400, 200), .Location = New Point(0, 200)}
        inner.Controls.AddRange(New Control() {box, alarm, valve, bottle})
        Using frm As Form = ShowOnForm(lbl, inner)
            HMIControlUtilities.SetIOSForChildControls(frm.Controls, ios)
            ' The prefixes change before the refresh, so the reads go straight to U2: Level 2,
            ' Flow 20 and Alarm 1, which turns the alarm box red.
            HMIControlUtilities.ChangeTagnamePrefixesForChildControls(frm.Controls, "U1.", "U2.")
            HMIControlUtilities.RefreshDataForChildControls(frm.Controls)
            Assert.True(PumpUntil(Function() lbl.Text = "2"), lbl.Text)
            Assert.True(PumpUntil(Function() box.DisplayBox.Text = "20"), box.DisplayBox.Text)
            Assert.True(PumpUntil(Function() CentreColor(alarm).ToArgb() = Color.Red.ToArgb()))
            ' The valve and the bottle write 11 and 12 to U2.Command after the rename, while
            ' U1.Command keeps its 0.
            ClickOn(valve)
            Assert.Equal("11", Fetch(ios, "U2.Command"))
            ClickOn(bottle)
            Assert.Equal("12", Fetch(ios, "U2.Command"))
            Assert.Equal("0", Fetch(ios, "U1.Command"))

            ' Moved while hidden onto names the server lacks, the controls let go of their old tags.
            Put(ios, "U2.Command", "0")
            inner.Visible = False
            HMIControlUtilities.ChangeTagnamePrefixesForChildControls(frm.Controls, "U2.", "U3.")
            inner.Visible = True
            ' None of these clicks, nor the Enter below, may write anything: U2.Command must stay
            ' 0 and U2.Flow must stay 20.
            ClickOn(valve)
            ClickOn(bottle)
            ClickOn(box.EditButton)
            box.EditBox.Text = "5"
            PressKey(box.EditBox, ChrW(13))
            Assert.Equal("0", Fetch(ios, "U2.Command"))
            Assert.Equal("20", Fetch(ios, "U2.Flow"))
        End Using
    End Sub

End Class
