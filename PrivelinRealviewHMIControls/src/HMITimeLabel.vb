Imports System.ComponentModel
Imports Privelin.IOS4
Imports Breeze.General

Public Class HMITimeLabel
    Inherits System.Windows.Forms.Label
    Implements IHMIControl

#Region "Internal Tag Identifiers"

    Private Enum HMIControlTimeTagIndices
        Year = 0
        Month = 1
        Day = 2
        Hour = 3
        Minute = 4
        Second = 5
    End Enum

#End Region

#Region "Private Variables"

    'Date Time value that holds the time of the HMITimeLabel
    Private mdtmTime As Date

    'IOS' reference
    Private miosServer As IOS4.Main

    'String for remembering what the format is provided for the Date Time of the HMITimeLabel
    Private mstrDefinedFormat As String = "yyyy/MM/dd HH:mm:ss"

    'String for remembering what the format used for the Date Time of the HMITimeLabel
    Private mstrUsedFormat As String

    'Temp Array holding valid Date Time Tags reference object
    Private mioTagToRead(5) As Privelin.IOS4.ITag

    'Array holding the Tags that SetHandlers last gave the ReadComplete handlers
    Private mioTagHandled(5) As Privelin.IOS4.ITag

    'Temp Array holding the Tag names specified in the property window
    Private mstrTagToRead(HMIControlTimeTagIndices.Second) As String

    'Array holding signals indicating that the refresh process for the respective Tag is completed
    Private mblnRefreshComplete(5) As Boolean

    'Flag determining if the HMITimeLabel use the Hour and Minute value in combined form
    Private mblnUseHHMM As Boolean

    'Flag determining if the HMITimeLabel use the Day and Month value in combined form
    Private mblnUseMMDD As Boolean

    'Flag determining if the HMITimeLabel use the Year, Month and Date value in combined form
    Private mblnUseYYYYMMDD As Boolean

    'Array holding signals indicating if the missing tag / not used tag has already raise a message
    Private mblnMsgRaised(HMIControlTimeTagIndices.Second) As Boolean

#End Region

