Partial Class Screen_Overview
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents HmiMultiStateLabel14 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel18 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel16 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel19 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel17 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel20 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel18 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel21 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel19 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel22 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents U1HmiMultiStateLabel20 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents U1Label46 As System.Windows.Forms.Label
    Friend WithEvents U1HmiLabel23 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents U1Label47 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel20 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiLabel12 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents HmiMultiStateLabel22 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiLatchButton2 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents HmiLatchButton3 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents Label28 As System.Windows.Forms.Label
End Class
