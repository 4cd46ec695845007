' Holds Device objects keyed by their upper-cased names, so every add, lookup and remove ignores
' letter case. Each device is built with the request queue dictionary handed to the constructor,
' either from explicit arguments or from a CDevice XML element read field by field. The XML path
' gathers values into locals first and only builds a DeviceConnection and a Device once the
' element's end tag is reached. Read or construction failures are reported as warnings rather than
' thrown to the caller.
Imports System.Xml
Imports System.Xml.XmlNodeType

Imports Breeze.General.StringRoutines
Imports Breeze.General.MessageRaising
Imports Breeze.General.MessageCategoryEnum


'------------------------------------------------------------------------------      
' Class Name:	DeviceDictionary
' Description:	Contains a collection of data communication devices.
'------------------------------------------------------------------------------
Public Class DeviceDictionary
    Inherits DictionaryBase


#Region "Constructors and Destructors"

    'Constructor(s)  
    Friend Sub New(ByVal queues As RWRequestQueueDictionary)
        MyBase.New()
        If (queues Is Nothing) Then Throw New ArgumentNullException("devices", "IOS4-0046")
        mQueues = queues
    End Sub

#End Region


#Region "Constants and Structures"

#End Region


#Region "Fields"

    ''' <summary>
    ''' Shared request queues passed into every Device this dictionary creates; only the constructor
    ''' assigns it.
    ''' </summary>
    Private mQueues As RWRequestQueueDictionary

#End Region


#Region "Public Properties"

#End Region


