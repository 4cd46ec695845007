' Shows the current value of one named tag as the label's text. Setting the server object or the
' tag name looks the tag up in the server's Tags collection and keeps the result in mioTagToRead.
' RefreshData then asks that tag for a medium-priority read, and the ReadComplete handler copies
' the tag's Value into Text. A blank or unknown name raises a warning or an error while the label
' is visible. mblnMsgRaised then stops RefreshData from raising the same problem again on every
' refresh.
Imports Privelin.IOS4
Imports System.Windows.Forms
Imports Breeze.General
Public Class HMILabel
    Inherits Label
    Implements IHMIControl

#Region "Member Variables and Constructors"

    ''' <summary>
    ''' Stays Nothing until a server is passed to the constructor or to IOS; while it is Nothing no
    ''' tag is looked up and only the name is stored.
    ''' </summary>
    Private miosServer As Main
    ''' <summary>
    ''' WithEvents ties mioTagToRead_ReadComplete to whichever tag object is assigned here, so
    ''' reassigning the field moves the handler to the new tag.
    ''' </summary>
    Protected WithEvents mioTagToRead As ITag
    Private mstrTagToRead As String
    ''' <summary>
    ''' Nothing in this class sets it back to False, so once a problem has been reported RefreshData
    ''' stays silent for the life of the control.
    ''' </summary>
    Private mblnMsgRaised As Boolean


    Public Sub New()
        miosServer = Nothing
        mstrTagToRead = ""
        mioTagToRead = Nothing
    End Sub

    ''' <summary>
    ''' Looks the tag up straight away, so a server that already defines the tag gives a control
    ''' ready for RefreshData with no further setup.
    ''' </summary>
    Public Sub New(ByVal ios As Main, ByVal strTagToRead As String)

        miosServer = ios
        mstrTagToRead = strTagToRead

        If Not miosServer Is Nothing Then

            If miosServer.Tags.Contains(strTagToRead) Then
                mioTagToRead = miosServer.Tags.Item(strTagToRead)
            Else
                If Me.Visible Then
                    If strTagToRead = "" Then
                        MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0054", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                    Else
                        MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0008", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & strTagToRead & " in " & Me.Name & ".")
                    End If
                End If
                mioTagToRead = Nothing
                ' Set even when the label is hidden and no message went out, so a later
                ' RefreshData will not report this name.
                mblnMsgRaised = True
            End If
        End If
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
            ' Cleared first so that a new server lacking the tag leaves no tag object from the
            ' previous server wired to ReadComplete.
            mioTagToRead = Nothing
            miosServer = Value
            If Not miosServer Is Nothing Then

                If miosServer.Tags.Contains(mstrTagToRead) Then
                    mioTagToRead = miosServer.Tags.Item(mstrTagToRead)
                Else
                    If Me.Visible Then
                        If mstrTagToRead = "" Then
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0055", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                        Else
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0009", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & mstrTagToRead & " in " & Me.Name & ".")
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
            ' Without a server the new name is only stored; it is looked up when IOS is next set.
            If Not miosServer Is Nothing Then
                If miosServer.Tags.Contains(Value) Then
                    mioTagToRead = miosServer.Tags.Item(Value)
                Else
                    If Me.Visible Then
                        If Value = "" Then
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0056", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                        Else
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0010", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & Value & " in " & Me.Name & ".")
                        End If
                        mblnMsgRaised = True
                    End If
                    mioTagToRead = Nothing
                End If

            End If
        End Set
    End Property

#End Region


    ''' <summary>
    ''' Only starts the read; the text changes later, when the tag raises ReadComplete.
    ''' </summary>
    Public Sub RefreshData() Implements IHMIControl.RefreshData
        If Not mioTagToRead Is Nothing Then
            mioTagToRead.Read(RWRequest.RWRequestPriorityEnum.mediumPriority)
        Else
            If Not mblnMsgRaised And Me.Visible Then
                If mstrTagToRead = "" Then
                    MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0057", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                Else
                    MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0037", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & mstrTagToRead & " in " & Me.Name & ".")
                End If
                mblnMsgRaised = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Overridable so a derived control can format the value; the guard covers the tag being
    ''' cleared by IOS or TagNameToRead before the event is handled.
    ''' </summary>
    Public Overridable Sub mioTagToRead_ReadComplete(ByVal sender As Object, ByVal e As System.EventArgs) Handles mioTagToRead.ReadComplete
        If Not mioTagToRead Is Nothing Then
            Me.Text = mioTagToRead.Value
        End If
    End Sub

    ''' <summary>
    ''' Goes through the TagNameToRead setter so the renamed tag is looked up again, or reported if
    ''' the server lacks it.
    ''' </summary>
    Public Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) Implements IHMIControl.ChangeTagnamePrefixes
        Me.TagNameToRead = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, Me.TagNameToRead)

    End Sub
End Class
