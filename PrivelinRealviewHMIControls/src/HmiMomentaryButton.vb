Option Strict On
Option Explicit On

Imports Privelin.IOS4
Imports System.ComponentModel
Imports Breeze.General

''' <summary>
''' Button that writes ValueToWrite to the write tag on each click and shows TextForTrueValue or
''' TextForFalseValue according to the read tag. If ResetValueToWrite is set, that value is written
''' ResetMillisecondDelay milliseconds after the click.
''' </summary>
Public Class HMIMomentaryButton
    Inherits System.Windows.Forms.Button
    Implements IHMIControl

    Private miosServer As Main
    Private WithEvents mioTagToRead As ITag
    Private mstrTagToRead As String
    Private WithEvents mioTagToWrite As ITag
    Private mstrTagToWrite As String
    Private mstrButtonClickWriteValue As String
    Private mstrReadTrueText As String
    Private mstrReadFalseText As String
    ''' <summary>
    ''' Set once a blank or undefined tag has been found, so RefreshData does not raise the same
    ''' message on every refresh.
    ''' </summary>
    Private mblnMsgRaised As Boolean
    Private mstrResetWriteValue As String
    Private mlngResetDelay As Integer
    ''' <summary>
    ''' Armed by a click and stopped by its own Tick handler, so each arming writes the reset value
    ''' once.
    ''' </summary>
    Private WithEvents mResetTimer As Timer

    Public Sub New()
        MyBase.New()

        miosServer = Nothing
        mstrTagToRead = ""
        mioTagToRead = Nothing
        mstrTagToWrite = ""
        mioTagToWrite = Nothing
        mstrButtonClickWriteValue = "1"
        ' Both texts start as the current caption, so reads leave the caption unchanged until the
        ' texts are set.
        mstrReadTrueText = Me.Text
        mstrReadFalseText = Me.Text
        mstrResetWriteValue = ""
        mlngResetDelay = 0
        mResetTimer = New Timer

    End Sub

    ''' <summary>
    ''' Tags are looked up only when ios is supplied. An empty strReadFalseText makes both states
    ''' show strReadTrueText.
    ''' </summary>
    Public Sub New(ByVal ios As Main, ByVal strReadTag As String, ByVal strWriteTag As String, _
                   ByVal strReadTrueText As String, Optional ByVal strClickWriteValue As String = "1", _
                   Optional ByVal strReadFalseText As String = "", Optional ByVal strResetWriteValue As String = "", _
                   Optional ByVal lngResetDelay As Integer = 0)
        MyBase.New()

        miosServer = ios
        mstrTagToRead = strReadTag
        mstrTagToWrite = strWriteTag

        If miosServer IsNot Nothing Then

            If miosServer.Tags.Contains(strReadTag) Then
                mioTagToRead = miosServer.Tags.Item(strReadTag)
            Else
                ' Messages are only raised for a visible control. The flag below is set even when
                ' nothing was raised, so RefreshData stays silent for this tag as well.
                If Me.Visible = True Then
                    If strReadTag = "" Then
                        ' A blank name is reported as Operational, and a name missing from the
                        ' server as a Warning.
                        MessageRaising.RaiseMessage(MessageCategoryEnum.InfoOnly, "HMI-0065", HMIControlUtilities.GetParentTab(Me) & _
                                                    "Tag in " & Me.Name & " is blank.")
                    Else
                        MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0019", HMIControlUtilities.GetParentTab(Me) & _
                                                    "Attempting to use the undefined tag " & strReadTag & " in " & Me.Name & ".")
                    End If
                End If
                mioTagToRead = Nothing
                mblnMsgRaised = True
            End If

            If miosServer.Tags.Contains(strWriteTag) Then
                mioTagToWrite = miosServer.Tags.Item(strWriteTag)
            Else
                If Me.Visible = True Then
                    If strWriteTag = "" Then
                        MessageRaising.RaiseMessage(MessageCategoryEnum.InfoOnly, "HMI-0066", HMIControlUtilities.GetParentTab(Me) & _
                                                    "Tag in " & Me.Name & " is blank.")
                    Else
                        MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0020", HMIControlUtilities.GetParentTab(Me) & _
                                                    "Attempting to use the undefined tag " & strWriteTag & " in " & Me.Name & ".")
                    End If
                End If
                mioTagToWrite = Nothing
                mblnMsgRaised = True
            End If

        End If

        mstrButtonClickWriteValue = strClickWriteValue

        mstrReadTrueText = strReadTrueText
        ' Falls back to the true text, so the caption is the same for both values.
        If strReadFalseText = "" Then
            mstrReadFalseText = mstrReadTrueText
        Else
            mstrReadFalseText = strReadFalseText
        End If

        mstrResetWriteValue = strResetWriteValue
        mlngResetDelay = lngResetDelay
        mResetTimer = New Timer

    End Sub

    ''' <summary>Gets or sets the iOS4 Main instance that this object uses to create its iOS4 Tags and perform other iOS4-related work.</summary>
    ''' <returns>The iOS4 Main instance that this object uses to create its iOS4 Tags and perform other iOS4-related work.</returns>
    <Browsable(False)> _
    Public Property IOS() As Main _
    Implements IHMIControl.IOS
        Get
            Return miosServer
        End Get
        Set(ByVal Value As Main)

            'Reset these things.
            mioTagToWrite = Nothing
            mioTagToRead = Nothing

            miosServer = Value

            'Update information based on iOS4 instance.
            If miosServer IsNot Nothing Then

                ' Unlike the constructor, the flag is only set here when a message is actually
                ' raised.
                If miosServer.Tags.Contains(mstrTagToRead) Then
                    mioTagToRead = miosServer.Tags.Item(mstrTagToRead)
                ElseIf Me.Visible = True Then
                    If mstrTagToRead = "" Then
                        MessageRaising.RaiseMessage(MessageCategoryEnum.InfoOnly, "HMI-0067", HMIControlUtilities.GetParentTab(Me) & _
                                                    "Tag in " & Me.Name & " is blank.")
                    Else
                        MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0021", HMIControlUtilities.GetParentTab(Me) & _
                                                    "Attempting to use the undefined tag " & mstrTagToRead & " in " & Me.Name & ".")
                    End If
                    mblnMsgRaised = True
                End If

                If miosServer.Tags.Contains(mstrTagToWrite) Then
                    mioTagToWrite = miosServer.Tags.Item(mstrTagToWrite)
                ElseIf Me.Visible = True Then
                    If mstrTagToWrite = "" Then
                        MessageRaising.RaiseMessage(MessageCategoryEnum.InfoOnly, "HMI-0068", HMIControlUtilities.GetParentTab(Me) & _
                                                    "Tag in " & Me.Name & " is blank.")
                    Else
                        MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0022", HMIControlUtilities.GetParentTab(Me) & _
                                                    "Attempting to use the undefined tag " & mstrTagToWrite & " in " & Me.Name & ".")
                    End If
                    mblnMsgRaised = True
                End If

            End If

        End Set
    End Property

    ''' <summary>Gets or sets the name of the iOS4 Tag (on the PLC) whose value selects the text shown on the button.</summary>
    ''' <returns>The name of the iOS4 Tag that is read.</returns>
    <Category("HMI - Tag Info")> _
    Public Property TagNameToRead() As String
        Get
            Return mstrTagToRead
        End Get
        Set(ByVal Value As String)

            'Update information based on name.
            mstrTagToRead = Value
            mioTagToRead = Nothing
            ' The lookup is skipped for an empty name or when no server is set. In that case
            ' no tag is resolved until the IOS setter looks the name up.
            If mstrTagToRead <> "" AndAlso miosServer IsNot Nothing Then

                If miosServer.Tags.Contains(Value) Then
                    mioTagToRead = miosServer.Tags.Item(Value)
                ElseIf Me.Visible = True Then
                    If Value = "" Then
                        MessageRaising.RaiseMessage(MessageCategoryEnum.InfoOnly, "HMI-0069", HMIControlUtilities.GetParentTab(Me) & _
                                                    "Tag in " & Me.Name & " is blank.")
                    Else
                        MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0024", HMIControlUtilities.GetParentTab(Me) & _
                                                    "Attempting to use the undefined tag " & Value & " in " & Me.Name & ".")
                    End If
                    mblnMsgRaised = True
                End If

            End If

        End Set
    End Property

    ''' <summary>Gets or sets the name of the iOS4 Tag (on the PLC) that is written when the button is clicked.</summary>
    ''' <returns>The name of the iOS4 Tag that is written.</returns>
    <Category("HMI - Tag Info")> _
    Public Property TagNameToWrite() As String
        Get
            Return mstrTagToWrite
        End Get
        Set(ByVal Value As String)

            'Update information based on name.
            mstrTagToWrite = Value
            mioTagToWrite = Nothing
            ' Unlike TagNameToRead, an empty name is still looked up here, so a blank write tag
            ' can raise the Operational message.
            If miosServer IsNot Nothing Then

                If miosServer.Tags.Contains(Value) Then
                    mioTagToWrite = miosServer.Tags.Item(Value)
                ElseIf Me.Visible = True Then
                    If Value = "" Then
                        MessageRaising.RaiseMessage(MessageCategoryEnum.InfoOnly, "HMI-0070", HMIControlUtilities.GetParentTab(Me) & _
                                                    "Tag in " & Me.Name & " is blank.")
                    Else
                        MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0025", HMIControlUtilities.GetParentTab(Me) & _
                                                    "Attempting to use the undefined tag " & Value & " in " & Me.Name & ".")
                    End If
                    mblnMsgRaised = True
                End If

            End If

        End Set
    End Property

    ''' <summary>Gets or sets the value that will be written to the iOS4 Tag when clicked.</summary>
    ''' <returns>The value that is written to the iOS4 Tag when clicked.</returns>
    ''' <remarks>Default - "1"</remarks>
    <Category("HMI - Tag Info")> _
    Public Property ValueToWrite() As String
        Get
            Return mstrButtonClickWriteValue
        End Get
        Set(ByVal Value As String)
            mstrButtonClickWriteValue = Value
        End Set
    End Property

    ''' <summary>Gets or sets the text that will be used if the value is True</summary>
    ''' <returns>The text that will be used if the value is True</returns>
    <Category("HMI - Tag Info")> _
    Public Property TextForTrueValue() As String
        Get
            Return mstrReadTrueText
        End Get
        Set(ByVal Value As String)
            mstrReadTrueText = Value
        End Set
    End Property

    ''' <summary>Gets or sets the text that will be used if the Tag value is False.</summary>
    ''' <returns>The text that will be used if the Tag value is False.</returns>
    <Category("HMI - Tag Info")> _
    Public Property TextForFalseValue() As String
        Get
            Return mstrReadFalseText
        End Get
        Set(ByVal Value As String)
            mstrReadFalseText = Value
        End Set
    End Property

    ''' <summary>Gets or sets the value that will be written to the iOS4 Tag if the Reset is used.</summary>
    ''' <returns>The value that is written to the iOS4 Tag if the Reset is used.</returns>
    <Category("HMI - Tag Info")> _
    Public Property ResetValueToWrite() As String
        Get
            Return mstrResetWriteValue
        End Get
        Set(ByVal Value As String)
            mstrResetWriteValue = Value
        End Set
    End Property

    ''' <summary>Gets or sets the amount of time that the reset timer will wait before writing the reset value.</summary>
    ''' <returns>The amount of time that the reset timer will wait before writing the reset value.</returns>
    ''' <remarks>Default - "0"</remarks>
    <Category("HMI - Tag Info"), System.ComponentModel.DefaultValue("0")> _
    Public Property ResetMillisecondDelay() As Integer
        Get
            Return mlngResetDelay
        End Get
        Set(ByVal Value As Integer)
            mlngResetDelay = Value
        End Set
    End Property


    ''' <summary>Performs a Read() on the iOS4 Tag that selects the button text.</summary>
    Public Sub RefreshData() _
    Implements IHMIControl.RefreshData

        ' Only requests the read. The caption changes later, in mioTagToRead_ReadComplete.
        If mioTagToRead IsNot Nothing Then
            mioTagToRead.Read(RWRequest.RWRequestPriorityEnum.Normal)
        Else
            ' Reports a missing read tag at most once, and only while the control is visible.
            If mblnMsgRaised = False And Me.Visible = True Then
                If mstrTagToRead = "" Then
                    MessageRaising.RaiseMessage(MessageCategoryEnum.InfoOnly, "HMI-0071", HMIControlUtilities.GetParentTab(Me) & _
                                                "Tag in " & Me.Name & " is blank.")
                Else
                    MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0035", HMIControlUtilities.GetParentTab(Me) & _
                                                "Attempting to use the undefined tag " & mstrTagToRead & " in " & Me.Name & ".")
                End If
                mblnMsgRaised = True
            End If
        End If

    End Sub

    Private Sub mioTagToRead_ReadComplete(ByVal sender As Object, ByVal e As EventArgs) _
    Handles mioTagToRead.ReadComplete

        If mioTagToRead IsNot Nothing Then

            'Handle a tag that represents boolean values
            Dim blnCurrentIsTrueStateValue As Boolean = (mstrReadTrueText = Me.Text)
            Dim strTagValue As String = mioTagToRead.Value

            If IsNumeric(strTagValue) Then
                ' Any nonzero number counts as True and zero as False. For example, "2" and "-1"
                ' show the true text and "0" shows the false text.
                blnCurrentIsTrueStateValue = CBool(strTagValue)
            ElseIf strTagValue.ToUpper = "ON" OrElse strTagValue.ToUpper = "YES" OrElse strTagValue.ToUpper = "TRUE" Then
                blnCurrentIsTrueStateValue = True
            ElseIf strTagValue.ToUpper = "OFF" OrElse strTagValue.ToUpper = "NO" OrElse strTagValue.ToUpper = "FALSE" Then
                blnCurrentIsTrueStateValue = False
            End If

            If blnCurrentIsTrueStateValue Then
                Me.Text = mstrReadTrueText
            Else
                Me.Text = mstrReadFalseText
            End If

        End If

    End Sub

    Private Sub HMIMomentaryButton_Click(ByVal sender As Object, ByVal e As EventArgs) _
    Handles Me.Click

        ' A click does nothing when the write tag could not be resolved.
        If mioTagToWrite IsNot Nothing Then

            ' Writes use High priority, while refresh reads use Normal.
            mioTagToWrite.Write(mstrButtonClickWriteValue, RWRequest.RWRequestPriorityEnum.High)

            ' Armed only when a reset value is set, the delay is not negative, and no reset is
            ' already pending. A second click during the delay writes the click value again but
            ' does not restart the delay. With a 500 ms delay and clicks at 0 and 300 ms, the
            ' reset is written at about 500 ms.
            If mlngResetDelay >= 0 And Len(mstrResetWriteValue) > 0 And mResetTimer.Enabled = False Then
                mResetTimer.Interval = Math.Max(1, mlngResetDelay)
                mResetTimer.Enabled = True
            End If

        End If

    End Sub

    ''' <summary>Replaces part of the name of an iOS4 Tag used by the control with another value.</summary>
    ''' <param name="sourcePrefix">The value used to determine if the tag name needs to be replaced.</param>
    ''' <param name="targetPrefix">The value to replace the sourcePrefix portion of the tag name with.</param>
    Public Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) _
    Implements IHMIControl.ChangeTagnamePrefixes

        ' Goes through the properties so the new names are looked up on the current server.
        TagNameToRead = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, TagNameToRead)
        TagNameToWrite = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, TagNameToWrite)

    End Sub

    ''' <summary>
    ''' Writes the reset value once, then stops until the next click arms the timer again. A write
    ''' tag gone since the click (server cleared or lacking it) gets nothing.
    ''' </summary>
    Private Sub mResetTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) _
    Handles mResetTimer.Tick

        If mioTagToWrite IsNot Nothing Then mioTagToWrite.Write(mstrResetWriteValue, RWRequest.RWRequestPriorityEnum.High)
        mResetTimer.Stop()

    End Sub

End Class
