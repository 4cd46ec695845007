'------------------------------------------------------------------------------      
' Class Name:	PortNameParserDictionary
' Description:	Warning: There is not a 1:1 relationship with devices. Many devices
' can use the same port name parser. However, the port name parsers bcan be checked
' against supported drivers.
'------------------------------------------------------------------------------
Public Class PortNameParserDictionary
    Inherits DictionaryBase


#Region "Constructors and Destructors"

    Public Sub New()
        MyBase.New()
    End Sub

#End Region


#Region "Public methods"

    ''' <summary>
    ''' Keys are driver names as given, so lookups here are case-sensitive, unlike devices and
    ''' tags. A duplicate driver name throws, and the Boolean result is always False.
    ''' </summary>
    Friend Function Add(ByVal driverName As String, ByVal parser As IParsePortName) As Boolean
        Me.Dictionary.Add(driverName, parser)
        Return Nothing
    End Function

    Public Function Contains(ByVal driverName As String) As Boolean
        If driverName Is Nothing Then Return False
        Return Me.Dictionary.Contains(driverName)
    End Function

    Public Function Item(ByVal driverName As String) As IParsePortName
        ' will throw if value doesn't exist
        Return CType(Me.Dictionary(driverName), IParsePortName)
    End Function

    ''' <summary>
    ''' Returns Nothing for a null or unregistered driver name.
    ''' </summary>
    Public Function ItemOrNothing(ByVal driverName As String) As IParsePortName
        If Not Contains(driverName) Then Return Nothing
        Return CType(Me.Dictionary.Item(driverName), IParsePortName)
    End Function

    Friend Sub Remove(ByVal driverName As String)
        Me.Dictionary.Remove(driverName)
    End Sub

#End Region

End Class
