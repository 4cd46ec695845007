' Main window of a Windows Forms monitoring app: it finds an XML configuration file, loads it into
' one Privelin.IOS4.Main object, then builds a tab for each screen and hands every screen that
' same object. Control runs from Load through GetXMLConfigFile and IOS.LoadFromXML to
' LoadViewMenu, which fills the tab control. The tab-selection handler, the refresh timer and
' RefreshActiveScreen share mActiveScreen, the screen control on the selected tab, so only the
' visible screen is refreshed. Messages raised through MessageRaising.Message collect in a message
' window that Ctrl+M brings to the front.
Imports System.ComponentModel
Imports Breeze.General

Imports Privelin.Realview.HMIControls
Imports Privelin.Realview.Screens

Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load replaces this instance before subscribing, so the window that receives messages is the
    ''' one created in Load.
    ''' </summary>
    Private mMsgWindow As New Breeze.General.MessageWindow

    ''' <summary>
    ''' Always the first child control of the selected tab, and RefreshActiveScreen casts it to
    ''' IHMIControl, so any screen placed on a tab must implement that interface.
    ''' </summary>
    Private mActiveScreen As Control

    ''' <summary>
    ''' True from the start of Load until every tab is built, so a selection change raised while
    ''' tabs are added only records the active screen and does not refresh it.
    ''' </summary>
    Private mIsInitializing As Boolean

    ''' <summary>
    ''' Created in Load and given to each screen in LoadViewMenu, so it must be loaded before the
    ''' screens are built.
    ''' </summary>
    Public IOS As Privelin.IOS4.Main

    ''' <summary>
    ''' Used only when no file is named on the command line; it is looked for in the application's
    ''' startup folder.
    ''' </summary>
    Private cDefaultXMLConfigFileName As String = "IOS4Config.xml"

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread; the form run is the
    ''' default instance from My.Forms.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(My.Forms.MainForm)
    End Sub


    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strFileName As String

        mIsInitializing = True

        mMsgWindow = New MessageWindow
        ' The subscription exists from this point on, so messages are collected even while the
        ' window is hidden.
        AddHandler MessageRaising.Message, AddressOf mMsgWindow.AddCiscoEventMessage


        strFileName = GetXMLConfigFile()
        ' Nothing means no usable file was found and a message box has already been shown, so the
        ' form closes without building any screens.
        If strFileName Is Nothing Then
            Me.Close()
        Else
            Me.Size = New System.Drawing.Size(650, 750)
            Me.Location = New System.Drawing.Point(10, 10)

            IOS = New Privelin.IOS4.Main()
            ' The configuration is loaded before LoadViewMenu, because each screen receives the
            ' IOS reference as it is built.
            IOS.LoadFromXML(strFileName)

            LoadViewMenu()

            mIsInitializing = False

        End If

    End Sub

    ''' <summary>
    ''' Element 0 of GetCommandLineArgs is the program itself, so an upper bound of 0 means no
    ''' arguments. For "app.exe site.xml", Args(1) is "site.xml" and any later arguments are
    ''' ignored. Returns Nothing after showing a message when the chosen file does not exist.
    ''' </summary>
    Private Function GetXMLConfigFile() As String
        Dim Args() As String
        Dim XMLFileName As String

        Args = System.Environment.GetCommandLineArgs
        If Args.GetUpperBound(0) < 1 Then
            XMLFileName = Application.StartupPath & "\" & cDefaultXMLConfigFileName
            If Not System.IO.File.Exists(XMLFileName) Then
                MsgBox("Can't find XML configuration file """ & XMLFileName & """, and no config file is specified on the command line.", _
                  MsgBoxStyle.Exclamation, Application.ProductName)
                Return Nothing
            End If
        Else
            XMLFileName = Args(1)
            If Not System.IO.File.Exists(XMLFileName) Then
                MsgBox("Can't open XML configuration file """ & XMLFileName & """.", _
                  MsgBoxStyle.Exclamation, Application.ProductName)
                Return Nothing
            End If
        End If

        Return XMLFileName
    End Function

    Private Sub MainForm_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' Ctrl+M shows the existing window again; marking the key handled stops further processing
        ' of it.
        If (e.Control AndAlso e.KeyCode = Keys.M) Then
            ' The window created in Load is the one that receives Message events, so it is
            ' shown again rather than recreated.
            mMsgWindow.Show()
            mMsgWindow.BringToFront()
            e.Handled = True

        End If
    End Sub

    Private Sub menuitemExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub RefreshDataTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshDataTimer.Tick
        RefreshActiveScreen()
    End Sub

    ''' <summary>
    ''' Does nothing until a screen has been chosen; called both by the timer and once directly at
    ''' the end of LoadViewMenu.
    ''' </summary>
    Private Sub RefreshActiveScreen()

        If Not (mActiveScreen Is Nothing) Then
            CType(mActiveScreen, IHMIControl).RefreshData()
        End If

    End Sub

    Private Sub ScreenTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScreenTabControl.SelectedIndexChanged
        Try
            Dim tabControl As TabControl = CType(sender, TabControl)
            ' Each tab built by LoadViewMenu holds exactly one screen control, so index 0 is that
            ' screen.
            mActiveScreen = tabControl.SelectedTab.Controls(0)

            If Not mIsInitializing Then
                RefreshActiveScreen()

            End If

        Catch ex As Exception
            ' Any failure here, such as a tab with no controls, is shown in the message window
            ' instead of being raised.
            mMsgWindow.AddEntry(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Builds the tabs in a fixed order: overview, alarm status, eight analyzer screens, then
    ''' setup. Each screen is placed at the tab's origin, given the shared IOS object, and its tab
    ''' caption comes from TabText. Layout is suspended while all the tabs are added.
    ''' </summary>
    Private Sub LoadViewMenu()
        Dim scr As IHMIScreen
        Dim tab As TabPage

        Me.SuspendLayout()

        scr = New Screen_Overview
        scr.Location = New System.Drawing.Point(0, 0)
        CType(scr, Screen_Overview).IOS = IOS
        tab = New TabPage(scr.TabText)
        tab.Controls.Add(CType(scr, Screen_Overview))
        ScreenTabControl.TabPages.Add(tab)

        scr = New Screen_AlarmStatus
        scr.Location = New System.Drawing.Point(0, 0)
        CType(scr, Screen_AlarmStatus).IOS = IOS
        tab = New TabPage(scr.TabText)
        tab.Controls.Add(CType(scr, Screen_AlarmStatus))
        ScreenTabControl.TabPages.Add(tab)

        scr = New Screen_Analyzer()
        scr.Location = New System.Drawing.Point(0, 0)
        scr.Text = "SCR Inlet NOx"
        CType(scr, Screen_Analyzer).ScreenTitle.Text = "Inlet NOx"
        CType(scr, Screen_Analyzer).MeasUnits = "ppm"
        ' The longer "T.Stack.O2." mapping is passed before "T.Stack.", which is its own leading
        ' part.
        CType(scr, Screen_Analyzer).ChangeTagnamePrefixes("T.Stack.O2.", "T.SCR.NOx.")
        CType(scr, Screen_Analyzer).ChangeTagnamePrefixes("T.Stack.", "T.SCR.")
        CType(scr, Screen_Analyzer).SetCGALinearityDisplay(CGALinearityDisplayEnum.CGA)
        CType(scr, Screen_Analyzer).IOS = IOS
        tab = New TabPage(scr.TabText)
        tab.Controls.Add(CType(scr, Screen_Analyzer))
        ScreenTabControl.TabPages.Add(tab)

        scr = New Screen_Analyzer()
        scr.Location = New System.Drawing.Point(0, 0)
        scr.Text = "SCR Inlet O2"
        CType(scr, Screen_Analyzer).ScreenTitle.Text = "Inlet O2"
        CType(scr, Screen_Analyzer).MeasUnits = "%"
        CType(scr, Screen_Analyzer).ChangeTagnamePrefixes("T.Stack.O2.", "T.SCR.O2.")
        CType(scr, Screen_Analyzer).ChangeTagnamePrefixes("T.Stack.", "T.SCR.")
        CType(scr, Screen_Analyzer).SetCGALinearityDisplay(CGALinearityDisplayEnum.CGA)
        CType(scr, Screen_Analyzer).IOS = IOS
        tab = New TabPage(scr.TabText)
        tab.Controls.Add(CType(scr, Screen_Analyzer))
        ScreenTabControl.TabPages.Add(tab)


        scr = New Screen_Analyzer()
        scr.Location = New System.Drawing.Point(0, 0)
        scr.Text = "Stack NOx/L"
        CType(scr, Screen_Analyzer).ScreenTitle.Text = "Stack NOx/L"
        CType(scr, Screen_Analyzer).MeasUnits = "ppm"
        CType(scr, Screen_Analyzer).ChangeTagnamePrefixes("T.Stack.O2.", "T.Stack.NOx/L.")
        CType(scr, Screen_Analyzer).SetCGALinearityDisplay(CGALinearityDisplayEnum.CGA)
        CType(scr, Screen_Analyzer).IOS = IOS
        tab = New TabPage(scr.TabText)
        tab.Controls.Add(CType(scr, Screen_Analyzer))
        ScreenTabControl.TabPages.Add(tab)

        scr = New Screen_Analyzer()
        scr.Location = New System.Drawing.Point(0, 0)
        scr.Text = "Stack NOx/H"
        CType(scr, Screen_Analyzer).ScreenTitle.Text = "Stack NOx/H"
        CType(scr, Screen_Analyzer).MeasUnits = "ppm"
        CType(scr, Screen_Analyzer).ChangeTagnamePrefixes("T.Stack.O2.", "T.Stack.NOx/H.")
        ' NOx/H and plain Stack O2 use StandardLinearity; the other analyzer screens use CGA.
        CType(scr, Screen_Analyzer).SetCGALinearityDisplay(CGALinearityDisplayEnum.StandardLinearity)
        CType(scr, Screen_Analyzer).IOS = IOS
        tab = New TabPage(scr.TabText)
        tab.Controls.Add(CType(scr, Screen_Analyzer))
        ScreenTabControl.TabPages.Add(tab)


        scr = New Screen_Analyzer()
        scr.Location = New System.Drawing.Point(0, 0)
        scr.Text = "Stack CO/L"
        CType(scr, Screen_Analyzer).ScreenTitle.Text = "Stack CO/L"
        CType(scr, Screen_Analyzer).MeasUnits = "ppm"
        CType(scr, Screen_Analyzer).ChangeTagnamePrefixes("T.Stack.O2.", "T.Stack.CO/L.")
        CType(scr, Screen_Analyzer).SetCGALinearityDisplay(CGALinearityDisplayEnum.CGA)
        CType(scr, Screen_Analyzer).IOS = IOS
        tab = New TabPage(scr.TabText)
        tab.Controls.Add(CType(scr, Screen_Analyzer))
        ScreenTabControl.TabPages.Add(tab)

        scr = New Screen_Analyzer()
        scr.Location = New System.Drawing.Point(0, 0)
        scr.Text = "Stack CO/H"
        CType(scr, Screen_Analyzer).ScreenTitle.Text = "Stack CO/H"
        CType(scr, Screen_Analyzer).MeasUnits = "ppm"
        CType(scr, Screen_Analyzer).ChangeTagnamePrefixes("T.Stack.O2.", "T.Stack.CO/H.")
        CType(scr, Screen_Analyzer).SetCGALinearityDisplay(CGALinearityDisplayEnum.CGA)
        CType(scr, Screen_Analyzer).IOS = IOS
        tab = New TabPage(scr.TabText)
        tab.Controls.Add(CType(scr, Screen_Analyzer))
        ScreenTabControl.TabPages.Add(tab)


        ' No prefix change is made here, so this screen keeps the tag names it starts with.
        scr = New Screen_Analyzer()
        scr.Location = New System.Drawing.Point(0, 0)
        scr.Text = "Stack O2"
        CType(scr, Screen_Analyzer).ScreenTitle.Text = "Stack O2"
        CType(scr, Screen_Analyzer).MeasUnits = "%"
        CType(scr, Screen_Analyzer).SetCGALinearityDisplay(CGALinearityDisplayEnum.StandardLinearity)
        CType(scr, Screen_Analyzer).IOS = IOS
        tab = New TabPage(scr.TabText)
        tab.Controls.Add(CType(scr, Screen_Analyzer))
        ScreenTabControl.TabPages.Add(tab)

        scr = New Screen_Analyzer()
        scr.Location = New System.Drawing.Point(0, 0)
        scr.Text = "Stack O2 CGA"
        CType(scr, Screen_Analyzer).ScreenTitle.Text = "Stack O2 CGA"
        CType(scr, Screen_Analyzer).MeasUnits = "%"
        CType(scr, Screen_Analyzer).ChangeTagnamePrefixes("T.Stack.O2.", "T.Stack.O2C.")
        CType(scr, Screen_Analyzer).SetCGALinearityDisplay(CGALinearityDisplayEnum.CGA)
        CType(scr, Screen_Analyzer).IOS = IOS
        tab = New TabPage(scr.TabText)
        tab.Controls.Add(CType(scr, Screen_Analyzer))
        ScreenTabControl.TabPages.Add(tab)

        scr = New Screen_Setup()
        scr.Location = New System.Drawing.Point(0, 0)

        ' The setup screen has its TabText set directly, where the analyzer screens have only Text
        ' set.
        CType(scr, Screen_Setup).TabText = "Setup"
        CType(scr, Screen_Setup).IOS = IOS

        tab = New TabPage(scr.TabText)

        tab.Controls.Add(CType(scr, Screen_Setup))
        ScreenTabControl.TabPages.Add(tab)

        ScreenTabControl.SelectedIndex = 0
        ' Set explicitly because selection events during initialisation only record a screen; this
        ' makes sure the first tab's screen is the active one.
        mActiveScreen = ScreenTabControl.TabPages(0).Controls(0)

        ' Calls the refresh directly, bypassing the mIsInitializing check, so the first screen
        ' shows data before the first timer tick.
        Me.RefreshActiveScreen()

        ' Passing False resumes layout without forcing an immediate layout pass.
        Me.ResumeLayout(False)

    End Sub

End Class
