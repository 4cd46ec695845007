Imports System.Collections.Generic
Imports Privelin.IOS4
Imports Privelin.IOS4.RWRequest.RWRequestStateEnum

''' <summary>
''' One test a job: config loading, each driver's tag types, scaling, requests that can't run.
''' </summary>
Public Class IOS4JobTests

    ''' <summary>
    ''' Wraps the given elements in an IOS4 root, which is the XML text an IOS4Run is built from.
    ''' </summary>
    Private Shared Function Config(ParamArray parts() As String) As String
        Return "<IOS4>" & String.Concat(parts) & "</IOS4>"
    End Function

    ''' <summary>
    ''' Each row pairs a tag name with the text its read must return. Rows run in order, and the
    ''' first mismatch fails the test.
    ''' </summary>
    Private Shared Sub ReadEach(run As IOS4Run, values(,) As String)
        For i As Integer = 0 To values.GetUpperBound(0)
            Assert.Equal(values(i, 1), run.Read(values(i, 0)))
        Next
    End Sub

    ''' <summary>
    ''' Each row is written and then read back straight away. A later row for the same tag, such as
    ''' M going to 1 and then 0, checks both values.
    ''' </summary>
    Private Shared Sub WriteAndReadBack(run As IOS4Run, values(,) As String)
        For i As Integer = 0 To values.GetUpperBound(0)
            Assert.True(run.Write(values(i, 0), values(i, 1)), "write " & values(i, 0))
            Assert.Equal(values(i, 1), run.Read(values(i, 0)))
        Next
    End Sub

    <Fact>
    Public Sub LoadFromXML_LoadsDevicesTagsAndDuplication_AndReportsWhatItCannotLoad()
        ' SLC2 copies SLC's settings under a new name, with the driver name in lower case, and the
        ' run goes on to use it.
        Dim slc2 As String = IOS4Run.SLC.Replace(">SLC<", ">SLC2<").Replace("ASABTCP", "asabtcp")
        Using run As New IOS4Run(Config(IOS4Run.SLC, slc2, IOS4Run.Tag("A_Flow", "SLC", "N7:10", "INT16"),
                                        IOS4Run.Tag("Lost", "NoSuchDevice", "N7:11", "INT16"),
                                        "<CDeviceTagDuplication><SourceDevice>SLC</SourceDevice><SourceTagPrefix>A_</SourceTagPrefix>" &
                                        "<TargetDevice>SLC2</TargetDevice><TargetTagPrefix>B_</TargetTagPrefix></CDeviceTagDuplication>"))
            ' The duplication made B_Flow on SLC2 from A_Flow by swapping the prefix A_ for B_.
            ' Looking it up as b_flow shows that tag names ignore case.
            Assert.Equal("SLC2", run.Main.Tags("b_flow").DeviceName)
            ' Writing 77 through A_Flow and reading it from B_Flow shows that both tags reach the
            ' same address through devices with the same settings.
            Assert.True(run.Write("A_Flow", "77"))
            Assert.Equal("77", run.Read("B_Flow"))
            ' A tag on an undefined device still loads, but it reads as -err- and a message is
            ' recorded.
            Assert.Equal("-err-", run.Read("Lost"))
            Assert.True(run.HasMessage("IOS4-0043"))
        End Using
        Using run As New IOS4Run(Nothing)
            Assert.True(run.HasMessage("IOS4-0039"))
        End Using
        ' The last element is malformed XML. The tag before it is still kept, and a message is
        ' recorded.
        Using run As New IOS4Run(Config(IOS4Run.SLC, IOS4Run.Tag("Good", "SLC", "N7:12", "INT16"), "<CTag><Name>Bad</Oops>"))
            Assert.True(run.Main.Tags.Contains("Good"))
            Assert.True(run.HasMessage("IOS4-0054"))
        End Using
    End Sub

    <Fact>
    Public Sub GEDriver_WritesAndReadsEachType()
        Using run As New IOS4Run(Config(IOS4Run.GE, IOS4Run.Tag("I16", "GE1", "%R1", "INT16"), IOS4Run.Tag("I32", "GE1", "%R2", "INT32"),
                                        IOS4Run.Tag("R", "GE1", "%R4", "REAL"), IOS4Run.Tag("B", "GE1", "%R6 Bit03", "BIT"),
                                        IOS4Run.Tag("M", "GE1", "%M13", "INT8"), IOS4Run.Tag("T", "GE1", "%T2", "INT8"),
                                        IOS4Run.Tag("PI", "GE1", "%R40", "INT16"), IOS4Run.Tag("PB", "GE1", "%R41 Bit03", "BIT"), IOS4Run.Tag("PM", "GE1", "%M21", "INT8")))
            ' These tags are only read, never written, so their values must already be held at
            ' those addresses.
            ReadEach(run, {{"PI", "-7"}, {"PB", "1"}, {"PM", "1"}})
            ' M is written 1 and then 0, so the bit is shown to clear as well as set.
            WriteAndReadBack(run, {{"I16", "-1234"}, {"I32", "123456789"}, {"R", "2.5"}, {"B", "1"}, {"M", "1"}, {"T", "1"}, {"M", "0"}})
        End Using
    End Sub

    <Fact>
    Public Sub ModbusDriver_WritesAndReadsRegistersAndCoils()
        Using run As New IOS4Run(Config(IOS4Run.MBH, IOS4Run.MBC, IOS4Run.Tag("H", "MBH", "40001", "INT16"), IOS4Run.Tag("C", "MBC", "00003", "BIT"),
                                        IOS4Run.Tag("PH", "MBH", "40010", "INT16"), IOS4Run.Tag("PC", "MBC", "00010", "BIT")))
            ReadEach(run, {{"PH", "99"}, {"PC", "1"}})
            ' Coil C goes 1 and then 0 for the same reason as the GE bit.
            WriteAndReadBack(run, {{"H", "-321"}, {"C", "1"}, {"C", "0"}})
        End Using
    End Sub

    <Fact>
    Public Sub ABDriver_WritesAndReadsSLC5FilesAndCLXTags()
        Using run As New IOS4Run(Config(IOS4Run.SLC, IOS4Run.CLX, IOS4Run.Tag("N", "SLC", "N7:0", "INT16"), IOS4Run.Tag("F", "SLC", "F8:0", "REAL"),
                                        IOS4Run.Tag("B", "SLC", "B3:0/5", "BIT"), IOS4Run.Tag("Run", "CLX", "Run", "BOOL"),
                                        IOS4Run.Tag("Count", "CLX", "Count", "INT32"), IOS4Run.Tag("Level", "CLX", "Level", "REAL"),
                                        IOS4Run.Tag("Text", "CLX", "Text", "LOGIXSTRING24"), IOS4Run.Tag("PN", "SLC", "N7:40", "INT16"),
                                        IOS4Run.Tag("PB", "SLC", "B3:4/2", "BIT"), IOS4Run.Tag("PS", "CLX", "Msg", "LOGIXSTRING24"),
                                        IOS4Run.Tag("Small", "CLX", "Small", "INT8")))
            ReadEach(run, {{"PS", "Hello IOS4"}, {"PN", "5"}, {"PB", "1"}})
            ' Count -70000 is out of INT16 range, so it needs the full INT32 width. Small -100
            ' checks a signed INT8.
            WriteAndReadBack(run, {{"N", "4321"}, {"F", "-1.5"}, {"B", "1"}, {"Run", "1"}, {"Count", "-70000"}, {"Level", "12.25"}, {"Text", "Stack 2 purge"}, {"Small", "-100"}})
        End Using
    End Sub

    <Fact>
    Public Sub Scaling_MapsRawToResultOnReadAndBackOnWrite()
        Using run As New IOS4Run(Config(IOS4Run.SLC, IOS4Run.Tag("Flow", "SLC", "N7:20", "INT16",
                                        "<RawMin>0</RawMin><RawMax>4095</RawMax><ResultMin>0</ResultMin><ResultMax>100</ResultMax><ResultDecimals>1</ResultDecimals>")))
            Dim flow As ITag = run.Main.Tags("Flow")
            ' Raw 0..4095 maps to 0..100 with one decimal. Writing 50 gives 50 × 4095 / 100 =
            ' 2047.5, stored as 2048, which reads back as 50.0.
            Assert.True(run.Write("Flow", "50"))
            Assert.Equal("50.0", run.Read("Flow"))
            Assert.Equal("2048", flow.RawValue)
            ' Raw 1000 reads as 1000 × 100 / 4095 = 24.42, shown as 24.4.
            Assert.True(run.Write("Flow", "1000", raw:=True))
            Assert.Equal("24.4", run.Read("Flow"))
            ' 150 lies above ResultMax, and the raw value ends at RawMax, 4095.
            Assert.True(run.Write("Flow", "150"))
            run.Read("Flow")
            Assert.Equal("4095", flow.RawValue)
        End Using
    End Sub

    ''' <summary>
    ''' Builds a request on the named device for size INT16 values, made an array when size is above
    ''' 1. The caller runs it.
    ''' </summary>
    Private Shared Function Request(run As IOS4Run, device As String, address As String, Optional size As Integer = 1) As RWRequest
        Return New RWRequest("test", run.Main.Devices.Item(device), address, New DataObject(IOS4DataTypeIDEnum.INT16, size > 1, size))
    End Function

    ''' <summary>
    ''' Packs the values into a DataObject of the given type, an array when there is more than one
    ''' value, and runs it as an Unscheduled write, returning the finished request.
    ''' </summary>
    Private Shared Function Write(run As IOS4Run, device As String, address As String, type As IOS4DataTypeIDEnum, ParamArray values() As String) As RWRequest
        Dim data As New DataObject(type, values.Length > 1, values.Length)
        For i As Integer = 0 To values.Length - 1
            data(i) = values(i)
        Next
        Return run.Run(New RWRequest("test", run.Main.Devices.Item(device), address, data, RWRequest.RWRequestPriorityEnum.Unscheduled, RWRequest.RWRequestTypeEnum.Write))
    End Function

    ''' <summary>
    ''' Each bad request must end in its own state, and the successful requests in between show that
    ''' the queue still runs.
    ''' </summary>
    <Fact>
    Public Sub RequestsThatCannotRun_EndWithTheirStateAndMessage_AndTheQueueGoesOn()
        ' Three devices are made from copies: X with an unknown driver name, Down pointing at an
        ' .invalid host that cannot resolve, and MBI on input registers.
        Dim unknownDriver As String = IOS4Run.SLC.Replace(">SLC<", ">X<").Replace("ASABTCP", "FOO")
        Dim down As String = IOS4Run.MBH.Replace(">MBH<", ">Down<").Replace("127.0.0.1", "nowhere.invalid")
        Dim inputs As String = IOS4Run.MBH.Replace(">MBH<", ">MBI<").Replace("HoldingRegister", "InputRegister")
        Using run As New IOS4Run(Config(IOS4Run.GE, IOS4Run.SLC, IOS4Run.MBH, unknownDriver, down, inputs))
            Assert.Equal(Done_BadSetup, run.Run(Request(run, "X", "N7:0")).State)
            Assert.True(run.HasMessage("IOS4-0044"))
            Assert.Equal(Done_BadSetup, run.Run(Request(run, "GE1", "%Rxx")).State)
            Assert.True(run.HasMessage("IOS4-0351"))
            ' A good GE read right after the bad address shows the device still serves requests.
            Assert.Equal(Done_Success, run.Run(Request(run, "GE1", "%R1")).State)
            Assert.Equal(Done_BadSetup, run.Run(Request(run, "SLC", "X9:0")).State)
            Assert.True(run.HasMessage("IOS4-0067"))
            ' A read of 101 values is refused, while 100 succeed.
            Assert.Equal(Done_BadSetup, run.Run(Request(run, "MBH", "40001", 101)).State)
            Assert.True(run.HasMessage("IOS4-0079"))
            Assert.Equal(Done_Success, run.Run(Request(run, "MBH", "40001", 100)).State)
            ' Writes the device cannot take: input registers, and bit arrays on word-only paths.
            Assert.Equal(Done_BadSetup, Write(run, "MBI", "30001", IOS4DataTypeIDEnum.INT16, "5").State)
            Assert.True(run.HasMessage("IOS4-0096"))
            Assert.Equal(Done_BadSetup, Write(run, "MBH", "40020", IOS4DataTypeIDEnum.BIT, "1", "1").State)
            Assert.True(run.HasMessage("IOS4-0085"))
            ' A two-bit array write on a GE register bit is refused just like the Modbus one.
            Assert.Equal(Done_BadSetup, Write(run, "GE1", "%R7 Bit01", IOS4DataTypeIDEnum.BIT, "1", "1").State)
            ' The address abc ends as Done_IOFailed, not Done_BadSetup.
            Assert.Equal(Done_IOFailed, run.Run(Request(run, "MBH", "abc")).State)
            Assert.True(run.HasMessage("IOS4-0024"))

            ' A device that cannot connect fails the request and has its CommStatus set to
            ' ConnectionFailure.
            Assert.Equal(Done_IOFailed, run.Run(Request(run, "Down", "40001")).State)
            Assert.Equal(Device.DeviceCommStatus.ConnectionFailure, run.Main.Devices.Item("Down").CommStatus)
            Dim messages As Integer = run.Messages.Count
            ' A second failure on the same down device adds no new message.
            Assert.Equal(Done_IOFailed, run.Run(Request(run, "Down", "40001")).State)
            Assert.Equal(messages, run.Messages.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Write_IsQueuedWithItsPriority()
        ' Queued before the queue's first tick, an HMI read goes before a Scheduled write.
        Using run As New IOS4Run(Config(IOS4Run.SLC, IOS4Run.Tag("A", "SLC", "N7:30", "INT16"), IOS4Run.Tag("B", "SLC", "N7:31", "INT16")))
            Dim order As New List(Of String)
            AddHandler run.Main.Tags("A").ReadComplete, Sub(s, e) order.Add("read")
            AddHandler run.Main.Tags("B").WriteComplete, Sub(s, e) order.Add("write")
            run.Main.Tags("B").Write("1", RWRequest.RWRequestPriorityEnum.Scheduled)
            run.Main.Tags("A").Read(RWRequest.RWRequestPriorityEnum.HMI)
            ' The result of this wait is not asserted; if an event is missing, the comparison of
            ' the list below fails.
            IOS4Run.PumpUntil(Function() order.Count = 2)
            Assert.Equal({"read", "write"}, order)
        End Using
    End Sub

End Class
