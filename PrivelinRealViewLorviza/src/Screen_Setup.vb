' A screen user control that passes IOS assignment, tagname prefix changes and data refreshes on
' to the HMI controls placed on it. Each of these three operations walks the Controls tree
' recursively. A control that implements IHMIControl receives the call itself, and its children
' are not visited by this screen. Any other control is searched through its own Controls
' collection. On load, the flashable controls are collected from the same collection.
Imports Privelin.Realview.HMIControls
Imports Privelin.IOS4

Public Class Screen_Setup
    Inherits System.Windows.Forms.UserControl
    Implements IHMIControl

    Private mIOS As Main
    Private mTabText As String

    Private Sub UserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' get the flashable controls
        HmiFlashControl1.FindFlashableControls(Controls)
    End Sub

    ''' <summary>
    ''' The screen's Text is stored in the ScreenTitle label, so reading or writing Text shows on
    ''' screen.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return ScreenTitle.Text
        End Get
        Set(ByVal Value As String)
            ScreenTitle.Text = Value
        End Set
    End Property

    Public Property TabText() As String
        Get
            ' When IsStringNZ returns True for the stored tab text, the screen Text is returned in
            ' its place.
            If IsStringNZ(mTabText) = True Then
                Return Me.Text
            Else
                Return mTabText
            End If
        End Get
        Set(ByVal Value As String)
            mTabText = Value
        End Set
    End Property

    Public Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) Implements IHMIControl.ChangeTagnamePrefixes
        ChangeTagnamePrefixesForChildControls(Controls, sourcePrefix, targetPrefix)
    End Sub

    Private Sub ChangeTagnamePrefixesForChildControls(ByVal col As Control.ControlCollection, ByVal sourcePrefix As String, ByVal targetPrefix As String)

        ' A Nothing collection ends this branch of the recursion without doing anything.
        If col Is Nothing Then Return

        For Each c As Control In col
            ' Finds the interface by its full name, ignoring case. A match takes the call and
            ' handles its own children. Otherwise the search goes down into the control's
            ' children.
            If Not (c.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing) Then
                DirectCast(c, IHMIControl).ChangeTagnamePrefixes(sourcePrefix, targetPrefix)
            Else
                ChangeTagnamePrefixesForChildControls(c.Controls, sourcePrefix, targetPrefix)
            End If
        Next c
    End Sub

    Public Property IOS() As Main Implements IHMIControl.IOS
        Get
            Return mIOS
        End Get
        Set(ByVal newValue As Main)
            ' mIOS has to be stored before the walk, because each child is given mIOS rather than
            ' newValue.
            mIOS = newValue
            ' now, assign the IOS object to every HMI control on this screen (or on subscreens in controls collection of this screen)
            SetIOSForChildControls(Controls)
        End Set
    End Property

    Private Sub SetIOSForChildControls(ByVal col As Control.ControlCollection)

        If col Is Nothing Then Return

        For Each c As Control In col
            If Not (c.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing) Then
                DirectCast(c, IHMIControl).IOS = mIOS
            Else
                SetIOSForChildControls(c.Controls)
            End If
        Next c
    End Sub

    Public Sub RefreshData() Implements IHMIControl.RefreshData
        RefreshDataForChildControls(Me.Controls)
    End Sub

    Private Sub RefreshDataForChildControls(ByVal col As Control.ControlCollection)

        If col Is Nothing Then Return

        For Each c As Control In col
            ' This uses the same interface test as the other walks, so refreshes reach the same
            ' set of controls.
            If Not (c.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing) Then
                DirectCast(c, IHMIControl).RefreshData()
            Else
                RefreshDataForChildControls(c.Controls)
            End If
        Next c
    End Sub

End Class
