Namespace Global.Privelin.Realview.Screens

    ''' <summary>
    ''' A screen that MainForm places on a tab page: its position, its title and the tab's caption.
    ''' </summary>
    Public Interface IHMIScreen
        Property Location() As System.Drawing.Point
        Property Text() As String
        ReadOnly Property TabText() As String
    End Interface

End Namespace
