''' <summary>
''' Members have no explicit values, so inserting one renumbers the later ones.
''' </summary>
Public Enum HMIPipeGraphicType
    Straight
    Elbow
    T
    ''' <summary>Pipe is drawn in a cross shape</summary>
    FourWay
End Enum
