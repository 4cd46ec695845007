Imports System.Collections.Generic
Imports Privelin.IOS4
Imports Privelin.IOS4.IOS4DataTypeIDEnum
Imports Privelin.IOS4.RWRequest.RWRequestStateEnum
Imports Privelin.IOS4.RWRequest.RWRequestPriorityEnum

''' <summary>
''' The rules the jobs rest on: address parsing per driver, which result codes mark a device down
''' and when it is tried again, the queue's order, scaling edges, config loading.
''' </summary>
Public Class IOS4RuleTests

    ''' <summary>
    ''' Wraps config fragments in the IOS4 root element, so each test can build a whole config from
    ''' device and tag strings.
    ''' </summary>
    Private Shared Function Config(ParamArray parts() As String) As String
        Return "<IOS4>" & String.Concat(parts) & "</IOS4>"
    End Function

    ''' <summary>
    ''' Builds a one-element request on the named device: giving a write value makes it a write of
    ''' that value, and leaving it Nothing makes it a read.
    ''' </summary>
    Private Shared Function Request(run As IOS4Run, device As String, address As String, type As IOS4DataTypeIDEnum,
                                    Optional writeValue As String = Nothing, Optional priority As RWRequest.RWRequestPriorityEnum = Unscheduled) As RWRequest
        Dim data As New DataObject(type, False, 1)
        If writeValue IsNot Nothing Then data(0) = writeValue
        Return New RWRequest("test", run.Main.Devices.Item(device), address, data, priority,
                             If(writeValue Is Nothing, RWRequest.RWRequestTypeEnum.Read, RWRequest.RWRequestTypeEnum.Write))
    End Function

    ''' <summary>
    ''' A message code as expected means the request is refused with that message; else it reads that value.
    ''' </summary>
    Private Shared Sub CheckRead(run As IOS4Run, device As String, address As String, type As IOS4DataTypeIDEnum, expected As String)
        Dim done As RWRequest = run.Run(Request(run, device, address, type))
        ' Any expected value that starts with IOS, IOS2 codes as well as IOS4 ones, is taken as
        ' the code of a refusal rather than as a value to read.
        If expected.StartsWith("IOS") Then
            Assert.Equal(Done_BadSetup, done.State)
            ' The raised messages are added to the failure text, so a wrong code shows which
            ' messages came instead.
            Assert.True(run.HasMessage(expected), expected & " not raised:" & run.MessageTexts())
        Else
            Assert.Equal(Done_Success, done.State)
            Assert.Equal(expected, done.DataString)
        End If
    End Sub

    ' Preloaded: %R40 = -7 (&HFFF9), %R41 = 8 (bit 3), %M21 = 1.
    <Theory>
    <InlineData("%r41 bit03", BIT, "1")>
    <InlineData("%R41Bit3", BIT, "1")>
    <InlineData("%R40 Bit15", BIT, "1")>
    <InlineData(" %R40 ", INT16, "-7")>
    <InlineData("%R41 Bit16", BIT, "IOS4-0343a")>
    <InlineData("%R41", BIT, "IOS4-0343a")>
    <InlineData("%M21 Bit01", BIT, "IOS4-0343c")>
    <InlineData("%M21", INT16, "IOS4-0344")>
    <InlineData("%M21", REAL, "IOS2-0346")>
    <InlineData("%R41", INT8, "IOS2-0348")>
    Public Sub GEAddress_GivesRegisterElementAndBit_OrTheRequestIsRefused(address As String, type As IOS4DataTypeIDEnum, expected As String)
        ' Worked cases from the preload: %R41 = 8 has bit 3 set, so "bit03" reads 1 even in lower
        ' case; %R40 = -7 = &HFFF9 has bit 15 set; spaces around an address are ignored. Each
        ' remaining row must be refused with exactly its own code.
        Using run As New IOS4Run(Config(IOS4Run.GE))
            CheckRead(run, "GE1", address, type, expected)
        End Using
    End Sub

    ' Preloaded: N7:40 = 5 (bits 0 and 2), B3:4/2 = 1.
    <Theory>
    <InlineData("b3:4/2", BIT, "1")>
    <InlineData("N7:40/2", BIT, "1")>
    <InlineData("N7:40", REAL, "IOS4-0063")>
    <InlineData("F8:0", INT16, "IOS4-0065")>
    Public Sub ABAddress_GivesFileTypeAndBit_OrTheRequestIsRefused(address As String, type As IOS4DataTypeIDEnum, expected As String)
        ' N7:40 = 5 = binary 101, so bit 2 reads 1; the lower-case file letter in "b3:4/2" is
        ' accepted as well.
        Using run As New IOS4Run(Config(IOS4Run.SLC))
            CheckRead(run, "SLC", address, type, expected)
        End Using
    End Sub

    <Fact>
    Public Sub ABBitWrite_ChangesOnlyItsBit_Bit15Included_AndNeedsABitFrom0To15()
        ' Setting bits 15 and 0 of B3:6 gives &H8001, which reads as the signed 16-bit value
        ' -32767. Clearing bit 15 then leaves 1, which shows bit 0 was kept.
        Using run As New IOS4Run(Config(IOS4Run.SLC))
            Assert.Equal(Done_Success, run.Run(Request(run, "SLC", "B3:6/15", BIT, "1")).State)
            Assert.Equal(Done_Success, run.Run(Request(run, "SLC", "B3:6/0", BIT, "1")).State)
            CheckRead(run, "SLC", "B3:6", INT16, "-32767")
            Assert.Equal(Done_Success, run.Run(Request(run, "SLC", "B3:6/15", BIT, "0")).State)
            CheckRead(run, "SLC", "B3:6", INT16, "1")
            ' A bit write with no bit number, and one with bit 16, must each be refused with its
            ' own code.
            Assert.Equal(Done_BadSetup, run.Run(Request(run, "SLC", "B3:6", BIT, "1")).State)
            Assert.True(run.HasMessage("IOS4-0068"))
            Assert.Equal(Done_BadSetup, run.Run(Request(run, "SLC", "B3:6/16", BIT, "1")).State)
            Assert.True(run.HasMessage("IOS4-0069"))
        End Using
    End Sub

    ' Can't connect (the stand-in's code 1) marks the device down; a bad address (code 3) does not.
    <Theory>
    <InlineData("GE1", "%R1", True)>
    <InlineData("SLC", "N7:0", True)>
    <InlineData("CLX", "NoSuchTag", False)>
    Public Sub ResultCodes_OnlyAConnectionFailureMarksTheDeviceDown(deviceName As String, address As String, down As Boolean)
        Using run As New IOS4Run(Config(IOS4Run.GE.Replace("127.0.0.1", "nowhere.invalid"), IOS4Run.SLC.Replace("127.0.0.1", "nowhere.invalid"), IOS4Run.CLX))
            Assert.Equal(Done_IOFailed, run.Run(Request(run, deviceName, address, INT16)).State)
            Assert.Equal(down, run.Main.Devices.Item(deviceName).CommStatus = Device.DeviceCommStatus.ConnectionFailure)
            ' After a bad-address failure the same device still takes a write, so it was not held
            ' as down.
            If Not down Then Assert.Equal(Done_Success, run.Run(Request(run, deviceName, "NewTag", INT16, "3")).State)
        End Using
    End Sub

    <Fact>
    Public Sub DeviceDown_IsTriedAgainAfterFiveSeconds_ThenHeldForFiveMore()
        ' MBH cannot connect, so the first request fails and raises one IOS4-0024.
        Using run As New IOS4Run(Config(IOS4Run.MBH.Replace("127.0.0.1", "nowhere.invalid")))
            Dim failures As Func(Of Integer) = Function() run.Messages.FindAll(Function(m) m.SourceLocation = "IOS4-0024").Count
            run.Run(Request(run, "MBH", "40001", INT16))
            ' Waits just past the five seconds; the status going back to Unknown shows the device
            ' is offered for another try.
            Threading.Thread.Sleep(5100)
            Assert.Equal(Device.DeviceCommStatus.Unknown, run.Main.Devices.Item("MBH").CommStatus)
            Assert.Equal(Done_IOFailed, run.Run(Request(run, "MBH", "40001", INT16)).State)
            ' The retry really attempted the connection again, so a second IOS4-0024 appears.
            Assert.Equal(2, failures())
            ' A request made right after the failed retry also fails, but the count stays at 2: no
            ' new attempt is made while the device is held down again.
            Assert.Equal(Done_IOFailed, run.Run(Request(run, "MBH", "40001", INT16)).State)
            Assert.Equal(2, failures())
        End Using
    End Sub

    <Fact>
    Public Sub Queue_TimeSensitiveFirst_ThenHMIScheduledUnscheduledInTurn_AndNoRequestTwice()
        Using run As New IOS4Run(Config(IOS4Run.SLC))
            Dim order As New List(Of String)
            Dim requests As New List(Of RWRequest)
            ' Queued before the first tick; the letter gives the priority: Unscheduled, Scheduled, HMI, TimeSensitive.
            For Each name As String In {"S1", "U1", "H1", "S2", "H2", "T1", "U2", "T2"}
                ' IndexOf maps U, S, H and T to 0 to 3, taken as the priority values in that
                ' order. Each request reads its own register, N7:0 to N7:7.
                Dim priority As RWRequest.RWRequestPriorityEnum = CType("USHT".IndexOf(name(0)), RWRequest.RWRequestPriorityEnum)
                Dim r As RWRequest = Request(run, "SLC", "N7:" & requests.Count, INT16, priority:=priority)
                AddHandler r.Complete, Sub(s, e) order.Add(name)
                requests.Add(r)
                ' All eight go straight onto the queue instead of through Run, so the queue holds
                ' the whole set before it serves any of them.
                r.Device.RequestQueue.AddRequestToQueue(r)
            Next
            ' Queuing H1 a second time must raise IOS4-0035. The order must still end with exactly
            ' eight names, so the duplicate is not served.
            requests(2).Device.RequestQueue.AddRequestToQueue(requests(2))
            Assert.True(run.HasMessage("IOS4-0035"))
            IOS4Run.PumpUntil(Function() order.Count = requests.Count)
            ' Both T requests come first. HMI, Scheduled and Unscheduled then take one request
            ' each in turn: H1, S1, U1, then H2, S2, U2.
            Assert.Equal({"T1", "T2", "H1", "S1", "U1", "H2", "S2", "U2"}, order)
        End Using
    End Sub

    ''' <summary>
    ''' Builds a run with the SLC device and one tag T that carries the given ranges and decimals. A
    ''' REAL tag goes to F8:30 and any other type to N7:50.
    ''' </summary>
    Private Shared Function Scaled(rawMin As Single, rawMax As Single, resultMin As Single, resultMax As Single, decimals As Integer, Optional type As String = "INT16") As IOS4Run
        Return New IOS4Run(Config(IOS4Run.SLC, IOS4Run.Tag("T", "SLC", If(type = "REAL", "F8:30", "N7:50"), type,
            "<RawMin>" & rawMin & "</RawMin><RawMax>" & rawMax & "</RawMax><ResultMin>" & resultMin & "</ResultMin><ResultMax>" &
            resultMax & "</ResultMax><ResultDecimals>" & decimals & "</ResultDecimals>")))
    End Function

    <Theory>
    <InlineData(0, 0, 0, 100, 1, "1000", "1000")>
    <InlineData(0, 4095, 0, 0, 1, "1000", "1000")>
    Public Sub Read_ScalesRawToResult_OnlyWhenBothRangesAreGiven(rawMin As Integer, rawMax As Integer, resultMin As Integer, resultMax As Integer, decimals As Integer, raw As String, expected As String)
        ' In the first row the raw range is 0 to 0, and in the second the result range is. Either
        ' way the raw 1000 is read back unchanged.
        Using run As IOS4Run = Scaled(rawMin, rawMax, resultMin, resultMax, decimals)
            Assert.True(run.Write("T", raw, raw:=True))
            Assert.Equal(expected, run.Read("T"))
        End Using
    End Sub

    <Fact>
    Public Sub Read_RoundsUnscaledRealsToTheirDecimals()
        ' With all four range bounds at zero no scaling applies, yet the REAL 2.5 is still shown
        ' with its two decimals as 2.50.
        Using run As IOS4Run = Scaled(0, 0, 0, 0, 2, "REAL")
            Assert.True(run.Write("T", "2.5"))
            Assert.Equal("2.50", run.Read("T"))
        End Using
    End Sub

    <Theory>
    <InlineData(4000, 0, 0, 100, "25", "3000")>
    Public Sub Write_ScalesResultToRaw_WithinTheRawRange(rawMin As Integer, rawMax As Integer, resultMin As Integer, resultMax As Integer, value As String, expectedRaw As String)
        ' Inverted raw range: 25 lies a quarter of the way through 0..100, so raw = 4000 + 0.25 ×
        ' (0 − 4000) = 3000.
        Using run As IOS4Run = Scaled(rawMin, rawMax, resultMin, resultMax, -1)
            Assert.True(run.Write("T", value))
            ' Reads once, so that RawValue is checked after a completed read from the device.
            run.Read("T")
            Assert.Equal(expectedRaw, run.Main.Tags("T").RawValue)
        End Using
    End Sub

    <Fact>
    Public Sub LoadFromXML_KeepsTheFirstOfEachName_SkipsUnknownElements_AndDropsWhatItCannotUse()
        ' The config holds an extra empty Note in SLC, a nested Note in MBH, and GE renamed to
        ' slc. It also has tags Flow and FLOW, a tag of raw type WORD, a tag with an empty name,
        ' and a duplication that names a device not in the config.
        Using run As New IOS4Run(Config(
                IOS4Run.SLC.Replace("<Name>", "<Note/><Name>"), IOS4Run.MBH.Replace("</CDevice>", "<Note><By>x</By></Note></CDevice>"),
                IOS4Run.GE.Replace("GE1", "slc"),
                IOS4Run.Tag("Flow", "SLC", "N7:1", "INT16"), IOS4Run.Tag("FLOW", "SLC", "N7:2", "INT16"),
                IOS4Run.Tag("Odd", "SLC", "N7:3", "WORD"), IOS4Run.Tag("", "SLC", "N7:4", "INT16"),
                "<CDeviceTagDuplication><SourceDevice>SLC</SourceDevice><SourceTagPrefix>F</SourceTagPrefix>" &
                "<TargetDevice>Nowhere</TargetDevice><TargetTagPrefix>G</TargetTagPrefix></CDeviceTagDuplication>"))
            ' SLC keeps its own driver, so the GE entry renamed slc did not replace it: device
            ' names match regardless of case, and the first one wins.
            Assert.Equal("ASABTCP", run.Main.Devices.Item("SLC").DriverName)
            Assert.True(run.Main.Devices.Contains("MBH"))
            ' Only SLC and MBH remain, because the renamed GE entry was dropped.
            Assert.Equal(2, run.Main.Devices.Count)
            ' Looking up "flow" finds the first tag, at N7:1, so tag names also match regardless
            ' of case.
            Assert.Equal("N7:1", run.Main.Tags("flow").Address)
            ' FLOW, the WORD tag and the nameless tag are all dropped, which leaves one tag.
            Assert.Equal(1, run.Main.Tags.Count)
            Assert.True(run.HasMessage("IOS4-0052"))
            Assert.True(run.HasMessage("IOS4-0060"))
        End Using
    End Sub

End Class
