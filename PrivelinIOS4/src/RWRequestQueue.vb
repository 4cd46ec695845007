Option Strict On
Option Explicit On

Imports System.Windows.Forms

Public Class RWRequestQueue
  Implements System.IDisposable
  '
  'This queue object accepts read/write requests and 
  'sends them (one at a time) to the appropriate 
  'driver.  It maintains 2 fifo queues - one for scheduled
  'requests (from gateplcs) and one for HMI requests (from
  'the operator interface).
  '
  'NOTE: Since a timer object is used, you have to be careful
  '      why the destructor gets called (since referencing a freed
  '      timer object will cause the program to crash).
  '      If DISPOSE gets called, than it is OK to access the
  '      timer object in the DESTRUCTOR.  Otherwise, if
  '      the GarbageCollector decides to destruct this
  '      object, then accessing the timer object in the
  '      DESTRUCTOR will cause a crash.  There's more
  '      information about this at gates98\Common\PLCGate
  '---------------------------------------------------------
#Region " Declarations "
  '
  'CheckQueue timer is used to periodically check the
  'queues to see if any action needs to be taken.
  Private WithEvents mCheckQueueTimer As Timer
  ''' <summary>
  ''' Ticks arrive through the message loop of the creating thread, so one tick never overlaps
  ''' another, and the real period is coarser than this value.
  ''' </summary>
  Private Const cTimerInterval As Integer = 3  'ms
  '
  '-Configuration variables initialized by the caller.
  Public ReadOnly QueueName As String
  Public ReadOnly DriverName As String
  Public ReadOnly PortName As String
  '
  'Private member variables
  '- Main Input/Output collections
  Private mQ_TimeSensitive As New Queue
  Private mQ_HMI As New Queue
  Private mQ_Scheduled As New Queue
  Private mQ_Unscheduled As New Queue
  Private WithEvents mActiveRWRequest As RWRequest
  ''' <summary>
  ''' Watchdog for the active request, restarted each time a request is sent to the driver.
  ''' </summary>
  Private mActiveRequestTimer As New CodeProfileTimer
  '- The comm driver, object, port
  Private mCommDriver As ICommDriver

  '-Notification statistics
  Private mRequestsServiced As Long
  Private mPeakSize As Integer
  Private mCommOpenErrors As Long

  'Events raised by this object.
  Public Event Updated(ByVal sender As Object, ByVal e As EventArgs)

#End Region
#Region " Public, ReadOnly Properties "
  '
  'Properties below represent overall statistics
  Public ReadOnly Property Count() As Integer
    Get
      ' Counts waiting requests only; the active request has already been dequeued and is not
      ' included.
      Return mQ_Unscheduled.Count + mQ_Scheduled.Count + mQ_HMI.Count + mQ_TimeSensitive.Count
    End Get
  End Property
  '
  Public ReadOnly Property PeakSize() As Integer
    Get
      Return mPeakSize
    End Get
  End Property
  '
  Public ReadOnly Property RequestsServiced() As Long
    Get
      Return mRequestsServiced
    End Get
  End Property
  '
  Public ReadOnly Property CommOpenErrors() As Long
    Get
      Return mCommOpenErrors
    End Get
  End Property
  '
  Public ReadOnly Property IsPaused() As Boolean
    Get
      ' Always False, so ticks stop only when the timer is disabled or released.
      Return False
    End Get
  End Property

#End Region
#Region " Constructor / Destructor "
  '
  Friend Sub New(ByVal newQueueName As String, ByVal newDriverName As String, ByVal newPortName As String)
    '
    QueueName = newQueueName
    ' Upper-cased and trimmed so that it matches the upper-case driver name constants. A Nothing
    ' name throws here.
    DriverName = newDriverName.ToUpper.Trim
    PortName = newPortName
    '
    'Set up the timer
    mCheckQueueTimer = New System.Windows.Forms.Timer
    mCheckQueueTimer.Interval = cTimerInterval
    ' No tick can run before the constructor returns, because ticks are handled on this same
    ' thread.
    mCheckQueueTimer.Enabled = True
    '
    'Set up the driver
    New_LoadCommDriver()
    '
  End Sub

  Private Sub New_LoadCommDriver()
    '---------------------------------------------------------
    Try
      '
      Select Case DriverName
        '
        Case cCommDriverName_UNKNOWN
          mCommDriver = New CommDriverUNKNOWN
        Case cCommDriverName_ASABTCP
          mCommDriver = New CommDriverASABTCP
        Case cCommDriverName_ASMBTCP
          mCommDriver = New CommDriverASMBTCP
        Case cCommDriverName_ASGESRTP
          mCommDriver = New CommDriverASGESRTP
        ' With no driver, every request later picked from this queue finishes as
        ' Done_UnknownDriver.
        Case Else
          Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Warning, "IOS4-0028", "Comm driver name is not known", "QueueName=" + QueueName, "DriverName=" + DriverName, "PortName=" + PortName)
          mCommDriver = Nothing
      End Select
      '
    Catch ex As Exception
      Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0029", "Can't load comm driver. " + ex.Message, "QueueName=" + QueueName, "DriverName=" + DriverName, "PortName=" + PortName)
      mCommDriver = Nothing
    End Try
    '
  End Sub
  '
  Public Sub Dispose() Implements System.IDisposable.Dispose
    '---------------------------------------------------------
    '
    If mCommDriver IsNot Nothing Then
      ' Released before the queues and timer.
      DirectCast(mCommDriver, IDisposable).Dispose()
      mCommDriver = Nothing
    End If
    '
    'Free the queues
    mQ_Unscheduled = Nothing
    ' After Dispose the queues are Nothing, so Count and AddRequestToQueue must not be called
    ' again.
    mQ_Scheduled = Nothing
    mQ_HMI = Nothing
    mQ_TimeSensitive = Nothing
    '
    'Free the timer
    If mCheckQueueTimer IsNot Nothing Then
      ' Disabled before the reference is dropped so that no further tick runs CheckQ on freed
      ' queues.
      mCheckQueueTimer.Enabled = False
      mCheckQueueTimer = Nothing
    End If
    '
    'No sense in the finalize method being called.
    GC.SuppressFinalize(Me)
    '
  End Sub
  '
#End Region
#Region " Public Methods "
  '
  'Reset all queue counters.
  Public Sub ResetCounters()
    mRequestsServiced = 0
    ' Peak restarts from the current backlog, not from zero. For example, with 7 requests waiting,
    ' PeakSize becomes 7.
    mPeakSize = Me.Count
    mCommOpenErrors = 0
    RaiseQUpdatedEvent()
  End Sub
  '
#End Region
#Region " Methods to add requests to a queue "
  '
  Public Sub AddRequestToQueue(ByVal request As RWRequest)
    '---------------------------------------------------------
    '
    If request.State <> RWRequest.RWRequestStateEnum.Setup Then
      ' A request that is already queued, active or done is rejected. This also stops the same
      ' request from being queued twice.
      Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0035", "Can't add read/write request to queue; request state is incorrect", "QueueName=" + QueueName, "Requestor=" + request.Requestor, "Address=" + request.DataAddress, "State=" + request.State.ToString)
      Exit Sub
    End If
    '
    request.SetState(RWRequest.RWRequestStateEnum.InQueue)
    Select Case request.Priority
      Case RWRequest.RWRequestPriorityEnum.TimeSensitive
        mQ_TimeSensitive.Enqueue(request)
      Case RWRequest.RWRequestPriorityEnum.HMI
        mQ_HMI.Enqueue(request)
      Case RWRequest.RWRequestPriorityEnum.Scheduled
        mQ_Scheduled.Enqueue(request)
      ' Any priority not listed above is treated as Unscheduled.
      Case Else
        mQ_Unscheduled.Enqueue(request)
    End Select
    '
    If Me.Count > mPeakSize Then mPeakSize = Me.Count
    '
  End Sub
  '
  'Add a list of requests to the queue.
  Public Sub AddRequestsToQueue(ByVal requests As IEnumerable)
    ' Each item is cast to RWRequest. A non-request item throws and leaves the earlier items
    ' queued.
    For Each request As RWRequest In requests
      AddRequestToQueue(request)
    Next
  End Sub
  '
#End Region
#Region " Event handlers "

  ''' <summary>
  ''' Fires only for the request currently held here. Requests that finish without being made active
  ''' are not counted in RequestsServiced.
  ''' </summary>
  Private Sub mActiveRWRequest_Complete(ByVal sender As Object, ByVal e As System.EventArgs) Handles mActiveRWRequest.Complete
    '---------------------------------------------------------
    '
    '-Update the statistics
    mRequestsServiced += 1
    RaiseQUpdatedEvent()
    '
    '-Remove the pointer to the request.
    mActiveRWRequest = Nothing
    '
  End Sub
  '
  Private Sub mCheckQueueTimer_Tick(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles mCheckQueueTimer.Tick
    '---------------------------------------------------------

    '-Do not take action if we are stopped.
    If mCheckQueueTimer Is Nothing OrElse mCheckQueueTimer.Enabled = False OrElse IsPaused Then Exit Sub

    CheckQ()

  End Sub

  Private Sub RaiseQUpdatedEvent()
    Try
      RaiseEvent Updated(Me, New EventArgs)
    Catch ex As Exception
      Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0077", ex.Message, "Queue=" + QueueName)
    End Try
  End Sub

#End Region
#Region " Methods to send requests to the driver "
  Private Sub CheckQ()
    Try
      ' While a request is active, no other request is started; the tick only checks for a
      ' timeout.
      If mActiveRWRequest IsNot Nothing Then
        CheckQ_CheckActiveRequest()
      ElseIf Me.Count > 0 Then
        CheckQ_ChooseAndInitiateARequest()
      End If
    Catch ex As Exception
      Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0030", ex.Message, "QueueName=" + QueueName)
      '
      'Will no longer bail!
      'A single write error should not kill everything!!!!
      '
      'Kill the active request, if it exists.
      '
      If mActiveRWRequest IsNot Nothing Then
        ' Failing the request and dropping it keeps one bad request from stalling the whole queue.
        If mActiveRWRequest.StateIsDone = False Then mActiveRWRequest.SetState(RWRequest.RWRequestStateEnum.Done_IOFailed)
        mActiveRWRequest = Nothing
      End If
    End Try
  End Sub

  Private Sub CheckQ_CheckActiveRequest()
    '---------------------------------------------------------
    If mActiveRequestTimer.ElapsedMsec > mActiveRWRequest.TimeoutLength Then
      '
      'Active request has timed out.  Cancel it.
      If mCommDriver IsNot Nothing Then mCommDriver.CancelRWRequest()
      ' mActiveRWRequest is not cleared here; the queue stays blocked until Complete fires for it.
      If mActiveRWRequest.StateIsDone = False Then mActiveRWRequest.SetState(RWRequest.RWRequestStateEnum.Done_TimedOut)
      '
    End If
  End Sub

  Private Sub CheckQ_ChooseAndInitiateARequest()
    '--------------------------------------------------------- 
    Dim request As RWRequest

    System.Diagnostics.Debug.Assert(mActiveRWRequest Is Nothing, "IOS4-0036")
    '
    '-OK then return and take no action
    If mCommDriver IsNot Nothing AndAlso mCommDriver.IsDeviceBusy Then Exit Sub
    ' Also waits while the driver is still preparing, so that two requests are never prepared at
    ' once.
    If mCommDriver IsNot Nothing AndAlso mCommDriver.IsProcessingRequest Then Exit Sub
    '
    Static mRequestPriority As RWRequest.RWRequestPriorityEnum
    ' Static locals here are per instance and keep their values between ticks.
    Static orderedQueues(2) As Queue
    '
    'Choose the next request to initiate.
    request = Nothing
    Try
      'Highest priority is TimeSensitive.
      If mQ_TimeSensitive.Count > 0 Then
        ' Time-sensitive requests always go first and do not change the rotation below.
        request = CType(mQ_TimeSensitive.Dequeue, RWRequest)
      Else
        ''Alternate one time from Unscheduled, one time from HMI, one time from Scheduled
        Select Case mRequestPriority
          ' The queue served last moves to the end of the order. For example, after a Scheduled
          ' request the order is Unscheduled, HMI, Scheduled.
          Case RWRequest.RWRequestPriorityEnum.Scheduled
            orderedQueues(0) = mQ_Unscheduled
            orderedQueues(1) = mQ_HMI
            orderedQueues(2) = mQ_Scheduled
          Case RWRequest.RWRequestPriorityEnum.HMI
            orderedQueues(0) = mQ_Scheduled
            orderedQueues(1) = mQ_Unscheduled
            orderedQueues(2) = mQ_HMI
          Case Else
            orderedQueues(0) = mQ_HMI
            orderedQueues(1) = mQ_Scheduled
            orderedQueues(2) = mQ_Unscheduled
        End Select
        For Each queue As Queue In orderedQueues
          If queue.Count > 0 Then
            request = CType(queue.Dequeue, RWRequest)
            Exit For
          End If
        Next
        ''if request is not nothing then set the priorty for the high priority switching
        If request IsNot Nothing Then
          mRequestPriority = request.Priority
        End If
      End If
    Catch ex As Exception
      Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0034", "Can't choose read/write request. " + ex.Message, "QueueName=" + Me.QueueName)
      request = Nothing
    End Try
    '
    If request IsNot Nothing Then InitiateRWRequest(request)
    '
  End Sub

  Private Sub InitiateRWRequest(ByVal request As RWRequest)
    '---------------------------------------------------------
    System.Diagnostics.Debug.Assert(mActiveRWRequest Is Nothing, "IOS4-0031")

    ' Every request sent to this queue fails without reaching a driver.
    If QueueName = cQNameForInvalidRequests Then
      '
      'If the tag's read/write objects could not be created, then do not
      'try to execute the r/w request.  Instead, kill it with the status
      'of COULDN'T CONNECT TO DRIVER.
      '
      mActiveRWRequest = request
      request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
      '
    ElseIf mCommDriver Is Nothing Then
      '
      'If the comm driver object is Nothing, then alarm and don't
      'execute the request
      '
      Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Warning, "IOS4-0032", "Comm driver is Nothing; can't initiate read/write request.", "QueueName=" + QueueName, "Requestor=" + request.Requestor, "Address=" + request.DataAddress)
      request.SetState(RWRequest.RWRequestStateEnum.Done_UnknownDriver)
      '
    Else
      '
      If request.Device IsNot Nothing Then
        If request.Device.CommStatus = Device.DeviceCommStatus.ConnectionFailure Then
          System.Diagnostics.Debug.WriteLine("Cancelled RWRequest because of connection failure (Address=" + request.DataAddress + ")")
          ' Not made active, so no time is spent waiting on a device already known to be down.
          request.SetState(RWRequest.RWRequestStateEnum.Done_IOFailed)
          Exit Sub
        End If
      End If
      '
      'Set up the watchdog
      mActiveRequestTimer.Start()
      '
      'Start processing the next request in the queue
      mActiveRWRequest = request
      request.SetState(RWRequest.RWRequestStateEnum.Initiated)
      mCommDriver.StartRWRequest(request)
      '
    End If
    '
  End Sub

#End Region
#Region " Cancel all unstarted requests "

  Public Sub CancelAllUnstartedRequests()
    '---------------------------------------------------------
    'This method removes all r/w requests from the queue with
    'a status of 0 (statusNOTSTARTED).  It is used by the
    'GATEM32 module (via the PLCGate object) to cancel
    'all r/w requests during a gate stop, prior to process
    'termination.
    '---------------------------------------------------------
    '
    'Log the start.
    Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0033", "Cancelling all unstarted read/write requests.", "QueueName=" + QueueName)
    '
    'Cancel requests in each subqueue
    CancelAllUnstartedRequestsInSubqueue(mQ_Unscheduled)
    CancelAllUnstartedRequestsInSubqueue(mQ_Scheduled)
    CancelAllUnstartedRequestsInSubqueue(mQ_HMI)
    CancelAllUnstartedRequestsInSubqueue(mQ_TimeSensitive)
    '
    'Its possible the GUI needs to be updated
    RaiseQUpdatedEvent()

  End Sub

  Private Sub CancelAllUnstartedRequestsInSubqueue(ByVal q As Queue)
    Dim request As RWRequest
    While q.Count > 0
      request = CType(q.Dequeue, RWRequest)
      ' Every request is removed, but only those still InQueue are marked Done_Cancelled. The
      ' active request is not touched.
      If request.State = RWRequest.RWRequestStateEnum.InQueue Then request.SetState(RWRequest.RWRequestStateEnum.Done_Cancelled)
    End While
  End Sub

#End Region
#Region " Counters "

  Friend Sub IncrementCommOpenErrors()
    mCommOpenErrors += 1
  End Sub

#End Region

End Class
