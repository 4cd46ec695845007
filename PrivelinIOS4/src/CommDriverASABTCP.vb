Partial Class CommDriverASABTCP
    Implements System.IDisposable
    Implements ICommDriver

    'Device driver information:
    Friend Const cDriverName As String = "ASABTCP"

    Private Const cDefaultPort_PLC5 As Short = 2222 '2222 is the default port for Legacy PLCs
    Private Const cDefaultPort_SLC5 As Short = 2222 '2222 is the default port for SLCs 
    Private Const cDefaultPort_CLX As Integer = 44818 '44818 is the default port for 1756-ENBT & 1756-EN2T series of modules & integrated network port on L6x PLCs

    'Timeout each TCP connection attempt after this much time; if unspecified, this value is used instead.
    ' Set to a small value, so that if the network goes down, it won't cause the server to go completely unresponsive
    ' for a long time.
    Private Const cDefaultTimeout_Connect As Short = 2500 

    'Timeout each PLC transaction after this much time; if unspecified, this value is used instead.
    Private Const cDefaultTimeout_Transaction As Short = 1000 

    ''' <summary>
    ''' The single request in flight, or Nothing when the driver is idle. It is set just before
    ''' AsyncRefresh. It is cleared by the Complete event, by a cancel, or by a failed start.
    ''' </summary>
    Private mRWRequest As RWRequest
    Private mDeviceForm As CommFormASABTCP
    ''' <summary>
    ''' Declared WithEvents, so mDevice_Complete follows whichever control is assigned here.
    ''' Setting it to Nothing detaches the handler.
    ''' </summary>
    Private WithEvents mDevice As AxRalraNix.AxAsabtcp

    ''' <summary>
    ''' The control instance comes from the hosting form. The form is kept until Dispose, and is
    ''' released there only after mDevice has been cleared.
    ''' </summary>
    Public Sub New()
        mDeviceForm = New CommFormASABTCP
        mDevice = mDeviceForm.TheDeviceDriver
    End Sub

    Public Sub Dispose() Implements System.IDisposable.Dispose
        ' Cancel first, so the in-flight request is released while the control is still
        ' attached.
        CancelRWRequest()
        mDevice = Nothing
        'Close this form IFF it was left open:
        If mDeviceForm IsNot Nothing Then
            mDeviceForm.Dispose()
            mDeviceForm = Nothing
        End If
        GC.SuppressFinalize(Me)
    End Sub

    Public ReadOnly Property IsDeviceBusy() As Boolean Implements ICommDriver.IsDeviceBusy
        Get
            If mDevice IsNot Nothing Then
                Return mDevice.Busy
            Else
                ' Nothing converts to False for a Boolean, so a driver without a control
                ' reports not busy.
                Return Nothing
            End If
        End Get
    End Property

    Public ReadOnly Property IsProcessingRequest() As Boolean Implements ICommDriver.IsProcessingRequest
        Get
            ' True from just before AsyncRefresh until the Complete event, a cancel or a
            ' failed start clears mRWRequest.
            Return mRWRequest IsNot Nothing
        End Get
    End Property

    ''' <summary>
    ''' Only forgets the in-flight request. Its state is left unchanged, and this code does not
    ''' stop the control's operation. A Complete event that arrives later is dropped with
    ''' IOS4-0022.
    ''' </summary>
    Public Sub CancelRWRequest() Implements ICommDriver.CancelRWRequest
        If mRWRequest IsNot Nothing Then
            Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Info, "IOS4-0001", "Cancelled request", _
                "Requestor=" & mRWRequest.Requestor, _
                "Connection=""" & mRWRequest.Connection.ToString & """", _
                "Address=""" & mRWRequest.DataAddress & """")
            mRWRequest = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Validates the request, configures the control and starts one asynchronous transaction;
    ''' the outcome arrives in mDevice_Complete. Every rejected setup leaves the request in
    ''' Done_BadSetup, and any exception leaves it Done_Cancelled.
    ''' </summary>
    Public Sub StartRWRequest(ByVal request As RWRequest) Implements ICommDriver.StartRWRequest
        Dim strNodeAddress As String
        strNodeAddress = ""

        Try
            ' Debug.Assert only fires in debug builds, so a release build does not stop a
            ' request in another state here.
            Debug.Assert(request.State = RWRequest.RWRequestStateEnum.Initiated) 'this routine should only be called with new requests (otherwise, we've got a re-entrancy problem)

            'Check. Was this request really meant for me?
            If StrComp(cDriverName, request.DriverName, CompareMethod.Text) <> 0 Then
                ' The name comparison ignores case (CompareMethod.Text).
                Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0002", _
                    "Comm driver name in request doesn't match the name of the comm driver that was called", _
                    "Requestor=" & request.Requestor, _
                    "RequestCommDriver=" & request.DriverName, _
                    "ThisCommDriver=ASABTCP")
                request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                Exit Sub
            End If

            'Check. This driver can only read and write.  No invoke, etc...
            If (request.RequestType <> RWRequest.RWRequestTypeEnum.Read) AndAlso (request.RequestType <> RWRequest.RWRequestTypeEnum.Write) Then
                Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0003", _
                    "Only read and write requests are allowed", _
                    "Requestor=" & request.Requestor, _
                    "RequestType=" & request.RequestType.ToString, _
                    "ThisCommDriver=ASABTCP")
                request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                Exit Sub
            End If

            'What is the node address ?
            If GetNodeAddress(request, strNodeAddress) = False Then
                'We already handled the error. Just exit...
                request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                Exit Sub
            End If
            ' The node address reaches the control only after it was built without error.
            ' GetNodeAddress raises its own message but leaves setting the state to this
            ' caller.
            mDevice.NodeAddress = strNodeAddress

            'How long should we wait for this request to complete?
            If request.Connection.ConnectionTimeout > 0 Then
                ' A timeout of zero or less falls back to the default. CShort throws above
                ' 32767, which ends the request as Done_Cancelled in the Catch below.
                mDevice.TimeoutConnect = CShort(request.Connection.ConnectionTimeout)
            Else
                mDevice.TimeoutConnect = cDefaultTimeout_Connect
            End If
            If request.Connection.TransactionTimeout > 0 Then
                mDevice.TimeoutTrans = CShort(request.Connection.TransactionTimeout)
            Else
                mDevice.TimeoutTrans = cDefaultTimeout_Transaction
            End If

            Dim blnSetupIsGood As Boolean = False
            'What kind of data are we going to be reading/writing:
            Select Case request.PLCType
                ' Only SLC5 and CLX are configured. Any other type, PLC5 included, ends as
                ' Done_BadSetup.
                Case "SLC5"
                    blnSetupIsGood = SetOCXProperties_SLC5(request)

                Case "CLX"
                    blnSetupIsGood = SetOCXProperties_CLX(request)

                Case Else
                    Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0004", _
                        "Comm driver does not support requested PLC type", _
                        "Requestor=" & request.Requestor, _
                        "PLCType=" & request.PLCType, _
                        "CommDriver=ASABTCP")
                    request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                    blnSetupIsGood = False
            End Select

            ' The SetOCXProperties functions set Done_BadSetup themselves before returning
            ' False, so nothing more is needed here.
            If blnSetupIsGood = False Then
                Exit Sub
            End If

            ' Data is cleared only after setup passed, so a request rejected above keeps its
            ' existing data objects.
            If request.RequestType = RWRequest.RWRequestTypeEnum.Read Then
                'Get rid of any data objects that are already in the request:
                request.Data.Clear()
            End If

            'Put the request in the WaitingForResponse state.
            ' This prevents multiple messages from interleaving.  The state MUST be set before setting
            '  mRWRequest = request, to prevent this code from being re-entered when the request Requestor
            '  is notified of the change in state (that's why SetState() 
            '  is not the last line of this code...
            request.SetState(RWRequest.RWRequestStateEnum.WaitingForResponse)

            'The request is ready to be serviced
            mRWRequest = request
            ' AsyncRefresh returns before the transaction finishes, and the result is handled
            ' in mDevice_Complete. If it throws, the Catch below ends the request as
            ' Done_Cancelled and clears mRWRequest.
            mDevice.AsyncRefresh()

        Catch ex As Exception
            If mRWRequest IsNot Nothing Then
                Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Warning, "IOS4-0005", ex.Message, _
                    "TargetSite=" & ex.TargetSite.Name, _
                    "Requestor=" & mRWRequest.Requestor)
            Else
                Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Warning, "IOS4-0005", ex.Message, _
                    "TargetSite=" & ex.TargetSite.Name)
            End If
            ' Any exception, including a conversion overflow during setup, ends the request as
            ' Done_Cancelled.
            request.SetState(RWRequest.RWRequestStateEnum.Done_Cancelled)
            mRWRequest = Nothing
        End Try

    End Sub

    Private Function GetNodeAddress(ByVal request As RWRequest, ByRef nodeAddress As String) As Boolean
        Dim blnPortExists As Boolean
        Dim blnSlotExists As Boolean
        Dim blnDHAddressExists As Boolean

        'IP is NOT optional. Regardless, we must have an IP ... even though the OCX has another way of specifying the Network/Node/Dehex addresses.
        If Breeze.General.StringRoutines.IsStringNZ(request.Connection.IP) = True Then
            ' IsStringNZ returning True is treated as no value given, here and for DHGateway
            ' below.
            Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0008", _
                "IP is required in connection info", _
                "Requestor=" & request.Requestor, _
                "CommDriver=ASABTCP")
            Return False
        End If

        ' A PLC type not listed here leaves all three flags False, so only the IP is used.
        ' StartRWRequest then rejects such a type.
        Select Case request.PLCType
            Case "PLC5", "SLC5"
                'Port is used for PLC5
                If request.Connection.Port > 0 Then
                    ' A port of zero or less counts as not given.
                    blnPortExists = True
                End If

                'Slot Number is not allowed for PLC5; used for CLX comms.
                ' (So, blnSlotExists is always set to False in the PLC5 case; and an error is generated if "Slot=" is used with a PLC5 device)
                blnSlotExists = False

                'DH Address is optional, used to redirect a link to a PLC5 port.
                If Breeze.General.StringRoutines.IsStringNZ(request.Connection.DHGateway) = False Then
                    blnDHAddressExists = True
                End If

                ' Any nonzero slot, negative included, is rejected for PLC5 and SLC5.
                If request.Connection.Slot <> 0 Then
                    Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0009", _
                        "SLOT= not allowed for " & request.PLCType, _
                        "Requestor=" & request.Requestor, _
                        "Connection=" & request.Connection.ToString, _
                        "CommDriver=ASABTCP")
                    Return False
                End If

            Case "CLX"
                'L63 Port normally does not reside at 2222 - TIPS: 376327_Symptom Connection failure on L63 in Studio 5000. Check network status
                If request.Connection.Port > 0 Then
                    blnPortExists = True
                End If

                'Slot must be specified for CLX in the ASABTCP driver when using a CIP Messaging. For L6x PLC, IP address will 
                'already be that of the CPU, so we still want to pass a Slot number of 0.  
                'Example: 10.21.2.1,44818,0 (where the slot number is, in this case, 0)
                If request.Connection.Slot > 0 Then
                    ' Only a slot above zero is written into the address.
                    blnSlotExists = True
                End If

                'DH Address is not allowed for CLX comms
                blnDHAddressExists = False
                ' A DH gateway is rejected for CLX, and a slot is rejected for PLC5 and SLC5,
                ' so the address never carries both.
                If Breeze.General.StringRoutines.IsStringNZ(request.Connection.DHGateway) = False Then
                    Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0011", _
                        "DHGateway option is not allowed for CLX", _
                        "Requestor=" & request.Requestor, _
                        "CommDriver=ASABTCP")
                    Return False
                End If
        End Select

        'We will go with the "old syntax" if having one makes the string more detailed.  Hence the final condition.
        If Not (blnPortExists = False AndAlso blnSlotExists = False) OrElse blnDHAddressExists = True Then
            'We have an older-style IP address.
            Dim strb As Text.StringBuilder
            strb = New Text.StringBuilder(request.Connection.IP)
            strb.Append(","c)
            If blnPortExists = True Then strb.Append(request.Connection.Port)

            'Only append second "," if certain criteria exists
            If blnSlotExists = True OrElse blnDHAddressExists = True Then
                strb.Append(","c)
                If blnSlotExists = True Then strb.Append(request.Connection.Slot)
                If blnDHAddressExists = True Then
                    strb.Append(",DH:")
                    strb.Append(request.Connection.DHGateway)
                End If
            End If

            nodeAddress = strb.ToString
        Else
            'We have a newer-style IP address.
            nodeAddress = request.Connection.IP
        End If

        Return True
    End Function

    'Verifies request settings and parameters and prepares the OCX. Does not do the query itself. The result is handled in mDevice_Complete.
    Private Function SetOCXProperties_SLC5(ByVal request As RWRequest) As Boolean
        ' Allowed are B, N and S files with INT16 or BIT, up to 120 words, and F files with
        ' REAL, up to 60 values, which is the same 120 words at 2 words each. The limits are
        ' checked for writes as well as reads. Every rejection sets Done_BadSetup before
        ' returning False.
        Dim strFileType As String
        strFileType = ABAddressFunctions.GetABAddressPart(request.DataAddress, ABAddressFunctions.ABAddressPartEnum.FileType)

        'I don't intend to let anyone use this driver for anything other than simple reads/writes. 
        'I'm going to limit the file types and data types to be conservative.  Expand as necessary.
        Select Case strFileType
            Case "B", "N", "S"  'Binary, Integer, Status
                If request.Data.DataTypeID <> IOS4DataTypeIDEnum.INT16 AndAlso request.Data.DataTypeID <> IOS4DataTypeIDEnum.BIT Then
                    Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0063", _
                        "Data type is incompatible with file type.", _
                        "Requestor=" & request.Requestor, _
                        "DataType=" & request.Data.DataTypeName, _
                        "FileType=" & strFileType, _
                        "CommDriver=ASABTCP")
                    request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                    Return False
                End If
                If request.Data.ArraySize > clngASABTCP_SLC5_Int16_MaxQty Then
                    Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0064", _
                        "Too many words were requested for one transaction; max " & clngASABTCP_SLC5_Int16_MaxQty & " words can be read from a SLC5 in one transaction.", _
                        "Requestor=" & request.Requestor, _
                        "Words=" & request.Data.ArraySize, _
                        "CommDriver=ASABTCP")
                    request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                    Return False
                End If
            Case "F"  'Float
                If request.Data.DataTypeID <> IOS4DataTypeIDEnum.REAL Then
                    Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0065", _
                        "Data type is incompatible with file type.", _
                        "Requestor=" & request.Requestor, _
                        "DataType=" & request.Data.DataTypeName, _
                        "FileType=" & strFileType, _
                        "CommDriver=ASABTCP")
                    request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                    Return False
                End If
                If request.Data.ArraySize > clngASABTCP_SLC5_Float_MaxQty Then
                    Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0066", _
                        "Too many floats/reals were requested for one transaction; max " & clngASABTCP_SLC5_Float_MaxQty & " floats/reals can be read from a SLC5 in one transaction.", _
                        "Requestor=" & request.Requestor, _
                        "Floats/reals=" & request.Data.ArraySize, _
                        "CommDriver=ASABTCP")
                    request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                    Return False
                End If
            Case Else
                Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0067", _
                    "File type is not supported.", _
                    "Requestor=" & request.Requestor, _
                    "FileType=" & strFileType, _
                    "CommDriver=ASABTCP")
                request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                Return False
        End Select

        ' SLC5 requests use the PLC5 function codes. A single BIT write needs the separate
        ' bit-write function, whose data is a mask word followed by a value word.
        If request.RequestType = RWRequest.RWRequestTypeEnum.Read Then
            mDevice.Function = RalraNix.enumFunction.PLC5_READ
        Else
            If request.Data.DataTypeID = IOS4DataTypeIDEnum.BIT Then
                mDevice.Function = RalraNix.enumFunction.PLC5_BIT_WRITE
            Else
                mDevice.Function = RalraNix.enumFunction.PLC5_WRITE
            End If
        End If

        ' The bit part is stripped from the start address. A bit write selects its bit through
        ' the mask built below instead.
        mDevice.MemStart = ABAddressFunctions.RemoveBitFromABAddress(request.DataAddress)

        ' MemQty counts words. One INT16 gives 1, and 10 REALs give 20 after the doubling
        ' below.
        If request.Data.IsArray = False Then
            mDevice.MemQty = 1
        Else
            mDevice.MemQty = CShort(request.Data.ArraySize)
        End If

        If request.Data.DataTypeID = IOS4DataTypeIDEnum.REAL Then
            'The OCX wants to know how many WORDS we're dealing with.  There are 2 words for a real, but ArraySize is the entire real size.  So we have tweak the reported memory quanitity to make it work.
            mDevice.MemQty = CShort(mDevice.MemQty * 2)
        End If

        If request.RequestType = RWRequest.RWRequestTypeEnum.Write Then
            Dim intDataObjectIndex As Integer

            If request.Data.IsArray = False Then
                Select Case request.Data.DataTypeID
                    Case IOS4DataTypeIDEnum.BIT
                        'In the OCX, BitWrite operates on Word Writes in Bit Level format.  The first word is the mask of the bit to change, the second word holds the new bit value.
                        Dim intBitNumber As Integer
                        Dim shthexMask As Short

                        intBitNumber = CInt(ABAddressFunctions.GetABAddressPart(request.DataAddress, ABAddressFunctions.ABAddressPartEnum.Bit))
                        ' A negative bit number is taken as no bit in the address.
                        If intBitNumber < 0 Then
                            Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0068", _
                                "A bit write was requested, but no bit is specified in the address.", _
                                "Requestor=" & request.Requestor, _
                                "Address=" & request.DataAddress, _
                                "CommDriver=ASABTCP")
                            request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                            Return False
                        End If

                        ' Bit 3 gives mask 8 (&H0008). For bit 15, 1 << 15 = 32768 does not
                        ' fit a Short, so Short.MinValue is used, whose bit pattern is &H8000.
                        ' Bits above 15 fall outside the word and are rejected.
                        If intBitNumber <= 14 Then
                            'Bits 0-14 
                            shthexMask = CShort(1 << intBitNumber)
                        ElseIf intBitNumber = 15 Then
                            'Bit 15 ... sign problem...
                            shthexMask = Short.MinValue
                        Else
                            Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0069", _
                                "Cannot write to bit.", _
                                "Requestor=" & request.Requestor, _
                                "Address=" & request.DataAddress, _
                                "BitNumber=" & intBitNumber, _
                                "CommDriver=ASABTCP")
                            request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                            Return False
                        End If

                        ' Word 0 carries the mask. Word 1 carries the mask to set the bit, or
                        ' 0 to clear it. Setting bit 5 writes 32 and 32; clearing it writes 32
                        ' and 0.
                        mDevice.SetDataWordM(CShort(0), shthexMask)

                        'Set or Clear?
                        If CBool(request.Data(0)) = True Then
                            'Set
                            mDevice.SetDataWordM(CShort(1), shthexMask)
                        Else
                            'Clear
                            mDevice.SetDataWordM(CShort(1), CShort(0))
                        End If

                    Case IOS4DataTypeIDEnum.INT16
                        ' CShort throws outside -32768..32767, which ends the request as
                        ' Done_Cancelled in StartRWRequest.
                        mDevice.SetDataWordM(CShort(0), CShort(request.Data(0)))

                    Case IOS4DataTypeIDEnum.REAL
                        mDevice.SetDataFloatM(CShort(0), CSng(request.Data(0)))
                End Select
            Else
                Select Case request.Data.DataTypeID
                    Case IOS4DataTypeIDEnum.BIT
                        'This doesn't appear to be necessary at this time...just code it if and when demand arises.
                        Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0070", _
                            "Multiple SLC5 bit writes are not supported.", _
                            "Requestor=" & request.Requestor, _
                            "Address=" & request.DataAddress, _
                            "CommDriver=ASABTCP")
                        request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
                        Return False
                    Case IOS4DataTypeIDEnum.INT16
                        For intDataObjectIndex = 0 To request.Data.ArraySize - 1
                            mDevice.SetDataWordM(CShort(intDataObjectIndex), CShort(request.Data(intDataObjectIndex)))
                        Next

                    Case IOS4DataTypeIDEnum.REAL
                        For intDataObjectIndex = 0 To request.Data.ArraySize - 1
                            mDevice.SetDataFloatM(CShort(intDataObjectIndex), CSng(request.Data(intDataObjectIndex)))
                        Next
                End Select
            End If
        End If

        Return True
    End Function

    'Verifies request settings and parameters and prepares the OCX. Does not do the query itself. The result is handled in mDevice_Complete.
    Private Function SetOCXProperties_CLX(ByVal request As RWRequest) As Boolean
        'Bit level comms don't make sense in this context. You *HAVE* to read/write a word or word(s) at a time in this model, unless a string is read/written.
        If request.Data.DataTypeID = IOS4DataTypeIDEnum.BIT Then
            ' BIT is rejected for reads and writes alike. BOOL is a separate type, handled
            ' further down.
            Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0012", _
                "Bit read/write is not supported", _
                "Requestor=" & request.Requestor, _
                "Address=" & request.DataAddress, _
                "CommDriver=ASABTCP")
            request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
            Return False
        End If

        If request.RequestType = RWRequest.RWRequestTypeEnum.Read Then
            mDevice.Function = RalraNix.enumFunction.CLX_READ
            ' The address is passed through unchanged, bit part included, unlike the SLC5
            ' path.
            mDevice.MemStart = request.DataAddress
        Else
            mDevice.Function = RalraNix.enumFunction.CLX_WRITE
            mDevice.MemStart = request.DataAddress
            'Warn the developer if s/he is attempting to write to an CemsInfo tag.  
            If InStr(1, Left(request.DataAddress, Len("CemsInfo")), "CemsInfo", CompareMethod.Text) = 1 Then
                ' The check is a case-insensitive prefix match on the first 8 characters of
                ' the address. A Static local in an instance method is kept per instance, so
                ' each driver warns at most 30 times and announces the last warning with
                ' IOS4-0014. The write still proceeds.
                Static g_CemsInfoTagWriteWarningCount As Integer
                If g_CemsInfoTagWriteWarningCount < 30 Then
                    Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Info, "IOS4-0013", _
                        "Writing to a CemsInfo tag is *VERY* unusual and probably incorrect", _
                        "Requestor=" & request.Requestor, _
                        "Address=" & request.DataAddress)
                    g_CemsInfoTagWriteWarningCount += 1
                    If g_CemsInfoTagWriteWarningCount = 30 Then
                        Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Info, "IOS4-0014", _
                            "No more warnings about writing to CemsInfo tags will be generated", _
                            "CommDriver=ASABTCP")
                    End If
                End If
            End If
        End If

        Dim strMemType As String
        strMemType = request.Data.GetAutomatedSolutionsCLXMemType()
        ' IsStringNZ returning True means the data type has no memory type for this control,
        ' so the request is rejected.
        If Breeze.General.StringRoutines.IsStringNZ(strMemType) Then
            Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Error, "IOS4-0015", _
                "Data type is not supported", _
                "Requestor=" & request.Requestor, _
                "Address=" & request.DataAddress, _
                "RawDataType=" & request.Data.DataTypeName, _
                "CommDriver=ASABTCP")
            request.SetState(RWRequest.RWRequestStateEnum.Done_BadSetup)
            Return False
        End If

        mDevice.MemType = strMemType

        With request.Data
            If .IsString = True Then
                ' For strings, MemQty is ArraySize times the character count of the type
                ' (LOGIXSTRINGnn), as the writes below set it.
                mDevice.MemQty = CShort(.ArraySize * CInt(Mid(.DataTypeName, Len("LOGIXSTRING") + 1)))
            Else
                mDevice.MemQty = CShort(.ArraySize)
            End If
        End With

        If request.RequestType = RWRequest.RWRequestTypeEnum.Write Then
            If request.Data.IsString = True Then
                Dim intCharacterIndex As Integer
                ' Each LOGIXSTRINGn write fills exactly n byte slots from Data(0). Longer text
                ' is cut at n characters, and shorter text is padded with zeros. For
                ' LOGIXSTRING4 and "AB" the slots are 65, 66, 0, 0.
                Select Case request.Data.DataTypeID
                    Case IOS4DataTypeIDEnum.LOGIXSTRING4
                        mDevice.MemQty = 4
                        For intCharacterIndex = 0 To 4 - 1
                            If intCharacterIndex < request.Data(0).Length Then
                                ' AscW gives the UTF-16 code of the character, and CShort
                                ' throws for codes above 32767.
                                mDevice.DataByte(CShort(intCharacterIndex)) = CShort(AscW(request.Data(0).Substring(intCharacterIndex, 1)))
                            Else
                                mDevice.DataByte(CShort(intCharacterIndex)) = 0S
                            End If
                        Next

                    Case IOS4DataTypeIDEnum.LOGIXSTRING8
                        mDevice.MemQty = 8
                        For intCharacterIndex = 0 To 8 - 1
                            If intCharacterIndex < request.Data(0).Length Then
                                mDevice.DataByte(CShort(intCharacterIndex)) = CShort(AscW(request.Data(0).Substring(intCharacterIndex, 1)))
                            Else
                                mDevice.DataByte(CShort(intCharacterIndex)) = 0S
                            End If
                        Next

                    Case IOS4DataTypeIDEnum.LOGIXSTRING16
                        mDevice.MemQty = 16
                        For intCharacterIndex = 0 To 16 - 1
                            If intCharacterIndex < request.Data(0).Length Then
                                mDevice.DataByte(CShort(intCharacterIndex)) = CShort(AscW(request.Data(0).Substring(intCharacterIndex, 1)))
                            Else
                                mDevice.DataByte(CShort(intCharacterIndex)) = 0S
                            End If
                        Next

                    Case IOS4DataTypeIDEnum.LOGIXSTRING24
                        mDevice.MemQty = 24
                        For intCharacterIndex = 0 To 24 - 1
                            If intCharacterIndex < request.Data(0).Length Then
                                mDevice.DataByte(CShort(intCharacterIndex)) = CShort(AscW(request.Data(0).Substring(intCharacterIndex, 1)))
                            Else
                                mDevice.DataByte(CShort(intCharacterIndex)) = 0S
                            End If
                        Next

                    Case IOS4DataTypeIDEnum.LOGIXSTRING32
                        mDevice.MemQty = 32
                        For intCharacterIndex = 0 To 32 - 1
                            If intCharacterIndex < request.Data(0).Length Then
                                mDevice.DataByte(CShort(intCharacterIndex)) = CShort(AscW(request.Data(0).Substring(intCharacterIndex, 1)))
                            Else
                                mDevice.DataByte(CShort(intCharacterIndex)) = 0S
                            End If
                        Next

                    Case IOS4DataTypeIDEnum.LOGIXSTRING36
                        mDevice.MemQty = 36
                        For intCharacterIndex = 0 To 36 - 1
                            If intCharacterIndex < request.Data(0).Length Then
                                mDevice.DataByte(CShort(intCharacterIndex)) = CShort(AscW(request.Data(0).Substring(intCharacterIndex, 1)))
                            Else
                                mDevice.DataByte(CShort(intCharacterIndex)) = 0S
                            End If
                        Next

                    Case IOS4DataTypeIDEnum.LOGIXSTRING48
                        mDevice.MemQty = 48
                        For intCharacterIndex = 0 To 48 - 1
                            If intCharacterIndex < request.Data(0).Length Then
                                mDevice.DataByte(CShort(intCharacterIndex)) = CShort(AscW(request.Data(0).Substring(intCharacterIndex, 1)))
                            Else
                                mDevice.DataByte(CShort(intCharacterIndex)) = 0S
                            End If
                        Next

                    Case IOS4DataTypeIDEnum.LOGIXSTRING82
                        mDevice.MemQty = 82
                        For intCharacterIndex = 0 To 82 - 1
                            If intCharacterIndex < request.Data(0).Length Then
                                mDevice.DataByte(CShort(intCharacterIndex)) = CShort(AscW(request.Data(0).Substring(intCharacterIndex, 1)))
                            Else
                                mDevice.DataByte(CShort(intCharacterIndex)) = 0S
                            End If
                        Next
                End Select
            Else
                Select Case request.Data.DataTypeID
                    Case IOS4DataTypeIDEnum.BOOL
                        mDevice.SetDataBitM(CShort(0), CBool(request.Data(0)))

                    Case IOS4DataTypeIDEnum.INT8
                        mDevice.SetDataByteM(CShort(0), CShort(CInt(request.Data(0)) And &HFF))

                    Case IOS4DataTypeIDEnum.INT16
                        mDevice.SetDataWordM(CShort(0), CShort(request.Data(0)))

                    Case IOS4DataTypeIDEnum.INT32
                        mDevice.SetDataLongM(CShort(0), CInt(request.Data(0)))

                    Case IOS4DataTypeIDEnum.REAL
                        mDevice.SetDataFloatM(CShort(0), CSng(request.Data(0)))
                End Select
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Handles the control's Complete event for the transaction started by StartRWRequest. The
    ''' Finally clears mRWRequest on every path, including dropped events, so the driver is free
    ''' for the next request.
    ''' </summary>
    Private Sub mDevice_Complete(ByVal sender As Object, ByVal e As AxRalraNix._DAsabtcpEvents_CompleteEvent) Handles mDevice.Complete
        Dim intResult As Short

        Try
            intResult = e.nResult

            ' A request cleared by CancelRWRequest ends up here, because its reference is
            ' already gone.
            If mRWRequest Is Nothing Then
                Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Warning, "IOS4-0022", _
                    "Complete() event dropped; RWRequest is Nothing", _
                    "CommDriver=ASABTCP")
                Exit Try
            End If
            ' Only a request in WaitingForResponse is completed. Any other request is released
            ' without changing its state.
            If mRWRequest.State <> RWRequest.RWRequestStateEnum.WaitingForResponse Then
                Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Warning, "IOS4-0023", _
                    "Complete() event dropped; request is in an unexpected state", _
                    "State=" & mRWRequest.State.ToString, _
                    "CommDriver=ASABTCP")
                mRWRequest = Nothing
                Exit Try
            End If

            'We have the result code.  Let's handle it.
            If intResult <> 0 Then
                ' The device's comm status changes only for result codes that indicate a
                ' connection failure. Other failures leave it as it was.
                Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Warning, "IOS4-0024", _
                    ASErrors.CvtResultCodeToString_ASABTCP(intResult, mRWRequest.PLCType), _
                    "Requestor=" & mRWRequest.Requestor, _
                    "Connection=" & mRWRequest.Connection.ToString, _
                    "Address=" & mRWRequest.DataAddress)
                mRWRequest.SetState(RWRequest.RWRequestStateEnum.Done_IOFailed)
                If mRWRequest.Device IsNot Nothing Then
                    'If the resultcode says "connection failure", we will set the commstatus of the owner device on behalf of the comm driver.
                    If ASErrors.DoesResultCodeIndicateConnectionFailure_ASABTCP(intResult, mRWRequest.PLCType) = True Then
                        mRWRequest.Device.SetCommStatus(Device.DeviceCommStatus.ConnectionFailure)
                    End If
                End If
            Else
                'Success
                If mRWRequest.RequestType = RWRequest.RWRequestTypeEnum.Read Then
                    'The request was a read operation.  We have to copy data from the OCX into the request.
                    '
                    'Copy the data from the driver to the request object:
                    Select Case mRWRequest.PLCType
                        Case "CLX"
                            CopyReadDataToRequestObject_CLX()
                        Case "PLC5", "SLC5"
                            CopyReadDataToRequestObject_PLC5AndSLC5()
                    End Select
                End If
                ' This state is set only after the copy above, because the requestor is
                ' notified on this change and reads the data then.
                mRWRequest.SetState(RWRequest.RWRequestStateEnum.Done_Success)
                'blank the comm status of the owner device on behalf of the comm driver.
                'if the deviceobject already has this state, then it won't trigger an status change event
                If mRWRequest.Device IsNot Nothing Then mRWRequest.Device.SetCommStatus(Device.DeviceCommStatus.OK)

            End If
        Catch ex As Exception
            If mRWRequest Is Nothing Then
                Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Warning, "IOS4-0025", ex.Message)
            Else
                ' The failure state overwrites any state already set, Done_Success included if
                ' the comm status update threw.
                Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.IOS4Warning, "IOS4-0026", ex.Message, _
                    "Requestor=" & mRWRequest.Requestor, _
                    "Connection=" & mRWRequest.Connection.ToString, _
                    "Address=" & mRWRequest.DataAddress)
                mRWRequest.SetState(RWRequest.RWRequestStateEnum.Done_IOFailed)
            End If
        Finally
            'Release the driver.
            mRWRequest = Nothing
        End Try
    End Sub

End Class
