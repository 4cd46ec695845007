' Represents one named value on a PLC device and turns reads and writes of that value into
' RWRequest objects queued on the device's RequestQueue. Results arrive later through each
' request's Complete event. A read reuses a single request object: Read resets and queues it, then
' mReadRequest_Complete stores the raw string, rescales and formats it into Value, and raises
' ReadComplete. Write rescales from the result range to the raw range before WriteRaw builds a
' fresh request; mWriteRequest_Complete raises WriteComplete and drops that request. When the
' device or address is missing, the queue is skipped and the completion event is raised at once
' with the error flag set.
Imports Breeze.General

Partial Public Class PLCTag
    Implements ITag
    '____________________________________________________________
    ' This class is for tags connected to some form of PLC
    ' We assume that data exchange is asynchronous
    '____________________________________________________________


#Region "Members and Properties"

    Private mName As String
    Public ReadOnly Property Name() As String Implements ITag.Name
        Get
            Return mName
        End Get
    End Property

    Private mDeviceName As String
    Public ReadOnly Property DeviceName() As String Implements ITag.DeviceName
        Get
            Return mDeviceName
        End Get
    End Property

    ''' <summary>
    ''' Looked up once in the constructor from the device dictionary. It stays Nothing when the name
    ''' is unknown, and every later Read or WriteRaw then fails at once without queuing anything.
    ''' </summary>
    Private mDevice As Device

    Private mAddress As String
    Public ReadOnly Property Address() As String Implements ITag.Address
        Get
            Return mAddress
        End Get
    End Property

    Private mRawDataType As IOS4DataTypeIDEnum
    Public ReadOnly Property RawDataType() As IOS4DataTypeIDEnum Implements ITag.RawDataType
        Get
            Return mRawDataType
        End Get
    End Property

    Private mResultDecimals As Integer
    Public ReadOnly Property ResultDecimals() As Integer Implements ITag.ResultDecimals
        Get
            Return mResultDecimals
        End Get
    End Property

    Private mAttribute As String
    Public ReadOnly Property Attribute() As String Implements ITag.Attribute
        Get
            Return mAttribute
        End Get
    End Property
    Private mResultMin As Single
    Public ReadOnly Property ResultMax() As Single Implements ITag.ResultMax
        Get
            Return mResultMax
        End Get
    End Property

    Private mResultMax As Single
    Public ReadOnly Property ResultMin() As Single Implements ITag.ResultMin
        Get
            Return mResultMin
        End Get
    End Property

    Private mRawMin As Single
    Public ReadOnly Property RawMax() As Single Implements ITag.RawMax
        Get
            Return mRawMax
        End Get
    End Property

    Private mRawMax As Single
    Public ReadOnly Property RawMin() As Single Implements ITag.RawMin
        Get
            Return mRawMin
        End Get
    End Property

    ''' <summary>
    ''' Set once in the constructor. It is true only when both ranges are non-empty and they differ,
    ''' so an identity mapping such as raw 0..100 to result 0..100 skips the scaling arithmetic.
    ''' </summary>
    Private mUseScaling As Boolean

    ' I/O
    Private WithEvents mReadRequest As RWRequest
    ''' <summary>
    ''' Replaced by a new request on every WriteRaw and cleared after its Complete, so
    ''' IsWritePending only checks whether this field is set.
    ''' </summary>
    Private WithEvents mWriteRequest As RWRequest

    ' Current values
    Private mRawValue As String
    ''' <summary>
    ''' Shown until the first read finishes. A failed read replaces it with "-err-" (no device, or
    ''' the address check fails) or with "ERR" (the request finished unsuccessfully).
    ''' </summary>
    Private mValue As String = "???"
    Private mHasReadError As Boolean
    Private mHasWriteError As Boolean


#End Region

#Region "Constructor"

    Friend Sub New( _
        ByVal devices As DeviceDictionary, _
        ByVal newName As String, _
        ByVal newDeviceName As String, _
        ByVal newAddress As String, _
        ByVal newRawDataType As IOS4DataTypeIDEnum, _
        Optional ByVal newResultDecimals As Integer = -1, _
        Optional ByVal newAttribute As String = Nothing, _
        Optional ByVal newResultMin As Single = 0, _
        Optional ByVal newResultMax As Single = 0, _
        Optional ByVal newRawMin As Single = 0, _
        Optional ByVal newRawMax As Single = 0 _
    )

        ' Save raw values
        mName = newName
        mDeviceName = newDeviceName
        ' ItemOrNothing yields Nothing for an unknown device name, so a bad name is not caught
        ' here and only shows up on the first read or write.
        mDevice = devices.ItemOrNothing(mDeviceName)
        mAddress = newAddress
        mRawDataType = newRawDataType
        mResultDecimals = newResultDecimals
        mAttribute = newAttribute
        mResultMin = newResultMin
        mResultMax = newResultMax
        mRawMin = newRawMin
        mRawMax = newRawMax

        ' Derived values
        mUseScaling = ((Me.ResultMin <> Me.ResultMax) AndAlso (Me.RawMin <> Me.RawMax) AndAlso (Me.ResultMin <> Me.RawMin OrElse Me.ResultMax <> Me.RawMax))

    End Sub

    Public Overrides Function ToString() As String
        ' Not completly inclusive, but suffice for debugging
        Return mName
    End Function
#End Region

#Region "ITag Implementation"

    Public ReadOnly Property Value() As String Implements ITag.Value
        Get
            Return mValue
        End Get
    End Property

    Public ReadOnly Property RawValue() As String Implements ITag.RawValue
        Get
            Return mRawValue
        End Get
    End Property

    Public ReadOnly Property HasReadError() As Boolean Implements ITag.HasReadError
        Get
            Return mHasReadError
        End Get
    End Property

    Public ReadOnly Property HasWriteError() As Boolean Implements ITag.HasWriteError
        Get
            Return mHasWriteError
        End Get
    End Property

#End Region

#Region "ITag Read Methods"

    ' They have subscribed to ReadComplete and now want to request an update of the current value
    Public Sub Read(Optional ByVal priority As RWRequest.RWRequestPriorityEnum = RWRequest.RWRequestPriorityEnum.Unscheduled) Implements ITag.Read

        ' If you're not already waiting on the read, do it again
        If IsReadPending Then
            ' A second Read while one is in flight is dropped, and the pending read raises
            ' ReadComplete for both callers. This also keeps ResetState below from throwing,
            ' because it refuses to reset an in-progress request.
            Return
        End If
        ' Set up and start the read
        If mDevice Is Nothing Then
            ' Handle failure condition
            MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0043", "Can't process read request; device is Nothing", "Tag=" & Name)

            ' This failure is reported synchronously inside Read, so handlers must already be
            ' attached to ReadComplete before Read is called.
            mRawValue = Nothing
            mValue = "-err-"
            mHasReadError = True

            Try
                ' Handler exceptions are caught and logged as warnings so they do not propagate
                ' out of Read.
                RaiseEvent ReadComplete(Me, New EventArgs)
            Catch ex As Exception
                MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0076", ex.Message, "Tag=" & Name)
            End Try

        ElseIf StringRoutines.IsStringNZ(mAddress) Then
            ' Handle failure condition
            mRawValue = Nothing
            ' An address for which IsStringNZ is true takes the same synchronous failure path, but
            ' no error message is raised for it.
            mValue = "-err-"

            mHasReadError = True
            Try
                RaiseEvent ReadComplete(Me, New EventArgs)
            Catch ex As Exception
                MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0078", ex.Message, "Tag=" & Name)
            End Try
        Else
            If mReadRequest Is Nothing Then
                ' Created once per tag and then reused. RWRequest.Priority is ReadOnly, so the
                ' priority from the first Read is kept and later priority arguments are ignored.
                mReadRequest = New RWRequest(Me.Name, mDevice, Me.Address, New DataObject(Me.RawDataType, False, 1), priority, RWRequest.RWRequestTypeEnum.Read)
            End If
            mHasReadError = False
            ' Returns a finished request to Setup and clears its data; a freshly created request
            ' is already in Setup and only has its data cleared.
            mReadRequest.ResetState()

            ' The result arrives later in mReadRequest_Complete, once the request reaches a Done
            ' state.
            mDevice.RequestQueue.AddRequestToQueue(mReadRequest)
        End If
    End Sub

    Public ReadOnly Property IsReadPending() As Boolean Implements ITag.IsReadPending
        Get
            Return mReadRequest IsNot Nothing AndAlso mReadRequest.StateIsInProgress
        End Get
    End Property

    Public Event ReadComplete(ByVal sender As Object, ByVal e As EventArgs) Implements ITag.ReadComplete

    Private Sub mReadRequest_Complete(ByVal sender As Object, ByVal e As EventArgs) Handles mReadRequest.Complete
        ' Only Done_Success produces a value. Every other finishing state (I/O failure, timeout,
        ' unknown driver, bad setup, cancellation) is treated as an error.
        Select Case mReadRequest.State
            Case RWRequest.RWRequestStateEnum.Done_Success
                ' Store new raw value
                mRawValue = mReadRequest.DataString

                ' Compute value from raw value
                If mUseScaling AndAlso IsNumeric(mRawValue) Then
                    ' Re-scale the value from 'raw' range to 'results' range
                    Dim v As Double = CDbl(mRawValue)
                    ' Linear map from the raw range to the result range. Example: with raw
                    ' 0..32767 and result 0..100, a reading of 16383.5 gives 16383.5/32767*100+0 =
                    ' 50. Unlike Write, readings outside the raw range are not clamped.
                    mValue = CStr(((v - mRawMin) / (mRawMax - mRawMin) * (mResultMax - mResultMin)) + mResultMin)
                Else
                    mValue = mRawValue
                End If

                ' enforce decimals on REAL types
                If Me.mUseScaling OrElse Me.RawDataType() = IOS4DataTypeIDEnum.REAL Then
                    ' Formatting applies only when scaling ran or the raw type is REAL. A negative
                    ' ResultDecimals (the constructor default is -1) or a count above 6 leaves the
                    ' text unchanged. Example: 3.14159 with 2 decimals becomes "3.14".
                    If Me.ResultDecimals() >= 0 AndAlso IsNumeric(Me.mValue) Then
                        Select Case Me.ResultDecimals()
                            Case 0
                                Me.mValue = CDbl(Me.mValue).ToString("0")
                            Case 1
                                Me.mValue = CDbl(Me.mValue).ToString("0.0")
                            Case 2
                                Me.mValue = CDbl(Me.mValue).ToString("0.00")
                            Case 3
                                Me.mValue = CDbl(Me.mValue).ToString("0.000")
                            Case 4
                                Me.mValue = CDbl(Me.mValue).ToString("0.0000")
                            Case 5
                                Me.mValue = CDbl(Me.mValue).ToString("0.00000")
                            Case 6
                                Me.mValue = CDbl(Me.mValue).ToString("0.000000")
                        End Select
                    End If
                End If

            Case Else
                ' Store new (flagged) bad value
                mRawValue = Nothing
                mValue = "ERR"
                ' This flag is cleared again only when Read queues the next request.
                mHasReadError = True
        End Select

        ' Fire ReadComplete event
        ' Use try/catch block because we know nothing about the code in the event receivers
        Try
            ' Raised for success and failure alike, so handlers must check HasReadError to tell
            ' the two apart.
            RaiseEvent ReadComplete(Me, New EventArgs)
        Catch ex As Exception
            MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0073", ex.Message, "Tag=" & Name)
        End Try
    End Sub

#End Region

#Region "ITag Write Methods"

    Public Sub Write(ByVal value As String, Optional ByVal priority As RWRequest.RWRequestPriorityEnum = RWRequest.RWRequestPriorityEnum.TimeSensitive) Implements ITag.Write
        ' Non-numeric values, and all values for tags without scaling, pass through unchanged.
        Dim result As String = value

        If mUseScaling AndAlso IsNumeric(value) Then
            ' Re-scale the value from 'results' range to 'raw' range
            Dim v As Double = CDbl(value)

            ' Inverse of the read mapping. Example: with result 0..100 and raw 0..32767, writing
            ' 25 gives 25/100*32767 = 8191.75.
            Dim raw As Double = ((v - mResultMin) / (mResultMax - mResultMin) * (mRawMax - mRawMin)) + mRawMin

            ' Limit in range (RawMin may be the larger end)
            raw = Math.Min(Math.Max(raw, Math.Min(mRawMin, mRawMax)), Math.Max(mRawMin, mRawMax))

            ' Clamping example: on the same ranges, writing 150 computes 49150.5 and sends 32767.
            ' With RawMin 100 and RawMax 0, the bounds used are still 0 and 100.
            result = CStr(raw)
        End If

        ' Pass through to raw write method
        WriteRaw(result, priority)
    End Sub

    ''' <summary>
    ''' Queues a write of the raw value on the tag's device, as Read does for a read. Without a
    ''' device or address, WriteComplete is raised at once with HasWriteError set.
    ''' </summary>
    Public Sub WriteRaw(ByVal value As String, Optional ByVal priority As RWRequest.RWRequestPriorityEnum = RWRequest.RWRequestPriorityEnum.TimeSensitive) Implements ITag.WriteRaw
        If mDevice Is Nothing OrElse StringRoutines.IsStringNZ(mAddress) Then
            MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0042", "Can't process write request; device or address is missing", "Tag=" & Name)
            mHasWriteError = True
            Try
                RaiseEvent WriteComplete(Me, New EventArgs)
            Catch ex As Exception
                MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0075", ex.Message, "Tag=" & Name)
            End Try
            Return
        End If
        ' Each write builds its own one-element DataObject holding the value; unlike the read
        ' path, nothing is reused between writes.
        Dim data As New DataObject(Me.RawDataType, False, 1)
        data(0) = value
        ' Reassigning a WithEvents field detaches its handler from the earlier request, so only
        ' the newest write's Complete reaches mWriteRequest_Complete.
        mWriteRequest = New RWRequest(Me.Name, mDevice, Me.Address, data, priority, RWRequest.RWRequestTypeEnum.Write)
        mDevice.RequestQueue.AddRequestToQueue(mWriteRequest)
    End Sub

    Public ReadOnly Property IsWritePending() As Boolean Implements ITag.IsWritePending
        Get
            ' Stays true from queuing until mWriteRequest_Complete clears the field, which happens
            ' after WriteComplete is raised, so handlers still see the write as pending.
            Return mWriteRequest IsNot Nothing
        End Get
    End Property

    Public Event WriteComplete(ByVal sender As Object, ByVal e As EventArgs) Implements ITag.WriteComplete

    Private Sub mWriteRequest_Complete(ByVal sender As Object, ByVal e As EventArgs) Handles mWriteRequest.Complete

        ' Any finishing state other than Done_Success marks the write as failed.
        If mWriteRequest.State <> RWRequest.RWRequestStateEnum.Done_Success Then
            ' The write request failed to get completely to the PLC
            mHasWriteError = True
        End If

        ' Fire WriteComplete event to anybody interested
        Try
            RaiseEvent WriteComplete(Me, New EventArgs)
        Catch ex As Exception
            MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0075", ex.Message, "Tag=" & Name)
        End Try


        ' We're done with this one
        mWriteRequest = Nothing
    End Sub

#End Region

End Class
