Option Explicit On
Public Interface ICommDriver
  '
  'The busy propert is set to true after a read/write is started.  The comm
  'driver then fires the done method.
  ReadOnly Property IsDeviceBusy() As Boolean
  '
  'True only during the preparation for a read/write r/w process executes.  This
  'prvents preparing 2 different requests at the same time.
  ReadOnly Property IsProcessingRequest() As Boolean
  '
  'Start a read/write request.  This will set the IsDeviceBusy
  'flag.
  Sub StartRWRequest(ByVal objRequest As RWRequest)
  '
  'Cancel the current read/write requests and save any buffered data
  'Should only be called if isbusy is true.
  Sub CancelRWRequest()
  '
End Interface