#Region "Public Properties"
    'Constructor
    Public Sub New()
        miosServer = Nothing
        mdtmTime = Nothing

        'Clear The Temp Tag Array
        Dim HMIControlTimeTagIndex As HMIControlTimeTagIndices
        For HMIControlTimeTagIndex = HMIControlTimeTagIndices.Year To HMIControlTimeTagIndices.Second
            mioTagToRead(HMIControlTimeTagIndex) = Nothing
            mstrTagToRead(HMIControlTimeTagIndex) = ""
            mblnRefreshComplete(HMIControlTimeTagIndex) = True
        Next

        mblnUseHHMM = False
        mblnUseMMDD = False
        mblnUseYYYYMMDD = False
    End Sub

    <Browsable(False)> _
    Public Property IOS() As Privelin.IOS4.Main Implements IHMIControl.IOS
        Get
            Return miosServer
        End Get
        Set(ByVal value As Privelin.IOS4.Main)
            miosServer = value
            If miosServer IsNot Nothing Then
                'Get the respective tag from IOS
                Dim HMIControlTimeTagIndex As HMIControlTimeTagIndices
                For HMIControlTimeTagIndex = HMIControlTimeTagIndices.Year To HMIControlTimeTagIndices.Second
                    mioTagToRead(HMIControlTimeTagIndex) = Nothing
                    If miosServer.Tags.Contains(mstrTagToRead(HMIControlTimeTagIndex)) Then
                        mioTagToRead(HMIControlTimeTagIndex) = miosServer.Tags.Item(mstrTagToRead(HMIControlTimeTagIndex))
                    Else
                        'Catch if the VB user wants to use a non-existent tag
                        If mstrTagToRead(HMIControlTimeTagIndex) <> "" AndAlso Me.Visible Then
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0026", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " + mstrTagToRead(HMIControlTimeTagIndex) + " in " + Me.Name + ".")
                            mblnMsgRaised(HMIControlTimeTagIndex) = True
                        End If
                    End If
                Next
                'Set all the ReadComplete Handler
                SetHandlers()

                'Setting the combiner flags
                'Check the setting for Hour-Minute Combined Form 
                If UseHHMM() Then
                    'Conditions are set, then flag for HMI time usage and clear the mioTagToRead reference for minute
                    'And mark its message as raised
                    mioTagToRead(HMIControlTimeTagIndices.Minute) = Nothing
                    mblnMsgRaised(HMIControlTimeTagIndices.Minute) = True
                    mblnUseHHMM = True
                Else
                    mblnUseHHMM = False
                End If

                'Check the setting for Month-Day Combined Form 
                If UseMMDD() Then
                    'Conditions are set, then flag for HMI time usage and clear the mioTagToRead reference for day
                    'And mark its message as raised
                    mioTagToRead(HMIControlTimeTagIndices.Day) = Nothing
                    mblnMsgRaised(HMIControlTimeTagIndices.Day) = True
                    mblnUseMMDD = True
                Else
                    mblnUseMMDD = False
                End If

                'Check the setting for Year-Month-Day Combined Form 
                'Note: This would be the highest priority
                If UseYYYYMMDD() Then
                    'Conditions are set, then flag for HMI time usage and clear the mioTagToRead reference for month and day
                    'And mark their messages as raised
                    mioTagToRead(HMIControlTimeTagIndices.Month) = Nothing
                    mioTagToRead(HMIControlTimeTagIndices.Day) = Nothing
                    mblnMsgRaised(HMIControlTimeTagIndices.Month) = True
                    mblnMsgRaised(HMIControlTimeTagIndices.Day) = True
                    mblnUseYYYYMMDD = True
                    mblnUseMMDD = False 'Overrides MMDD combination
                End If

                'Finally, set the used display format
                mstrUsedFormat = UsedDisplayFormat()

                'Clear the refresh array
                ClearRefreshFlags()

            End If
        End Set
    End Property

    <Category("Appearance")> _
     Property DisplayFormat() As String
        Get
            Return mstrDefinedFormat
        End Get
        Set(ByVal Value As String)
            mstrDefinedFormat = Value
        End Set
    End Property

    <Category("HMI - Tag Info")> _
    Public Property TagNameForYear() As String
        Get
            Return mstrTagToRead(HMIControlTimeTagIndices.Year)
        End Get
        Set(ByVal value As String)
            mstrTagToRead(HMIControlTimeTagIndices.Year) = Value
            If miosServer IsNot Nothing Then
                If mstrTagToRead(HMIControlTimeTagIndices.Year) <> "" Then
                    If miosServer.Tags.Contains(value) Then
                        mioTagToRead(HMIControlTimeTagIndices.Year) = miosServer.Tags.Item(value)
                    Else
                        If Me.Visible Then
                            'Catch if the VB user wants to use a non-existent tag
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0028", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " + mstrTagToRead(HMIControlTimeTagIndices.Year) + " in " + Me.Name + ".")
                            mblnMsgRaised(HMIControlTimeTagIndices.Year) = True
                        End If
                        mioTagToRead(HMIControlTimeTagIndices.Year) = Nothing
                    End If
                Else
                    mioTagToRead(HMIControlTimeTagIndices.Year) = Nothing
                End If
            End If

            'Check the setting for Year-Month-Day Combined Form 
            'Note: This would be the highest priority
            If UseYYYYMMDD() Then
                'Conditions are set, then flag for HMI time usage and clear the mioTagToRead reference for month and day
                'And mark their messages as raised
                mioTagToRead(HMIControlTimeTagIndices.Month) = Nothing
                mioTagToRead(HMIControlTimeTagIndices.Day) = Nothing
                mblnMsgRaised(HMIControlTimeTagIndices.Month) = True
                mblnMsgRaised(HMIControlTimeTagIndices.Day) = True
                mblnUseYYYYMMDD = True
            Else
                mblnUseYYYYMMDD = False
            End If

            SetHandlers()

            'Finally, Set the used display format
            mstrUsedFormat = UsedDisplayFormat()

            'Clear the refresh array
            ClearRefreshFlags()
        End Set
    End Property

    <Category("HMI - Tag Info")> _
     Public Property TagNameForMonth() As String
        Get
            Return mstrTagToRead(HMIControlTimeTagIndices.Month)
        End Get
        Set(ByVal value As String)
            mstrTagToRead(HMIControlTimeTagIndices.Month) = Value
            If miosServer IsNot Nothing Then
                If mstrTagToRead(HMIControlTimeTagIndices.Month) <> "" Then
                    If miosServer.Tags.Contains(value) Then
                        mioTagToRead(HMIControlTimeTagIndices.Month) = miosServer.Tags.Item(value)
                    Else
                        If Me.Visible Then
                            'Catch if the VB user wants to use a non-existent tag
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0029", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " + mstrTagToRead(HMIControlTimeTagIndices.Month) + " in " + Me.Name + ".")
                            mblnMsgRaised(HMIControlTimeTagIndices.Month) = True
                        End If
                        mioTagToRead(HMIControlTimeTagIndices.Month) = Nothing
                    End If
                Else
                    mioTagToRead(HMIControlTimeTagIndices.Month) = Nothing
                End If
            End If

            'Check the setting for Month-Day Combined Form 
            If UseMMDD() Then
                'Conditions are set, then flag for HMI time usage and clear the mioTagToRead reference for day
                'And mark its message as raised
                mioTagToRead(HMIControlTimeTagIndices.Day) = Nothing
                mblnMsgRaised(HMIControlTimeTagIndices.Day) = True
                mblnUseMMDD = True
            Else
                mblnUseMMDD = False
            End If
            mblnUseYYYYMMDD = UseYYYYMMDD() 'Year-Month-Day stays combined whichever of its names is set last

            SetHandlers()

            'Finally, Set the used display format
            mstrUsedFormat = UsedDisplayFormat()

            'Clear the refresh array
            ClearRefreshFlags()
        End Set
    End Property

    <Category("HMI - Tag Info")> _
    Public Property TagNameForDay() As String
        Get
            Return mstrTagToRead(HMIControlTimeTagIndices.Day)
        End Get
        Set(ByVal value As String)
            mstrTagToRead(HMIControlTimeTagIndices.Day) = Value
            If miosServer IsNot Nothing Then
                If mstrTagToRead(HMIControlTimeTagIndices.Day) <> "" Then
                    If miosServer.Tags.Contains(value) Then
                        mioTagToRead(HMIControlTimeTagIndices.Day) = miosServer.Tags.Item(value)
                    Else
                        If Me.Visible Then
                            'Catch if the VB user wants to use a non-existent tag
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0030", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " + mstrTagToRead(HMIControlTimeTagIndices.Day) + " in " + Me.Name + ".")
                            mblnMsgRaised(HMIControlTimeTagIndices.Day) = True
                        End If
                        mioTagToRead(HMIControlTimeTagIndices.Day) = Nothing
                    End If
                Else
                    mioTagToRead(HMIControlTimeTagIndices.Day) = Nothing
                End If
            End If

            'Check the setting for Month-Day Combined Form 
            If UseMMDD() Then
                'Conditions are set, then flag for HMI time usage and clear the mioTagToRead reference for day
                'And mark its message as raised
                mioTagToRead(HMIControlTimeTagIndices.Day) = Nothing
                mblnMsgRaised(HMIControlTimeTagIndices.Day) = True
                mblnUseMMDD = True
            Else
                mblnUseMMDD = False
            End If
            mblnUseYYYYMMDD = UseYYYYMMDD() 'Year-Month-Day stays combined whichever of its names is set last

            SetHandlers()

            'Finally, Set the used display format
            mstrUsedFormat = UsedDisplayFormat()

            'Clear the refresh array
            ClearRefreshFlags()
        End Set
    End Property

    <Category("HMI - Tag Info")> _
    Public Property TagNameForHour() As String
        Get
            Return mstrTagToRead(HMIControlTimeTagIndices.Hour)
        End Get
        Set(ByVal value As String)
            mstrTagToRead(HMIControlTimeTagIndices.Hour) = Value
            If miosServer IsNot Nothing Then
                If mstrTagToRead(HMIControlTimeTagIndices.Hour) <> "" Then
                    If miosServer.Tags.Contains(value) Then
                        mioTagToRead(HMIControlTimeTagIndices.Hour) = miosServer.Tags.Item(value)
                    Else
                        If Me.Visible Then
                            'Catch if the VB user wants to use a non-existent tag
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0031", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " + mstrTagToRead(HMIControlTimeTagIndices.Hour) + " in " + Me.Name + ".")
                            mblnMsgRaised(HMIControlTimeTagIndices.Hour) = True
                        End If
                        mioTagToRead(HMIControlTimeTagIndices.Hour) = Nothing
                    End If
                Else
                    mioTagToRead(HMIControlTimeTagIndices.Hour) = Nothing
                End If
            End If

            'Check the setting for Hour-Minute Combined Form 
            If UseHHMM() Then
                'Conditions are set, then flag for HMI time usage and clear the mioTagToRead reference for minute
                'And mark its message as raised
                mioTagToRead(HMIControlTimeTagIndices.Minute) = Nothing
                mblnMsgRaised(HMIControlTimeTagIndices.Minute) = True
                mblnUseHHMM = True
            Else
                mblnUseHHMM = False
            End If

            SetHandlers()

            'Finally, Set the used display format
            mstrUsedFormat = UsedDisplayFormat()

            'Clear the refresh array
            ClearRefreshFlags()
        End Set
    End Property

    <Category("HMI - Tag Info")> _
    Public Property TagNameForMinute() As String
        Get
            Return mstrTagToRead(HMIControlTimeTagIndices.Minute)
        End Get
        Set(ByVal value As String)
            mstrTagToRead(HMIControlTimeTagIndices.Minute) = Value
            If miosServer IsNot Nothing Then
                If mstrTagToRead(HMIControlTimeTagIndices.Minute) <> "" Then
                    If miosServer.Tags.Contains(value) Then
                        mioTagToRead(HMIControlTimeTagIndices.Minute) = miosServer.Tags.Item(value)
                    Else
                        If Me.Visible Then
                            'Catch if the VB user wants to use a non-existent tag
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0032", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " + mstrTagToRead(HMIControlTimeTagIndices.Minute) + " in " + Me.Name + ".")
                            mblnMsgRaised(HMIControlTimeTagIndices.Minute) = True
                        End If
                        mioTagToRead(HMIControlTimeTagIndices.Minute) = Nothing
                    End If
                Else
                    mioTagToRead(HMIControlTimeTagIndices.Minute) = Nothing
                End If
            End If

            'Check the setting for Hour-Minute Combined Form 
            If UseHHMM() Then
                'Conditions are set, then flag for HMI time usage and clear the mioTagToRead reference for minute
                'And mark its message as raised
                mioTagToRead(HMIControlTimeTagIndices.Minute) = Nothing
                mblnMsgRaised(HMIControlTimeTagIndices.Minute) = True
                mblnUseHHMM = True
            Else
                mblnUseHHMM = False
            End If

            SetHandlers()

            'Finally, Set the used display format
            mstrUsedFormat = UsedDisplayFormat()

            'Clear the refresh array
            ClearRefreshFlags()
        End Set
    End Property

    <Category("HMI - Tag Info")> _
    Public Property TagNameForSecond() As String
        Get
            Return mstrTagToRead(HMIControlTimeTagIndices.Second)
        End Get
        Set(ByVal value As String)
            mstrTagToRead(HMIControlTimeTagIndices.Second) = Value
            If miosServer IsNot Nothing Then
                If mstrTagToRead(HMIControlTimeTagIndices.Second) <> "" Then
                    If miosServer.Tags.Contains(value) Then
                        mioTagToRead(HMIControlTimeTagIndices.Second) = miosServer.Tags.Item(value)
                    Else
                        If Me.Visible Then
                            'Catch if the VB user wants to use a non-existent tag
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0033", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " + mstrTagToRead(HMIControlTimeTagIndices.Second) + " in " + Me.Name + ".")
                            mblnMsgRaised(HMIControlTimeTagIndices.Second) = True
                        End If
                        mioTagToRead(HMIControlTimeTagIndices.Second) = Nothing
                    End If
                Else
                    mioTagToRead(HMIControlTimeTagIndices.Second) = Nothing
                End If
            End If

            SetHandlers()

            'Finally, Set the used display format
            mstrUsedFormat = UsedDisplayFormat()

            'Clear the refresh array
            ClearRefreshFlags()
        End Set
    End Property
