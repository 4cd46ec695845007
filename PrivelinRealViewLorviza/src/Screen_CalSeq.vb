' Exposes a screen user control as an HMI control by passing each interface call down through its
' control tree. Prefix changes, the IOS reference and data refreshes each walk the child
' collections recursively. A child that implements the interface receives the call, and only
' children that do not implement it are searched further. The Text property keeps the title label
' and tab text together, and on load the flash control is given the screen's controls.
Imports Privelin.Realview.HMIControls

Public Class Screen_CalSeq
    Inherits System.Windows.Forms.UserControl
    Implements Privelin.Realview.HMIControls.IHMIControl

#Region "Screen Title and Tab Text"

    Public Overrides Property Text() As String
        Get
            Return ScreenTitle.Text
        End Get
        Set(ByVal Value As String)
            ' Setting Text also sets the tab text, so the tab follows the title until TabText is
            ' assigned on its own.
            ScreenTitle.Text = Value
            Me.TabText = Value
        End Set
    End Property

    Dim mTabText As String
    Public Property TabText() As String
        Get
            ' When the stored tab text passes the IsStringNZ check, the getter returns Text
            ' instead, which reads the title label.
            If UtilityMethods.IsStringNZ(mTabText) Then
                Return Me.Text
            Else
                Return mTabText
            End If
        End Get
        Set(ByVal Value As String)
            mTabText = Value
        End Set
    End Property

#End Region

#Region "Methods for IHMIControl"

    Public Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) Implements Privelin.Realview.HMIControls.IHMIControl.ChangeTagnamePrefixes
        ChangeTagnamePrefixesForChildControls(Me.Controls, sourcePrefix, targetPrefix)
    End Sub
    Private Sub ChangeTagnamePrefixesForChildControls(ByVal col As Control.ControlCollection, ByVal sourcePrefix As String, ByVal targetPrefix As String)
        If col Is Nothing Then Exit Sub
        For Each c As Control In col
            ' HmiLabel12 is hidden when its text is "0" and shown otherwise. This check runs
            ' before that label's own prefix change, so it uses the text the label had at that
            ' moment.
            If c.Name = "HmiLabel12" Then
                If c.Text = "0" Then
                    c.Visible = False
                Else
                    c.Visible = True
                End If
            End If
            ' The interface is matched by full name with case ignored. A matching control handles
            ' its own children, so recursion stops there, and any other control is searched
            ' further.
            If Not c.GetType().GetInterface(GetType(Privelin.Realview.HMIControls.IHMIControl).FullName, True) Is Nothing Then
                DirectCast(c, Privelin.Realview.HMIControls.IHMIControl).ChangeTagnamePrefixes(sourcePrefix, targetPrefix)
            Else
                ChangeTagnamePrefixesForChildControls(c.Controls, sourcePrefix, targetPrefix)
            End If
        Next
    End Sub

    Private mIOS As Privelin.IOS4.Main
    Public Property IOS() As Privelin.IOS4.Main Implements Privelin.Realview.HMIControls.IHMIControl.IOS
        Get
            Return mIOS
        End Get
        Set(ByVal newValue As Privelin.IOS4.Main)
            ' The field must be set before the walk, because SetIOSForChildControls hands mIOS to
            ' each matching child.
            mIOS = newValue
            SetIOSForChildControls(Me.Controls)
        End Set
    End Property
    Private Sub SetIOSForChildControls(ByVal col As Control.ControlCollection)
        If col Is Nothing Then Exit Sub
        For Each c As Control In col
            If Not c.GetType().GetInterface(GetType(Privelin.Realview.HMIControls.IHMIControl).FullName, True) Is Nothing Then
                DirectCast(c, Privelin.Realview.HMIControls.IHMIControl).IOS = mIOS
            Else
                SetIOSForChildControls(c.Controls)
            End If
        Next
    End Sub

    Public Sub RefreshData() Implements Privelin.Realview.HMIControls.IHMIControl.RefreshData
        RefreshDataForChildControls(Me.Controls)
    End Sub
    Private Sub RefreshDataForChildControls(ByVal col As Control.ControlCollection)
        If col Is Nothing Then Exit Sub
        For Each c As Control In col
            If Not c.GetType().GetInterface(GetType(Privelin.Realview.HMIControls.IHMIControl).FullName, True) Is Nothing Then
                DirectCast(c, Privelin.Realview.HMIControls.IHMIControl).RefreshData()
            Else
                RefreshDataForChildControls(c.Controls)
            End If
        Next
    End Sub
#End Region

#Region "Form Control Event Handlers"
    Private Sub UserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flash control receives the whole top-level collection when the control loads.
        Me.HmiFlashControl1.FindFlashableControls(Me.Controls)
    End Sub

#End Region
End Class
