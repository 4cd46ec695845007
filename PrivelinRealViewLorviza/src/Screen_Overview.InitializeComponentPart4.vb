Imports Privelin.Realview.HMIControls
Imports Privelin.IOS4
Imports Breeze.General
Imports System.ComponentModel

Partial Public Class Screen_Overview
    Inherits System.Windows.Forms.UserControl
    Implements Privelin.Realview.HMIControls.IHMIControl

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim StateDefinition119 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition120 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition121 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition122 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition123 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition124 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition125 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition126 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition127 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition128 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition129 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition130 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition131 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition132 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition133 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition134 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition135 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition136 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition137 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition138 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition139 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition140 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition141 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition142 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition143 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition144 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition145 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition146 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition147 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition148 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition149 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition150 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition151 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition152 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition153 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition154 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition155 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition156 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition157 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition158 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition159 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition160 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition161 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition162 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition163 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition164 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition165 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition166 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition167 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition168 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition169 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition170 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition171 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition172 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition173 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition174 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition175 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition176 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition177 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition178 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition179 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition180 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition181 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition182 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition183 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition184 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition185 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition186 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition187 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition188 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition189 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition190 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition191 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition192 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition193 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition194 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition195 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition196 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition197 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition198 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition199 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition200 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition201 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition202 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition203 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition204 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition205 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition206 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition207 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition208 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition209 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition210 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition211 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition212 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition213 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition214 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition215 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition216 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition217 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition218 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition219 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition220 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition221 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition222 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition223 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition224 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition225 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition226 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition227 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim StateDefinition228 As New Privelin.Realview.HMIControls.HMILabelStateDefinition
        StateDefinition119.BackColor = System.Drawing.SystemColors.Control
        StateDefinition119.ForeColor = System.Drawing.Color.MediumBlue
        StateDefinition119.TagValue = "0"
        StateDefinition119.Text = "Good"
        StateDefinition120.BackColor = System.Drawing.SystemColors.Control
        StateDefinition120.Flash = True
        StateDefinition120.ForeColor = System.Drawing.Color.Red
        StateDefinition120.TagValue = "11"
        StateDefinition120.Text = "Out of control"
        StateDefinition121.BackColor = System.Drawing.SystemColors.Control
        StateDefinition121.Flash = True
        StateDefinition121.ForeColor = System.Drawing.Color.Red
        StateDefinition121.TagValue = "12"
        StateDefinition121.Text = "Out of control"
        StateDefinition122.BackColor = System.Drawing.SystemColors.Control
        StateDefinition122.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition122.TagValue = "13"
        StateDefinition122.Text = "Process Down"
        StateDefinition123.BackColor = System.Drawing.SystemColors.Control
        StateDefinition123.Flash = True
        StateDefinition123.ForeColor = System.Drawing.Color.Orange
        StateDefinition123.TagValue = "14"
        StateDefinition123.Text = "Cal Check In Progress"
        StateDefinition124.BackColor = System.Drawing.SystemColors.Control
        StateDefinition124.Flash = True
        StateDefinition124.ForeColor = System.Drawing.Color.Orange
        StateDefinition124.TagValue = "15"
        StateDefinition124.Text = "Maintenance"
        StateDefinition125.BackColor = System.Drawing.SystemColors.Control
        StateDefinition125.Flash = True
        StateDefinition125.ForeColor = System.Drawing.Color.Red
        StateDefinition125.TagValue = "16"
        StateDefinition125.Text = "Analyzer Malfunction"
        StateDefinition126.BackColor = System.Drawing.SystemColors.Control
        StateDefinition126.Flash = True
        StateDefinition126.ForeColor = System.Drawing.Color.Red
        StateDefinition126.TagValue = "17"
        StateDefinition126.Text = "Analyzer Malfunction"
        StateDefinition127.BackColor = System.Drawing.SystemColors.Control
        StateDefinition127.Flash = True
        StateDefinition127.ForeColor = System.Drawing.Color.Red
        StateDefinition127.TagValue = "18"
        StateDefinition127.Text = "Error: MC18"
        StateDefinition128.BackColor = System.Drawing.SystemColors.Control
        StateDefinition128.Flash = True
        StateDefinition128.ForeColor = System.Drawing.Color.Red
        StateDefinition128.TagValue = "19"
        StateDefinition128.Text = "Sample Handling Fault"
        StateDefinition129.BackColor = System.Drawing.SystemColors.Control
        StateDefinition129.Flash = True
        StateDefinition129.ForeColor = System.Drawing.Color.Red
        StateDefinition129.TagValue = "20"
        StateDefinition129.Text = "Maintenance"
        StateDefinition130.BackColor = System.Drawing.SystemColors.Control
        StateDefinition130.Flash = True
        StateDefinition130.ForeColor = System.Drawing.Color.Red
        StateDefinition130.TagValue = "21"
        StateDefinition130.Text = "Error: MC21"
        StateDefinition131.BackColor = System.Drawing.SystemColors.Control
        StateDefinition131.Flash = True
        StateDefinition131.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition131.TagValue = "23"
        StateDefinition131.Text = "Process Down - Share"
        StateDefinition132.BackColor = System.Drawing.SystemColors.Control
        StateDefinition132.ForeColor = System.Drawing.Color.Orange
        StateDefinition132.TagValue = "24"
        StateDefinition132.Text = "Share - other train in cal"
        StateDefinition133.BackColor = System.Drawing.SystemColors.Control
        StateDefinition133.ForeColor = System.Drawing.Color.Orange
        StateDefinition133.TagValue = "25"
        StateDefinition133.Text = "Backflush"
        StateDefinition134.BackColor = System.Drawing.SystemColors.Control
        StateDefinition134.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition134.TagValue = "29"
        StateDefinition134.Text = "Process Down - cal in progress"
        StateDefinition135.BackColor = System.Drawing.SystemColors.Control
        StateDefinition135.ForeColor = System.Drawing.Color.Orange
        StateDefinition135.TagValue = "30"
        StateDefinition135.Text = "Share"
        StateDefinition136.BackColor = System.Drawing.SystemColors.Control
        StateDefinition136.Flash = True
        StateDefinition136.ForeColor = System.Drawing.Color.Red
        StateDefinition136.TagValue = "31"
        StateDefinition136.Text = "Out Of Range"
        StateDefinition137.BackColor = System.Drawing.SystemColors.Control
        StateDefinition137.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition137.TagValue = "32"
        StateDefinition137.Text = "Process Down - out of range"
        StateDefinition138.BackColor = System.Drawing.SystemColors.Control
        StateDefinition138.Flash = True
        StateDefinition138.ForeColor = System.Drawing.Color.Red
        StateDefinition138.TagValue = "33"
        StateDefinition138.Text = "Data Not QA"
        StateDefinition139.BackColor = System.Drawing.SystemColors.Control
        StateDefinition139.ForeColor = System.Drawing.Color.Orange
        StateDefinition139.TagValue = "35"
        StateDefinition139.Text = "Replaced with 200%"
        StateDefinition140.BackColor = System.Drawing.SystemColors.Control
        StateDefinition140.ForeColor = System.Drawing.Color.Orange
        StateDefinition140.TagValue = "36"
        StateDefinition140.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel12.States.Add(StateDefinition119)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition120)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition121)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition122)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition123)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition124)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition125)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition126)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition127)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition128)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition129)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition130)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition131)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition132)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition133)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition134)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition135)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition136)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition137)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition138)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition139)
        Me.HmiMultiStateLabel12.States.Add(StateDefinition140)
        Me.HmiMultiStateLabel12.TabIndex = 262
        Me.HmiMultiStateLabel12.TagNameToRead = "T.Stack.Status.ChillerTemp.MC"
        Me.HmiMultiStateLabel12.Text = "<monitor code>"
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(253, 358)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(56, 20)
        Me.Label32.TabIndex = 261
        Me.Label32.Text = "°C"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel16.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel16.IOS = Nothing
        Me.HmiLabel16.Location = New System.Drawing.Point(157, 358)
        Me.HmiLabel16.Name = "HmiLabel16"
        Me.HmiLabel16.Size = New System.Drawing.Size(92, 20)
        Me.HmiLabel16.TabIndex = 260
        Me.HmiLabel16.TagNameToRead = "T.Stack.Status.ChillerTemp.Value"
        Me.HmiLabel16.Text = "9999.99"
        Me.HmiLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(9, 358)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(180, 20)
        Me.Label33.TabIndex = 259
        Me.Label33.Text = "Chiller Temp"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiMultiStateLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel13.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel13.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel13.IOS = Nothing
        Me.HmiMultiStateLabel13.Location = New System.Drawing.Point(309, 382)
        Me.HmiMultiStateLabel13.Name = "HmiMultiStateLabel13"
        Me.HmiMultiStateLabel13.Size = New System.Drawing.Size(180, 16)
        StateDefinition141.BackColor = System.Drawing.SystemColors.Control
        StateDefinition141.ForeColor = System.Drawing.Color.MediumBlue
        StateDefinition141.TagValue = "0"
        StateDefinition141.Text = "Good"
        StateDefinition142.BackColor = System.Drawing.SystemColors.Control
        StateDefinition142.Flash = True
        StateDefinition142.ForeColor = System.Drawing.Color.Red
        StateDefinition142.TagValue = "11"
        StateDefinition142.Text = "Out of control"
        StateDefinition143.BackColor = System.Drawing.SystemColors.Control
        StateDefinition143.Flash = True
        StateDefinition143.ForeColor = System.Drawing.Color.Red
        StateDefinition143.TagValue = "12"
        StateDefinition143.Text = "Out of control"
        StateDefinition144.BackColor = System.Drawing.SystemColors.Control
        StateDefinition144.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition144.TagValue = "13"
        StateDefinition144.Text = "Process Down"
        StateDefinition145.BackColor = System.Drawing.SystemColors.Control
        StateDefinition145.Flash = True
        StateDefinition145.ForeColor = System.Drawing.Color.Orange
        StateDefinition145.TagValue = "14"
        StateDefinition145.Text = "Cal Check In Progress"
        StateDefinition146.BackColor = System.Drawing.SystemColors.Control
        StateDefinition146.Flash = True
        StateDefinition146.ForeColor = System.Drawing.Color.Orange
        StateDefinition146.TagValue = "15"
        StateDefinition146.Text = "Maintenance"
        StateDefinition147.BackColor = System.Drawing.SystemColors.Control
        StateDefinition147.Flash = True
        StateDefinition147.ForeColor = System.Drawing.Color.Red
        StateDefinition147.TagValue = "16"
        StateDefinition147.Text = "Analyzer Malfunction"
        StateDefinition148.BackColor = System.Drawing.SystemColors.Control
        StateDefinition148.Flash = True
        StateDefinition148.ForeColor = System.Drawing.Color.Red
        StateDefinition148.TagValue = "17"
        StateDefinition148.Text = "Analyzer Malfunction"
        StateDefinition149.BackColor = System.Drawing.SystemColors.Control
        StateDefinition149.Flash = True
        StateDefinition149.ForeColor = System.Drawing.Color.Red
        StateDefinition149.TagValue = "18"
        StateDefinition149.Text = "Error: MC18"
        StateDefinition150.BackColor = System.Drawing.SystemColors.Control
        StateDefinition150.Flash = True
        StateDefinition150.ForeColor = System.Drawing.Color.Red
        StateDefinition150.TagValue = "19"
        StateDefinition150.Text = "Sample Handling Fault"
        StateDefinition151.BackColor = System.Drawing.SystemColors.Control
        StateDefinition151.Flash = True
        StateDefinition151.ForeColor = System.Drawing.Color.Red
        StateDefinition151.TagValue = "20"
        StateDefinition151.Text = "Maintenance"
        StateDefinition152.BackColor = System.Drawing.SystemColors.Control
        StateDefinition152.Flash = True
        StateDefinition152.ForeColor = System.Drawing.Color.Red
        StateDefinition152.TagValue = "21"
        StateDefinition152.Text = "Error: MC21"
        StateDefinition153.BackColor = System.Drawing.SystemColors.Control
        StateDefinition153.Flash = True
        StateDefinition153.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition153.TagValue = "23"
        StateDefinition153.Text = "Process Down - Share"
        StateDefinition154.BackColor = System.Drawing.SystemColors.Control
        StateDefinition154.ForeColor = System.Drawing.Color.Orange
        StateDefinition154.TagValue = "24"
        StateDefinition154.Text = "Share - other train in cal"
        StateDefinition155.BackColor = System.Drawing.SystemColors.Control
        StateDefinition155.ForeColor = System.Drawing.Color.Orange
        StateDefinition155.TagValue = "25"
        StateDefinition155.Text = "Backflush"
        StateDefinition156.BackColor = System.Drawing.SystemColors.Control
        StateDefinition156.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition156.TagValue = "29"
        StateDefinition156.Text = "Process Down - cal in progress"
        StateDefinition157.BackColor = System.Drawing.SystemColors.Control
        StateDefinition157.ForeColor = System.Drawing.Color.Orange
        StateDefinition157.TagValue = "30"
        StateDefinition157.Text = "Share"
        StateDefinition158.BackColor = System.Drawing.SystemColors.Control
        StateDefinition158.Flash = True
        StateDefinition158.ForeColor = System.Drawing.Color.Red
        StateDefinition158.TagValue = "31"
        StateDefinition158.Text = "Out Of Range"
        StateDefinition159.BackColor = System.Drawing.SystemColors.Control
        StateDefinition159.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition159.TagValue = "32"
        StateDefinition159.Text = "Process Down - out of range"
        StateDefinition160.BackColor = System.Drawing.SystemColors.Control
        StateDefinition160.Flash = True
        StateDefinition160.ForeColor = System.Drawing.Color.Red
        StateDefinition160.TagValue = "33"
        StateDefinition160.Text = "Data Not QA"
        StateDefinition161.BackColor = System.Drawing.SystemColors.Control
        StateDefinition161.ForeColor = System.Drawing.Color.Orange
        StateDefinition161.TagValue = "35"
        StateDefinition161.Text = "Replaced with 200%"
        StateDefinition162.BackColor = System.Drawing.SystemColors.Control
        StateDefinition162.ForeColor = System.Drawing.Color.Orange
        StateDefinition162.TagValue = "36"
        StateDefinition162.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel13.States.Add(StateDefinition141)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition142)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition143)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition144)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition145)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition146)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition147)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition148)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition149)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition150)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition151)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition152)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition153)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition154)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition155)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition156)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition157)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition158)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition159)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition160)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition161)
        Me.HmiMultiStateLabel13.States.Add(StateDefinition162)
        Me.HmiMultiStateLabel13.TabIndex = 266
        Me.HmiMultiStateLabel13.TagNameToRead = "T.Stack.Status.COCatalystTemp.MC"
        Me.HmiMultiStateLabel13.Text = "<monitor code>"
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(253, 378)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(56, 20)
        Me.Label34.TabIndex = 265
        Me.Label34.Text = "°F"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel17.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel17.IOS = Nothing
        Me.HmiLabel17.Location = New System.Drawing.Point(157, 378)
        Me.HmiLabel17.Name = "HmiLabel17"
        Me.HmiLabel17.Size = New System.Drawing.Size(92, 20)
        Me.HmiLabel17.TabIndex = 264
        Me.HmiLabel17.TagNameToRead = "T.Stack.Status.COCatalystTemp.Value"
        Me.HmiLabel17.Text = "9999.99"
        Me.HmiLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(9, 378)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(180, 20)
        Me.Label35.TabIndex = 263
        Me.Label35.Text = "CO Catalyst Temp"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiMultiStateLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel14.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel14.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel14.IOS = Nothing
        Me.HmiMultiStateLabel14.Location = New System.Drawing.Point(308, 401)
        Me.HmiMultiStateLabel14.Name = "HmiMultiStateLabel14"
        Me.HmiMultiStateLabel14.Size = New System.Drawing.Size(180, 16)
        StateDefinition163.BackColor = System.Drawing.SystemColors.Control
        StateDefinition163.ForeColor = System.Drawing.Color.MediumBlue
        StateDefinition163.TagValue = "0"
        StateDefinition163.Text = "Good"
        StateDefinition164.BackColor = System.Drawing.SystemColors.Control
        StateDefinition164.Flash = True
        StateDefinition164.ForeColor = System.Drawing.Color.Red
        StateDefinition164.TagValue = "11"
        StateDefinition164.Text = "Out of control"
        StateDefinition165.BackColor = System.Drawing.SystemColors.Control
        StateDefinition165.Flash = True
        StateDefinition165.ForeColor = System.Drawing.Color.Red
        StateDefinition165.TagValue = "12"
        StateDefinition165.Text = "Out of control"
        StateDefinition166.BackColor = System.Drawing.SystemColors.Control
        StateDefinition166.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition166.TagValue = "13"
        StateDefinition166.Text = "Process Down"
        StateDefinition167.BackColor = System.Drawing.SystemColors.Control
        StateDefinition167.Flash = True
        StateDefinition167.ForeColor = System.Drawing.Color.Orange
        StateDefinition167.TagValue = "14"
        StateDefinition167.Text = "Cal Check In Progress"
        StateDefinition168.BackColor = System.Drawing.SystemColors.Control
        StateDefinition168.Flash = True
        StateDefinition168.ForeColor = System.Drawing.Color.Orange
        StateDefinition168.TagValue = "15"
        StateDefinition168.Text = "Maintenance"
        StateDefinition169.BackColor = System.Drawing.SystemColors.Control
        StateDefinition169.Flash = True
        StateDefinition169.ForeColor = System.Drawing.Color.Red
        StateDefinition169.TagValue = "16"
        StateDefinition169.Text = "Analyzer Malfunction"
        StateDefinition170.BackColor = System.Drawing.SystemColors.Control
        StateDefinition170.Flash = True
        StateDefinition170.ForeColor = System.Drawing.Color.Red
        StateDefinition170.TagValue = "17"
        StateDefinition170.Text = "Analyzer Malfunction"
        StateDefinition171.BackColor = System.Drawing.SystemColors.Control
        StateDefinition171.Flash = True
        StateDefinition171.ForeColor = System.Drawing.Color.Red
        StateDefinition171.TagValue = "18"
        StateDefinition171.Text = "Error: MC18"
        StateDefinition172.BackColor = System.Drawing.SystemColors.Control
        StateDefinition172.Flash = True
        StateDefinition172.ForeColor = System.Drawing.Color.Red
        StateDefinition172.TagValue = "19"
        StateDefinition172.Text = "Sample Handling Fault"
        StateDefinition173.BackColor = System.Drawing.SystemColors.Control
        StateDefinition173.Flash = True
        StateDefinition173.ForeColor = System.Drawing.Color.Red
        StateDefinition173.TagValue = "20"
        StateDefinition173.Text = "Maintenance"
        StateDefinition174.BackColor = System.Drawing.SystemColors.Control
        StateDefinition174.Flash = True
        StateDefinition174.ForeColor = System.Drawing.Color.Red
        StateDefinition174.TagValue = "21"
        StateDefinition174.Text = "Error: MC21"
        StateDefinition175.BackColor = System.Drawing.SystemColors.Control
        StateDefinition175.Flash = True
        StateDefinition175.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition175.TagValue = "23"
        StateDefinition175.Text = "Process Down - Share"
        StateDefinition176.BackColor = System.Drawing.SystemColors.Control
        StateDefinition176.ForeColor = System.Drawing.Color.Orange
        StateDefinition176.TagValue = "24"
        StateDefinition176.Text = "Share - other train in cal"
        StateDefinition177.BackColor = System.Drawing.SystemColors.Control
        StateDefinition177.ForeColor = System.Drawing.Color.Orange
        StateDefinition177.TagValue = "25"
        StateDefinition177.Text = "Backflush"
        StateDefinition178.BackColor = System.Drawing.SystemColors.Control
        StateDefinition178.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition178.TagValue = "29"
        StateDefinition178.Text = "Process Down - cal in progress"
        StateDefinition179.BackColor = System.Drawing.SystemColors.Control
        StateDefinition179.ForeColor = System.Drawing.Color.Orange
        StateDefinition179.TagValue = "30"
        StateDefinition179.Text = "Share"
        StateDefinition180.BackColor = System.Drawing.SystemColors.Control
        StateDefinition180.Flash = True
        StateDefinition180.ForeColor = System.Drawing.Color.Red
        StateDefinition180.TagValue = "31"
        StateDefinition180.Text = "Out Of Range"
        StateDefinition181.BackColor = System.Drawing.SystemColors.Control
        StateDefinition181.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition181.TagValue = "32"
        StateDefinition181.Text = "Process Down - out of range"
        StateDefinition182.BackColor = System.Drawing.SystemColors.Control
        StateDefinition182.Flash = True
        StateDefinition182.ForeColor = System.Drawing.Color.Red
        StateDefinition182.TagValue = "33"
        StateDefinition182.Text = "Data Not QA"
        StateDefinition183.BackColor = System.Drawing.SystemColors.Control
        StateDefinition183.ForeColor = System.Drawing.Color.Orange
        StateDefinition183.TagValue = "35"
        StateDefinition183.Text = "Replaced with 200%"
        StateDefinition184.BackColor = System.Drawing.SystemColors.Control
        StateDefinition184.ForeColor = System.Drawing.Color.Orange
        StateDefinition184.TagValue = "36"
        StateDefinition184.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel14.States.Add(StateDefinition163)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition164)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition165)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition166)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition167)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition168)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition169)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition170)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition171)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition172)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition173)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition174)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition175)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition176)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition177)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition178)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition179)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition180)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition181)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition182)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition183)
        Me.HmiMultiStateLabel14.States.Add(StateDefinition184)
        Me.HmiMultiStateLabel14.TabIndex = 270
        Me.HmiMultiStateLabel14.TagNameToRead = "T.SCRInlet.Status.NOxTemp.MC"
        Me.HmiMultiStateLabel14.Text = "<monitor code>"
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(252, 397)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 20)
        Me.Label36.TabIndex = 269
        Me.Label36.Text = "°F"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel18.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel18.IOS = Nothing
        Me.HmiLabel18.Location = New System.Drawing.Point(156, 397)
        Me.HmiLabel18.Name = "HmiLabel18"
        Me.HmiLabel18.Size = New System.Drawing.Size(92, 20)
        Me.HmiLabel18.TabIndex = 268
        Me.HmiLabel18.TagNameToRead = "T.SCRInlet.Status.NOxTemp.Value"
        Me.HmiLabel18.Text = "9999.99"
        Me.HmiLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(8, 397)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(180, 20)
        Me.Label37.TabIndex = 267
        Me.Label37.Text = "NOx GT1 Temp"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiMultiStateLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel16.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel16.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel16.IOS = Nothing
        Me.HmiMultiStateLabel16.Location = New System.Drawing.Point(738, 176)
        Me.HmiMultiStateLabel16.Name = "HmiMultiStateLabel16"
        Me.HmiMultiStateLabel16.Size = New System.Drawing.Size(180, 16)
        StateDefinition185.BackColor = System.Drawing.SystemColors.Control
        StateDefinition185.ForeColor = System.Drawing.Color.MediumBlue
        StateDefinition185.TagValue = "0"
        StateDefinition185.Text = "Good"
        StateDefinition186.BackColor = System.Drawing.SystemColors.Control
        StateDefinition186.Flash = True
        StateDefinition186.ForeColor = System.Drawing.Color.Red
        StateDefinition186.TagValue = "11"
        StateDefinition186.Text = "Out of control"
        StateDefinition187.BackColor = System.Drawing.SystemColors.Control
        StateDefinition187.Flash = True
        StateDefinition187.ForeColor = System.Drawing.Color.Red
        StateDefinition187.TagValue = "12"
        StateDefinition187.Text = "Out of control"
        StateDefinition188.BackColor = System.Drawing.SystemColors.Control
        StateDefinition188.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition188.TagValue = "13"
        StateDefinition188.Text = "Process Down"
        StateDefinition189.BackColor = System.Drawing.SystemColors.Control
        StateDefinition189.Flash = True
        StateDefinition189.ForeColor = System.Drawing.Color.Orange
        StateDefinition189.TagValue = "14"
        StateDefinition189.Text = "Cal Check In Progress"
        StateDefinition190.BackColor = System.Drawing.SystemColors.Control
        StateDefinition190.Flash = True
        StateDefinition190.ForeColor = System.Drawing.Color.Orange
        StateDefinition190.TagValue = "15"
        StateDefinition190.Text = "Maintenance"
        StateDefinition191.BackColor = System.Drawing.SystemColors.Control
        StateDefinition191.Flash = True
        StateDefinition191.ForeColor = System.Drawing.Color.Red
        StateDefinition191.TagValue = "16"
        StateDefinition191.Text = "Analyzer Malfunction"
        StateDefinition192.BackColor = System.Drawing.SystemColors.Control
        StateDefinition192.Flash = True
        StateDefinition192.ForeColor = System.Drawing.Color.Red
        StateDefinition192.TagValue = "17"
        StateDefinition192.Text = "Analyzer Malfunction"
        StateDefinition193.BackColor = System.Drawing.SystemColors.Control
        StateDefinition193.Flash = True
        StateDefinition193.ForeColor = System.Drawing.Color.Red
        StateDefinition193.TagValue = "18"
        StateDefinition193.Text = "Error: MC18"
        StateDefinition194.BackColor = System.Drawing.SystemColors.Control
        StateDefinition194.Flash = True
        StateDefinition194.ForeColor = System.Drawing.Color.Red
        StateDefinition194.TagValue = "19"
        StateDefinition194.Text = "Sample Handling Fault"
        StateDefinition195.BackColor = System.Drawing.SystemColors.Control
        StateDefinition195.Flash = True
        StateDefinition195.ForeColor = System.Drawing.Color.Red
        StateDefinition195.TagValue = "20"
        StateDefinition195.Text = "Maintenance"
        StateDefinition196.BackColor = System.Drawing.SystemColors.Control
        StateDefinition196.Flash = True
        StateDefinition196.ForeColor = System.Drawing.Color.Red
        StateDefinition196.TagValue = "21"
        StateDefinition196.Text = "Error: MC21"
        StateDefinition197.BackColor = System.Drawing.SystemColors.Control
        StateDefinition197.Flash = True
        StateDefinition197.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition197.TagValue = "23"
        StateDefinition197.Text = "Process Down - Share"
        StateDefinition198.BackColor = System.Drawing.SystemColors.Control
        StateDefinition198.ForeColor = System.Drawing.Color.Orange
        StateDefinition198.TagValue = "24"
        StateDefinition198.Text = "Share - other train in cal"
        StateDefinition199.BackColor = System.Drawing.SystemColors.Control
        StateDefinition199.ForeColor = System.Drawing.Color.Orange
        StateDefinition199.TagValue = "25"
        StateDefinition199.Text = "Backflush"
        StateDefinition200.BackColor = System.Drawing.SystemColors.Control
        StateDefinition200.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition200.TagValue = "29"
        StateDefinition200.Text = "Process Down - cal in progress"
        StateDefinition201.BackColor = System.Drawing.SystemColors.Control
        StateDefinition201.ForeColor = System.Drawing.Color.Orange
        StateDefinition201.TagValue = "30"
        StateDefinition201.Text = "Share"
        StateDefinition202.BackColor = System.Drawing.SystemColors.Control
        StateDefinition202.Flash = True
        StateDefinition202.ForeColor = System.Drawing.Color.Red
        StateDefinition202.TagValue = "31"
        StateDefinition202.Text = "Out Of Range"
        StateDefinition203.BackColor = System.Drawing.SystemColors.Control
        StateDefinition203.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition203.TagValue = "32"
        StateDefinition203.Text = "Process Down - out of range"
        StateDefinition204.BackColor = System.Drawing.SystemColors.Control
        StateDefinition204.Flash = True
        StateDefinition204.ForeColor = System.Drawing.Color.Red
        StateDefinition204.TagValue = "33"
        StateDefinition204.Text = "Data Not QA"
        StateDefinition205.BackColor = System.Drawing.SystemColors.Control
        StateDefinition205.ForeColor = System.Drawing.Color.Orange
        StateDefinition205.TagValue = "35"
        StateDefinition205.Text = "Replaced with 200%"
        StateDefinition206.BackColor = System.Drawing.SystemColors.Control
        StateDefinition206.ForeColor = System.Drawing.Color.Orange
        StateDefinition206.TagValue = "36"
        StateDefinition206.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel16.States.Add(StateDefinition185)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition186)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition187)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition188)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition189)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition190)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition191)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition192)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition193)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition194)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition195)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition196)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition197)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition198)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition199)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition200)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition201)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition202)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition203)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition204)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition205)
        Me.HmiMultiStateLabel16.States.Add(StateDefinition206)
        Me.HmiMultiStateLabel16.TabIndex = 274
        Me.HmiMultiStateLabel16.TagNameToRead = "T.Unit.Data.NH3Injection.MC"
        Me.HmiMultiStateLabel16.Text = "<monitor code>"
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(682, 172)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 20)
        Me.Label38.TabIndex = 273
        Me.Label38.Text = "LB/HR"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel19.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel19.IOS = Nothing
        Me.HmiLabel19.Location = New System.Drawing.Point(614, 172)
        Me.HmiLabel19.Name = "HmiLabel19"
        Me.HmiLabel19.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel19.TabIndex = 272
        Me.HmiLabel19.TagNameToRead = "T.Unit.Data.NH3Injection.Value"
        Me.HmiLabel19.Text = "9999.99"
        Me.HmiLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(438, 172)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(180, 20)
        Me.Label39.TabIndex = 271
        Me.Label39.Text = "NH3 Injection"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiMultiStateLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel17.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel17.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel17.IOS = Nothing
        Me.HmiMultiStateLabel17.Location = New System.Drawing.Point(738, 196)
        Me.HmiMultiStateLabel17.Name = "HmiMultiStateLabel17"
        Me.HmiMultiStateLabel17.Size = New System.Drawing.Size(180, 16)
        StateDefinition207.BackColor = System.Drawing.SystemColors.Control
        StateDefinition207.ForeColor = System.Drawing.Color.MediumBlue
        StateDefinition207.TagValue = "0"
        StateDefinition207.Text = "Good"
        StateDefinition208.BackColor = System.Drawing.SystemColors.Control
        StateDefinition208.Flash = True
        StateDefinition208.ForeColor = System.Drawing.Color.Red
        StateDefinition208.TagValue = "11"
        StateDefinition208.Text = "Out of control"
        StateDefinition209.BackColor = System.Drawing.SystemColors.Control
        StateDefinition209.Flash = True
        StateDefinition209.ForeColor = System.Drawing.Color.Red
        StateDefinition209.TagValue = "12"
        StateDefinition209.Text = "Out of control"
        StateDefinition210.BackColor = System.Drawing.SystemColors.Control
        StateDefinition210.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition210.TagValue = "13"
        StateDefinition210.Text = "Process Down"
        StateDefinition211.BackColor = System.Drawing.SystemColors.Control
        StateDefinition211.Flash = True
        StateDefinition211.ForeColor = System.Drawing.Color.Orange
        StateDefinition211.TagValue = "14"
        StateDefinition211.Text = "Cal Check In Progress"
        StateDefinition212.BackColor = System.Drawing.SystemColors.Control
        StateDefinition212.Flash = True
        StateDefinition212.ForeColor = System.Drawing.Color.Orange
        StateDefinition212.TagValue = "15"
        StateDefinition212.Text = "Maintenance"
        StateDefinition213.BackColor = System.Drawing.SystemColors.Control
        StateDefinition213.Flash = True
        StateDefinition213.ForeColor = System.Drawing.Color.Red
        StateDefinition213.TagValue = "16"
        StateDefinition213.Text = "Analyzer Malfunction"
        StateDefinition214.BackColor = System.Drawing.SystemColors.Control
        StateDefinition214.Flash = True
        StateDefinition214.ForeColor = System.Drawing.Color.Red
        StateDefinition214.TagValue = "17"
        StateDefinition214.Text = "Analyzer Malfunction"
        StateDefinition215.BackColor = System.Drawing.SystemColors.Control
        StateDefinition215.Flash = True
        StateDefinition215.ForeColor = System.Drawing.Color.Red
        StateDefinition215.TagValue = "18"
        StateDefinition215.Text = "Error: MC18"
        StateDefinition216.BackColor = System.Drawing.SystemColors.Control
        StateDefinition216.Flash = True
        StateDefinition216.ForeColor = System.Drawing.Color.Red
        StateDefinition216.TagValue = "19"
        StateDefinition216.Text = "Sample Handling Fault"
        StateDefinition217.BackColor = System.Drawing.SystemColors.Control
        StateDefinition217.Flash = True
        StateDefinition217.ForeColor = System.Drawing.Color.Red
        StateDefinition217.TagValue = "20"
        StateDefinition217.Text = "Maintenance"
        StateDefinition218.BackColor = System.Drawing.SystemColors.Control
        StateDefinition218.Flash = True
        StateDefinition218.ForeColor = System.Drawing.Color.Red
        StateDefinition218.TagValue = "21"
        StateDefinition218.Text = "Error: MC21"
        StateDefinition219.BackColor = System.Drawing.SystemColors.Control
        StateDefinition219.Flash = True
        StateDefinition219.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition219.TagValue = "23"
        StateDefinition219.Text = "Process Down - Share"
        StateDefinition220.BackColor = System.Drawing.SystemColors.Control
        StateDefinition220.ForeColor = System.Drawing.Color.Orange
        StateDefinition220.TagValue = "24"
        StateDefinition220.Text = "Share - other train in cal"
        StateDefinition221.BackColor = System.Drawing.SystemColors.Control
        StateDefinition221.ForeColor = System.Drawing.Color.Orange
        StateDefinition221.TagValue = "25"
        StateDefinition221.Text = "Backflush"
        StateDefinition222.BackColor = System.Drawing.SystemColors.Control
        StateDefinition222.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition222.TagValue = "29"
        StateDefinition222.Text = "Process Down - cal in progress"
        StateDefinition223.BackColor = System.Drawing.SystemColors.Control
        StateDefinition223.ForeColor = System.Drawing.Color.Orange
        StateDefinition223.TagValue = "30"
        StateDefinition223.Text = "Share"
        StateDefinition224.BackColor = System.Drawing.SystemColors.Control
        StateDefinition224.Flash = True
        StateDefinition224.ForeColor = System.Drawing.Color.Red
        StateDefinition224.TagValue = "31"
        StateDefinition224.Text = "Out Of Range"
        StateDefinition225.BackColor = System.Drawing.SystemColors.Control
        StateDefinition225.ForeColor = System.Drawing.SystemColors.GrayText
        StateDefinition225.TagValue = "32"
        StateDefinition225.Text = "Process Down - out of range"
        StateDefinition226.BackColor = System.Drawing.SystemColors.Control
        StateDefinition226.Flash = True
        StateDefinition226.ForeColor = System.Drawing.Color.Red
        StateDefinition226.TagValue = "33"
        StateDefinition226.Text = "Data Not QA"
        StateDefinition227.BackColor = System.Drawing.SystemColors.Control
        StateDefinition227.ForeColor = System.Drawing.Color.Orange
        StateDefinition227.TagValue = "35"
        StateDefinition227.Text = "Replaced with 200%"
        StateDefinition228.BackColor = System.Drawing.SystemColors.Control
        StateDefinition228.ForeColor = System.Drawing.Color.Orange
        StateDefinition228.TagValue = "36"
        StateDefinition228.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel17.States.Add(StateDefinition207)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition208)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition209)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition210)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition211)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition212)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition213)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition214)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition215)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition216)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition217)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition218)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition219)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition220)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition221)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition222)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition223)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition224)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition225)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition226)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition227)
        Me.HmiMultiStateLabel17.States.Add(StateDefinition228)
        Me.HmiMultiStateLabel17.TabIndex = 278
        Me.HmiMultiStateLabel17.TagNameToRead = "T.Unit.Data.GTFuelFlow.MC"
        Me.HmiMultiStateLabel17.Text = "<monitor code>"
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(684, 192)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(56, 20)
        Me.Label40.TabIndex = 277
        Me.Label40.Text = "SCFM"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel20.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel20.IOS = Nothing
        Me.HmiLabel20.Location = New System.Drawing.Point(614, 192)
        Me.HmiLabel20.Name = "HmiLabel20"
        Me.HmiLabel20.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel20.TabIndex = 276
        Me.HmiLabel20.TagNameToRead = "T.Unit.Data.GTFuelFlow.Value"
        Me.HmiLabel20.Text = "9999.99"
        Me.HmiLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(438, 192)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(180, 20)
        Me.Label41.TabIndex = 275
        Me.Label41.Text = "GT Fuel Flow"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HmiMultiStateLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel18.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel18.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel18.IOS = Nothing
        Me.HmiMultiStateLabel18.Location = New System.Drawing.Point(737, 216)
        Me.HmiMultiStateLabel18.Name = "HmiMultiStateLabel18"
        Me.HmiMultiStateLabel18.Size = New System.Drawing.Size(180, 16)
    End Sub
#End Region


End Class
