''' <summary>
''' Lists valve port counts, each member's value equal to its number of ways.
''' </summary>
Public Enum HMIValveGraphicCountType
    TwoWay = 2
    ThreeWay = 3
End Enum
