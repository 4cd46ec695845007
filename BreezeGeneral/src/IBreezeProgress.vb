''' <summary>
''' Progress reporter contract: Init a range with a message, Update the position, optionally with
''' text, then Done.
''' </summary>
Public Interface IBreezeProgress

    Sub Init(ByVal minValue As Int32, ByVal maxValue As Int32, ByVal msg As String)
    Sub Update(ByVal progressValue As Int32, ByVal msg As String)
    Sub Update(ByVal progressValue As Int32)
    Sub Done()
    ReadOnly Property Value() As Integer

End Interface
