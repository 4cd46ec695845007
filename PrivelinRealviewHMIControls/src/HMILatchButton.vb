' A check box drawn as a button that latches a value into one tag and shows the state read back
' from another. A click writes one of two configured values to the write tag at high priority and
' changes the caption at once. If a reset value and a non-negative delay are set, a one-shot timer
' later writes the reset value. RefreshData requests a read of the read tag, and ReadComplete
' turns the value into a boolean. That boolean sets CheckState and picks the caption, or takes the
' write tag's value while a write is still pending. IsCheckedOnReadTrue swaps which boolean counts
' as checked, and tag names are looked up whenever the server or a name is set.
Imports Privelin.IOS4
Imports System.Windows.Forms
Imports Breeze.General


Public Class HMILatchButton
    Inherits CheckBox
    Implements IHMIControl

#Region "Member Variables and Constructors"

    Private miosServer As Main
    Private WithEvents mioTagToRead As ITag
    Private mstrTagToRead As String

    Private WithEvents mioTagToWrite As ITag
    Private mstrTagToWrite As String

    Private mstrCheckWriteValue As String
    Private mstrUncheckWriteValue As String
    Private mTextForTrueValue As String
    Private mTextForFalseValue As String
    ''' <summary>
    ''' True means a true read value shows as checked; False inverts the mapping both in
    ''' ReadComplete and in the caption chosen on click.
    ''' </summary>
    Private mblnCheckedOnReadTrue As Boolean
    ''' <summary>
    ''' Shared by the read and write lookups and never reset, so one reported problem with either
    ''' tag silences RefreshData's report for the read tag.
    ''' </summary>
    Private mblnMsgRaised As Boolean
    ''' <summary>
    ''' An empty reset value turns the reset-after-click feature off, because Click requires a
    ''' length above zero.
    ''' </summary>
    Private mstrResetWriteValue As String
    ''' <summary>
    ''' Milliseconds before the reset write; a negative value turns the reset off, and 0 becomes a 1
    ''' ms interval.
    ''' </summary>
    Private mlngResetDelay As Integer
    ''' <summary>
    ''' A Windows Forms timer, so Tick runs on the UI thread alongside Click and ReadComplete.
    ''' </summary>
    Private WithEvents mResetTimer As Timer
    Public Sub New()
        Me.Appearance = System.Windows.Forms.Appearance.Button
        miosServer = Nothing
        mstrTagToRead = ""
        mioTagToRead = Nothing
        mstrTagToWrite = ""
        mioTagToWrite = Nothing
        mstrCheckWriteValue = "1"
        mstrUncheckWriteValue = "0"
        ' Both captions start as the current Text, so a click changes nothing on screen until the
        ' caption properties are set.
        mTextForTrueValue = Me.Text
        mTextForFalseValue = Me.Text
        mblnCheckedOnReadTrue = True
        mstrResetWriteValue = ""
        mlngResetDelay = 0
        mResetTimer = New Timer
    End Sub
    
    ''' <summary>
    ''' Looks up both tags at once; the optional arguments give the same defaults as the
    ''' parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal ios As Main, ByVal strReadTag As String, ByVal strWriteTag As String, ByVal strReadTrueText As String, ByVal strReadFalseText As String, Optional ByVal strCheckWriteValue As String = "1", Optional ByVal strUncheckWriteValue As String = "0", Optional ByVal blnCheckedOnTrue As Boolean = True, Optional ByVal strResetWriteValue As String = "", Optional ByVal lngResetDelay As Integer = 0)
        Me.Appearance = System.Windows.Forms.Appearance.Button
        ' Read Tags
        miosServer = ios
        mstrTagToRead = strReadTag
        mstrTagToWrite = strWriteTag
        If Not miosServer Is Nothing Then

            If miosServer.Tags.Contains(strReadTag) Then
                mioTagToRead = miosServer.Tags.Item(strReadTag)
            Else
                If Me.Visible Then
                    If strReadTag = "" Then
                        MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0058", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                    Else
                        MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0011", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & strReadTag & " in " & Me.Name & ".")
                    End If
                End If
                mioTagToRead = Nothing
                mblnMsgRaised = True
            End If

            ' Write Tags
            If miosServer.Tags.Contains(strWriteTag) Then
                mioTagToWrite = miosServer.Tags.Item(strWriteTag)
            Else
                If Me.Visible Then
                    If strWriteTag = "" Then
                        MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0059", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                    Else
                        MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0012", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & strWriteTag & " in " & Me.Name & ".")
                    End If
                End If
                mioTagToWrite = Nothing
                mblnMsgRaised = True
            End If
        End If

        ' Text Info
        mstrCheckWriteValue = strCheckWriteValue
        mstrUncheckWriteValue = strUncheckWriteValue
        mTextForTrueValue = strReadTrueText
        mTextForFalseValue = strReadFalseText
        mblnCheckedOnReadTrue = blnCheckedOnTrue
        mstrResetWriteValue = strResetWriteValue
        mlngResetDelay = lngResetDelay
        mResetTimer = New Timer
    End Sub
