Imports Breeze.General

Public Class MessageTests
    <Fact>
    Public Sub Probe()
        Assert.Equal(2, CInt(MessageCategoryEnum.Error))
    End Sub
End Class