#End Region

#Region "Private Functions"

    'Assigns method handler for the respective tags
    Private Sub SetHandlers()
        'First take them off the tags they were last added to, so none is added twice or stays on a replaced tag
        For Each lioTag As Privelin.IOS4.ITag In mioTagHandled
            If lioTag IsNot Nothing Then
                RemoveHandler lioTag.ReadComplete, AddressOf YearTagReadComplete
                RemoveHandler lioTag.ReadComplete, AddressOf MonthTagReadComplete
                RemoveHandler lioTag.ReadComplete, AddressOf DayTagReadComplete
                RemoveHandler lioTag.ReadComplete, AddressOf HourTagReadComplete
                RemoveHandler lioTag.ReadComplete, AddressOf MinuteTagReadComplete
                RemoveHandler lioTag.ReadComplete, AddressOf SecondTagReadComplete
            End If
        Next
        mioTagHandled = CType(mioTagToRead.Clone(), Privelin.IOS4.ITag())
        Dim HMIControlTimeTagIndex As HMIControlTimeTagIndices
        For HMIControlTimeTagIndex = HMIControlTimeTagIndices.Year To HMIControlTimeTagIndices.Second
            If mioTagToRead(HMIControlTimeTagIndex) IsNot Nothing Then
                Select Case HMIControlTimeTagIndex
                    Case HMIControlTimeTagIndices.Year
                        AddHandler mioTagToRead(HMIControlTimeTagIndex).ReadComplete, AddressOf YearTagReadComplete
                    Case HMIControlTimeTagIndices.Month
                        AddHandler mioTagToRead(HMIControlTimeTagIndex).ReadComplete, AddressOf MonthTagReadComplete
                    Case HMIControlTimeTagIndices.Day
                        AddHandler mioTagToRead(HMIControlTimeTagIndex).ReadComplete, AddressOf DayTagReadComplete
                    Case HMIControlTimeTagIndices.Hour
                        AddHandler mioTagToRead(HMIControlTimeTagIndex).ReadComplete, AddressOf HourTagReadComplete
                    Case HMIControlTimeTagIndices.Minute
                        AddHandler mioTagToRead(HMIControlTimeTagIndex).ReadComplete, AddressOf MinuteTagReadComplete
                    Case HMIControlTimeTagIndices.Second
                        AddHandler mioTagToRead(HMIControlTimeTagIndex).ReadComplete, AddressOf SecondTagReadComplete
                End Select
            End If
        Next
    End Sub

    'Reset all refresh flags
    Private Sub ResetRefreshFlags()
        Dim HMIControlTimeTagIndex As HMIControlTimeTagIndices
        For HMIControlTimeTagIndex = HMIControlTimeTagIndices.Year To HMIControlTimeTagIndices.Second
            If mioTagToRead(HMIControlTimeTagIndex) IsNot Nothing Then
                mblnRefreshComplete(HMIControlTimeTagIndex) = False
            Else
                mblnRefreshComplete(HMIControlTimeTagIndex) = True
            End If
        Next
    End Sub

    'Clears all refresh flags
    Private Sub ClearRefreshFlags()
        Dim HMIControlTimeTagIndex As HMIControlTimeTagIndices
        For HMIControlTimeTagIndex = HMIControlTimeTagIndices.Year To HMIControlTimeTagIndices.Second
            mblnRefreshComplete(HMIControlTimeTagIndex) = True
        Next
    End Sub

    'Checks if tagsets have been refreshed
    Private Function AllTagsHaveBeenRefreshed() As Boolean
        AllTagsHaveBeenRefreshed = True
        Dim HMIControlTimeTagIndex As HMIControlTimeTagIndices
        For HMIControlTimeTagIndex = HMIControlTimeTagIndices.Year To HMIControlTimeTagIndices.Second
            AllTagsHaveBeenRefreshed = AllTagsHaveBeenRefreshed And mblnRefreshComplete(HMIControlTimeTagIndex)
        Next

    End Function

    'Determine if the used display format is using combined Hour and Minute
    Private Function UseHHMM() As Boolean
        'Determine if the used display format is using combined Hour and Minute
        If mstrTagToRead(HMIControlTimeTagIndices.Hour) <> "" AndAlso _
            mstrTagToRead(HMIControlTimeTagIndices.Hour) = mstrTagToRead(HMIControlTimeTagIndices.Minute) Then
            Return (True)
        Else
            Return (False)
        End If
    End Function

    'Determine if the used display format is using combined Month and Day
    Private Function UseMMDD() As Boolean
        'Determine if the used display format is using combined Month and Day
        If mstrTagToRead(HMIControlTimeTagIndices.Month) <> "" AndAlso _
            mstrTagToRead(HMIControlTimeTagIndices.Month) = mstrTagToRead(HMIControlTimeTagIndices.Day) Then
            Return (True)
        Else
            Return (False)
        End If
    End Function

    'Determine if the used display format is using combined Year, Month and Date
    Private Function UseYYYYMMDD() As Boolean
        'Determine if the used display format is using combined Year, Month and Day
        If mstrTagToRead(HMIControlTimeTagIndices.Year) <> "" AndAlso _
            mstrTagToRead(HMIControlTimeTagIndices.Year) = mstrTagToRead(HMIControlTimeTagIndices.Day) AndAlso _
            mstrTagToRead(HMIControlTimeTagIndices.Year) = mstrTagToRead(HMIControlTimeTagIndices.Month) Then
            Return (True)
        Else
            Return (False)
        End If
    End Function

    'Return the used display format based by processing the defined display format elements based
    'on the combined options on the working constituent tags used by the HMITimeLabel
    Private Function UsedDisplayFormat() As String
        UsedDisplayFormat = mstrDefinedFormat

        'Clean up year
        If mstrTagToRead(HMIControlTimeTagIndices.Year) = "" Then
            'Delete the "/"
            If UsedDisplayFormat.IndexOf("/y") >= 0 Then
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf("/y"), 1)
            ElseIf UsedDisplayFormat.IndexOf("y/") >= 0 Then
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf("y/") + 1, 1)
            End If

            'Delete all "y"
            While UsedDisplayFormat.IndexOf("y") >= 0
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf("y"), 1)
            End While
        End If

        'Clean up month
        If mstrTagToRead(HMIControlTimeTagIndices.Month) = "" Then
            'Delete the "/"
            If UsedDisplayFormat.IndexOf("/M") >= 0 Then
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf("/M"), 1)
            ElseIf UsedDisplayFormat.IndexOf("M/") >= 0 Then
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf("M/") + 1, 1)
            End If

            'Delete all "MM" or "M"
            While UsedDisplayFormat.IndexOf("M") >= 0
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf("M"), 1)
            End While
        End If

        'Clean up day
        If mstrTagToRead(HMIControlTimeTagIndices.Day) = "" Then
            'Delete the "/"
            If UsedDisplayFormat.IndexOf("/d") >= 0 Then
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf("/d"), 1)
            ElseIf UsedDisplayFormat.IndexOf("d/") >= 0 Then
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf("d/") + 1, 1)
            End If

            'Delete all "dd" or "d"
            While UsedDisplayFormat.IndexOf("d") >= 0
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf("d"), 1)
            End While
        End If

        'Clean up Hour
        If mstrTagToRead(HMIControlTimeTagIndices.Hour) = "" Then
            'Delete the ":"
            If UsedDisplayFormat.ToUpper.IndexOf("h:".ToUpper) >= 0 Then
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.ToUpper.IndexOf("h:".ToUpper) + 1, 1)
            End If

            'Truncate "HH" or "H" or "t"
            While UsedDisplayFormat.ToUpper.IndexOf("h".ToUpper) >= 0
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.ToUpper.IndexOf("h".ToUpper), 1)
            End While

            While UsedDisplayFormat.IndexOf("t") >= 0
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf("t"), 1)
            End While
        End If

        'Clean up Minute
        If mstrTagToRead(HMIControlTimeTagIndices.Minute) = "" Then
            'Delete the ":"
            If UsedDisplayFormat.IndexOf(":m") >= 0 Then
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf(":m"), 1)
            ElseIf UsedDisplayFormat.IndexOf("m:") >= 0 Then
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf("m:") + 1, 1)
            End If

            'Truncate "mm" or "m"
            While UsedDisplayFormat.IndexOf("m") >= 0
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf("m"), 1)
            End While
        End If

        'Clean up second
        If mstrTagToRead(HMIControlTimeTagIndices.Second) = "" Then
            'Delete the ":"
            If UsedDisplayFormat.IndexOf(":s") >= 0 Then
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf(":s"), 1)
            ElseIf UsedDisplayFormat.IndexOf("s:") >= 0 Then
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf("s:") + 1, 1)
            End If

            'Truncate "ss" or "s"
            While UsedDisplayFormat.IndexOf("s") >= 0
                UsedDisplayFormat = UsedDisplayFormat.Remove(UsedDisplayFormat.IndexOf("s"), 1)
            End While
        End If

        UsedDisplayFormat = UsedDisplayFormat.Trim()

    End Function