#End Region

#Region "Properties"

    ' IOS Commands
    <System.ComponentModel.Browsable(False)> _
    Public Property IOS() As Main Implements IHMIControl.IOS
        Get
            Return miosServer
        End Get
        Set(ByVal Value As Main)
            ' Both tag objects are cleared before the lookup, so a tag the new server lacks is
            ' left as Nothing rather than kept from the old server.
            mioTagToRead = Nothing
            mioTagToWrite = Nothing
            miosServer = Value
            ' Read Tag
            If Not miosServer Is Nothing Then
                If miosServer.Tags.Contains(mstrTagToRead) Then
                    mioTagToRead = miosServer.Tags.Item(mstrTagToRead)
                Else
                    If Me.Visible Then
                        If mstrTagToRead = "" Then
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0060", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                        Else
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0013", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & mstrTagToRead & " in " & Me.Name & ".")
                        End If
                        mblnMsgRaised = True
                    End If
                End If

                ' Write Tag
                If miosServer.Tags.Contains(mstrTagToWrite) Then
                    mioTagToWrite = miosServer.Tags.Item(mstrTagToWrite)
                Else
                    If Me.Visible Then
                        If mstrTagToWrite = "" Then
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0061", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                        Else
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0014", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & mstrTagToWrite & " in " & Me.Name & ".")
                        End If
                        mblnMsgRaised = True
                    End If
                End If
            End If
        End Set
    End Property

    ' Tag Name
    <System.ComponentModel.Category("HMI - Tag Info")> _
    Public Property TagNameToRead() As String
        Get
            Return mstrTagToRead
        End Get
        Set(ByVal Value As String)
            mstrTagToRead = Value
            If Not miosServer Is Nothing Then
                If miosServer.Tags.Contains(Value) Then
                    mioTagToRead = miosServer.Tags.Item(Value)
                Else
                    If Me.Visible Then
                        If Value = "" Then
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0062", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                        Else
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0016", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & Value & " in " & Me.Name & ".")
                        End If
                        mblnMsgRaised = True
                    End If
                    mioTagToRead = Nothing
                End If

            End If
        End Set
    End Property

    ''' <summary>
    ''' Works like TagNameToRead; with the write tag unresolved, clicks write nothing and
    ''' ReadComplete ignores read results.
    ''' </summary>
    <System.ComponentModel.Category("HMI - Tag Info")> _
    Public Property TagNameToWrite() As String
        Get
            Return mstrTagToWrite
        End Get
        Set(ByVal Value As String)
            mstrTagToWrite = Value
            If Not miosServer Is Nothing Then
                If miosServer.Tags.Contains(Value) Then
                    mioTagToWrite = miosServer.Tags.Item(Value)
                Else
                    If Me.Visible Then
                        If Value = "" Then
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0063", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                        Else
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0017", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & Value & " in " & Me.Name & ".")
                        End If
                        mblnMsgRaised = True
                    End If
                    mioTagToWrite = Nothing
                End If

            End If
        End Set
    End Property

    ''' <summary>
    ''' DefaultValue only tells the designer which value need not be serialized; the constructors
    ''' themselves assign "1" and "0".
    ''' </summary>
    <System.ComponentModel.Category("HMI - Tag Info")> _
    <System.ComponentModel.DefaultValue("1")> _
    Public Property ValueToWriteOnCheck() As String
        Get
            Return mstrCheckWriteValue
        End Get
        Set(ByVal Value As String)
            mstrCheckWriteValue = Value
        End Set
    End Property
    <System.ComponentModel.Category("HMI - Tag Info")> _
    <System.ComponentModel.DefaultValue("0")> _
    Public Property ValueToWriteOnUncheck() As String
        Get
            Return mstrUncheckWriteValue
        End Get
        Set(ByVal Value As String)
            mstrUncheckWriteValue = Value
        End Set
    End Property

    <System.ComponentModel.Category("HMI - Tag Info")> _
    Public Property TextForTrueValue() As String
        Get
            Return mTextForTrueValue
        End Get
        Set(ByVal Value As String)
            mTextForTrueValue = Value
        End Set
    End Property

    <System.ComponentModel.Category("HMI - Tag Info")> _
    Public Property TextForFalseValue() As String
        Get
            Return mTextForFalseValue
        End Get
        Set(ByVal Value As String)
            mTextForFalseValue = Value
        End Set
    End Property


    <System.ComponentModel.Category("HMI - Tag Info")> _
    Public Property IsCheckedOnReadTrue() As Boolean
        Get
            Return mblnCheckedOnReadTrue
        End Get
        Set(ByVal Value As Boolean)
            mblnCheckedOnReadTrue = Value
        End Set
    End Property

    <System.ComponentModel.Category("HMI - Tag Info")> _
    Public Property ResetValueToWrite() As String
        Get
            Return mstrResetWriteValue
        End Get
        Set(ByVal Value As String)
            mstrResetWriteValue = Value
        End Set
    End Property

    ''' <summary>
    ''' Example: 500 with ResetValueToWrite "0" writes "0" half a second after a click; -1 turns the
    ''' reset off.
    ''' </summary>
    <System.ComponentModel.Category("HMI - Tag Info")> _
    <System.ComponentModel.DefaultValue("0")> _
    Public Property ResetMillisecondDelay() As Integer
        Get
            Return mlngResetDelay
        End Get
        Set(ByVal Value As Integer)
            mlngResetDelay = Value
        End Set
    End Property




