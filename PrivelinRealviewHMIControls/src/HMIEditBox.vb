' Shows a value read from one IOS4 tag and lets the operator type a new value and write it to a
' second tag, which may differ from the first. The control switches among three overlapping
' panels: a plain value label, a shorter label with an edit button, and a text box with write and
' cancel buttons. Hovering or focusing moves it from plain to pencil view, and the edit button
' moves it to edit mode. Both tags are looked up by name in the server's Tags collection whenever
' the server or a name is set. RefreshData queues a read and the ReadComplete handler updates the
' labels; a finished write calls RefreshData again, so each write is followed by a fresh read.
#Region "Imports"
Imports Privelin.IOS4
#End Region

Public Class HMIEditBox
    Implements IHMIControl

    'Function that allows a 32-bit process that is running on a 
    'Windows x64 system running in WOW64 mode to launch the correct
    ' 64-bit version of the osk (on-screen keyboard)
    Public Declare Function Wow64DisableWow64FsRedirection Lib "kernel32" (ByRef oldvalue As Long) As Boolean
    ''' <summary>
    ''' Restores the redirection state saved by the disable call; cmdEdit_Click calls it in a
    ''' Finally block, so redirection is turned back on even if starting the keyboard throws.
    ''' </summary>
    Public Declare Function Wow64EnableWow64FsRedirection Lib "kernel32" (ByRef oldvalue As Long) As Boolean
    ''' <summary>
    ''' Started while WOW64 file-system redirection is off, so a 32-bit process on 64-bit Windows
    ''' reaches the real System32 copy and not the SysWOW64 one.
    ''' </summary>
    Private osk As String = "C:\Windows\System32\osk.exe"
    ''' <summary>
    ''' Smallest side in pixels for the square buttons and for the control height; the layout always
    ''' uses the larger of this and the text box's preferred height.
    ''' </summary>
    Private MCONST_MINBUTTONSIZE As Integer = 20
    ''' <summary>
    ''' Cached txtEditBox.PreferredHeight, which depends on the font; set in both constructors and
    ''' on font change, and read by OnResize to size and centre the parts.
    ''' </summary>
    Private mintTextBoxHeight As Integer
    ''' <summary>
    ''' Text in the edit box when editing began; cmdWrite_Click restores it after a rejected write,
    ''' and txtEditBox_LostFocus compares against it to decide whether to offer a save.
    ''' </summary>
    Private mstrBeforeEdit As String
    Dim miosServer As Main
    ''' <summary>
    ''' Declared WithEvents so ReadComplete is handled as soon as a tag is assigned; Nothing
    ''' whenever the read name does not resolve on the current server.
    ''' </summary>
    WithEvents mioTagToRead As ITag
    ''' <summary>
    ''' Declared WithEvents so WriteComplete triggers a refresh; Nothing when the write name does
    ''' not resolve, which also blocks writing and display updates.
    ''' </summary>
    WithEvents mioTagToWrite As ITag
    ''' <summary>
    ''' Name kept even when no server is set, so that assigning IOS later can resolve it.
    ''' </summary>
    Dim mstrTagToRead As String
    Dim mstrTagToWrite As String
    ''' <summary>
    ''' Set while a write is started by Enter or by the save prompt, so that a LostFocus raised in
    ''' the middle of that write does not show the save prompt again.
    ''' </summary>
    Dim mblnIgnoreEditLostFocus As Boolean
    ''' <summary>
    ''' Records that a missing or blank tag has been reported, so RefreshData does not report it
    ''' again on each refresh.
    ''' </summary>
    Dim mblnMsgRaised As Boolean


    ''' <summary>
    ''' Designer constructor: no server is known, so both tags stay unbound until IOS is assigned,
    ''' and then the layout is built.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        mblnIgnoreEditLostFocus = False
        miosServer = Nothing
        mstrTagToRead = ""
        mioTagToRead = Nothing
        mstrTagToWrite = ""
        mioTagToWrite = Nothing
        mblnPopupKeyboard = False

        ' Snap the control size to the largest area of the Textbox displayed characters
        ' Also, resize existing borders to use the snapped control size
        Dim intButtonSize As Integer
        ' Example: a preferred height of 17 gives a button side of 20 (the minimum), and a
        ' preferred height of 26 gives 26.
        mintTextBoxHeight = txtEditBox.PreferredHeight
        If mintTextBoxHeight < MCONST_MINBUTTONSIZE Then
            intButtonSize = MCONST_MINBUTTONSIZE
        Else
            intButtonSize = mintTextBoxHeight
        End If
        ' The control height snaps to the button side, so any height set before this is replaced.
        Me.Height = intButtonSize

        pnlDisplay.Location = New Point(0, 0)
        pnlDisplay.Size = New Size(Me.Width, Me.Height)

        pnlDisplayWEditButton.Location = New Point(0, 0)
        pnlDisplayWEditButton.Size = New Size(Me.Width, Me.Height)

        pnlEdit.Location = New Point(0, 0)
        pnlEdit.Size = New Size(Me.Width, Me.Height)

        lblDisplayBox.Location = New Point(0, 0)
        lblDisplayBox.Size = New Size(Me.Width, intButtonSize)

        lblShortDisplayBox.Location = New Point(0, 0)
        ' The short label leaves room for one button at the right; with Width 150 and side 20 it
        ' is 130 wide and cmdEdit sits at x = 130.
        lblShortDisplayBox.Size = New Size(Me.Width - intButtonSize, intButtonSize)

        cmdEdit.Location = New Point(Me.Width - intButtonSize, 0)
        cmdEdit.Size = New Size(intButtonSize, intButtonSize)
        If intButtonSize > mintTextBoxHeight Then
            ' Centres the text box vertically when the buttons are taller than it; with height 20
            ' and preferred height 17, y = Int(3 / 2) = 1.
            txtEditBox.Location = New Point(0, Int((Me.Height - mintTextBoxHeight) / 2))
        Else
            txtEditBox.Location = New Point(0, 0)
        End If
        ' Leaves room for the write and cancel buttons; with Width 150 and side 20 the box is 110
        ' wide, Write is at x = 110 and Cancel at x = 130.
        txtEditBox.Size = New Size(Me.Width - (2 * intButtonSize), intButtonSize)
        cmdWrite.Location = New Point(Me.Width - (2 * intButtonSize), 0)
        cmdWrite.Size = cmdEdit.Size
        cmdCancel.Location = New Point(Me.Width - intButtonSize, 0)
        cmdCancel.Size = cmdEdit.Size
        ' OnResize repeats this layout, so any change here must also be made there and in the
        ' other constructor.
        OnResize(New System.EventArgs)

        ' Display TagValue Panel on init
        ShowPanel()

    End Sub

    ''' <summary>
    ''' Runtime constructor that binds both tags at once; ios must not be Nothing, because its Tags
    ''' collection is read straight away.
    ''' </summary>
    Public Sub New(ByVal ios As Main, ByVal strReadName As String, ByVal strWriteName As String, ByVal strWriteNameLen As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        mblnPopupKeyboard = False
        miosServer = ios
        mstrTagToRead = strReadName
        ' A miss is reported only if the control is visible at this point, but mblnMsgRaised is
        ' set either way, so RefreshData stays silent about it later.
        If miosServer.Tags.Contains(strReadName) Then
            mioTagToRead = miosServer.Tags(strReadName)
        Else
            If Me.Visible Then
                If strReadName = "" Then
                    Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.InfoOnly, "HMI-0046", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                Else
                    Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Warning, "HMI-0001", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & strReadName & " in " & Me.Name & ".")
                End If
            End If
            mioTagToRead = Nothing
            mblnMsgRaised = True
        End If
        mstrTagToWrite = strWriteName
        If miosServer.Tags.Contains(strWriteName) Then
            mioTagToWrite = miosServer.Tags(strWriteName)
        Else
            If Me.Visible Then
                If strWriteName = "" Then
                    Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.InfoOnly, "HMI-0047", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                Else
                    Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Warning, "HMI-0002", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & strWriteName & " in " & Me.Name & ".")
                End If
            End If
            mioTagToWrite = Nothing
            mblnMsgRaised = True
        End If
        mblnIgnoreEditLostFocus = False


        ' Snap the control size to the largest area of the Textbox displayed characters
        ' Also, resize existing borders to use the snapped control size
        Dim intButtonSize As Integer
        ' Same layout steps as the parameterless constructor.
        mintTextBoxHeight = txtEditBox.PreferredHeight
        If mintTextBoxHeight < MCONST_MINBUTTONSIZE Then
            intButtonSize = MCONST_MINBUTTONSIZE
        Else
            intButtonSize = mintTextBoxHeight
        End If
        Me.Height = intButtonSize

        pnlDisplay.Location = New Point(0, 0)
        pnlDisplay.Size = New Size(Me.Width, Me.Height)

        pnlDisplayWEditButton.Location = New Point(0, 0)
        pnlDisplayWEditButton.Size = New Size(Me.Width, Me.Height)

        pnlEdit.Location = New Point(0, 0)
        pnlEdit.Size = New Size(Me.Width, Me.Height)

        lblDisplayBox.Location = New Point(0, 0)
        lblDisplayBox.Size = New Size(Me.Width, intButtonSize)

        lblShortDisplayBox.Location = New Point(0, 0)
        lblShortDisplayBox.Size = New Size(Me.Width - intButtonSize, intButtonSize)

        cmdEdit.Location = New Point(Me.Width - intButtonSize, 0)
        cmdEdit.Size = New Size(intButtonSize, intButtonSize)
        If intButtonSize > mintTextBoxHeight Then
            txtEditBox.Location = New Point(0, Int((Me.Height - mintTextBoxHeight) / 2))
        Else
            txtEditBox.Location = New Point(0, 0)
        End If
        txtEditBox.Size = New Size(Me.Width - (2 * intButtonSize), intButtonSize)
        cmdWrite.Location = New Point(Me.Width - (2 * intButtonSize), 0)
        cmdWrite.Size = cmdEdit.Size
        cmdCancel.Location = New Point(Me.Width - intButtonSize, 0)
        cmdCancel.Size = cmdEdit.Size
        OnResize(New System.EventArgs)

        ' Display TagValue Panel on init
        ShowPanel()

    End Sub

    ''' <summary>
    ''' Hidden from the property grid; setting it unbinds both tags first, so switching servers
    ''' never leaves a tag from the old server bound.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Property IOS() As Main Implements IHMIControl.IOS
        Get
            Return miosServer
        End Get
        Set(ByVal Value As Main)
            mioTagToWrite = Nothing
            mioTagToRead = Nothing
            miosServer = Value
            ' With no server both tags remain Nothing, and RefreshData will report the read tag
            ' unless a message was already raised.
            If miosServer Is Nothing Then Exit Property
            If miosServer.Tags.Contains(mstrTagToRead) Then
                mioTagToRead = miosServer.Tags(mstrTagToRead)
            Else
                If Me.Visible Then
                    If mstrTagToRead = "" Then
                        Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.InfoOnly, "HMI-0048", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                    Else
                        Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Warning, "HMI-0003", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & mstrTagToRead & " in " & Me.Name & ".")
                    End If
                    ' Unlike the constructor, the flag is set here only when a message was
                    ' actually shown.
                    mblnMsgRaised = True
                End If
            End If
            If miosServer.Tags.Contains(mstrTagToWrite) Then
                mioTagToWrite = miosServer.Tags(mstrTagToWrite)
            Else
                If Me.Visible Then
                    If mstrTagToWrite = "" Then
                        Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.InfoOnly, "HMI-0049", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                    Else
                        Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Warning, "HMI-0004", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & mstrTagToWrite & " in " & Me.Name & ".")
                    End If
                    mblnMsgRaised = True
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' The name is always stored; it is looked up only if a server is set, and a failed lookup
    ''' clears any tag bound before.
    ''' </summary>
    <System.ComponentModel.Category("HMI - Tag Info")> _
    Public Property TagNameToRead() As String
        Get
            Return mstrTagToRead
        End Get
        Set(ByVal Value As String)
            mstrTagToRead = Value
            If miosServer Is Nothing Then Exit Property
            If miosServer.Tags.Contains(Value) Then
                mioTagToRead = miosServer.Tags(Value)
            Else
                If Me.Visible Then
                    If Value = "" Then
                        Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.InfoOnly, "HMI-0050", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                    Else
                        Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Warning, "HMI-0006", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & Value & " in " & Me.Name & ".")
                    End If
                    mblnMsgRaised = True
                End If
                mioTagToRead = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' Behaves like TagNameToRead but for the write tag; an unresolved write tag disables both
    ''' writing and label updates.
    ''' </summary>
    <System.ComponentModel.Category("HMI - Tag Info")> _
    Public Property TagNameToWrite() As String
        Get
            Return mstrTagToWrite
        End Get
        Set(ByVal Value As String)
            mstrTagToWrite = Value
            If miosServer Is Nothing Then Exit Property
            If miosServer.Tags.Contains(Value) Then
                mioTagToWrite = miosServer.Tags(Value)
            Else
                If Me.Visible Then
                    If Value = "" Then
                        Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.InfoOnly, "HMI-0051", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                    Else
                        Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Warning, "HMI-0007", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & Value & " in " & Me.Name & ".")
                    End If
                    mblnMsgRaised = True
                End If
                mioTagToWrite = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' When True, cmdEdit_Click brings up the on-screen keyboard before showing the edit box.
    ''' </summary>
    Dim mblnPopupKeyboard As Boolean
    Public Property PopupKeyboard() As Boolean
        Get
            Return mblnPopupKeyboard
        End Get
        Set(ByVal Value As Boolean)
            mblnPopupKeyboard = Value
        End Set
    End Property

    ''' <summary>
    ''' The three display modes; the value of each mode is also the panel that ShowPanel makes
    ''' visible.
    ''' </summary>
    Private Enum PanelToShow
        TagValue = 0
        ValueWPencil = 1
        EditBox = 2
    End Enum

    ''' <summary>
    ''' Current mode; the hover and focus handlers check it to ignore events that do not belong to
    ''' the shown panel, and sibling controls read it in cmdEdit_Click.
    ''' </summary>
    Private mpnlShownPanel As PanelToShow
    ''' <summary>
    ''' Hides the other panels before showing the chosen one, and also makes the chosen panel's
    ''' child controls visible, so exactly one mode is on screen.
    ''' </summary>
    Private Sub ShowPanel(Optional ByVal pnl As PanelToShow = PanelToShow.TagValue)

        mpnlShownPanel = pnl

        Select Case pnl
            Case PanelToShow.TagValue
                pnlDisplayWEditButton.Visible = False
                pnlEdit.Visible = False
                pnlDisplay.Visible = True
                lblDisplayBox.Visible = True
            Case PanelToShow.ValueWPencil
                pnlDisplay.Visible = False
                pnlEdit.Visible = False
                pnlDisplayWEditButton.Visible = True
                lblShortDisplayBox.Visible = True
                cmdEdit.Visible = True
            Case PanelToShow.EditBox
                pnlDisplay.Visible = False
                pnlDisplayWEditButton.Visible = False
                pnlEdit.Visible = True
                txtEditBox.Visible = True
                cmdWrite.Visible = True
                cmdCancel.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' Starts editing: seeds the edit box from the displayed value, closes editing on sibling edit
    ''' boxes, optionally brings up the keyboard, and then switches to edit mode.
    ''' </summary>
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click

        txtEditBox.Text = lblShortDisplayBox.Text
        ' This snapshot is what Cancel-like paths and the LostFocus check compare against.
        mstrBeforeEdit = txtEditBox.Text

        ' Each HMIEditBox on the same parent, this one included, is closed: one in edit mode goes
        ' through its LostFocus logic, which may ask to save, and one in pencil view returns to
        ' plain view. This one is in pencil view here, so it briefly returns to TagValue before
        ' ShowPanel below. Parent must not be Nothing.
        For Each ctl As Control In Me.Parent.Controls
            If TypeOf ctl Is HMIEditBox Then
                Dim hmib As HMIEditBox
                hmib = TryCast(ctl, HMIEditBox)
                Select Case hmib.mpnlShownPanel
                    Case PanelToShow.EditBox
                        hmib.txtEditBox_LostFocus(sender, e)
                    Case PanelToShow.ValueWPencil
                        hmib.pnlDisplayWEditButton_LostFocus(sender, e)
                End Select
            End If
        Next


        Dim lngWow64FsValue As Long
        ' If an osk process already exists, the first one found is activated; otherwise
        ' redirection is turned off, osk is started and redirection is restored. If the disable
        ' call returns False, no keyboard is started and editing still goes ahead.
        If Me.PopupKeyboard Then
            Try
                Dim ProcList() As Process
                ProcList = System.Diagnostics.Process.GetProcessesByName("osk")
                If ProcList.Length = 0 Then
                    If Wow64DisableWow64FsRedirection(lngWow64FsValue) Then
                        Try
                            System.Diagnostics.Process.Start(osk)
                        Finally
                            Wow64EnableWow64FsRedirection(lngWow64FsValue)
                        End Try
                    End If
                Else
                    AppActivate(ProcList(0).Id)
                End If
            Catch ex As Exception
                MsgBox("Unable to launch keyboard.")
                Exit Sub
            End Try
        End If

        ShowPanel(PanelToShow.EditBox)
    End Sub

    ''' <summary>
    ''' Drops the edit by going back to pencil view; the typed text stays in the box but is replaced
    ''' the next time Edit is pressed.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ShowPanel(PanelToShow.ValueWPencil)
        lblShortDisplayBox.Focus()
    End Sub

    ''' <summary>
    ''' Writes only when a write tag is bound and EditBoxValid accepts the text; otherwise the
    ''' pre-edit text is restored and the control stays in edit mode, with no message shown if the
    ''' tag is missing.
    ''' </summary>
    Private Sub cmdWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWrite.Click

        If Not mioTagToWrite Is Nothing AndAlso EditBoxValid() Then
            ' Both labels show the new text at once, before the write finishes; ReadComplete shows
            ' the write tag's value while the write is pending.
            lblShortDisplayBox.Text = txtEditBox.Text
            lblDisplayBox.Text = lblShortDisplayBox.Text
            ShowPanel(PanelToShow.ValueWPencil)
            lblShortDisplayBox.Focus()
            ' Queued at high priority; when it completes, the WriteComplete handler calls
            ' RefreshData to read back the stored value.
            mioTagToWrite.Write(txtEditBox.Text, IOS4.RWRequest.RWRequestPriorityEnum.High)
        Else
            txtEditBox.Text = mstrBeforeEdit
            txtEditBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter acts as the write button; Handled stops the key from reaching the text box.
    ''' </summary>
    Private Sub txtEditBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEditBox.KeyPress
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            ' Suppresses the save prompt in txtEditBox_LostFocus while the write moves focus or
            ' shows validation message boxes.
            mblnIgnoreEditLostFocus = True
            cmdWrite_Click(sender, New System.EventArgs)
            mblnIgnoreEditLostFocus = False
        End If
    End Sub

    ''' <summary>
    ''' Queues a low-priority read of the read tag; the result arrives later through
    ''' mioTagToRead_ReadComplete. With no tag bound it reports the blank or undefined name once,
    ''' and only while visible.
    ''' </summary>
    Public Sub RefreshData() Implements IHMIControl.RefreshData
        If Not mioTagToRead Is Nothing Then
            mioTagToRead.Read(IOS4.RWRequest.RWRequestPriorityEnum.Low)
        ElseIf Not mblnMsgRaised And Me.Visible Then
            If mstrTagToRead = "" Then
                Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.InfoOnly, "HMI-0052", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
            Else
                Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Warning, "HMI-0053", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & mstrTagToRead & " in " & Me.Name & ".")
            End If
            mblnMsgRaised = True
        End If
    End Sub

    ''' <summary>
    ''' The labels are updated only when both tags are bound. While a write is pending, the write
    ''' tag's value is shown instead, so a read that finishes before the write does not overwrite
    ''' the value just entered.
    ''' </summary>
    Private Sub mioTagToRead_ReadComplete(ByVal sender As Object, ByVal e As System.EventArgs) Handles mioTagToRead.ReadComplete
        If Not mioTagToWrite Is Nothing Then
            If mioTagToRead IsNot Nothing Then
                If Not mioTagToWrite.IsWritePending Then
                    lblDisplayBox.Text = mioTagToRead.Value
                    lblShortDisplayBox.Text = mioTagToRead.Value
                Else
                    lblDisplayBox.Text = mioTagToWrite.Value
                    lblShortDisplayBox.Text = mioTagToWrite.Value
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads back after each write so the labels show the value the server now holds.
    ''' </summary>
    Private Sub mioTagToWrite_WriteComplete(ByVal sender As Object, ByVal e As System.EventArgs) Handles mioTagToWrite.WriteComplete
        RefreshData()
    End Sub

    ''' <summary>
    ''' Goes through the name properties, so both tags are looked up again on the current server and
    ''' any miss is reported.
    ''' </summary>
    Public Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) Implements IHMIControl.ChangeTagnamePrefixes
        Me.TagNameToRead = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, Me.TagNameToRead)
        Me.TagNameToWrite = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, Me.TagNameToWrite)
    End Sub

    ''' <summary>
    ''' Stretches all three panels over the whole control and places the square buttons at the right
    ''' edge; unlike the constructors it does not change Height, so an odd height only changes the
    ''' centring of the text box.
    ''' </summary>
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)

        ' Snap the control size to the largest area of the Textbox displayed characters
        ' Also, resize existing borders to use the snapped control size
        pnlDisplay.Location = New Point(0, 0)
        pnlDisplay.Size = New Size(Me.Width, Me.Height)

        pnlDisplayWEditButton.Location = New Point(0, 0)
        pnlDisplayWEditButton.Size = New Size(Me.Width, Me.Height)

        pnlEdit.Location = New Point(0, 0)
        pnlEdit.Size = New Size(Me.Width, Me.Height)

        Dim intButtonSize As Integer
        ' Same side rule as the constructors, using the cached preferred height.
        If mintTextBoxHeight < MCONST_MINBUTTONSIZE Then
            intButtonSize = MCONST_MINBUTTONSIZE
        Else
            intButtonSize = mintTextBoxHeight
        End If

        If intButtonSize > mintTextBoxHeight Then
            txtEditBox.Location = New Point(0, Int((Me.Height - mintTextBoxHeight) / 2))
        Else
            txtEditBox.Location = New Point(0, 0)
        End If

        lblDisplayBox.Location = New Point(0, 0)
        lblDisplayBox.Size = New Size(Me.Width, intButtonSize)

        lblShortDisplayBox.Location = New Point(0, 0)
        lblShortDisplayBox.Size = New Size(Me.Width - intButtonSize, intButtonSize)

        txtEditBox.Size = New Size(Me.Width - (2 * intButtonSize), intButtonSize)

        cmdEdit.Location = New Point(Me.Width - intButtonSize, 0)
        cmdEdit.Size = New Size(intButtonSize, intButtonSize)

        cmdWrite.Location = New Point(Me.Width - (2 * intButtonSize), 0)
        cmdWrite.Size = New Size(intButtonSize, intButtonSize)

        cmdCancel.Location = New Point(Me.Width - intButtonSize, 0)
        cmdCancel.Size = New Size(intButtonSize, intButtonSize)
    End Sub

    <System.ComponentModel.Category("HMI - Internal Controls"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DisplayBox() As System.Windows.Forms.Label
        Get
            Return lblDisplayBox
        End Get
    End Property

    <System.ComponentModel.Category("HMI - Internal Controls"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EditDisplayBox() As System.Windows.Forms.Label
        Get
            Return lblShortDisplayBox
        End Get
    End Property

    <System.ComponentModel.Category("HMI - Internal Controls"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EditBox() As System.Windows.Forms.TextBox
        Get
            Return txtEditBox
        End Get
    End Property

    <System.ComponentModel.Category("HMI - Internal Controls"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EditButton() As System.Windows.Forms.Button
        Get
            Return cmdEdit
        End Get
    End Property

    <System.ComponentModel.Category("HMI - Internal Controls"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CancelButton() As System.Windows.Forms.Button
        Get
            Return cmdCancel
        End Get
    End Property

    <System.ComponentModel.Category("HMI - Internal Controls"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property WriteButton() As System.Windows.Forms.Button
        Get
            Return cmdWrite
        End Get
    End Property

    ''' <summary>
    ''' A new font changes the text box's preferred height, so the height is read again, the control
    ''' height is snapped, and the parts are laid out again.
    ''' </summary>
    Private Sub txtEditBox_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEditBox.FontChanged

        ' Snap the control size to the largest area of the Textbox displayed characters
        ' Also, resize existing borders to use the snapped control size
        mintTextBoxHeight = txtEditBox.PreferredHeight
        If mintTextBoxHeight < MCONST_MINBUTTONSIZE Then
            Me.Height = MCONST_MINBUTTONSIZE
        Else
            Me.Height = mintTextBoxHeight
        End If

        ' Called directly so the layout is refreshed even when the snapped height equals the old
        ' one and no resize occurs.
        OnResize(e)

    End Sub

    ''' <summary>
    ''' Entering the plain view first puts every sibling edit box that shows a pencil back into
    ''' plain view, so only one pencil shows at a time, and then shows this control's pencil view.
    ''' </summary>
    Private Sub pnlDisplay_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlDisplay.MouseEnter
        If mpnlShownPanel = PanelToShow.TagValue Then
            For Each ctl As Control In Me.Parent.Controls
                If TypeOf ctl Is HMIEditBox Then
                    Dim hmib As HMIEditBox
                    hmib = TryCast(ctl, HMIEditBox)
                    hmib.pnlDisplayWEditButton_LostFocus(sender, e)
                End If
            Next
            ShowPanel(PanelToShow.ValueWPencil)
        End If
    End Sub

    ''' <summary>
    ''' Focus on the plain view acts like a hover, so keyboard users also reach the edit button.
    ''' </summary>
    Private Sub pnlDisplay_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlDisplay.GotFocus
        If mpnlShownPanel = PanelToShow.TagValue Then
            pnlDisplay_MouseEnter(sender, e)
        End If
    End Sub

    Private Sub lblDisplayBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDisplayBox.GotFocus
        If mpnlShownPanel = PanelToShow.TagValue Then
            pnlDisplay_MouseEnter(sender, e)
        End If
    End Sub

    Private Sub lblDisplayBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDisplayBox.MouseEnter
        If mpnlShownPanel = PanelToShow.TagValue Then
            pnlDisplay_MouseEnter(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Leaving the pencil view by focus or by mouse, from the panel, the short label or the edit
    ''' button, always returns to plain view, but only while in pencil mode.
    ''' </summary>
    Private Sub pnlDisplayWEditButton_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlDisplayWEditButton.LostFocus
        If mpnlShownPanel = PanelToShow.ValueWPencil Then
            pnlDisplayWEditButton_MouseLeave(sender, e)
        End If
    End Sub

    Private Sub pnlDisplayWEditButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlDisplayWEditButton.MouseLeave
        If mpnlShownPanel = PanelToShow.ValueWPencil Then
            ShowPanel(PanelToShow.TagValue)
        End If
    End Sub

    Private Sub lblShortDisplayBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblShortDisplayBox.LostFocus
        If mpnlShownPanel = PanelToShow.ValueWPencil Then
            pnlDisplayWEditButton_MouseLeave(sender, e)
        End If
    End Sub

    Private Sub lblShortDisplayBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblShortDisplayBox.MouseLeave
        If mpnlShownPanel = PanelToShow.ValueWPencil Then
            pnlDisplayWEditButton_MouseLeave(sender, e)
        End If
    End Sub

    Private Sub cmdEdit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEdit.MouseLeave
        If mpnlShownPanel = PanelToShow.ValueWPencil Then
            pnlDisplayWEditButton_MouseLeave(sender, e)
        End If
    End Sub


    ''' <summary>
    ''' Checks the edit text against the write tag's raw data type: the two string types are limited
    ''' to 24 or 48 characters, free-form text is always accepted, byte and word types only need to
    ''' be numeric, a tag with no data type is rejected, and every other type must be numeric and is
    ''' range-checked. Returns False when no write tag is bound.
    ''' </summary>
    Private Function EditBoxValid() As Boolean
        If Not mioTagToWrite Is Nothing Then
            Select Case mioTagToWrite.RawDataType
                Case IOS4DataTypeIDEnum.StringAnsi24
                    ' Max Length = 24
                    If txtEditBox.Text.Length > 24 Then
                        MsgBox("Input exceeds 24 characters.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, vbNullString)
                        Return False
                    End If
                    Return True

                Case IOS4DataTypeIDEnum.StringAnsi24LSBComp
                    ' Max Length = 48
                    If txtEditBox.Text.Length > 48 Then
                        MsgBox("Input exceeds 48 characters.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, vbNullString)
                        Return False
                    End If
                    Return True

                Case IOS4DataTypeIDEnum.FreeFormText
                    ' Ignore
                    Return True

                ' Non-numeric text for these types falls out of the Select, so the function
                ' returns the default False and no message is shown; numeric text is not
                ' range-checked here.
                Case IOS4DataTypeIDEnum.SintByte1, IOS4DataTypeIDEnum.IntWord2
                    If IsNumeric(txtEditBox.Text) Then
                        Return True
                    End If

                Case IOS4DataTypeIDEnum.NoiDataTypeID
                    Return False

                Case Else
                    If IsNumeric(txtEditBox.Text) Then
                        ' The text is converted to Single by implicit conversion; IsNumeric above
                        ' makes sure a text such as "12.5" converts to 12.5.
                        Dim val As Single = txtEditBox.Text
                        ' Equal limits, for example both 0, are treated as no range, so any
                        ' numeric value is accepted.
                        If mioTagToWrite.ResultMax = mioTagToWrite.ResultMin Then
                            ' Ignore if there is no valid range
                            Return True
                        End If
                        ' Example: with limits 0 and 100, entering 150 asks for confirmation with
                        ' No as the default button, and only Yes lets the write go ahead.
                        If val < mioTagToWrite.ResultMin OrElse val > mioTagToWrite.ResultMax Then
                            Dim strMsg As String = "Value should be between {0} and {1}." & vbCrLf & vbCrLf _
                            & "Do you want to use this value?"
                            strMsg = String.Format(strMsg, mioTagToWrite.ResultMin, mioTagToWrite.ResultMax)
                            If MsgBox(strMsg, MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                                Return True
                            Else
                                Return False
                            End If
                        Else
                            Return True
                        End If
                    Else
                        MsgBox("Invalid data. Value must be numeric.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, vbNullString)
                        Return False
                    End If
            End Select
        End If
    End Function

    ''' <summary>
    ''' Runs when the text box loses focus and also when another edit box's cmdEdit_Click calls it.
    ''' The mouse position decides whether the user is leaving the control: if the pointer is still
    ''' inside, as when clicking Write or Cancel, nothing happens. If the pointer is outside and the
    ''' text has changed, the user is asked to save. Yes runs the normal write path, and No leaves
    ''' the control in edit mode. If the text has not changed, the control returns to plain view.
    ''' </summary>
    Private Sub txtEditBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEditBox.LostFocus
        ' We need to test to see if we are merely moving to another component of this composite control.
        ' Since a user might change his/her mind about the edit box value, we don't want to force
        ' a message every time they decide to change tabs... we only want to do this if they are moving 
        ' away from the control.
        Dim intResult As MsgBoxResult

        ' Get mouse position
        Dim ptMousePosition As New Point(MousePosition.X, MousePosition.Y)

        ' Convert screen coordinates to client coordinates
        Dim rectClient As New Rectangle(New Point(0, 0), Me.Size)
        ' MousePosition is in screen coordinates; PointToClient makes it comparable with the
        ' control's own rectangle starting at (0, 0).
        ptMousePosition = Me.PointToClient(ptMousePosition)

        If Not rectClient.Contains(ptMousePosition) And Not mblnIgnoreEditLostFocus Then
            If mstrBeforeEdit <> txtEditBox.Text Then
                ' A little message here asking if you want to write,
                ' otherwise just go back to viewing mode.
                mblnIgnoreEditLostFocus = True
                intResult = MsgBox("Save Changes?", MsgBoxStyle.YesNo)
                If intResult = MsgBoxResult.Yes Then
                    cmdWrite_Click(Nothing, New System.EventArgs)
                End If
                mblnIgnoreEditLostFocus = False
            Else
                ShowPanel(PanelToShow.TagValue)
            End If
        End If
    End Sub

End Class
