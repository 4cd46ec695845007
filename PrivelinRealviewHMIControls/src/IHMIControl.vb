Public Interface IHMIControl

    ''' <summary>
    ''' Link to the live data source that supplies the values the control shows.
    ''' </summary>
    Property IOS() As Privelin.IOS4.Main
    ''' <summary>
    ''' Used for operation of underlying IOS components - for example Samples 
    ''' </summary>
    Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String)

    Sub RefreshData()

End Interface
