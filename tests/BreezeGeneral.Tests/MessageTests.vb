Imports Breeze.General

' MessageRaising.Message is process-wide: tests that listen to it must not overlap.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Listens to MessageRaising.Message while in use; collects every message raised.</summary>
Friend Class Captured
    Implements IDisposable
    Public ReadOnly Items As New List(Of MessageEventArgs)

    Public Sub New()
        AddHandler MessageRaising.Message, AddressOf OnMessage
    End Sub

    Private Sub OnMessage(ByVal sender As Object, ByVal e As MessageEventArgs)
        Items.Add(e)
    End Sub

    ''' <summary>The source codes of the messages, comma-separated.</summary>
    Public ReadOnly Property Sources As String
        Get
            Return String.Join(",", Items.Select(Function(m) m.SourceLocation))
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveHandler MessageRaising.Message, AddressOf OnMessage
    End Sub
End Class

Public Class MessageTests

    <Fact>
    Public Sub RaiseMessage_ReachesEveryHandler_WithJoinedDetails()
        Using first As New Captured, second As New Captured
            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "SRC-1", "Saved", "3 rows", "table T")
            For Each c In {first, second}
                Dim e = Assert.Single(c.Items)
                Assert.Equal(MessageCategoryEnum.Error, e.Category)
                Assert.Equal("SRC-1", e.SourceLocation)
                Assert.Equal("3 rows; table T", e.DetailText)
                Assert.Equal("<Error> Saved [SRC-1] {3 rows; table T}", e.TextAndCategory)
            Next
        End Using
    End Sub

    ' One detail is kept as it is; an empty array (past its Debug.Assert) gives no braces part.
    <Theory>
    <InlineData("<Warning> Saved [S]")>
    <InlineData("<Warning> Saved [S] {A}", "A")>
    Public Sub DetailTexts_SingleOrNone(ByVal expected As String, ByVal ParamArray details As String())
        Using c As New Captured
            MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "S", "Saved", details)
            Assert.Equal(expected, Assert.Single(c.Items).TextAndCategory)
        End Using
    End Sub

End Class
