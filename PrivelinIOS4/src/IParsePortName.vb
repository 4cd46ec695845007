Option Explicit On
Public Interface IParsePortName
  '
  'Some drivers like to have a portname different than that
  'assigned in the io database.
  Function GetPortName(ByVal requestor As String, ByVal driverName As String, ByVal connection As DeviceConnection) As String
  '
End Interface
