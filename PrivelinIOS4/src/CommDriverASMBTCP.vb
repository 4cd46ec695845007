' Runs MODBUS reads and writes over TCP through the AxASMBTCP control hosted on a CommFormASMBTCP.
' StartRWRequest checks the driver name and request type, turns the connection string into the
' control's "IP,port,node" address and timeouts, and lets SetOCXProperties_MODBUS pick the MODBUS
' function, range and write data. It then stores the request in mRWRequest and calls Refresh to
' start the transaction. The control's Complete event finishes that same request, records the
' result and the device comm status, and clears mRWRequest, the one piece of state linking start,
' cancel and completion. A do-nothing UNKNOWN driver and two port-name parsers sit alongside it.
Option Explicit On
Imports Privelin.IOS4.RWRequest.RWRequestStateEnum
Imports Privelin.IOS4.RWRequest.RWRequestTypeEnum
Imports Privelin.IOS4.ASErrors
Imports Breeze.General
Imports Privelin.IOS4.Const_IOS4

Partial Friend Class CommDriverASMBTCP : Implements IDisposable, ICommDriver

    ''' <summary>
    ''' Matched case-insensitively by StartRWRequest, so "asmbtcp" passes there, but compared with
    ''' &lt;&gt; in PortNameParserASMBTCP.
    ''' </summary>
    Friend Const cDriverName As String = "ASMBTCP"

    Private Const cDefaultPort As Short = 502       ' MODBUS/TCP
    ''' <summary>
    ''' Fallback timeouts used when the connection string gives none or a value of zero or less;
    ''' both fit in Short, which matters because StartRWRequest narrows the timeouts with CShort.
    ''' </summary>
    Private Const cDefaultTimeout_Connect As Short = 25000
    Private Const cDefaultTimeout_Transaction As Short = 10000

    ''' <summary>
    ''' The one request in flight, Nothing when idle. StartRWRequest sets it just before Refresh,
    ''' and Complete, CancelRWRequest and the start error path clear it, so IsProcessingRequest is
    ''' True exactly while a transaction is outstanding.
    ''' </summary>
    Private mRWRequest As RWRequest
    ''' <summary>
    ''' CancelRWRequest logs its cancellation message only when this is set.
    ''' </summary>
    Private mMain As Main

    Private mDeviceForm As CommFormASMBTCP
    ''' <summary>
    ''' WithEvents routes the Complete event of whatever control is assigned here to
    ''' mDevice_Complete.
    ''' </summary>
    Private WithEvents mDevice As AxASMBTCPLib.AxASMBTCP

    ''' <summary>
    ''' The control belongs to the form, so the form is created first; assigning the WithEvents
    ''' field hooks up Complete.
    ''' </summary>
    Public Sub New()
        mDeviceForm = New CommFormASMBTCP
        mDevice = mDeviceForm.TheDeviceDriver
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Cancelling first clears mRWRequest, so a Complete event that still arrives is logged as
        ' dropped instead of changing the request's state.
        CancelRWRequest()

        ' The control reference is dropped before the form that owns it is disposed; clearing the
        ' WithEvents field also unhooks Complete.
        mDevice = Nothing

        If Not (mDeviceForm Is Nothing) Then
            mDeviceForm.Dispose()
            mDeviceForm = Nothing
        End If

        System.GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Only forgets the request: the control is not told to stop and the request's state is left as
    ''' is, so a later Complete event is discarded by mDevice_Complete.
    ''' </summary>
    Public Sub CancelRWRequest() Implements ICommDriver.CancelRWRequest

        If Not (mRWRequest Is Nothing) And Not (mMain Is Nothing) Then
            RaiseMessage(MessageCategoryEnum.IOS4Info, "IOS4-0333", "Cancelled request (Requestor=" & mRWRequest.Requestor & "; Connection=""" & mRWRequest.Connection.ToString() & """; Address=""" & mRWRequest.DataAddress & """)")
        End If
        mRWRequest = Nothing

    End Sub

    Public ReadOnly Property IsDeviceBusy() As Boolean Implements ICommDriver.IsDeviceBusy
        Get
            ' After Dispose mDevice is Nothing and the property returns the Boolean default,
            ' False.
            If Not (mDevice Is Nothing) Then
                IsDeviceBusy = mDevice.Busy
            End If
        End Get
    End Property

    Public ReadOnly Property IsProcessingRequest() As Boolean Implements ICommDriver.IsProcessingRequest
        Get
            IsProcessingRequest = (Not (mRWRequest Is Nothing))
        End Get
    End Property

    ''' <summary>
    ''' Every validation failure ends the request with Done_BadSetup before mRWRequest is set, so
    ''' the caller sees the result at once; only a request that reaches Refresh waits for Complete.
    ''' </summary>
    Public Sub StartRWRequest(ByVal request As RWRequest) Implements ICommDriver.StartRWRequest
        On Error GoTo ErrorHandler

        Dim strIP_Port_Node As String = ""
        Dim strFunction As String = ""
        Dim lngConnectTimeout As Long
        Dim lngTransactionTimeout As Long

        ' ---------------------------------------------------------------------------------
        ' Assertions
        ' ---------------------------------------------------------------------------------

        Debug.Assert(request.State = Initiated)

        ' ---------------------------------------------------------------------------------
        ' Driver name needs to match
        ' ---------------------------------------------------------------------------------

        If (StrComp(CommDriverASMBTCP.cDriverName, request.DriverName, CompareMethod.Text)) Then
            ' StrComp returns 0 only on a match, so any nonzero result, a different name even
            ' ignoring case, lands here.
            RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0264", "Comm driver name '" & request.DriverName & "' in request doesn't match the name of the comm driver that was called ('ASMBTCP') " & "(Requestor=" & request.Requestor & ")")
            request.SetState(Done_BadSetup)
            Exit Sub
        End If

        ' ---------------------------------------------------------------------------------
        ' ASMBTCP doesn't support this
        ' ---------------------------------------------------------------------------------

        Select Case request.RequestType
            ' Only Read and Write pass; any other type ends as Done_BadSetup before the connection
            ' string is parsed.
            Case RWRequest.RWRequestTypeEnum.Read        ' implemented; do nothing
            Case RWRequest.RWRequestTypeEnum.Write        ' " "
            Case Else
                RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0265", "Request type " & request.RequestType & " is invalid " & "(Requestor=" & request.Requestor & ")")
                request.SetState(Done_BadSetup)
                Exit Sub
        End Select

        ' ---------------------------------------------------------------------------------
        ' Decode connection string
        ' ---------------------------------------------------------------------------------

        If Not ParseConnectionString(request.Requestor, request.PLCType, request.Connection.ToString(), strIP_Port_Node, strFunction, lngConnectTimeout, lngTransactionTimeout) Then
            ' Error message already raised
            request.SetState(Done_BadSetup)
            Exit Sub
        End If

        ' ---------------------------------------------------------------------------------
        ' Set static properties of OCX
        ' ---------------------------------------------------------------------------------

        mDevice.AddressType = ASMBTCPLib.enumAsmbtcpAddressType.AHYWIRE_USE_SELECTORS
        ' Receives the string built by ParseConnectionString, e.g. "PLC1,,3" when no port was
        ' given.
        mDevice.NodeAddress = strIP_Port_Node
        ' CShort raises an overflow for a timeout above 32767, which ErrorHandler turns into a
        ' warning and Done_BadSetup.
        mDevice.TimeoutConnect = CShort(lngConnectTimeout)

        mDevice.TimeoutTrans = CShort(lngTransactionTimeout)


        ' ---------------------------------------------------------------------------------
        ' Set OCX properties specific to the read or write request
        ' ---------------------------------------------------------------------------------

        Dim bOK As Boolean = False
        ' Any PLC type other than "MODBUS" ends as Done_BadSetup here, so Complete only ever
        ' handles MODBUS requests.
        Select Case request.PLCType

            Case "MODBUS"
                bOK = SetOCXProperties_MODBUS(request, strFunction)

            Case Else
                RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0272", "PLC type '" & request.PLCType & "' is not supported by comm driver 'ASMBTCP'" & " (Requestor=" & request.Requestor & ")")
                request.SetState(Done_BadSetup)
                bOK = False
        End Select

        ' SetOCXProperties_MODBUS has already set Done_BadSetup on every failure it returns, so
        ' this only stops.
        If Not (bOK) Then
            Exit Sub
        End If


        ' ---------------------------------------------------------------------------------
        ' Initiate transaction
        ' ---------------------------------------------------------------------------------

        If request.RequestType = Read Then
            ' Emptied before the transaction because Complete copies read results into it.
            request.Data.Clear()
        End If
        ' State and mRWRequest are set before Refresh so that Complete, whenever it fires, finds
        ' the request in WaitingForResponse; in any other state it would drop the event.
        request.SetState(WaitingForResponse)
        mRWRequest = request

        ' The outcome is handled in mDevice_Complete, not here.
        mDevice.Refresh()     ' initiates a transaction

ExitHandler:
        Exit Sub

ErrorHandler:
        ' Reached for errors raised while setting control properties, copying write data or
        ' calling Refresh, e.g. the CShort overflow above.
        RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0273", "Error " & Err.Number & ", " & Err.Description & " (Requestor=" & request.Requestor & ")")
        ' Clearing the request makes IsProcessingRequest False and makes a late Complete event be
        ' dropped. Ending the request lets the queue go on with the next.
        mRWRequest = Nothing
        ' A request already ended by a check keeps its state; one left in WaitingForResponse by a
        ' failing Refresh becomes Done_BadSetup.
        If Not request.StateIsDone Then request.SetState(Done_BadSetup)
        Resume ExitHandler

    End Sub
    ''' <summary>
    ''' Returns True only when IP and a valid FUNCTION are present; results go out through the ByRef
    ''' arguments, and every failure raises its own warning so the caller only sets the state.
    ''' Example: "IP=plc1; Function=HoldingRegister; Node=3" gives "PLC1,,3", "HOLDINGREGISTER" and
    ''' the default timeouts 25000 and 10000.
    ''' </summary>
    Private Function ParseConnectionString(ByVal strRequestor As String, ByVal strPLCType As String, ByVal strConnection As String, ByRef strIP_Port_Node As String, ByRef strFunction As String, ByRef lngConnectTimeout As Long, ByRef lngTransactionTimeout As Long) As Boolean

        Dim strSubStr() As String
        Dim i As Integer
        Dim str As String
        Dim intEqual As Integer
        Dim strParamName As String
        Dim strParamValue As String
        Dim strIP As String = ""
        Dim bIP As Boolean
        Dim bFN As Boolean
        Dim lngPort As Long
        Dim lngNode As Long

        On Error GoTo ErrorHandler

        '   ------------------------------------------------------
        '   Default values
        '   ------------------------------------------------------
        lngNode = 1

        '   ------------------------------------------------------
        '   Split into substrings
        '   ------------------------------------------------------

        strSubStr = Split(strConnection, ";")

        '   ------------------------------------------------------
        '   Evaluate each substring
        '   ------------------------------------------------------

        For i = LBound(strSubStr) To UBound(strSubStr)
            ' Substrings are handled independently, so a repeated key keeps its last value, and an
            ' empty piece such as the one after a trailing ";" raises both the parse warning and
            ' the unknown-item warning.
            str = strSubStr(i)
            strParamName = ""
            strParamValue = ""

            '       Find '=' and convert to parameter name and value

            intEqual = InStr(str, "=")

            ' InStr is 1-based and returns 0 when "=" is absent; for "Node = 3" it returns 6,
            ' giving name "NODE" and value "3" after trimming and uppercasing.
            If intEqual Then
                strParamName = UCase$(Trim(Left(str, intEqual - 1)))
                strParamValue = UCase$(Trim(Mid$(str, intEqual + 1)))
            Else
                ' Parsing goes on after this warning; the empty name then also falls to Case Else.
                RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0266", "Can't parse substring """ & str & """ in connection string """ & strConnection & """ " & "(Requestor=" & strRequestor & ")")
            End If

            Select Case strParamName

                Case "IP"
                    strIP = strParamValue
                    bIP = True

                Case "PORT"
                    ' The string is converted implicitly to Long; a non-numeric value raises an
                    ' error that ErrorHandler reports as IOS4-0270 with a False result. NODE and
                    ' the timeouts behave the same.
                    lngPort = strParamValue

                Case "FUNCTION"
                    strFunction = strParamValue
                    bFN = True

                Case "NODE"
                    ' Without NODE the unit number keeps its default of 1.
                    lngNode = strParamValue

                ' Both spellings set the same value.
                Case "CONNECTTIMEOUT", "CONNECTIONTIMEOUT"
                    lngConnectTimeout = strParamValue

                Case "TRANSACTIONTIMEOUT"
                    lngTransactionTimeout = strParamValue

                Case Else
                    RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0267", "Connection string item """ & strParamName & """ does not apply to comm driver 'ASMBTCP' " & "(Requestor=" & strRequestor & ")")

            End Select
        Next i

        '   ------------------------------------------------------
        '   Mandatory parameters
        '   ------------------------------------------------------

        If Not bIP Then
            ' Exit Function here and in the checks below returns False, the function's default
            ' value.
            RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0271", "IP= missing in connection string """ & strConnection & """. " & "(Requestor=" & strRequestor & ")")
            Exit Function
        End If

        If Not bFN Then
            RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0268", "FUNCTION= missing in connection string """ & strConnection & """ " & " (Requestor=" & strRequestor & ")")
            Exit Function
        End If

        ' Values were uppercased, so "holdingregister" in the string passes as "HOLDINGREGISTER".
        If strFunction <> "HOLDINGREGISTER" And strFunction <> "INPUTREGISTER" And strFunction <> "OUTPUTCOIL" And strFunction <> "INPUTCOIL" Then
            RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0269", "FUNCTION=" & strFunction & " is not valid " & " (Requestor=" & strRequestor & "; Connection=""" & strConnection & """)")
            Exit Function
        End If

        '   ------------------------------------------------------
        '   Delimit for OCX
        '   ------------------------------------------------------

        If lngPort Then
            ' A nonzero port fills the middle field; with none, or PORT=0, it is left empty:
            ' "PLC1,502,3" versus "PLC1,,3".
            strIP_Port_Node = strIP & "," & lngPort & "," & lngNode
        Else
            strIP_Port_Node = strIP & ",," & lngNode
        End If

        '   ------------------------------------------------------
        '   Assign defaults (must follow read of parameters)
        '   ------------------------------------------------------

        If lngConnectTimeout <= 0 Then
            ' Applied after the loop so that an explicit zero or negative value falls back too,
            ' not only an absent one.
            lngConnectTimeout = CommDriverASMBTCP.cDefaultTimeout_Connect
        End If

        If lngTransactionTimeout <= 0 Then
            lngTransactionTimeout = CommDriverASMBTCP.cDefaultTimeout_Transaction
        End If

        ParseConnectionString = True

ExitHandler:
        Exit Function

ErrorHandler:
        RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0270", "Error " & Err.Number & ", " & Err.Description & " (Requestor=" & strRequestor & "; connection string = """ & strConnection & """)")
        ParseConnectionString = False
        Resume ExitHandler

    End Function
    ''' <summary>
    ''' Returns True with the control configured, or False after setting Done_BadSetup on the
    ''' request itself. Checks run in the order data type, function, range, write rules, so a
    ''' refused write has already changed Function and MemStart on the control; StartRWRequest then
    ''' skips Refresh.
    ''' </summary>
    Private Function SetOCXProperties_MODBUS(ByVal objRequest As RWRequest, ByRef strFunction As String) As Boolean

        '   ------------------------------------------------------
        '   Which data?
        '   ------------------------------------------------------

        Select Case objRequest.Data.DataTypeID
            Case IOS4DataTypeIDEnum.INT16
                ' INT16 arrays larger than cASMBTCP_Int16_MaxQty are refused before any control
                ' property is set.
                If objRequest.Data.ArraySize > cASMBTCP_Int16_MaxQty Then
                    RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0079", "Maximum " & cASMBTCP_Int16_MaxQty & " words can be read in one transaction; " & objRequest.Data.ArraySize & " is too large " & "(Requestor=" & objRequest.Requestor & "; Address=""" & objRequest.DataAddress & """)")
                    objRequest.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                    Exit Function
                End If

            ' BIT passes with no size check.
            Case IOS4DataTypeIDEnum.BIT
                '   nothing else to check here

            Case Else
                RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0080", "Data type '" & NameMapping.GetDataTypeNameForDataTypeID(objRequest.Data.DataTypeID) & "' is not supported by comm driver 'ASMBTCP' " & "(Requestor=" & objRequest.Requestor & ")")
                objRequest.SetState(Done_BadSetup)
                Exit Function

        End Select

        '   ------------------------------------------------------
        '   Which function?
        '   ------------------------------------------------------

        If objRequest.RequestType = Read Then

            ' HOLDINGREGISTER, the only value left after ParseConnectionString's check, takes Case
            ' Else.
            Select Case strFunction
                Case "INPUTREGISTER"
                    mDevice.Function = ASMBTCPLib.enumAsmbtcpFunction.imbtcp_function_read_input_regs
                Case "INPUTCOIL"
                    mDevice.Function = ASMBTCPLib.enumAsmbtcpFunction.imbtcp_function_read_in_status
                Case "OUTPUTCOIL"
                    mDevice.Function = ASMBTCPLib.enumAsmbtcpFunction.imbtcp_function_read_coilstatus
                Case Else
                    '   holding register
                    mDevice.Function = ASMBTCPLib.enumAsmbtcpFunction.imbtcp_function_read_holdingregs
            End Select
        Else
            ' Any array write uses write-multiple-holding-registers whatever FUNCTION says; BIT
            ' arrays and input functions are refused further down.
            If objRequest.Data.IsArray Then
                mDevice.Function = ASMBTCPLib.enumAsmbtcpFunction.imbtcp_function_write_multholdingregs
            Else
                Select Case strFunction
                    Case "OUTPUTCOIL"
                        ' A single write goes to one coil only for OUTPUTCOIL; every other
                        ' function lands on one holding register here, and the input functions are
                        ' refused later.
                        mDevice.Function = ASMBTCPLib.enumAsmbtcpFunction.imbtcp_function_set_one_coil
                    Case Else
                        '   holding register 
                        mDevice.Function = ASMBTCPLib.enumAsmbtcpFunction.imbtcp_function_write_holdingreg
                End Select
            End If
        End If

        '   ------------------------------------------------------
        '   Tell ocx now much data
        '   ------------------------------------------------------
        mDevice.MemStart = objRequest.DataAddress

        If Not (objRequest.Data.IsArray) Then
            ' A scalar counts as one item; an array counts ArraySize items, e.g. 10 for a
            ' 10-element INT16 array.
            mDevice.MemQty = 1
        Else
            mDevice.MemQty = objRequest.Data.ArraySize
        End If

        '   ------------------------------------------------------
        '   For writes, copy data to the OCX
        '   ------------------------------------------------------
        If objRequest.RequestType = Write Then
            ' Contains compares case-sensitively, so only the exact text "Bit" in the address
            ' triggers this refusal.
            If objRequest.DataAddress.Contains("Bit") Then
                RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0085", "Can not write single bits to word address(" & objRequest.DataAddress & ").")
                objRequest.SetState(Done_BadSetup)
                Return False
            End If
            ' Input coils and input registers are read-only in MODBUS, so writes to them are
            ' refused.
            If (strFunction = "INPUTCOIL" Or strFunction = "INPUTREGISTER") Then
                RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0096", "Can not write to input registers(" & objRequest.DataAddress & ").")
                objRequest.SetState(Done_BadSetup)
                Return False
            End If
            If Not (objRequest.Data.IsArray) Then
                Select Case objRequest.Data.DataTypeID
                    Case IOS4DataTypeIDEnum.INT16
                        ' A scalar writes element 0 into the control's word or bit buffer; CShort
                        ' raises for values outside the Short range, and that error reaches
                        ' StartRWRequest's ErrorHandler.
                        mDevice.SetDataWordM(0, CShort(objRequest.Data(0)))
                    Case IOS4DataTypeIDEnum.BIT
                        mDevice.SetDataBitM(0, CBool(objRequest.Data(0)))

                End Select
            Else
                Dim i As Long
                ' Array data is copied only for INT16, one word per index from 0 to ArraySize - 1;
                ' BIT arrays would go as holding registers, so they are refused.
                Select Case objRequest.Data.DataTypeID
                    Case IOS4DataTypeIDEnum.INT16
                        ' Each element goes to the same index in the control's word buffer, 0
                        ' through ArraySize - 1.
                        For i = 0 To objRequest.Data.ArraySize - 1
                            mDevice.SetDataWordM(i, CShort(objRequest.Data(i)))
                        Next i
                    Case IOS4DataTypeIDEnum.BIT
                        RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0085", "Can not write single bits to word address(" & objRequest.DataAddress & ").")
                        objRequest.SetState(Done_BadSetup)
                        Return False

                End Select

            End If
        End If

        SetOCXProperties_MODBUS = True

    End Function
    ''' <summary>
    ''' Runs for a transaction started by Refresh; the Finally block clears mRWRequest on every
    ''' path, early exits included, so the driver is idle again after success, failure or a dropped
    ''' event.
    ''' </summary>
    Private Sub mDevice_Complete(ByVal sender As Object, ByVal e As AxASMBTCPLib._DASMBTCPEvents_CompleteEvent) Handles mDevice.Complete

        Try

            Dim nResult As Short = e.nResult

            '   ------------------------------------------------------
            '   Process event
            '   ------------------------------------------------------

            If mRWRequest Is Nothing Then
                ' Happens when the request was cancelled, or cleared by StartRWRequest's error
                ' handler, before the control reported back.
                RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0022", "Complete() event dropped; RWRequest is Nothing", New String() {"CommDriver=ASMBTCP"})
                Exit Sub
            End If

            ' A request not in WaitingForResponse keeps its state; it is only forgotten.
            If mRWRequest.State <> WaitingForResponse Then
                RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0023", "Complete() event dropped; request is in an unexpected state", New String() {"State=" & mRWRequest.State.ToString(), "CommDriver=ASMBTCP"})
                mRWRequest = Nothing
                Exit Sub
            End If

            '   ------------------------------------------------------
            '   Did we get an error?
            '   ------------------------------------------------------

            If nResult Then
                ' A nonzero nResult is an error code; its text comes from
                ' CvtResultCodeToString_ASABTCP for the request's PLC type.
                RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0024", ASErrors.CvtResultCodeToString_ASABTCP(nResult, mRWRequest.PLCType), New String() {"Requestor=" & mRWRequest.Requestor, "Connection=" & mRWRequest.Connection.ToString(), "Address=" & mRWRequest.DataAddress})
                mRWRequest.SetState(Done_IOFailed)

                '   If there was a communication problem, save the device DeviceCommStatus (if any)
                If Not (mRWRequest.Device Is Nothing) Then
                    ' Only codes this check classes as connection failures mark the device; other
                    ' I/O errors leave its comm status alone.
                    If ASErrors.DoesResultCodeIndicateConnectionFailure_ASABTCP(nResult, mRWRequest.PLCType) Then
                        mRWRequest.Device.SetCommStatus(Device.DeviceCommStatus.ConnectionFailure)
                    End If
                End If

            Else
                '   ------------------------------------------------------
                '   Read was successful, now copy data to the request's
                '   DataItem
                '   ------------------------------------------------------

                If mRWRequest.RequestType = Read Then

                    ' Only reads copy data; a successful write goes straight to Done_Success.
                    Select Case mRWRequest.PLCType

                        Case "MODBUS"
                            ' Runs before the state change below, so anything it places in the
                            ' request is there when the request becomes Done_Success.
                            CopyReadDataToRequestObject_Modbus()

                        Case Else
                            ' do nothing

                    End Select

                End If       ' request was a read

                ' Success sets the device comm status to OK, the counterpart of the
                ' ConnectionFailure set on the error path.
                mRWRequest.SetState(Done_Success)
                If Not (mRWRequest.Device Is Nothing) Then
                    mRWRequest.Device.SetCommStatus(Device.DeviceCommStatus.OK)
                End If
            End If

        Catch ex As Exception

            If mRWRequest Is Nothing Then
                RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0025", ex.Message)
            Else
                RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0026", ex.Message, New String() {"Requestor=" & mRWRequest.Requestor, "Connection=" & mRWRequest.Connection.ToString(), "Address=" & mRWRequest.DataAddress})
                ' An exception ends a still-held request as Done_IOFailed; Finally then clears it.
                mRWRequest.SetState(Done_IOFailed)
            End If

        Finally

            ' Runs on every path, including Exit Sub, so the next StartRWRequest finds the driver
            ' idle.
            mRWRequest = Nothing

        End Try

    End Sub
    ''' <summary>
    ''' Returns "1" when bit number bitIndex of value is set: ReturnBit(3, 8) is "1" and ReturnBit(0, 8)
    ''' is "0".
    ''' </summary>
    Private Function ReturnBit(ByVal bitIndex As Integer, ByVal value As Short) As String
        If (value And (2 ^ bitIndex)) > 0 Then
            Return "1"
        Else
            Return "0"
        End If
    End Function

End Class
''' <summary>
''' Supplies the connection's IP as the port name for ASMBTCP requests.
''' </summary>
Friend Class PortNameParserASMBTCP : Implements IParsePortName

    Public Function GetPortName(ByVal requestor As String, ByVal driverName As String, ByVal connection As DeviceConnection) As String Implements IParsePortName.GetPortName

        ' A different driver name is a caller error: it fails the assertion in debug builds and
        ' returns the marker "???".
        If driverName <> CommDriverASMBTCP.cDriverName Then
            Debug.Assert(False, "")
            Return "???"
        Else
            Return connection.IP
        End If

    End Function

End Class
''' <summary>
''' Driver that takes no requests: each one ends at once as Done_UnknownDriver, and it never reports
''' itself busy or processing.
''' </summary>
Friend Class CommDriverUNKNOWN : Implements IDisposable, ICommDriver

    Friend Const cDriverName As String = "UNKNOWN"

    Public Sub Dispose() Implements IDisposable.Dispose
        System.GC.SuppressFinalize(Me)
    End Sub

    Public ReadOnly Property IsDeviceBusy() As Boolean Implements ICommDriver.IsDeviceBusy
        Get
            IsDeviceBusy = False
        End Get
    End Property

    Public ReadOnly Property IsProcessingRequest() As Boolean Implements ICommDriver.IsProcessingRequest
        Get
            IsProcessingRequest = False
        End Get
    End Property

    ''' <summary>
    ''' No request is ever held, so there is nothing to cancel.
    ''' </summary>
    Public Sub CancelRWRequest() Implements ICommDriver.CancelRWRequest
    End Sub

    Public Sub StartRWRequest(ByVal request As RWRequest) Implements ICommDriver.StartRWRequest
        request.SetState(RWRequest.RWRequestStateEnum.Done_UnknownDriver)
    End Sub

End Class
Friend Class PortNameParserUNKNOWN : Implements IParsePortName

    Public Function GetPortName(ByVal requestor As String, ByVal driverName As String, ByVal connection As DeviceConnection) As String Implements IParsePortName.GetPortName
        ' Returns the "???" marker for any input.
        Return "???"
    End Function

End Class
