' Provides an analyzer screen as a user control that passes host calls down to its child HMI
' controls and sets which analyzer, calibration and linearity items are shown. Setting the IOS
' link, changing tagname prefixes and refreshing data all walk the control tree the same way. A
' child that implements IHMIControl receives the call and handles its own subtree, while any other
' child is searched deeper. The title and tab text live in the ScreenTitle label and a backing
' field, not in the base control's text. Flashable controls are collected once, when the control
' loads.
Imports Privelin.IOS4
Imports Privelin.Realview.HMIControls


Partial Public Class Screen_Analyzer
    Inherits System.Windows.Forms.UserControl
    Implements IHMIControl, Privelin.Realview.Screens.IHMIScreen


    ''' <summary>
    ''' Hands the whole top-level control collection to the flash helper when the Load event fires.
    ''' </summary>
    Private Sub UserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set up individual flash controls
        HmiFlashControl1.FindFlashableControls(Me.Controls)
    End Sub

    ' @region " ---------- IHMIControl members ---------- "

#Region " ---------- IHMIControl members ---------- "

    ''' <summary>
    ''' The getter reads the ScreenTitle label instead of the base Text. The setter also writes
    ''' TabText, so setting Text replaces any tab text stored before it.
    ''' </summary>
    Public Overrides Property Text() As String Implements Privelin.Realview.Screens.IHMIScreen.Text
        Get
            Return ScreenTitle.Text
        End Get
        Set(ByVal value As String)
            ScreenTitle.Text = value
            Me.TabText = value
        End Set
    End Property

    Public Property TabText() As String Implements Privelin.Realview.Screens.IHMIScreen.TabText
        Get
            ' When IsStringNZ reports true for the stored tab text, the screen title from Text is
            ' returned in its place. Otherwise the stored value is returned unchanged.
            If IsStringNZ(mTabText) Then Return Text Else Return mTabText
        End Get
        Set(ByVal value As String)
            mTabText = value
        End Set
    End Property

    ''' <summary>
    ''' This is a private explicit implementation. Callers that use the control through IHMIScreen
    ''' read and move the control's own Location, so both views always share one position.
    ''' </summary>
    Private Property IHMIScreen_Location() As System.Drawing.Point Implements Privelin.Realview.Screens.IHMIScreen.Location
        Get
            Return Location
        End Get
        Set(ByVal value As System.Drawing.Point)
            Location = value
        End Set
    End Property

    Public Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) Implements IHMIControl.ChangeTagnamePrefixes
        ChangeTagnamePrefixesForChildControls(Controls, sourcePrefix, targetPrefix)
    End Sub

    ''' <summary>
    ''' Recursion stops at the first control on each branch that implements IHMIControl, and that
    ''' control receives the prefix change for its own subtree. Containers that don't implement it,
    ''' such as plain panels, are searched further. The interface is found by matching its full type
    ''' name, with case ignored.
    ''' </summary>
    Private Sub ChangeTagnamePrefixesForChildControls(ByVal col As Control.ControlCollection, ByVal sourcePrefix As String, ByVal targetPrefix As String)
        If col Is Nothing Then Exit Sub
        For Each c As Control In col
            If c.GetType().GetInterface(GetType(IHMIControl).ToString, True) IsNot Nothing Then
                CType(c, IHMIControl).ChangeTagnamePrefixes(sourcePrefix, targetPrefix)
            Else
                ChangeTagnamePrefixesForChildControls(c.Controls, sourcePrefix, targetPrefix)
            End If
        Next
    End Sub

    Public Property IOS() As Main Implements IHMIControl.IOS
        Get
            Return mIOS
        End Get
        Set(ByVal newValue As Main)
            ' The field must be assigned before the walk, because SetIOSForChildControls gives
            ' each child mIOS and not the incoming value.
            mIOS = newValue
            SetIOSForChildControls(Me.Controls)
        End Set
    End Property

    ''' <summary>
    ''' Uses the same descent rule as the prefix walk. Each IHMIControl child found gets the
    ''' screen's current mIOS, and any other control is searched for nested ones.
    ''' </summary>
    Private Sub SetIOSForChildControls(ByVal col As Control.ControlCollection)
        If col Is Nothing Then Exit Sub
        For Each c As Control In col
            If c.GetType().GetInterface(GetType(IHMIControl).ToString, True) IsNot Nothing Then
                CType(c, IHMIControl).IOS = mIOS
            Else
                SetIOSForChildControls(c.Controls)
            End If
        Next
    End Sub

    Public Sub RefreshData() Implements IHMIControl.RefreshData
        RefreshDataForChildControls(Controls)
    End Sub

    ''' <summary>
    ''' Uses the same descent rule again. Only controls that implement IHMIControl are asked to
    ''' refresh, and other containers are only searched for nested ones.
    ''' </summary>
    Private Sub RefreshDataForChildControls(ByVal col As Control.ControlCollection)
        If col Is Nothing Then Exit Sub
        For Each c As Control In col
            If c.GetType().GetInterface(GetType(IHMIControl).ToString, True) IsNot Nothing Then
                CType(c, IHMIControl).RefreshData()
            Else
                RefreshDataForChildControls(c.Controls)
            End If
        Next
    End Sub

#End Region
    ' @endregion

    Public Property MeasUnits() As String
        Get
            ' Only the first units label is read back. The setter writes the same string to all
            ' four labels, so they match unless one is changed somewhere else.
            Return AnalyzerMeasUnits.Text
        End Get
        Set(ByVal Value As String)
            AnalyzerMeasUnits.Text = Value
            AnalyzerMeasUnits2.Text = Value
            CalMeasUnits.Text = Value
            CGALinMeasUnits.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Only the CGA and None values change anything, and any other value leaves the layout as it
    ''' is. Neither branch makes a control visible again. For example, calling with None and then
    ''' with CGA retitles the two group boxes but leaves them hidden.
    ''' </summary>
    Public Sub SetCGALinearityDisplay(ByVal cgalinType As CGALinearityDisplayEnum)

        Select Case cgalinType
            Case CGALinearityDisplayEnum.CGA
                ' The CGA layout keeps both linearity group boxes but renames their captions and
                ' buttons. It hides the high-gas valve, its label and value, and the high-gas
                ' reference and three result values.
                LinearityControlGroupBox.Text = "CGA Control"
                LinearityControl_StartButton.Text = "Start CGA"
                LinearityControl_AbortButton.Text = "Abort CGA"
                MostRecentLinearityGroupBox.Text = "Most Recent CGA"
                LinearityControl_HighValve.Visible = False
                LinearityControl_HighGasLabel.Visible = False
                LinearityControl_HighGasValue.Visible = False
                MostRecentLinearity_HighGasLabel.Visible = False
                MostRecentLinearity_HighGasRefValue.Visible = False
                MostRecentLinearity_HighGasValue1.Visible = False
                MostRecentLinearity_HighGasValue2.Visible = False
                MostRecentLinearity_HighGasValue3.Visible = False
            Case CGALinearityDisplayEnum.None
                LinearityControlGroupBox.Visible = False
                MostRecentLinearityGroupBox.Visible = False
        End Select

    End Sub

    Public Sub ShowSinglePointCalStartButton(ByVal show As Boolean)

        ' Visible and Enabled follow the same flag. Showing the button also makes it clickable,
        ' and hiding it also disables it.
        SinglePointCalStartButton.Visible = show
        SinglePointCalStartButton.Enabled = show

    End Sub

    Public Sub ShowAnalyzerFaultStatus(ByVal show As Boolean)

        ' The fault label's visibility and enabled state are driven together by the one flag.
        AnalyzerFaultLabel.Visible = show
        AnalyzerFaultLabel.Enabled = show

    End Sub

    Private Sub HmiLatchButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HmiLatchButton2.CheckedChanged

    End Sub

    Private Sub HmiMultiStateLabel8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HmiMultiStateLabel8.Click

    End Sub

    Private Sub LinearityControl_HighGasValue_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinearityControl_HighGasValue.Load

    End Sub

    Private Sub MostRecentLinearity_HighGasRefValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostRecentLinearity_HighGasRefValue.Click

    End Sub

    Private Sub HmiEditBox2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles HmiEditBox2.Load

    End Sub

    Private Sub HmiMultiStateLabel9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HmiMultiStateLabel9.Click

    End Sub

    Private Sub HmiLabel20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HmiLabel20.Click

    End Sub

    Private Sub HmiLabel10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HmiLabel10.Click

    End Sub

    Private Sub HmiLabel19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HmiLabel19.Click

    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub CGALinMeasUnits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGALinMeasUnits.Click

    End Sub

    Private Sub HmiLabel12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HmiLabel12.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub HmiLabel11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HmiLabel11.Click

    End Sub

    Private Sub MostRecentLinearity_HighGasValue1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostRecentLinearity_HighGasValue1.Click

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click

    End Sub

    Private Sub MostRecentLinearity_HighGasLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostRecentLinearity_HighGasLabel.Click

    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click

    End Sub

    Private Sub MostRecentLinearityGroupBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostRecentLinearityGroupBox.Enter

    End Sub

End Class