#Region "Public Methods"

    ''' <summary>
    ''' The key is d.DeviceName.ToUpper(). The underlying Hashtable throws ArgumentException if a
    ''' device with the same name, in any letter case, is already present, so callers that must not
    ''' fail check Contains first.
    ''' </summary>
    Friend Function Add(ByVal d As Device) As Device
        Me.Dictionary.Add(d.DeviceName.ToUpper(), d)
        Return d
    End Function

    Public Function Add( _
     ByVal newName As String, _
     ByVal newDriverName As String, _
     ByVal newPLCType As String, _
     ByVal newConnection As DeviceConnection) As Device
        Dim d As New Device(mQueues, newName, newDriverName, newPLCType, newConnection)
        Return Add(d)
    End Function

    ''' <summary>
    ''' Nothing returns False instead of failing in ToUpper, so callers can pass names they have not
    ''' checked.
    ''' </summary>
    Public Function Contains(ByVal deviceName As String) As Boolean
        If deviceName Is Nothing Then Return False
        Return Dictionary.Contains(deviceName.ToUpper())
    End Function

    Public Function Item(ByVal deviceName As String) As Device
        ' will throw if value doesn't exist
        Return CType(Dictionary(deviceName.ToUpper()), Device)
    End Function

    ''' <summary>
    ''' Unlike Item, a Nothing or unknown name yields Nothing here. Contains upper-cases the already
    ''' upper-cased name again, which leaves it unchanged.
    ''' </summary>
    Public Function ItemOrNothing(ByVal deviceName As String) As Device
        If deviceName Is Nothing Then Return Nothing
        Dim lDeviceName As String = deviceName.ToUpper()
        If Not Contains(lDeviceName) Then Return Nothing
        Return CType(Dictionary.Item(lDeviceName), Device)
    End Function

    Friend Sub Remove(ByVal deviceName As String)
        Me.Dictionary.Remove(deviceName.ToUpper())
    End Sub

    Friend Sub Add(ByVal reader As XmlTextReader)
        'Purpose:   Creates a device from the XML node referenced by the given reader.
        'Assume:	reader = { , , ..., NodeType:Element, LocalName:"CDevice") 
        Dim bConnected As Boolean
        ' These stay zero when their elements are missing, non-numeric or outside a Connection
        ' element, and are passed to DeviceConnection as zero.
        Dim iPort, iSlot, iConnectionTimeout, iTransactionTimeout As Integer
        Dim strName As String = ""
        Dim strDriver As String = ""
        Dim strType As String = ""
        Dim strIP As String = ""
        Dim strDH As String = ""
        Dim strFunction As String = ""
        Dim strText As String = ""

        Try
            ' read config into temporary variables
            While reader.Read()
                'Purpose:   Read the content of the next node. Assume:	reader = { , , ..., NodeType:Element, LocalName:"CDevice") 
                Select Case reader.NodeType
                    Case XmlNodeType.Element
                        Select Case reader.LocalName
                            Case "Name" : strName = reader.ReadString()
                            Case "Driver" : strDriver = reader.ReadString()
                            Case "DeviceType" : strType = reader.ReadString()
                            ' Only a Connection element with content enables the IP, Port, Slot,
                            ' timeout and DHGateway fields. An empty <Connection/> produces no end
                            ' tag, so it neither sets nor clears the flag.
                            Case "Connection" : If Not reader.IsEmptyElement Then bConnected = True
                            Case "IP"
                                If bConnected Then strIP = reader.ReadString()
                            Case "Port"
                                strText = reader.ReadString()
                                ' IsNumeric accepts values CInt cannot hold, such as 3000000000;
                                ' the resulting OverflowException lands in the Catch below and
                                ' drops the whole device. Fractions are rounded to even, so "2.5"
                                ' gives 2.
                                If (bConnected AndAlso IsNumeric(strText)) Then iPort = CInt(strText)
                            Case "Slot"
                                strText = reader.ReadString()
                                If (bConnected AndAlso IsNumeric(strText)) Then iSlot = CInt(strText)
                            Case "ConnectionTimeout"
                                strText = reader.ReadString()
                                If (bConnected AndAlso IsNumeric(strText)) Then iConnectionTimeout = CInt(strText)
                            Case "TransactionTimeout"
                                strText = reader.ReadString()
                                If (bConnected AndAlso IsNumeric(strText)) Then iTransactionTimeout = CInt(strText)
                            Case "DHGateway" : If bConnected Then strDH = reader.ReadString()
                            Case "Function" : strFunction = reader.ReadString()
                            ' Unrecognized elements are passed over together with everything
                            ' they contain, up to their end tag, so the next Read gets the node after it.
                            Case Else : reader.ReadSubtree().Close() ' skip unrecognized element
                        End Select
                    Case XmlNodeType.EndElement
                        Select Case reader.LocalName
                            ' Once Connection closes, later IP, Port, Slot, timeout or DHGateway
                            ' elements are ignored.
                            Case "Connection" : bConnected = False
                            ' This leaves the reader on the CDevice end tag, and the caller's loop
                            ' reads past it.
                            Case "CDevice" : Exit While
                            Case Else ' discard end tag
                        End Select
                    Case Else ' discard text
                End Select
            End While

        Catch ex As Exception
            ' Clearing the name marks the record as failed, so the creation step below skips it.
            RaiseMessage(IOS4Warning, "IOS4-0049", ex.Message)
            strName = Nothing

        End Try

        ' if there were no errors and there's not a device of the same name already, create it 
        If (Not IsStringNZ(strName)) AndAlso (Not Contains(strName)) Then

            ' A name that is already registered is skipped here without a message, whereas a
            ' direct call to Add would throw.
            Try
                ' When no Connection element was read, the connection gets empty strings and zero
                ' numbers.
                Dim c As New DeviceConnection(strIP, iPort, iSlot, iConnectionTimeout, iTransactionTimeout, strDH, strFunction)
                Dim d As New Device(mQueues, strName, strDriver, strType, c)
                Add(d) ' if this fails, must be designed to succeed

            Catch ex As Exception
                ' Construction or insert failures are reported with the device name, and the
                ' device is left out; loading continues with the next element.
                RaiseMessage(IOS4Warning, "IOS4-0050", ex.Message, New String() {"DeviceName=" + strName})

            End Try

        End If
    End Sub

#End Region

End Class
