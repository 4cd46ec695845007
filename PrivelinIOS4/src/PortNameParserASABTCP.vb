Class PortNameParserASABTCP
    Implements IParsePortName

    ''' <summary>
    ''' The connection's IP serves as the port name. A mismatched driver name returns "???", and
    ''' the assert fires only in debug builds.
    ''' </summary>
    Public Function GetPortName(ByVal requestor As String, ByVal driverName As String, ByVal connection As DeviceConnection) As String Implements IParsePortName.GetPortName
        If driverName <> "ASABTCP" Then
            Debug.Assert(False) 'An OCX wrapper set the wrong DriverName (or forgot to set it).
            Return "???"
        Else
            Return connection.IP
        End If
    End Function
End Class
