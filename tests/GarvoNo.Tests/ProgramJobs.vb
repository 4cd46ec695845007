Imports System.IO
Imports System.Threading
Imports Breeze.General
Imports Privelin.RealView.GarvoNo
Imports Privelin.Realview.HMIControls

''' <summary>
''' The jobs of the GarvoNo program, run as a user runs them: MainForm is shown and its Load takes
''' the config file from the first command-line argument. In the test host that argument is the
''' host's own first option, so each test puts the config it wants under that name (or none).
''' The PLC is the ASABTCP stand-in of stubs/CommControls, preloaded once for this process.
''' </summary>
Public Class ProgramJobs

    ''' <summary>
    ''' The test host's first argument, made absolute; MainForm's Load takes its config from the
    ''' same argument, so whatever file is written at this path is the config the program starts
    ''' with.
    ''' </summary>
    Private Shared ReadOnly ArgConfigPath As String = Path.GetFullPath(Environment.GetCommandLineArgs()(1))
    ''' <summary>
    ''' Copied to ArgConfigPath to start the program, and loaded directly by ReadPlc and WritePlc.
    ''' </summary>
    Private Shared ReadOnly ShippedConfig As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IOS4Config.xml")

    ''' <summary>
    ''' Runs once before any test: writes host, tag and value lines to a temp file and names it in
    ''' REALVIEW_PLC_PRELOAD. The later tests expect these values on the screens (12.5, 7.25, 1 and
    ''' the out-of-service caption).
    ''' </summary>
    Shared Sub New()
        Dim preload As String = Path.Combine(Path.GetTempPath(), "garvono-tests-preload.txt")
        File.WriteAllText(preload, String.Join(vbLf, _
            "127.0.0.1 Stack.NOx.ValueO2Corr 12.5", _
            "127.0.0.1 Unit.Data.TurbineOnline 1", _
            "127.0.0.1 SCR.NOx.ValueNonCalCorrected 7.25", _
            "127.0.0.1 Stack.NH3InjManual.Value 1", _
            "127.0.0.1 Unit.Data.Megawatts.MC 13", _
            "127.0.0.1 Stack.Status.OutOfService 1", _
            "127.0.0.1 Stack.Control.OutOfService 0"))
        Environment.SetEnvironmentVariable("REALVIEW_PLC_PRELOAD", preload)
    End Sub

    ''' <summary>
    ''' Keeps the UI thread handling messages for ms milliseconds, so timers and pending tag reads
    ''' and writes can complete; a plain Sleep would hold them back.
    ''' </summary>
    Private Shared Sub Pump(ByVal ms As Integer)
        Dim t As DateTime = Now.AddMilliseconds(ms)
        While Now < t
            Application.DoEvents()
            Thread.Sleep(5)
        End While
    End Sub

    ''' <summary>
    ''' Polls between pumps until done is true or ms runs out; the last done() call gives the
    ''' condition one more check after the deadline.
    ''' </summary>
    Private Shared Function PumpUntil(ByVal done As Func(Of Boolean), Optional ByVal ms As Integer = 10000) As Boolean
        Dim t As DateTime = Now.AddMilliseconds(ms)
        While Now < t
            If done() Then Return True
            Application.DoEvents()
            Thread.Sleep(5)
        End While
        Return done()
    End Function

    ''' <summary>
    ''' Overwrites any leftover config, then pumps 300 ms after Show so Load has run before a test
    ''' touches the form.
    ''' </summary>
    Private Shared Function StartProgram() As MainForm
        File.Copy(ShippedConfig, ArgConfigPath, True)
        Dim f As New MainForm
        f.Show()
        Pump(300)
        Return f
    End Function

    Private Shared Function Tabs(ByVal f As MainForm) As TabControl
        ' Single fails unless the form holds exactly one top-level TabControl.
        Return f.Controls.OfType(Of TabControl)().Single()
    End Function

    ''' <summary>Selects the tab with this caption, as a click on it does, and returns its screen.</summary>
    Private Shared Function ShowTab(ByVal f As MainForm, ByVal caption As String) As Control
        Dim tc As TabControl = Tabs(f)
        ' Setting SelectedIndex switches tabs the way a click on the caption does; the screen is
        ' taken to be the page's first control.
        tc.SelectedIndex = tc.TabPages.Cast(Of TabPage)().ToList().FindIndex(Function(p) p.Text = caption)
        Return tc.SelectedTab.Controls(0)
    End Function

    Private Shared Function Find(Of T As Control)(ByVal screen As Control, ByVal name As String) As T
        ' Searches every descendant, and Single requires the name to be unique below the screen.
        Return CType(screen.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>The tag's value as the PLC holds it, read through a server of its own.</summary>
    Private Shared Function ReadPlc(ByVal tagName As String) As String
        ' A separate IOS4 server loaded from the shipped config reads the tag, so the check does
        ' not depend on the form's own reads; it waits until the read is no longer pending.
        Dim ios As New Privelin.IOS4.Main
        ios.LoadFromXML(ShippedConfig)
        Dim tag = ios.Tags(tagName)
        tag.Read()
        PumpUntil(Function() Not tag.IsReadPending)
        Return tag.Value
    End Function

    ''' <summary>
    ''' Written through a separate server, so the form can only see the new value through its own
    ''' refresh.
    ''' </summary>
    Private Shared Sub WritePlc(ByVal tagName As String, ByVal value As String)
        Dim ios As New Privelin.IOS4.Main
        ios.LoadFromXML(ShippedConfig)
        Dim tag = ios.Tags(tagName)
        tag.Write(value)
        PumpUntil(Function() Not tag.IsWritePending)
    End Sub

    Private Shared Sub Click(ByVal c As Control)
        ' OnClick is protected: invoking it by reflection raises Click as a mouse click would, for
        ' controls checked without PerformClick.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Job1_StartsWithTheShippedConfigNamedOnTheCommandLine()
        ' Every message text is kept so the test can assert that no undefined-tag message was
        ' raised.
        Dim messages As New List(Of String)
        Dim h As New MessageEventHandler(Sub(s, e) messages.Add(e.Text))
        AddHandler MessageRaising.Message, h
        Dim f As MainForm = StartProgram()
        Try
            ShowTab(f, "Setup")
            ' Pumping after Setup is shown lets its controls read their tags, so any undefined tag
            ' has reported itself before the check.
            Pump(1500)
            Assert.Equal(New String() {"Overview", "Alarms / Status", "SCR Inlet NOx", "SCR Inlet O2", "Stack NOx/L", "Stack NOx/H", _
                                       "Stack CO/L", "Stack CO/H", "Stack O2", "Stack O2 CGA", "Setup"}, _
                         Tabs(f).TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
            Assert.Equal("RealView -QuavoNia Unit 2", f.Text)
            Assert.DoesNotContain(messages, Function(m) m.Contains("undefined tag"))
        Finally
            ' Removes the handler, closes the form and deletes the config, so the next test starts
            ' from the config it writes itself.
            RemoveHandler MessageRaising.Message, h
            f.Close()
            File.Delete(ArgConfigPath)
        End Try
    End Sub

    <Fact>
    Public Sub Job2_WithoutItsConfigShowsTheMessageAndCloses()
        ' With no file at the argument path, Load has no config to read.
        File.Delete(ArgConfigPath)
        ' The message box is the one modal form the program shows; the user closes it with OK.
        Dim boxTitle As String = Nothing
        ' A WinForms timer ticks on the UI thread during Pump; it records the title of each modal
        ' form and closes it, as the user's OK would, so the box does not leave the test waiting.
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        boxTitle = box.Text
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        Dim f As New MainForm
        f.Show()
        Pump(500)
        closer.Stop()
        Assert.NotNull(boxTitle)
        Assert.True(f.IsDisposed OrElse Not f.Visible)
        ' After the box closes, the form is expected to be gone or hidden, with its IOS never set.
        Assert.Null(f.IOS)
    End Sub

    <Fact>
    Public Sub Job3_ScreensShowPlcValuesAndRefreshEachSecond()
        Dim f As MainForm = StartProgram()
        Try
            Dim overview As Control = ShowTab(f, "Overview")
            ' Each screen's labels are polled until they show the preloaded values, up to 10 s
            ' each.
            Assert.True(PumpUntil(Function() Find(Of HMILabel)(overview, "HmiLabel3").Text = "12.5"))
            Assert.True(PumpUntil(Function() Find(Of HMIMultiStateLabel)(overview, "HmiMultiStateLabel15").Text = "Process Down"))
            Dim alarms As Control = ShowTab(f, "Alarms / Status")
            Assert.True(PumpUntil(Function() Find(Of HMIMultiStateLabel)(alarms, "HmiMultiStateLabel19").Text = "Turbine Online"))
            Dim scrNOx As Control = ShowTab(f, "SCR Inlet NOx")
            Assert.True(PumpUntil(Function() Find(Of HMILabel)(scrNOx, "HmiLabel7").Text = "7.25"))

            ' A new PLC value shows at a following refresh of the 1 s timer, with no other action.
            overview = ShowTab(f, "Overview")
            ' Lets the overview settle before the write; the new value must then appear within 4
            ' s, through the refresh alone.
            Pump(300)
            WritePlc("T.Stack.NOx.ValueO2Corr", "33.5")
            Assert.True(PumpUntil(Function() Find(Of HMILabel)(overview, "HmiLabel3").Text = "33.5", 4000))
        Finally
            f.Close()
            File.Delete(ArgConfigPath)
        End Try
    End Sub

    <Fact>
    Public Sub Job4_EditBoxesWriteTheTypedValue()
        Dim f As MainForm = StartProgram()
        Try
            Dim box As HMIEditBox = Find(Of HMIEditBox)(ShowTab(f, "Overview"), "HmiEditBox2")
            ' Waits for the preloaded 1, then uses Edit, the text box and Write in the order a
            ' user would; ReadPlc checks that the value reached the PLC, and the display box
            ' follows it.
            Assert.True(PumpUntil(Function() box.DisplayBox.Text = "1"))
            Click(box.EditButton)
            box.EditBox.Text = "42.5"
            Click(box.WriteButton)
            Pump(1500)
            Assert.Equal("42.5", ReadPlc("T.Stack.NH3InjManual.Value"))
            Assert.Equal("42.5", box.DisplayBox.Text)

            ' The SCR Inlet group of Setup sets the SCR analyzer's auto cal, not the Stack's.
            Dim scrMinute As HMIEditBox = Find(Of HMIEditBox)(ShowTab(f, "Setup"), "HmiEditBox9")
            ' Gives the Setup screen time to read its tags before the edit starts.
            Pump(500)
            Click(scrMinute.EditButton)
            scrMinute.EditBox.Text = "30"
            Click(scrMinute.WriteButton)
            Pump(1500)
            Assert.Equal("30", ReadPlc("T.SCR.Control.CalMM"))
        Finally
            f.Close()
            File.Delete(ArgConfigPath)
        End Try
    End Sub

    <Fact>
    Public Sub Job5_ButtonsWriteTheirValuesAndCaptionsFollowTheReadTags()
        Dim f As MainForm = StartProgram()
        Try
            Dim overview As Control = ShowTab(f, "Overview")
            Dim outOfService As HMILatchButton = Find(Of HMILatchButton)(overview, "HmiLatchButton1")
            ' The caption comes from the status tag preloaded as 1. The click writes 1 to the
            ' control tag, but the caption changes only once the status tag is set to 0, so it
            ' follows the read tag and not the click.
            Assert.True(PumpUntil(Function() outOfService.Text = "** Out of Service **"))
            Click(outOfService)
            Pump(500)
            Assert.Equal("1", ReadPlc("T.Stack.Control.OutOfService"))
            WritePlc("T.Stack.Status.OutOfService", "0")
            Assert.True(PumpUntil(Function() outOfService.Text = "In Service", 4000))

            ' A momentary button can use PerformClick; its click is expected to write 1 to the
            ' backflush control tag.
            Find(Of HMIMomentaryButton)(overview, "HmiMomentaryButton4").PerformClick()
            Pump(500)
            Assert.Equal("1", ReadPlc("T.Stack.Control.StartBackflush"))
        Finally
            f.Close()
            File.Delete(ArgConfigPath)
        End Try
    End Sub

    <Fact>
    Public Sub Job6_CtrlMShowsTheMessageWindow()
        Dim f As MainForm = StartProgram()
        Try
            MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "GARVONO-TEST", "Analyzer check message")
            ' Invokes OnKeyUp with Ctrl+M directly, as releasing the keys would; the visible
            ' message window's list must then hold the message raised just before.
            GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .Invoke(f, New Object() {New KeyEventArgs(Keys.Control Or Keys.M)})
            Pump(300)
            Dim w As MessageWindow = Application.OpenForms.OfType(Of MessageWindow)().Single(Function(x) x.Visible)
            Assert.Contains(w.Controls.OfType(Of ListBox)().Single().Items.Cast(Of Object)(), Function(i) i.ToString().Contains("Analyzer check message"))
            w.Close()
        Finally
            f.Close()
            File.Delete(ArgConfigPath)
        End Try
    End Sub

End Class
