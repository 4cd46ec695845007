''' <summary>
''' Acts as an HMI screen whose title is shown in ScreenTitle and which passes IHMIControl calls
''' down its control tree. Prefix changes, the IOS4.Main reference and data refreshes go to
''' descendant controls whose type implements the interface, found by name through reflection.
''' Containers that don't implement it are searched recursively. On load, the control collection is
''' handed to HmiFlashControl1.FindFlashableControls.
''' </summary>
Public Class Screen_AlarmStatus

    Implements Realview.HMIControls.IHMIControl

    Public Overrides Property Text() As String
        Get
            Return Me.ScreenTitle.Text
        End Get
        Set(ByVal Value As String)
            Me.ScreenTitle.Text = Value
        End Set
    End Property

    Dim mTabText As String


    Public Property TabText() As String
        Get

            ' When UtilityMethods.IsStringNZ is true for the stored value, the screen title is
            ' returned in its place, so TabText then follows Text.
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

    Public Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) Implements Realview.HMIControls.IHMIControl.ChangeTagnamePrefixes

        ChangeTagnamePrefixesForChildControls(Me.Controls, sourcePrefix, targetPrefix)

    End Sub

    Private Sub ChangeTagnamePrefixesForChildControls(ByVal col As System.Windows.Forms.Control.ControlCollection, ByVal sourcePrefix As String, ByVal targetPrefix As String)

        If Not col Is Nothing Then

            For Each ctl As Control In col

                ' The interface is matched by full name with case ignored. A matching control gets
                ' the call and its children are not visited here, so nested controls are reached
                ' only through that control's own implementation.
                If Not ctl.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing Then
                    CType(ctl, Privelin.Realview.HMIControls.IHMIControl).ChangeTagnamePrefixes(sourcePrefix, targetPrefix)
                Else
                    ChangeTagnamePrefixesForChildControls(ctl.Controls, sourcePrefix, targetPrefix)
                End If

            Next

        End If

    End Sub

    Private mIOS As IOS4.Main
    Public Property IOS() As Privelin.IOS4.Main Implements Realview.HMIControls.IHMIControl.IOS
        Get
            Return mIOS
        End Get
        Set(ByVal newValue As Privelin.IOS4.Main)
            ' The field must be set before the walk, because SetIOSForChildControls assigns mIOS
            ' to each child. Controls added later don't get it until IOS is set again.
            mIOS = newValue
            SetIOSForChildControls(Me.Controls)
        End Set
    End Property

    Private Sub SetIOSForChildControls(ByVal col As System.Windows.Forms.Control.ControlCollection)

        If Not col Is Nothing Then
            For Each ctl As Control In col
                If Not ctl.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing Then
                    CType(ctl, Privelin.Realview.HMIControls.IHMIControl).IOS = mIOS
                Else
                    SetIOSForChildControls(ctl.Controls)
                End If
            Next
        End If

    End Sub

    Public Sub RefreshData() Implements Realview.HMIControls.IHMIControl.RefreshData
        ' A refresh reaches only the outermost implementing control on each branch.
        RefreshDataForChildControls(Me.Controls)
    End Sub

    Private Sub RefreshDataForChildControls(ByVal col As System.Windows.Forms.Control.ControlCollection)

        If Not col Is Nothing Then

            For Each ctl As Control In col
                If Not ctl.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing Then
                    CType(ctl, Privelin.Realview.HMIControls.IHMIControl).RefreshData()
                Else
                    RefreshDataForChildControls(ctl.Controls)
                End If
            Next

        End If

    End Sub


    Private Sub UserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Runs on Load, so controls added after that are not passed to the flash control.
        Me.HmiFlashControl1.FindFlashableControls(Me.Controls)

    End Sub

End Class
