Imports Privelin.IOS4
Imports Privelin.Realview.HMIControls

Public Class LabelTests

    ''' <summary>
    ''' The plain label shows the tag's text once the read started by RefreshData has completed.
    ''' </summary>
    <Fact>
    Public Sub LabelShowsTagValueAfterRefresh()
        Dim ios As Main = LoadIOS()
        Put(ios, "Label.Value", "123")
        Dim lbl As New HMILabel With {.TagNameToRead = "Label.Value"}
        Using frm As Form = ShowOnForm(lbl)
            lbl.IOS = ios
            lbl.RefreshData()
            Assert.True(PumpUntil(Function() lbl.Text = "123"), lbl.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MultiStateLabelShowsMatchingStateFlashesAndShowsError()
        Dim ios As Main = LoadIOS()
        Put(ios, "State.Value", "2")
        ' States are built from value, text, fore colour, back colour and a flash flag. Value 2
        ' matches, so the label shows Alarm on yellow, and its red text alternates with the gray
        ' ForeColorFlashOff.
        Dim lbl As New HMIMultiStateLabel With {.TagNameToRead = "State.Value", .ForeColorFlashOff = Color.Gray}
        lbl.States.Add(New HMILabelStateDefinition("1", "Stopped", Color.Black, Color.White, False))
        lbl.States.Add(New HMILabelStateDefinition("2", "Alarm", Color.Red, Color.Yellow, True))
        ' This label's tag is expected to end in a read error, shown as the text Error.
        Dim lost As New HMIMultiStateLabel With {.TagNameToRead = "Lost.Value"}
        Dim flasher As New HMIFlashControl With {.Interval = 50}
        Using frm As Form = ShowOnForm(lbl, lost)
            HMIControlUtilities.SetIOSForChildControls(frm.Controls, ios)
            flasher.FindFlashableControls(frm.Controls)
            HMIControlUtilities.RefreshDataForChildControls(frm.Controls)
            Assert.True(PumpUntil(Function() lbl.Text = "Alarm"), lbl.Text)
            Assert.Equal(Color.Yellow, lbl.BackColor)
            Assert.True(PumpUntil(Function() lbl.ForeColor = Color.Gray))
            Assert.True(PumpUntil(Function() lbl.ForeColor = Color.Red))
            ' No wait is needed here because both labels were refreshed together, before the flash
            ' phases above were seen.
            Assert.Equal("Error", lost.Text)
            flasher.Dispose()
        End Using
    End Sub

End Class
