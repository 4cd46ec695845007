Partial Public Class Screen_Overview
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim HmiMultiStateLabel7_State1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State3 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State4 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State5 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State6 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State9 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State10 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State11 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State12 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State13 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State14 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State15 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State16 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State17 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State18 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State19 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State20 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State21 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel7_State22 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State3 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State4 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State5 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State6 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State9 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State10 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State11 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State12 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State13 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State14 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State15 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State16 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State17 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State18 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State19 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State20 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State21 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel8_State22 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State3 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State4 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State5 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State6 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State9 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State10 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State11 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State12 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State13 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State14 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State15 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State16 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State17 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State18 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State19 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State20 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State21 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel12_State22 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel14_State1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel14_State2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State3 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State4 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State5 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State6 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State9 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State10 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State11 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State12 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State13 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State14 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State15 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State16 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State17 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State18 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State19 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State20 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State21 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabel18_State22 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        '
        'Label4
        '
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel4
        '
        Me.HmiLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel4.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel4.IOS = Nothing
        Me.HmiLabel4.Location = New System.Drawing.Point(204, 176)
        Me.HmiLabel4.Name = "HmiLabel4"
        Me.HmiLabel4.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel4.TabIndex = 279
        Me.HmiLabel4.TagNameToRead = "T.Unit.Data.WaterInjFlow.Value"
        Me.HmiLabel4.Text = "9999.99"
        Me.HmiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(180, 20)
        Me.Label6.TabIndex = 278
        Me.Label6.Text = "Water Injection Flow"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel7
        '
        Me.HmiMultiStateLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel7.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel7.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel7.IOS = Nothing
        Me.HmiMultiStateLabel7.Location = New System.Drawing.Point(348, 240)
        Me.HmiMultiStateLabel7.Name = "HmiMultiStateLabel7"
        Me.HmiMultiStateLabel7.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabel7_State1.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State1.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabel7_State1.TagValue = "0"
        HmiMultiStateLabel7_State1.Text = "Good"
        HmiMultiStateLabel7_State2.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State2.Flash = True
        HmiMultiStateLabel7_State2.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel7_State2.TagValue = "11"
        HmiMultiStateLabel7_State2.Text = "Out of control"
        HmiMultiStateLabel7_State3.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State3.Flash = True
        HmiMultiStateLabel7_State3.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel7_State3.TagValue = "12"
        HmiMultiStateLabel7_State3.Text = "Out of control"
        HmiMultiStateLabel7_State4.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State4.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel7_State4.TagValue = "13"
        HmiMultiStateLabel7_State4.Text = "Process Down"
        HmiMultiStateLabel7_State5.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State5.Flash = True
        HmiMultiStateLabel7_State5.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel7_State5.TagValue = "14"
        HmiMultiStateLabel7_State5.Text = "Cal Check In Progress"
        HmiMultiStateLabel7_State6.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State6.Flash = True
        HmiMultiStateLabel7_State6.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel7_State6.TagValue = "15"
        HmiMultiStateLabel7_State6.Text = "Maintenance"
        HmiMultiStateLabel7_State7.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State7.Flash = True
        HmiMultiStateLabel7_State7.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel7_State7.TagValue = "16"
        HmiMultiStateLabel7_State7.Text = "Analyzer Malfunction"
        HmiMultiStateLabel7_State8.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State8.Flash = True
        HmiMultiStateLabel7_State8.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel7_State8.TagValue = "17"
        HmiMultiStateLabel7_State8.Text = "Analyzer Malfunction"
        HmiMultiStateLabel7_State9.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State9.Flash = True
        HmiMultiStateLabel7_State9.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel7_State9.TagValue = "18"
        HmiMultiStateLabel7_State9.Text = "Error: MC18"
        HmiMultiStateLabel7_State10.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State10.Flash = True
        HmiMultiStateLabel7_State10.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel7_State10.TagValue = "19"
        HmiMultiStateLabel7_State10.Text = "Sample Handling Fault"
        HmiMultiStateLabel7_State11.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State11.Flash = True
        HmiMultiStateLabel7_State11.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel7_State11.TagValue = "20"
        HmiMultiStateLabel7_State11.Text = "Maintenance"
        HmiMultiStateLabel7_State12.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State12.Flash = True
        HmiMultiStateLabel7_State12.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel7_State12.TagValue = "21"
        HmiMultiStateLabel7_State12.Text = "Error: MC21"
        HmiMultiStateLabel7_State13.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State13.Flash = True
        HmiMultiStateLabel7_State13.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel7_State13.TagValue = "23"
        HmiMultiStateLabel7_State13.Text = "Process Down - Share"
        HmiMultiStateLabel7_State14.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State14.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel7_State14.TagValue = "24"
        HmiMultiStateLabel7_State14.Text = "Share - other train in cal"
        HmiMultiStateLabel7_State15.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State15.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel7_State15.TagValue = "25"
        HmiMultiStateLabel7_State15.Text = "Backflush"
        HmiMultiStateLabel7_State16.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State16.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel7_State16.TagValue = "29"
        HmiMultiStateLabel7_State16.Text = "Process Down - cal in progress"
        HmiMultiStateLabel7_State17.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State17.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel7_State17.TagValue = "30"
        HmiMultiStateLabel7_State17.Text = "Share"
        HmiMultiStateLabel7_State18.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State18.Flash = True
        HmiMultiStateLabel7_State18.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel7_State18.TagValue = "31"
        HmiMultiStateLabel7_State18.Text = "Out Of Range"
        HmiMultiStateLabel7_State19.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State19.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel7_State19.TagValue = "32"
        HmiMultiStateLabel7_State19.Text = "Process Down - out of range"
        HmiMultiStateLabel7_State20.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State20.Flash = True
        HmiMultiStateLabel7_State20.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel7_State20.TagValue = "33"
        HmiMultiStateLabel7_State20.Text = "Data Not QA"
        HmiMultiStateLabel7_State21.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State21.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel7_State21.TagValue = "35"
        HmiMultiStateLabel7_State21.Text = "Replaced with 200%"
        HmiMultiStateLabel7_State22.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel7_State22.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel7_State22.TagValue = "36"
        HmiMultiStateLabel7_State22.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State1)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State2)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State3)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State4)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State5)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State6)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State7)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State8)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State9)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State10)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State11)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State12)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State13)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State14)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State15)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State16)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State17)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State18)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State19)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State20)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State21)
        Me.HmiMultiStateLabel7.States.Add(HmiMultiStateLabel7_State22)
        Me.HmiMultiStateLabel7.TabIndex = 285
        Me.HmiMultiStateLabel7.TagNameToRead = "T.Unit.Data.ShelterTemp.MC"
        Me.HmiMultiStateLabel7.Text = "<monitor code>"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(272, 236)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 20)
        Me.Label7.TabIndex = 284
        Me.Label7.Text = "°F"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel7
        '
        Me.HmiLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel7.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel7.IOS = Nothing
        Me.HmiLabel7.Location = New System.Drawing.Point(188, 236)
        Me.HmiLabel7.Name = "HmiLabel7"
        Me.HmiLabel7.Size = New System.Drawing.Size(80, 20)
        Me.HmiLabel7.TabIndex = 283
        Me.HmiLabel7.TagNameToRead = "T.Unit.Data.ShelterTemp.Value"
        Me.HmiLabel7.Text = "9999.99"
        Me.HmiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(4, 236)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(180, 20)
        Me.Label13.TabIndex = 282
        Me.Label13.Text = "Shelter Temperature"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel8
        '
        Me.HmiMultiStateLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel8.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel8.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel8.IOS = Nothing
        Me.HmiMultiStateLabel8.Location = New System.Drawing.Point(348, 116)
        Me.HmiMultiStateLabel8.Name = "HmiMultiStateLabel8"
        Me.HmiMultiStateLabel8.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabel8_State1.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State1.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabel8_State1.TagValue = "0"
        HmiMultiStateLabel8_State1.Text = "Good"
        HmiMultiStateLabel8_State2.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State2.Flash = True
        HmiMultiStateLabel8_State2.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel8_State2.TagValue = "11"
        HmiMultiStateLabel8_State2.Text = "Out of control"
        HmiMultiStateLabel8_State3.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State3.Flash = True
        HmiMultiStateLabel8_State3.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel8_State3.TagValue = "12"
        HmiMultiStateLabel8_State3.Text = "Out of control"
        HmiMultiStateLabel8_State4.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State4.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel8_State4.TagValue = "13"
        HmiMultiStateLabel8_State4.Text = "Process Down"
        HmiMultiStateLabel8_State5.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State5.Flash = True
        HmiMultiStateLabel8_State5.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel8_State5.TagValue = "14"
        HmiMultiStateLabel8_State5.Text = "Cal Check In Progress"
        HmiMultiStateLabel8_State6.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State6.Flash = True
        HmiMultiStateLabel8_State6.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel8_State6.TagValue = "15"
        HmiMultiStateLabel8_State6.Text = "Maintenance"
        HmiMultiStateLabel8_State7.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State7.Flash = True
        HmiMultiStateLabel8_State7.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel8_State7.TagValue = "16"
        HmiMultiStateLabel8_State7.Text = "Analyzer Malfunction"
        HmiMultiStateLabel8_State8.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State8.Flash = True
        HmiMultiStateLabel8_State8.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel8_State8.TagValue = "17"
        HmiMultiStateLabel8_State8.Text = "Analyzer Malfunction"
        HmiMultiStateLabel8_State9.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State9.Flash = True
        HmiMultiStateLabel8_State9.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel8_State9.TagValue = "18"
        HmiMultiStateLabel8_State9.Text = "Error: MC18"
        HmiMultiStateLabel8_State10.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State10.Flash = True
        HmiMultiStateLabel8_State10.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel8_State10.TagValue = "19"
        HmiMultiStateLabel8_State10.Text = "Sample Handling Fault"
        HmiMultiStateLabel8_State11.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State11.Flash = True
        HmiMultiStateLabel8_State11.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel8_State11.TagValue = "20"
        HmiMultiStateLabel8_State11.Text = "Maintenance"
        HmiMultiStateLabel8_State12.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State12.Flash = True
        HmiMultiStateLabel8_State12.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel8_State12.TagValue = "21"
        HmiMultiStateLabel8_State12.Text = "Error: MC21"
        HmiMultiStateLabel8_State13.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State13.Flash = True
        HmiMultiStateLabel8_State13.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel8_State13.TagValue = "23"
        HmiMultiStateLabel8_State13.Text = "Process Down - Share"
        HmiMultiStateLabel8_State14.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State14.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel8_State14.TagValue = "24"
        HmiMultiStateLabel8_State14.Text = "Share - other train in cal"
        HmiMultiStateLabel8_State15.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State15.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel8_State15.TagValue = "25"
        HmiMultiStateLabel8_State15.Text = "Backflush"
        HmiMultiStateLabel8_State16.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State16.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel8_State16.TagValue = "29"
        HmiMultiStateLabel8_State16.Text = "Process Down - cal in progress"
        HmiMultiStateLabel8_State17.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State17.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel8_State17.TagValue = "30"
        HmiMultiStateLabel8_State17.Text = "Share"
        HmiMultiStateLabel8_State18.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State18.Flash = True
        HmiMultiStateLabel8_State18.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel8_State18.TagValue = "31"
        HmiMultiStateLabel8_State18.Text = "Out Of Range"
        HmiMultiStateLabel8_State19.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State19.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel8_State19.TagValue = "32"
        HmiMultiStateLabel8_State19.Text = "Process Down - out of range"
        HmiMultiStateLabel8_State20.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State20.Flash = True
        HmiMultiStateLabel8_State20.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel8_State20.TagValue = "33"
        HmiMultiStateLabel8_State20.Text = "Data Not QA"
        HmiMultiStateLabel8_State21.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State21.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel8_State21.TagValue = "35"
        HmiMultiStateLabel8_State21.Text = "Replaced with 200%"
        HmiMultiStateLabel8_State22.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel8_State22.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel8_State22.TagValue = "36"
        HmiMultiStateLabel8_State22.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State1)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State2)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State3)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State4)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State5)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State6)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State7)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State8)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State9)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State10)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State11)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State12)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State13)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State14)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State15)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State16)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State17)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State18)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State19)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State20)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State21)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabel8_State22)
        Me.HmiMultiStateLabel8.TabIndex = 289
        Me.HmiMultiStateLabel8.TagNameToRead = "T.SCR.O2.MC"
        Me.HmiMultiStateLabel8.Text = "<monitor code>"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(272, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 20)
        Me.Label14.TabIndex = 288
        Me.Label14.Text = "%"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel10
        '
        Me.HmiLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel10.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel10.IOS = Nothing
        Me.HmiLabel10.Location = New System.Drawing.Point(204, 112)
        Me.HmiLabel10.Name = "HmiLabel10"
        Me.HmiLabel10.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel10.TabIndex = 287
        Me.HmiLabel10.TagNameToRead = "T.SCR.O2.ValueNonCalCorrected"
        Me.HmiLabel10.Text = "9999.99"
        Me.HmiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(4, 112)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(180, 20)
        Me.Label21.TabIndex = 286
        Me.Label21.Text = "SCR Inlet O2"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel12
        '
        Me.HmiMultiStateLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel12.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel12.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel12.IOS = Nothing
        Me.HmiMultiStateLabel12.Location = New System.Drawing.Point(348, 96)
        Me.HmiMultiStateLabel12.Name = "HmiMultiStateLabel12"
        Me.HmiMultiStateLabel12.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabel12_State1.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State1.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabel12_State1.TagValue = "0"
        HmiMultiStateLabel12_State1.Text = "Good"
        HmiMultiStateLabel12_State2.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State2.Flash = True
        HmiMultiStateLabel12_State2.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel12_State2.TagValue = "11"
        HmiMultiStateLabel12_State2.Text = "Out of control"
        HmiMultiStateLabel12_State3.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State3.Flash = True
        HmiMultiStateLabel12_State3.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel12_State3.TagValue = "12"
        HmiMultiStateLabel12_State3.Text = "Out of control"
        HmiMultiStateLabel12_State4.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State4.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel12_State4.TagValue = "13"
        HmiMultiStateLabel12_State4.Text = "Process Down"
        HmiMultiStateLabel12_State5.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State5.Flash = True
        HmiMultiStateLabel12_State5.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel12_State5.TagValue = "14"
        HmiMultiStateLabel12_State5.Text = "Cal Check In Progress"
        HmiMultiStateLabel12_State6.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State6.Flash = True
        HmiMultiStateLabel12_State6.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel12_State6.TagValue = "15"
        HmiMultiStateLabel12_State6.Text = "Maintenance"
        HmiMultiStateLabel12_State7.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State7.Flash = True
        HmiMultiStateLabel12_State7.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel12_State7.TagValue = "16"
        HmiMultiStateLabel12_State7.Text = "Analyzer Malfunction"
        HmiMultiStateLabel12_State8.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State8.Flash = True
        HmiMultiStateLabel12_State8.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel12_State8.TagValue = "17"
        HmiMultiStateLabel12_State8.Text = "Analyzer Malfunction"
        HmiMultiStateLabel12_State9.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State9.Flash = True
        HmiMultiStateLabel12_State9.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel12_State9.TagValue = "18"
        HmiMultiStateLabel12_State9.Text = "Error: MC18"
        HmiMultiStateLabel12_State10.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State10.Flash = True
        HmiMultiStateLabel12_State10.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel12_State10.TagValue = "19"
        HmiMultiStateLabel12_State10.Text = "Sample Handling Fault"
        HmiMultiStateLabel12_State11.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State11.Flash = True
        HmiMultiStateLabel12_State11.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel12_State11.TagValue = "20"
        HmiMultiStateLabel12_State11.Text = "Maintenance"
        HmiMultiStateLabel12_State12.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State12.Flash = True
        HmiMultiStateLabel12_State12.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel12_State12.TagValue = "21"
        HmiMultiStateLabel12_State12.Text = "Error: MC21"
        HmiMultiStateLabel12_State13.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State13.Flash = True
        HmiMultiStateLabel12_State13.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel12_State13.TagValue = "23"
        HmiMultiStateLabel12_State13.Text = "Process Down - Share"
        HmiMultiStateLabel12_State14.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State14.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel12_State14.TagValue = "24"
        HmiMultiStateLabel12_State14.Text = "Share - other train in cal"
        HmiMultiStateLabel12_State15.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State15.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel12_State15.TagValue = "25"
        HmiMultiStateLabel12_State15.Text = "Backflush"
        HmiMultiStateLabel12_State16.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State16.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel12_State16.TagValue = "29"
        HmiMultiStateLabel12_State16.Text = "Process Down - cal in progress"
        HmiMultiStateLabel12_State17.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State17.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel12_State17.TagValue = "30"
        HmiMultiStateLabel12_State17.Text = "Share"
        HmiMultiStateLabel12_State18.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State18.Flash = True
        HmiMultiStateLabel12_State18.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel12_State18.TagValue = "31"
        HmiMultiStateLabel12_State18.Text = "Out Of Range"
        HmiMultiStateLabel12_State19.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State19.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel12_State19.TagValue = "32"
        HmiMultiStateLabel12_State19.Text = "Process Down - out of range"
        HmiMultiStateLabel12_State20.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State20.Flash = True
        HmiMultiStateLabel12_State20.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel12_State20.TagValue = "33"
        HmiMultiStateLabel12_State20.Text = "Data Not QA"
        HmiMultiStateLabel12_State21.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State21.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel12_State21.TagValue = "35"
        HmiMultiStateLabel12_State21.Text = "Replaced with 200%"
        HmiMultiStateLabel12_State22.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel12_State22.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel12_State22.TagValue = "36"
        HmiMultiStateLabel12_State22.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State1)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State2)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State3)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State4)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State5)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State6)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State7)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State8)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State9)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State10)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State11)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State12)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State13)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State14)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State15)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State16)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State17)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State18)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State19)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State20)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State21)
        Me.HmiMultiStateLabel12.States.Add(HmiMultiStateLabel12_State22)
        Me.HmiMultiStateLabel12.TabIndex = 293
        Me.HmiMultiStateLabel12.TagNameToRead = "T.SCR.NOx.MC"
        Me.HmiMultiStateLabel12.Text = "<monitor code>"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(272, 92)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 20)
        Me.Label22.TabIndex = 292
        Me.Label22.Text = "ppm"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel11
        '
        Me.HmiLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel11.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel11.IOS = Nothing
        Me.HmiLabel11.Location = New System.Drawing.Point(204, 92)
        Me.HmiLabel11.Name = "HmiLabel11"
        Me.HmiLabel11.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel11.TabIndex = 291
        Me.HmiLabel11.TagNameToRead = "T.SCR.NOx.ValueO2Corr"
        Me.HmiLabel11.Text = "9999.99"
        Me.HmiLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(4, 92)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(196, 20)
        Me.Label23.TabIndex = 290
        Me.Label23.Text = "SCR Inlet NOx (O2 Corrected)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HmiLatchButton2)
        Me.GroupBox1.Controls.Add(Me.HmiMomentaryButton1)
        Me.GroupBox1.Controls.Add(Me.HmiMomentaryButton2)
        Me.GroupBox1.Controls.Add(Me.HmiMomentaryButton3)
        Me.GroupBox1.Controls.Add(Me.HmiMultiStateLabel14)
        Me.GroupBox1.Location = New System.Drawing.Point(280, 428)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(270, 168)
        Me.GroupBox1.TabIndex = 294
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SCR Inlet"
        '
        'HmiLatchButton2
        '
        Me.HmiLatchButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton2.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton2.IOS = Nothing
        Me.HmiLatchButton2.IsCheckedOnReadTrue = True
        Me.HmiLatchButton2.Location = New System.Drawing.Point(16, 28)
        Me.HmiLatchButton2.Name = "HmiLatchButton2"
        Me.HmiLatchButton2.ResetMillisecondDelay = 0
        Me.HmiLatchButton2.ResetValueToWrite = ""
        Me.HmiLatchButton2.Size = New System.Drawing.Size(160, 24)
        Me.HmiLatchButton2.TabIndex = 0
        Me.HmiLatchButton2.TagNameToRead = "T.SCR.Status.OutOfService"
        Me.HmiLatchButton2.TagNameToWrite = "T.SCR.Control.OutOfService"
        Me.HmiLatchButton2.Text = "** Out of Service **"
        Me.HmiLatchButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton2.TextForFalseValue = "In Service"
        Me.HmiLatchButton2.TextForTrueValue = "** Out of Service **"
        Me.HmiLatchButton2.ValueToWriteOnUncheck = "1"
        '
        'HmiMomentaryButton1
        '
        Me.HmiMomentaryButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMomentaryButton1.IOS = Nothing
        Me.HmiMomentaryButton1.Location = New System.Drawing.Point(16, 60)
        Me.HmiMomentaryButton1.Name = "HmiMomentaryButton1"
        Me.HmiMomentaryButton1.ResetMillisecondDelay = 0
        Me.HmiMomentaryButton1.ResetValueToWrite = ""
        Me.HmiMomentaryButton1.Size = New System.Drawing.Size(160, 24)
        Me.HmiMomentaryButton1.TabIndex = 2
        Me.HmiMomentaryButton1.TagNameToRead = "T.SCR.Status.BackflushInProgress"
        Me.HmiMomentaryButton1.TagNameToWrite = "T.SCR.Control.StartBackflush"
        Me.HmiMomentaryButton1.Text = "Start Backflush"
        Me.HmiMomentaryButton1.TextForFalseValue = "Start Backflush"
        Me.HmiMomentaryButton1.TextForTrueValue = "Start Backflush"
        Me.HmiMomentaryButton1.ValueToWrite = "1"
        '
        'HmiMomentaryButton2
        '
        Me.HmiMomentaryButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMomentaryButton2.IOS = Nothing
        Me.HmiMomentaryButton2.Location = New System.Drawing.Point(184, 92)
        Me.HmiMomentaryButton2.Name = "HmiMomentaryButton2"
        Me.HmiMomentaryButton2.ResetMillisecondDelay = 0
        Me.HmiMomentaryButton2.ResetValueToWrite = ""
        Me.HmiMomentaryButton2.Size = New System.Drawing.Size(70, 24)
        Me.HmiMomentaryButton2.TabIndex = 4
        Me.HmiMomentaryButton2.TagNameToRead = ""
        Me.HmiMomentaryButton2.TagNameToWrite = "T.SCR.Control.AbortCal"
        Me.HmiMomentaryButton2.Text = "Abort Cal"
        Me.HmiMomentaryButton2.TextForFalseValue = ""
        Me.HmiMomentaryButton2.TextForTrueValue = ""
        Me.HmiMomentaryButton2.ValueToWrite = "1"
        '
        'HmiMomentaryButton3
        '
        Me.HmiMomentaryButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMomentaryButton3.IOS = Nothing
        Me.HmiMomentaryButton3.Location = New System.Drawing.Point(16, 92)
        Me.HmiMomentaryButton3.Name = "HmiMomentaryButton3"
        Me.HmiMomentaryButton3.ResetMillisecondDelay = 0
        Me.HmiMomentaryButton3.ResetValueToWrite = ""
        Me.HmiMomentaryButton3.Size = New System.Drawing.Size(160, 24)
        Me.HmiMomentaryButton3.TabIndex = 3
        Me.HmiMomentaryButton3.TagNameToRead = "T.SCR.Status.CalCheckInProgress"
        Me.HmiMomentaryButton3.TagNameToWrite = "T.SCR.Control.StartCal"
        Me.HmiMomentaryButton3.Text = "Start Calibration"
        Me.HmiMomentaryButton3.TextForFalseValue = "Start Calibration"
        Me.HmiMomentaryButton3.TextForTrueValue = "Start Calibration"
        Me.HmiMomentaryButton3.ValueToWrite = "1"
        '
        'HmiMultiStateLabel14
        '
        Me.HmiMultiStateLabel14.AutoSize = True
        Me.HmiMultiStateLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel14.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel14.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel14.IOS = Nothing
        Me.HmiMultiStateLabel14.Location = New System.Drawing.Point(16, 128)
        Me.HmiMultiStateLabel14.Name = "HmiMultiStateLabel14"
        Me.HmiMultiStateLabel14.Size = New System.Drawing.Size(241, 13)
        HmiMultiStateLabel14_State1.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel14_State1.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel14_State1.TagValue = "0"
        HmiMultiStateLabel14_State1.Text = "No Calibration Check In Progress"
        HmiMultiStateLabel14_State2.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel14_State2.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabel14_State2.TagValue = "1"
        HmiMultiStateLabel14_State2.Text = "Calibration Check In Progress"
        Me.HmiMultiStateLabel14.States.Add(HmiMultiStateLabel14_State1)
        Me.HmiMultiStateLabel14.States.Add(HmiMultiStateLabel14_State2)
        Me.HmiMultiStateLabel14.TabIndex = 182
        Me.HmiMultiStateLabel14.TagNameToRead = "T.SCR.Status.CalCheckInProgress"
        Me.HmiMultiStateLabel14.Text = "SCR Inlet Calibration Check [In Progress]"
        '
        'HmiMultiStateLabel18
        '
        Me.HmiMultiStateLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel18.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel18.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel18.IOS = Nothing
        Me.HmiMultiStateLabel18.Location = New System.Drawing.Point(348, 280)
        Me.HmiMultiStateLabel18.Name = "HmiMultiStateLabel18"
        Me.HmiMultiStateLabel18.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabel18_State1.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State1.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabel18_State1.TagValue = "0"
        HmiMultiStateLabel18_State1.Text = "Good"
        HmiMultiStateLabel18_State2.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State2.Flash = True
        HmiMultiStateLabel18_State2.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel18_State2.TagValue = "11"
        HmiMultiStateLabel18_State2.Text = "Out of control"
        HmiMultiStateLabel18_State3.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State3.Flash = True
        HmiMultiStateLabel18_State3.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel18_State3.TagValue = "12"
        HmiMultiStateLabel18_State3.Text = "Out of control"
        HmiMultiStateLabel18_State4.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State4.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel18_State4.TagValue = "13"
        HmiMultiStateLabel18_State4.Text = "Process Down"
        HmiMultiStateLabel18_State5.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State5.Flash = True
        HmiMultiStateLabel18_State5.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel18_State5.TagValue = "14"
        HmiMultiStateLabel18_State5.Text = "Cal Check In Progress"
        HmiMultiStateLabel18_State6.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State6.Flash = True
        HmiMultiStateLabel18_State6.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel18_State6.TagValue = "15"
        HmiMultiStateLabel18_State6.Text = "Maintenance"
        HmiMultiStateLabel18_State7.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State7.Flash = True
        HmiMultiStateLabel18_State7.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel18_State7.TagValue = "16"
        HmiMultiStateLabel18_State7.Text = "Analyzer Malfunction"
        HmiMultiStateLabel18_State8.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State8.Flash = True
        HmiMultiStateLabel18_State8.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel18_State8.TagValue = "17"
        HmiMultiStateLabel18_State8.Text = "Analyzer Malfunction"
        HmiMultiStateLabel18_State9.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State9.Flash = True
        HmiMultiStateLabel18_State9.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel18_State9.TagValue = "18"
        HmiMultiStateLabel18_State9.Text = "Error: MC18"
        HmiMultiStateLabel18_State10.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State10.Flash = True
        HmiMultiStateLabel18_State10.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel18_State10.TagValue = "19"
        HmiMultiStateLabel18_State10.Text = "Sample Handling Fault"
        HmiMultiStateLabel18_State11.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State11.Flash = True
        HmiMultiStateLabel18_State11.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel18_State11.TagValue = "20"
        HmiMultiStateLabel18_State11.Text = "Maintenance"
        HmiMultiStateLabel18_State12.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State12.Flash = True
        HmiMultiStateLabel18_State12.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel18_State12.TagValue = "21"
        HmiMultiStateLabel18_State12.Text = "Error: MC21"
        HmiMultiStateLabel18_State13.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State13.Flash = True
        HmiMultiStateLabel18_State13.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel18_State13.TagValue = "23"
        HmiMultiStateLabel18_State13.Text = "Process Down - Share"
        HmiMultiStateLabel18_State14.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State14.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel18_State14.TagValue = "24"
        HmiMultiStateLabel18_State14.Text = "Share - other train in cal"
        HmiMultiStateLabel18_State15.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State15.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel18_State15.TagValue = "25"
        HmiMultiStateLabel18_State15.Text = "Backflush"
        HmiMultiStateLabel18_State16.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State16.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel18_State16.TagValue = "29"
        HmiMultiStateLabel18_State16.Text = "Process Down - cal in progress"
        HmiMultiStateLabel18_State17.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State17.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel18_State17.TagValue = "30"
        HmiMultiStateLabel18_State17.Text = "Share"
        HmiMultiStateLabel18_State18.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State18.Flash = True
        HmiMultiStateLabel18_State18.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel18_State18.TagValue = "31"
        HmiMultiStateLabel18_State18.Text = "Out Of Range"
        HmiMultiStateLabel18_State19.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State19.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel18_State19.TagValue = "32"
        HmiMultiStateLabel18_State19.Text = "Process Down - out of range"
        HmiMultiStateLabel18_State20.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State20.Flash = True
        HmiMultiStateLabel18_State20.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel18_State20.TagValue = "33"
        HmiMultiStateLabel18_State20.Text = "Data Not QA"
        HmiMultiStateLabel18_State21.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State21.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel18_State21.TagValue = "35"
        HmiMultiStateLabel18_State21.Text = "Replaced with 200%"
        HmiMultiStateLabel18_State22.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel18_State22.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel18_State22.TagValue = "36"
        HmiMultiStateLabel18_State22.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State1)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State2)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State3)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State4)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State5)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State6)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State7)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State8)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State9)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State10)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State11)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State12)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State13)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State14)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State15)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State16)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State17)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State18)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State19)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State20)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State21)
        Me.HmiMultiStateLabel18.States.Add(HmiMultiStateLabel18_State22)
        Me.HmiMultiStateLabel18.TabIndex = 306
        Me.HmiMultiStateLabel18.TagNameToRead = "T.Unit.Data.SCRInletHSLTemp.MC"
        Me.HmiMultiStateLabel18.Text = "<monitor code>"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(272, 276)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 20)
        Me.Label24.TabIndex = 305
        Me.Label24.Text = "°F"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel12
        '
        Me.HmiLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel12.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel12.IOS = Nothing
        Me.HmiLabel12.Location = New System.Drawing.Point(188, 276)
        Me.HmiLabel12.Name = "HmiLabel12"
        Me.HmiLabel12.Size = New System.Drawing.Size(80, 20)
        Me.HmiLabel12.TabIndex = 304
        Me.HmiLabel12.TagNameToRead = "T.Unit.Data.SCRInletHSLTemp.Value"
        Me.HmiLabel12.Text = "9999.99"
        Me.HmiLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(4, 276)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(180, 20)
        Me.Label25.TabIndex = 303
        Me.Label25.Text = "SCR Inlet HSL Temperature"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel19
        '
        Me.HmiMultiStateLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel19.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel19.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel19.IOS = Nothing
        Me.HmiMultiStateLabel19.Location = New System.Drawing.Point(348, 260)
        Me.HmiMultiStateLabel19.Name = "HmiMultiStateLabel19"
        Me.HmiMultiStateLabel19.Size = New System.Drawing.Size(180, 16)
    End Sub
    
End Class
