Imports Privelin.Realview.HMIControls
Imports Privelin.Realview.HMIControls.HMIControls
Imports Privelin.Realview.HMIControls.HMIControlMethods
Imports Privelin.IOS4
Imports Privelin.IOS4.IOS4Methods

''' <summary>
''' User control for the setup screen. It passes IOS, refresh and tag prefix changes down to every
''' IHMIControl it holds.
''' </summary>
Public Class Screen_Setup
    Implements IHMIControl, Privelin.Realview.Screens.IHMIScreen

    Private mIOS As Privelin.IOS4.Main
    Private mTabText As String

    Private Sub UserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs on Load, after InitializeComponent has created every child, so the flash control
        ' can see them all.
        Me.HmiFlashControl1.FindFlashableControls(Me.Controls)
    End Sub


    ''' <summary>
    ''' Text is stored in the title label, so setting Text also changes the heading shown on the
    ''' screen.
    ''' </summary>
    Public Overrides Property Text() As String Implements Privelin.Realview.Screens.IHMIScreen.Text
        Get
            Return ScreenTitle.Text
        End Get
        Set(ByVal Value As String)
            ScreenTitle.Text = Value
        End Set
    End Property

    Public Property TabText() As String Implements Privelin.Realview.Screens.IHMIScreen.TabText
        Get
            ' When IsStringNZ(mTabText) holds, the tab shows the screen title rather than
            ' mTabText.
            If IsStringNZ(mTabText) Then
                Return Me.Text
            Else
                Return mTabText
            End If
        End Get
        Set(ByVal Value As String)
            mTabText = Value
        End Set
    End Property

    Private Property IHMIScreen_Location() As System.Drawing.Point Implements Privelin.Realview.Screens.IHMIScreen.Location
        Get
            Return Location
        End Get
        Set(ByVal value As System.Drawing.Point)
            Location = value
        End Set
    End Property

    Public Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) Implements IHMIControl.ChangeTagnamePrefixes

        Me.ChangeTagnamePrefixesForChildControls(Me.Controls, sourcePrefix, targetPrefix)

    End Sub

    ''' <summary>
    ''' Walks the control tree depth first. Descent stops at the first IHMIControl on each branch,
    ''' and its children are not visited here. Plain containers such as the group boxes are searched
    ''' through.
    ''' </summary>
    Private Sub ChangeTagnamePrefixesForChildControls(ByVal col As System.Windows.Forms.Control.ControlCollection, _
                                                      ByVal sourcePrefix As String, _
                                                      ByVal targetPrefix As String)

        '' --- Ensure we received a collection to work with
        If col Is Nothing = True Then Exit Sub

        Dim ctrl As System.Windows.Forms.Control

        ' The interface is matched by its full name string, ignoring case, so renaming its
        ' namespace stops every child from being found.
        For Each ctrl In col

            '' --- If the control is an IHMIControl, then change it's tagname prefixes
            If ctrl.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing = False Then

                CType(ctrl, IHMIControl).ChangeTagnamePrefixes(sourcePrefix, targetPrefix)

            Else

                '' --- Check it's children (if it has any), and if they are IHMIControls, then change
                '' ---   the tagname prefixes for the control
                Me.ChangeTagnamePrefixesForChildControls(ctrl.Controls, sourcePrefix, targetPrefix)

            End If

        Next

    End Sub

    ''' <summary>
    ''' Gets or sets the IOS object used for i/o.
    ''' </summary>
    Public Property IOS() As Main Implements Privelin.Realview.HMIControls.IHMIControl.IOS
        Get
            Return mIOS
        End Get
        Set(ByVal newValue As Main)

            ' mIOS must be set before the walk, because the walk hands mIOS to each child.
            mIOS = newValue
            SetIOSForChildControls(Me.Controls)

        End Set
    End Property

    Private Sub SetIOSForChildControls(ByVal col As System.Windows.Forms.Control.ControlCollection)

        '' --- Ensure we received a collection to work with
        If col Is Nothing = True Then Exit Sub

        Dim ctrl As System.Windows.Forms.Control

        For Each ctrl In col

            '' --- If the control is an IHMIControl, then change it's IOS object
            If ctrl.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing = False Then

                '' --- If the control is an IHMIControl, then change it's IOS object
                CType(ctrl, IHMIControl).IOS = mIOS

            Else

                '' --- Check it's children (if it has any), and if they are IHMIControls, then change
                '' ---   the IOS object for the control
                Me.SetIOSForChildControls(ctrl.Controls)

            End If

        Next

    End Sub

    ''' <summary>
    ''' Refresh data on HMI controls that are triggered by a refresh
    ''' (e.g., HMIMultistateLabel, HMIGraph, etc.).
    ''' </summary>
    ''' <remarks>Reads the control's IOS tagname and updates it accordingly.</remarks>
    Public Sub RefreshData() Implements Privelin.Realview.HMIControls.IHMIControl.RefreshData

        Me.RefreshDataForChildControls(Me.Controls)

    End Sub

    ''' <summary>
    ''' Same walk as for IOS and tag prefixes: each control is either refreshed or searched, never
    ''' both.
    ''' </summary>
    Private Sub RefreshDataForChildControls(ByVal col As System.Windows.Forms.Control.ControlCollection)

        '' --- Ensure we received a collection to work with
        If col Is Nothing = True Then Exit Sub

        Dim ctrl As System.Windows.Forms.Control

        For Each ctrl In col

            '' --- If the control is an IHMIControl, then refresh its data
            If ctrl.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) IsNot Nothing Then

                CType(ctrl, IHMIControl).RefreshData()

            Else

                Me.RefreshDataForChildControls(ctrl.Controls)

            End If

        Next

    End Sub


    Private Sub Label24_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub HmiEditBox21_Load(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub Label15_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub HmiEditBox15_Load(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub HmiLatchButton1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Label25_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
End Class
