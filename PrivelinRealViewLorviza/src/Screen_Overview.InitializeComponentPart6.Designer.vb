Partial Class Screen_Overview
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim HmiMultiStateLabelStateDefinition0 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition3 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition4 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition5 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition6 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition9 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition10 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition11 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition12 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition13 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition14 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition15 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition16 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition17 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition18 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition19 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition20 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition21 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition22 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition23 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition24 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition25 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition26 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition27 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition28 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition29 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition30 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition31 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition32 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition33 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition34 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition35 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition36 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition37 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition38 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition39 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition40 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition41 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition42 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition43 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition44 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition45 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition46 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition47 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition48 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelStateDefinition49 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        HmiMultiStateLabelStateDefinition0.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition0.ForeColor = System.Drawing.SystemColors.ControlText
        HmiMultiStateLabelStateDefinition0.TagValue = "0"
        HmiMultiStateLabelStateDefinition0.Text = "STACK IN SERVICE"
        HmiMultiStateLabelStateDefinition1.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition1.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelStateDefinition1.TagValue = "1"
        HmiMultiStateLabelStateDefinition1.Text = "STACK OUT OF SERVICE"
        HmiMultiStateLabelStateDefinition2.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition2.Flash = True
        HmiMultiStateLabelStateDefinition2.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition2.TagValue = "2"
        HmiMultiStateLabelStateDefinition2.Text = "STACK NOX – CO ZERO / O2 SPAN VALVE ON"
        HmiMultiStateLabelStateDefinition3.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition3.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition3.TagValue = "3"
        HmiMultiStateLabelStateDefinition3.Text = "STACK NOX – CO ZERO / O2 SPAN CAL READ"
        HmiMultiStateLabelStateDefinition4.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition4.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition4.TagValue = "4"
        HmiMultiStateLabelStateDefinition4.Text = "STACK O2 ZERO / LOW NOX – LOW CO SPAN VALVE ON"
        HmiMultiStateLabelStateDefinition5.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition5.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition5.TagValue = "5"
        HmiMultiStateLabelStateDefinition5.Text = "STACK O2 ZERO / LOW NOX – LOW CO SPAN CAL READ"
        HmiMultiStateLabelStateDefinition6.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition6.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition6.TagValue = "6"
        HmiMultiStateLabelStateDefinition6.Text = "STACK HIGH NOX – HIGH CO SPAN VALVE ON"
        HmiMultiStateLabelStateDefinition7.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition7.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition7.TagValue = "7"
        HmiMultiStateLabelStateDefinition7.Text = "STACK HIGH NOX – HIGH CO SPAN CAL READ"
        HmiMultiStateLabelStateDefinition8.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition8.ForeColor = System.Drawing.SystemColors.ControlText
        HmiMultiStateLabelStateDefinition8.TagValue = "8"
        HmiMultiStateLabelStateDefinition8.Text = "STACK CAL COMPLETE"
        HmiMultiStateLabelStateDefinition9.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition9.ForeColor = System.Drawing.SystemColors.ControlText
        HmiMultiStateLabelStateDefinition9.TagValue = "9"
        HmiMultiStateLabelStateDefinition9.Text = "STACK CAL DONE DELAY"
        HmiMultiStateLabelStateDefinition10.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition10.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition10.TagValue = "10"
        HmiMultiStateLabelStateDefinition10.Text = "STACK BACKFLUSH MODE"
        HmiMultiStateLabelStateDefinition11.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition11.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition11.TagValue = "11"
        HmiMultiStateLabelStateDefinition11.Text = "STACK RETURN TO SERVICE DELAY"
        HmiMultiStateLabelStateDefinition12.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition12.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelStateDefinition12.TagValue = "12"
        HmiMultiStateLabelStateDefinition12.Text = "STACK LOW NOX LOW CGA VALVE ON"
        HmiMultiStateLabelStateDefinition13.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition13.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition13.TagValue = "13"
        HmiMultiStateLabelStateDefinition13.Text = "STACK LOW NOX MID CGA VALVE ON"
        HmiMultiStateLabelStateDefinition14.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition14.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition14.TagValue = "14"
        HmiMultiStateLabelStateDefinition14.Text = "STACK HIGH NOX LOW LINEARITY VALVE ON"
        HmiMultiStateLabelStateDefinition15.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition15.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition15.TagValue = "15"
        HmiMultiStateLabelStateDefinition15.Text = "STACK HIGH NOX MID LINEARITY VALVE ON"
        HmiMultiStateLabelStateDefinition16.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition16.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition16.TagValue = "16"
        HmiMultiStateLabelStateDefinition16.Text = "STACK HIGH NOX HIGH LINEARITY VALVE ON"
        HmiMultiStateLabelStateDefinition17.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition17.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition17.TagValue = "17"
        HmiMultiStateLabelStateDefinition17.Text = "STACK LOW CO LOW CGA VALVE ON"
        HmiMultiStateLabelStateDefinition18.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition18.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition18.TagValue = "18"
        HmiMultiStateLabelStateDefinition18.Text = "STACK LOW CO MID CGA VALVE ON"
        HmiMultiStateLabelStateDefinition19.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition19.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition19.TagValue = "19"
        HmiMultiStateLabelStateDefinition19.Text = "STACK O2 LOW LINEARITY VALVE ON"
        HmiMultiStateLabelStateDefinition20.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition20.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition20.TagValue = "20"
        HmiMultiStateLabelStateDefinition20.Text = "STACK O2 MID LINEARITY VALVE ON"
        HmiMultiStateLabelStateDefinition21.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition21.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition21.TagValue = "21"
        HmiMultiStateLabelStateDefinition21.Text = "STACK O2 HIGH LINEARITY VALVE ON"
        HmiMultiStateLabelStateDefinition22.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition22.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition22.TagValue = "22"
        HmiMultiStateLabelStateDefinition22.Text = "STACK HIGH CO LOW CGA VALVE ON"
        HmiMultiStateLabelStateDefinition23.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition23.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition23.TagValue = "23"
        HmiMultiStateLabelStateDefinition23.Text = "STACK HIGH CO MID CGA VALVE ON"
        HmiMultiStateLabelStateDefinition24.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition24.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelStateDefinition24.TagValue = "24"
        HmiMultiStateLabelStateDefinition24.Text = "SPARE"
        HmiMultiStateLabelStateDefinition25.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition25.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition25.TagValue = "25"
        HmiMultiStateLabelStateDefinition25.Text = "SPARE"
        HmiMultiStateLabelStateDefinition26.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition26.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition26.TagValue = "26"
        HmiMultiStateLabelStateDefinition26.Text = "SPARE"
        HmiMultiStateLabelStateDefinition27.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition27.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition27.TagValue = "27"
        HmiMultiStateLabelStateDefinition27.Text = "SPARE"
        HmiMultiStateLabelStateDefinition28.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition28.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition28.TagValue = "28"
        HmiMultiStateLabelStateDefinition28.Text = "SPARE"
        HmiMultiStateLabelStateDefinition29.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition29.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition29.TagValue = "29"
        HmiMultiStateLabelStateDefinition29.Text = "SPARE"
        HmiMultiStateLabelStateDefinition30.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition30.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition30.TagValue = "30"
        HmiMultiStateLabelStateDefinition30.Text = "STACK LINEARITY/CGA LOW 1 VALVE ON"
        HmiMultiStateLabelStateDefinition31.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition31.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition31.TagValue = "31"
        HmiMultiStateLabelStateDefinition31.Text = "STACK LINEARITY/CGA LOW 1 READ"
        HmiMultiStateLabelStateDefinition32.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition32.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition32.TagValue = "32"
        HmiMultiStateLabelStateDefinition32.Text = "STACK LINEARITY/CGA MID 1 VALVE ON"
        HmiMultiStateLabelStateDefinition33.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition33.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition33.TagValue = "33"
        HmiMultiStateLabelStateDefinition33.Text = "STACK LINEARITY/CGA MID 1 READ"
        HmiMultiStateLabelStateDefinition34.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition34.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition34.TagValue = "34"
        HmiMultiStateLabelStateDefinition34.Text = "STACK LINEARITY/CGA HIGH 1 VALVE ON"
        HmiMultiStateLabelStateDefinition35.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition35.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition35.TagValue = "35"
        HmiMultiStateLabelStateDefinition35.Text = "STACK LINEARITY/CGA HIGH 1 READ"
        HmiMultiStateLabelStateDefinition36.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition36.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition36.TagValue = "36"
        HmiMultiStateLabelStateDefinition36.Text = "STACK LINEARITY/CGA LOW 2 VALVE ON"
        HmiMultiStateLabelStateDefinition37.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition37.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelStateDefinition37.TagValue = "37"
        HmiMultiStateLabelStateDefinition37.Text = "STACK LINEARITY/CGA LOW 2 READ"
        HmiMultiStateLabelStateDefinition38.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition38.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelStateDefinition38.TagValue = "38"
        HmiMultiStateLabelStateDefinition38.Text = "STACK LINEARITY/CGA MID 2 VALVE ON"
        HmiMultiStateLabelStateDefinition39.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition39.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition39.TagValue = "39"
        HmiMultiStateLabelStateDefinition39.Text = "STACK LINEARITY/CGA MID 2 READ"
        HmiMultiStateLabelStateDefinition40.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition40.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition40.TagValue = "40"
        HmiMultiStateLabelStateDefinition40.Text = "STACK LINEARITY/CGA HIGH 2 VALVE ON"
        HmiMultiStateLabelStateDefinition41.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition41.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition41.TagValue = "41"
        HmiMultiStateLabelStateDefinition41.Text = "STACK LINEARITY/CGA HIGH 2 READ"
        HmiMultiStateLabelStateDefinition42.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition42.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition42.TagValue = "42"
        HmiMultiStateLabelStateDefinition42.Text = "STACK LINEARITY/CGA LOW 3 VALVE ON"
        HmiMultiStateLabelStateDefinition43.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition43.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelStateDefinition43.TagValue = "43"
        HmiMultiStateLabelStateDefinition43.Text = "STACK LINEARITY/CGA LOW 3 READ"
        HmiMultiStateLabelStateDefinition44.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition44.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelStateDefinition44.TagValue = "44"
        HmiMultiStateLabelStateDefinition44.Text = "STACK LINEARITY/CGA MID 3 VALVE ON"
        HmiMultiStateLabelStateDefinition45.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition45.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition45.TagValue = "45"
        HmiMultiStateLabelStateDefinition45.Text = "STACK LINEARITY/CGA MID 3 READ"
        HmiMultiStateLabelStateDefinition46.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition46.ForeColor = System.Drawing.Color.Blue
        HmiMultiStateLabelStateDefinition46.TagValue = "46"
        HmiMultiStateLabelStateDefinition46.Text = "STACK LINEARITY/CGA HIGH 3 VALVE ON"
        HmiMultiStateLabelStateDefinition47.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition47.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelStateDefinition47.TagValue = "47"
        HmiMultiStateLabelStateDefinition47.Text = "STACK LINEARITY/CGA HIGH 3 READ"
        HmiMultiStateLabelStateDefinition48.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition48.ForeColor = System.Drawing.SystemColors.ControlText
        HmiMultiStateLabelStateDefinition48.TagValue = "48"
        HmiMultiStateLabelStateDefinition48.Text = "STACK LINEARITY/CGA COMPLETE"
        HmiMultiStateLabelStateDefinition49.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelStateDefinition49.ForeColor = System.Drawing.SystemColors.ControlText
        HmiMultiStateLabelStateDefinition49.TagValue = "49"
        HmiMultiStateLabelStateDefinition49.Text = "STACK LINEARITY/CGA DONE DELAY"
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition0)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition1)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition2)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition3)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition4)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition5)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition6)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition7)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition8)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition9)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition10)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition11)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition12)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition13)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition14)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition15)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition16)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition17)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition18)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition19)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition20)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition21)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition22)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition23)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition24)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition25)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition26)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition27)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition28)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition29)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition30)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition31)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition32)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition33)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition34)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition35)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition36)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition37)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition38)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition39)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition40)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition41)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition42)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition43)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition44)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition45)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition46)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition47)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition48)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabelStateDefinition49)
        Me.HmiMultiStateLabel22.TabIndex = 300
        Me.HmiMultiStateLabel22.TagNameToRead = "T.Stack.Status.StackStatus"
        Me.HmiMultiStateLabel22.Text = "Stack Status"
        Me.HmiMultiStateLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLatchButton3
        '
        Me.HmiLatchButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton3.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton3.IOS = Nothing
        Me.HmiLatchButton3.IsCheckedOnReadTrue = True
        Me.HmiLatchButton3.Location = New System.Drawing.Point(12, 701)
        Me.HmiLatchButton3.Name = "HmiLatchButton3"
        Me.HmiLatchButton3.Size = New System.Drawing.Size(132, 24)
        Me.HmiLatchButton3.TabIndex = 301
        Me.HmiLatchButton3.TagNameToRead = "T.Stack.Status.PumpOn"
        Me.HmiLatchButton3.TagNameToWrite = "T.Stack.Control.PumpOn"
        Me.HmiLatchButton3.Text = "** Pump ON/OFF **"
        Me.HmiLatchButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton3.TextForFalseValue = "Pump On"
        Me.HmiLatchButton3.TextForTrueValue = "**Pump Off **"
        Me.HmiLatchButton3.ValueToWriteOnUncheck = "1"
        '
        'Screen_Overview
        '
        Me.Controls.Add(Me.HmiLatchButton3)
        Me.Controls.Add(Me.HmiMultiStateLabel22)
        Me.Controls.Add(Me.HmiLabel12)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.U1HmiMultiStateLabel20)
        Me.Controls.Add(Me.U1Label46)
        Me.Controls.Add(Me.U1HmiLabel23)
        Me.Controls.Add(Me.U1Label47)
        Me.Controls.Add(Me.HmiMultiStateLabel19)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.HmiLabel22)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.HmiMultiStateLabel18)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.HmiLabel21)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.HmiMultiStateLabel17)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.HmiLabel20)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.HmiMultiStateLabel16)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.HmiLabel19)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.HmiMultiStateLabel14)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.HmiLabel18)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.HmiMultiStateLabel13)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.HmiLabel17)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.HmiMultiStateLabel12)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.HmiLabel16)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.U1Label30)
        Me.Controls.Add(Me.U1HmiLabel15)
        Me.Controls.Add(Me.U1Label31)
        Me.Controls.Add(Me.U1Label24)
        Me.Controls.Add(Me.U1HmiLabel12)
        Me.Controls.Add(Me.U1Label25)
        Me.Controls.Add(Me.U2Label26)
        Me.Controls.Add(Me.U2HmiLabel14)
        Me.Controls.Add(Me.U2Label29)
        Me.Controls.Add(Me.HmiMultiStateLabel11)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.HmiLabel11)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.HmiMultiStateLabel10)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.HmiLabel10)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.HmiMultiStateLabel7)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.HmiLabel9)
        Me.Controls.Add(Me.HmiLabel8)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.HmiMultiStateLabel6)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.HmiLabel7)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.HmiLabel2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.HmiMultiStateLabel3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.HmiLabel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.HmiMultiStateLabel15)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.HmiLabel13)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.HmiLatchButton5)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.HmiMultiStateLabel9)
        Me.Controls.Add(Me.HmiMultiStateLabel8)
        Me.Controls.Add(Me.HmiMultiStateLabel5)
        Me.Controls.Add(Me.HmiMultiStateLabel4)
        Me.Controls.Add(Me.HmiTimeLabel1)
        Me.Controls.Add(Me.HmiMultiStateLabel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.HmiMultiStateLabel2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.HmiLabel6)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.HmiLabel5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.HmiLabel4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.HmiLabel3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ScreenTitle)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Screen_Overview"
        Me.Size = New System.Drawing.Size(875, 801)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
