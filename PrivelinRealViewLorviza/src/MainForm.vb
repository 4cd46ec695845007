' Hosts a tabbed set of turbine monitoring screens that all share one IOS4 Main object loaded from
' an XML configuration file. On load the form picks the config file, loads IOS from it, then
' builds one tab per screen, giving each the same IOS reference and a unit-specific tag prefix. A
' timer refreshes only the screen on the selected tab, which is tracked in mActiveScreen and
' updated whenever the tab selection changes. Library messages arrive through an event handler,
' are routed into a message window coloured by category, and that window is shown with Ctrl+M.
Imports Breeze.General
Imports Privelin.IOS4

Public Class MainForm

#Region "fields"
  Private mMsgWindow As MessageWindow = New MessageWindow()
  ''' <summary>
  ''' The single screen control on the selected tab; it must implement IHMIControl, because
  ''' RefreshActiveScreen casts it to that interface.
  ''' </summary>
  Private mActiveScreen As Control
  ''' <summary>
  ''' True only while MainForm_Load runs, so tab selection changes raised while the tabs are built
  ''' do not trigger a refresh.
  ''' </summary>
  Private mIsInitializing As Boolean
  Public IOS As Privelin.IOS4.Main
  ''' <summary>
  ''' File name looked up in the application's startup folder when no path is given on the command
  ''' line.
  ''' </summary>
  Private cDefaultXMLConfigFileName As String = "IOS4Config.xml"
