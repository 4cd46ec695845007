''' <summary>
''' Returns the connection's IP as the port name for ASGESRTP; any other driver name asserts in
''' debug builds and returns "???".
''' </summary>
Friend Class PortNameParserASGESRTP
	Implements IParsePortName

	Public Function GetPortName(ByVal requestor As String, ByVal driverName As String, ByVal connection As DeviceConnection) As String _
			Implements IParsePortName.GetPortName

		If driverName <> "ASGESRTP" Then
			Debug.Assert(False, "")
			Return "???"
		End If

		Return connection.IP
	End Function
End Class
