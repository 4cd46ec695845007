Partial Public Class Screen_Overview
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim HMILabelStateDefinition118 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition119 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition120 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition121 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition122 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition123 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition124 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition125 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition126 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition127 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition128 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition129 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition130 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition131 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition132 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition133 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition134 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition135 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition136 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition137 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition138 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition139 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition140 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition141 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition142 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition143 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition144 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition145 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition146 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition147 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition148 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition149 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition150 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition151 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition152 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition153 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition154 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition155 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition156 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition3 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition4 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition5 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition6 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition9 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition10 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition11 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition12 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition13 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition14 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition15 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition16 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition17 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition18 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition19 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition20 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition21 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition22 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition23 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition24 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition25 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition26 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition27 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        '
        'HmiMultiStateLabel18
        '
        HMILabelStateDefinition118.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition118.ForeColor = System.Drawing.Color.MediumBlue
        HMILabelStateDefinition118.TagValue = "0"
        HMILabelStateDefinition118.Text = "Good"
        HMILabelStateDefinition119.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition119.Flash = True
        HMILabelStateDefinition119.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition119.TagValue = "11"
        HMILabelStateDefinition119.Text = "Out of control"
        HMILabelStateDefinition120.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition120.Flash = True
        HMILabelStateDefinition120.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition120.TagValue = "12"
        HMILabelStateDefinition120.Text = "Out of control"
        HMILabelStateDefinition121.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition121.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition121.TagValue = "13"
        HMILabelStateDefinition121.Text = "Process Down"
        HMILabelStateDefinition122.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition122.Flash = True
        HMILabelStateDefinition122.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition122.TagValue = "14"
        HMILabelStateDefinition122.Text = "Cal Check In Progress"
        HMILabelStateDefinition123.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition123.Flash = True
        HMILabelStateDefinition123.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition123.TagValue = "15"
        HMILabelStateDefinition123.Text = "Maintenance"
        HMILabelStateDefinition124.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition124.Flash = True
        HMILabelStateDefinition124.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition124.TagValue = "16"
        HMILabelStateDefinition124.Text = "Analyzer Malfunction"
        HMILabelStateDefinition125.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition125.Flash = True
        HMILabelStateDefinition125.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition125.TagValue = "17"
        HMILabelStateDefinition125.Text = "Analyzer Malfunction"
        HMILabelStateDefinition126.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition126.Flash = True
        HMILabelStateDefinition126.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition126.TagValue = "18"
        HMILabelStateDefinition126.Text = "Error: MC18"
        HMILabelStateDefinition127.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition127.Flash = True
        HMILabelStateDefinition127.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition127.TagValue = "19"
        HMILabelStateDefinition127.Text = "Sample Handling Fault"
        HMILabelStateDefinition128.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition128.Flash = True
        HMILabelStateDefinition128.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition128.TagValue = "20"
        HMILabelStateDefinition128.Text = "Maintenance"
        HMILabelStateDefinition129.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition129.Flash = True
        HMILabelStateDefinition129.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition129.TagValue = "21"
        HMILabelStateDefinition129.Text = "Error: MC21"
        HMILabelStateDefinition130.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition130.Flash = True
        HMILabelStateDefinition130.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition130.TagValue = "23"
        HMILabelStateDefinition130.Text = "Process Down - Share"
        HMILabelStateDefinition131.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition131.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition131.TagValue = "24"
        HMILabelStateDefinition131.Text = "Share - other train in cal"
        HMILabelStateDefinition132.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition132.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition132.TagValue = "25"
        HMILabelStateDefinition132.Text = "Backflush"
        HMILabelStateDefinition133.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition133.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition133.TagValue = "29"
        HMILabelStateDefinition133.Text = "Process Down - cal in progress"
        HMILabelStateDefinition134.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition134.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition134.TagValue = "30"
        HMILabelStateDefinition134.Text = "Share"
        HMILabelStateDefinition135.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition135.Flash = True
        HMILabelStateDefinition135.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition135.TagValue = "31"
        HMILabelStateDefinition135.Text = "Out Of Range"
        HMILabelStateDefinition136.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition136.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition136.TagValue = "32"
        HMILabelStateDefinition136.Text = "Process Down - out of range"
        HMILabelStateDefinition137.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition137.Flash = True
        HMILabelStateDefinition137.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition137.TagValue = "33"
        HMILabelStateDefinition137.Text = "Data Not QA"
        HMILabelStateDefinition138.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition138.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition138.TagValue = "35"
        HMILabelStateDefinition138.Text = "Replaced with 200%"
        HMILabelStateDefinition139.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition139.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition139.TagValue = "36"
        HMILabelStateDefinition139.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition118)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition119)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition120)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition121)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition122)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition123)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition124)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition125)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition126)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition127)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition128)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition129)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition130)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition131)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition132)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition133)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition134)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition135)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition136)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition137)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition138)
        Me.HmiMultiStateLabel18.States.Add(HMILabelStateDefinition139)
        Me.HmiMultiStateLabel18.TabIndex = 282
        Me.HmiMultiStateLabel18.TagNameToRead = "T.Unit.Data.DBFuelFlow.MC"
        Me.HmiMultiStateLabel18.Text = "<monitor code>"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(683, 212)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(56, 20)
        Me.Label42.TabIndex = 281
        Me.Label42.Text = "SCFM"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel21
        '
        Me.HmiLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel21.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel21.IOS = Nothing
        Me.HmiLabel21.Location = New System.Drawing.Point(613, 212)
        Me.HmiLabel21.Name = "HmiLabel21"
        Me.HmiLabel21.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel21.TabIndex = 280
        Me.HmiLabel21.TagNameToRead = "T.Unit.Data.DBFuelFlow.Value"
        Me.HmiLabel21.Text = "9999.99"
        Me.HmiLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(437, 212)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(180, 20)
        Me.Label43.TabIndex = 279
        Me.Label43.Text = "DB Fuel Flow"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel19
        '
        Me.HmiMultiStateLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel19.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel19.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel19.IOS = Nothing
        Me.HmiMultiStateLabel19.Location = New System.Drawing.Point(737, 236)
        Me.HmiMultiStateLabel19.Name = "HmiMultiStateLabel19"
        Me.HmiMultiStateLabel19.Size = New System.Drawing.Size(180, 16)
        HMILabelStateDefinition140.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition140.ForeColor = System.Drawing.Color.MediumBlue
        HMILabelStateDefinition140.TagValue = "0"
        HMILabelStateDefinition140.Text = "Good"
        HMILabelStateDefinition141.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition141.Flash = True
        HMILabelStateDefinition141.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition141.TagValue = "11"
        HMILabelStateDefinition141.Text = "Out of control"
        HMILabelStateDefinition142.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition142.Flash = True
        HMILabelStateDefinition142.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition142.TagValue = "12"
        HMILabelStateDefinition142.Text = "Out of control"
        HMILabelStateDefinition143.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition143.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition143.TagValue = "13"
        HMILabelStateDefinition143.Text = "Process Down"
        HMILabelStateDefinition144.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition144.Flash = True
        HMILabelStateDefinition144.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition144.TagValue = "14"
        HMILabelStateDefinition144.Text = "Cal Check In Progress"
        HMILabelStateDefinition145.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition145.Flash = True
        HMILabelStateDefinition145.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition145.TagValue = "15"
        HMILabelStateDefinition145.Text = "Maintenance"
        HMILabelStateDefinition146.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition146.Flash = True
        HMILabelStateDefinition146.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition146.TagValue = "16"
        HMILabelStateDefinition146.Text = "Analyzer Malfunction"
        HMILabelStateDefinition147.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition147.Flash = True
        HMILabelStateDefinition147.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition147.TagValue = "17"
        HMILabelStateDefinition147.Text = "Analyzer Malfunction"
        HMILabelStateDefinition148.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition148.Flash = True
        HMILabelStateDefinition148.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition148.TagValue = "18"
        HMILabelStateDefinition148.Text = "Error: MC18"
        HMILabelStateDefinition149.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition149.Flash = True
        HMILabelStateDefinition149.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition149.TagValue = "19"
        HMILabelStateDefinition149.Text = "Sample Handling Fault"
        HMILabelStateDefinition150.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition150.Flash = True
        HMILabelStateDefinition150.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition150.TagValue = "20"
        HMILabelStateDefinition150.Text = "Maintenance"
        HMILabelStateDefinition151.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition151.Flash = True
        HMILabelStateDefinition151.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition151.TagValue = "21"
        HMILabelStateDefinition151.Text = "Error: MC21"
        HMILabelStateDefinition152.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition152.Flash = True
        HMILabelStateDefinition152.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition152.TagValue = "23"
        HMILabelStateDefinition152.Text = "Process Down - Share"
        HMILabelStateDefinition153.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition153.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition153.TagValue = "24"
        HMILabelStateDefinition153.Text = "Share - other train in cal"
        HMILabelStateDefinition154.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition154.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition154.TagValue = "25"
        HMILabelStateDefinition154.Text = "Backflush"
        HMILabelStateDefinition155.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition155.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition155.TagValue = "29"
        HMILabelStateDefinition155.Text = "Process Down - cal in progress"
        HMILabelStateDefinition156.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition156.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition156.TagValue = "30"
        HMILabelStateDefinition156.Text = "Share"
        HMILabelStateDefinition1.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition1.Flash = True
        HMILabelStateDefinition1.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition1.TagValue = "31"
        HMILabelStateDefinition1.Text = "Out Of Range"
        HMILabelStateDefinition2.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition2.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition2.TagValue = "32"
        HMILabelStateDefinition2.Text = "Process Down - out of range"
        HMILabelStateDefinition3.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition3.Flash = True
        HMILabelStateDefinition3.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition3.TagValue = "33"
        HMILabelStateDefinition3.Text = "Data Not QA"
        HMILabelStateDefinition4.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition4.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition4.TagValue = "35"
        HMILabelStateDefinition4.Text = "Replaced with 200%"
        HMILabelStateDefinition5.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition5.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition5.TagValue = "36"
        HMILabelStateDefinition5.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition140)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition141)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition142)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition143)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition144)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition145)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition146)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition147)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition148)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition149)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition150)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition151)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition152)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition153)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition154)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition155)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition156)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition1)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition2)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition3)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition4)
        Me.HmiMultiStateLabel19.States.Add(HMILabelStateDefinition5)
        Me.HmiMultiStateLabel19.TabIndex = 286
        Me.HmiMultiStateLabel19.TagNameToRead = "T.Unit.Data.GTLoad.MC"
        Me.HmiMultiStateLabel19.Text = "<monitor code>"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(683, 232)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(56, 20)
        Me.Label44.TabIndex = 285
        Me.Label44.Text = "MW"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel22
        '
        Me.HmiLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel22.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel22.IOS = Nothing
        Me.HmiLabel22.Location = New System.Drawing.Point(613, 232)
        Me.HmiLabel22.Name = "HmiLabel22"
        Me.HmiLabel22.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel22.TabIndex = 284
        Me.HmiLabel22.TagNameToRead = "T.Unit.Data.GTLoad.Value"
        Me.HmiLabel22.Text = "9999.99"
        Me.HmiLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(437, 232)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(180, 20)
        Me.Label45.TabIndex = 283
        Me.Label45.Text = "GT Load"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'U1HmiMultiStateLabel20
        '
        Me.U1HmiMultiStateLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U1HmiMultiStateLabel20.ForeColor = System.Drawing.Color.RosyBrown
        Me.U1HmiMultiStateLabel20.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.U1HmiMultiStateLabel20.IOS = Nothing
        Me.U1HmiMultiStateLabel20.Location = New System.Drawing.Point(737, 256)
        Me.U1HmiMultiStateLabel20.Name = "U1HmiMultiStateLabel20"
        Me.U1HmiMultiStateLabel20.Size = New System.Drawing.Size(180, 16)
        HMILabelStateDefinition6.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition6.ForeColor = System.Drawing.Color.MediumBlue
        HMILabelStateDefinition6.TagValue = "0"
        HMILabelStateDefinition6.Text = "Good"
        HMILabelStateDefinition7.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition7.Flash = True
        HMILabelStateDefinition7.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition7.TagValue = "11"
        HMILabelStateDefinition7.Text = "Out of control"
        HMILabelStateDefinition8.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition8.Flash = True
        HMILabelStateDefinition8.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition8.TagValue = "12"
        HMILabelStateDefinition8.Text = "Out of control"
        HMILabelStateDefinition9.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition9.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition9.TagValue = "13"
        HMILabelStateDefinition9.Text = "Process Down"
        HMILabelStateDefinition10.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition10.Flash = True
        HMILabelStateDefinition10.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition10.TagValue = "14"
        HMILabelStateDefinition10.Text = "Cal Check In Progress"
        HMILabelStateDefinition11.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition11.Flash = True
        HMILabelStateDefinition11.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition11.TagValue = "15"
        HMILabelStateDefinition11.Text = "Maintenance"
        HMILabelStateDefinition12.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition12.Flash = True
        HMILabelStateDefinition12.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition12.TagValue = "16"
        HMILabelStateDefinition12.Text = "Analyzer Malfunction"
        HMILabelStateDefinition13.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition13.Flash = True
        HMILabelStateDefinition13.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition13.TagValue = "17"
        HMILabelStateDefinition13.Text = "Analyzer Malfunction"
        HMILabelStateDefinition14.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition14.Flash = True
        HMILabelStateDefinition14.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition14.TagValue = "18"
        HMILabelStateDefinition14.Text = "Error: MC18"
        HMILabelStateDefinition15.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition15.Flash = True
        HMILabelStateDefinition15.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition15.TagValue = "19"
        HMILabelStateDefinition15.Text = "Sample Handling Fault"
        HMILabelStateDefinition16.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition16.Flash = True
        HMILabelStateDefinition16.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition16.TagValue = "20"
        HMILabelStateDefinition16.Text = "Maintenance"
        HMILabelStateDefinition17.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition17.Flash = True
        HMILabelStateDefinition17.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition17.TagValue = "21"
        HMILabelStateDefinition17.Text = "Error: MC21"
        HMILabelStateDefinition18.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition18.Flash = True
        HMILabelStateDefinition18.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition18.TagValue = "23"
        HMILabelStateDefinition18.Text = "Process Down - Share"
        HMILabelStateDefinition19.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition19.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition19.TagValue = "24"
        HMILabelStateDefinition19.Text = "Share - other train in cal"
        HMILabelStateDefinition20.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition20.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition20.TagValue = "25"
        HMILabelStateDefinition20.Text = "Backflush"
        HMILabelStateDefinition21.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition21.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition21.TagValue = "29"
        HMILabelStateDefinition21.Text = "Process Down - cal in progress"
        HMILabelStateDefinition22.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition22.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition22.TagValue = "30"
        HMILabelStateDefinition22.Text = "Share"
        HMILabelStateDefinition23.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition23.Flash = True
        HMILabelStateDefinition23.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition23.TagValue = "31"
        HMILabelStateDefinition23.Text = "Out Of Range"
        HMILabelStateDefinition24.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition24.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition24.TagValue = "32"
        HMILabelStateDefinition24.Text = "Process Down - out of range"
        HMILabelStateDefinition25.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition25.Flash = True
        HMILabelStateDefinition25.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition25.TagValue = "33"
        HMILabelStateDefinition25.Text = "Data Not QA"
        HMILabelStateDefinition26.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition26.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition26.TagValue = "35"
        HMILabelStateDefinition26.Text = "Replaced with 200%"
        HMILabelStateDefinition27.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition27.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition27.TagValue = "36"
        HMILabelStateDefinition27.Text = "Replaced with 200%"
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition6)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition7)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition8)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition9)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition10)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition11)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition12)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition13)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition14)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition15)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition16)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition17)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition18)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition19)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition20)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition21)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition22)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition23)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition24)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition25)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition26)
        Me.U1HmiMultiStateLabel20.States.Add(HMILabelStateDefinition27)
        Me.U1HmiMultiStateLabel20.TabIndex = 290
        Me.U1HmiMultiStateLabel20.TagNameToRead = "T.Unit.Data.STLoad.MC"
        Me.U1HmiMultiStateLabel20.Text = "<monitor code>"
        '
        'U1Label46
        '
        Me.U1Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U1Label46.Location = New System.Drawing.Point(683, 252)
        Me.U1Label46.Name = "U1Label46"
        Me.U1Label46.Size = New System.Drawing.Size(56, 20)
        Me.U1Label46.TabIndex = 289
        Me.U1Label46.Text = "MW"
        Me.U1Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'U1HmiLabel23
        '
        Me.U1HmiLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U1HmiLabel23.ForeColor = System.Drawing.Color.MediumBlue
        Me.U1HmiLabel23.IOS = Nothing
        Me.U1HmiLabel23.Location = New System.Drawing.Point(613, 252)
        Me.U1HmiLabel23.Name = "U1HmiLabel23"
        Me.U1HmiLabel23.Size = New System.Drawing.Size(64, 20)
        Me.U1HmiLabel23.TabIndex = 288
        Me.U1HmiLabel23.TagNameToRead = "T.Unit.Data.STLoad.Value"
        Me.U1HmiLabel23.Text = "9999.99"
        Me.U1HmiLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U1Label47
        '
        Me.U1Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U1Label47.Location = New System.Drawing.Point(437, 252)
        Me.U1Label47.Name = "U1Label47"
        Me.U1Label47.Size = New System.Drawing.Size(180, 20)
        Me.U1Label47.TabIndex = 287
        Me.U1Label47.Text = "ST Load"
        Me.U1Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel12
        '
        Me.HmiLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel12.ForeColor = System.Drawing.Color.Green
        Me.HmiLabel12.IOS = Nothing
        Me.HmiLabel12.Location = New System.Drawing.Point(444, 53)
        Me.HmiLabel12.Name = "HmiLabel12"
        Me.HmiLabel12.Size = New System.Drawing.Size(58, 24)
        Me.HmiLabel12.TabIndex = 299
        Me.HmiLabel12.TagNameToRead = "T.Stack.Status.TimeLeft"
        Me.HmiLabel12.Text = "999.99"
        Me.HmiLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiMultiStateLabel22
        '
        Me.HmiMultiStateLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel22.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel22.ForeColorFlashOff = System.Drawing.Color.Empty
        Me.HmiMultiStateLabel22.IOS = Nothing
        Me.HmiMultiStateLabel22.Location = New System.Drawing.Point(118, 52)
        Me.HmiMultiStateLabel22.Name = "HmiMultiStateLabel22"
        Me.HmiMultiStateLabel22.Size = New System.Drawing.Size(331, 40)
    End Sub

End Class
