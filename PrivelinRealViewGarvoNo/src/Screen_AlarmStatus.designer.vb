<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Screen_AlarmStatus
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim HmiLabelStateDefinition1 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition2 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition3 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition4 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition5 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition6 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition7 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition8 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition9 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition10 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition11 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition12 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition13 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition14 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition15 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition16 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition17 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition18 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition19 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition20 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition21 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition22 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition23 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition24 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition25 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition26 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition27 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition28 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition29 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition30 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition31 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition32 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition33 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition34 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition35 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition36 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition37 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition38 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition39 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition40 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition41 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition42 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition43 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition44 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition45 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition46 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition47 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition48 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition49 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition50 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition51 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition52 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition53 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition54 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition55 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition56 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition57 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition58 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition59 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition60 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition61 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition62 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition63 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition64 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition65 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition66 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition67 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition68 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition69 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition70 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition71 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition72 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition73 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition74 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition75 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition76 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition77 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition78 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition79 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition80 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition81 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition82 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition83 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition84 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition85 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition86 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition87 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition88 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition89 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition90 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition91 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition92 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition93 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition94 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition95 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition96 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition97 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition98 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition99 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition100 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition101 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition102 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition103 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition104 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition105 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition106 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition107 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition108 As Privelin.RealView.HMIControls.HMILabelStateDefinition = New Privelin.RealView.HMIControls.HMILabelStateDefinition()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.HmiMultiStateLabel18 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel19 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.ScreenTitle = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HmiMultiStateLabel27 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel29 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel31 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel32 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel39 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiFlashControl1 = New Privelin.RealView.HMIControls.HMIFlashControl(Me.components)
        Me.HmiTimeLabel1 = New Privelin.RealView.HMIControls.HMITimeLabel()
        Me.HmiMultiStateLabel1 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel49 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel50 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel52 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel53 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel57 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel61 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel3 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel4 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel8 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel9 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel11 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel14 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel20 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel36 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel34 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel46 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel48 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel51 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel54 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel35 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel15 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel17 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel21 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel22 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel23 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel25 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel26 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel30 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel33 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel38 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel24 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel37 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel40 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel44 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel45 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel47 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel62 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel63 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel64 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel65 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel66 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel67 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel69 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel7 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.HmiMultiStateLabel2 = New Privelin.RealView.HMIControls.HMIMultiStateLabel()
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 20)
        Me.Label15.TabIndex = 137
        Me.Label15.Text = "Alarms"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel18
        '
        Me.HmiMultiStateLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel18.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel18.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel18.IOS = Nothing
        Me.HmiMultiStateLabel18.Location = New System.Drawing.Point(8, 68)
        Me.HmiMultiStateLabel18.Name = "HmiMultiStateLabel18"
        Me.HmiMultiStateLabel18.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition1.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition1.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition1.TagValue = "0"
        HmiLabelStateDefinition1.Text = "DAHS Communication Failure"
        HmiLabelStateDefinition2.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition2.Flash = True
        HmiLabelStateDefinition2.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition2.TagValue = "1"
        HmiLabelStateDefinition2.Text = "DAHS Communication Failure"
        Me.HmiMultiStateLabel18.States.Add(HmiLabelStateDefinition1)
        Me.HmiMultiStateLabel18.States.Add(HmiLabelStateDefinition2)
        Me.HmiMultiStateLabel18.TabIndex = 136
        Me.HmiMultiStateLabel18.TagNameToRead = "T.CEMS.Status.DahsCommFault"
        Me.HmiMultiStateLabel18.Text = "DAHS Communication Failure"
        '
        'HmiMultiStateLabel19
        '
        Me.HmiMultiStateLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel19.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel19.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel19.IOS = Nothing
        Me.HmiMultiStateLabel19.Location = New System.Drawing.Point(284, 476)
        Me.HmiMultiStateLabel19.Name = "HmiMultiStateLabel19"
        Me.HmiMultiStateLabel19.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition3.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition3.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition3.TagValue = "0"
        HmiLabelStateDefinition3.Text = "Turbine Offline"
        HmiLabelStateDefinition4.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition4.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition4.TagValue = "1"
        HmiLabelStateDefinition4.Text = "Turbine Online"
        Me.HmiMultiStateLabel19.States.Add(HmiLabelStateDefinition3)
        Me.HmiMultiStateLabel19.States.Add(HmiLabelStateDefinition4)
        Me.HmiMultiStateLabel19.TabIndex = 135
        Me.HmiMultiStateLabel19.TagNameToRead = "T.Unit.Data.TurbineOnline"
        Me.HmiMultiStateLabel19.Text = "Turbine [Online|Offline]"
        '
        'ScreenTitle
        '
        Me.ScreenTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenTitle.Location = New System.Drawing.Point(0, 0)
        Me.ScreenTitle.Name = "ScreenTitle"
        Me.ScreenTitle.Size = New System.Drawing.Size(324, 28)
        Me.ScreenTitle.TabIndex = 110
        Me.ScreenTitle.Text = "Alarms / Status"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(284, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "Status"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel27
        '
        Me.HmiMultiStateLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel27.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel27.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel27.IOS = Nothing
        Me.HmiMultiStateLabel27.Location = New System.Drawing.Point(284, 236)
        Me.HmiMultiStateLabel27.Name = "HmiMultiStateLabel27"
        Me.HmiMultiStateLabel27.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition5.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition5.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition5.TagValue = "-1"
        HmiLabelStateDefinition5.Text = "Stack Daily Auto Cal Enabled"
        HmiLabelStateDefinition6.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition6.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition6.TagValue = "0"
        HmiLabelStateDefinition6.Text = "Stack Daily Auto Cal Disabled"
        HmiLabelStateDefinition7.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition7.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition7.TagValue = "1"
        HmiLabelStateDefinition7.Text = "Stack Daily Auto Cal Enabled"
        Me.HmiMultiStateLabel27.States.Add(HmiLabelStateDefinition5)
        Me.HmiMultiStateLabel27.States.Add(HmiLabelStateDefinition6)
        Me.HmiMultiStateLabel27.States.Add(HmiLabelStateDefinition7)
        Me.HmiMultiStateLabel27.TabIndex = 140
        Me.HmiMultiStateLabel27.TagNameToRead = "T.Stack.Status.AutoCalEnable"
        Me.HmiMultiStateLabel27.Text = "Stack Daily Auto Cal [Enabled|Disabled]"
        '
        'HmiMultiStateLabel29
        '
        Me.HmiMultiStateLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel29.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel29.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel29.IOS = Nothing
        Me.HmiMultiStateLabel29.Location = New System.Drawing.Point(284, 292)
        Me.HmiMultiStateLabel29.Name = "HmiMultiStateLabel29"
        Me.HmiMultiStateLabel29.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition8.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition8.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition8.TagValue = "0"
        HmiLabelStateDefinition8.Text = "Stack Cal Check"
        HmiLabelStateDefinition9.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition9.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition9.TagValue = "1"
        HmiLabelStateDefinition9.Text = "Stack Cal Check In Progress"
        Me.HmiMultiStateLabel29.States.Add(HmiLabelStateDefinition8)
        Me.HmiMultiStateLabel29.States.Add(HmiLabelStateDefinition9)
        Me.HmiMultiStateLabel29.TabIndex = 142
        Me.HmiMultiStateLabel29.TagNameToRead = "T.Stack.Status.CalCheckInProgress"
        Me.HmiMultiStateLabel29.Text = "Stack Cal Check [In Progress]"
        '
        'HmiMultiStateLabel31
        '
        Me.HmiMultiStateLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel31.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel31.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel31.IOS = Nothing
        Me.HmiMultiStateLabel31.Location = New System.Drawing.Point(284, 276)
        Me.HmiMultiStateLabel31.Name = "HmiMultiStateLabel31"
        Me.HmiMultiStateLabel31.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition10.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition10.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition10.TagValue = "0"
        HmiLabelStateDefinition10.Text = "Stack Backflush"
        HmiLabelStateDefinition11.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition11.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition11.TagValue = "1"
        HmiLabelStateDefinition11.Text = "Stack Backflush In Progress"
        Me.HmiMultiStateLabel31.States.Add(HmiLabelStateDefinition10)
        Me.HmiMultiStateLabel31.States.Add(HmiLabelStateDefinition11)
        Me.HmiMultiStateLabel31.TabIndex = 144
        Me.HmiMultiStateLabel31.TagNameToRead = "T.Stack.Status.BackflushInProgress"
        Me.HmiMultiStateLabel31.Text = "Stack Backflush [In Progress]"
        '
        'HmiMultiStateLabel32
        '
        Me.HmiMultiStateLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel32.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel32.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel32.IOS = Nothing
        Me.HmiMultiStateLabel32.Location = New System.Drawing.Point(284, 252)
        Me.HmiMultiStateLabel32.Name = "HmiMultiStateLabel32"
        Me.HmiMultiStateLabel32.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition12.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition12.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition12.TagValue = "0"
        HmiLabelStateDefinition12.Text = "Stack CEMS In Service"
        HmiLabelStateDefinition13.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition13.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition13.TagValue = "1"
        HmiLabelStateDefinition13.Text = "Stack CEMS Out of Service"
        Me.HmiMultiStateLabel32.States.Add(HmiLabelStateDefinition12)
        Me.HmiMultiStateLabel32.States.Add(HmiLabelStateDefinition13)
        Me.HmiMultiStateLabel32.TabIndex = 145
        Me.HmiMultiStateLabel32.TagNameToRead = "T.Stack.Status.OutOfService"
        Me.HmiMultiStateLabel32.Text = "Stack CEMS [In|Out of] Service"
        '
        'HmiMultiStateLabel39
        '
        Me.HmiMultiStateLabel39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel39.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel39.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel39.IOS = Nothing
        Me.HmiMultiStateLabel39.Location = New System.Drawing.Point(8, 372)
        Me.HmiMultiStateLabel39.Name = "HmiMultiStateLabel39"
        Me.HmiMultiStateLabel39.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition14.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition14.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition14.TagValue = "0"
        HmiLabelStateDefinition14.Text = "Stack NOx Analyzer Out of Range"
        HmiLabelStateDefinition15.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition15.Flash = True
        HmiLabelStateDefinition15.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition15.TagValue = "1"
        HmiLabelStateDefinition15.Text = "Stack NOx Analyzer Out of Range"
        Me.HmiMultiStateLabel39.States.Add(HmiLabelStateDefinition14)
        Me.HmiMultiStateLabel39.States.Add(HmiLabelStateDefinition15)
        Me.HmiMultiStateLabel39.TabIndex = 156
        Me.HmiMultiStateLabel39.TagNameToRead = "T.Stack.NOx.OutOfRange"
        Me.HmiMultiStateLabel39.Text = "Stack NOx Analyzer Out of Range"
        '
        'HmiTimeLabel1
        '
        Me.HmiTimeLabel1.DisplayFormat = "yyyy/MM/dd HH:mm:ss"
        Me.HmiTimeLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiTimeLabel1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiTimeLabel1.IOS = Nothing
        Me.HmiTimeLabel1.Location = New System.Drawing.Point(396, 4)
        Me.HmiTimeLabel1.Name = "HmiTimeLabel1"
        Me.HmiTimeLabel1.Size = New System.Drawing.Size(148, 20)
        Me.HmiTimeLabel1.TabIndex = 176
        Me.HmiTimeLabel1.TagNameForDay = "T.PLCClock.Day"
        Me.HmiTimeLabel1.TagNameForHour = "T.PLCClock.Hour"
        Me.HmiTimeLabel1.TagNameForMinute = "T.PLCClock.Minute"
        Me.HmiTimeLabel1.TagNameForMonth = "T.PLCClock.Month"
        Me.HmiTimeLabel1.TagNameForSecond = "T.PLCClock.Second"
        Me.HmiTimeLabel1.TagNameForYear = "T.PLCClock.Year"
        Me.HmiTimeLabel1.Text = "0000/00/00 00:00:00"
        Me.HmiTimeLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'HmiMultiStateLabel1
        '
        Me.HmiMultiStateLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel1.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel1.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel1.IOS = Nothing
        Me.HmiMultiStateLabel1.Location = New System.Drawing.Point(340, 4)
        Me.HmiMultiStateLabel1.Name = "HmiMultiStateLabel1"
        Me.HmiMultiStateLabel1.Size = New System.Drawing.Size(48, 20)
        HmiLabelStateDefinition16.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition16.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition16.TagValue = "0"
        HmiLabelStateDefinition16.Text = ""
        HmiLabelStateDefinition17.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition17.Flash = True
        HmiLabelStateDefinition17.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition17.TagValue = "1"
        HmiLabelStateDefinition17.Text = "Alarm"
        Me.HmiMultiStateLabel1.States.Add(HmiLabelStateDefinition16)
        Me.HmiMultiStateLabel1.States.Add(HmiLabelStateDefinition17)
        Me.HmiMultiStateLabel1.TabIndex = 175
        Me.HmiMultiStateLabel1.TagNameToRead = "T.CEMS.Status.AnyAlarmOn"
        Me.HmiMultiStateLabel1.Text = "Alarm"
        '
        'HmiMultiStateLabel49
        '
        Me.HmiMultiStateLabel49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel49.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel49.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel49.IOS = Nothing
        Me.HmiMultiStateLabel49.Location = New System.Drawing.Point(284, 84)
        Me.HmiMultiStateLabel49.Name = "HmiMultiStateLabel49"
        Me.HmiMultiStateLabel49.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition18.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition18.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition18.TagValue = "0"
        HmiLabelStateDefinition18.Text = "Megawatts Out of Range"
        HmiLabelStateDefinition19.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition19.Flash = True
        HmiLabelStateDefinition19.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition19.TagValue = "1"
        HmiLabelStateDefinition19.Text = "Megawatts Out of Range"
        Me.HmiMultiStateLabel49.States.Add(HmiLabelStateDefinition18)
        Me.HmiMultiStateLabel49.States.Add(HmiLabelStateDefinition19)
        Me.HmiMultiStateLabel49.TabIndex = 184
        Me.HmiMultiStateLabel49.TagNameToRead = "T.Unit.Data.Megawatts.OutOfRange"
        Me.HmiMultiStateLabel49.Text = "Megawatts Out of Range"
        '
        'HmiMultiStateLabel50
        '
        Me.HmiMultiStateLabel50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel50.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel50.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel50.IOS = Nothing
        Me.HmiMultiStateLabel50.Location = New System.Drawing.Point(284, 68)
        Me.HmiMultiStateLabel50.Name = "HmiMultiStateLabel50"
        Me.HmiMultiStateLabel50.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition20.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition20.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition20.TagValue = "0"
        HmiLabelStateDefinition20.Text = "Natural Gas Flow Out of Range"
        HmiLabelStateDefinition21.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition21.Flash = True
        HmiLabelStateDefinition21.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition21.TagValue = "1"
        HmiLabelStateDefinition21.Text = "Natural Gas Flow Out of Range"
        Me.HmiMultiStateLabel50.States.Add(HmiLabelStateDefinition20)
        Me.HmiMultiStateLabel50.States.Add(HmiLabelStateDefinition21)
        Me.HmiMultiStateLabel50.TabIndex = 185
        Me.HmiMultiStateLabel50.TagNameToRead = "T.Unit.Data.NGFlow.OutOfRange"
        Me.HmiMultiStateLabel50.Text = "Natural Gas Flow Out of Range"
        '
        'HmiMultiStateLabel52
        '
        Me.HmiMultiStateLabel52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel52.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel52.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel52.IOS = Nothing
        Me.HmiMultiStateLabel52.Location = New System.Drawing.Point(8, 388)
        Me.HmiMultiStateLabel52.Name = "HmiMultiStateLabel52"
        Me.HmiMultiStateLabel52.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition22.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition22.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition22.TagValue = "0"
        HmiLabelStateDefinition22.Text = "Stack CO Analyzer Out of Range"
        HmiLabelStateDefinition23.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition23.Flash = True
        HmiLabelStateDefinition23.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition23.TagValue = "1"
        HmiLabelStateDefinition23.Text = "Stack CO Analyzer Out of Range"
        Me.HmiMultiStateLabel52.States.Add(HmiLabelStateDefinition22)
        Me.HmiMultiStateLabel52.States.Add(HmiLabelStateDefinition23)
        Me.HmiMultiStateLabel52.TabIndex = 187
        Me.HmiMultiStateLabel52.TagNameToRead = "T.Stack.CO.OutOfRange"
        Me.HmiMultiStateLabel52.Text = "Stack CO Analyzer Out of Range"
        '
        'HmiMultiStateLabel53
        '
        Me.HmiMultiStateLabel53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel53.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel53.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel53.IOS = Nothing
        Me.HmiMultiStateLabel53.Location = New System.Drawing.Point(8, 460)
        Me.HmiMultiStateLabel53.Name = "HmiMultiStateLabel53"
        Me.HmiMultiStateLabel53.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition24.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition24.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition24.TagValue = "0"
        HmiLabelStateDefinition24.Text = "Audit [On]"
        HmiLabelStateDefinition25.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition25.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition25.TagValue = "1"
        HmiLabelStateDefinition25.Text = "Audit On"
        Me.HmiMultiStateLabel53.States.Add(HmiLabelStateDefinition24)
        Me.HmiMultiStateLabel53.States.Add(HmiLabelStateDefinition25)
        Me.HmiMultiStateLabel53.TabIndex = 188
        Me.HmiMultiStateLabel53.TagNameToRead = "T.CEMS.Status.CEMInAudit"
        Me.HmiMultiStateLabel53.Text = "Audit On"
        '
        'HmiMultiStateLabel57
        '
        Me.HmiMultiStateLabel57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel57.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel57.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel57.IOS = Nothing
        Me.HmiMultiStateLabel57.Location = New System.Drawing.Point(8, 404)
        Me.HmiMultiStateLabel57.Name = "HmiMultiStateLabel57"
        Me.HmiMultiStateLabel57.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition26.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition26.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition26.TagValue = "0"
        HmiLabelStateDefinition26.Text = "Stack O2 Analyzer Out of Range"
        HmiLabelStateDefinition27.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition27.Flash = True
        HmiLabelStateDefinition27.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition27.TagValue = "1"
        HmiLabelStateDefinition27.Text = "Stack O2 Analyzer Out of Range"
        Me.HmiMultiStateLabel57.States.Add(HmiLabelStateDefinition26)
        Me.HmiMultiStateLabel57.States.Add(HmiLabelStateDefinition27)
        Me.HmiMultiStateLabel57.TabIndex = 192
        Me.HmiMultiStateLabel57.TagNameToRead = "T.Stack.O2.OutOfRange"
        Me.HmiMultiStateLabel57.Text = "Stack O2 Analyzer Out of Range"
        '
        'HmiMultiStateLabel61
        '
        Me.HmiMultiStateLabel61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel61.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel61.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel61.IOS = Nothing
        Me.HmiMultiStateLabel61.Location = New System.Drawing.Point(284, 564)
        Me.HmiMultiStateLabel61.Name = "HmiMultiStateLabel61"
        Me.HmiMultiStateLabel61.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition28.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition28.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition28.TagValue = "0"
        HmiLabelStateDefinition28.Text = "H2O Flow Off"
        HmiLabelStateDefinition29.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition29.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition29.TagValue = "1"
        HmiLabelStateDefinition29.Text = "H2O Flow On"
        Me.HmiMultiStateLabel61.States.Add(HmiLabelStateDefinition28)
        Me.HmiMultiStateLabel61.States.Add(HmiLabelStateDefinition29)
        Me.HmiMultiStateLabel61.TabIndex = 197
        Me.HmiMultiStateLabel61.TagNameToRead = "T.Unit.Data.H2OInjectionFlowOn"
        Me.HmiMultiStateLabel61.Text = "H2O Flow [On|Off] "
        '
        'HmiMultiStateLabel3
        '
        Me.HmiMultiStateLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel3.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel3.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel3.IOS = Nothing
        Me.HmiMultiStateLabel3.Location = New System.Drawing.Point(8, 84)
        Me.HmiMultiStateLabel3.Name = "HmiMultiStateLabel3"
        Me.HmiMultiStateLabel3.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition30.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition30.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition30.TagValue = "0"
        HmiLabelStateDefinition30.Text = "CEMS Fault"
        HmiLabelStateDefinition31.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition31.Flash = True
        HmiLabelStateDefinition31.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition31.TagValue = "1"
        HmiLabelStateDefinition31.Text = "CEMS Fault"
        Me.HmiMultiStateLabel3.States.Add(HmiLabelStateDefinition30)
        Me.HmiMultiStateLabel3.States.Add(HmiLabelStateDefinition31)
        Me.HmiMultiStateLabel3.TabIndex = 199
        Me.HmiMultiStateLabel3.TagNameToRead = "T.CEMS.Status.CEMSFault"
        Me.HmiMultiStateLabel3.Text = "CEMS Fault"
        '
        'HmiMultiStateLabel4
        '
        Me.HmiMultiStateLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel4.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel4.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel4.IOS = Nothing
        Me.HmiMultiStateLabel4.Location = New System.Drawing.Point(284, 308)
        Me.HmiMultiStateLabel4.Name = "HmiMultiStateLabel4"
        Me.HmiMultiStateLabel4.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition32.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition32.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition32.TagValue = "0"
        HmiLabelStateDefinition32.Text = "Stack NOx/L CGA Check"
        HmiLabelStateDefinition33.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition33.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition33.TagValue = "1"
        HmiLabelStateDefinition33.Text = "Stack NOx/L CGA Check In Progress"
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition32)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition33)
        Me.HmiMultiStateLabel4.TabIndex = 208
        Me.HmiMultiStateLabel4.TagNameToRead = "T.Stack.NOx/L.CGALin.InProgress"
        Me.HmiMultiStateLabel4.Text = "Stack NOx/L CGA Check [In Progress]"
        '
        'HmiMultiStateLabel8
        '
        Me.HmiMultiStateLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel8.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel8.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel8.IOS = Nothing
        Me.HmiMultiStateLabel8.Location = New System.Drawing.Point(284, 356)
        Me.HmiMultiStateLabel8.Name = "HmiMultiStateLabel8"
        Me.HmiMultiStateLabel8.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition34.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition34.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition34.TagValue = "0"
        HmiLabelStateDefinition34.Text = "Stack CO/H CGA Check"
        HmiLabelStateDefinition35.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition35.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition35.TagValue = "1"
        HmiLabelStateDefinition35.Text = "Stack CO/H CGA Check In Progress"
        Me.HmiMultiStateLabel8.States.Add(HmiLabelStateDefinition34)
        Me.HmiMultiStateLabel8.States.Add(HmiLabelStateDefinition35)
        Me.HmiMultiStateLabel8.TabIndex = 209
        Me.HmiMultiStateLabel8.TagNameToRead = "T.Stack.CO/H.CGALin.InProgress"
        Me.HmiMultiStateLabel8.Text = "Stack CO/H CGA Check [In Progress]"
        '
        'HmiMultiStateLabel9
        '
        Me.HmiMultiStateLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel9.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel9.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel9.IOS = Nothing
        Me.HmiMultiStateLabel9.Location = New System.Drawing.Point(284, 372)
        Me.HmiMultiStateLabel9.Name = "HmiMultiStateLabel9"
        Me.HmiMultiStateLabel9.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition36.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition36.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition36.TagValue = "0"
        HmiLabelStateDefinition36.Text = "Stack O2 Linearity Check"
        HmiLabelStateDefinition37.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition37.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition37.TagValue = "1"
        HmiLabelStateDefinition37.Text = "Stack O2 Linearity Check In Progress"
        Me.HmiMultiStateLabel9.States.Add(HmiLabelStateDefinition36)
        Me.HmiMultiStateLabel9.States.Add(HmiLabelStateDefinition37)
        Me.HmiMultiStateLabel9.TabIndex = 210
        Me.HmiMultiStateLabel9.TagNameToRead = "T.Stack.O2.CGALin.InProgress"
        Me.HmiMultiStateLabel9.Text = "Stack O2 Linearity Check [In Progress]"
        '
        'HmiMultiStateLabel11
        '
        Me.HmiMultiStateLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel11.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel11.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel11.IOS = Nothing
        Me.HmiMultiStateLabel11.Location = New System.Drawing.Point(284, 492)
        Me.HmiMultiStateLabel11.Name = "HmiMultiStateLabel11"
        Me.HmiMultiStateLabel11.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition38.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition38.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition38.TagValue = "0"
        HmiLabelStateDefinition38.Text = "Turbine [In Startup]"
        HmiLabelStateDefinition39.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition39.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition39.TagValue = "1"
        HmiLabelStateDefinition39.Text = "Turbine In Startup"
        Me.HmiMultiStateLabel11.States.Add(HmiLabelStateDefinition38)
        Me.HmiMultiStateLabel11.States.Add(HmiLabelStateDefinition39)
        Me.HmiMultiStateLabel11.TabIndex = 211
        Me.HmiMultiStateLabel11.TagNameToRead = "T.Unit.Data.TurbineInStartup"
        Me.HmiMultiStateLabel11.Text = "Turbine [In Startup]"
        '
        'HmiMultiStateLabel14
        '
        Me.HmiMultiStateLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel14.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel14.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel14.IOS = Nothing
        Me.HmiMultiStateLabel14.Location = New System.Drawing.Point(284, 508)
        Me.HmiMultiStateLabel14.Name = "HmiMultiStateLabel14"
        Me.HmiMultiStateLabel14.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition40.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition40.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition40.TagValue = "0"
        HmiLabelStateDefinition40.Text = "Turbine [In Shutdown]"
        HmiLabelStateDefinition41.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition41.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition41.TagValue = "1"
        HmiLabelStateDefinition41.Text = "Turbine In Shutdown"
        Me.HmiMultiStateLabel14.States.Add(HmiLabelStateDefinition40)
        Me.HmiMultiStateLabel14.States.Add(HmiLabelStateDefinition41)
        Me.HmiMultiStateLabel14.TabIndex = 212
        Me.HmiMultiStateLabel14.TagNameToRead = "T.Unit.Data.TurbineInShutdown"
        Me.HmiMultiStateLabel14.Text = "Turbine [In Shutdown]"
        '
        'HmiMultiStateLabel20
        '
        Me.HmiMultiStateLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel20.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel20.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel20.IOS = Nothing
        Me.HmiMultiStateLabel20.Location = New System.Drawing.Point(8, 100)
        Me.HmiMultiStateLabel20.Name = "HmiMultiStateLabel20"
        Me.HmiMultiStateLabel20.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition42.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition42.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition42.TagValue = "0"
        HmiLabelStateDefinition42.Text = "Calibration Check Failure"
        HmiLabelStateDefinition43.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition43.Flash = True
        HmiLabelStateDefinition43.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition43.TagValue = "1"
        HmiLabelStateDefinition43.Text = "Calibration Check Failure"
        Me.HmiMultiStateLabel20.States.Add(HmiLabelStateDefinition42)
        Me.HmiMultiStateLabel20.States.Add(HmiLabelStateDefinition43)
        Me.HmiMultiStateLabel20.TabIndex = 215
        Me.HmiMultiStateLabel20.TagNameToRead = "T.CEMS.Status.AnyCalFail"
        Me.HmiMultiStateLabel20.Text = "Calibration Check Failure"
        '
        'HmiMultiStateLabel36
        '
        Me.HmiMultiStateLabel36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel36.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel36.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel36.IOS = Nothing
        Me.HmiMultiStateLabel36.Location = New System.Drawing.Point(284, 124)
        Me.HmiMultiStateLabel36.Name = "HmiMultiStateLabel36"
        Me.HmiMultiStateLabel36.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition44.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition44.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition44.TagValue = "0"
        HmiLabelStateDefinition44.Text = "Stack HSL Temperature Out of Range"
        HmiLabelStateDefinition45.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition45.Flash = True
        HmiLabelStateDefinition45.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition45.TagValue = "1"
        HmiLabelStateDefinition45.Text = "Stack HSL Temperature Out of Range"
        Me.HmiMultiStateLabel36.States.Add(HmiLabelStateDefinition44)
        Me.HmiMultiStateLabel36.States.Add(HmiLabelStateDefinition45)
        Me.HmiMultiStateLabel36.TabIndex = 223
        Me.HmiMultiStateLabel36.TagNameToRead = "T.Unit.Data.StackHSLTemp.OutOfRange"
        Me.HmiMultiStateLabel36.Text = "Stack HSL Temperature Out of Range"
        '
        'HmiMultiStateLabel34
        '
        Me.HmiMultiStateLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel34.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel34.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel34.IOS = Nothing
        Me.HmiMultiStateLabel34.Location = New System.Drawing.Point(284, 212)
        Me.HmiMultiStateLabel34.Name = "HmiMultiStateLabel34"
        Me.HmiMultiStateLabel34.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition46.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition46.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition46.TagValue = "0"
        HmiLabelStateDefinition46.Text = "NH3 Flow Out of Range"
        HmiLabelStateDefinition47.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition47.Flash = True
        HmiLabelStateDefinition47.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition47.TagValue = "1"
        HmiLabelStateDefinition47.Text = "NH3 Flow Out of Range"
        Me.HmiMultiStateLabel34.States.Add(HmiLabelStateDefinition46)
        Me.HmiMultiStateLabel34.States.Add(HmiLabelStateDefinition47)
        Me.HmiMultiStateLabel34.TabIndex = 224
        Me.HmiMultiStateLabel34.TagNameToRead = "T.Unit.Data.NH3InjectionFlow.OutOfRange"
        Me.HmiMultiStateLabel34.Text = "NH3 Flow Out of Range"
        '
        'HmiMultiStateLabel46
        '
        Me.HmiMultiStateLabel46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel46.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel46.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel46.IOS = Nothing
        Me.HmiMultiStateLabel46.Location = New System.Drawing.Point(284, 140)
        Me.HmiMultiStateLabel46.Name = "HmiMultiStateLabel46"
        Me.HmiMultiStateLabel46.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition48.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition48.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition48.TagValue = "0"
        HmiLabelStateDefinition48.Text = "SCR Inlet HSL Temperature Out of Range"
        HmiLabelStateDefinition49.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition49.Flash = True
        HmiLabelStateDefinition49.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition49.TagValue = "1"
        HmiLabelStateDefinition49.Text = "SCR Inlet HSL Temperature Out of Range"
        Me.HmiMultiStateLabel46.States.Add(HmiLabelStateDefinition48)
        Me.HmiMultiStateLabel46.States.Add(HmiLabelStateDefinition49)
        Me.HmiMultiStateLabel46.TabIndex = 244
        Me.HmiMultiStateLabel46.TagNameToRead = "T.Unit.Data.SCRInletHSLTemp.OutOfRange"
        Me.HmiMultiStateLabel46.Text = "SCR Inlet HSL Temperature Out of Range"
        '
        'HmiMultiStateLabel48
        '
        Me.HmiMultiStateLabel48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel48.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel48.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel48.IOS = Nothing
        Me.HmiMultiStateLabel48.Location = New System.Drawing.Point(284, 524)
        Me.HmiMultiStateLabel48.Name = "HmiMultiStateLabel48"
        Me.HmiMultiStateLabel48.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition50.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition50.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition50.TagValue = "0"
        HmiLabelStateDefinition50.Text = "Turbine [In Normal Operation]"
        HmiLabelStateDefinition51.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition51.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition51.TagValue = "1"
        HmiLabelStateDefinition51.Text = "Turbine In Normal Operation"
        Me.HmiMultiStateLabel48.States.Add(HmiLabelStateDefinition50)
        Me.HmiMultiStateLabel48.States.Add(HmiLabelStateDefinition51)
        Me.HmiMultiStateLabel48.TabIndex = 249
        Me.HmiMultiStateLabel48.TagNameToRead = "T.Unit.Data.TurbineInNormalOperation"
        Me.HmiMultiStateLabel48.Text = "Turbine [In Normal Operation]"
        '
        'HmiMultiStateLabel51
        '
        Me.HmiMultiStateLabel51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel51.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel51.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel51.IOS = Nothing
        Me.HmiMultiStateLabel51.Location = New System.Drawing.Point(284, 324)
        Me.HmiMultiStateLabel51.Name = "HmiMultiStateLabel51"
        Me.HmiMultiStateLabel51.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition52.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition52.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition52.TagValue = "0"
        HmiLabelStateDefinition52.Text = "Stack NOx/H Linearity Check "
        HmiLabelStateDefinition53.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition53.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition53.TagValue = "1"
        HmiLabelStateDefinition53.Text = "Stack NOx/H Linearity Check In Progress"
        Me.HmiMultiStateLabel51.States.Add(HmiLabelStateDefinition52)
        Me.HmiMultiStateLabel51.States.Add(HmiLabelStateDefinition53)
        Me.HmiMultiStateLabel51.TabIndex = 250
        Me.HmiMultiStateLabel51.TagNameToRead = "T.Stack.NOx/H.CGALin.InProgress"
        Me.HmiMultiStateLabel51.Text = "Stack NOx/H Linearity Check [In Progress]"
        '
        'HmiMultiStateLabel54
        '
        Me.HmiMultiStateLabel54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel54.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel54.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel54.IOS = Nothing
        Me.HmiMultiStateLabel54.Location = New System.Drawing.Point(284, 340)
        Me.HmiMultiStateLabel54.Name = "HmiMultiStateLabel54"
        Me.HmiMultiStateLabel54.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition54.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition54.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition54.TagValue = "0"
        HmiLabelStateDefinition54.Text = "Stack CO/L CGA Check"
        HmiLabelStateDefinition55.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition55.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition55.TagValue = "1"
        HmiLabelStateDefinition55.Text = "Stack CO/L CGA Check In Progress"
        Me.HmiMultiStateLabel54.States.Add(HmiLabelStateDefinition54)
        Me.HmiMultiStateLabel54.States.Add(HmiLabelStateDefinition55)
        Me.HmiMultiStateLabel54.TabIndex = 251
        Me.HmiMultiStateLabel54.TagNameToRead = "T.Stack.CO/L.CGALin.InProgress"
        Me.HmiMultiStateLabel54.Text = "Stack CO/L CGA Check [In Progress]"
        '
        'HmiMultiStateLabel35
        '
        Me.HmiMultiStateLabel35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel35.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel35.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel35.IOS = Nothing
        Me.HmiMultiStateLabel35.Location = New System.Drawing.Point(284, 580)
        Me.HmiMultiStateLabel35.Name = "HmiMultiStateLabel35"
        Me.HmiMultiStateLabel35.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition56.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition56.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition56.TagValue = "0"
        HmiLabelStateDefinition56.Text = "NH3 Flow Off"
        HmiLabelStateDefinition57.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition57.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition57.TagValue = "1"
        HmiLabelStateDefinition57.Text = "NH3 Flow On"
        Me.HmiMultiStateLabel35.States.Add(HmiLabelStateDefinition56)
        Me.HmiMultiStateLabel35.States.Add(HmiLabelStateDefinition57)
        Me.HmiMultiStateLabel35.TabIndex = 263
        Me.HmiMultiStateLabel35.TagNameToRead = "T.Unit.Data.NH3InjectionFlowOn"
        Me.HmiMultiStateLabel35.Text = "NH3 Flow [On|Off] "
        '
        'HmiMultiStateLabel15
        '
        Me.HmiMultiStateLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel15.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel15.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel15.IOS = Nothing
        Me.HmiMultiStateLabel15.Location = New System.Drawing.Point(8, 140)
        Me.HmiMultiStateLabel15.Name = "HmiMultiStateLabel15"
        Me.HmiMultiStateLabel15.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition58.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition58.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition58.TagValue = "0"
        HmiLabelStateDefinition58.Text = "Stack Heated Sample Line Temp"
        HmiLabelStateDefinition59.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition59.Flash = True
        HmiLabelStateDefinition59.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition59.TagValue = "1"
        HmiLabelStateDefinition59.Text = "Stack Heated Sample Line Temp"
        Me.HmiMultiStateLabel15.States.Add(HmiLabelStateDefinition58)
        Me.HmiMultiStateLabel15.States.Add(HmiLabelStateDefinition59)
        Me.HmiMultiStateLabel15.TabIndex = 269
        Me.HmiMultiStateLabel15.TagNameToRead = "T.Stack.Status.HSLTemp"
        Me.HmiMultiStateLabel15.Text = "Stack Heated Sample Line Temp"
        '
        'HmiMultiStateLabel17
        '
        Me.HmiMultiStateLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel17.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel17.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel17.IOS = Nothing
        Me.HmiMultiStateLabel17.Location = New System.Drawing.Point(8, 204)
        Me.HmiMultiStateLabel17.Name = "HmiMultiStateLabel17"
        Me.HmiMultiStateLabel17.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition60.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition60.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition60.TagValue = "0"
        HmiLabelStateDefinition60.Text = "High Shelter Temp"
        HmiLabelStateDefinition61.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition61.Flash = True
        HmiLabelStateDefinition61.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition61.TagValue = "1"
        HmiLabelStateDefinition61.Text = "High Shelter Temp"
        Me.HmiMultiStateLabel17.States.Add(HmiLabelStateDefinition60)
        Me.HmiMultiStateLabel17.States.Add(HmiLabelStateDefinition61)
        Me.HmiMultiStateLabel17.TabIndex = 271
        Me.HmiMultiStateLabel17.TagNameToRead = "T.Stack.Status.HShelterTemp"
        Me.HmiMultiStateLabel17.Text = "High Shelter Temp"
        '
        'HmiMultiStateLabel21
        '
        Me.HmiMultiStateLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel21.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel21.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel21.IOS = Nothing
        Me.HmiMultiStateLabel21.Location = New System.Drawing.Point(8, 220)
        Me.HmiMultiStateLabel21.Name = "HmiMultiStateLabel21"
        Me.HmiMultiStateLabel21.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition62.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition62.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition62.TagValue = "0"
        HmiLabelStateDefinition62.Text = "Low Shelter Temp"
        HmiLabelStateDefinition63.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition63.Flash = True
        HmiLabelStateDefinition63.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition63.TagValue = "1"
        HmiLabelStateDefinition63.Text = "Low Shelter Temp"
        Me.HmiMultiStateLabel21.States.Add(HmiLabelStateDefinition62)
        Me.HmiMultiStateLabel21.States.Add(HmiLabelStateDefinition63)
        Me.HmiMultiStateLabel21.TabIndex = 272
        Me.HmiMultiStateLabel21.TagNameToRead = "T.Stack.Status.LShelterTemp"
        Me.HmiMultiStateLabel21.Text = "Low Shelter Temp"
        '
        'HmiMultiStateLabel22
        '
        Me.HmiMultiStateLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel22.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel22.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel22.IOS = Nothing
        Me.HmiMultiStateLabel22.Location = New System.Drawing.Point(8, 332)
        Me.HmiMultiStateLabel22.Name = "HmiMultiStateLabel22"
        Me.HmiMultiStateLabel22.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition64.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition64.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition64.TagValue = "0"
        HmiLabelStateDefinition64.Text = "Stack CO Analyzer Fault"
        HmiLabelStateDefinition65.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition65.Flash = True
        HmiLabelStateDefinition65.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition65.TagValue = "1"
        HmiLabelStateDefinition65.Text = "Stack CO Analyzer Fault"
        Me.HmiMultiStateLabel22.States.Add(HmiLabelStateDefinition64)
        Me.HmiMultiStateLabel22.States.Add(HmiLabelStateDefinition65)
        Me.HmiMultiStateLabel22.TabIndex = 274
        Me.HmiMultiStateLabel22.TagNameToRead = "T.Stack.CO.AnalyzerFault"
        Me.HmiMultiStateLabel22.Text = "Stack CO Analyzer Fault"
        '
        'HmiMultiStateLabel23
        '
        Me.HmiMultiStateLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel23.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel23.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel23.IOS = Nothing
        Me.HmiMultiStateLabel23.Location = New System.Drawing.Point(8, 316)
        Me.HmiMultiStateLabel23.Name = "HmiMultiStateLabel23"
        Me.HmiMultiStateLabel23.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition66.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition66.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition66.TagValue = "0"
        HmiLabelStateDefinition66.Text = "Stack NOx Analyzer Fault"
        HmiLabelStateDefinition67.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition67.Flash = True
        HmiLabelStateDefinition67.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition67.TagValue = "1"
        HmiLabelStateDefinition67.Text = "Stack NOx Analyzer Fault"
        Me.HmiMultiStateLabel23.States.Add(HmiLabelStateDefinition66)
        Me.HmiMultiStateLabel23.States.Add(HmiLabelStateDefinition67)
        Me.HmiMultiStateLabel23.TabIndex = 273
        Me.HmiMultiStateLabel23.TagNameToRead = "T.Stack.NOx.AnalyzerFault"
        Me.HmiMultiStateLabel23.Text = "Stack NOx Analyzer Fault"
        '
        'HmiMultiStateLabel25
        '
        Me.HmiMultiStateLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel25.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel25.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel25.IOS = Nothing
        Me.HmiMultiStateLabel25.Location = New System.Drawing.Point(284, 548)
        Me.HmiMultiStateLabel25.Name = "HmiMultiStateLabel25"
        Me.HmiMultiStateLabel25.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition68.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition68.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition68.TagValue = "0"
        HmiLabelStateDefinition68.Text = "Natural Gas Off"
        HmiLabelStateDefinition69.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition69.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition69.TagValue = "1"
        HmiLabelStateDefinition69.Text = "Natural Gas On"
        Me.HmiMultiStateLabel25.States.Add(HmiLabelStateDefinition68)
        Me.HmiMultiStateLabel25.States.Add(HmiLabelStateDefinition69)
        Me.HmiMultiStateLabel25.TabIndex = 276
        Me.HmiMultiStateLabel25.TagNameToRead = "T.Unit.Data.NGFlowOn"
        Me.HmiMultiStateLabel25.Text = "Natural Gas Flow [On|Off] "
        '
        'HmiMultiStateLabel26
        '
        Me.HmiMultiStateLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel26.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel26.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel26.IOS = Nothing
        Me.HmiMultiStateLabel26.Location = New System.Drawing.Point(284, 108)
        Me.HmiMultiStateLabel26.Name = "HmiMultiStateLabel26"
        Me.HmiMultiStateLabel26.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition70.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition70.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition70.TagValue = "0"
        HmiLabelStateDefinition70.Text = "Shelter Temperature Out of Range"
        HmiLabelStateDefinition71.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition71.Flash = True
        HmiLabelStateDefinition71.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition71.TagValue = "1"
        HmiLabelStateDefinition71.Text = "Shelter Temperature Out of Range"
        Me.HmiMultiStateLabel26.States.Add(HmiLabelStateDefinition70)
        Me.HmiMultiStateLabel26.States.Add(HmiLabelStateDefinition71)
        Me.HmiMultiStateLabel26.TabIndex = 277
        Me.HmiMultiStateLabel26.TagNameToRead = "T.Unit.Data.ShelterTemp.OutOfRange"
        Me.HmiMultiStateLabel26.Text = "Shelter Temperature Out of Range"
        '
        'HmiMultiStateLabel30
        '
        Me.HmiMultiStateLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel30.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel30.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel30.IOS = Nothing
        Me.HmiMultiStateLabel30.Location = New System.Drawing.Point(8, 348)
        Me.HmiMultiStateLabel30.Name = "HmiMultiStateLabel30"
        Me.HmiMultiStateLabel30.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition72.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition72.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition72.TagValue = "0"
        HmiLabelStateDefinition72.Text = "SCR NOx Analyzer Fault"
        HmiLabelStateDefinition73.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition73.Flash = True
        HmiLabelStateDefinition73.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition73.TagValue = "1"
        HmiLabelStateDefinition73.Text = "SCR NOx Analyzer Fault"
        Me.HmiMultiStateLabel30.States.Add(HmiLabelStateDefinition72)
        Me.HmiMultiStateLabel30.States.Add(HmiLabelStateDefinition73)
        Me.HmiMultiStateLabel30.TabIndex = 278
        Me.HmiMultiStateLabel30.TagNameToRead = "T.SCR.NOx.AnalyzerFault"
        Me.HmiMultiStateLabel30.Text = "SCR NOx Analyzer Fault"
        '
        'HmiMultiStateLabel33
        '
        Me.HmiMultiStateLabel33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel33.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel33.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel33.IOS = Nothing
        Me.HmiMultiStateLabel33.Location = New System.Drawing.Point(8, 436)
        Me.HmiMultiStateLabel33.Name = "HmiMultiStateLabel33"
        Me.HmiMultiStateLabel33.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition74.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition74.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition74.TagValue = "0"
        HmiLabelStateDefinition74.Text = "SCR O2 Analyzer Out of Range"
        HmiLabelStateDefinition75.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition75.Flash = True
        HmiLabelStateDefinition75.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition75.TagValue = "1"
        HmiLabelStateDefinition75.Text = "SCR O2 Analyzer Out of Range"
        Me.HmiMultiStateLabel33.States.Add(HmiLabelStateDefinition74)
        Me.HmiMultiStateLabel33.States.Add(HmiLabelStateDefinition75)
        Me.HmiMultiStateLabel33.TabIndex = 282
        Me.HmiMultiStateLabel33.TagNameToRead = "T.SCR.O2.OutOfRange"
        Me.HmiMultiStateLabel33.Text = "SCR O2 Analyzer Out of Range"
        '
        'HmiMultiStateLabel38
        '
        Me.HmiMultiStateLabel38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel38.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel38.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel38.IOS = Nothing
        Me.HmiMultiStateLabel38.Location = New System.Drawing.Point(8, 420)
        Me.HmiMultiStateLabel38.Name = "HmiMultiStateLabel38"
        Me.HmiMultiStateLabel38.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition76.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition76.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition76.TagValue = "0"
        HmiLabelStateDefinition76.Text = "SCR NOx Analyzer Out of Range"
        HmiLabelStateDefinition77.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition77.Flash = True
        HmiLabelStateDefinition77.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition77.TagValue = "1"
        HmiLabelStateDefinition77.Text = "SCR NOx Analyzer Out of Range"
        Me.HmiMultiStateLabel38.States.Add(HmiLabelStateDefinition76)
        Me.HmiMultiStateLabel38.States.Add(HmiLabelStateDefinition77)
        Me.HmiMultiStateLabel38.TabIndex = 280
        Me.HmiMultiStateLabel38.TagNameToRead = "T.SCR.NOx.OutOfRange"
        Me.HmiMultiStateLabel38.Text = "SCR NOx Analyzer Out of Range"
        '
        'HmiMultiStateLabel24
        '
        Me.HmiMultiStateLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel24.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel24.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel24.IOS = Nothing
        Me.HmiMultiStateLabel24.Location = New System.Drawing.Point(8, 156)
        Me.HmiMultiStateLabel24.Name = "HmiMultiStateLabel24"
        Me.HmiMultiStateLabel24.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition78.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition78.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition78.TagValue = "0"
        HmiLabelStateDefinition78.Text = "SCR Heated Sample Line Temp"
        HmiLabelStateDefinition79.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition79.Flash = True
        HmiLabelStateDefinition79.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition79.TagValue = "1"
        HmiLabelStateDefinition79.Text = "SCR Heated Sample Line Temp"
        Me.HmiMultiStateLabel24.States.Add(HmiLabelStateDefinition78)
        Me.HmiMultiStateLabel24.States.Add(HmiLabelStateDefinition79)
        Me.HmiMultiStateLabel24.TabIndex = 283
        Me.HmiMultiStateLabel24.TagNameToRead = "T.SCR.Status.HSLTemp"
        Me.HmiMultiStateLabel24.Text = "SCR Heated Sample Line Temp"
        '
        'HmiMultiStateLabel37
        '
        Me.HmiMultiStateLabel37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel37.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel37.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel37.IOS = Nothing
        Me.HmiMultiStateLabel37.Location = New System.Drawing.Point(8, 188)
        Me.HmiMultiStateLabel37.Name = "HmiMultiStateLabel37"
        Me.HmiMultiStateLabel37.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition80.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition80.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition80.TagValue = "0"
        HmiLabelStateDefinition80.Text = "SCR Probe Temp"
        HmiLabelStateDefinition81.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition81.Flash = True
        HmiLabelStateDefinition81.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition81.TagValue = "1"
        HmiLabelStateDefinition81.Text = "SCR Probe Temp"
        Me.HmiMultiStateLabel37.States.Add(HmiLabelStateDefinition80)
        Me.HmiMultiStateLabel37.States.Add(HmiLabelStateDefinition81)
        Me.HmiMultiStateLabel37.TabIndex = 285
        Me.HmiMultiStateLabel37.TagNameToRead = "T.SCR.Status.SCRProbeTemp"
        Me.HmiMultiStateLabel37.Text = "SCR Probe Temp"
        '
        'HmiMultiStateLabel40
        '
        Me.HmiMultiStateLabel40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel40.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel40.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel40.IOS = Nothing
        Me.HmiMultiStateLabel40.Location = New System.Drawing.Point(8, 172)
        Me.HmiMultiStateLabel40.Name = "HmiMultiStateLabel40"
        Me.HmiMultiStateLabel40.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition82.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition82.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition82.TagValue = "0"
        HmiLabelStateDefinition82.Text = "Stack Probe Temp"
        HmiLabelStateDefinition83.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition83.Flash = True
        HmiLabelStateDefinition83.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition83.TagValue = "1"
        HmiLabelStateDefinition83.Text = "Stack Probe Temp"
        Me.HmiMultiStateLabel40.States.Add(HmiLabelStateDefinition82)
        Me.HmiMultiStateLabel40.States.Add(HmiLabelStateDefinition83)
        Me.HmiMultiStateLabel40.TabIndex = 284
        Me.HmiMultiStateLabel40.TagNameToRead = "T.Stack.Status.StackProbeTemp"
        Me.HmiMultiStateLabel40.Text = "Stack Probe Temp"
        '
        'HmiMultiStateLabel44
        '
        Me.HmiMultiStateLabel44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel44.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel44.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel44.IOS = Nothing
        Me.HmiMultiStateLabel44.Location = New System.Drawing.Point(8, 276)
        Me.HmiMultiStateLabel44.Name = "HmiMultiStateLabel44"
        Me.HmiMultiStateLabel44.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition84.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition84.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition84.TagValue = "0"
        HmiLabelStateDefinition84.Text = "NOx/H-CO/H Span Cylinder Low Pressure"
        HmiLabelStateDefinition85.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition85.Flash = True
        HmiLabelStateDefinition85.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition85.TagValue = "1"
        HmiLabelStateDefinition85.Text = "NOx/H-CO/H Span Cylinder Low Pressure"
        Me.HmiMultiStateLabel44.States.Add(HmiLabelStateDefinition84)
        Me.HmiMultiStateLabel44.States.Add(HmiLabelStateDefinition85)
        Me.HmiMultiStateLabel44.TabIndex = 288
        Me.HmiMultiStateLabel44.TagNameToRead = "T.Stack.Status.NOxH_COH_CylPress"
        Me.HmiMultiStateLabel44.Text = "NOx/H-CO/H Span Cylinder Low Pressure"
        '
        'HmiMultiStateLabel45
        '
        Me.HmiMultiStateLabel45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel45.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel45.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel45.IOS = Nothing
        Me.HmiMultiStateLabel45.Location = New System.Drawing.Point(8, 260)
        Me.HmiMultiStateLabel45.Name = "HmiMultiStateLabel45"
        Me.HmiMultiStateLabel45.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition86.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition86.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition86.TagValue = "0"
        HmiLabelStateDefinition86.Text = "NOx/L-CO/L Span Cylinder Low Pressure"
        HmiLabelStateDefinition87.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition87.Flash = True
        HmiLabelStateDefinition87.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition87.TagValue = "1"
        HmiLabelStateDefinition87.Text = "NOx/L-CO/L Span Cylinder Low Pressure"
        Me.HmiMultiStateLabel45.States.Add(HmiLabelStateDefinition86)
        Me.HmiMultiStateLabel45.States.Add(HmiLabelStateDefinition87)
        Me.HmiMultiStateLabel45.TabIndex = 287
        Me.HmiMultiStateLabel45.TagNameToRead = "T.Stack.Status.NOxL_COL_CylPress"
        Me.HmiMultiStateLabel45.Text = "NOx/L-CO/L Span Cylinder Low Pressure"
        '
        'HmiMultiStateLabel47
        '
        Me.HmiMultiStateLabel47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel47.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel47.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel47.IOS = Nothing
        Me.HmiMultiStateLabel47.Location = New System.Drawing.Point(8, 292)
        Me.HmiMultiStateLabel47.Name = "HmiMultiStateLabel47"
        Me.HmiMultiStateLabel47.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition88.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition88.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition88.TagValue = "0"
        HmiLabelStateDefinition88.Text = "O2 Span Cylinder Low Pressure"
        HmiLabelStateDefinition89.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition89.Flash = True
        HmiLabelStateDefinition89.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition89.TagValue = "1"
        HmiLabelStateDefinition89.Text = "O2 Span Cylinder Low Pressure"
        Me.HmiMultiStateLabel47.States.Add(HmiLabelStateDefinition88)
        Me.HmiMultiStateLabel47.States.Add(HmiLabelStateDefinition89)
        Me.HmiMultiStateLabel47.TabIndex = 291
        Me.HmiMultiStateLabel47.TagNameToRead = "T.Stack.Status.O2CylPress"
        Me.HmiMultiStateLabel47.Text = "O2 Span Cylinder Low Pressure"
        '
        'HmiMultiStateLabel62
        '
        Me.HmiMultiStateLabel62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel62.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel62.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel62.IOS = Nothing
        Me.HmiMultiStateLabel62.Location = New System.Drawing.Point(284, 412)
        Me.HmiMultiStateLabel62.Name = "HmiMultiStateLabel62"
        Me.HmiMultiStateLabel62.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition90.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition90.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition90.TagValue = "0"
        HmiLabelStateDefinition90.Text = "SCR CEMS In Service"
        HmiLabelStateDefinition91.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition91.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition91.TagValue = "1"
        HmiLabelStateDefinition91.Text = "SCR CEMS Out of Service"
        Me.HmiMultiStateLabel62.States.Add(HmiLabelStateDefinition90)
        Me.HmiMultiStateLabel62.States.Add(HmiLabelStateDefinition91)
        Me.HmiMultiStateLabel62.TabIndex = 295
        Me.HmiMultiStateLabel62.TagNameToRead = "T.SCR.Status.OutOfService"
        Me.HmiMultiStateLabel62.Text = "SCR CEMS [In|Out of] Service"
        '
        'HmiMultiStateLabel63
        '
        Me.HmiMultiStateLabel63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel63.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel63.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel63.IOS = Nothing
        Me.HmiMultiStateLabel63.Location = New System.Drawing.Point(284, 436)
        Me.HmiMultiStateLabel63.Name = "HmiMultiStateLabel63"
        Me.HmiMultiStateLabel63.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition92.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition92.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition92.TagValue = "0"
        HmiLabelStateDefinition92.Text = "SCR Backflush"
        HmiLabelStateDefinition93.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition93.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition93.TagValue = "1"
        HmiLabelStateDefinition93.Text = "SCR Backflush In Progress"
        Me.HmiMultiStateLabel63.States.Add(HmiLabelStateDefinition92)
        Me.HmiMultiStateLabel63.States.Add(HmiLabelStateDefinition93)
        Me.HmiMultiStateLabel63.TabIndex = 294
        Me.HmiMultiStateLabel63.TagNameToRead = "T.SCR.Status.BackflushInProgress"
        Me.HmiMultiStateLabel63.Text = "SCR Backflush [In Progress]"
        '
        'HmiMultiStateLabel64
        '
        Me.HmiMultiStateLabel64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel64.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel64.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel64.IOS = Nothing
        Me.HmiMultiStateLabel64.Location = New System.Drawing.Point(284, 452)
        Me.HmiMultiStateLabel64.Name = "HmiMultiStateLabel64"
        Me.HmiMultiStateLabel64.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition94.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition94.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition94.TagValue = "0"
        HmiLabelStateDefinition94.Text = "SCR Cal Check"
        HmiLabelStateDefinition95.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition95.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition95.TagValue = "1"
        HmiLabelStateDefinition95.Text = "SCR Cal Check In Progress"
        Me.HmiMultiStateLabel64.States.Add(HmiLabelStateDefinition94)
        Me.HmiMultiStateLabel64.States.Add(HmiLabelStateDefinition95)
        Me.HmiMultiStateLabel64.TabIndex = 293
        Me.HmiMultiStateLabel64.TagNameToRead = "T.SCR.Status.CalCheckInProgress"
        Me.HmiMultiStateLabel64.Text = "SCR Cal Check [In Progress]"
        '
        'HmiMultiStateLabel65
        '
        Me.HmiMultiStateLabel65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel65.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel65.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel65.IOS = Nothing
        Me.HmiMultiStateLabel65.Location = New System.Drawing.Point(284, 396)
        Me.HmiMultiStateLabel65.Name = "HmiMultiStateLabel65"
        Me.HmiMultiStateLabel65.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition96.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition96.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition96.TagValue = "-1"
        HmiLabelStateDefinition96.Text = "SCR Daily Auto Cal Enabled"
        HmiLabelStateDefinition97.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition97.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition97.TagValue = "0"
        HmiLabelStateDefinition97.Text = "SCR Daily Auto Cal Disabled"
        HmiLabelStateDefinition98.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition98.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition98.TagValue = "1"
        HmiLabelStateDefinition98.Text = "SCR Daily Auto Cal Enabled"
        Me.HmiMultiStateLabel65.States.Add(HmiLabelStateDefinition96)
        Me.HmiMultiStateLabel65.States.Add(HmiLabelStateDefinition97)
        Me.HmiMultiStateLabel65.States.Add(HmiLabelStateDefinition98)
        Me.HmiMultiStateLabel65.TabIndex = 292
        Me.HmiMultiStateLabel65.TagNameToRead = "T.SCR.Status.AutoCalEnable"
        Me.HmiMultiStateLabel65.Text = "SCR Daily Auto Cal [Enabled|Disabled]"
        '
        'HmiMultiStateLabel66
        '
        Me.HmiMultiStateLabel66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel66.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel66.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel66.IOS = Nothing
        Me.HmiMultiStateLabel66.Location = New System.Drawing.Point(284, 172)
        Me.HmiMultiStateLabel66.Name = "HmiMultiStateLabel66"
        Me.HmiMultiStateLabel66.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition99.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition99.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition99.TagValue = "0"
        HmiLabelStateDefinition99.Text = "SCR Inlet Probe Temperature Out of Range"
        HmiLabelStateDefinition100.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition100.Flash = True
        HmiLabelStateDefinition100.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition100.TagValue = "1"
        HmiLabelStateDefinition100.Text = "SCR Inlet Probe Temperature Out of Range"
        Me.HmiMultiStateLabel66.States.Add(HmiLabelStateDefinition99)
        Me.HmiMultiStateLabel66.States.Add(HmiLabelStateDefinition100)
        Me.HmiMultiStateLabel66.TabIndex = 302
        Me.HmiMultiStateLabel66.TagNameToRead = "T.Unit.Data.SCRInletProbeTemp.OutOfRange"
        Me.HmiMultiStateLabel66.Text = "SCR Inlet Probe Temperature Out of Range"
        '
        'HmiMultiStateLabel67
        '
        Me.HmiMultiStateLabel67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel67.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel67.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel67.IOS = Nothing
        Me.HmiMultiStateLabel67.Location = New System.Drawing.Point(284, 156)
        Me.HmiMultiStateLabel67.Name = "HmiMultiStateLabel67"
        Me.HmiMultiStateLabel67.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition101.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition101.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition101.TagValue = "0"
        HmiLabelStateDefinition101.Text = "Stack Probe Temperature Out of Range"
        HmiLabelStateDefinition102.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition102.Flash = True
        HmiLabelStateDefinition102.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition102.TagValue = "1"
        HmiLabelStateDefinition102.Text = "Stack Probe Temperature Out of Range"
        Me.HmiMultiStateLabel67.States.Add(HmiLabelStateDefinition101)
        Me.HmiMultiStateLabel67.States.Add(HmiLabelStateDefinition102)
        Me.HmiMultiStateLabel67.TabIndex = 301
        Me.HmiMultiStateLabel67.TagNameToRead = "T.Unit.Data.StackProbeTemp.OutOfRange"
        Me.HmiMultiStateLabel67.Text = "Stack Probe Temperature Out of Range"
        '
        'HmiMultiStateLabel69
        '
        Me.HmiMultiStateLabel69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel69.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel69.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel69.IOS = Nothing
        Me.HmiMultiStateLabel69.Location = New System.Drawing.Point(284, 196)
        Me.HmiMultiStateLabel69.Name = "HmiMultiStateLabel69"
        Me.HmiMultiStateLabel69.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition103.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition103.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition103.TagValue = "0"
        HmiLabelStateDefinition103.Text = "H2O Flow Out of Range"
        HmiLabelStateDefinition104.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition104.Flash = True
        HmiLabelStateDefinition104.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition104.TagValue = "1"
        HmiLabelStateDefinition104.Text = "H2O Flow Out of Range"
        Me.HmiMultiStateLabel69.States.Add(HmiLabelStateDefinition103)
        Me.HmiMultiStateLabel69.States.Add(HmiLabelStateDefinition104)
        Me.HmiMultiStateLabel69.TabIndex = 304
        Me.HmiMultiStateLabel69.TagNameToRead = "T.Unit.Data.H2OInjectionFlow.OutOfRange"
        Me.HmiMultiStateLabel69.Text = "H2O Flow Out of Range"
        '
        'HmiMultiStateLabel7
        '
        Me.HmiMultiStateLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel7.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel7.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel7.IOS = Nothing
        Me.HmiMultiStateLabel7.Location = New System.Drawing.Point(8, 236)
        Me.HmiMultiStateLabel7.Name = "HmiMultiStateLabel7"
        Me.HmiMultiStateLabel7.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition105.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition105.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition105.TagValue = "0"
        HmiLabelStateDefinition105.Text = "Sample Chiller Fault"
        HmiLabelStateDefinition106.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition106.Flash = True
        HmiLabelStateDefinition106.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition106.TagValue = "1"
        HmiLabelStateDefinition106.Text = "Sample Chiller Fault"
        Me.HmiMultiStateLabel7.States.Add(HmiLabelStateDefinition105)
        Me.HmiMultiStateLabel7.States.Add(HmiLabelStateDefinition106)
        Me.HmiMultiStateLabel7.TabIndex = 305
        Me.HmiMultiStateLabel7.TagNameToRead = "T.Stack.Status.SampleChiller"
        Me.HmiMultiStateLabel7.Text = "Sample Chiller Fault"
        '
        'HmiMultiStateLabel2
        '
        Me.HmiMultiStateLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel2.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel2.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel2.IOS = Nothing
        Me.HmiMultiStateLabel2.Location = New System.Drawing.Point(8, 116)
        Me.HmiMultiStateLabel2.Name = "HmiMultiStateLabel2"
        Me.HmiMultiStateLabel2.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition107.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition107.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition107.TagValue = "0"
        HmiLabelStateDefinition107.Text = "SCR Ethernet Interface Failure"
        HmiLabelStateDefinition108.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition108.Flash = True
        HmiLabelStateDefinition108.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition108.TagValue = "1"
        HmiLabelStateDefinition108.Text = "SCR Ethernet Interface Failure"
        Me.HmiMultiStateLabel2.States.Add(HmiLabelStateDefinition107)
        Me.HmiMultiStateLabel2.States.Add(HmiLabelStateDefinition108)
        Me.HmiMultiStateLabel2.TabIndex = 306
        Me.HmiMultiStateLabel2.TagNameToRead = "T.Stack.Status.OCT5"
        Me.HmiMultiStateLabel2.Text = "SCR Ethernet Interface Failure"
        '
        'Screen_AlarmStatus
        '
        Me.Controls.Add(Me.HmiMultiStateLabel2)
        Me.Controls.Add(Me.HmiMultiStateLabel7)
        Me.Controls.Add(Me.HmiMultiStateLabel69)
        Me.Controls.Add(Me.HmiMultiStateLabel66)
        Me.Controls.Add(Me.HmiMultiStateLabel67)
        Me.Controls.Add(Me.HmiMultiStateLabel62)
        Me.Controls.Add(Me.HmiMultiStateLabel63)
        Me.Controls.Add(Me.HmiMultiStateLabel64)
        Me.Controls.Add(Me.HmiMultiStateLabel65)
        Me.Controls.Add(Me.HmiMultiStateLabel47)
        Me.Controls.Add(Me.HmiMultiStateLabel44)
        Me.Controls.Add(Me.HmiMultiStateLabel45)
        Me.Controls.Add(Me.HmiMultiStateLabel37)
        Me.Controls.Add(Me.HmiMultiStateLabel40)
        Me.Controls.Add(Me.HmiMultiStateLabel24)
        Me.Controls.Add(Me.HmiMultiStateLabel33)
        Me.Controls.Add(Me.HmiMultiStateLabel38)
        Me.Controls.Add(Me.HmiMultiStateLabel30)
        Me.Controls.Add(Me.HmiMultiStateLabel26)
        Me.Controls.Add(Me.HmiMultiStateLabel25)
        Me.Controls.Add(Me.HmiMultiStateLabel22)
        Me.Controls.Add(Me.HmiMultiStateLabel23)
        Me.Controls.Add(Me.HmiMultiStateLabel21)
        Me.Controls.Add(Me.HmiMultiStateLabel17)
        Me.Controls.Add(Me.HmiMultiStateLabel15)
        Me.Controls.Add(Me.HmiMultiStateLabel35)
        Me.Controls.Add(Me.HmiMultiStateLabel54)
        Me.Controls.Add(Me.HmiMultiStateLabel51)
        Me.Controls.Add(Me.HmiMultiStateLabel48)
        Me.Controls.Add(Me.HmiMultiStateLabel46)
        Me.Controls.Add(Me.HmiMultiStateLabel34)
        Me.Controls.Add(Me.HmiMultiStateLabel36)
        Me.Controls.Add(Me.HmiMultiStateLabel20)
        Me.Controls.Add(Me.HmiMultiStateLabel14)
        Me.Controls.Add(Me.HmiMultiStateLabel11)
        Me.Controls.Add(Me.HmiMultiStateLabel9)
        Me.Controls.Add(Me.HmiMultiStateLabel8)
        Me.Controls.Add(Me.HmiMultiStateLabel4)
        Me.Controls.Add(Me.HmiMultiStateLabel3)
        Me.Controls.Add(Me.HmiMultiStateLabel61)
        Me.Controls.Add(Me.HmiMultiStateLabel57)
        Me.Controls.Add(Me.HmiMultiStateLabel53)
        Me.Controls.Add(Me.HmiMultiStateLabel52)
        Me.Controls.Add(Me.HmiMultiStateLabel50)
        Me.Controls.Add(Me.HmiMultiStateLabel49)
        Me.Controls.Add(Me.HmiTimeLabel1)
        Me.Controls.Add(Me.HmiMultiStateLabel1)
        Me.Controls.Add(Me.HmiMultiStateLabel39)
        Me.Controls.Add(Me.HmiMultiStateLabel32)
        Me.Controls.Add(Me.HmiMultiStateLabel31)
        Me.Controls.Add(Me.HmiMultiStateLabel29)
        Me.Controls.Add(Me.HmiMultiStateLabel27)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.HmiMultiStateLabel18)
        Me.Controls.Add(Me.HmiMultiStateLabel19)
        Me.Controls.Add(Me.ScreenTitle)
        Me.Name = "Screen_AlarmStatus"
        Me.Size = New System.Drawing.Size(584, 688)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel18 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel19 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents ScreenTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel27 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel29 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel31 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel32 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel39 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiFlashControl1 As Privelin.RealView.HMIControls.HMIFlashControl
    Friend WithEvents HmiTimeLabel1 As Privelin.RealView.HMIControls.HMITimeLabel
    Friend WithEvents HmiMultiStateLabel1 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel49 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel50 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel52 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel53 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel57 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel61 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel3 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel4 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel8 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel9 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel11 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel14 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel20 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel36 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel34 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel46 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel48 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel51 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel54 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel35 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel15 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel17 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel21 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel22 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel23 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel25 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel26 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel30 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel33 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel38 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel24 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel37 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel40 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel44 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel45 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel47 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel62 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel63 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel64 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel65 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel66 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel67 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel69 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel2 As Privelin.RealView.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel7 As Privelin.RealView.HMIControls.HMIMultiStateLabel
End Class
