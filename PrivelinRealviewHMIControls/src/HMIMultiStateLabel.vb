' Shows one of a list of state definitions, chosen by the value read from a tag, and can blink the
' chosen state's fore color. After each read completes, the handler takes the first definition
' whose TagValue equals the read value and applies its text and colors. It also records whether
' that state may flash. A read error, a missing tag or an unmatched value falls back to system
' colors with flashing off. Flash is called from outside with on or off and only switches the fore
' color between the color captured after the last read and ForeColorFlashOff.
Imports System.Drawing
Imports System.ComponentModel
Imports Privelin.IOS4
Public Class HMIMultiStateLabel
    Inherits HMILabel
    Implements IHMIControlFlash

    Private mFlashIsOn As Boolean = True
    ''' <summary>
    ''' The fore color applied by the last read, restored on the "on" phase of Flash.
    ''' </summary>
    Private mForeColorFlashOn As Color
    Private mForeColorFlashOff As Color = SystemColors.ControlText
    ''' <summary>
    ''' Gate for Flash. While False, Flash leaves ForeColor untouched.
    ''' </summary>
    Private mCurrentStateCanFlash As Boolean = False

    Private mstaLabelStates As New List(Of HMILabelStateDefinition)

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal ios As Main, ByVal strTagToRead As String)
        MyBase.New(ios, strTagToRead)
    End Sub

    ''' <summary>
    ''' Nothing entries are skipped. Because the definition class does not override Equals, Contains
    ''' compares references, so only the same instance passed twice is dropped.
    ''' </summary>
    Public Sub New(ByVal ios As Main, ByVal strReadName As String, ByVal lstaStatesArray() As HMILabelStateDefinition)

        MyBase.New(ios, strReadName)

        For Each objState As HMILabelStateDefinition In lstaStatesArray
            If objState IsNot Nothing AndAlso mstaLabelStates.Contains(objState) = False Then
                mstaLabelStates.Add(objState)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Content serialization makes the designer write out the entries of this list rather than
    ''' assign a new list. This is why the property can stay read-only.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    <Category("HMI - Tag Info")> _
    Public ReadOnly Property States() As List(Of HMILabelStateDefinition)
        Get
            Return mstaLabelStates
        End Get
    End Property

    <Category("Appearance")> _
    Public Property ForeColorFlashOff() As Color
        Get
            Return mForeColorFlashOff
        End Get
        Set(ByVal Value As Color)
            mForeColorFlashOff = Value
        End Set
    End Property

    Public Overrides Sub mioTagToRead_ReadComplete(ByVal sender As Object, ByVal e As EventArgs) _
    Handles mioTagToRead.ReadComplete

        ' Both flags start True so a missing read tag ends in the error display below.
        Dim blnLabelError As Boolean = True
        Dim blnResetError As Boolean = True

        If mioTagToRead IsNot Nothing Then

            blnLabelError = mioTagToRead.HasReadError

            If blnLabelError = False Then
                Dim strCurrentTagValue As String = mioTagToRead.Value
                Dim objCurrentState As HMILabelStateDefinition = Nothing

                For Each objState As HMILabelStateDefinition In mstaLabelStates
                    If objState IsNot Nothing AndAlso objState.TagValue = strCurrentTagValue Then
                        objCurrentState = objState
                        Exit For
                    End If
                Next

                ' With states "0" and "1" and a read value of "2", nothing matches. The text
                ' becomes "#Error#" while blnResetError stays True, so the colors reset and
                ' flashing stops. The text stays "#Error#" because blnLabelError is False.
                If objCurrentState IsNot Nothing Then
                    Me.Text = objCurrentState.Text
                    Me.ForeColor = objCurrentState.ForeColor
                    Me.BackColor = objCurrentState.BackColor
                    mCurrentStateCanFlash = objCurrentState.Flash
                    blnResetError = False
                Else
                    Me.Text = "#Error#"
                End If
            End If

        End If

        If blnLabelError = True OrElse blnResetError = True Then
            If blnLabelError = True Then Me.Text = "Error"
            Me.ForeColor = SystemColors.ControlText
            Me.BackColor = SystemColors.Control
            mCurrentStateCanFlash = False
        End If

        ' This is captured after all color changes, so Flash restores whichever fore color the
        ' read settled on.
        mForeColorFlashOn = Me.ForeColor

    End Sub

    Public Sub Flash(ByVal flashOn As Boolean) _
    Implements IHMIControlFlash.Flash

        If mCurrentStateCanFlash = True Then
            If flashOn = True Then
                Me.ForeColor = mForeColorFlashOn
            Else
                Me.ForeColor = mForeColorFlashOff
            End If
        End If

    End Sub

End Class
