Imports Breeze.General

Public Class RWRequestQueueDictionary
    Inherits DictionaryBase

    ' This dictionary collects all of the port name parsers
    Private mPortNameParsers As New PortNameParserDictionary

    Friend Sub New()
        MyBase.New()

        ' Load the available port parsers
        With mPortNameParsers
            ' The keys are the upper-case driver names. Any other driver name sends its requests
            ' to the fault queue.
            .Add("UNKNOWN", New PortNameParserUNKNOWN)
            .Add("ASABTCP", New PortNameParserASABTCP)
            .Add("ASMBTCP", New PortNameParserASMBTCP)
            .Add("ASGESRTP", New PortNameParserASGESRTP)
        End With

        ' Add the fault queue as a place to put bad read/write requests
        Dim q As New RWRequestQueue("FAULTQUEUE", "UNKNOWN", "???")
        ' FAULTQUEUE must stay in the dictionary. The Item getter falls back to it and would
        ' fail without it.
        Me.Dictionary.Add("FAULTQUEUE", q)
    End Sub

    ' Add a queue to the dictionary
    Friend Function Add(ByVal q As RWRequestQueue) As Boolean
        ' A duplicate queue name throws from the underlying Hashtable. The function never sets
        ' a result, so it returns False.
        Me.Dictionary.Add(q.QueueName, q)
    End Function

    Public Function Contains(ByVal queueName As String) As Boolean
        If queueName Is Nothing Then Return False
        Return Me.Dictionary.Contains(queueName)
    End Function

#Region "Retrieve the queue"

    ' All these properties return a queue; if the queue doesn't exist in the dictionary,
    ' the fault queue is returned

    Public ReadOnly Property Item(ByVal queueName As String) As RWRequestQueue
        Get
            ' A Nothing or unknown name returns the fault queue, so this getter never returns
            ' Nothing.
            If Not Me.Contains(queueName) Then
                Return DirectCast(Me.Dictionary.Item("FAULTQUEUE"), RWRequestQueue)
            End If

            Return DirectCast(Me.Dictionary.Item(queueName), RWRequestQueue)
        End Get
    End Property

    Public ReadOnly Property Item(ByVal index As Integer) As RWRequestQueue
        Get
            ' Copies all values on every call. The index follows Hashtable order, not the
            ' order queues were added.
            Dim o(Me.Count - 1) As RWRequestQueue
            Me.Dictionary.Values.CopyTo(o, 0)
            Return o(index)
        End Get
    End Property

#End Region

    ' Remove a queue from the dictionary
    Friend Sub Remove(ByVal queueName As String)
        Me.Dictionary.Remove(queueName)
    End Sub

    Public Shadows Sub Clear()
        ' Throws so that the fault queue cannot be dropped through Clear.
        Throw New NotImplementedException("IOS4-0047")
    End Sub

#Region "Add Requests them to appropriate queue(s)"

    ' Retrieve the appropriate queue given a read/write request
    Friend ReadOnly Property Item(ByVal request As RWRequest) As RWRequestQueue
        Get
            Return Me.ItemForNames(request.Requestor, request.DriverName, request.Connection)
        End Get
    End Property

    ' Retrieve the appropriate queue given its component parts
    Friend ReadOnly Property ItemForNames(ByVal requestor As String, ByVal driverName As String, ByVal connection As DeviceConnection) As RWRequestQueue
        Get
            Dim queueName As String
            ' Driver names ignore case, as in the drivers and queues.
            driverName = UCase(driverName)

            ' Figure out this requests queue's name
            Dim portName As String = Me.GetPortName(requestor, driverName, connection)

            ' "???" is the marker GetPortName returns for an unknown driver. These requests
            ' share the fault queue and no queue is created for them.
            If portName = "???" Then
                ' Problem with the parsing of the port name ==> parser's problem or CommServer's
                ' Return the fault queue directly, skipping the step of adding a new queue
                Return Me.Item("FAULTQUEUE")

            Else
                ' A True result from IsStringNZ on the port name names the queue by the driver
                ' alone. Otherwise the queue name is driver:port.
                If StringRoutines.IsStringNZ(portName) Then
                    queueName = driverName
                Else
                    queueName = driverName & ":" & portName
                End If

                Dim q As RWRequestQueue = Me.Item(queueName)    ' From the dictionary or fault queue
                ' A QueueName of "FAULTQUEUE" means the lookup fell back, so no queue exists
                ' for this name yet.
                If q.QueueName = "FAULTQUEUE" Then              ' Not in dictionary
                    ' Create new queue and add it to the dictionary
                    ' Bad port names on subsequent calls won't keep breeding new objects if the port gets added here
                    q = New RWRequestQueue(queueName, driverName, portName)
                    ' Created on first use, so later requests for the same driver and port
                    ' reuse this queue.
                    Me.Dictionary.Add(queueName, q)
                End If
                Return q

            End If

        End Get
    End Property

    Private Function GetPortName _
    ( _
        ByVal requestor As String, _
        ByVal driverName As String, _
        ByVal connection As DeviceConnection _
    ) As String

        ' connection.ToString below relies on RWRequest rejecting a Nothing connection.
        Dim portNameParser As IParsePortName = Me.mPortNameParsers.ItemOrNothing(driverName)
        If portNameParser Is Nothing Then
            ' Raise message
            MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0044", "Can't parse port name.", _
                "Requestor=" & requestor, "DriverName=" & driverName, "Connection=" & connection.ToString)

            ' Have to return something, though this won't work in any useful way
            Return "???"

        Else
            Return portNameParser.GetPortName(requestor, driverName, connection)
        End If

    End Function

    ' Add a request to the appropriate queue in the dictionary (and create the queue if necessary)
    Friend Sub AddRequestToQueue(ByVal request As RWRequest)
        ' First, get the appropriate queue, then add the request to it
        Me.Item(request).AddRequestToQueue(request)
    End Sub

    ' Add requests to the appropriate queues in the dictionary (and create the queues if necessary)
    Friend Sub AddRequestsToQueue(ByVal requests As Collection)
        ' Each element is cast to RWRequest, so any other element type throws.
        For Each o As RWRequest In requests
            Me.AddRequestToQueue(o)
        Next
    End Sub

#End Region

#Region "Delegate methods to individual queues"

    Friend Sub CancelAllUnstartedRequests()
        ' Includes the fault queue.
        For Each q As RWRequestQueue In Me.Dictionary.Values
            q.CancelAllUnstartedRequests()
        Next
    End Sub

    Public Sub ResetCounters()
        For Each q As RWRequestQueue In Me.Dictionary.Values
            q.ResetCounters()
        Next
    End Sub

#End Region

End Class
