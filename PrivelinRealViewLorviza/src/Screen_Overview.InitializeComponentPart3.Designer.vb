Partial Public Class Screen_Overview
    Inherits System.Windows.Forms.UserControl
    Implements Privelin.Realview.HMIControls.IHMIControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim HmiMultiStateLabelState1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState3 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState4 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState5 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState6 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState9 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState10 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState11 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState12 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState13 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState14 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState15 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState16 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState17 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState18 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState19 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState20 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState21 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState22 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState23 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState24 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState25 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState26 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState27 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState28 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState29 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState30 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState31 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState32 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState33 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState34 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState35 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState36 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState37 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState38 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState39 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState40 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState41 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState42 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState43 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState44 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState45 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState46 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState47 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState48 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState49 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState50 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState51 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState52 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState53 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState54 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState55 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState56 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState57 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState58 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState59 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState60 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState61 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState62 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState63 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState64 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState65 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState66 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState67 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState68 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState69 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState70 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState71 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState72 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState73 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState74 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState75 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState76 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState77 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState78 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState79 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState80 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState81 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState82 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState83 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState84 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState85 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState86 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState87 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState88 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState89 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState90 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState91 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState92 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState93 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState94 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState95 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState96 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState97 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState98 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState99 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState100 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState101 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState102 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState103 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState104 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState105 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState106 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState107 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState108 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState109 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState110 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState111 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState112 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Me.HmiLatchButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton4.TextForFalseValue = "In Service"
        Me.HmiLatchButton4.TextForTrueValue = "** Out of Service **"
        Me.HmiLatchButton4.ValueToWriteOnUncheck = "1"
        Me.HmiMultiStateLabel20.Enabled = False
        Me.HmiMultiStateLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel20.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel20.ForeColorFlashOff = System.Drawing.Color.Empty
        Me.HmiMultiStateLabel20.IOS = Nothing
        Me.HmiMultiStateLabel20.Location = New System.Drawing.Point(88, 133)
        Me.HmiMultiStateLabel20.Name = "HmiMultiStateLabel20"
        Me.HmiMultiStateLabel20.Size = New System.Drawing.Size(316, 20)
        HmiMultiStateLabelState1.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState1.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelState1.TagValue = "1"
        HmiMultiStateLabelState1.Text = "STACK IN MAINTENANCE"
        HmiMultiStateLabelState2.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState2.Flash = True
        HmiMultiStateLabelState2.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState2.TagValue = "2"
        HmiMultiStateLabelState2.Text = "STACK ZERO VALVE ON"
        HmiMultiStateLabelState3.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState3.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState3.TagValue = "3"
        HmiMultiStateLabelState3.Text = "STACK ZERO AVERAGE"
        HmiMultiStateLabelState4.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState4.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState4.TagValue = "4"
        HmiMultiStateLabelState4.Text = "STACK LOW NOx SPAN VALVE ON"
        HmiMultiStateLabelState5.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState5.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState5.TagValue = "5"
        HmiMultiStateLabelState5.Text = "STACK LOW NOx SPAN AVERAGE"
        HmiMultiStateLabelState6.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState6.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState6.TagValue = "6"
        HmiMultiStateLabelState6.Text = "STACK HIGH NOx-CO SPAN VALVE ON"
        HmiMultiStateLabelState7.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState7.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState7.TagValue = "7"
        HmiMultiStateLabelState7.Text = "STACK HIGH NOx-CO SPAN AVERAGE"
        HmiMultiStateLabelState8.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState8.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState8.TagValue = "8"
        HmiMultiStateLabelState8.Text = "STACK O2 SPAN VALVE ON"
        HmiMultiStateLabelState9.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState9.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState9.TagValue = "9"
        HmiMultiStateLabelState9.Text = "STACK O2 SPAN AVERAGE"
        HmiMultiStateLabelState10.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState10.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelState10.TagValue = "10"
        HmiMultiStateLabelState10.Text = "STACK CAL COMPLETE"
        HmiMultiStateLabelState11.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState11.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState11.TagValue = "11"
        HmiMultiStateLabelState11.Text = "STACK CAL DONE DELAY"
        HmiMultiStateLabelState12.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState12.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState12.TagValue = "12"
        HmiMultiStateLabelState12.Text = "ZERO VALVE ON"
        HmiMultiStateLabelState13.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState13.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState13.TagValue = "13"
        HmiMultiStateLabelState13.Text = "ZERO ADJUSTMENT ON"
        HmiMultiStateLabelState14.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState14.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState14.TagValue = "14"
        HmiMultiStateLabelState14.Text = "SCR INLET NOx SPAN VALVE ON"
        HmiMultiStateLabelState15.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState15.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState15.TagValue = "15"
        HmiMultiStateLabelState15.Text = "SCR INLET NOx SPAN ADJUSTMENT ON"
        HmiMultiStateLabelState16.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState16.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState16.TagValue = "16"
        HmiMultiStateLabelState16.Text = "STACK LOW NOx SPAN VALVE ON"
        HmiMultiStateLabelState17.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState17.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState17.TagValue = "17"
        HmiMultiStateLabelState17.Text = "STACK LOW NOx SPAN ADJUSTMENT ON"
        HmiMultiStateLabelState18.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState18.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState18.TagValue = "18"
        HmiMultiStateLabelState18.Text = "STACK CO SPAN VALVE ON"
        HmiMultiStateLabelState19.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState19.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState19.TagValue = "19"
        HmiMultiStateLabelState19.Text = "STACK CO SPAN ADJUSTMENT ON"
        HmiMultiStateLabelState20.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState20.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState20.TagValue = "20"
        HmiMultiStateLabelState20.Text = "STACK HIGH NOx SPAN VALVE ON"
        HmiMultiStateLabelState21.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState21.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState21.TagValue = "21"
        HmiMultiStateLabelState21.Text = "STACK HIGH NOx SPAN ADJUSTMENT ON"
        HmiMultiStateLabelState22.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState22.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState22.TagValue = "22"
        HmiMultiStateLabelState22.Text = "STACK O2 SPAN VALVE ON"
        HmiMultiStateLabelState23.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState23.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState23.TagValue = "23"
        HmiMultiStateLabelState23.Text = "STACK O2 SPAN ADJUSTMENT ON"
        HmiMultiStateLabelState24.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState24.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelState24.TagValue = "24"
        HmiMultiStateLabelState24.Text = "CAL ADJUSTMENT COMPLETE"
        HmiMultiStateLabelState25.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState25.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState25.TagValue = "25"
        HmiMultiStateLabelState25.Text = "LOW NOx LOW CGA VALVE ON"
        HmiMultiStateLabelState26.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState26.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState26.TagValue = "26"
        HmiMultiStateLabelState26.Text = "LOW NOx MID CGA VALVE ON"
        HmiMultiStateLabelState27.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState27.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState27.TagValue = "27"
        HmiMultiStateLabelState27.Text = "LOW CO LOW CGA VALVE ON"
        HmiMultiStateLabelState28.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState28.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState28.TagValue = "28"
        HmiMultiStateLabelState28.Text = "LOW CO MID CGA VALVE ON"
        HmiMultiStateLabelState29.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState29.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState29.TagValue = "29"
        HmiMultiStateLabelState29.Text = "HIGH NOx LOW LINEARITY VALVE ON"
        HmiMultiStateLabelState30.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState30.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState30.TagValue = "30"
        HmiMultiStateLabelState30.Text = "HIGH NOx MID LINEARITY VALVE ON"
        HmiMultiStateLabelState31.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState31.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState31.TagValue = "31"
        HmiMultiStateLabelState31.Text = "HIGH NOx HIGH LINEARITY VALVE ON"
        HmiMultiStateLabelState32.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState32.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState32.TagValue = "32"
        HmiMultiStateLabelState32.Text = "O2 LOW CGA VALVE ON"
        HmiMultiStateLabelState33.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState33.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState33.TagValue = "33"
        HmiMultiStateLabelState33.Text = "O2 MID CGA VALVE ON"
        HmiMultiStateLabelState34.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState34.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState34.TagValue = "34"
        HmiMultiStateLabelState34.Text = "O2 LOW LINEARITY VALVE ON"
        HmiMultiStateLabelState35.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState35.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState35.TagValue = "35"
        HmiMultiStateLabelState35.Text = "O2 MID LINEARITY VALVE ON"
        HmiMultiStateLabelState36.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState36.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState36.TagValue = "36"
        HmiMultiStateLabelState36.Text = "O2 HIGH LINEARITY VALVE ON"
        HmiMultiStateLabelState37.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState37.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelState37.TagValue = "37"
        HmiMultiStateLabelState37.Text = "STACK IN SERVICE"
        HmiMultiStateLabelState38.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState38.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelState38.TagValue = "38"
        HmiMultiStateLabelState38.Text = "SCR INLET IN MAINTENANCE"
        HmiMultiStateLabelState39.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState39.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState39.TagValue = "39"
        HmiMultiStateLabelState39.Text = "SCR INLET ZERO VALVE ON"
        HmiMultiStateLabelState40.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState40.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState40.TagValue = "40"
        HmiMultiStateLabelState40.Text = "SCR INLET ZERO AVERAGE"
        HmiMultiStateLabelState41.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState41.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState41.TagValue = "41"
        HmiMultiStateLabelState41.Text = "SCR INLET NO/CO SPAN VALVE ON"
        HmiMultiStateLabelState42.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState42.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState42.TagValue = "42"
        HmiMultiStateLabelState42.Text = "SCR INLET NO/CO SPAN AVERAGE"
        HmiMultiStateLabelState43.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState43.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState43.TagValue = "43"
        HmiMultiStateLabelState43.Text = "SCR INLET CAL COMPLETE"
        HmiMultiStateLabelState44.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState44.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState44.TagValue = "44"
        HmiMultiStateLabelState44.Text = "SCR INLET CAL DONE DELAY"
        HmiMultiStateLabelState45.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState45.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState45.TagValue = "45"
        HmiMultiStateLabelState45.Text = "STACK ADJUSTMENT ON"
        HmiMultiStateLabelState46.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState46.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelState46.TagValue = "46"
        HmiMultiStateLabelState46.Text = "SCR INLET IN SERVICE"
        HmiMultiStateLabelState47.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState47.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState47.TagValue = "47"
        HmiMultiStateLabelState47.Text = "CGA/LINEARITY LOW VALVE 1 ON"
        HmiMultiStateLabelState48.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState48.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState48.TagValue = "48"
        HmiMultiStateLabelState48.Text = "CGA/LINEARITY LOW AVERAGE 1 ON"
        HmiMultiStateLabelState49.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState49.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState49.TagValue = "49"
        HmiMultiStateLabelState49.Text = "CGA/LINEARITY MID VALVE 1 ON"
        HmiMultiStateLabelState50.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState50.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState50.TagValue = "50"
        HmiMultiStateLabelState50.Text = "CGA/LINEARITY MID AVERAGE 1 ON"
        HmiMultiStateLabelState51.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState51.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState51.TagValue = "51"
        HmiMultiStateLabelState51.Text = "CGA/LINEARITY HIGH VALVE 1 ON"
        HmiMultiStateLabelState52.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState52.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState52.TagValue = "52"
        HmiMultiStateLabelState52.Text = "CGA/LINEARITY HIGH AVERAGE 1 ON"
        HmiMultiStateLabelState53.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState53.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState53.TagValue = "53"
        HmiMultiStateLabelState53.Text = "CGA/LINEARITY LOW VALVE 2 ON"
        HmiMultiStateLabelState54.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState54.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState54.TagValue = "54"
        HmiMultiStateLabelState54.Text = "CGA/LINEARITY LOW AVERAGE 2 ON"
        HmiMultiStateLabelState55.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState55.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState55.TagValue = "55"
        HmiMultiStateLabelState55.Text = "CGA/LINEARITY MID VALVE 2 ON"
        HmiMultiStateLabelState56.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState56.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState56.TagValue = "56"
        HmiMultiStateLabelState56.Text = "CGA/LINEARITY MID AVERAGE 2 ON"
        HmiMultiStateLabelState57.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState57.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState57.TagValue = "57"
        HmiMultiStateLabelState57.Text = "CGA/LINEARITY HIGH VALVE 2 ON"
        HmiMultiStateLabelState58.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState58.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState58.TagValue = "58"
        HmiMultiStateLabelState58.Text = "CGA/LINEARITY HIGH AVERAGE 2 ON"
        HmiMultiStateLabelState59.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState59.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState59.TagValue = "59"
        HmiMultiStateLabelState59.Text = "CGA/LINEARITY LOW VALVE 3 ON"
        HmiMultiStateLabelState60.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState60.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState60.TagValue = "60"
        HmiMultiStateLabelState60.Text = "CGA/LINEARITY LOW AVERAGE 3 ON"
        HmiMultiStateLabelState61.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState61.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState61.TagValue = "61"
        HmiMultiStateLabelState61.Text = "CGA/LINEARITY MID VALVE 3 ON"
        HmiMultiStateLabelState62.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState62.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState62.TagValue = "62"
        HmiMultiStateLabelState62.Text = "CGA/LINEARITY MID AVERAGE 3 ON"
        HmiMultiStateLabelState63.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState63.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState63.TagValue = "63"
        HmiMultiStateLabelState63.Text = "CGA/LINEARITY HIGH VALVE 3 ON"
        HmiMultiStateLabelState64.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState64.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState64.TagValue = "64"
        HmiMultiStateLabelState64.Text = "CGA/LINEARITY HIGH AVERAGE 3 ON"
        HmiMultiStateLabelState65.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState65.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelState65.TagValue = "65"
        HmiMultiStateLabelState65.Text = "CGA/LINEARITY COMPLETE"
        HmiMultiStateLabelState66.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState66.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelState66.TagValue = "66"
        HmiMultiStateLabelState66.Text = "CGA/LINEARITY DONE DELAY"
        HmiMultiStateLabelState67.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState67.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState67.TagValue = "67"
        HmiMultiStateLabelState67.Text = "CGA/LINEARITY OFF"
        HmiMultiStateLabelState68.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState68.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState68.TagValue = "68"
        HmiMultiStateLabelState68.Text = "SCR INLET CO SPAN VALVE ON"
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState1)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState2)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState3)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState4)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState5)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState6)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState7)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState8)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState9)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState10)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState11)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState12)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState13)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState14)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState15)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState16)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState17)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState18)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState19)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState20)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState21)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState22)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState23)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState24)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState25)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState26)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState27)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState28)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState29)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState30)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState31)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState32)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState33)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState34)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState35)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState36)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState37)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState38)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState39)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState40)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState41)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState42)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState43)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState44)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState45)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState46)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState47)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState48)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState49)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState50)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState51)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState52)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState53)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState54)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState55)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState56)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState57)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState58)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState59)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState60)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState61)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState62)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState63)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState64)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState65)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState66)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState67)
        Me.HmiMultiStateLabel20.States.Add(HmiMultiStateLabelState68)
        Me.HmiMultiStateLabel20.TabIndex = 292
        Me.HmiMultiStateLabel20.TagNameToRead = "T.SCRInlet.Status.StackStatus"
        Me.HmiMultiStateLabel20.Text = "GT1 Inlet Status"
        Me.HmiMultiStateLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiMultiStateLabel20.Visible = False
        Me.HmiMultiStateLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel10.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel10.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel10.IOS = Nothing
        Me.HmiMultiStateLabel10.Location = New System.Drawing.Point(307, 282)
        Me.HmiMultiStateLabel10.Name = "HmiMultiStateLabel10"
        Me.HmiMultiStateLabel10.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabelState69.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState69.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabelState69.TagValue = "0"
        HmiMultiStateLabelState69.Text = "Good"
        HmiMultiStateLabelState70.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState70.Flash = True
        HmiMultiStateLabelState70.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState70.TagValue = "11"
        HmiMultiStateLabelState70.Text = "Out of control"
        HmiMultiStateLabelState71.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState71.Flash = True
        HmiMultiStateLabelState71.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState71.TagValue = "12"
        HmiMultiStateLabelState71.Text = "Out of control"
        HmiMultiStateLabelState72.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState72.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState72.TagValue = "13"
        HmiMultiStateLabelState72.Text = "Process Down"
        HmiMultiStateLabelState73.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState73.Flash = True
        HmiMultiStateLabelState73.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState73.TagValue = "14"
        HmiMultiStateLabelState73.Text = "Cal Check In Progress"
        HmiMultiStateLabelState74.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState74.Flash = True
        HmiMultiStateLabelState74.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState74.TagValue = "15"
        HmiMultiStateLabelState74.Text = "Maintenance"
        HmiMultiStateLabelState75.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState75.Flash = True
        HmiMultiStateLabelState75.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState75.TagValue = "16"
        HmiMultiStateLabelState75.Text = "Analyzer Malfunction"
        HmiMultiStateLabelState76.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState76.Flash = True
        HmiMultiStateLabelState76.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState76.TagValue = "17"
        HmiMultiStateLabelState76.Text = "Analyzer Malfunction"
        HmiMultiStateLabelState77.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState77.Flash = True
        HmiMultiStateLabelState77.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState77.TagValue = "18"
        HmiMultiStateLabelState77.Text = "Error: MC18"
        HmiMultiStateLabelState78.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState78.Flash = True
        HmiMultiStateLabelState78.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState78.TagValue = "19"
        HmiMultiStateLabelState78.Text = "Sample Handling Fault"
        HmiMultiStateLabelState79.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState79.Flash = True
        HmiMultiStateLabelState79.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState79.TagValue = "20"
        HmiMultiStateLabelState79.Text = "Maintenance"
        HmiMultiStateLabelState80.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState80.Flash = True
        HmiMultiStateLabelState80.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState80.TagValue = "21"
        HmiMultiStateLabelState80.Text = "Error: MC21"
        HmiMultiStateLabelState81.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState81.Flash = True
        HmiMultiStateLabelState81.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState81.TagValue = "23"
        HmiMultiStateLabelState81.Text = "Process Down - Share"
        HmiMultiStateLabelState82.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState82.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState82.TagValue = "24"
        HmiMultiStateLabelState82.Text = "Share - other train in cal"
        HmiMultiStateLabelState83.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState83.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState83.TagValue = "25"
        HmiMultiStateLabelState83.Text = "Backflush"
        HmiMultiStateLabelState84.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState84.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState84.TagValue = "29"
        HmiMultiStateLabelState84.Text = "Process Down - cal in progress"
        HmiMultiStateLabelState85.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState85.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState85.TagValue = "30"
        HmiMultiStateLabelState85.Text = "Share"
        HmiMultiStateLabelState86.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState86.Flash = True
        HmiMultiStateLabelState86.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState86.TagValue = "31"
        HmiMultiStateLabelState86.Text = "Out Of Range"
        HmiMultiStateLabelState87.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState87.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState87.TagValue = "32"
        HmiMultiStateLabelState87.Text = "Process Down - out of range"
        HmiMultiStateLabelState88.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState88.Flash = True
        HmiMultiStateLabelState88.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState88.TagValue = "33"
        HmiMultiStateLabelState88.Text = "Data Not QA"
        HmiMultiStateLabelState89.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState89.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState89.TagValue = "35"
        HmiMultiStateLabelState89.Text = "Replaced with 200%"
        HmiMultiStateLabelState90.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState90.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState90.TagValue = "36"
        HmiMultiStateLabelState90.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState69)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState70)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState71)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState72)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState73)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState74)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState75)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState76)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState77)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState78)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState79)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState80)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState81)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState82)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState83)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState84)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState85)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState86)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState87)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState88)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState89)
        Me.HmiMultiStateLabel10.States.Add(HmiMultiStateLabelState90)
        Me.HmiMultiStateLabel10.TabIndex = 245
        Me.HmiMultiStateLabel10.TagNameToRead = "T.Stack.Status.HSLTemp2.Control.MC"
        Me.HmiMultiStateLabel10.Text = "<monitor code>"
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(252, 278)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 20)
        Me.Label20.TabIndex = 244
        Me.Label20.Text = "°F"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel10.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel10.IOS = Nothing
        Me.HmiLabel10.Location = New System.Drawing.Point(156, 278)
        Me.HmiLabel10.Name = "HmiLabel10"
        Me.HmiLabel10.Size = New System.Drawing.Size(92, 20)
        Me.HmiLabel10.TabIndex = 243
        Me.HmiLabel10.TagNameToRead = "T.Stack.Status.HSLTemp2.Control.Value"
        Me.HmiLabel10.Text = "9999.99"
        Me.HmiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 276)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(180, 22)
        Me.Label21.TabIndex = 242
        Me.Label21.Text = "Stack HSL 2 Temp"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiMultiStateLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel11.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel11.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel11.IOS = Nothing
        Me.HmiMultiStateLabel11.Location = New System.Drawing.Point(307, 302)
        Me.HmiMultiStateLabel11.Name = "HmiMultiStateLabel11"
        Me.HmiMultiStateLabel11.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabelState91.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState91.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabelState91.TagValue = "0"
        HmiMultiStateLabelState91.Text = "Good"
        HmiMultiStateLabelState92.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState92.Flash = True
        HmiMultiStateLabelState92.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState92.TagValue = "11"
        HmiMultiStateLabelState92.Text = "Out of control"
        HmiMultiStateLabelState93.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState93.Flash = True
        HmiMultiStateLabelState93.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState93.TagValue = "12"
        HmiMultiStateLabelState93.Text = "Out of control"
        HmiMultiStateLabelState94.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState94.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState94.TagValue = "13"
        HmiMultiStateLabelState94.Text = "Process Down"
        HmiMultiStateLabelState95.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState95.Flash = True
        HmiMultiStateLabelState95.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState95.TagValue = "14"
        HmiMultiStateLabelState95.Text = "Cal Check In Progress"
        HmiMultiStateLabelState96.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState96.Flash = True
        HmiMultiStateLabelState96.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState96.TagValue = "15"
        HmiMultiStateLabelState96.Text = "Maintenance"
        HmiMultiStateLabelState97.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState97.Flash = True
        HmiMultiStateLabelState97.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState97.TagValue = "16"
        HmiMultiStateLabelState97.Text = "Analyzer Malfunction"
        HmiMultiStateLabelState98.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState98.Flash = True
        HmiMultiStateLabelState98.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState98.TagValue = "17"
        HmiMultiStateLabelState98.Text = "Analyzer Malfunction"
        HmiMultiStateLabelState99.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState99.Flash = True
        HmiMultiStateLabelState99.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState99.TagValue = "18"
        HmiMultiStateLabelState99.Text = "Error: MC18"
        HmiMultiStateLabelState100.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState100.Flash = True
        HmiMultiStateLabelState100.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState100.TagValue = "19"
        HmiMultiStateLabelState100.Text = "Sample Handling Fault"
        HmiMultiStateLabelState101.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState101.Flash = True
        HmiMultiStateLabelState101.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState101.TagValue = "20"
        HmiMultiStateLabelState101.Text = "Maintenance"
        HmiMultiStateLabelState102.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState102.Flash = True
        HmiMultiStateLabelState102.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState102.TagValue = "21"
        HmiMultiStateLabelState102.Text = "Error: MC21"
        HmiMultiStateLabelState103.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState103.Flash = True
        HmiMultiStateLabelState103.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState103.TagValue = "23"
        HmiMultiStateLabelState103.Text = "Process Down - Share"
        HmiMultiStateLabelState104.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState104.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState104.TagValue = "24"
        HmiMultiStateLabelState104.Text = "Share - other train in cal"
        HmiMultiStateLabelState105.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState105.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState105.TagValue = "25"
        HmiMultiStateLabelState105.Text = "Backflush"
        HmiMultiStateLabelState106.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState106.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState106.TagValue = "29"
        HmiMultiStateLabelState106.Text = "Process Down - cal in progress"
        HmiMultiStateLabelState107.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState107.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState107.TagValue = "30"
        HmiMultiStateLabelState107.Text = "Share"
        HmiMultiStateLabelState108.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState108.Flash = True
        HmiMultiStateLabelState108.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState108.TagValue = "31"
        HmiMultiStateLabelState108.Text = "Out Of Range"
        HmiMultiStateLabelState109.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState109.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState109.TagValue = "32"
        HmiMultiStateLabelState109.Text = "Process Down - out of range"
        HmiMultiStateLabelState110.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState110.Flash = True
        HmiMultiStateLabelState110.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState110.TagValue = "33"
        HmiMultiStateLabelState110.Text = "Data Not QA"
        HmiMultiStateLabelState111.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState111.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState111.TagValue = "35"
        HmiMultiStateLabelState111.Text = "Replaced with 200%"
        HmiMultiStateLabelState112.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState112.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState112.TagValue = "36"
        HmiMultiStateLabelState112.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState91)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState92)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState93)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState94)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState95)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState96)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState97)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState98)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState99)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState100)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState101)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState102)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState103)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState104)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState105)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState106)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState107)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState108)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState109)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState110)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState111)
        Me.HmiMultiStateLabel11.States.Add(HmiMultiStateLabelState112)
        Me.HmiMultiStateLabel11.TabIndex = 249
        Me.HmiMultiStateLabel11.TagNameToRead = "T.Stack.Status.ProbeTemp.MC"
        Me.HmiMultiStateLabel11.Text = "<monitor code>"
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(251, 298)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 20)
        Me.Label22.TabIndex = 248
        Me.Label22.Text = "°F"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel11.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel11.IOS = Nothing
        Me.HmiLabel11.Location = New System.Drawing.Point(155, 298)
        Me.HmiLabel11.Name = "HmiLabel11"
        Me.HmiLabel11.Size = New System.Drawing.Size(92, 20)
        Me.HmiLabel11.TabIndex = 247
        Me.HmiLabel11.TagNameToRead = "T.Stack.Status.ProbeTemp.Value"
        Me.HmiLabel11.Text = "9999.99"
        Me.HmiLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(7, 298)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(180, 20)
        Me.Label23.TabIndex = 246
        Me.Label23.Text = "Probe Temp"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.U1Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U1Label24.Location = New System.Drawing.Point(682, 112)
        Me.U1Label24.Name = "U1Label24"
        Me.U1Label24.Size = New System.Drawing.Size(56, 20)
        Me.U1Label24.TabIndex = 255
        Me.U1Label24.Text = "°F"
        Me.U1Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.U1HmiLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U1HmiLabel12.ForeColor = System.Drawing.Color.MediumBlue
        Me.U1HmiLabel12.IOS = Nothing
        Me.U1HmiLabel12.Location = New System.Drawing.Point(586, 112)
        Me.U1HmiLabel12.Name = "U1HmiLabel12"
        Me.U1HmiLabel12.Size = New System.Drawing.Size(92, 20)
        Me.U1HmiLabel12.TabIndex = 254
        Me.U1HmiLabel12.TagNameToRead = "T.CEMS.Status.AmbientTemp.Value"
        Me.U1HmiLabel12.Text = "9999.99"
        Me.U1HmiLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.U1Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U1Label25.Location = New System.Drawing.Point(438, 112)
        Me.U1Label25.Name = "U1Label25"
        Me.U1Label25.Size = New System.Drawing.Size(180, 20)
        Me.U1Label25.TabIndex = 253
        Me.U1Label25.Text = "Ambient Temp"
        Me.U1Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.U2Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U2Label26.Location = New System.Drawing.Point(682, 92)
        Me.U2Label26.Name = "U2Label26"
        Me.U2Label26.Size = New System.Drawing.Size(56, 20)
        Me.U2Label26.TabIndex = 252
        Me.U2Label26.Text = "PSIA"
        Me.U2Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.U2HmiLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U2HmiLabel14.ForeColor = System.Drawing.Color.MediumBlue
        Me.U2HmiLabel14.IOS = Nothing
        Me.U2HmiLabel14.Location = New System.Drawing.Point(586, 92)
        Me.U2HmiLabel14.Name = "U2HmiLabel14"
        Me.U2HmiLabel14.Size = New System.Drawing.Size(92, 20)
        Me.U2HmiLabel14.TabIndex = 251
        Me.U2HmiLabel14.TagNameToRead = "T.Unit.Data.AmbientPressure.Value"
        Me.U2HmiLabel14.Text = "9999.99"
        Me.U2HmiLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.U2Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U2Label29.Location = New System.Drawing.Point(438, 92)
        Me.U2Label29.Name = "U2Label29"
        Me.U2Label29.Size = New System.Drawing.Size(180, 20)
        Me.U2Label29.TabIndex = 250
        Me.U2Label29.Text = "Ambient Pressure"
        Me.U2Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.U1Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U1Label30.Location = New System.Drawing.Point(684, 130)
        Me.U1Label30.Name = "U1Label30"
        Me.U1Label30.Size = New System.Drawing.Size(56, 20)
        Me.U1Label30.TabIndex = 258
        Me.U1Label30.Text = "%"
        Me.U1Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.U1HmiLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U1HmiLabel15.ForeColor = System.Drawing.Color.MediumBlue
        Me.U1HmiLabel15.IOS = Nothing
        Me.U1HmiLabel15.Location = New System.Drawing.Point(586, 132)
        Me.U1HmiLabel15.Name = "U1HmiLabel15"
        Me.U1HmiLabel15.Size = New System.Drawing.Size(92, 20)
        Me.U1HmiLabel15.TabIndex = 257
        Me.U1HmiLabel15.TagNameToRead = "T.CEMS.Status.AmbientHumidity.Value"
        Me.U1HmiLabel15.Text = "9999.99"
        Me.U1HmiLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.U1Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U1Label31.Location = New System.Drawing.Point(438, 132)
        Me.U1Label31.Name = "U1Label31"
        Me.U1Label31.Size = New System.Drawing.Size(180, 20)
        Me.U1Label31.TabIndex = 256
        Me.U1Label31.Text = "Ambient Humidity"
        Me.U1Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiMultiStateLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel12.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel12.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel12.IOS = Nothing
        Me.HmiMultiStateLabel12.Location = New System.Drawing.Point(309, 362)
        Me.HmiMultiStateLabel12.Name = "HmiMultiStateLabel12"
        Me.HmiMultiStateLabel12.Size = New System.Drawing.Size(180, 16)
    End Sub
End Class
