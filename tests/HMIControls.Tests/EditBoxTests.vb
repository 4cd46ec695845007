Imports Privelin.IOS4
Imports Privelin.Realview.HMIControls

Public Class EditBoxTests

    ''' <summary>
    ''' Enter in the edit field writes the typed text. Refused input leaves the field, the display
    ''' and the tag unchanged.
    ''' </summary>
    <Fact>
    Public Sub EditBoxWritesTypedValueAndRefusesWrongTypeOrRange()
        Dim ios As Main = LoadIOS()
        Put(ios, "Edit.Setpoint", "10")
        Dim box As New HMIEditBox With {.TagNameToRead = "Edit.Setpoint", .TagNameToWrite = "Edit.Setpoint", .Width = 200}
        Using frm As Form = ShowOnForm(box)
            box.IOS = ios
            box.RefreshData()
            Assert.True(PumpUntil(Function() box.DisplayBox.Text = "10"), box.DisplayBox.Text)

            ' Typed and written with Enter; the display then shows what the PLC holds.
            ClickOn(box.EditButton)
            box.EditBox.Text = "42.5"
            ' AnswerNo answers No to each modal box shown during the key press and counts them.
            ' Zero means 42.5 went through without a prompt.
            Dim asked As Integer = AnswerNo(Sub() PressKey(box.EditBox, ChrW(13)))
            Assert.Equal(0, asked)
            Assert.Equal("42.5", Fetch(ios, "Edit.Setpoint"))
            Assert.True(PumpUntil(Function() box.DisplayBox.Text = "42.5"))

            ' Not a number, and out of the 0..100 range (answered No): nothing is written.
            For Each refused As String In New String() {"abc", "150"}
                ClickOn(box.EditButton)
                box.EditBox.Text = refused
                ' Each refused entry raises exactly one box, and the field falls back to the last
                ' accepted 42.5.
                Assert.Equal(1, AnswerNo(Sub() PressKey(box.EditBox, ChrW(13))))
                Assert.Equal("42.5", box.EditBox.Text)
                Assert.Equal("42.5", Fetch(ios, "Edit.Setpoint"))
            Next
        End Using
    End Sub

End Class
