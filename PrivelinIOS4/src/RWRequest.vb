' Describes one read or write transaction against a PLC address: who asked, which driver, PLC type
' and connection, the data buffer and a priority. The descriptive fields are fixed at
' construction; only the state, the buffer contents and the timeout change afterwards. Code inside
' the assembly moves a request through its states with SetState, which times the
' WaitingForResponse phase and raises Complete when a Done state is reached. The owner then calls
' ResetState to reuse the object. Each instance takes an ID from a shared counter.
Imports Breeze.General

Public Class RWRequest

#Region "Members and Constructor"

    ''' <summary>
    ''' Shared by all instances, and advanced only through GetNewRWRequestID.
    ''' </summary>
    Private Shared mNextRWRequestID As Int32

    ''' <summary>
    ''' Each alias below shares a value with one of the four levels, so Selected and HMI, or
    ''' Emergency and TimeSensitive, compare equal and cannot be told apart once stored.
    ''' </summary>
    Public Enum RWRequestPriorityEnum As Integer
        Unscheduled = 0
        Scheduled = 1
        HMI = 2
        TimeSensitive = 3
        ''' <summary>
        ''' Names the HMI controls use for the four levels above.
        ''' </summary>
        Low = Unscheduled
        Normal = Scheduled
        mediumPriority = HMI
        Selected = HMI
        High = TimeSensitive
        highPriority = TimeSensitive
        Emergency = TimeSensitive
    End Enum

    ''' <summary>
    ''' Zero is Setup, so a new request starts there even though the constructor never sets mState.
    ''' In-progress states are negative and finished states positive.
    ''' </summary>
    Public Enum RWRequestStateEnum As Integer
        Setup = 0
        InQueue = -1
        Initiated = -2
        WaitingForResponse = -3
        Done_Success = 1
        Done_IOFailed = 2
        Done_TimedOut = 3
        Done_UnknownDriver = 4
        Done_BadSetup = 5
        Done_Cancelled = 6
    End Enum

    Public Enum RWRequestTypeEnum As Integer
        Read = 0
        Write = 1
    End Enum

    ' Summary information:
    Public ReadOnly ID As Int32
    Private mState As RWRequestStateEnum
    Public ReadOnly Requestor As String
    ''' <summary>
    ''' Set only by the constructor that takes a Device; requests built from a driver name, PLC type
    ''' and connection leave it Nothing.
    ''' </summary>
    Public ReadOnly Device As Device
    Public ReadOnly DriverName As String
    ''' <summary>
    ''' After construction it is one of PLC5, SLC5, CLX, GE or MODBUS, because any other input
    ''' throws.
    ''' </summary>
    Public ReadOnly PLCType As String
    Public ReadOnly Connection As DeviceConnection
    Public ReadOnly DataAddress As String
    Public ReadOnly RequestType As RWRequestTypeEnum
    Public ReadOnly Priority As RWRequestPriorityEnum

    ''' <summary>
    ''' Starts at cDefaultTimeoutLength and is kept between the minimum and maximum constants by the
    ''' TimeoutLength setter.
    ''' </summary>
    Private mTimeoutLength As Integer
    Private Const cMinTimeoutLength As Integer = 100
    Private Const cDefaultTimeoutLength As Integer = 6000
    Private Const cMaxTimeoutLength As Integer = 60000
    Private mTransactionTimer As New CodeProfileTimer

    Private mData As DataObject

    Public Sub New( _
        ByVal newRequestor As String, _
        ByVal newDevice As Device, _
        ByVal newDataAddress As String, _
        ByVal newData As DataObject, _
        Optional ByVal newPriority As RWRequestPriorityEnum = RWRequestPriorityEnum.Unscheduled, _
        Optional ByVal newRequestType As RWRequestTypeEnum = RWRequestTypeEnum.Read _
    )
        ' newDevice is dereferenced before any check, so passing Nothing raises
        ' NullReferenceException rather than the ArgumentNullException used for the other
        ' arguments.
        Me.New(newRequestor, newDevice.DriverName, newDevice.PLCType, newDevice.Connection, newDataAddress, newData, newPriority, newRequestType)
        ' Allowed on a ReadOnly field because the code is still inside a constructor; the chained
        ' constructor leaves it Nothing.
        Me.Device = newDevice
    End Sub

    ' Constructor for Setup State
    Public Sub New( _
        ByVal newRequestor As String, _
        ByVal newDriverName As String, _
        ByVal newPLCType As String, _
        ByVal newConnection As DeviceConnection, _
        ByVal newDataAddress As String, _
        ByVal newData As DataObject, _
        Optional ByVal newPriority As RWRequestPriorityEnum = RWRequestPriorityEnum.Unscheduled, _
        Optional ByVal newRequestType As RWRequestTypeEnum = RWRequestTypeEnum.Read _
    )
        MyBase.New()

        ' The ID is taken before the argument checks, so a constructor call that throws still uses
        ' up an ID.
        ID = GetNewRWRequestID()

        ' Save raw values
        If newConnection Is Nothing Then Throw New ArgumentNullException("newConnection", "[IOS4-0040]")
        If newData Is Nothing Then Throw New ArgumentNullException("newData", "[IOS4-0041]")
        Requestor = newRequestor
        DriverName = newDriverName
        Connection = newConnection
        DataAddress = newDataAddress
        mData = newData
        RequestType = newRequestType
        Priority = newPriority

        ' Guarantees that future references to the PLCType are from a constant preset list
        Select Case newPLCType.ToUpper.Trim
            ' The input is upper-cased and trimmed first, so " clx " and "ControlLogix" both
            ' become CLX; a Nothing type string fails at ToUpper.
            Case "PLC5"
                Me.PLCType = "PLC5"
            Case "SLC5", "SLC500", "SLC"
                Me.PLCType = "SLC5"
            Case "CLX", "CONTROLLOGIX", "CONTROLOGIX", "COMPACTLOGIX"
                Me.PLCType = "CLX"
            Case "GE"
                Me.PLCType = "GE"
            Case "MODBUS"
                Me.PLCType = "MODBUS"
            Case Else
                Throw New ArgumentException("Unknown PLC type '" & newPLCType & "'", Me.PLCType)
        End Select

        mTimeoutLength = cDefaultTimeoutLength

        ' A read starts with an empty buffer to be filled; a write keeps the values the caller
        ' placed in newData.
        If newRequestType = RWRequestTypeEnum.Read Then mData.Clear()

        mTransactionTimer.Reset()
    End Sub

    ''' <summary>
    ''' IDs run ..., MaxValue-1, MinValue, MinValue+1, ..., -1, 1. MaxValue is replaced by MinValue
    ''' before it is returned and 0 is skipped, so a returned ID is never zero.
    ''' </summary>
    Private Function GetNewRWRequestID() As Int32
        mNextRWRequestID += 1
        If mNextRWRequestID >= Int32.MaxValue Then
            mNextRWRequestID = Int32.MinValue
        End If
        If mNextRWRequestID = 0 Then mNextRWRequestID = 1
        Return mNextRWRequestID
    End Function

