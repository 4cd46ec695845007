Public Class Screen_AlarmStatus
    Implements Privelin.Realview.HMIControls.IHMIControl, Privelin.Realview.Screens.IHMIScreen

    ''' <summary>
    ''' Property to change or retrieve the text of the screen title
    ''' </summary>
    Public Overrides Property Text() As String Implements Privelin.Realview.Screens.IHMIScreen.Text
        Get
            Return Me.ScreenTitle.Text
        End Get
        Set(ByVal Value As String)
            Me.ScreenTitle.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' The text displayed on the page's tab
    ''' </summary>
    Private mTabText As String

    ''' <summary>
    ''' The text displayed on the page's tab. Returns the Text property 
    ''' value if TabText is not set.
    ''' </summary>
    Public Property TabText() As String Implements Privelin.Realview.Screens.IHMIScreen.TabText
        Get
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

    Private Property IHMIScreen_Location() As System.Drawing.Point Implements Privelin.Realview.Screens.IHMIScreen.Location
        Get
            Return Location
        End Get
        Set(ByVal value As System.Drawing.Point)
            Location = value
        End Set
    End Property

    ''' <summary>
    ''' Changes the tagname prefix from sourcePrefix to targetPrefix
    ''' </summary>
    Public Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) Implements Privelin.RealView.HMIControls.IHMIControl.ChangeTagnamePrefixes
        ChangeTagnamePrefixesForChildControls(Me.Controls, sourcePrefix, targetPrefix)
    End Sub

    ''' <summary>
    ''' Searches a control collection and changes the tagname prefix on any controls that implement
    ''' IHMIControl by calling  ChangeTagnamePrefixes method for those controls.
    ''' </summary>
    Private Sub ChangeTagnamePrefixesForChildControls(ByVal col As System.Windows.Forms.Control.ControlCollection, _
                                                    ByVal sourcePrefix As String, _
                                                    ByVal targetPrefix As String)

        If col Is Nothing Then Exit Sub
        For Each oControl As System.Windows.Forms.Control In col
            ' The interface name is spelled "Realview", unlike the "RealView" namespace, so the
            ' ignoreCase argument of True is what lets it match. Without it no child would match,
            ' and every control would only be searched for children.
            If Not oControl.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing Then
                ' Children of an IHMIControl are not visited here. That control is expected to
                ' forward the prefix change to its own children.
                DirectCast(oControl, Privelin.RealView.HMIControls.IHMIControl).ChangeTagnamePrefixes(sourcePrefix, targetPrefix)
            Else
                ' Only plain containers are searched, so labels nested inside a panel or group box
                ' are still reached.
                ChangeTagnamePrefixesForChildControls(oControl.Controls, sourcePrefix, targetPrefix)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reference to the IOS object used for server requests
    ''' </summary>
    Private mIOS As Privelin.IOS4.Main

    ''' <summary>
    ''' Reference to the IOS object used for server requests
    ''' </summary>
    Public Property IOS() As Privelin.IOS4.Main Implements Privelin.RealView.HMIControls.IHMIControl.IOS
        Get
            Return mIOS
        End Get
        Set(ByVal newValue As Privelin.IOS4.Main)
            ' mIOS must be stored before the children are updated, because SetIOSForChildControls
            ' hands out mIOS rather than newValue.
            mIOS = newValue
            ' The designer sets each label's IOS to Nothing, so the labels get a server connection
            ' only through this setter.
            SetIOSForChildControls(Me.Controls)
        End Set
    End Property

    ''' <summary>
    ''' Sets the IOS property for any child control that implements IHMIControl
    ''' </summary>
    Private Sub SetIOSForChildControls(ByVal col As System.Windows.Forms.Control.ControlCollection)
        If col Is Nothing Then Exit Sub
        For Each oControl As System.Windows.Forms.Control In col
            If Not oControl.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing Then
                DirectCast(oControl, Privelin.RealView.HMIControls.IHMIControl).IOS = mIOS
            Else
                SetIOSForChildControls(oControl.Controls)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Requests the screens data by calling RefreshData methods on any child control
    ''' that implements Privelin.RealView.HMIControls.IHMIControl
    ''' </summary>
    Public Sub RefreshData() Implements Privelin.RealView.HMIControls.IHMIControl.RefreshData
        RefreshDataForChildControls(Me.Controls)
    End Sub

    ''' <summary>
    ''' Loops through a control collection and calls the RefreshData method for any controls 
    ''' that implement Privelin.RealView.HMIControls.IHMIControl
    ''' </summary>
    ''' <param name="col">The collection of child controls</param>
    Private Sub RefreshDataForChildControls(ByVal col As System.Windows.Forms.Control.ControlCollection)

        If col Is Nothing Then Exit Sub
        For Each oControl As System.Windows.Forms.Control In col
            ' This uses the same case-insensitive name match as the other two walks, so all three
            ' reach the same set of controls.
            If Not oControl.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing Then
                DirectCast(oControl, Privelin.RealView.HMIControls.IHMIControl).RefreshData()
            Else
                RefreshDataForChildControls(oControl.Controls)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Tells the flash control to search this screen's controls for controls that are flashable.
    ''' The FindFlashableControls method works recursively to find all descendent 
    ''' controls and the flashable controls are added to the collection.
    ''' </summary>
    Private Sub UserControl_Load(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles MyBase.Load
        ' This runs on Load, after InitializeComponent has added every label. Its State
        ' definitions with Flash = True mark the active alarms.
        HmiFlashControl1.FindFlashableControls(Me.Controls)
    End Sub


End Class