#End Region

  <STAThread()> _
  Public Shared Sub Main()
    Application.Run(MainForm)
  End Sub

  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

    'Add any initialization after the InitializeComponent() call

  End Sub


  Private Sub MainForm_Load(ByVal sender As System.Object, _
          ByVal e As System.EventArgs) Handles MyBase.Load

    mIsInitializing = True

    AddHandler Breeze.General.MessageRaising.Message, _
          AddressOf BreezeMessageEventHandler

    ' Returns Nothing after it has already shown its own error box, so the form just closes
    ' without loading IOS or building any tabs.
    Dim theXMLFile As String = GetXMLConfigFile()

    If theXMLFile Is Nothing Then
      Me.Close()
      Return
    End If


    Me.Location = New Point(100, 10)
    Me.Size = New Size(900, 850)

    Me.IOS = New Privelin.IOS4.Main
    ' IOS must be loaded here, before LoadViewMenu hands this same object to every screen.
    Me.IOS.LoadFromXML(theXMLFile)

    LoadViewMenu()

    mIsInitializing = False

  End Sub


  Private Function GetXMLConfigFile() As String

    ' Element 0 is the program path, so an upper bound of 0 means no arguments. For example,
    ' "app.exe cfg.xml" gives an upper bound of 1 and theAppArgs(1) = "cfg.xml". Any arguments
    ' after the first are ignored.
    Dim theAppArgs() As String = System.Environment.GetCommandLineArgs
    Dim theXMLFile As String

    If theAppArgs.GetUpperBound(0) < 1 Then
      'No IOS-configuration XML file specified on the command line.
      'See if we can find one to use by default.
      theXMLFile = Application.StartupPath & "\" & cDefaultXMLConfigFileName
      If Not System.IO.File.Exists(theXMLFile) Then
        'It look like the user forgot to specify a configuration file on
        'the command line for us to use.  Abort.
        MsgBox("Can't find XML configuration file """ & theXMLFile & _
            """, and no config file is specified on the command line.", _
            vbExclamation, Application.ProductName)
        Return Nothing
      End If
    Else
      'A configuration XML flile was specified on the command line.  Try to
      'find it on the file system.
      theXMLFile = theAppArgs(1)
      If Not System.IO.File.Exists(theXMLFile) Then
        'The specified IOS-configuration XML file was not found.  Abort.
        MsgBox("Can't open XML configuration file """ & theXMLFile & """.", _
            vbExclamation, Application.ProductName)
        Return Nothing
      End If
    End If

    Return theXMLFile

  End Function


#Region "Message Handling"

  ''' <summary>
  ''' Both overloads and ClearMsgWindow do nothing when the message window is Nothing, so callers
  ''' need no check of their own.
  ''' </summary>
  Public Sub RaiseMsg(ByVal msg As String)
    If Not mMsgWindow Is Nothing Then
      mMsgWindow.AddEntry(msg)
    End If
  End Sub

  Public Sub RaiseMsg(ByVal msg As String, ByVal textColor As Color)
    If Not mMsgWindow Is Nothing Then
      mMsgWindow.AddEntry(msg, textColor)
    End If
  End Sub

  Public Sub ClearMsgWindow()
    If Not mMsgWindow Is Nothing Then
      mMsgWindow.ClearEntries()
    End If
  End Sub

  Private Sub BreezeMessageEventHandler(ByVal sender As System.Object, ByVal e As Breeze.General.MessageEventArgs)

    With e
      Debug.WriteLine(.Text)

      ' The low two bits of the category pick the colour. For example, a category value of 2 gives
      ' 2 And 3 = 2, which is shown red, while 4 gives 4 And 3 = 0, which is shown in the default
      ' colour.
      Dim theMsgType As Integer = CInt(.Category) And 3
      If theMsgType <> 0 Then
        'One of the "error" types
        RaiseMsg(.TextAndCategory, Color.Red)
      Else
        'Informational
        RaiseMsg(.TextAndCategory)
      End If
    End With

  End Sub

  Private Sub ShowMessages()
    If Not mMsgWindow Is Nothing Then
      mMsgWindow.Show()
      mMsgWindow.BringToFront()
    End If
  End Sub

#End Region

  Private Sub MainForm_KeyUp(ByVal sender As Object, _
         ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

    ' Ctrl+M brings the message window forward; marking the key handled stops further processing
    ' of this key-up.
    If e.Control AndAlso e.KeyCode = Keys.M Then
      ShowMessages()
      e.Handled = True
    End If

  End Sub

  Private Sub menuitemExit_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs)

    Me.Close()

  End Sub

  Private Sub RefreshDataTimer_Tick(ByVal sender As System.Object, _
          ByVal e As System.EventArgs) Handles RefreshDataTimer.Tick

    ' Only the selected screen is refreshed on each tick; screens on other tabs are not updated
    ' until they are selected.
    RefreshActiveScreen()

  End Sub

  ''' <summary>
  ''' An active screen that does not implement IHMIControl throws an InvalidCastException here. The
  ''' tab handler catches it, but the timer path does not.
  ''' </summary>
  Private Sub RefreshActiveScreen()

    If Not mActiveScreen Is Nothing Then
      CType(mActiveScreen, Privelin.Realview.HMIControls.IHMIControl).RefreshData()
    End If

  End Sub

  Private Sub ScreenTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
          Handles ScreenTabControl.SelectedIndexChanged

    Try

      Dim theTabControl As TabControl
      theTabControl = CType(sender, TabControl)

      ' Assumes each tab page holds exactly one control, the screen that LoadViewMenu added to it.
      mActiveScreen = theTabControl.SelectedTab.Controls(0)

      If Not mIsInitializing Then
        RefreshActiveScreen()
      End If

    Catch ex As Exception
      ' Any failure, such as a tab page with no controls, is reported through the message event,
      ' so it shows up red in the message window.
      MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "RV-0000", ex.Message)
    End Try

  End Sub

  Private Sub LoadViewMenu()

    ' A failing statement is skipped and setup continues with the next one, so one bad screen does
    ' not stop the remaining tabs from being built.
    On Error Resume Next

    Dim theTabPage As TabPage
    Dim strUnit As String = "T1."

    ' The assembly name alone picks the unit. "Privelin.RealView.Lorviza" gives the turbine 2 title
    ' and the "T2." tag prefix; any other name gives turbine 1 and "T1.".
    If System.Reflection.Assembly.GetExecutingAssembly.GetName().Name = "Privelin.RealView.Lorviza" Then
      Me.Text = "Minetor Turbine 2 RealView"
      strUnit = "T2."
    Else
      Me.Text = "Minetor Turbine 1 RealView"
    End If

    Dim theOverviewScreen As Screen_Overview
    Dim theAlarmStatusScreen As Screen_AlarmStatus

    ' Layout is suspended while all the tabs are added; ResumeLayout(False) at the end resumes it
    ' without forcing an immediate layout pass.
    Me.SuspendLayout()

    theOverviewScreen = New Screen_Overview
    With theOverviewScreen
      .Location = New System.Drawing.Point(0, 0)
      .ChangeTagnamePrefixes("T.", strUnit)
      .IOS = Me.IOS
      ' Shows the labels whose names start with U2 and hides those starting with U1 for turbine 2,
      ' and the reverse otherwise, using the same assembly-name test as the title.
      If System.Reflection.Assembly.GetExecutingAssembly.GetName().Name = "Privelin.RealView.Lorviza" Then
        .U2HmiLabel14.Visible = True
        .U2Label26.Visible = True
        .U2Label29.Visible = True
        .U1HmiLabel23.Visible = False
        .U1HmiLabel12.Visible = False
        .U1HmiLabel15.Visible = False
        .U1HmiLabel23.Visible = False
        .U1HmiMultiStateLabel20.Visible = False
        .U1Label24.Visible = False
        .U1Label25.Visible = False
        .U1Label30.Visible = False
        .U1Label31.Visible = False
        .U1Label46.Visible = False
        .U1Label47.Visible = False
      Else
        .U1HmiLabel23.Visible = True
        .U1HmiLabel12.Visible = True
        .U1HmiLabel15.Visible = True
        .U1HmiLabel23.Visible = True
        .U1HmiMultiStateLabel20.Visible = True
        .U1Label24.Visible = True
        .U1Label25.Visible = True
        .U1Label30.Visible = True
        .U1Label31.Visible = True
        .U1Label46.Visible = True
        .U1Label47.Visible = True
        .U2HmiLabel14.Visible = False
        .U2Label26.Visible = False
        .U2Label29.Visible = False
      End If
    End With
    ' Each screen goes alone into its own tab page, which is the single-control layout that
    ' ScreenTabControl_SelectedIndexChanged relies on.
    theTabPage = New TabPage(theOverviewScreen.TabText)
    theTabPage.Controls.Add(theOverviewScreen)
    ScreenTabControl.TabPages.Add(theTabPage)

    theAlarmStatusScreen = New Screen_AlarmStatus
    With theAlarmStatusScreen
      .Location = New System.Drawing.Point(0, 0)
      .ChangeTagnamePrefixes("T.", strUnit)
      .IOS = Me.IOS
    End With
    theTabPage = New TabPage(theAlarmStatusScreen.TabText)
    theTabPage.Controls.Add(theAlarmStatusScreen)
    ScreenTabControl.TabPages.Add(theTabPage)

    Dim theNOxLowScreen As Screen_Analyzer = New Screen_Analyzer
    With theNOxLowScreen
      .Location = New System.Drawing.Point(0, 0)
      .Text = "Stack NOx/L"
      .TabText = "Stack NOx/L"
      .MeasUnits = "ppm"
      ' The specific "T.Stack.O2." mapping is passed before the general "T." one. With strUnit =
      ' "T2.", this screen's O2 tags are remapped to "T2.Stack.NOx." and the rest of its "T." tags
      ' become "T2.".
      .ChangeTagnamePrefixes("T.Stack.O2.", strUnit + "Stack.NOx.")
      .ChangeTagnamePrefixes("T.", strUnit)
      .SetCGALinearityDisplay(CGALinearityDisplayEnum.None)
      .IOS = Me.IOS
    End With
    theTabPage = New TabPage(theNOxLowScreen.TabText)
    theTabPage.Controls.Add(theNOxLowScreen)
    ScreenTabControl.TabPages.Add(theTabPage)

    Dim theNOxHighScreen As Screen_Analyzer = New Screen_Analyzer
    With theNOxHighScreen
      .Location = New System.Drawing.Point(0, 0)
      .Text = "Stack NOx/H"
      .TabText = "Stack NOx/H"
      .MeasUnits = "ppm"
      .ChangeTagnamePrefixes("T.Stack.O2.", strUnit + "Stack.NOx/H.")
      .ChangeTagnamePrefixes("T.", strUnit)
      .SetCGALinearityDisplay(CGALinearityDisplayEnum.StandardLinearity)
      .IOS = Me.IOS
    End With
    theTabPage = New TabPage(theNOxHighScreen.TabText)
    theTabPage.Controls.Add(theNOxHighScreen)
    ScreenTabControl.TabPages.Add(theTabPage)

    Dim theCOLowScreen As Screen_Analyzer = New Screen_Analyzer
    With theCOLowScreen
      .Location = New System.Drawing.Point(0, 0)
      .Text = "Stack CO/L"
      .MeasUnits = "ppm"
      .ChangeTagnamePrefixes("T.Stack.O2.", strUnit + "Stack.CO/L.")
      .ChangeTagnamePrefixes("T.", strUnit)
      .SetCGALinearityDisplay(CGALinearityDisplayEnum.CGA)
      .IOS = Me.IOS
    End With
    ' This screen sets Text but not TabText, so the tab caption is whatever TabText the screen
    ' already has.
    theTabPage = New TabPage(theCOLowScreen.TabText)
    theTabPage.Controls.Add(theCOLowScreen)
    ScreenTabControl.TabPages.Add(theTabPage)

    Dim theCOHighScreen As Screen_Analyzer = New Screen_Analyzer
    With theCOHighScreen
      .Location = New System.Drawing.Point(0, 0)
      .Text = "Stack CO/H"
      .MeasUnits = "ppm"
      .ChangeTagnamePrefixes("T.Stack.O2.", strUnit + "Stack.CO/H.")
      .ChangeTagnamePrefixes("T.", strUnit)
      .SetCGALinearityDisplay(CGALinearityDisplayEnum.CGA)
      ' Same as the CO/L screen except that its linearity start button is disabled.
      .LinearityControl_StartButton.Enabled = False
      .IOS = Me.IOS
    End With
    theTabPage = New TabPage(theCOHighScreen.TabText)
    theTabPage.Controls.Add(theCOHighScreen)
    ScreenTabControl.TabPages.Add(theTabPage)

    Dim theO2Screen As Screen_Analyzer = New Screen_Analyzer
    With theO2Screen
      .Location = New System.Drawing.Point(0, 0)
      .Text = "Stack O2"
      .MeasUnits = "%"
      .SetCGALinearityDisplay(CGALinearityDisplayEnum.StandardLinearity)
      ' The O2 screen keeps its own O2 tags and only gets the unit prefix, so with "T1." a tag
      ' such as "T.Stack.O2.x" becomes "T1.Stack.O2.x".
      .ChangeTagnamePrefixes("T.", strUnit)
      .IOS = Me.IOS
    End With
    theTabPage = New TabPage(theO2Screen.TabText)
    theTabPage.Controls.Add(theO2Screen)
    ScreenTabControl.TabPages.Add(theTabPage)


    Dim theSetupScreen As Screen_Setup
    theSetupScreen = New Screen_Setup
    With theSetupScreen
      .Location = New System.Drawing.Point(0, 0)
      .Text = "Setup"
      .ChangeTagnamePrefixes("T.", strUnit)
      .IOS = Me.IOS
    End With
    theTabPage = New TabPage(theSetupScreen.TabText)
    theTabPage.Controls.Add(theSetupScreen)
    ScreenTabControl.TabPages.Add(theTabPage)


    Dim theTempeSetup As Screen_Temperature_Setup = New Screen_Temperature_Setup
    With theTempeSetup
      .Location = New System.Drawing.Point(0, 0)
      .Text = "Temperatures"
      .ChangeTagnamePrefixes("T.", strUnit)
      .IOS = Me.IOS
    End With
    theTabPage = New TabPage(theTempeSetup.TabText)
    theTabPage.Controls.Add(theTempeSetup)
    ScreenTabControl.TabPages.Add(theTabPage)

    Dim theScreenCalSeq As Screen_CalSeq = New Screen_CalSeq
    With theScreenCalSeq
      .Location = New System.Drawing.Point(0, 0)
      .Text = "Cal Sequence"
      .ChangeTagnamePrefixes("T.", strUnit)
      .IOS = Me.IOS
    End With
    ' Unlike the other tabs, this caption comes from the screen's Text rather than its TabText.
    theTabPage = New TabPage(theScreenCalSeq.Text)
    theTabPage.Controls.Add(theScreenCalSeq)
    ScreenTabControl.TabPages.Add(theTabPage)

    ScreenTabControl.SelectedIndex = 0
    ' Set directly instead of relying on the selection event, which skips its refresh while
    ' mIsInitializing is still True; RefreshActiveScreen then gives the overview its first data.
    mActiveScreen = theOverviewScreen
    RefreshActiveScreen()

    Me.ResumeLayout(False)

  End Sub

End Class
