Partial Class Screen_Analyzer
    Inherits System.Windows.Forms.UserControl
    Implements Privelin.Realview.HMIControls.IHMIControl

    Friend WithEvents AnalyzerMeasUnits2 As System.Windows.Forms.Label
    Friend WithEvents SinglePointCalStartButton As Privelin.Realview.HMIControls.HMIMomentaryButton
    Friend WithEvents AnalyzerFaultLabel As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HmiEditBox2 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents HmiEditBox1 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents HmiEditBox4 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents LinearityControl_HighGasValue As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents HmiEditBox5 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents HmiEditBox3 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents HmiLabel6 As Privelin.Realview.HMIControls.HMILabel
End Class