#End Region

#Region "Public Methods"

    'Change the tagname prefixes
    Public Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) Implements IHMIControl.ChangeTagnamePrefixes
        TagNameForYear = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, mstrTagToRead(HMIControlTimeTagIndices.Year))
        TagNameForMonth = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, mstrTagToRead(HMIControlTimeTagIndices.Month))
        TagNameForDay = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, mstrTagToRead(HMIControlTimeTagIndices.Day))
        TagNameForHour = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, mstrTagToRead(HMIControlTimeTagIndices.Hour))
        TagNameForMinute = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, mstrTagToRead(HMIControlTimeTagIndices.Minute))
        TagNameForSecond = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, mstrTagToRead(HMIControlTimeTagIndices.Second))
        RefreshData()
    End Sub

    'Refresh the data being displayed.
    Public Sub RefreshData() Implements IHMIControl.RefreshData
        'If Not Tag Refresh is yet to be completed, let it complete...
        If AllTagsHaveBeenRefreshed() Then
            'Clear the refresh flags
            ResetRefreshFlags()

            'If the datetime is setup using combined year-month-day method
            'just use the year tag to refresh the entire date
            Dim HMIControlTimeTagIndex As HMIControlTimeTagIndices
            For HMIControlTimeTagIndex = HMIControlTimeTagIndices.Year To HMIControlTimeTagIndices.Second
                If mioTagToRead(HMIControlTimeTagIndex) IsNot Nothing Then
                    mioTagToRead(HMIControlTimeTagIndex).Read(RWRequest.RWRequestPriorityEnum.Normal)
                ElseIf miosServer IsNot Nothing Then
                    If Not mblnMsgRaised(HMIControlTimeTagIndex) And Me.Visible Then
                        If mstrTagToRead(HMIControlTimeTagIndex) = "" Then
                            MessageRaising.RaiseMessage(MessageCategoryEnum.InfoOnly, "HMI-0079", HMIControlUtilities.GetParentTab(Me) + "Tag in " + Me.Name + "- " + HMIControlTimeTagIndex.ToString + " field is blank.")
                        Else
                            'Catch if the VB user wants to use a non-existent tag
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0039", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " + mstrTagToRead(HMIControlTimeTagIndex) + " in " + Me.Name + ".")
                        End If
                        mblnMsgRaised(HMIControlTimeTagIndex) = True
                    End If
                End If
            Next
        End If
    End Sub
