Partial Class Screen_Overview
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim HmiMultiStateLabelUnitData67 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData68 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData69 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData70 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData71 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData72 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData73 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData74 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData75 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData76 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData77 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData78 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData79 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData80 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData81 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData82 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData83 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData84 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData85 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData86 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData87 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData88 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData89 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData90 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData91 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData92 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData93 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData94 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData95 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData96 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData97 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData98 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData99 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData100 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData101 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData102 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData103 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData104 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData105 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData106 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData107 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData108 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData109 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData110 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData111 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData112 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData113 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData114 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData115 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData116 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData117 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData118 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData119 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData120 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData121 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData122 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData123 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData124 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData125 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData126 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData127 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData128 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData129 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData130 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData131 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData132 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData13 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData14 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData15 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData16 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData17 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData18 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData19 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData20 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData21 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData22 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData23 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData24 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData25 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData26 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData27 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData28 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData29 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData30 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData31 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData32 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData33 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData34 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData35 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData36 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData37 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData38 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData39 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData40 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData41 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData42 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData43 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData44 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData45 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData46 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData47 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData48 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData49 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData50 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData51 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData52 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData53 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData54 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData55 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData56 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData3 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData4 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData5 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData6 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData9 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData10 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData11 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData12 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData1001 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData1002 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData1003 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData1004 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData1005 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData1006 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData1007 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData1008 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData1009 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelUnitData1010 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Me.HmiLabel9.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel9.IOS = Nothing
        Me.HmiLabel9.Location = New System.Drawing.Point(204, 336)
        Me.HmiLabel9.Name = "HmiLabel9"
        Me.HmiLabel9.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel9.TabIndex = 255
        Me.HmiLabel9.TagNameToRead = "T.Unit.Data.NH3InjectionFlow.Value"
        Me.HmiLabel9.Text = "9999.99"
        Me.HmiLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(4, 336)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(180, 20)
        Me.Label20.TabIndex = 254
        Me.Label20.Text = "NH3 Injection"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(272, 156)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 20)
        Me.Label1.TabIndex = 274
        Me.Label1.Text = "SCFM"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel1
        '
        Me.HmiLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel1.IOS = Nothing
        Me.HmiLabel1.Location = New System.Drawing.Point(204, 156)
        Me.HmiLabel1.Name = "HmiLabel1"
        Me.HmiLabel1.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel1.TabIndex = 273
        Me.HmiLabel1.TagNameToRead = "T.Unit.Data.NGFuelFlow.Value"
        Me.HmiLabel1.Text = "9999.99"
        Me.HmiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 156)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 20)
        Me.Label2.TabIndex = 272
        Me.Label2.Text = "CT Natural Gas Flow"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel10
        '
        Me.HmiMultiStateLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel10.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel10.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel10.IOS = Nothing
        Me.HmiMultiStateLabel10.Location = New System.Drawing.Point(348, 220)
        Me.HmiMultiStateLabel10.Name = "HmiMultiStateLabel10"
        Me.HmiMultiStateLabel10.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabelUnitData67.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData67.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabelUnitData67.TagValue = "0"
        HmiMultiStateLabelUnitData67.Text = "Good"
        HmiMultiStateLabelUnitData68.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData68.Flash = True
        HmiMultiStateLabelUnitData68.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData68.TagValue = "11"
        HmiMultiStateLabelUnitData68.Text = "Out of control"
        HmiMultiStateLabelUnitData69.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData69.Flash = True
        HmiMultiStateLabelUnitData69.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData69.TagValue = "12"
        HmiMultiStateLabelUnitData69.Text = "Out of control"
        HmiMultiStateLabelUnitData70.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData70.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData70.TagValue = "13"
        HmiMultiStateLabelUnitData70.Text = "Process Down"
        HmiMultiStateLabelUnitData71.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData71.Flash = True
        HmiMultiStateLabelUnitData71.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData71.TagValue = "14"
        HmiMultiStateLabelUnitData71.Text = "Cal Check In Progress"
        HmiMultiStateLabelUnitData72.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData72.Flash = True
        HmiMultiStateLabelUnitData72.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData72.TagValue = "15"
        HmiMultiStateLabelUnitData72.Text = "Maintenance"
        HmiMultiStateLabelUnitData73.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData73.Flash = True
        HmiMultiStateLabelUnitData73.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData73.TagValue = "16"
        HmiMultiStateLabelUnitData73.Text = "Analyzer Malfunction"
        HmiMultiStateLabelUnitData74.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData74.Flash = True
        HmiMultiStateLabelUnitData74.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData74.TagValue = "17"
        HmiMultiStateLabelUnitData74.Text = "Analyzer Malfunction"
        HmiMultiStateLabelUnitData75.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData75.Flash = True
        HmiMultiStateLabelUnitData75.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData75.TagValue = "18"
        HmiMultiStateLabelUnitData75.Text = "Error: MC18"
        HmiMultiStateLabelUnitData76.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData76.Flash = True
        HmiMultiStateLabelUnitData76.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData76.TagValue = "19"
        HmiMultiStateLabelUnitData76.Text = "Sample Handling Fault"
        HmiMultiStateLabelUnitData77.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData77.Flash = True
        HmiMultiStateLabelUnitData77.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData77.TagValue = "20"
        HmiMultiStateLabelUnitData77.Text = "Maintenance"
        HmiMultiStateLabelUnitData78.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData78.Flash = True
        HmiMultiStateLabelUnitData78.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData78.TagValue = "21"
        HmiMultiStateLabelUnitData78.Text = "Error: MC21"
        HmiMultiStateLabelUnitData79.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData79.Flash = True
        HmiMultiStateLabelUnitData79.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData79.TagValue = "23"
        HmiMultiStateLabelUnitData79.Text = "Process Down - Share"
        HmiMultiStateLabelUnitData80.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData80.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData80.TagValue = "24"
        HmiMultiStateLabelUnitData80.Text = "Share - other train in cal"
        HmiMultiStateLabelUnitData81.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData81.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData81.TagValue = "25"
        HmiMultiStateLabelUnitData81.Text = "Backflush"
        HmiMultiStateLabelUnitData82.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData82.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData82.TagValue = "29"
        HmiMultiStateLabelUnitData82.Text = "Process Down - cal in progress"
        HmiMultiStateLabelUnitData83.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData83.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData83.TagValue = "30"
        HmiMultiStateLabelUnitData83.Text = "Share"
        HmiMultiStateLabelUnitData84.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData84.Flash = True
        HmiMultiStateLabelUnitData84.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData84.TagValue = "31"
        HmiMultiStateLabelUnitData84.Text = "Out Of Range"
        HmiMultiStateLabelUnitData85.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData85.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData85.TagValue = "32"
        HmiMultiStateLabelUnitData85.Text = "Process Down - out of range"
        HmiMultiStateLabelUnitData86.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData86.Flash = True
        HmiMultiStateLabelUnitData86.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData86.TagValue = "33"
        HmiMultiStateLabelUnitData86.Text = "Data Not QA"
        HmiMultiStateLabelUnitData87.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData87.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData87.TagValue = "35"
        HmiMultiStateLabelUnitData87.Text = "Replaced with 200%"
        HmiMultiStateLabelUnitData88.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData88.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData88.TagValue = "36"
        HmiMultiStateLabelUnitData88.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData67)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData68)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData69)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData70)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData71)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData72)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData73)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData74)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData75)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData76)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData77)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData78)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData79)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData80)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData81)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData82)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData83)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData84)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData85)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData86)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData87)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelUnitData88)
        Me.HmiMultiStateLabel10.TabIndex = 253
        Me.HmiMultiStateLabel10.TagNameToRead = "T.Unit.Data.StackProbeTemp.MC"
        Me.HmiMultiStateLabel10.Text = "<monitor code>"
        '
        'HmiMultiStateLabel11
        '
        Me.HmiMultiStateLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel11.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel11.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel11.IOS = Nothing
        Me.HmiMultiStateLabel11.Location = New System.Drawing.Point(348, 340)
        Me.HmiMultiStateLabel11.Name = "HmiMultiStateLabel11"
        Me.HmiMultiStateLabel11.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabelUnitData89.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData89.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabelUnitData89.TagValue = "0"
        HmiMultiStateLabelUnitData89.Text = "Good"
        HmiMultiStateLabelUnitData90.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData90.Flash = True
        HmiMultiStateLabelUnitData90.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData90.TagValue = "11"
        HmiMultiStateLabelUnitData90.Text = "Out of control"
        HmiMultiStateLabelUnitData91.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData91.Flash = True
        HmiMultiStateLabelUnitData91.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData91.TagValue = "12"
        HmiMultiStateLabelUnitData91.Text = "Out of control"
        HmiMultiStateLabelUnitData92.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData92.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData92.TagValue = "13"
        HmiMultiStateLabelUnitData92.Text = "Process Down"
        HmiMultiStateLabelUnitData93.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData93.Flash = True
        HmiMultiStateLabelUnitData93.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData93.TagValue = "14"
        HmiMultiStateLabelUnitData93.Text = "Cal Check In Progress"
        HmiMultiStateLabelUnitData94.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData94.Flash = True
        HmiMultiStateLabelUnitData94.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData94.TagValue = "15"
        HmiMultiStateLabelUnitData94.Text = "Maintenance"
        HmiMultiStateLabelUnitData95.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData95.Flash = True
        HmiMultiStateLabelUnitData95.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData95.TagValue = "16"
        HmiMultiStateLabelUnitData95.Text = "Analyzer Malfunction"
        HmiMultiStateLabelUnitData96.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData96.Flash = True
        HmiMultiStateLabelUnitData96.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData96.TagValue = "17"
        HmiMultiStateLabelUnitData96.Text = "Analyzer Malfunction"
        HmiMultiStateLabelUnitData97.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData97.Flash = True
        HmiMultiStateLabelUnitData97.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData97.TagValue = "18"
        HmiMultiStateLabelUnitData97.Text = "Error: MC18"
        HmiMultiStateLabelUnitData98.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData98.Flash = True
        HmiMultiStateLabelUnitData98.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData98.TagValue = "19"
        HmiMultiStateLabelUnitData98.Text = "Sample Handling Fault"
        HmiMultiStateLabelUnitData99.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData99.Flash = True
        HmiMultiStateLabelUnitData99.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData99.TagValue = "20"
        HmiMultiStateLabelUnitData99.Text = "Maintenance"
        HmiMultiStateLabelUnitData100.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData100.Flash = True
        HmiMultiStateLabelUnitData100.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData100.TagValue = "21"
        HmiMultiStateLabelUnitData100.Text = "Error: MC21"
        HmiMultiStateLabelUnitData101.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData101.Flash = True
        HmiMultiStateLabelUnitData101.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData101.TagValue = "23"
        HmiMultiStateLabelUnitData101.Text = "Process Down - Share"
        HmiMultiStateLabelUnitData102.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData102.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData102.TagValue = "24"
        HmiMultiStateLabelUnitData102.Text = "Share - other train in cal"
        HmiMultiStateLabelUnitData103.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData103.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData103.TagValue = "25"
        HmiMultiStateLabelUnitData103.Text = "Backflush"
        HmiMultiStateLabelUnitData104.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData104.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData104.TagValue = "29"
        HmiMultiStateLabelUnitData104.Text = "Process Down - cal in progress"
        HmiMultiStateLabelUnitData105.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData105.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData105.TagValue = "30"
        HmiMultiStateLabelUnitData105.Text = "Share"
        HmiMultiStateLabelUnitData106.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData106.Flash = True
        HmiMultiStateLabelUnitData106.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData106.TagValue = "31"
        HmiMultiStateLabelUnitData106.Text = "Out Of Range"
        HmiMultiStateLabelUnitData107.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData107.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData107.TagValue = "32"
        HmiMultiStateLabelUnitData107.Text = "Process Down - out of range"
        HmiMultiStateLabelUnitData108.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData108.Flash = True
        HmiMultiStateLabelUnitData108.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData108.TagValue = "33"
        HmiMultiStateLabelUnitData108.Text = "Data Not QA"
        HmiMultiStateLabelUnitData109.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData109.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData109.TagValue = "35"
        HmiMultiStateLabelUnitData109.Text = "Replaced with 200%"
        HmiMultiStateLabelUnitData110.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData110.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData110.TagValue = "36"
        HmiMultiStateLabelUnitData110.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData89)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData90)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData91)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData92)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData93)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData94)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData95)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData96)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData97)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData98)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData99)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData100)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData101)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData102)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData103)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData104)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData105)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData106)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData107)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData108)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData109)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelUnitData110)
        Me.HmiMultiStateLabel11.TabIndex = 257
        Me.HmiMultiStateLabel11.TagNameToRead = "T.Unit.Data.NH3InjectionFlow.MC"
        Me.HmiMultiStateLabel11.Text = "<monitor code>"
        '
        'HmiMultiStateLabel3
        '
        Me.HmiMultiStateLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel3.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel3.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel3.IOS = Nothing
        Me.HmiMultiStateLabel3.Location = New System.Drawing.Point(348, 160)
        Me.HmiMultiStateLabel3.Name = "HmiMultiStateLabel3"
        Me.HmiMultiStateLabel3.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabelUnitData111.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData111.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabelUnitData111.TagValue = "0"
        HmiMultiStateLabelUnitData111.Text = "Good"
        HmiMultiStateLabelUnitData112.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData112.Flash = True
        HmiMultiStateLabelUnitData112.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData112.TagValue = "11"
        HmiMultiStateLabelUnitData112.Text = "Out of control"
        HmiMultiStateLabelUnitData113.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData113.Flash = True
        HmiMultiStateLabelUnitData113.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData113.TagValue = "12"
        HmiMultiStateLabelUnitData113.Text = "Out of control"
        HmiMultiStateLabelUnitData114.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData114.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData114.TagValue = "13"
        HmiMultiStateLabelUnitData114.Text = "Process Down"
        HmiMultiStateLabelUnitData115.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData115.Flash = True
        HmiMultiStateLabelUnitData115.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData115.TagValue = "14"
        HmiMultiStateLabelUnitData115.Text = "Cal Check In Progress"
        HmiMultiStateLabelUnitData116.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData116.Flash = True
        HmiMultiStateLabelUnitData116.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData116.TagValue = "15"
        HmiMultiStateLabelUnitData116.Text = "Maintenance"
        HmiMultiStateLabelUnitData117.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData117.Flash = True
        HmiMultiStateLabelUnitData117.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData117.TagValue = "16"
        HmiMultiStateLabelUnitData117.Text = "Analyzer Malfunction"
        HmiMultiStateLabelUnitData118.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData118.Flash = True
        HmiMultiStateLabelUnitData118.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData118.TagValue = "17"
        HmiMultiStateLabelUnitData118.Text = "Analyzer Malfunction"
        HmiMultiStateLabelUnitData119.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData119.Flash = True
        HmiMultiStateLabelUnitData119.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData119.TagValue = "18"
        HmiMultiStateLabelUnitData119.Text = "Error: MC18"
        HmiMultiStateLabelUnitData120.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData120.Flash = True
        HmiMultiStateLabelUnitData120.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData120.TagValue = "19"
        HmiMultiStateLabelUnitData120.Text = "Sample Handling Fault"
        HmiMultiStateLabelUnitData121.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData121.Flash = True
        HmiMultiStateLabelUnitData121.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData121.TagValue = "20"
        HmiMultiStateLabelUnitData121.Text = "Maintenance"
        HmiMultiStateLabelUnitData122.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData122.Flash = True
        HmiMultiStateLabelUnitData122.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData122.TagValue = "21"
        HmiMultiStateLabelUnitData122.Text = "Error: MC21"
        HmiMultiStateLabelUnitData123.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData123.Flash = True
        HmiMultiStateLabelUnitData123.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData123.TagValue = "23"
        HmiMultiStateLabelUnitData123.Text = "Process Down - Share"
        HmiMultiStateLabelUnitData124.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData124.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData124.TagValue = "24"
        HmiMultiStateLabelUnitData124.Text = "Share - other train in cal"
        HmiMultiStateLabelUnitData125.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData125.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData125.TagValue = "25"
        HmiMultiStateLabelUnitData125.Text = "Backflush"
        HmiMultiStateLabelUnitData126.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData126.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData126.TagValue = "29"
        HmiMultiStateLabelUnitData126.Text = "Process Down - cal in progress"
        HmiMultiStateLabelUnitData127.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData127.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData127.TagValue = "30"
        HmiMultiStateLabelUnitData127.Text = "Share"
        HmiMultiStateLabelUnitData128.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData128.Flash = True
        HmiMultiStateLabelUnitData128.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData128.TagValue = "31"
        HmiMultiStateLabelUnitData128.Text = "Out Of Range"
        HmiMultiStateLabelUnitData129.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData129.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData129.TagValue = "32"
        HmiMultiStateLabelUnitData129.Text = "Process Down - out of range"
        HmiMultiStateLabelUnitData130.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData130.Flash = True
        HmiMultiStateLabelUnitData130.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData130.TagValue = "33"
        HmiMultiStateLabelUnitData130.Text = "Data Not QA"
        HmiMultiStateLabelUnitData131.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData131.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData131.TagValue = "35"
        HmiMultiStateLabelUnitData131.Text = "Replaced with 200%"
        HmiMultiStateLabelUnitData132.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData132.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData132.TagValue = "36"
        HmiMultiStateLabelUnitData132.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData111)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData112)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData113)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData114)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData115)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData116)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData117)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData118)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData119)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData120)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData121)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData122)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData123)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData124)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData125)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData126)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData127)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData128)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData129)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData130)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData131)
        Me.HmiMultiStateLabel3.States.Add(HmiMultiStateLabelUnitData132)
        Me.HmiMultiStateLabel3.TabIndex = 275
        Me.HmiMultiStateLabel3.TagNameToRead = "T.Unit.Data.NGFuelFlow.MC"
        Me.HmiMultiStateLabel3.Text = "<monitor code>"
        '
        'HmiMultiStateLabel9
        '
        Me.HmiMultiStateLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel9.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel9.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel9.IOS = Nothing
        Me.HmiMultiStateLabel9.Location = New System.Drawing.Point(348, 200)
        Me.HmiMultiStateLabel9.Name = "HmiMultiStateLabel9"
        Me.HmiMultiStateLabel9.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabelUnitData13.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData13.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabelUnitData13.TagValue = "0"
        HmiMultiStateLabelUnitData13.Text = "Good"
        HmiMultiStateLabelUnitData14.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData14.Flash = True
        HmiMultiStateLabelUnitData14.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData14.TagValue = "11"
        HmiMultiStateLabelUnitData14.Text = "Out of control"
        HmiMultiStateLabelUnitData15.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData15.Flash = True
        HmiMultiStateLabelUnitData15.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData15.TagValue = "12"
        HmiMultiStateLabelUnitData15.Text = "Out of control"
        HmiMultiStateLabelUnitData16.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData16.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData16.TagValue = "13"
        HmiMultiStateLabelUnitData16.Text = "Process Down"
        HmiMultiStateLabelUnitData17.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData17.Flash = True
        HmiMultiStateLabelUnitData17.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData17.TagValue = "14"
        HmiMultiStateLabelUnitData17.Text = "Cal Check In Progress"
        HmiMultiStateLabelUnitData18.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData18.Flash = True
        HmiMultiStateLabelUnitData18.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData18.TagValue = "15"
        HmiMultiStateLabelUnitData18.Text = "Maintenance"
        HmiMultiStateLabelUnitData19.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData19.Flash = True
        HmiMultiStateLabelUnitData19.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData19.TagValue = "16"
        HmiMultiStateLabelUnitData19.Text = "Analyzer Malfunction"
        HmiMultiStateLabelUnitData20.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData20.Flash = True
        HmiMultiStateLabelUnitData20.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData20.TagValue = "17"
        HmiMultiStateLabelUnitData20.Text = "Analyzer Malfunction"
        HmiMultiStateLabelUnitData21.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData21.Flash = True
        HmiMultiStateLabelUnitData21.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData21.TagValue = "18"
        HmiMultiStateLabelUnitData21.Text = "Error: MC18"
        HmiMultiStateLabelUnitData22.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData22.Flash = True
        HmiMultiStateLabelUnitData22.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData22.TagValue = "19"
        HmiMultiStateLabelUnitData22.Text = "Sample Handling Fault"
        HmiMultiStateLabelUnitData23.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData23.Flash = True
        HmiMultiStateLabelUnitData23.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData23.TagValue = "20"
        HmiMultiStateLabelUnitData23.Text = "Maintenance"
        HmiMultiStateLabelUnitData24.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData24.Flash = True
        HmiMultiStateLabelUnitData24.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData24.TagValue = "21"
        HmiMultiStateLabelUnitData24.Text = "Error: MC21"
        HmiMultiStateLabelUnitData25.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData25.Flash = True
        HmiMultiStateLabelUnitData25.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData25.TagValue = "23"
        HmiMultiStateLabelUnitData25.Text = "Process Down - Share"
        HmiMultiStateLabelUnitData26.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData26.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData26.TagValue = "24"
        HmiMultiStateLabelUnitData26.Text = "Share - other train in cal"
        HmiMultiStateLabelUnitData27.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData27.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData27.TagValue = "25"
        HmiMultiStateLabelUnitData27.Text = "Backflush"
        HmiMultiStateLabelUnitData28.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData28.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData28.TagValue = "29"
        HmiMultiStateLabelUnitData28.Text = "Process Down - cal in progress"
        HmiMultiStateLabelUnitData29.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData29.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData29.TagValue = "30"
        HmiMultiStateLabelUnitData29.Text = "Share"
        HmiMultiStateLabelUnitData30.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData30.Flash = True
        HmiMultiStateLabelUnitData30.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData30.TagValue = "31"
        HmiMultiStateLabelUnitData30.Text = "Out Of Range"
        HmiMultiStateLabelUnitData31.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData31.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData31.TagValue = "32"
        HmiMultiStateLabelUnitData31.Text = "Process Down - out of range"
        HmiMultiStateLabelUnitData32.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData32.Flash = True
        HmiMultiStateLabelUnitData32.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData32.TagValue = "33"
        HmiMultiStateLabelUnitData32.Text = "Data Not QA"
        HmiMultiStateLabelUnitData33.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData33.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData33.TagValue = "35"
        HmiMultiStateLabelUnitData33.Text = "Replaced with 200%"
        HmiMultiStateLabelUnitData34.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData34.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData34.TagValue = "36"
        HmiMultiStateLabelUnitData34.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData13)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData14)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData15)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData16)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData17)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData18)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData19)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData20)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData21)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData22)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData23)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData24)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData25)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData26)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData27)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData28)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData29)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData30)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData31)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData32)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData33)
        Me.HmiMultiStateLabel9.States.Add(HmiMultiStateLabelUnitData34)
        Me.HmiMultiStateLabel9.TabIndex = 202
        Me.HmiMultiStateLabel9.TagNameToRead = "T.Unit.Data.StackHSLTemp.MC"
        Me.HmiMultiStateLabel9.Text = "<monitor code>"
        '
        'HmiMultiStateLabel15
        '
        Me.HmiMultiStateLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel15.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel15.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel15.IOS = Nothing
        Me.HmiMultiStateLabel15.Location = New System.Drawing.Point(348, 140)
        Me.HmiMultiStateLabel15.Name = "HmiMultiStateLabel15"
        Me.HmiMultiStateLabel15.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabelUnitData35.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData35.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabelUnitData35.TagValue = "0"
        HmiMultiStateLabelUnitData35.Text = "Good"
        HmiMultiStateLabelUnitData36.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData36.Flash = True
        HmiMultiStateLabelUnitData36.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData36.TagValue = "11"
        HmiMultiStateLabelUnitData36.Text = "Out of control"
        HmiMultiStateLabelUnitData37.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData37.Flash = True
        HmiMultiStateLabelUnitData37.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData37.TagValue = "12"
        HmiMultiStateLabelUnitData37.Text = "Out of control"
        HmiMultiStateLabelUnitData38.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData38.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData38.TagValue = "13"
        HmiMultiStateLabelUnitData38.Text = "Process Down"
        HmiMultiStateLabelUnitData39.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData39.Flash = True
        HmiMultiStateLabelUnitData39.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData39.TagValue = "14"
        HmiMultiStateLabelUnitData39.Text = "Cal Check In Progress"
        HmiMultiStateLabelUnitData40.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData40.Flash = True
        HmiMultiStateLabelUnitData40.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData40.TagValue = "15"
        HmiMultiStateLabelUnitData40.Text = "Maintenance"
        HmiMultiStateLabelUnitData41.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData41.Flash = True
        HmiMultiStateLabelUnitData41.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData41.TagValue = "16"
        HmiMultiStateLabelUnitData41.Text = "Analyzer Malfunction"
        HmiMultiStateLabelUnitData42.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData42.Flash = True
        HmiMultiStateLabelUnitData42.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData42.TagValue = "17"
        HmiMultiStateLabelUnitData42.Text = "Analyzer Malfunction"
        HmiMultiStateLabelUnitData43.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData43.Flash = True
        HmiMultiStateLabelUnitData43.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData43.TagValue = "18"
        HmiMultiStateLabelUnitData43.Text = "Error: MC18"
        HmiMultiStateLabelUnitData44.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData44.Flash = True
        HmiMultiStateLabelUnitData44.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData44.TagValue = "19"
        HmiMultiStateLabelUnitData44.Text = "Sample Handling Fault"
        HmiMultiStateLabelUnitData45.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData45.Flash = True
        HmiMultiStateLabelUnitData45.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData45.TagValue = "20"
        HmiMultiStateLabelUnitData45.Text = "Maintenance"
        HmiMultiStateLabelUnitData46.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData46.Flash = True
        HmiMultiStateLabelUnitData46.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData46.TagValue = "21"
        HmiMultiStateLabelUnitData46.Text = "Error: MC21"
        HmiMultiStateLabelUnitData47.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData47.Flash = True
        HmiMultiStateLabelUnitData47.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData47.TagValue = "23"
        HmiMultiStateLabelUnitData47.Text = "Process Down - Share"
        HmiMultiStateLabelUnitData48.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData48.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData48.TagValue = "24"
        HmiMultiStateLabelUnitData48.Text = "Share - other train in cal"
        HmiMultiStateLabelUnitData49.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData49.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData49.TagValue = "25"
        HmiMultiStateLabelUnitData49.Text = "Backflush"
        HmiMultiStateLabelUnitData50.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData50.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData50.TagValue = "29"
        HmiMultiStateLabelUnitData50.Text = "Process Down - cal in progress"
        HmiMultiStateLabelUnitData51.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData51.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData51.TagValue = "30"
        HmiMultiStateLabelUnitData51.Text = "Share"
        HmiMultiStateLabelUnitData52.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData52.Flash = True
        HmiMultiStateLabelUnitData52.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData52.TagValue = "31"
        HmiMultiStateLabelUnitData52.Text = "Out Of Range"
        HmiMultiStateLabelUnitData53.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData53.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData53.TagValue = "32"
        HmiMultiStateLabelUnitData53.Text = "Process Down - out of range"
        HmiMultiStateLabelUnitData54.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData54.Flash = True
        HmiMultiStateLabelUnitData54.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData54.TagValue = "33"
        HmiMultiStateLabelUnitData54.Text = "Data Not QA"
        HmiMultiStateLabelUnitData55.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData55.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData55.TagValue = "35"
        HmiMultiStateLabelUnitData55.Text = "Replaced with 200%"
        HmiMultiStateLabelUnitData56.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData56.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData56.TagValue = "36"
        HmiMultiStateLabelUnitData56.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData35)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData36)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData37)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData38)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData39)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData40)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData41)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData42)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData43)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData44)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData45)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData46)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData47)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData48)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData49)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData50)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData51)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData52)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData53)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData54)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData55)
        Me.HmiMultiStateLabel15.States.Add(HmiMultiStateLabelUnitData56)
        Me.HmiMultiStateLabel15.TabIndex = 225
        Me.HmiMultiStateLabel15.TagNameToRead = "T.Unit.Data.Megawatts.MC"
        Me.HmiMultiStateLabel15.Text = "<monitor code>"
        '
        'HmiLabel2
        '
        Me.HmiLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel2.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel2.IOS = Nothing
        Me.HmiLabel2.Location = New System.Drawing.Point(4, 360)
        Me.HmiLabel2.Name = "HmiLabel2"
        Me.HmiLabel2.Size = New System.Drawing.Size(320, 32)
        Me.HmiLabel2.TabIndex = 277
        Me.HmiLabel2.TagNameToRead = "T.Stack.Status.StatusBarIndicator"
        Me.HmiLabel2.Text = "9999"
        Me.HmiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel6
        '
        Me.HmiMultiStateLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel6.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel6.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel6.IOS = Nothing
        Me.HmiMultiStateLabel6.Location = New System.Drawing.Point(348, 180)
        Me.HmiMultiStateLabel6.Name = "HmiMultiStateLabel6"
        Me.HmiMultiStateLabel6.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabelUnitData1.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData1.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabelUnitData1.TagValue = "0"
        HmiMultiStateLabelUnitData1.Text = "Good"
        HmiMultiStateLabelUnitData2.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData2.Flash = True
        HmiMultiStateLabelUnitData2.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData2.TagValue = "11"
        HmiMultiStateLabelUnitData2.Text = "Out of control"
        HmiMultiStateLabelUnitData3.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData3.Flash = True
        HmiMultiStateLabelUnitData3.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData3.TagValue = "12"
        HmiMultiStateLabelUnitData3.Text = "Out of control"
        HmiMultiStateLabelUnitData4.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData4.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData4.TagValue = "13"
        HmiMultiStateLabelUnitData4.Text = "Process Down"
        HmiMultiStateLabelUnitData5.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData5.Flash = True
        HmiMultiStateLabelUnitData5.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData5.TagValue = "14"
        HmiMultiStateLabelUnitData5.Text = "Cal Check In Progress"
        HmiMultiStateLabelUnitData6.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData6.Flash = True
        HmiMultiStateLabelUnitData6.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData6.TagValue = "15"
        HmiMultiStateLabelUnitData6.Text = "Maintenance"
        HmiMultiStateLabelUnitData7.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData7.Flash = True
        HmiMultiStateLabelUnitData7.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData7.TagValue = "16"
        HmiMultiStateLabelUnitData7.Text = "Analyzer Malfunction"
        HmiMultiStateLabelUnitData8.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData8.Flash = True
        HmiMultiStateLabelUnitData8.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData8.TagValue = "17"
        HmiMultiStateLabelUnitData8.Text = "Analyzer Malfunction"
        HmiMultiStateLabelUnitData9.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData9.Flash = True
        HmiMultiStateLabelUnitData9.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData9.TagValue = "18"
        HmiMultiStateLabelUnitData9.Text = "Error: MC18"
        HmiMultiStateLabelUnitData10.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData10.Flash = True
        HmiMultiStateLabelUnitData10.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData10.TagValue = "19"
        HmiMultiStateLabelUnitData10.Text = "Sample Handling Fault"
        HmiMultiStateLabelUnitData11.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData11.Flash = True
        HmiMultiStateLabelUnitData11.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData11.TagValue = "20"
        HmiMultiStateLabelUnitData11.Text = "Maintenance"
        HmiMultiStateLabelUnitData12.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData12.Flash = True
        HmiMultiStateLabelUnitData12.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData12.TagValue = "21"
        HmiMultiStateLabelUnitData12.Text = "Error: MC21"
        HmiMultiStateLabelUnitData1001.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData1001.Flash = True
        HmiMultiStateLabelUnitData1001.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData1001.TagValue = "23"
        HmiMultiStateLabelUnitData1001.Text = "Process Down - Share"
        HmiMultiStateLabelUnitData1002.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData1002.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData1002.TagValue = "24"
        HmiMultiStateLabelUnitData1002.Text = "Share - other train in cal"
        HmiMultiStateLabelUnitData1003.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData1003.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData1003.TagValue = "25"
        HmiMultiStateLabelUnitData1003.Text = "Backflush"
        HmiMultiStateLabelUnitData1004.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData1004.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData1004.TagValue = "29"
        HmiMultiStateLabelUnitData1004.Text = "Process Down - cal in progress"
        HmiMultiStateLabelUnitData1005.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData1005.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData1005.TagValue = "30"
        HmiMultiStateLabelUnitData1005.Text = "Share"
        HmiMultiStateLabelUnitData1006.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData1006.Flash = True
        HmiMultiStateLabelUnitData1006.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData1006.TagValue = "31"
        HmiMultiStateLabelUnitData1006.Text = "Out Of Range"
        HmiMultiStateLabelUnitData1007.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData1007.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelUnitData1007.TagValue = "32"
        HmiMultiStateLabelUnitData1007.Text = "Process Down - out of range"
        HmiMultiStateLabelUnitData1008.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData1008.Flash = True
        HmiMultiStateLabelUnitData1008.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelUnitData1008.TagValue = "33"
        HmiMultiStateLabelUnitData1008.Text = "Data Not QA"
        HmiMultiStateLabelUnitData1009.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData1009.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData1009.TagValue = "35"
        HmiMultiStateLabelUnitData1009.Text = "Replaced with 200%"
        HmiMultiStateLabelUnitData1010.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelUnitData1010.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelUnitData1010.TagValue = "36"
        HmiMultiStateLabelUnitData1010.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData1)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData2)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData3)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData4)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData5)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData6)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData7)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData8)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData9)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData10)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData11)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData12)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData1001)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData1002)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData1003)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData1004)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData1005)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData1006)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData1007)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData1008)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData1009)
        Me.HmiMultiStateLabel6.States.Add(HmiMultiStateLabelUnitData1010)
        Me.HmiMultiStateLabel6.TabIndex = 281
        Me.HmiMultiStateLabel6.TagNameToRead = "T.Unit.Data.WaterInjFlow.MC"
        Me.HmiMultiStateLabel6.Text = "<monitor code>"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(272, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 20)
        Me.Label4.TabIndex = 280
        Me.Label4.Text = "GPM"
        '
    End Sub

End Class
