' Runs read and write transactions through the ASGESRTP ActiveX control for requests of PLC type
' "GE", one request at a time. StartRWRequest validates a request and uses ParseConnectionString
' to get the node address and timeouts. It then has SetOCXProperties_GE map the address and data
' type onto the control's Function, MemStart, MemQty and write buffer, stores the request and
' calls Refresh. The control's Complete event, handled by mDevice_Complete, finishes the stored
' request: it copies read data, sets a Done state and the device's comm status, and clears
' mRWRequest on every path. Setup failures end the request in Done_BadSetup with a raised message
' instead of throwing, and IsProcessingRequest reports whether a request is pending.
Imports System.Runtime.InteropServices
Imports Breeze.General

Partial Friend Class CommDriverASGESRTP
    Implements System.IDisposable, ICommDriver

    ''' <summary>
    ''' Driver name that StartRWRequest requires in each request; the comparison ignores case, so
    ''' "asgesrtp" in a request is accepted too.
    ''' </summary>
    Friend Const cDriverName As String = "ASGESRTP"

    ''' <summary>
    ''' Used by ParseConnectionString when the connection string gives no connect timeout, or one of
    ''' zero or less; the value ends up in the control's TimeoutConnect.
    ''' </summary>
    Const clngDefaultTimeout_Connect As Short = 2500
    ''' <summary>
    ''' Fallback for TimeoutTrans, applied under the same rule: a missing, zero or negative value
    ''' becomes 1000.
    ''' </summary>
    Const clngDefaultTimeout_Transaction As Short = 1000

    ''' <summary>
    ''' The single request in flight. StartRWRequest sets it just before the transaction starts.
    ''' CancelRWRequest, the error path of StartRWRequest and the Finally block of mDevice_Complete
    ''' clear it. While it is set, IsProcessingRequest returns True.
    ''' </summary>
    Private mRWRequest As RWRequest
    ''' <summary>
    ''' Only read in CancelRWRequest, where it gates the cancellation warning.
    ''' </summary>
    Private mMain As Main

    ''' <summary>
    ''' The control that performs the transactions; WithEvents lets mDevice_Complete receive its
    ''' Complete event.
    ''' </summary>
    Private WithEvents mDevice As AxASGESRTPLib.AxAsgesrtp
    ''' <summary>
    ''' Form that holds the control instance; this driver creates it in the constructor and disposes
    ''' it in Dispose.
    ''' </summary>
    Private mDeviceForm As CommFormASGESRTP

    ''' <summary>
    ''' The control is taken from the new form rather than created on its own, so both references
    ''' point into the same form, which Dispose releases.
    ''' </summary>
    Public Sub New()
        mDeviceForm = New CommFormASGESRTP
        mDevice = mDeviceForm.TheDeviceDriver
    End Sub

    ''' <summary>
    ''' Cancels first, dropping any pending request, then releases the form that holds the control.
    ''' Setting the fields to Nothing makes a repeated Dispose skip the form disposal.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        'Ensure all unmanaged resources are released
        CancelRWRequest()
        mDevice = Nothing
        If mDeviceForm IsNot Nothing Then
            mDeviceForm.Dispose()
            mDeviceForm = Nothing
        End If
        System.GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Drops the pending request without touching the control, so a transaction already started may
    ''' still raise Complete. mDevice_Complete then finds mRWRequest Nothing and drops the event
    ''' with IOS4-0353. The warning is raised only when a request is pending and mMain is set.
    ''' </summary>
    Public Sub CancelRWRequest() Implements ICommDriver.CancelRWRequest
        If mRWRequest IsNot Nothing And mMain IsNot Nothing Then
            MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Warning, "IOS4-0334", "Cancelled request (Requestor=" & mRWRequest.Requestor & "; Connection=""" & mRWRequest.Connection.ToString & """; Address=""" & mRWRequest.DataAddress & """)")
        End If
        mRWRequest = Nothing
    End Sub

    Public ReadOnly Property IsDeviceBusy() As Boolean Implements ICommDriver.IsDeviceBusy
        Get
            ' Reports the control's Busy flag; with no control the getter falls through and
            ' returns False, the Boolean default.
            If mDevice IsNot Nothing Then Return mDevice.Busy
        End Get
    End Property

    Public ReadOnly Property IsProcessingRequest() As Boolean Implements ICommDriver.IsProcessingRequest
        Get
            Return (mRWRequest IsNot Nothing)
        End Get
    End Property

    ''' <summary>
    ''' Configures the control for one read or write and starts it; the result comes later through
    ''' mDevice_Complete. Checks run in order: driver name, request type, connection string, PLC
    ''' type, then address and data. The first failure raises its message, sets Done_BadSetup and
    ''' returns before mRWRequest is set.
    ''' </summary>
    Public Sub StartRWRequest(ByVal request As RWRequest) Implements ICommDriver.StartRWRequest
        ' Errors raised anywhere below, including by the control's property setters, jump to
        ' HandleUnexpectedError rather than reaching the caller.
        On Error GoTo HandleUnexpectedError
        Dim strNodeAddress As String = ""
        Dim intConnectTimeout As Integer, intTransactionTimeout As Integer
        Dim bDeviceConfigured As Boolean

        Const strThisProcedureName As String = "StartRWRequest"

        'Validate inputs

        Debug.Assert(request.State = RWRequest.RWRequestStateEnum.Initiated)

        ' StrComp with vbTextCompare returns 0 for names that differ only in case.
        If StrComp(CommDriverASGESRTP.cDriverName, request.DriverName, vbTextCompare) <> 0 Then
            MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0335", "Comm driver name '" & request.DriverName & "' in request doesn't match the name of the comm driver that was called ('ASGESRTP') (Requestor=" & request.Requestor & ")")
            request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
            Exit Sub
        End If

        ' Only Read and Write are accepted; any other request type ends here.
        If request.RequestType <> RWRequest.RWRequestTypeEnum.Read And request.RequestType <> RWRequest.RWRequestTypeEnum.Write Then
            MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0336", "Request type " & request.RequestType & " is invalid (Requestor=" & request.Requestor & ")")
            request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
            Exit Sub
        End If

        ' ParseConnectionString raises its own messages, so only the state is set here. Both
        ' timeout variables start at 0, which lets it substitute the defaults when the string
        ' omits them.
        If Not ParseConnectionString(request.Requestor, request.PLCType, request.Connection.ToString, strNodeAddress, intConnectTimeout, intTransactionTimeout) Then
            request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
            Exit Sub
        End If

        ' Node address and timeouts are applied to the control before the PLC-specific setup, and
        ' they stay set even if that setup then rejects the request.
        mDevice.NodeAddress = strNodeAddress
        mDevice.TimeoutConnect = intConnectTimeout
        mDevice.TimeoutTrans = intTransactionTimeout

        ' The Select compares case-sensitively, so only the exact string "GE" is supported.
        Select Case request.PLCType
            Case "GE"
                bDeviceConfigured = SetOCXProperties_GE(request)
            Case Else
                MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0337", "PLC type '" & request.PLCType & "' is not supported by comm driver 'ASGESRTP' (Requestor=" & request.Requestor & ")")
                request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                bDeviceConfigured = False
        End Select

        ' The failure paths of SetOCXProperties_GE and the Case Else above have already set
        ' Done_BadSetup.
        If Not bDeviceConfigured Then Exit Sub

        'Initiate transaction
        If request.RequestType = RWRequest.RWRequestTypeEnum.Read Then
            ' Reads start with cleared data; values are filled in when the transaction completes.
            request.Data.Clear()
        End If
        ' State and mRWRequest are set before Refresh because mDevice_Complete drops any event
        ' that finds mRWRequest Nothing or a state other than WaitingForResponse.
        request.SetState(RWRequest.RWRequestStateEnum.WaitingForResponse)
        mRWRequest = request
        ' Refresh starts the transaction configured above; its outcome arrives through the
        ' control's Complete event.
        mDevice.Refresh()
ExitProcedure:
        Exit Sub

HandleUnexpectedError:
        ' Reached for errors thrown anywhere in the procedure, including after mRWRequest was set.
        MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0338", "Error " & Err.Number & ", " & Err.Description & " (Requestor=" & request.Requestor & ")")
        ' The pending request is released, so IsProcessingRequest reports False, and ended, so the
        ' queue goes on with the next.
        mRWRequest = Nothing
        ' A request already in a Done state keeps it; only unfinished ones become Done_BadSetup.
        If Not request.StateIsDone Then request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
        Resume ExitProcedure
    End Sub

    ''' <summary>
    ''' Reads semicolon-separated NAME=VALUE items; names and values are trimmed and upper-cased. IP
    ''' gives the node address and is required; CONNECTTIMEOUT (or CONNECTIONTIMEOUT) and
    ''' TRANSACTIONTIMEOUT give the timeouts. For "IP=plc1; TransactionTimeout=0" the address is
    ''' "PLC1", the connect timeout stays 0 and becomes 2500, and the transaction timeout becomes
    ''' 1000. Returns False only when IP is missing or an error occurs.
    ''' </summary>
    Private Function ParseConnectionString(ByVal strRequestor As String, _
                                            ByVal strPLCType As String, _
                                            ByVal strConnection As String, _
                                            ByRef strNodeAddress As String, _
                                            ByRef connectTimeout As Integer, _
                                            ByRef transactionTimeout As Integer) As Boolean
        On Error GoTo HandleUnexpectedError
        Dim i As Integer
        Dim astrSubStrings() As String
        Dim strItem As String, intEqualsSign As Integer, strPropertyName As String, strPropertyValue As String
        Dim bGotNodeAddress As Boolean
        Dim strIPAddress As String = ""

        Const strThisProcedureName As String = "ParseConnectionString"

        ' A trailing semicolon yields an empty last item. It has no "=", so it raises IOS4-0339
        ' and then, with an empty name, IOS4-0340, while parsing continues.
        astrSubStrings = Split(strConnection, ";")

        For i = LBound(astrSubStrings) To UBound(astrSubStrings)
            strItem = astrSubStrings(i)

            strPropertyName = ""
            strPropertyValue = ""
            intEqualsSign = InStr(strItem, "=")
            ' Only the first "=" splits the item, so a value may itself contain "=".
            If intEqualsSign <> 0 Then
                strPropertyName = UCase(Trim(Left(strItem, intEqualsSign - 1)))
                strPropertyValue = UCase(Trim(Mid(strItem, intEqualsSign + 1)))
            Else
                MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0339", "Can't parse substring """ & strItem & """ in connection string """ & strConnection & """ (Requestor=" & strRequestor & ")")
            End If

            Select Case strPropertyName
                Case "IP"
                    ' If IP appears more than once, the last value wins.
                    strIPAddress = strPropertyValue
                    'This is checked below, in a common portion
                    bGotNodeAddress = True
                Case "CONNECTTIMEOUT", "CONNECTIONTIMEOUT"
                    ' CInt on a non-numeric value raises an error, which sends the whole parse to
                    ' HandleUnexpectedError and makes it return False.
                    connectTimeout = CInt(strPropertyValue)
                Case "TRANSACTIONTIMEOUT"
                    transactionTimeout = CInt(strPropertyValue)
                Case Else
                    MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0340", "Connection string item """ & strPropertyName & """ does not apply to comm driver 'ASGESRTP' (Requestor=" & strRequestor & ")")
            End Select
        Next i

        If Not bGotNodeAddress Then
            MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0341", "IP= missing in connection string """ & strConnection & """. (Requestor=" & strRequestor & ")")
            Return False
        Else
            strNodeAddress = strIPAddress
        End If

        ' Zero or negative values, including the 0 left when the item is absent, are replaced by
        ' the defaults.
        If connectTimeout <= 0 Then connectTimeout = clngDefaultTimeout_Connect
        If transactionTimeout <= 0 Then transactionTimeout = clngDefaultTimeout_Transaction

        Return True
ExitProcedure:
        Exit Function

HandleUnexpectedError:
        MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0342", "Error " & Err.Number & ", " & Err.Description & " (Requestor=" & strRequestor & "; connection string = """ & strConnection & """)")
        ' Assigning the function name sets the return value before Resume leaves through
        ' ExitProcedure.
        ParseConnectionString = False
        Resume ExitProcedure
    End Function

    ''' <summary>
    ''' Checks that the request's GE address and data type fit this control, then sets Function,
    ''' MemStart and MemQty and, for writes, loads the control's data buffer. Accepted combinations
    ''' are BIT, INT16, INT32 and REAL on %R, and INT8 on %M or %T. Every rejection raises a
    ''' message, sets Done_BadSetup and returns False; True means the control is ready for Refresh.
    ''' </summary>
    Private Function SetOCXProperties_GE(ByVal objRequest As RWRequest) As Boolean
        Dim intIndex As Short
        On Error GoTo HandleUnexpectedError

        Const strThisProcedureName As String = "SetOCXProperties_GE"

        ' Register type and element number both come from DataAddress through GEAddressFunctions;
        ' they are later joined again into MemStart.
        Dim strRegisterType As String = GEAddressFunctions.GetGEAddressPart(objRequest.DataAddress, GEAddressFunctions.GEAddressPartEnum.GEAddressPart_RegisterType)
        Dim lngElement As Integer = GEAddressFunctions.GetGEAddressPart(objRequest.DataAddress, GEAddressFunctions.GEAddressPartEnum.GEAddressPart_Element)
        Dim lngBit As Integer

        With objRequest
            'Do some error checking specific to this OCX
            Select Case .Data.DataTypeID

                Case IOS4DataTypeIDEnum.BIT
                    lngBit = GEAddressFunctions.GetGEAddressPart(objRequest.DataAddress, GEAddressFunctions.GEAddressPartEnum.GEAddressPart_Bit)

                    ' A bit number must lie in 0 to 15, the range of one 16-bit %R word.
                    If lngBit < 0 Or lngBit > 15 Then
                        MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0343a", "Address does not specify a valid bit number (Requestor=" & .Requestor & "; Address=""" & .DataAddress & """)")
                        .SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                        Return False
                    End If

                    ' Size limits per type: BIT and INT16 up to clngASGESRTP_Int16_MaxQty, INT32 and
                    ' REAL up to twice that, INT8 up to 16 times that.
                    If .Data.ArraySize > clngASGESRTP_Int16_MaxQty Then
                        MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0343b", "Maximum " & clngASGESRTP_Int16_MaxQty & " words can be read in one transaction; " & .Data.ArraySize & " is too large (Requestor=" & .Requestor & "; Address=""" & .DataAddress & """)")
                        .SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                        Return False
                    End If

                    ' Bits are only addressable inside %R words.
                    Select Case strRegisterType
                        Case "%R"
                                'OK
                        Case Else
                            MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0343c", "'" & strRegisterType & "' is not supported by comm driver 'ASGESRTP' for " & NameMapping.GetDataTypeNameForDataTypeID(.Data.DataTypeID) & " data (Requestor=" & .Requestor & ")")
                            .SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                            Return False
                    End Select

                Case IOS4DataTypeIDEnum.INT16
                    If objRequest.Data.ArraySize > clngASGESRTP_Int16_MaxQty Then
                        MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0343", "Maximum " & clngASGESRTP_Int16_MaxQty & " words can be read in one transaction; " & objRequest.Data.ArraySize & " is too large (Requestor=" & objRequest.Requestor & "; Address=""" & objRequest.DataAddress & """)")
                        objRequest.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                        Return False
                    End If

                    Select Case strRegisterType
                        Case "%R"
                                'OK
                        Case Else
                            MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0344", "'" & strRegisterType & "' is not supported by comm driver 'ASGESRTP' for " & NameMapping.GetDataTypeNameForDataTypeID(objRequest.Data.DataTypeID) & " data (Requestor=" & objRequest.Requestor & ")")
                            objRequest.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                            Return False
                    End Select

                Case IOS4DataTypeIDEnum.INT32, IOS4DataTypeIDEnum.REAL
                    If .Data.ArraySize > clngASGESRTP_Int16_MaxQty * 2 Then
                        MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0345", "maximum " & (clngASGESRTP_Int16_MaxQty * 2) & " dwords can be read in one transaction; " & .Data.ArraySize & " is too large (Requestor=" & .Requestor & "; Address=""" & .DataAddress & """)")
                        .SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                        Return False
                    End If

                    Select Case strRegisterType
                        Case "%R"
                                'OK
                        Case Else
                            MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS2-0346", "register type '" & strRegisterType & "' is not supported by comm driver 'ASGESRTP' for " & NameMapping.GetDataTypeNameForDataTypeID(.Data.DataTypeID) & " data (Requestor=" & objRequest.Requestor & ")")
                            .SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                            Return False
                    End Select

                Case IOS4DataTypeIDEnum.INT8
                    ' INT8 items map one-to-one onto %M or %T bit elements, so the limit is 16
                    ' times the word limit.
                    If .Data.ArraySize > clngASGESRTP_Int16_MaxQty * 16 Then
                        MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0347", "maximum " & (clngASGESRTP_Int16_MaxQty * 16) & " bits can be read in one transaction; " & .Data.ArraySize & " is too large (Requestor=" & .Requestor & "; Address=""" & .DataAddress & """)")
                        .SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                        Return False
                    End If

                    Select Case strRegisterType
                        Case "%M", "%T"
                                'OK
                        Case Else
                            MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS2-0348", "register type '" & strRegisterType & "' is not supported by comm driver 'ASGESRTP' for " & NameMapping.GetDataTypeNameForDataTypeID(.Data.DataTypeID) & "data (Requestor=" & objRequest.Requestor & ")")
                            .SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                            Return False
                    End Select

                Case Else
                    MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS2-0349", "data type '" & NameMapping.GetDataTypeNameForDataTypeID(.Data.DataTypeID) & "' is not supported by comm driver 'ASGESRTP' (Requestor=" & .Requestor & ")")
                    .SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                    Return False
            End Select

            'Set Function property
            Select Case strRegisterType
                ' Only %R, %M and %T pass the checks above, so one of these cases always sets
                ' Function.
                Case "%R"
                    If .RequestType = RWRequest.RWRequestTypeEnum.Read Then
                        mDevice.Function = ASGESRTPLib.enumAsgesrtpFunction.MADR_Func_BLOCK_RD
                    Else
                        mDevice.Function = ASGESRTPLib.enumAsgesrtpFunction.MADR_Func_BLOCK_WR
                    End If
                Case "%M", "%T"
                    If .RequestType = RWRequest.RWRequestTypeEnum.Read Then
                        mDevice.Function = ASGESRTPLib.enumAsgesrtpFunction.MADR_Func_BITS_RD
                    Else
                        mDevice.Function = ASGESRTPLib.enumAsgesrtpFunction.MADR_Func_BITS_WR
                    End If
            End Select

            'Set MemStart property (without the " BitNN" part of a BIT address, as for its write)
            mDevice.MemStart = strRegisterType & lngElement

            'Set MemQty property
            If Not .Data.IsArray Then
                mDevice.MemQty = 1
            Else
                mDevice.MemQty = .Data.ArraySize
            End If

            ' INT32 and REAL values each span two 16-bit words, so MemQty counts words: 10 REAL
            ' items give MemQty 20.
            If .Data.DataTypeID = IOS4DataTypeIDEnum.REAL Or .Data.DataTypeID = IOS4DataTypeIDEnum.INT32 Then
                mDevice.MemQty = mDevice.MemQty * 2
            End If

            ' Bit reads must start on a byte boundary, and elements are numbered from 1, so
            ' boundaries are 1, 9, 17 and so on. For %M12, (12 - 1) Mod 8 = 3. A single-bit read
            ' is moved back to %M9, while a multi-bit read is rejected with %M9 suggested.
            If .RequestType = RWRequest.RWRequestTypeEnum.Read And (strRegisterType = "%M" Or strRegisterType = "%T") Then
                'ensure reading starts on a byte boundary
                Dim intReadMisalignment As Integer = (lngElement - 1) Mod 8
                If intReadMisalignment <> 0 Then
                    If mDevice.MemQty = 1 Then
                        mDevice.MemStart = strRegisterType & (lngElement - intReadMisalignment)
                    Else
                        MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS2-0350", "Requests to read " & strRegisterType & " registers must begin on a byte boundary. Try reading at " & strRegisterType & (lngElement - intReadMisalignment) & " instead of " & .DataAddress & ". (Requestor=" & .Requestor & ")")
                        .SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                        Return False
                    End If
                End If
            End If

            'Set values to be written
            If .RequestType = RWRequest.RWRequestTypeEnum.Write Then
                Select Case strRegisterType
                    Case "%R"
                        ' Each value goes into the control's buffer at its array index; a
                        ' non-array request uses index 0.
                        Select Case .Data.DataTypeID
                            Case IOS4DataTypeIDEnum.INT16
                                If Not .Data.IsArray Then
                                    mDevice.SetDataWordM(0, .Data.Item(0))
                                Else
                                    For intIndex = 0 To objRequest.Data.ArraySize - 1
                                        mDevice.SetDataWordM(intIndex, .Data.Item(intIndex))
                                    Next
                                End If

                            Case IOS4DataTypeIDEnum.INT32
                                If Not .Data.IsArray Then
                                    mDevice.SetDataLongM(0, .Data.Item(0))
                                Else
                                    For intIndex = 0 To objRequest.Data.ArraySize - 1
                                        mDevice.SetDataLongM(intIndex, .Data.Item(intIndex))
                                    Next
                                End If

                            Case IOS4DataTypeIDEnum.REAL
                                If Not .Data.IsArray Then
                                    mDevice.SetDataFloatM(0, .Data.Item(0))
                                Else
                                    For intIndex = 0 To objRequest.Data.ArraySize - 1
                                        mDevice.SetDataFloatM(intIndex, .Data.Item(intIndex))
                                    Next
                                End If

                            ' A single bit is written as a whole %R word. The word buffer is
                            ' cleared to 0 and only bit lngBit is set from the value, so the other
                            ' 15 bits are sent as 0.
                            Case IOS4DataTypeIDEnum.BIT
                                If Not (lngBit < 0 Or lngBit > 15) Then
                                    If Not .Data.IsArray Then
                                        mDevice.MemStart = strRegisterType & lngElement
                                        mDevice.SetDataWordM(0, 0)
                                        mDevice.SetDataBitM(lngBit, .Data.Item(0))
                                    Else
                                        ' Array BIT writes are rejected here, after the size and
                                        ' register checks have already passed.
                                        Console.WriteLine("DonetMDNetSupport.CommDriverASABTCP." & strThisProcedureName & ": ERROR: %R request should have only one bit value(Requestor=" & objRequest.Requestor & ")")
                                        .SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                                        Return False
                                    End If
                                End If
                        End Select
                    Case "%M", "%T"
                        If Not .Data.IsArray Then
                            ' CBool then CShort turns True into -1 and False into 0; Math.Abs
                            ' gives 1 or 0 for the word.
                            mDevice.SetDataWordM(0, Math.Abs(CShort(CBool(.Data.Item(0)))))
                        Else
                            ' Packs the Boolean array 16 to a word: item i goes to bit i Mod 16 of
                            ' word i \ 16, and intBit tracks i Mod 16. Each word is cleared when
                            ' its bit 0 is reached, so setting a bit by addition cannot carry. For
                            ' i = 17, word 1 gets 2 ^ 1 = 2 added.
                            Dim intBit As Integer = 0
                            For intIndex = 0 To objRequest.Data.ArraySize - 1
                                If intBit = 0 Then
                                    mDevice.SetDataWordM(intIndex \ 16, 0)
                                End If

                                If .Data.Item(intIndex) Then
                                    If intBit = 15 Then
                                        ' Bit 15 is set with Or &H8000S, the Short literal for
                                        ' that bit, because adding 2 ^ 15 = 32768 would exceed the
                                        ' signed 16-bit range.
                                        mDevice.SetDataWordM(intIndex \ 16, mDevice.GetDataWordM(intIndex \ 16) Or &H8000S)
                                    Else
                                        mDevice.SetDataWordM(intIndex \ 16, mDevice.GetDataWordM(intIndex \ 16) + 2 ^ intBit)
                                    End If
                                End If

                                intBit = intBit + 1
                                If intBit = 16 Then intBit = 0
                            Next
                        End If
                End Select
            End If

            Return True
        End With

' Also reached when an error occurs in any check or control setter above.
HandleUnexpectedError:
        MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0351", "Error " & Err.Number & ", " & Err.Description & " (Requestor=" & objRequest.Requestor & "; Connection=" & objRequest.Connection.ToString & "; Address=""" & objRequest.DataAddress & """)")
        objRequest.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
        Return False
    End Function

    ''' <summary>
    ''' Finishes the request stored by StartRWRequest when the control reports completion. A nonzero
    ''' nResult marks it Done_IOFailed and, for codes that ASErrors classes as connection failures,
    ''' sets the device's comm status. On success it copies read data for GE requests, marks
    ''' Done_Success and sets the status to OK. The Finally block clears mRWRequest on every path,
    ''' including Exit Sub, freeing the driver for the next request.
    ''' </summary>
    Private Sub mDevice_Complete(ByVal sender As Object, ByVal e As AxASGESRTPLib._DAsgesrtpEvents_CompleteEvent) Handles mDevice.Complete
        Try
            ' A Nothing request means it was cancelled or already finished, so the event is
            ' dropped.
            If mRWRequest Is Nothing Then
                MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0353", "Complete() event dropped; RWRequest is Nothing", New String() {"CommDriver=ASGESRTP"})
                Exit Sub
            End If

            ' A request in any other state is released without its state being changed.
            If mRWRequest.State <> RWRequest.RWRequestStateEnum.WaitingForResponse Then
                MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0354", "Complete() event dropped; request is in an unexpected state", New String() {"State=" & mRWRequest.State.ToString, "CommDriver=ASGESRTP"})
                mRWRequest = Nothing
                Exit Sub
            End If

            'Check whether a unrecoverable error occurred
            If e.nResult <> 0 Then
                MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0355", ASErrors.ProcessResultCodeAndString(e.nResult, mDevice.ResultString), New String() {"Requestor=" & mRWRequest.Requestor, "Connection=" & mRWRequest.Connection.ToString, "Address=" & mRWRequest.DataAddress})
                mRWRequest.SetState(RWRequest.RWRequestStateEnum.Done_IOFailed)
                If Not mRWRequest.Device Is Nothing Then
                    If ASErrors.DoesResultCodeIndicateConnectionFailure_ASGESRTP(e.nResult) Then
                        mRWRequest.Device.SetCommStatus(Device.DeviceCommStatus.ConnectionFailure)
                    End If
                End If
                Exit Sub
            End If

            ' Other PLC types can't reach this point because StartRWRequest rejects them.
            If mRWRequest.RequestType = RWRequest.RWRequestTypeEnum.Read Then
                Select Case mRWRequest.PLCType
                    Case "GE"
                        CopyReadDataToRequestObject_GESRTP()
                End Select
            End If

            mRWRequest.SetState(RWRequest.RWRequestStateEnum.Done_Success)
            If Not mRWRequest.Device Is Nothing Then
                mRWRequest.Device.SetCommStatus(Device.DeviceCommStatus.OK)
            End If
        Catch ex As Exception
            ' Errors while copying data or updating status end the request as Done_IOFailed.
            If mRWRequest Is Nothing Then
                MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0356", ex.Message)
            Else
                MessageRaising.RaiseMessage(MessageCategoryEnum.IOS4Error, "IOS4-0356", ex.Message, New String() {"Requestor=" & mRWRequest.Requestor, "Connection=" & mRWRequest.Connection.ToString, "Address=" & mRWRequest.DataAddress})
                mRWRequest.SetState(RWRequest.RWRequestStateEnum.Done_IOFailed)
            End If
        Finally
            mRWRequest = Nothing
        End Try
    End Sub
End Class
