Partial Public Class Screen_Overview
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim HmiMultiStateLabel19_State1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State3 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State4 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State5 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State6 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State9 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State10 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State11 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State12 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State13 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State14 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State15 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State16 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State17 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State18 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State19 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State20 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State21 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel19_State22 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State3 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State4 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State5 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State6 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State9 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State10 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State11 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State12 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State13 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State14 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State15 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State16 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State17 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State18 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State19 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State20 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State21 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel21_State22 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State3 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State4 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State5 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State6 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State9 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State10 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State11 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State12 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State13 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State14 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State15 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State16 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State17 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State18 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State19 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State20 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State21 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiMultiStateLabel22_State22 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        HmiMultiStateLabel19_State1.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State1.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabel19_State1.TagValue = "0"
        HmiMultiStateLabel19_State1.Text = "Good"
        HmiMultiStateLabel19_State2.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State2.Flash = True
        HmiMultiStateLabel19_State2.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel19_State2.TagValue = "11"
        HmiMultiStateLabel19_State2.Text = "Out of control"
        HmiMultiStateLabel19_State3.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State3.Flash = True
        HmiMultiStateLabel19_State3.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel19_State3.TagValue = "12"
        HmiMultiStateLabel19_State3.Text = "Out of control"
        HmiMultiStateLabel19_State4.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State4.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel19_State4.TagValue = "13"
        HmiMultiStateLabel19_State4.Text = "Process Down"
        HmiMultiStateLabel19_State5.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State5.Flash = True
        HmiMultiStateLabel19_State5.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel19_State5.TagValue = "14"
        HmiMultiStateLabel19_State5.Text = "Cal Check In Progress"
        HmiMultiStateLabel19_State6.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State6.Flash = True
        HmiMultiStateLabel19_State6.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel19_State6.TagValue = "15"
        HmiMultiStateLabel19_State6.Text = "Maintenance"
        HmiMultiStateLabel19_State7.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State7.Flash = True
        HmiMultiStateLabel19_State7.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel19_State7.TagValue = "16"
        HmiMultiStateLabel19_State7.Text = "Analyzer Malfunction"
        HmiMultiStateLabel19_State8.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State8.Flash = True
        HmiMultiStateLabel19_State8.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel19_State8.TagValue = "17"
        HmiMultiStateLabel19_State8.Text = "Analyzer Malfunction"
        HmiMultiStateLabel19_State9.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State9.Flash = True
        HmiMultiStateLabel19_State9.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel19_State9.TagValue = "18"
        HmiMultiStateLabel19_State9.Text = "Error: MC18"
        HmiMultiStateLabel19_State10.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State10.Flash = True
        HmiMultiStateLabel19_State10.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel19_State10.TagValue = "19"
        HmiMultiStateLabel19_State10.Text = "Sample Handling Fault"
        HmiMultiStateLabel19_State11.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State11.Flash = True
        HmiMultiStateLabel19_State11.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel19_State11.TagValue = "20"
        HmiMultiStateLabel19_State11.Text = "Maintenance"
        HmiMultiStateLabel19_State12.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State12.Flash = True
        HmiMultiStateLabel19_State12.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel19_State12.TagValue = "21"
        HmiMultiStateLabel19_State12.Text = "Error: MC21"
        HmiMultiStateLabel19_State13.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State13.Flash = True
        HmiMultiStateLabel19_State13.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel19_State13.TagValue = "23"
        HmiMultiStateLabel19_State13.Text = "Process Down - Share"
        HmiMultiStateLabel19_State14.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State14.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel19_State14.TagValue = "24"
        HmiMultiStateLabel19_State14.Text = "Share - other train in cal"
        HmiMultiStateLabel19_State15.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State15.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel19_State15.TagValue = "25"
        HmiMultiStateLabel19_State15.Text = "Backflush"
        HmiMultiStateLabel19_State16.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State16.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel19_State16.TagValue = "29"
        HmiMultiStateLabel19_State16.Text = "Process Down - cal in progress"
        HmiMultiStateLabel19_State17.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State17.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel19_State17.TagValue = "30"
        HmiMultiStateLabel19_State17.Text = "Share"
        HmiMultiStateLabel19_State18.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State18.Flash = True
        HmiMultiStateLabel19_State18.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel19_State18.TagValue = "31"
        HmiMultiStateLabel19_State18.Text = "Out Of Range"
        HmiMultiStateLabel19_State19.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State19.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel19_State19.TagValue = "32"
        HmiMultiStateLabel19_State19.Text = "Process Down - out of range"
        HmiMultiStateLabel19_State20.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State20.Flash = True
        HmiMultiStateLabel19_State20.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel19_State20.TagValue = "33"
        HmiMultiStateLabel19_State20.Text = "Data Not QA"
        HmiMultiStateLabel19_State21.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State21.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel19_State21.TagValue = "35"
        HmiMultiStateLabel19_State21.Text = "Replaced with 200%"
        HmiMultiStateLabel19_State22.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel19_State22.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel19_State22.TagValue = "36"
        HmiMultiStateLabel19_State22.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State1)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State2)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State3)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State4)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State5)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State6)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State7)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State8)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State9)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State10)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State11)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State12)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State13)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State14)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State15)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State16)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State17)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State18)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State19)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State20)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State21)
        Me.HmiMultiStateLabel19.States.Add(HmiMultiStateLabel19_State22)
        Me.HmiMultiStateLabel19.TabIndex = 302
        Me.HmiMultiStateLabel19.TagNameToRead = "T.Unit.Data.SCRInletTemp.MC"
        Me.HmiMultiStateLabel19.Text = "<monitor code>"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(272, 256)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 20)
        Me.Label26.TabIndex = 301
        Me.Label26.Text = "°F"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel15
        '
        Me.HmiLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel15.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel15.IOS = Nothing
        Me.HmiLabel15.Location = New System.Drawing.Point(192, 256)
        Me.HmiLabel15.Name = "HmiLabel15"
        Me.HmiLabel15.Size = New System.Drawing.Size(76, 20)
        Me.HmiLabel15.TabIndex = 300
        Me.HmiLabel15.TagNameToRead = "T.Unit.Data.SCRInletTemp.Value"
        Me.HmiLabel15.Text = "9999.99"
        Me.HmiLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(4, 256)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(180, 20)
        Me.Label31.TabIndex = 299
        Me.Label31.Text = "SCR Inlet Temperature"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel21
        '
        Me.HmiMultiStateLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel21.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel21.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel21.IOS = Nothing
        Me.HmiMultiStateLabel21.Location = New System.Drawing.Point(348, 320)
        Me.HmiMultiStateLabel21.Name = "HmiMultiStateLabel21"
        Me.HmiMultiStateLabel21.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabel21_State1.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State1.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabel21_State1.TagValue = "0"
        HmiMultiStateLabel21_State1.Text = "Good"
        HmiMultiStateLabel21_State2.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State2.Flash = True
        HmiMultiStateLabel21_State2.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel21_State2.TagValue = "11"
        HmiMultiStateLabel21_State2.Text = "Out of control"
        HmiMultiStateLabel21_State3.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State3.Flash = True
        HmiMultiStateLabel21_State3.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel21_State3.TagValue = "12"
        HmiMultiStateLabel21_State3.Text = "Out of control"
        HmiMultiStateLabel21_State4.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State4.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel21_State4.TagValue = "13"
        HmiMultiStateLabel21_State4.Text = "Process Down"
        HmiMultiStateLabel21_State5.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State5.Flash = True
        HmiMultiStateLabel21_State5.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel21_State5.TagValue = "14"
        HmiMultiStateLabel21_State5.Text = "Cal Check In Progress"
        HmiMultiStateLabel21_State6.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State6.Flash = True
        HmiMultiStateLabel21_State6.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel21_State6.TagValue = "15"
        HmiMultiStateLabel21_State6.Text = "Maintenance"
        HmiMultiStateLabel21_State7.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State7.Flash = True
        HmiMultiStateLabel21_State7.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel21_State7.TagValue = "16"
        HmiMultiStateLabel21_State7.Text = "Analyzer Malfunction"
        HmiMultiStateLabel21_State8.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State8.Flash = True
        HmiMultiStateLabel21_State8.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel21_State8.TagValue = "17"
        HmiMultiStateLabel21_State8.Text = "Analyzer Malfunction"
        HmiMultiStateLabel21_State9.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State9.Flash = True
        HmiMultiStateLabel21_State9.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel21_State9.TagValue = "18"
        HmiMultiStateLabel21_State9.Text = "Error: MC18"
        HmiMultiStateLabel21_State10.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State10.Flash = True
        HmiMultiStateLabel21_State10.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel21_State10.TagValue = "19"
        HmiMultiStateLabel21_State10.Text = "Sample Handling Fault"
        HmiMultiStateLabel21_State11.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State11.Flash = True
        HmiMultiStateLabel21_State11.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel21_State11.TagValue = "20"
        HmiMultiStateLabel21_State11.Text = "Maintenance"
        HmiMultiStateLabel21_State12.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State12.Flash = True
        HmiMultiStateLabel21_State12.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel21_State12.TagValue = "21"
        HmiMultiStateLabel21_State12.Text = "Error: MC21"
        HmiMultiStateLabel21_State13.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State13.Flash = True
        HmiMultiStateLabel21_State13.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel21_State13.TagValue = "23"
        HmiMultiStateLabel21_State13.Text = "Process Down - Share"
        HmiMultiStateLabel21_State14.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State14.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel21_State14.TagValue = "24"
        HmiMultiStateLabel21_State14.Text = "Share - other train in cal"
        HmiMultiStateLabel21_State15.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State15.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel21_State15.TagValue = "25"
        HmiMultiStateLabel21_State15.Text = "Backflush"
        HmiMultiStateLabel21_State16.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State16.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel21_State16.TagValue = "29"
        HmiMultiStateLabel21_State16.Text = "Process Down - cal in progress"
        HmiMultiStateLabel21_State17.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State17.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel21_State17.TagValue = "30"
        HmiMultiStateLabel21_State17.Text = "Share"
        HmiMultiStateLabel21_State18.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State18.Flash = True
        HmiMultiStateLabel21_State18.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel21_State18.TagValue = "31"
        HmiMultiStateLabel21_State18.Text = "Out Of Range"
        HmiMultiStateLabel21_State19.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State19.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel21_State19.TagValue = "32"
        HmiMultiStateLabel21_State19.Text = "Process Down - out of range"
        HmiMultiStateLabel21_State20.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State20.Flash = True
        HmiMultiStateLabel21_State20.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel21_State20.TagValue = "33"
        HmiMultiStateLabel21_State20.Text = "Data Not QA"
        HmiMultiStateLabel21_State21.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State21.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel21_State21.TagValue = "35"
        HmiMultiStateLabel21_State21.Text = "Replaced with 200%"
        HmiMultiStateLabel21_State22.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel21_State22.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel21_State22.TagValue = "36"
        HmiMultiStateLabel21_State22.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State1)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State2)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State3)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State4)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State5)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State6)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State7)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State8)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State9)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State10)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State11)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State12)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State13)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State14)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State15)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State16)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State17)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State18)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State19)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State20)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State21)
        Me.HmiMultiStateLabel21.States.Add(HmiMultiStateLabel21_State22)
        Me.HmiMultiStateLabel21.TabIndex = 314
        Me.HmiMultiStateLabel21.TagNameToRead = "T.Unit.Data.ExhaustTemp.MC"
        Me.HmiMultiStateLabel21.Text = "<monitor code>"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(272, 316)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 20)
        Me.Label34.TabIndex = 313
        Me.Label34.Text = "°F"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel17
        '
        Me.HmiLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel17.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel17.IOS = Nothing
        Me.HmiLabel17.Location = New System.Drawing.Point(188, 316)
        Me.HmiLabel17.Name = "HmiLabel17"
        Me.HmiLabel17.Size = New System.Drawing.Size(80, 20)
        Me.HmiLabel17.TabIndex = 312
        Me.HmiLabel17.TagNameToRead = "T.Unit.Data.ExhaustTemp.Value"
        Me.HmiLabel17.Text = "9999.99"
        Me.HmiLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(4, 316)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(180, 20)
        Me.Label35.TabIndex = 311
        Me.Label35.Text = "Exhaust Gas Temperature"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel22
        '
        Me.HmiMultiStateLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel22.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel22.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel22.IOS = Nothing
        Me.HmiMultiStateLabel22.Location = New System.Drawing.Point(348, 300)
        Me.HmiMultiStateLabel22.Name = "HmiMultiStateLabel22"
        Me.HmiMultiStateLabel22.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabel22_State1.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State1.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabel22_State1.TagValue = "0"
        HmiMultiStateLabel22_State1.Text = "Good"
        HmiMultiStateLabel22_State2.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State2.Flash = True
        HmiMultiStateLabel22_State2.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel22_State2.TagValue = "11"
        HmiMultiStateLabel22_State2.Text = "Out of control"
        HmiMultiStateLabel22_State3.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State3.Flash = True
        HmiMultiStateLabel22_State3.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel22_State3.TagValue = "12"
        HmiMultiStateLabel22_State3.Text = "Out of control"
        HmiMultiStateLabel22_State4.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State4.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel22_State4.TagValue = "13"
        HmiMultiStateLabel22_State4.Text = "Process Down"
        HmiMultiStateLabel22_State5.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State5.Flash = True
        HmiMultiStateLabel22_State5.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel22_State5.TagValue = "14"
        HmiMultiStateLabel22_State5.Text = "Cal Check In Progress"
        HmiMultiStateLabel22_State6.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State6.Flash = True
        HmiMultiStateLabel22_State6.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel22_State6.TagValue = "15"
        HmiMultiStateLabel22_State6.Text = "Maintenance"
        HmiMultiStateLabel22_State7.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State7.Flash = True
        HmiMultiStateLabel22_State7.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel22_State7.TagValue = "16"
        HmiMultiStateLabel22_State7.Text = "Analyzer Malfunction"
        HmiMultiStateLabel22_State8.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State8.Flash = True
        HmiMultiStateLabel22_State8.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel22_State8.TagValue = "17"
        HmiMultiStateLabel22_State8.Text = "Analyzer Malfunction"
        HmiMultiStateLabel22_State9.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State9.Flash = True
        HmiMultiStateLabel22_State9.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel22_State9.TagValue = "18"
        HmiMultiStateLabel22_State9.Text = "Error: MC18"
        HmiMultiStateLabel22_State10.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State10.Flash = True
        HmiMultiStateLabel22_State10.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel22_State10.TagValue = "19"
        HmiMultiStateLabel22_State10.Text = "Sample Handling Fault"
        HmiMultiStateLabel22_State11.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State11.Flash = True
        HmiMultiStateLabel22_State11.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel22_State11.TagValue = "20"
        HmiMultiStateLabel22_State11.Text = "Maintenance"
        HmiMultiStateLabel22_State12.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State12.Flash = True
        HmiMultiStateLabel22_State12.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel22_State12.TagValue = "21"
        HmiMultiStateLabel22_State12.Text = "Error: MC21"
        HmiMultiStateLabel22_State13.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State13.Flash = True
        HmiMultiStateLabel22_State13.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel22_State13.TagValue = "23"
        HmiMultiStateLabel22_State13.Text = "Process Down - Share"
        HmiMultiStateLabel22_State14.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State14.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel22_State14.TagValue = "24"
        HmiMultiStateLabel22_State14.Text = "Share - other train in cal"
        HmiMultiStateLabel22_State15.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State15.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel22_State15.TagValue = "25"
        HmiMultiStateLabel22_State15.Text = "Backflush"
        HmiMultiStateLabel22_State16.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State16.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel22_State16.TagValue = "29"
        HmiMultiStateLabel22_State16.Text = "Process Down - cal in progress"
        HmiMultiStateLabel22_State17.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State17.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel22_State17.TagValue = "30"
        HmiMultiStateLabel22_State17.Text = "Share"
        HmiMultiStateLabel22_State18.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State18.Flash = True
        HmiMultiStateLabel22_State18.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel22_State18.TagValue = "31"
        HmiMultiStateLabel22_State18.Text = "Out Of Range"
        HmiMultiStateLabel22_State19.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State19.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel22_State19.TagValue = "32"
        HmiMultiStateLabel22_State19.Text = "Process Down - out of range"
        HmiMultiStateLabel22_State20.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State20.Flash = True
        HmiMultiStateLabel22_State20.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabel22_State20.TagValue = "33"
        HmiMultiStateLabel22_State20.Text = "Data Not QA"
        HmiMultiStateLabel22_State21.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State21.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel22_State21.TagValue = "35"
        HmiMultiStateLabel22_State21.Text = "Replaced with 200%"
        HmiMultiStateLabel22_State22.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabel22_State22.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabel22_State22.TagValue = "36"
        HmiMultiStateLabel22_State22.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State1)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State2)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State3)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State4)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State5)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State6)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State7)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State8)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State9)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State10)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State11)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State12)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State13)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State14)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State15)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State16)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State17)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State18)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State19)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State20)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State21)
        Me.HmiMultiStateLabel22.States.Add(HmiMultiStateLabel22_State22)
        Me.HmiMultiStateLabel22.TabIndex = 310
        Me.HmiMultiStateLabel22.TagNameToRead = "T.Unit.Data.SCRInletProbeTemp.MC"
        Me.HmiMultiStateLabel22.Text = "<monitor code>"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(272, 296)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(72, 20)
        Me.Label36.TabIndex = 309
        Me.Label36.Text = "°F"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel18
        '
        Me.HmiLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel18.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel18.IOS = Nothing
        Me.HmiLabel18.Location = New System.Drawing.Point(192, 296)
        Me.HmiLabel18.Name = "HmiLabel18"
        Me.HmiLabel18.Size = New System.Drawing.Size(76, 20)
        Me.HmiLabel18.TabIndex = 308
        Me.HmiLabel18.TagNameToRead = "T.Unit.Data.SCRInletProbeTemp.Value"
        Me.HmiLabel18.Text = "9999.99"
        Me.HmiLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(4, 296)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(188, 20)
        Me.Label37.TabIndex = 307
        Me.Label37.Text = "SCR Inlet Probe Temperature"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel16
        '
        Me.HmiLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel16.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel16.IOS = Nothing
        Me.HmiLabel16.Location = New System.Drawing.Point(4, 392)
        Me.HmiLabel16.Name = "HmiLabel16"
        Me.HmiLabel16.Size = New System.Drawing.Size(320, 32)
        Me.HmiLabel16.TabIndex = 315
        Me.HmiLabel16.TagNameToRead = "T.SCR.Status.StatusBarIndicator"
        Me.HmiLabel16.Text = "9999"
        Me.HmiLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLatchButton3
        '
        Me.HmiLatchButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiLatchButton3.IOS = Nothing
        Me.HmiLatchButton3.IsCheckedOnReadTrue = True
        Me.HmiLatchButton3.Location = New System.Drawing.Point(8, 604)
        Me.HmiLatchButton3.Name = "HmiLatchButton3"
        Me.HmiLatchButton3.ResetMillisecondDelay = 0
        Me.HmiLatchButton3.ResetValueToWrite = ""
        Me.HmiLatchButton3.Size = New System.Drawing.Size(128, 52)
        Me.HmiLatchButton3.TabIndex = 316
        Me.HmiLatchButton3.TagNameToRead = "T.Stack.Status.NH3Inj"
        Me.HmiLatchButton3.TagNameToWrite = "T.Stack.Control.NH3Inj"
        Me.HmiLatchButton3.Text = "NH3 Manual Injection Mode"
        Me.HmiLatchButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton3.TextForFalseValue = "NH3 Manual Injection Mode Off"
        Me.HmiLatchButton3.TextForTrueValue = "NH3 Manual Injection Mode On"
        Me.HmiLatchButton3.ValueToWriteOnUncheck = "1"
        '
        'HmiEditBox2
        '
        Me.HmiEditBox2.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox2.CancelButton.ImageIndex = 2
        Me.HmiEditBox2.CancelButton.Location = New System.Drawing.Point(82, 0)
        Me.HmiEditBox2.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox2.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox2.CancelButton.TabIndex = 4
        Me.HmiEditBox2.CancelButton.Visible = False
        Me.HmiEditBox2.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox2.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox2.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox2.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox2.DisplayBox.Size = New System.Drawing.Size(104, 22)
        Me.HmiEditBox2.DisplayBox.TabIndex = 1
        Me.HmiEditBox2.DisplayBox.Text = "999.99"
        Me.HmiEditBox2.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox2.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox2.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox2.EditBox.Name = "txtEditBox"
        Me.HmiEditBox2.EditBox.Size = New System.Drawing.Size(60, 22)
        Me.HmiEditBox2.EditBox.TabIndex = 3
        Me.HmiEditBox2.EditBox.Text = "EditBox"
        Me.HmiEditBox2.EditBox.Visible = False
        Me.HmiEditBox2.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox2.EditButton.ImageIndex = 0
        Me.HmiEditBox2.EditButton.Location = New System.Drawing.Point(82, 0)
        Me.HmiEditBox2.EditButton.Name = "cmdEdit"
        Me.HmiEditBox2.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox2.EditButton.TabIndex = 2
        Me.HmiEditBox2.EditButton.Visible = False
        Me.HmiEditBox2.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox2.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox2.EditDisplayBox.Size = New System.Drawing.Size(82, 22)
        Me.HmiEditBox2.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox2.IOS = Nothing
        Me.HmiEditBox2.Location = New System.Drawing.Point(136, 616)
        Me.HmiEditBox2.Name = "HmiEditBox2"
        Me.HmiEditBox2.PopupKeyboard = False
        Me.HmiEditBox2.Size = New System.Drawing.Size(104, 22)
        Me.HmiEditBox2.TabIndex = 317
        Me.HmiEditBox2.TagNameToRead = "T.Stack.NH3InjManual.Value"
        Me.HmiEditBox2.TagNameToWrite = "T.Stack.NH3InjManual.Value"
        Me.HmiEditBox2.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox2.WriteButton.ImageIndex = 1
        Me.HmiEditBox2.WriteButton.Location = New System.Drawing.Point(60, 0)
        Me.HmiEditBox2.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox2.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox2.WriteButton.TabIndex = 3
        Me.HmiEditBox2.WriteButton.Visible = False
        '
        'Screen_Overview
        '
        Me.Controls.Add(Me.HmiEditBox2)
        Me.Controls.Add(Me.HmiLatchButton3)
        Me.Controls.Add(Me.HmiLabel16)
        Me.Controls.Add(Me.HmiMultiStateLabel21)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.HmiLabel17)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.HmiMultiStateLabel22)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.HmiLabel18)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.HmiMultiStateLabel18)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.HmiLabel12)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.HmiMultiStateLabel19)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.HmiLabel15)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.HmiMultiStateLabel12)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.HmiLabel11)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.HmiMultiStateLabel8)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.HmiLabel10)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.HmiMultiStateLabel7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.HmiLabel7)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.HmiMultiStateLabel6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.HmiLabel4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.HmiLabel2)
        Me.Controls.Add(Me.HmiMultiStateLabel3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.HmiLabel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.HmiMultiStateLabel11)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.HmiLabel9)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.HmiMultiStateLabel10)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.HmiLabel8)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.HmiMultiStateLabel16)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.HmiLabel14)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.HmiMultiStateLabel15)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.HmiLabel13)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.HmiLatchButton5)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.HmiMultiStateLabel9)
        Me.Controls.Add(Me.HmiMultiStateLabel5)
        Me.Controls.Add(Me.HmiMultiStateLabel4)
        Me.Controls.Add(Me.HmiTimeLabel1)
        Me.Controls.Add(Me.HmiMultiStateLabel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.HmiLabel6)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.HmiLabel5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.HmiLabel3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ScreenTitle)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Screen_Overview"
        Me.Size = New System.Drawing.Size(564, 684)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
