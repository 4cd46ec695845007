' Holds one display state for a multi-state label: the tag value that selects it, and the text,
' colors and flash flag to show when the tag reads that value. The label compares the read tag
' value to TagValue as plain strings and applies the first definition that matches. Designer
' categories let these entries be edited in a property grid.
Imports System.ComponentModel
Imports System.Drawing
Public Class HMILabelStateDefinition

    ''' <summary>
    ''' A definition made with the parameterless constructor (as the designer does) keeps TagValue
    ''' "Error". It therefore matches only a tag whose value is literally "Error" until TagValue is
    ''' set.
    ''' </summary>
    Private mTagValue As String = "Error"
    Private mText As String = "Error"
    Private mForeColor As Color = SystemColors.ControlText
    Private mBackColor As Color = SystemColors.Control
    Private mFlash As Boolean = False

    Public Sub New()
    End Sub

    Public Sub New(ByVal newValue As String, ByVal newText As String, ByVal newForeColor As Color, ByVal newBackColor As Color, _
                   ByVal newFlash As Boolean)

        mTagValue = newValue
        mText = newText
        mForeColor = newForeColor
        mBackColor = newBackColor
        mFlash = newFlash

    End Sub

    <Category("HMI - Tag Info")> _
    Public Property TagValue() As String
        Get
            Return mTagValue
        End Get
        Set(ByVal Value As String)
            mTagValue = Value
        End Set
    End Property

    <Category("Appearance")> _
    Public Property Text() As String
        Get
            Return mText
        End Get
        Set(ByVal Value As String)
            mText = Value
        End Set
    End Property

    <Category("Appearance")> _
    Public Property ForeColor() As Color
        Get
            Return mForeColor
        End Get
        Set(ByVal Value As Color)
            mForeColor = Value
        End Set
    End Property

    <Category("Appearance")> _
    Public Property BackColor() As Color
        Get
            Return mBackColor
        End Get
        Set(ByVal Value As Color)
            mBackColor = Value
        End Set
    End Property

    <Category("Appearance")> _
    <DefaultValue(False)> _
    Public Property Flash() As Boolean
        Get
            Return mFlash
        End Get
        Set(ByVal Value As Boolean)
            mFlash = Value
        End Set
    End Property

    ''' <summary>
    ''' Gives "TagValue: Text", for example "1: Running", so entries can be told apart wherever the
    ''' definition is shown as text.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return mTagValue & ": " & mText
    End Function

End Class