#End Region

#Region "ReadComplete Subs"

    'Process the YearTagReadComplete Event
    Private Sub YearTagReadComplete(ByVal sender As Object, ByVal e As EventArgs)
        'Set the flag that the reading has completed
        mblnRefreshComplete(HMIControlTimeTagIndices.Year) = True

        If AllTagsHaveBeenRefreshed() Then
            TagReadsComplete()
        End If

    End Sub

    'Process the MonthTagReadComplete Event
    Private Sub MonthTagReadComplete(ByVal sender As Object, ByVal e As EventArgs)
        'Set the flag that the reading has completed
        mblnRefreshComplete(HMIControlTimeTagIndices.Month) = True

        If AllTagsHaveBeenRefreshed() Then
            TagReadsComplete()
        End If
    End Sub

    'Process the DayTagReadComplete Event
    Private Sub DayTagReadComplete(ByVal sender As Object, ByVal e As EventArgs)
        'Set the flag that the reading has completed
        mblnRefreshComplete(HMIControlTimeTagIndices.Day) = True

        If AllTagsHaveBeenRefreshed() Then
            TagReadsComplete()
        End If
    End Sub

    'Process the HourTagReadComplete Event
    Private Sub HourTagReadComplete(ByVal sender As Object, ByVal e As EventArgs)
        'Set the flag that the reading has completed
        mblnRefreshComplete(HMIControlTimeTagIndices.Hour) = True

        If AllTagsHaveBeenRefreshed() Then
            TagReadsComplete()
        End If
    End Sub

    'Process the MinuteTagReadComplete Event
    Private Sub MinuteTagReadComplete(ByVal sender As Object, ByVal e As EventArgs)
        'Set the flag that the reading has completed
        mblnRefreshComplete(HMIControlTimeTagIndices.Minute) = True

        If AllTagsHaveBeenRefreshed() Then
            TagReadsComplete()
        End If
    End Sub

    'Process the SecondTagReadComplete Event
    Private Sub SecondTagReadComplete(ByVal sender As Object, ByVal e As EventArgs)
        'Set the flag that the reading has completed
        mblnRefreshComplete(HMIControlTimeTagIndices.Second) = True

        If AllTagsHaveBeenRefreshed() Then
            TagReadsComplete()
        End If
    End Sub