#End Region

#Region "State Evolution"

    Public ReadOnly Property State() As RWRequestStateEnum
        Get
            Return mState
        End Get
    End Property

    Public ReadOnly Property StateIsInProgress() As Boolean
        Get
            Select Case mState
                Case _
                    RWRequestStateEnum.InQueue, _
                    RWRequestStateEnum.Initiated, _
                    RWRequestStateEnum.WaitingForResponse
                    Return True
                Case Else
                    Return False
            End Select
        End Get
    End Property

    Public ReadOnly Property StateIsDone() As Boolean
        Get
            Select Case mState
                Case _
                    RWRequestStateEnum.Done_Success, _
                    RWRequestStateEnum.Done_IOFailed, _
                    RWRequestStateEnum.Done_TimedOut, _
                    RWRequestStateEnum.Done_UnknownDriver, _
                    RWRequestStateEnum.Done_BadSetup, _
                    RWRequestStateEnum.Done_Cancelled
                    Return True
                Case Else
                    Return False
            End Select
        End Get
    End Property

    Public Property TimeoutLength() As Integer
        Get
            Return mTimeoutLength
        End Get
        Set(ByVal value As Integer)
            ' Clamps the value into 100..60000. For example, 70000 becomes 60000, 50 becomes 100,
            ' and 6000 is kept as given.
            If value >= cMinTimeoutLength And value <= cMaxTimeoutLength Then
                mTimeoutLength = value
            ElseIf value > cMinTimeoutLength Then
                mTimeoutLength = cMaxTimeoutLength
            Else
                mTimeoutLength = cMinTimeoutLength
            End If
        End Set
    End Property

    Public ReadOnly Property TransactionTime() As Integer
        Get
            ' Transform the active CodeProfileTimer into a simple Int32
            If mTransactionTimer.ElapsedMsec >= 0 AndAlso mTransactionTimer.ElapsedMsec <= Integer.MaxValue Then
                ' When ElapsedMsec falls outside 0..Integer.MaxValue, the getter reaches its end
                ' without a Return and yields 0, the default Integer value.
                Return CInt(mTransactionTimer.ElapsedMsec)
            End If
        End Get
    End Property

