Partial Class Screen_Overview
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents ScreenTitle As System.Windows.Forms.Label
    Friend WithEvents HmiLabel3 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel4 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel5 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel6 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel2 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents HmiFlashControl1 As Privelin.Realview.HMIControls.HMIFlashControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents HmiMomentaryButton4 As Privelin.Realview.HMIControls.HMIMomentaryButton
    Friend WithEvents HmiMomentaryButton5 As Privelin.Realview.HMIControls.HMIMomentaryButton
    Friend WithEvents HmiMomentaryButton6 As Privelin.Realview.HMIControls.HMIMomentaryButton
    Friend WithEvents HmiTimeLabel1 As Privelin.Realview.HMIControls.HMITimeLabel
    Friend WithEvents HmiMultiStateLabel1 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel4 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel5 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel8 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel9 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiLatchButton1 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents HmiLatchButton5 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents HmiMultiStateLabel15 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel13 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents HmiMultiStateLabel3 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel1 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel2 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel6 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel7 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel7 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel8 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel9 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HmiLatchButton4 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents HmiMultiStateLabel10 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel10 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel11 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel11 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents U1Label24 As System.Windows.Forms.Label
    Friend WithEvents U1HmiLabel12 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents U1Label25 As System.Windows.Forms.Label
    Friend WithEvents U2Label26 As System.Windows.Forms.Label
    Friend WithEvents U2HmiLabel14 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents U2Label29 As System.Windows.Forms.Label
    Friend WithEvents U1Label30 As System.Windows.Forms.Label
    Friend WithEvents U1HmiLabel15 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents U1Label31 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel12 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel16 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel13 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel17 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label35 As System.Windows.Forms.Label
End Class
