' Forwards the IHMIControl operations (tagname prefix change, IOS assignment and data refresh)
' down the analyzer screen's control tree, and provides helpers that set the screen's title, units
' labels and linearity panels. Each forwarding routine walks Me.Controls recursively. It stops at
' any control whose type implements IHMIControl and leaves that control to handle its own
' children. The IOS reference is kept in mIOS and pushed down only when the property is set, so it
' reaches only the child controls that exist at that time.
Imports Privelin.IOS4
Imports Privelin.RealView.HmiControls

Partial Public Class Screen_Analyzer
    Inherits System.Windows.Forms.UserControl
    Implements IHMIControl

    ''' <summary>
    ''' Registers flashable controls once, at load, from the controls present at that moment.
    ''' </summary>
    Private Sub UserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' For flash control
        Me.HmiFlashControl1.FindFlashableControls(Me.Controls)
    End Sub

    Public Overrides Property Text() As String
        Get
            Return ScreenTitle.Text
        End Get
        Set(ByVal value As String)
            Me.ScreenTitle.Text = value
            Me.TabText = value
        End Set
    End Property

    ''' <summary>
    ''' When UtilityMethods.IsStringNZ reports true for mTabText, the getter returns Text (the
    ''' screen title); otherwise it returns the stored mTabText. Setting Text also stores the title
    ''' here.
    ''' </summary>
    Public Property TabText() As String
        Get
            If UtilityMethods.IsStringNZ(mTabText) Then
                Return Text
            Else
                Return mTabText
            End If
        End Get
        Set(value As String)
            mTabText = value
        End Set
    End Property

    Public Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) Implements IHMIControl.ChangeTagnamePrefixes
        ' Pass values to child controls
        ChangeTagnamePrefixesForChildControls(Me.Controls, sourcePrefix, targetPrefix)
    End Sub

    Private Sub ChangeTagnamePrefixesForChildControls(ByVal col As Control.ControlCollection, ByVal sourcePrefix As String, ByVal targetPrefix As String)
        If col Is Nothing Then Exit Sub

        For Each ctl As Control In col
            ' GetInterface with ignoreCase True matches the full interface name regardless of
            ' case, so this differently cased string still finds
            ' Privelin.RealView.HmiControls.IHMIControl. A matching control is handed the call and
            ' is not descended into; only non-HMI containers are recursed.
            If ctl.GetType().GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) IsNot Nothing Then
                ' This is an HMI control; pass values
                DirectCast(ctl, IHMIControl).ChangeTagnamePrefixes(sourcePrefix, targetPrefix)
            Else
                ' Get any child controls down the tree
                ChangeTagnamePrefixesForChildControls(ctl.Controls, sourcePrefix, targetPrefix)
            End If
        Next
    End Sub

    Public Property IOS() As Privelin.IOS4.Main Implements IHMIControl.IOS
        Get
            Return mIOS
        End Get
        Set(ByVal value As Privelin.IOS4.Main)
            mIOS = value
            ' Only controls already in the tree receive the value; controls added later are not
            ' updated until IOS is set again.
            SetIOSForChildControls(Me.Controls)
        End Set
    End Property

    Private Sub SetIOSForChildControls(ByVal col As Control.ControlCollection)
        If col Is Nothing Then Exit Sub

        For Each ctl As Control In col
            If ctl.GetType().GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) IsNot Nothing Then
                ' This is an HMI control; pass values
                DirectCast(ctl, IHMIControl).IOS = mIOS
            Else
                ' Get any child controls down the tree
                SetIOSForChildControls(ctl.Controls)
            End If
        Next
    End Sub

    Public Sub RefreshData() Implements IHMIControl.RefreshData
        ' Pass values to child controls
        RefreshDataForChildControls(Me.Controls)
    End Sub

    Private Sub RefreshDataForChildControls(ByVal col As Control.ControlCollection)
        If col Is Nothing Then Exit Sub

        For Each ctl As Control In col
            ' Visibility is decided from the label's current text, before its own RefreshData call
            ' below, if any. Text "0" hides it, and any other text, including empty, shows it. The
            ' label is only reached if no enclosing control implements IHMIControl.
            If ctl.Name = "HmiLabel6" Then
                If ctl.Text = "0" Then
                    ctl.Visible = False
                Else
                    ctl.Visible = True
                End If
            End If

            If ctl.GetType().GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) IsNot Nothing Then
                ' This is an HMI control; pass values
                DirectCast(ctl, IHMIControl).RefreshData()
            Else
                ' Get any child controls down the tree
                RefreshDataForChildControls(ctl.Controls)
            End If
        Next
    End Sub

#Region " Minetor "
    Public Property MeasUnits() As String
        Get
            ' The getter reads only the first units label; the setter keeps all four labels in
            ' step.
            Return AnalyzerMeasUnits.Text
        End Get
        Set(ByVal value As String)
            ' set all the units labels on the screen
            AnalyzerMeasUnits.Text = value
            AnalyzerMeasUnits2.Text = value
            CalMeasUnits.Text = value
            CGALinMeasUnits.Text = value
        End Set
    End Property

    Public Sub SetCGALinearityDisplay(ByVal cgalinType As CGALinearityDisplayEnum)
        ' Enum values other than None and CGA leave the screen unchanged. Neither case makes
        ' anything visible, so after None the two group boxes stay hidden even if CGA is applied
        ' later.
        Select Case cgalinType
            Case CGALinearityDisplayEnum.None
                Me.LinearityControlGroupBox.Visible = False
                Me.MostRecentLinearityGroupBox.Visible = False
            Case CGALinearityDisplayEnum.CGA
                Me.LinearityControlGroupBox.Text = "CGA Control"
                Me.LinearityControl_StartButton.Text = "Start CGA"
                Me.LinearityControl_AbortButton.Text = "Abort CGA"
                Me.MostRecentLinearityGroupBox.Text = "Most Recent CGA"
                Me.LinearityControl_HighValve.Visible = False
                Me.LinearityControl_HighGasLabel.Visible = False
                Me.LinearityControl_HighGasValue.Visible = False
                Me.MostRecentLinearity_HighGasLabel.Visible = False
                Me.MostRecentLinearity_HighGasRefValue.Visible = False
                Me.MostRecentLinearity_HighGasValue1.Visible = False
                Me.MostRecentLinearity_HighGasValue2.Visible = False
                Me.MostRecentLinearity_HighGasValue3.Visible = False
        End Select
    End Sub

    Public Sub ShowSinglePointCalStartButton(ByVal show As Boolean)
        ' Visible and Enabled change together, so a hidden button is also disabled.
        Me.SinglePointCalStartButton.Visible = show
        Me.SinglePointCalStartButton.Enabled = show
    End Sub

    Public Sub ShowAnalyzerFaultStatus(ByVal show As Boolean)
        ' The fault label follows the same pattern: hiding it also disables it.
        Me.AnalyzerFaultLabel.Visible = show
        Me.AnalyzerFaultLabel.Enabled = show
    End Sub


#End Region

End Class
