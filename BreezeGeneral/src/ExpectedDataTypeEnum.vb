''' <summary>
''' Tags the kind of data a field is expected to hold: string, integer or real.
''' </summary>
Public Enum ExpectedDataTypeEnum As Int32
    StringData = 0
    IntegerData = 1
    RealData = 2
End Enum
