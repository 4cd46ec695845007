''' <summary>
''' Each value is a quarter turn clockwise from the one before, and opposite directions differ
''' by 2.
''' </summary>
Public Enum HMIGraphicOrientation
    ''' <summary>Pipe is drawn from left to right</summary>
    LeftToRight = 0
    TopToBottom = 1
    RightToLeft = 2
    BottomToTop = 3
End Enum
