' A Windows Forms user control that implements IHMIControl and holds HMI labels, a multi-state
' label, plain labels and a group box as WithEvents fields. The constructor calls
' InitializeComponent, and Dispose releases the component container before handing off to the base
' control.
Imports Privelin.Realview.HMIControls
Imports Privelin.IOS4
Partial Public Class Screen_Analyzer
    Inherits System.Windows.Forms.UserControl
    Implements HMIControls.IHMIControl

    ''' <summary>
    ''' Dispose releases this container only when it is not Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents HmiLabel1 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HmiMultiStateLabel1 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel2 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel3 As Privelin.Realview.HMIControls.HMILabel

    Private mIOS As Main
    Private mTabText As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, never from
        ' finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not disposing is true, so the control's own cleanup always
        ' happens.
        MyBase.Dispose(disposing)
    End Sub
End Class
