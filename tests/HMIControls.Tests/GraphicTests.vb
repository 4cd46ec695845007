Imports Privelin.IOS4
Imports Privelin.Realview.HMIControls

Public Class GraphicTests

    ''' <summary>
    ''' Builds a condition named after its tag, with that one tag and True as its value, so the
    ''' condition is active when the tag reads true.
    ''' </summary>
    Private Shared Function Condition(ByVal color As Color, ByVal flash As Boolean, ByVal tagName As String) As HMIActiveConditionDefinition
        Return New HMIActiveConditionDefinition(tagName, color, flash, New List(Of HMIActiveTagDefinition) From {New HMIActiveTagDefinition(tagName, True)})
    End Function

    ''' <summary>
    ''' Both tags read 1, so the box has two active conditions: the flashing red one first and the
    ''' steady lime one second.
    ''' </summary>
    <Fact>
    Public Sub GraphicsTakeActiveColourAndFlash()
        Dim ios As Main = LoadIOS()
        Put(ios, "Box.Alarm", "1")
        Put(ios, "Box.Running", "1")
        Dim box As New HMIGraphicBox With {.Size = New Size(60, 40), .InactiveColor = Color.Gray}
        box.ActiveDefinitions.Add(Condition(Color.Red, True, "Box.Alarm"))
        box.ActiveDefinitions.Add(Condition(Color.Lime, False, "Box.Running"))
        Dim hsl As New HMIGraphicHSL With {.Size = New Size(120, 40), .Location = New Point(0, 100)}
        hsl.ActiveDefinitions.Add(Condition(Color.Blue, False, "Box.Running"))
        Dim probe As New HMIGraphicProbe With {.Size = New Size(60, 100), .Location = New Point(200, 100)}
        probe.ActiveDefinitions.Add(Condition(Color.Blue, False, "Box.Running"))
        Dim flasher As New HMIFlashControl With {.Interval = 50}
        Using frm As Form = ShowOnForm(box, hsl, probe)
            ' The three utility calls walk frm.Controls. They give each control the server, hand
            ' the flashable ones to the 50 ms flasher, and then start the reads.
            HMIControlUtilities.SetIOSForChildControls(frm.Controls, ios)
            flasher.FindFlashableControls(frm.Controls)
            HMIControlUtilities.RefreshDataForChildControls(frm.Controls)
            ' The flashing alarm alternates with the next active condition.
            Assert.True(PumpUntil(Function() CentreColor(box).ToArgb() = Color.Red.ToArgb()))
            Assert.True(PumpUntil(Function() CentreColor(box).ToArgb() = Color.Lime.ToArgb()))
            flasher.Dispose()
            ' Repainted on the shown form, which stays open.
            hsl.Refresh()
            probe.Refresh()
            Assert.False(frm.IsDisposed)
            ' Shows scans every pixel, so some part of each shape must be blue, not necessarily
            ' its centre.
            Assert.True(Shows(hsl, Color.Blue))
            Assert.True(Shows(probe, Color.Blue))
        End Using
    End Sub

    ''' <summary>
    ''' The condition names the tag in upper case while the value is written through Box.Running.
    ''' The box can only follow it if the tag name is matched regardless of case.
    ''' </summary>
    <Fact>
    Public Sub GraphicFollowsTagNamedInOtherCase()
        Dim ios As Main = LoadIOS()
        Put(ios, "Box.Running", "1")
        Dim box As New HMIGraphicBox With {.Size = New Size(60, 40), .InactiveColor = Color.Gray}
        box.ActiveDefinitions.Add(Condition(Color.Lime, False, "BOX.RUNNING"))
        Using frm As Form = ShowOnForm(box)
            box.IOS = ios
            For i As Integer = 1 To 2
                ' 2 - i gives 1 on the first pass, which is expected as lime, and 0 on the second,
                ' which is expected as the gray InactiveColor.
                Put(ios, "Box.Running", CStr(2 - i))
                box.RefreshData()
                Dim expected As Color = If(i = 1, Color.Lime, Color.Gray)
                Assert.True(PumpUntil(Function() CentreColor(box).ToArgb() = expected.ToArgb()), "cycle " & i)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub StackSmokeReturnsToItsFirstFrame()
        Dim ios As Main = LoadIOS()
        Put(ios, "Stack.Smoke", "1")
        Dim stack As New HMIGraphicStack With {.Size = New Size(80, 120)}
        stack.AnimateSmokeDefinitions.Add(Condition(Color.Gray, True, "Stack.Smoke"))
        Dim cycles As Integer = 0
        ' Each finished read cycle raises this event. Waiting for the first cycle makes the first
        ' snapshot show the state taken from the tag.
        AddHandler stack.ActiveStatesReadComplete, Sub(s, l) cycles += 1
        Using frm As Form = ShowOnForm(stack)
            stack.IOS = ios
            stack.RefreshData()
            Assert.True(PumpUntil(Function() cycles = 1))
            Using first As Bitmap = Snapshot(stack)
                For frame As Integer = 1 To 3
                    ' frame Mod 2 = 1 gives True, False, True. After these three calls every pixel
                    ' must match the snapshot taken before them.
                    stack.Flash(frame Mod 2 = 1)
                Next
                Using again As Bitmap = Snapshot(stack)
                    For x As Integer = 0 To first.Width - 1
                        For y As Integer = 0 To first.Height - 1
                            Assert.Equal(first.GetPixel(x, y).ToArgb(), again.GetPixel(x, y).ToArgb())
                        Next
                    Next
                End Using
            End Using
        End Using
    End Sub

End Class
