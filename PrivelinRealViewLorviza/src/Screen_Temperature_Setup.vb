' A screen control that forwards each IHMIControl call (tag prefix change, IOS assignment, data
' refresh) down its control tree. Each forwarding helper walks a control collection recursively: a
' child implementing IHMIControl receives the call and its own children are left to it, while any
' other child, such as a plain container, is searched further. Text is stored in the title label,
' and TabText falls back to that title.
Imports Privelin.Realview.HMIControls

Public Class Screen_Temperature_Setup
    Implements IHMIControl

    Private mIOS As IOS4.Main
    Private mTabText As String

    Private Sub UserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs once on load, so the flash control only sees controls already on the screen at that
        ' moment.
        HmiFlashControl1.FindFlashableControls(Controls)

    End Sub
    Overrides Property Text() As String
        Get
            Return ScreenTitle.Text
        End Get
        Set(ByVal Value As String)
            ScreenTitle.Text = Value
        End Set
    End Property

    Public Property TabText() As String
        Get
            ' When IsStringNZ reports True for the stored value, the screen title is returned;
            ' otherwise the stored value is.
            If IsStringNZ(mTabText) = True Then
                Return Text()
            Else
                Return mTabText
            End If
        End Get
        Set(ByVal Value As String)
            mTabText = Value
        End Set
    End Property

    Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) Implements Privelin.Realview.HMIControls.IHMIControl.ChangeTagnamePrefixes
        ChangeTagnamePrefixesForChildControls(Me.Controls, sourcePrefix, targetPrefix)
    End Sub
    Private Sub ChangeTagnamePrefixesForChildControls(ByVal col As Control.ControlCollection, ByVal sourcePrefix As String, ByVal targetPrefix As String)

        If col Is Nothing Then Exit Sub

        For Each rc As Control In col
            ' The interface is found by its full name, ignoring case. For example, a plain panel
            ' holding an HMI gauge is searched further, so the gauge still gets the call.
            If rc.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) IsNot Nothing Then
                CType(rc, IHMIControl).ChangeTagnamePrefixes(sourcePrefix, targetPrefix)
            Else
                ChangeTagnamePrefixesForChildControls(rc.Controls, sourcePrefix, targetPrefix)
            End If
        Next
    End Sub

    Public Property IOS() As IOS4.Main Implements IHMIControl.IOS
        Get
            Return mIOS
        End Get
        Set(ByVal newVal As IOS4.Main)
            mIOS = newVal
            ' Children receive the IOS only when it is set, so controls added later keep their old
            ' value until it is set again.
            SetIOSForChildControls(Me.Controls)

        End Set
    End Property
    Private Sub SetIOSForChildControls(ByVal col As Control.ControlCollection)

        If col Is Nothing Then Exit Sub

        For Each rc As Control In col
            If rc.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) IsNot Nothing Then
                CType(rc, IHMIControl).IOS = mIOS
            Else
                SetIOSForChildControls(rc.Controls)
            End If
        Next

    End Sub

    Public Sub RefreshData() Implements IHMIControl.RefreshData
        RefreshDataForChildControls(Me.Controls)
    End Sub
    Private Sub RefreshDataForChildControls(ByVal col As Control.ControlCollection)

        If col Is Nothing Then Exit Sub

        For Each rc As Control In col
            If rc.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) IsNot Nothing Then
                CType(rc, IHMIControl).RefreshData()
            Else
                RefreshDataForChildControls(rc.Controls)
            End If
        Next
    End Sub

End Class
