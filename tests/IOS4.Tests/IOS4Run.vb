Imports System.Collections.Generic
Imports Breeze.General
Imports Privelin.IOS4

' The queues run on WinForms timers of the thread that made Main; one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs IOS4 as the programs join it (New Main, LoadFromXML), pumping this thread's message loop
''' until a read or write completes, and records the messages raised meanwhile.
''' </summary>
Friend Class IOS4Run
    Implements IDisposable

    Public ReadOnly Main As New Main
    Public ReadOnly Messages As New List(Of MessageEventArgs)

    Public Const GE As String = "<CDevice><Name>GE1</Name><Driver>ASGESRTP</Driver><DeviceType>GE</DeviceType><Connection><IP>127.0.0.1</IP></Connection></CDevice>"
    Public Const MBH As String = "<CDevice><Name>MBH</Name><Driver>ASMBTCP</Driver><DeviceType>MODBUS</DeviceType><Connection><IP>127.0.0.1</IP></Connection><Function>HoldingRegister</Function></CDevice>"
    Public Const MBC As String = "<CDevice><Name>MBC</Name><Driver>ASMBTCP</Driver><DeviceType>MODBUS</DeviceType><Connection><IP>127.0.0.1</IP></Connection><Function>OutputCoil</Function></CDevice>"
    Public Const SLC As String = "<CDevice><Name>SLC</Name><Driver>ASABTCP</Driver><DeviceType>SLC5</DeviceType><Connection><IP>127.0.0.1</IP></Connection></CDevice>"
    Public Const CLX As String = "<CDevice><Name>CLX</Name><Driver>ASABTCP</Driver><DeviceType>CLX</DeviceType><Connection><IP>127.0.0.1</IP><Port>44818</Port></Connection></CDevice>"

    ''' <summary>
    ''' PLC memory the stand-ins start with (their preload file, read when the first one is made),
    ''' so that reads are checked against values no write of the test put there.
    ''' </summary>
    Shared Sub New()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "ios4test-preload.txt")
        IO.File.WriteAllText(file, String.Join(vbLf, "127.0.0.1 %R40 -7", "127.0.0.1 %R41 8", "127.0.0.1 %M21 1",
            "127.0.0.1 40010 99", "127.0.0.1 00010 1", "127.0.0.1 N7:40 5", "127.0.0.1 B3:4/2 1", "127.0.0.1 Msg ""Hello IOS4"""))
        Environment.SetEnvironmentVariable("REALVIEW_PLC_PRELOAD", file)
    End Sub

    Public Shared Function Tag(name As String, device As String, address As String, rawType As String, Optional more As String = "") As String
        Return "<CTag><Name>" & name & "</Name><Device>" & device & "</Device><Address>" & address & "</Address><RawType>" & rawType & "</RawType>" & more & "</CTag>"
    End Function

    ''' <summary>
    ''' Loads the given text as the config file; Nothing loads a file that does not exist.
    ''' </summary>
    Public Sub New(xml As String)
        AddHandler MessageRaising.Message, AddressOf OnMessage
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "ios4test-" & Guid.NewGuid().ToString() & ".xml")
        If xml IsNot Nothing Then IO.File.WriteAllText(file, xml)
        Main.LoadFromXML(file)
        IO.File.Delete(file)
    End Sub

    Private Sub OnMessage(sender As Object, e As MessageEventArgs)
        Messages.Add(e)
    End Sub

    Public Function HasMessage(code As String) As Boolean
        Return Messages.Exists(Function(m) m.SourceLocation = code)
    End Function

    Public Function MessageTexts() As String
        Return String.Concat(Messages.Select(Function(m) vbLf & m.Text))
    End Function

    Public Shared Sub PumpUntil(done As Func(Of Boolean), Optional timeoutMsec As Integer = 5000)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        While Not done() AndAlso sw.ElapsedMilliseconds < timeoutMsec
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        End While
    End Sub

    Public Function Read(tagName As String) As String
        Dim tag As ITag = Main.Tags(tagName)
        Dim completed As Boolean = False
        Dim handler As ITag.ReadCompleteEventHandler = Sub(s, e) completed = True
        AddHandler tag.ReadComplete, handler
        tag.Read()
        PumpUntil(Function() completed)
        RemoveHandler tag.ReadComplete, handler
        Assert.True(completed, "no ReadComplete for " & tagName & MessageTexts())
        Return tag.Value
    End Function

    ''' <summary>
    ''' Writes (scaled, or raw) and waits for WriteComplete; returns whether the write succeeded.
    ''' </summary>
    Public Function Write(tagName As String, value As String, Optional raw As Boolean = False) As Boolean
        Dim tag As ITag = Main.Tags(tagName)
        Dim completed As Boolean = False
        Dim handler As ITag.WriteCompleteEventHandler = Sub(s, e) completed = True
        AddHandler tag.WriteComplete, handler
        If raw Then tag.WriteRaw(value) Else tag.Write(value)
        PumpUntil(Function() completed)
        RemoveHandler tag.WriteComplete, handler
        Assert.True(completed, "no WriteComplete for " & tagName & MessageTexts())
        Return Not tag.HasWriteError
    End Function

    ''' <summary>
    ''' Queues a request on its device's queue and waits until it is done.
    ''' </summary>
    Public Function Run(request As RWRequest) As RWRequest
        request.Device.RequestQueue.AddRequestToQueue(request)
        PumpUntil(Function() request.StateIsDone, 8000)
        Return request
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveHandler MessageRaising.Message, AddressOf OnMessage
        For i As Integer = 0 To Main.Queues.Count - 1
            Main.Queues.Item(i).Dispose()
        Next
    End Sub

End Class