#End Region

#Region "TagReadsComplete"
    Private Sub TagReadsComplete()
        Dim lioTimeTag As Privelin.IOS4.ITag
        Dim lintCurrentTime(5) As Integer
        Dim lblnError As Boolean

        Try
            'Initialize the current time register with default time associated with empty source tag keywords
            lintCurrentTime(HMIControlTimeTagIndices.Year) = Date.MinValue.Year

            If mblnUseYYYYMMDD Then
                lintCurrentTime(HMIControlTimeTagIndices.Year) = Date.MinValue.Day
            End If

            'Get the Year tag
            lioTimeTag = mioTagToRead(HMIControlTimeTagIndices.Year)
            If lioTimeTag IsNot Nothing Then
                lblnError = (lblnError OrElse lioTimeTag.HasReadError) 'Check for any error
                If IsNumeric(lioTimeTag.Value) Then
                    Dim lintYYYYMMDD As Integer
                    lintYYYYMMDD = CType(lioTimeTag.Value, Integer)
                    If mblnUseYYYYMMDD Then
                        lintCurrentTime(HMIControlTimeTagIndices.Year) = lintYYYYMMDD \ 10000
                        lintCurrentTime(HMIControlTimeTagIndices.Month) = (lintYYYYMMDD \ 100) Mod 100
                        lintCurrentTime(HMIControlTimeTagIndices.Day) = lintYYYYMMDD Mod 100
                    Else
                        lintCurrentTime(HMIControlTimeTagIndices.Year) = CType(lioTimeTag.Value, Integer)
                    End If
                End If
            End If

            If Not mblnUseYYYYMMDD Then
                'Initialize the current time register with default time associated with empty source tag keywords
                lintCurrentTime(HMIControlTimeTagIndices.Month) = Date.MinValue.Month
                If mblnUseMMDD Then
                    lintCurrentTime(HMIControlTimeTagIndices.Month) = Date.MinValue.Day
                End If

                'Function the MonthTag
                lioTimeTag = mioTagToRead(HMIControlTimeTagIndices.Month)

                'Process the Month Tag Value
                If lioTimeTag IsNot Nothing Then
                    lblnError = (lblnError OrElse lioTimeTag.HasReadError) 'Check for any error
                    If IsNumeric(lioTimeTag.Value) Then
                        Dim lintMMDD As Integer
                        lintMMDD = CType(lioTimeTag.Value, Integer)
                        If mblnUseMMDD Then
                            lintCurrentTime(HMIControlTimeTagIndices.Month) = lintMMDD \ 100
                            lintCurrentTime(HMIControlTimeTagIndices.Day) = lintMMDD Mod 100
                        Else
                            lintCurrentTime(HMIControlTimeTagIndices.Month) = lintMMDD
                        End If
                    End If
                End If

                If Not mblnUseMMDD Then
                    'Function the DayTag
                    lioTimeTag = mioTagToRead(HMIControlTimeTagIndices.Day)

                    'Initialize the current time register with default time associated with empty source tag keywords
                    lintCurrentTime(HMIControlTimeTagIndices.Day) = Date.MinValue.Day
                    'Process the Day Tag Value
                    If lioTimeTag IsNot Nothing Then
                        lblnError = (lblnError OrElse lioTimeTag.HasReadError) 'Check for any error
                        If IsNumeric(lioTimeTag.Value) Then
                            lintCurrentTime(HMIControlTimeTagIndices.Day) = CType(lioTimeTag.Value, Integer)
                        End If
                    End If
                End If
            End If

            'Initialize the current time register with default time associated with empty source tag keywords
            lintCurrentTime(HMIControlTimeTagIndices.Hour) = Date.MinValue.Hour
            If mblnUseHHMM Then
                lintCurrentTime(HMIControlTimeTagIndices.Minute) = Date.MinValue.Minute
            End If

            'Function the Hour Tag
            lioTimeTag = mioTagToRead(HMIControlTimeTagIndices.Hour)

            'Process the Hour Tag Value
            If lioTimeTag IsNot Nothing Then
                lblnError = (lblnError OrElse lioTimeTag.HasReadError) 'Check for any error
                If IsNumeric(lioTimeTag.Value) Then
                    Dim lintHHMM As Integer
                    lintHHMM = CType(lioTimeTag.Value, Integer)
                    If mblnUseHHMM Then
                        lintCurrentTime(HMIControlTimeTagIndices.Hour) = lintHHMM \ 100
                        lintCurrentTime(HMIControlTimeTagIndices.Minute) = lintHHMM Mod 100
                    Else
                        lintCurrentTime(HMIControlTimeTagIndices.Hour) = lintHHMM
                    End If
                End If
            End If

            If Not mblnUseHHMM Then
                'Function the MinuteTag
                lioTimeTag = mioTagToRead(HMIControlTimeTagIndices.Minute)

                'Initialize the current time register with default time associated with empty source tag keywords
                lintCurrentTime(HMIControlTimeTagIndices.Minute) = Date.MinValue.Minute
                'Process the Minute Tag Value
                If lioTimeTag IsNot Nothing Then
                    lblnError = (lblnError OrElse lioTimeTag.HasReadError) 'Check for any error
                    If IsNumeric(lioTimeTag.Value) Then
                        lintCurrentTime(HMIControlTimeTagIndices.Minute) = CType(lioTimeTag.Value, Integer)
                    End If
                End If
            End If

            'Function the SecondTag
            lioTimeTag = mioTagToRead(HMIControlTimeTagIndices.Second)

            'Initialize the current time register with default time associated with empty source tag keywords
            lintCurrentTime(HMIControlTimeTagIndices.Second) = Date.MinValue.Second
            'Process the Second Tag Value
            If lioTimeTag IsNot Nothing Then
                lblnError = (lblnError OrElse lioTimeTag.HasReadError) 'Check for any error
                If IsNumeric(lioTimeTag.Value) Then
                    lintCurrentTime(HMIControlTimeTagIndices.Second) = CType(lioTimeTag.Value, Integer)
                End If
            End If


            'Display in the label
            If lblnError Then
                Text = "Error"
            Else
                mdtmTime = DateSerial(lintCurrentTime(HMIControlTimeTagIndices.Year), _
                                            lintCurrentTime(HMIControlTimeTagIndices.Month), _
                                            lintCurrentTime(HMIControlTimeTagIndices.Day)).Add(New TimeSpan(lintCurrentTime(HMIControlTimeTagIndices.Hour), _
                                            lintCurrentTime(HMIControlTimeTagIndices.Minute), _
                                            lintCurrentTime(HMIControlTimeTagIndices.Second)))
                Text = mdtmTime.ToString(mstrUsedFormat)
            End If
        Catch ex As Exception
            Text = ex.ToString
        End Try

        'Clear the refresh flag
        ClearRefreshFlags()

    End Sub
#End Region

End Class
