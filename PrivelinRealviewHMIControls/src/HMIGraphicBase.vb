' A WinForms control base that reads the IO tags named by its active-condition definitions and
' reports which conditions are currently active. mdicActiveConditions holds lists of condition
' definitions keyed by state. SetIOTagHandlingDictionary turns them into one IOTagHandling entry
' per distinct tag name and subscribes to the ReadComplete event of each tag found on the server.
' RefreshData starts a read cycle only after the previous one has finished. IO_ReadComplete marks
' tags done and, when the last one completes, evaluates the conditions and raises
' ActiveStatesReadComplete. The ReadComplete flags are the gate shared by these two methods, and
' changing IOS or tag prefixes rebuilds the dictionary.
Imports System.ComponentModel
Imports Privelin.IOS4
Imports Breeze.General

Public Class HMIGraphicBase
    Inherits Control
    Implements IHMIControl

    ''' <summary>
    ''' Raised once per read cycle, after every tracked tag has reported back. The list holds the
    ''' conditions with at least one matching tag and may be empty.
    ''' </summary>
    Public Event ActiveStatesReadComplete(ByVal sender As HMIGraphicBase, ByVal activeList As List(Of HMIActiveConditionDefinition))
    Private Class IOTagHandling
        Public TagExists As Boolean
        Public IOTag As ITag
        ''' <summary>
        ''' False means a read was requested in the current cycle and has not completed yet. A cycle
        ''' ends only when every entry is True.
        ''' </summary>
        Public ReadComplete As Boolean
        Public Sub New()
            TagExists = False
            IOTag = Nothing
            ReadComplete = True
        End Sub
        Public Sub New(ByVal exists As Boolean, ByRef tag As ITag, ByVal readstatus As Boolean)
            TagExists = exists
            IOTag = tag
            ReadComplete = readstatus
        End Sub
    End Class
    Private miosServer As Main
    Private mintOrientation As HMIGraphicOrientation
    Private mcolOutlineColor As Color
    Private mintPenWidth As Integer
    Private MCONST_ACTIVESTATESMAX As Integer = 4
    Private mcolInactiveColor As Color
    Private mcolInactiveFlashColor As Color
    ''' <summary>
    ''' Set when RefreshData issues reads and cleared after the event is raised. Outside a cycle,
    ''' IO_ReadComplete ignores completions, such as reads of the same tag requested elsewhere.
    ''' </summary>
    Private mblnRefreshInProgress As Boolean
    Protected mdicActiveConditions As Dictionary(Of String, List(Of HMIActiveConditionDefinition))
    ''' <summary>
    ''' Keys are TagToRead names compared without regard to case, so names that differ only in case
    ''' share one entry and one read.
    ''' </summary>
    Private mdicIOTagHandling As Dictionary(Of String, IOTagHandling)
    ''' <summary>
    ''' Cleared only at the end of a full rebuild. If a rebuild stops partway, RefreshData sees True
    ''' and rebuilds before reading.
    ''' </summary>
    Private mblnResetIOTagHandling As Boolean

    Public Sub New()
        ' SupportsTransparentBackColor only takes effect together with UserPaint, and assigning
        ' Color.Transparent below would fail without it.
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        MyBase.BackColor = Color.Transparent
        miosServer = Nothing
        mdicActiveConditions = New Dictionary(Of String, List(Of HMIActiveConditionDefinition))
        mdicIOTagHandling = New Dictionary(Of String, IOTagHandling)(StringComparer.OrdinalIgnoreCase)
        mblnResetIOTagHandling = True
        mblnRefreshInProgress = False

        mintOrientation = HMIGraphicOrientation.LeftToRight
        mintPenWidth = 1
        mcolOutlineColor = SystemColors.ControlText
        mcolInactiveColor = SystemColors.Control

        ' Set initial values for the IOTagHandling entries.
        ResetIOTags()

    End Sub

    <System.ComponentModel.Browsable(False)> _
    Public Overridable Property IOS() As Main Implements IHMIControl.IOS
        Get
            Return miosServer
        End Get
        Set(ByVal Value As Main)
            miosServer = Value
            ' A new server means every tag object must be looked up again. The rebuild detaches
            ' handlers from the old server's tags first.
            ResetIOTags()
        End Set
    End Property

    Public Overridable Property Orientation() As HMIGraphicOrientation
        Get
            Return mintOrientation
        End Get
        Set(ByVal Value As HMIGraphicOrientation)
            mintOrientation = Value
        End Set
    End Property

    Public Overridable Property OutlineColor() As Color
        Get
            Return mcolOutlineColor
        End Get
        Set(ByVal Value As Color)
            mcolOutlineColor = Value
        End Set
    End Property

    Public Overridable Property OutlineWidth() As Integer
        Get
            Return mintPenWidth
        End Get
        Set(ByVal Value As Integer)
            mintPenWidth = Value
        End Set
    End Property

    Public Overridable Property InactiveColor() As Color
        Get
            Return mcolInactiveColor
        End Get
        Set(ByVal Value As Color)
            mcolInactiveColor = Value
        End Set
    End Property

    <Category("Appearance"), _
     DescriptionAttribute("The brush fill color of any areas to draw when the graphic is 'inactive' and flashing")> _
    Overridable Property InactiveFlashColor() As Color
        Get
            Return mcolInactiveFlashColor
        End Get
        Set(ByVal Value As Color)
            mcolInactiveFlashColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the live dictionary, not a copy. After changing its contents, call ResetIOTags so
    ''' new tag names are tracked.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Protected ReadOnly Property ActiveDefinitions() As Dictionary(Of String, List(Of HMIActiveConditionDefinition))
        Get
            Return mdicActiveConditions
        End Get
    End Property

    ''' <summary>
    ''' Rewrites TagToRead in place on every non-null list, condition and tag definition. The
    ''' handling dictionary is keyed by those names, so it is rebuilt afterwards.
    ''' </summary>
    Public Overridable Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) Implements IHMIControl.ChangeTagnamePrefixes
        For Each activeList As List(Of HMIActiveConditionDefinition) In mdicActiveConditions.Values
            If activeList IsNot Nothing Then
                For Each Condition As HMIActiveConditionDefinition In activeList
                    If Condition IsNot Nothing AndAlso Condition.TagDefinitions IsNot Nothing Then
                        For Each TagDefinition As HMIActiveTagDefinition In Condition.TagDefinitions
                            If TagDefinition IsNot Nothing Then
                                TagDefinition.TagToRead = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, TagDefinition.TagToRead)
                            End If
                        Next
                    End If
                Next
            End If
        Next
        ResetIOTags()
    End Sub

    ''' <summary>
    ''' A call made while reads from the previous cycle are still outstanding does nothing. With no
    ''' tracked tags no read is issued, so the event is not raised for that call.
    ''' </summary>
    Public Sub RefreshData() Implements IHMIControl.RefreshData
        If mblnResetIOTagHandling Then
            ResetIOTags()
        End If
        If AllTagsHaveBeenRefreshed() Then
            mblnRefreshInProgress = True
            ' Only tags that exist are marked pending. Entries for missing tags stay True, so they
            ' never hold a cycle open.
            ResetReadCompleteFlags()
            For Each TagHandling As IOTagHandling In mdicIOTagHandling.Values
                ' Only submit one request per tag

                If TagHandling.TagExists = True Then
                    ' If a read is already pending, no second request is queued. That pending
                    ' read's completion is relied on to clear this entry's flag.
                    If TagHandling.IOTag.IsReadPending = False Then
                        TagHandling.IOTag.Read(RWRequest.RWRequestPriorityEnum.Emergency)
                    End If
                End If

            Next
        End If

    End Sub

    ''' <summary>
    ''' Marks every entry as complete, which leaves the control idle so the next RefreshData can
    ''' start a cycle. Unlike ResetReadCompleteFlags, it ignores TagExists.
    ''' </summary>
    Private Sub ClearReadCompleteFlags()
        For Each TagHandling As IOTagHandling In mdicIOTagHandling.Values
            TagHandling.ReadComplete = True
        Next
    End Sub

    Private Sub ResetReadCompleteFlags()
        For Each TagHandling As IOTagHandling In mdicIOTagHandling.Values
            If TagHandling.TagExists = True Then
                TagHandling.ReadComplete = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns True for an empty dictionary as well.
    ''' </summary>
    Private Function AllTagsHaveBeenRefreshed() As Boolean
        For Each TagHandling As IOTagHandling In mdicIOTagHandling.Values
            If TagHandling.ReadComplete = False Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Sub ResetIOTags()
        mblnResetIOTagHandling = True
        SetIOTagHandlingDictionary()
    End Sub

    Private Sub SetIOTagHandlingDictionary()
        ' Handlers are detached before clearing so discarded entries no longer call back into this
        ' control. It also stops a tag that is added again from getting a second handler.
        For Each TagHandling As IOTagHandling In mdicIOTagHandling.Values
            If TagHandling.TagExists = True Then
                RemoveHandler TagHandling.IOTag.ReadComplete, AddressOf IO_ReadComplete
            End If
        Next
        ' Clear out the current dictionary.

        mdicIOTagHandling.Clear()

        ' Rebuild the mdicIOTagHandling dictionary with the tags currently defined for the graphic.

        ' Go through all of the tags in all of the active conditions and set up an entry in the mdicIOTagHandling dictionary for each tag.
        For Each activeList As List(Of HMIActiveConditionDefinition) In mdicActiveConditions.Values
            If activeList IsNot Nothing Then
                For Each Condition As HMIActiveConditionDefinition In activeList
                    If Condition IsNot Nothing AndAlso Condition.TagDefinitions IsNot Nothing Then
                        ' A tag named in several conditions gets only one entry, so it is read
                        ' once per cycle and any warning about it is raised once per rebuild.
                        For Each TagDefinition As HMIActiveTagDefinition In Condition.TagDefinitions
                            ' Only add the tags to the dictionary if they aren't already in it.
                            If mdicIOTagHandling.ContainsKey(TagDefinition.TagToRead) = False Then
                                ' Initialize a new handling entry that shows that we are waiting for values to be read for the tag
                                Dim NewTagHandling As New IOTagHandling

                                ' If we have a main defined for the control and the tag actually exists then put it in the dictionary with the appropriate settings.
                                If Not miosServer Is Nothing Then
                                    ' Entries are created only when a server is assigned. With IOS
                                    ' Nothing the dictionary stays empty and RefreshData reads
                                    ' nothing.
                                    If miosServer.Tags.Contains(TagDefinition.TagToRead) = True Then
                                        NewTagHandling.ReadComplete = False
                                        NewTagHandling.IOTag = miosServer.Tags.Item(TagDefinition.TagToRead)
                                        NewTagHandling.TagExists = True
                                        AddHandler NewTagHandling.IOTag.ReadComplete, AddressOf IO_ReadComplete
                                    Else
                                        ' A missing tag still gets an entry so it is looked up
                                        ' only once. TagExists False keeps it out of reads and
                                        ' evaluation. A blank name raises HMI-0072, and any other
                                        ' unknown name raises HMI-0036.
                                        NewTagHandling.ReadComplete = True
                                        NewTagHandling.IOTag = Nothing
                                        NewTagHandling.TagExists = False
                                        If TagDefinition.TagToRead = "" Then
                                            MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0072", _
                                                         HMIControlUtilities.GetParentTab(Me) & "Tag in " & Name & " is blank.")
                                        Else
                                            MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0036", _
                                                         HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & TagDefinition.TagToRead & " in " & Name & ".")
                                        End If
                                    End If
                                    mdicIOTagHandling.Add(TagDefinition.TagToRead, NewTagHandling)

                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Next
        ' Existing tags were marked False above, but a rebuild is not a read cycle. Resetting them
        ' to True lets the next RefreshData start.
        ClearReadCompleteFlags()
        mblnResetIOTagHandling = False
    End Sub


    ''' <summary>
    ''' Matches a completed tag to its entry and, once none are pending, evaluates every condition
    ''' against the current tag values.
    ''' </summary>
    Private Sub IO_ReadComplete(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim IOTagUpdate As ITag = TryCast(sender, ITag)

        Dim activeList As List(Of HMIActiveConditionDefinition) = Nothing

        If IOTagUpdate Is Nothing Then
            Exit Sub
        End If

        ' Completions are matched by the tag's Name against the TagToRead keys. The key lookup
        ' ignores case, just as Tags.Contains does.
        If mblnRefreshInProgress Then
            ' Completions are matched by the tag's Name against the TagToRead keys, ignoring case
            ' as Tags.Contains does.
            If mdicIOTagHandling.ContainsKey(IOTagUpdate.Name) Then
                mdicIOTagHandling(IOTagUpdate.Name).ReadComplete = True
            End If

            ' Evaluation waits for the final completion. For example, with tags A and B pending, A
            ' completing leaves B False and nothing happens. B completing then triggers
            ' evaluation.
            If AllTagsHaveBeenRefreshed() Then
                activeList = New List(Of HMIActiveConditionDefinition)
                For Each StateKey As String In mdicActiveConditions.Keys
                    Dim TestList As List(Of HMIActiveConditionDefinition) = mdicActiveConditions(StateKey)
                    If TestList IsNot Nothing Then
                        For Each Condition As HMIActiveConditionDefinition In TestList
                            ' Check the contents of the definition for this state to see if it should be used.
                            ' Start by assuming that the definition is inactive.
                            Dim IsActiveCondition As Boolean = False
                            ' Within a condition the tag checks are ORed: the first tag whose
                            ' value matches makes the whole condition active.
                            Dim TagDefinitions As List(Of HMIActiveTagDefinition) = Condition.TagDefinitions
                            If Not TagDefinitions Is Nothing Then
                                For Each TagDefinition As HMIActiveTagDefinition In TagDefinitions
                                    Dim TagName As String = TagDefinition.TagToRead
                                    ' Get the value of the tag 
                                    If mdicIOTagHandling.ContainsKey(TagName) Then
                                        Dim TagHandling As IOTagHandling = mdicIOTagHandling(TagName)
                                        ' Check the handling dictionary entry to see if the tag exists
                                        If TagHandling.TagExists Then
                                            ' If the value of the tag matches the value where the definition is active then mark the condition active.
                                            ' This requires a numeric value. If the value is not numeric then assume that it doesn't match.
                                            If IsNumeric(TagHandling.IOTag.Value) = True AndAlso CBool(TagHandling.IOTag.Value) = TagDefinition.ActiveOnTrue Then
                                                ' For example, value 0 gives CBool False and matches
                                                ' a definition with ActiveOnTrue False, while value
                                                ' 5 gives True. A non-numeric value never matches,
                                                ' and neither does a tag missing from the server.
                                                IsActiveCondition = True
                                                ' Since only one condition state is needed to mark the condition as active, we can exit out of the test for this condition.
                                                Exit For
                                            End If
                                        End If
                                    End If
                                Next

                                ' If the condition is active then add it to the activelist variable.

                                If IsActiveCondition Then
                                    ' Exit For above means a condition is added at most once.
                                    ' Conditions from all state lists end up in one flat list,
                                    ' ordered by dictionary key and then by list position.
                                    activeList.Add(Condition)
                                End If
                            End If
                        Next
                    End If
                Next

                RaiseEvent ActiveStatesReadComplete(Me, activeList)

                ' Ends the cycle. Completions arriving later are ignored, and the cleared flags
                ' let the next RefreshData issue reads again.
                mblnRefreshInProgress = False
                ClearReadCompleteFlags()
            End If
        End If
    End Sub

End Class
