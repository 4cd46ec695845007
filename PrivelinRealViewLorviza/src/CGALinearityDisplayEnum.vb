''' <summary>
''' Selects one of three linearity display modes: standard linearity, CGA, or none.
''' </summary>
Public Enum CGALinearityDisplayEnum
    StandardLinearity
    CGA
    None
End Enum
