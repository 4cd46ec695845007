''' <summary>
''' Bit flags for what changed; ValueChanged and MCChanged combine as 3.
''' </summary>
<Flags()> _
Public Enum ChangeFlags As Int32
    NotChanged = 0
    ValueChanged = 1
    MCChanged = 2
End Enum