#End Region

#Region "Data"


    Public ReadOnly Property Data() As DataObject
        Get
            Return mData
        End Get
    End Property

    ''' <summary>
    ''' Callers such as PLCTag reads see only element 0, even when the DataObject holds more
    ''' elements.
    ''' </summary>
    Public ReadOnly Property DataString() As String
        Get
            '----------------------------------
            ' Get value of first element only
            '----------------------------------
            Return mData.GetString(0)
        End Get
    End Property


#End Region

#Region "State Control"

    Public Delegate Sub CompleteEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Event Complete As CompleteEventHandler

    ' This property should only set from within the CommServer package!
    Friend Sub SetState(ByVal newValue As RWRequestStateEnum)
        ' Save new state
        mState = newValue

        ' Manage the TransactionTimer and raise events
        Select Case mState
            ' The timer runs from WaitingForResponse until completion. Setup, InQueue and
            ' Initiated neither touch the timer nor raise Complete.
            Case RWRequestStateEnum.WaitingForResponse
                ' Starts the transaction timer
                mTransactionTimer.Start()

            Case RWRequestStateEnum.Done_Success
                ' Stopping rather than resetting keeps the elapsed time readable through
                ' TransactionTime after a success.
                mTransactionTimer.Stop()
                Try
                    ' Raised synchronously, so handlers run on the thread that calls SetState and
                    ' already see the Done state.
                    RaiseEvent Complete(Me, New EventArgs)
                Catch ex As Exception
                    ' Raising the event failed --> probably a problem with one of the recipient's code
                    ' Just log the problem at a soft level for the record
                    MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0071", ex.Message, "Requestor=" & Requestor, "Connection=" & Connection.ToString, "Address=" & DataAddress)
                End Try

            Case RWRequestStateEnum.Done_IOFailed, _
                 RWRequestStateEnum.Done_TimedOut, _
                 RWRequestStateEnum.Done_UnknownDriver, _
                 RWRequestStateEnum.Done_BadSetup, _
                 RWRequestStateEnum.Done_Cancelled
                ' Failed transactions reset their timing instead of keeping it.
                mTransactionTimer.Reset()
                Try
                    RaiseEvent Complete(Me, New EventArgs)
                Catch ex As Exception
                    ' Raising the event failed --> probably a problem with one of the recipient's code
                    ' Just log the problem at a soft level for the record
                    MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0072", ex.Message, "Requestor=" & Requestor, "Connection=" & Connection.ToString, "Address=" & DataAddress)
                End Try

        End Select
    End Sub

    Public Sub ResetState()
        Select Case mState
            ' A request that never left Setup only has its buffer cleared.
            Case RWRequestStateEnum.Setup
                mData.Clear()

            Case RWRequestStateEnum.Done_Success, _
                 RWRequestStateEnum.Done_IOFailed, _
                 RWRequestStateEnum.Done_TimedOut, _
                 RWRequestStateEnum.Done_UnknownDriver, _
                 RWRequestStateEnum.Done_BadSetup, _
                 RWRequestStateEnum.Done_Cancelled

                ' Back to Setup
                mState = RWRequestStateEnum.Setup

                ' Clear these properties
                mTransactionTimer.Reset()
                ' The buffer is cleared for reuse, as the constructor does for reads.
                mData.Clear()

            Case RWRequestStateEnum.WaitingForResponse, _
                 RWRequestStateEnum.Initiated, _
                 RWRequestStateEnum.InQueue
                ' A pending request cannot be reset; PLCTag.Read checks IsReadPending before
                ' calling this.
                Throw New InvalidOperationException("Cannot reset RWRequest state while a transaction is pending [IOS4-0037]")
        End Select
    End Sub

#End Region

End Class
