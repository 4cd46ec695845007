Imports Privelin.IOS4
Imports Privelin.Realview.HMIControls
Imports Privelin.Realview.Screens

Partial Public Class Screen_Overview
    Inherits System.Windows.Forms.UserControl
    Implements IHMIControl, IHMIScreen

    ''' <summary>
    ''' Container for designer-created components; it can stay Nothing, which is why Dispose checks
    ''' it before disposing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The Text property stores and reads the screen title here rather than in the control's own
    ''' Text.
    ''' </summary>
    Friend WithEvents ScreenTitle As System.Windows.Forms.Label
    Friend WithEvents HmiLabel3 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel6 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' At load time this control is handed the screen's control collection so it can find the
    ''' controls it flashes.
    ''' </summary>
    Friend WithEvents HmiFlashControl1 As Privelin.Realview.HMIControls.HMIFlashControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents HmiMultiStateLabel17 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiLatchButton1 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents HmiMomentaryButton4 As Privelin.Realview.HMIControls.HMIMomentaryButton
    Friend WithEvents HmiMomentaryButton5 As Privelin.Realview.HMIControls.HMIMomentaryButton
    Friend WithEvents HmiMomentaryButton6 As Privelin.Realview.HMIControls.HMIMomentaryButton
    Friend WithEvents HmiMultiStateLabel30 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiTimeLabel1 As Privelin.Realview.HMIControls.HMITimeLabel
    Friend WithEvents HmiMultiStateLabel1 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel5 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents HmiLatchButton5 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel13 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel5 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel4 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel16 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel14 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel8 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel9 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel1 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel10 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel11 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel3 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel9 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel15 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiLabel2 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents HmiMultiStateLabel6 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel4 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel7 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel7 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel8 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel10 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel12 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel11 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HmiLatchButton2 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents HmiMomentaryButton1 As Privelin.Realview.HMIControls.HMIMomentaryButton
    Friend WithEvents HmiMomentaryButton2 As Privelin.Realview.HMIControls.HMIMomentaryButton
    Friend WithEvents HmiMomentaryButton3 As Privelin.Realview.HMIControls.HMIMomentaryButton
    Friend WithEvents HmiMultiStateLabel14 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel18 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel12 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel19 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel15 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel21 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel17 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel22 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel18 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel16 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents HmiLatchButton3 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents HmiEditBox2 As Privelin.Realview.HMIControls.HMIEditBox

    ''' <summary>
    ''' This is kept so the IOS getter can return the instance most recently pushed to the child
    ''' controls.
    ''' </summary>
    Private mIOS As Main
    ''' <summary>
    ''' Backing value for TabText. While IsStringNZ is true for it, TabText returns the title
    ''' instead.
    ''' </summary>
    Private mTabText As String

    ''' <summary>
    ''' The child controls are built here. ChangeTagnamePrefixes, IOS and RefreshData all walk
    ''' Controls, so those calls only reach children that exist after this runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The base Dispose runs on both paths. When disposing is false, which is the finalizer path,
    ''' only the container is skipped.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Handles the UserControl Load event, which runs after the constructor has filled Controls.
    ''' </summary>
    Private Sub UserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only Me.Controls is passed, so the scan starts from this screen's direct children.
        HmiFlashControl1.FindFlashableControls(Me.Controls)
    End Sub

    ''' <summary>
    ''' Overrides Text so that reading and writing it goes through the ScreenTitle label. Assigning
    ''' Text, as MainForm does for the analyzer screens, changes the visible heading.
    ''' </summary>
    Public Overrides Property Text() As String Implements IHMIScreen.Text
        Get
            Return ScreenTitle.Text
        End Get
        Set(ByVal value As String)
            ScreenTitle.Text = value
        End Set
    End Property

    Public Property TabText() As String Implements IHMIScreen.TabText
        Get
            ' When IsStringNZ is true for the stored value, the title from Text is returned.
            ' Otherwise the stored value is returned. MainForm builds each tab caption from
            ' TabText, except the Cal Sequence tab, which uses Text.
            If IsStringNZ(mTabText) Then Return Text Else Return mTabText
        End Get
        Set(ByVal value As String)
            mTabText = value
        End Set
    End Property

    ''' <summary>
    ''' This private implementation maps IHMIScreen.Location onto the control's own Location, so a
    ''' caller holding the interface moves this control.
    ''' </summary>
    Private Property IHMIScreen_Location() As System.Drawing.Point Implements IHMIScreen.Location
        Get
            Return Location
        End Get
        Set(ByVal value As System.Drawing.Point)
            Location = value
        End Set
    End Property

    ''' <summary>
    ''' The prefix change is delegated to the child controls. MainForm calls this with "T." and the
    ''' unit prefix before it assigns IOS.
    ''' </summary>
    Public Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String) Implements IHMIControl.ChangeTagnamePrefixes
        HMIControlUtilities.ChangeTagnamePrefixesForChildControls(Controls, sourcePrefix, targetPrefix)
    End Sub

    ''' <summary>
    ''' The getter returns the stored value.
    ''' </summary>
    Public Property IOS() As Main Implements IHMIControl.IOS
        Get
            Return mIOS
        End Get
        Set(ByVal newValue As Main)
            ' The value is stored before it is pushed down, so the getter matches what the
            ' children were given.
            mIOS = newValue
            ' Every assignment pushes the value to the child controls again, including Nothing.
            HMIControlUtilities.SetIOSForChildControls(Controls, mIOS)
        End Set
    End Property

    ''' <summary>
    ''' Called through an IHMIControl cast by MainForm's refresh timer, and on tab changes once
    ''' initialization is finished. The refresh is passed on to the child controls.
    ''' </summary>
    Public Sub RefreshData() Implements IHMIControl.RefreshData
        HMIControlUtilities.RefreshDataForChildControls(Controls)
    End Sub

End Class