#End Region

    ''' <summary>
    ''' By the time Click is raised the check box has already toggled CheckState, so the Checked
    ''' branch handles a press into the checked state. Example: with IsCheckedOnReadTrue True and
    ''' the defaults, that branch shows TextForTrueValue and writes "1".
    ''' </summary>
    Private Sub HMILatchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        If Not mioTagToWrite Is Nothing Then
            If Me.CheckState = CheckState.Checked Then
                If mblnCheckedOnReadTrue Then
                    Me.Text = mTextForTrueValue
                Else
                    Me.Text = mTextForFalseValue
                End If
                mioTagToWrite.Write(mstrCheckWriteValue, RWRequest.RWRequestPriorityEnum.highPriority)
            Else
                If mblnCheckedOnReadTrue Then
                    Me.Text = mTextForFalseValue
                Else
                    Me.Text = mTextForTrueValue
                End If
                mioTagToWrite.Write(mstrUncheckWriteValue, RWRequest.RWRequestPriorityEnum.highPriority)

            End If

            ' A timer already running is not restarted, so repeated clicks inside the delay still
            ' give one reset, timed from the first click.
            If mlngResetDelay >= 0 And Len(mstrResetWriteValue) > 0 And Not mResetTimer.Enabled Then
                mResetTimer.Interval = Math.Max(1, mlngResetDelay)
                mResetTimer.Enabled = True
            End If
        End If

    End Sub

    Public Sub RefreshData() Implements IHMIControl.RefreshData
        If Not mioTagToRead Is Nothing Then
            mioTagToRead.Read(RWRequest.RWRequestPriorityEnum.mediumPriority)
        Else
            If Not mblnMsgRaised And Me.Visible Then
                If mstrTagToRead = "" Then
                    MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0064", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                Else
                    MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0038", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & mstrTagToRead & " in " & Me.Name & ".")
                End If
                mblnMsgRaised = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs only when both tags are resolved; without a write tag the read value never reaches the
    ''' display.
    ''' </summary>
    Private Sub mioTagToRead_ReadComplete(ByVal sender As Object, ByVal e As System.EventArgs) Handles mioTagToRead.ReadComplete

        If Not mioTagToWrite Is Nothing AndAlso Not mioTagToRead Is Nothing Then
            Dim strTagValue As String

            ' Defaults to the state the caption shows now, which stands when the value is neither
            ' numeric nor one of the recognized words.
            Dim blnVal As Boolean = (mTextForTrueValue = Me.Text)

            ' While the click's write is still pending, the write tag's value is used so the
            ' display follows the value being written rather than the older read.
            If Not mioTagToWrite.IsWritePending Then
                strTagValue = mioTagToRead.Value
            Else
                strTagValue = mioTagToWrite.Value
            End If

            ' Any numeric string goes through CBool: "0" gives False and any other number, such as
            ' "2" or "-1", gives True.
            If IsNumeric(strTagValue) Then
                blnVal = CBool(strTagValue)
            Else
                ' Matched case-insensitively through ToUpper, so "on", "Yes" and "TRUE" all count
                ' as true.
                If strTagValue.ToUpper = "ON" OrElse strTagValue.ToUpper = "YES" OrElse strTagValue.ToUpper = "TRUE" Then
                    blnVal = True
                ElseIf strTagValue.ToUpper = "OFF" OrElse strTagValue.ToUpper = "NO" OrElse strTagValue.ToUpper = "FALSE" Then
                    blnVal = False
                End If
            End If

            ' Example: with IsCheckedOnReadTrue False, a read of "1" gives True, which differs
            ' from the setting, so the box is unchecked while the caption shows TextForTrueValue.
            If blnVal = mblnCheckedOnReadTrue Then
                Me.CheckState = CheckState.Checked
            Else
                Me.CheckState = CheckState.Unchecked
            End If

            ' The caption follows the value alone, not CheckState, so the same reading shows the
            ' same text whichever way checking is mapped.
            If blnVal Then
                Me.Text = mTextForTrueValue
            Else
                Me.Text = mTextForFalseValue
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both names go through their property setters, so each renamed tag is looked up again on the
    ''' current server.
    ''' </summary>
    Public Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) Implements IHMIControl.ChangeTagnamePrefixes
        Me.TagNameToRead = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, Me.TagNameToRead)

        Me.TagNameToWrite = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, Me.TagNameToWrite)


    End Sub

    ''' <summary>
    ''' Writes the reset value once and then stops, which makes the timer one-shot. The reset is
    ''' written whatever state the button shows, and the next completed read brings the display back
    ''' in line. A write tag gone since the click (server cleared or lacking it) gets nothing.
    ''' </summary>
    Private Sub mResetTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles mResetTimer.Tick
        If Not mioTagToWrite Is Nothing Then mioTagToWrite.Write(mstrResetWriteValue, RWRequest.RWRequestPriorityEnum.highPriority)
        mResetTimer.Stop()
    End Sub
End Class
