''' <summary>
''' Declares one Flash method, which takes a Boolean to switch flashing on or off.
''' </summary>
Public Interface IHMIControlFlash

    Sub Flash(flashOn As Boolean)

End Interface
