Imports System.Reflection
Imports Breeze.General
Imports Privelin.IOS4
Imports Privelin.Realview.HMIControls
Imports Privelin.RealView.Lorviza

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The jobs of Lorviza as a user does them: the program's MainForm with the shipped IOS4Config.xml named on its command line, against
''' the PLC stand-in (stubs/CommControls) whose memory is preloaded from a file.
''' </summary>
Public Class ProgramTests

    ''' <summary>
    ''' Protected instance members of Control, such as OnClick and OnKeyUp, are found only with
    ''' these flags.
    ''' </summary>
    Private Const NonPublic As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
    ''' <summary>
    ''' This is the test host's first command-line argument. MainForm's Load reads its config from
    ''' that argument, so Program copies the shipped file to this full path.
    ''' </summary>
    Private Shared ReadOnly ArgConfigPath As String = IO.Path.GetFullPath(Environment.GetCommandLineArgs()(1))
    Private Shared ReadOnly ShippedConfig As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IOS4Config.xml")
    ''' <summary>
    ''' Shared by every test, so each test records Messages.Count first and looks only at what came
    ''' after it.
    ''' </summary>
    Private Shared ReadOnly Messages As New List(Of MessageEventArgs)

    Shared Sub New()
        Dim preload As String = IO.Path.Combine(IO.Path.GetTempPath(), "lorviza-tests-preload.txt")
        IO.File.WriteAllLines(preload, {"127.0.0.1 Stack.NOx.Value 12.5", "127.0.0.1 Stack.Status.OutOfService 0",
                                        "127.0.0.1 Stack.Status.CalCheckInProgress 1", "127.0.0.1 Stack.Control.BackflushInterval 30"})
        Environment.SetEnvironmentVariable("REALVIEW_PLC_PRELOAD", preload)
        AddHandler MessageRaising.Message, Sub(s, e) Messages.Add(e)
    End Sub

    ''' <summary>
    ''' The program started as a user starts it: MainForm is shown and its Load takes the config from the first
    ''' command-line argument. In the test host that is the host's own first option, so the shipped file is put
    ''' under that name for the run and deleted afterwards.
    ''' </summary>
    Private Class Program
        Implements IDisposable
        ''' <summary>
        ''' The form is made before the config is copied. Its Load, which reads the config, runs
        ''' only when the constructor shows it.
        ''' </summary>
        Public ReadOnly Form As New MainForm

        Public Sub New()
            ' Overwrites any file already at the path, so a leftover copy cannot make the copy
            ' fail.
            IO.File.Copy(ShippedConfig, ArgConfigPath, True)
            Form.Show()
        End Sub

        ''' <summary>
        ''' Selects the matching tab as it goes, so the screen returned is also the one shown. The
        ''' tab's first control is taken as the screen, and Nothing is returned when no tab has that
        ''' text.
        ''' </summary>
        Public Function Screen(Of T As Control)(ByVal tabText As String) As T
            For Each page As TabPage In Form.ScreenTabControl.TabPages
                If page.Text = tabText Then Form.ScreenTabControl.SelectedTab = page : Return CType(page.Controls(0), T)
            Next
            Return Nothing
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Form.Close()
            ' Deleting the config after the form closes means no copy outlives the test.
            IO.File.Delete(ArgConfigPath)
        End Sub
    End Class

    ''' <summary>
    ''' Checks the condition before each pump. On timeout it returns False instead of throwing, so
    ''' callers assert with their own text. A condition that is never true turns it into a fixed
    ''' wait.
    ''' </summary>
    Private Shared Function PumpUntil(ByVal condition As Func(Of Boolean), Optional ByVal timeoutMs As Integer = 15000) As Boolean
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do Until condition()
            If sw.ElapsedMilliseconds > timeoutMs Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(2)
        Loop
        Return True
    End Function

    ''' <summary>What the PLC holds for the tag: read through IOS4 once no write is pending on it.</summary>
    Private Shared Function Fetch(ByVal ios As Main, ByVal tagName As String) As String
        Dim tag As ITag = ios.Tags(tagName)
        ' Waits for pending reads and writes to finish, so the new read shows what the PLC holds
        ' after them.
        Assert.True(PumpUntil(Function() Not tag.IsWritePending AndAlso Not tag.IsReadPending), tagName)
        Dim done As Boolean = False
        Dim handler As ITag.ReadCompleteEventHandler = Sub(s, e) done = True
        AddHandler tag.ReadComplete, handler
        tag.Read()
        Assert.True(PumpUntil(Function() done), tagName)
        RemoveHandler tag.ReadComplete, handler
        Return tag.Value
    End Function

    Private Shared Sub Invoke(ByVal ctrl As Control, ByVal method As String, ByVal e As EventArgs)
        ' Calls the protected handler through reflection, as a real click or key press would.
        GetType(Control).GetMethod(method, NonPublic).Invoke(ctrl, New Object() {e})
    End Sub

    <Fact>
    Public Sub StartsWithTheConfigNamedOnTheCommandLineAndAllTabsTitledForTheUnit()
        Dim before As Integer = Messages.Count
        Using p As New Program
            ' Loading the shipped config must raise no IOS4 message with either of the two low
            ' category bits set.
            Assert.DoesNotContain(Messages.Skip(before), Function(m) m.SourceLocation.StartsWith("IOS4") AndAlso (CInt(m.Category) And 3) <> 0)
            Assert.Equal("Minetor Turbine 2 RealView", p.Form.Text)
            Assert.Equal({"Overview - Unit 2", "Alarms / Status", "Stack NOx/L", "Stack NOx/H", "Stack CO/L", "Stack CO/H", "Stack O2",
                          "Setup", "Temperatures", "Cal Sequence"},
                         p.Form.ScreenTabControl.TabPages.Cast(Of TabPage).Select(Function(t) t.Text).ToArray())
            ' Each tab is shown for 200 ms so its screen binds and reads its tags. An undefined
            ' tag would then raise a message, which is checked after the form has closed.
            For Each page As TabPage In p.Form.ScreenTabControl.TabPages
                p.Form.ScreenTabControl.SelectedTab = page
                PumpUntil(Function() False, 200)
            Next
        End Using
        Assert.DoesNotContain(Messages.Skip(before), Function(m) m.Text.Contains("undefined tag"))
    End Sub

    <Fact>
    Public Sub WithoutItsConfigShowsTheMessageAndCloses()
        Dim boxes As New List(Of String)
        ' The message box is modal, so this timer ticks inside the box's own message loop, records
        ' each modal form and closes it with OK.
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToArray()
                                     boxes.Add(f.GetType().Name)
                                     f.DialogResult = DialogResult.OK
                                 Next
                             End Sub
        ' With no config at the path, Load must show one message box and then close the form.
        IO.File.Delete(ArgConfigPath)
        tmr.Start()
        Dim form As New MainForm
        form.Show()
        tmr.Dispose()
        Assert.Equal({"MessageBoxForm"}, boxes)
        Assert.True(form.IsDisposed)
        Assert.Null(form.IOS)
    End Sub

    <Fact>
    Public Sub ShowsPlcValuesAndRefreshesEachSecondAndOnTabChange()
        Using p As New Program
            Dim overview As Screen_Overview = p.Screen(Of Screen_Overview)("Overview - Unit 2")
            ' 12.5 is the preloaded Stack.NOx.Value.
            Assert.True(PumpUntil(Function() overview.HmiLabel3.Text = "12.5"), overview.HmiLabel3.Text)

            ' The tag is written directly, and the label must follow it on a later refresh.
            p.Form.IOS.Tags("T2.Stack.NOx.Value").Write("13.5")
            Assert.True(PumpUntil(Function() overview.HmiLabel3.Text = "13.5"), overview.HmiLabel3.Text)

            Dim alarms As Screen_AlarmStatus = p.Screen(Of Screen_AlarmStatus)("Alarms / Status")
            ' The preloaded CalCheckInProgress = 1 selects this state's text.
            Assert.True(PumpUntil(Function() alarms.HmiMultiStateLabel29.Text = "Stack Cal Check In Progress"), alarms.HmiMultiStateLabel29.Text)
            Dim noxL As Screen_Analyzer = p.Screen(Of Screen_Analyzer)("Stack NOx/L")
            ' The NOx/L screen, once selected, must also show the written 13.5.
            Assert.True(PumpUntil(Function() noxL.HmiLabel1.Text = "13.5"), noxL.HmiLabel1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EditBoxWritesTheTypedValue()
        Using p As New Program
            Dim setup As Screen_Setup = p.Screen(Of Screen_Setup)("Setup")
            Dim box As HMIEditBox = setup.HmiEditBox1
            ' 30 is the preloaded BackflushInterval.
            Assert.True(PumpUntil(Function() box.DisplayBox.Text = "30"), box.DisplayBox.Text)
            ' Clicks Edit, types 45 and presses Enter (character 13) to commit the value.
            Invoke(box.EditButton, "OnClick", EventArgs.Empty)
            box.EditBox.Text = "45"
            Invoke(box.EditBox, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
            ' The PLC must hold the typed value, and the display must then show it.
            Assert.Equal("45", Fetch(p.Form.IOS, "T2.Stack.Control.BackflushInterval"))
            Assert.True(PumpUntil(Function() box.DisplayBox.Text = "45"), box.DisplayBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ButtonsWriteTheirValuesAndCaptionsFollowTheReadTag()
        Using p As New Program
            Dim overview As Screen_Overview = p.Screen(Of Screen_Overview)("Overview - Unit 2")
            Dim outOfService As HMILatchButton = overview.HmiLatchButton1
            ' Status.OutOfService is preloaded as 0, which gives the In Service caption.
            Assert.True(PumpUntil(Function() outOfService.Text = "In Service"), outOfService.Text)
            Invoke(outOfService, "OnClick", EventArgs.Empty)
            ' The click writes to the Control tag. The caption follows the Status tag, which the
            ' test then writes itself, as the PLC would.
            Assert.Equal("1", Fetch(p.Form.IOS, "T2.Stack.Control.OutOfService"))
            p.Form.IOS.Tags("T2.Stack.Status.OutOfService").Write("1")
            Assert.True(PumpUntil(Function() outOfService.Text = "** Out of Service **"), outOfService.Text)

            ' The momentary button's click must put 1 in its tag.
            Invoke(overview.HmiMomentaryButton4, "OnClick", EventArgs.Empty)
            Assert.Equal("1", Fetch(p.Form.IOS, "T2.Stack.Control.StartBackflush"))
        End Using
    End Sub

    <Fact>
    Public Sub CtrlMShowsTheMessagesWithErrorsInRed()
        Using p As New Program
            Dim ctrlM As New KeyEventArgs(Keys.Control Or Keys.M)
            Invoke(p.Form, "OnKeyUp", ctrlM)
            Dim w As MessageWindow = Application.OpenForms.OfType(Of MessageWindow)().Single(Function(x) x.Visible)
            ' Each list entry pairs the message text with its display color.
            Dim entries = w.Controls.OfType(Of ListBox).Single().Items.Cast(Of KeyValuePair(Of String, Color)).ToList()
            ' An IOS4 message must appear not in red, while an HMI warning must appear in red.
            Assert.Contains(entries, Function(x) x.Key.Contains("[IOS4-0048]") AndAlso x.Value <> Color.Red)
            Assert.Contains(entries, Function(x) x.Key.Contains("<Warning>") AndAlso x.Key.Contains("[HMI-") AndAlso x.Value = Color.Red)

            ' Closing only hides the window: the same instance shows again on the next Ctrl+M.
            w.Close()
            Assert.False(w.Visible)
            Invoke(p.Form, "OnKeyUp", ctrlM)
            Assert.True(w.Visible)
            w.Close()
        End Using
    End Sub

End Class
