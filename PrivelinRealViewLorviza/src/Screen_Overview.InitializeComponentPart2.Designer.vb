Partial Class Screen_Overview
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim HMILabelStateDefinition97 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition98 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition99 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition100 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition101 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition102 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition103 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition104 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition105 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition106 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition107 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition108 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition109 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition110 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition111 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition112 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition113 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition114 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition115 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition116 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition117 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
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
        Dim HMILabelStateDefinition157 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition158 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition159 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition160 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition161 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition162 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition163 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition164 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition165 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition166 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition167 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition168 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition169 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition170 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition171 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition172 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition173 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition174 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition175 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition176 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition177 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition178 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition179 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition180 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition181 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition182 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition183 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition184 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition185 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition186 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition187 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition188 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition189 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition190 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition191 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition192 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition193 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition194 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition195 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition196 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition197 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition198 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition199 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition200 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition201 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition202 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition203 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition204 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition205 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition206 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        '
        'HmiMultiStateLabel9
        '
        HMILabelStateDefinition97.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition97.ForeColor = System.Drawing.Color.MediumBlue
        HMILabelStateDefinition97.TagValue = "0"
        HMILabelStateDefinition97.Text = "Good"
        HMILabelStateDefinition98.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition98.Flash = True
        HMILabelStateDefinition98.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition98.TagValue = "11"
        HMILabelStateDefinition98.Text = "Out of control"
        HMILabelStateDefinition99.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition99.Flash = True
        HMILabelStateDefinition99.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition99.TagValue = "12"
        HMILabelStateDefinition99.Text = "Out of control"
        HMILabelStateDefinition100.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition100.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition100.TagValue = "13"
        HMILabelStateDefinition100.Text = "Process Down"
        HMILabelStateDefinition101.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition101.Flash = True
        HMILabelStateDefinition101.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition101.TagValue = "14"
        HMILabelStateDefinition101.Text = "Cal Check In Progress"
        HMILabelStateDefinition102.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition102.Flash = True
        HMILabelStateDefinition102.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition102.TagValue = "15"
        HMILabelStateDefinition102.Text = "Maintenance"
        HMILabelStateDefinition103.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition103.Flash = True
        HMILabelStateDefinition103.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition103.TagValue = "16"
        HMILabelStateDefinition103.Text = "Analyzer Malfunction"
        HMILabelStateDefinition104.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition104.Flash = True
        HMILabelStateDefinition104.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition104.TagValue = "17"
        HMILabelStateDefinition104.Text = "Analyzer Malfunction"
        HMILabelStateDefinition105.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition105.Flash = True
        HMILabelStateDefinition105.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition105.TagValue = "18"
        HMILabelStateDefinition105.Text = "Error: MC18"
        HMILabelStateDefinition106.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition106.Flash = True
        HMILabelStateDefinition106.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition106.TagValue = "19"
        HMILabelStateDefinition106.Text = "Sample Handling Fault"
        HMILabelStateDefinition107.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition107.Flash = True
        HMILabelStateDefinition107.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition107.TagValue = "20"
        HMILabelStateDefinition107.Text = "Maintenance"
        HMILabelStateDefinition108.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition108.Flash = True
        HMILabelStateDefinition108.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition108.TagValue = "21"
        HMILabelStateDefinition108.Text = "Error: MC21"
        HMILabelStateDefinition109.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition109.Flash = True
        HMILabelStateDefinition109.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition109.TagValue = "23"
        HMILabelStateDefinition109.Text = "Process Down - Share"
        HMILabelStateDefinition110.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition110.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition110.TagValue = "24"
        HMILabelStateDefinition110.Text = "Share - other train in cal"
        HMILabelStateDefinition111.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition111.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition111.TagValue = "25"
        HMILabelStateDefinition111.Text = "Backflush"
        HMILabelStateDefinition112.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition112.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition112.TagValue = "29"
        HMILabelStateDefinition112.Text = "Process Down - cal in progress"
        HMILabelStateDefinition113.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition113.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition113.TagValue = "30"
        HMILabelStateDefinition113.Text = "Share"
        HMILabelStateDefinition114.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition114.Flash = True
        HMILabelStateDefinition114.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition114.TagValue = "31"
        HMILabelStateDefinition114.Text = "Out Of Range"
        HMILabelStateDefinition115.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition115.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition115.TagValue = "32"
        HMILabelStateDefinition115.Text = "Process Down - out of range"
        HMILabelStateDefinition116.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition116.Flash = True
        HMILabelStateDefinition116.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition116.TagValue = "33"
        HMILabelStateDefinition116.Text = "Data Not QA"
        HMILabelStateDefinition117.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition117.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition117.TagValue = "35"
        HMILabelStateDefinition117.Text = "Replaced with 200%"
        HMILabelStateDefinition118.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition118.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition118.TagValue = "36"
        HMILabelStateDefinition118.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition97)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition98)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition99)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition100)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition101)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition102)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition103)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition104)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition105)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition106)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition107)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition108)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition109)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition110)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition111)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition112)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition113)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition114)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition115)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition116)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition117)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition118)
        Me.HmiMultiStateLabel9.TabIndex = 202
        Me.HmiMultiStateLabel9.TagNameToRead = "T.Stack.Status.HSLTemp1.Control.MC"
        Me.HmiMultiStateLabel9.Text = "<monitor code>"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 654)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(132, 20)
        Me.Label18.TabIndex = 204
        Me.Label18.Text = "DAHS Data Auditing:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLatchButton5
        '
        Me.HmiLatchButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton5.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton5.IOS = Nothing
        Me.HmiLatchButton5.IsCheckedOnReadTrue = True
        Me.HmiLatchButton5.Location = New System.Drawing.Point(140, 654)
        Me.HmiLatchButton5.Name = "HmiLatchButton5"
        Me.HmiLatchButton5.Size = New System.Drawing.Size(64, 24)
        Me.HmiLatchButton5.TabIndex = 205
        Me.HmiLatchButton5.TagNameToRead = "T.CEMS.Control.AuditOn"
        Me.HmiLatchButton5.TagNameToWrite = "T.CEMS.Control.AuditOn"
        Me.HmiLatchButton5.Text = "** ON **"
        Me.HmiLatchButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton5.TextForFalseValue = "Off"
        Me.HmiLatchButton5.TextForTrueValue = "** ON **"
        '
        'HmiMultiStateLabel15
        '
        Me.HmiMultiStateLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel15.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel15.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel15.IOS = Nothing
        Me.HmiMultiStateLabel15.Location = New System.Drawing.Point(308, 240)
        Me.HmiMultiStateLabel15.Name = "HmiMultiStateLabel15"
        Me.HmiMultiStateLabel15.Size = New System.Drawing.Size(180, 16)
        HMILabelStateDefinition119.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition119.ForeColor = System.Drawing.Color.MediumBlue
        HMILabelStateDefinition119.TagValue = "0"
        HMILabelStateDefinition119.Text = "Good"
        HMILabelStateDefinition120.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition120.Flash = True
        HMILabelStateDefinition120.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition120.TagValue = "11"
        HMILabelStateDefinition120.Text = "Out of control"
        HMILabelStateDefinition121.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition121.Flash = True
        HMILabelStateDefinition121.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition121.TagValue = "12"
        HMILabelStateDefinition121.Text = "Out of control"
        HMILabelStateDefinition122.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition122.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition122.TagValue = "13"
        HMILabelStateDefinition122.Text = "Process Down"
        HMILabelStateDefinition123.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition123.Flash = True
        HMILabelStateDefinition123.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition123.TagValue = "14"
        HMILabelStateDefinition123.Text = "Cal Check In Progress"
        HMILabelStateDefinition124.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition124.Flash = True
        HMILabelStateDefinition124.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition124.TagValue = "15"
        HMILabelStateDefinition124.Text = "Maintenance"
        HMILabelStateDefinition125.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition125.Flash = True
        HMILabelStateDefinition125.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition125.TagValue = "16"
        HMILabelStateDefinition125.Text = "Analyzer Malfunction"
        HMILabelStateDefinition126.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition126.Flash = True
        HMILabelStateDefinition126.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition126.TagValue = "17"
        HMILabelStateDefinition126.Text = "Analyzer Malfunction"
        HMILabelStateDefinition127.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition127.Flash = True
        HMILabelStateDefinition127.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition127.TagValue = "18"
        HMILabelStateDefinition127.Text = "Error: MC18"
        HMILabelStateDefinition128.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition128.Flash = True
        HMILabelStateDefinition128.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition128.TagValue = "19"
        HMILabelStateDefinition128.Text = "Sample Handling Fault"
        HMILabelStateDefinition129.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition129.Flash = True
        HMILabelStateDefinition129.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition129.TagValue = "20"
        HMILabelStateDefinition129.Text = "Maintenance"
        HMILabelStateDefinition130.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition130.Flash = True
        HMILabelStateDefinition130.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition130.TagValue = "21"
        HMILabelStateDefinition130.Text = "Error: MC21"
        HMILabelStateDefinition131.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition131.Flash = True
        HMILabelStateDefinition131.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition131.TagValue = "23"
        HMILabelStateDefinition131.Text = "Process Down - Share"
        HMILabelStateDefinition132.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition132.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition132.TagValue = "24"
        HMILabelStateDefinition132.Text = "Share - other train in cal"
        HMILabelStateDefinition133.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition133.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition133.TagValue = "25"
        HMILabelStateDefinition133.Text = "Backflush"
        HMILabelStateDefinition134.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition134.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition134.TagValue = "29"
        HMILabelStateDefinition134.Text = "Process Down - cal in progress"
        HMILabelStateDefinition135.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition135.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition135.TagValue = "30"
        HMILabelStateDefinition135.Text = "Share"
        HMILabelStateDefinition136.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition136.Flash = True
        HMILabelStateDefinition136.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition136.TagValue = "31"
        HMILabelStateDefinition136.Text = "Out Of Range"
        HMILabelStateDefinition137.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition137.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition137.TagValue = "32"
        HMILabelStateDefinition137.Text = "Process Down - out of range"
        HMILabelStateDefinition138.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition138.Flash = True
        HMILabelStateDefinition138.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition138.TagValue = "33"
        HMILabelStateDefinition138.Text = "Data Not QA"
        HMILabelStateDefinition139.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition139.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition139.TagValue = "35"
        HMILabelStateDefinition139.Text = "Replaced with 200%"
        HMILabelStateDefinition140.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition140.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition140.TagValue = "36"
        HMILabelStateDefinition140.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition119)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition120)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition121)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition122)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition123)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition124)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition125)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition126)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition127)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition128)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition129)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition130)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition131)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition132)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition133)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition134)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition135)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition136)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition137)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition138)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition139)
        Me.HmiMultiStateLabel15.States.Add(HMILabelStateDefinition140)
        Me.HmiMultiStateLabel15.TabIndex = 225
        Me.HmiMultiStateLabel15.TagNameToRead = "T.Unit.Data.StackTemp.MC"
        Me.HmiMultiStateLabel15.Text = "<monitor code>"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(252, 236)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 20)
        Me.Label27.TabIndex = 224
        Me.Label27.Text = "°F"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel13
        '
        Me.HmiLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel13.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel13.IOS = Nothing
        Me.HmiLabel13.Location = New System.Drawing.Point(184, 236)
        Me.HmiLabel13.Name = "HmiLabel13"
        Me.HmiLabel13.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel13.TabIndex = 223
        Me.HmiLabel13.TagNameToRead = "T.Unit.Data.StackTemp.Value"
        Me.HmiLabel13.Text = "9999.99"
        Me.HmiLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 236)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(180, 20)
        Me.Label28.TabIndex = 222
        Me.Label28.Text = "Stack Temp"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel3
        '
        Me.HmiMultiStateLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel3.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel3.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel3.IOS = Nothing
        Me.HmiMultiStateLabel3.Location = New System.Drawing.Point(308, 322)
        Me.HmiMultiStateLabel3.Name = "HmiMultiStateLabel3"
        Me.HmiMultiStateLabel3.Size = New System.Drawing.Size(180, 16)
        HMILabelStateDefinition141.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition141.ForeColor = System.Drawing.Color.MediumBlue
        HMILabelStateDefinition141.TagValue = "0"
        HMILabelStateDefinition141.Text = "Good"
        HMILabelStateDefinition142.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition142.Flash = True
        HMILabelStateDefinition142.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition142.TagValue = "11"
        HMILabelStateDefinition142.Text = "Out of control"
        HMILabelStateDefinition143.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition143.Flash = True
        HMILabelStateDefinition143.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition143.TagValue = "12"
        HMILabelStateDefinition143.Text = "Out of control"
        HMILabelStateDefinition144.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition144.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition144.TagValue = "13"
        HMILabelStateDefinition144.Text = "Process Down"
        HMILabelStateDefinition145.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition145.Flash = True
        HMILabelStateDefinition145.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition145.TagValue = "14"
        HMILabelStateDefinition145.Text = "Cal Check In Progress"
        HMILabelStateDefinition146.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition146.Flash = True
        HMILabelStateDefinition146.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition146.TagValue = "15"
        HMILabelStateDefinition146.Text = "Maintenance"
        HMILabelStateDefinition147.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition147.Flash = True
        HMILabelStateDefinition147.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition147.TagValue = "16"
        HMILabelStateDefinition147.Text = "Analyzer Malfunction"
        HMILabelStateDefinition148.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition148.Flash = True
        HMILabelStateDefinition148.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition148.TagValue = "17"
        HMILabelStateDefinition148.Text = "Analyzer Malfunction"
        HMILabelStateDefinition149.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition149.Flash = True
        HMILabelStateDefinition149.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition149.TagValue = "18"
        HMILabelStateDefinition149.Text = "Error: MC18"
        HMILabelStateDefinition150.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition150.Flash = True
        HMILabelStateDefinition150.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition150.TagValue = "19"
        HMILabelStateDefinition150.Text = "Sample Handling Fault"
        HMILabelStateDefinition151.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition151.Flash = True
        HMILabelStateDefinition151.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition151.TagValue = "20"
        HMILabelStateDefinition151.Text = "Maintenance"
        HMILabelStateDefinition152.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition152.Flash = True
        HMILabelStateDefinition152.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition152.TagValue = "21"
        HMILabelStateDefinition152.Text = "Error: MC21"
        HMILabelStateDefinition153.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition153.Flash = True
        HMILabelStateDefinition153.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition153.TagValue = "23"
        HMILabelStateDefinition153.Text = "Process Down - Share"
        HMILabelStateDefinition154.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition154.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition154.TagValue = "24"
        HMILabelStateDefinition154.Text = "Share - other train in cal"
        HMILabelStateDefinition155.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition155.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition155.TagValue = "25"
        HMILabelStateDefinition155.Text = "Backflush"
        HMILabelStateDefinition156.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition156.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition156.TagValue = "29"
        HMILabelStateDefinition156.Text = "Process Down - cal in progress"
        HMILabelStateDefinition157.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition157.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition157.TagValue = "30"
        HMILabelStateDefinition157.Text = "Share"
        HMILabelStateDefinition158.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition158.Flash = True
        HMILabelStateDefinition158.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition158.TagValue = "31"
        HMILabelStateDefinition158.Text = "Out Of Range"
        HMILabelStateDefinition159.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition159.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition159.TagValue = "32"
        HMILabelStateDefinition159.Text = "Process Down - out of range"
        HMILabelStateDefinition160.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition160.Flash = True
        HMILabelStateDefinition160.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition160.TagValue = "33"
        HMILabelStateDefinition160.Text = "Data Not QA"
        HMILabelStateDefinition161.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition161.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition161.TagValue = "35"
        HMILabelStateDefinition161.Text = "Replaced with 200%"
        HMILabelStateDefinition162.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition162.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition162.TagValue = "36"
        HMILabelStateDefinition162.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition141)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition142)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition143)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition144)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition145)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition146)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition147)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition148)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition149)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition150)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition151)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition152)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition153)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition154)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition155)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition156)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition157)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition158)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition159)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition160)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition161)
        Me.HmiMultiStateLabel3.States.Add(HMILabelStateDefinition162)
        Me.HmiMultiStateLabel3.TabIndex = 229
        Me.HmiMultiStateLabel3.TagNameToRead = "T.Unit.Data.DiffPressure.MC"
        Me.HmiMultiStateLabel3.Text = "<monitor code>"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(252, 318)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.TabIndex = 228
        Me.Label1.Text = """H2O"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel1
        '
        Me.HmiLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel1.IOS = Nothing
        Me.HmiLabel1.Location = New System.Drawing.Point(156, 318)
        Me.HmiLabel1.Name = "HmiLabel1"
        Me.HmiLabel1.Size = New System.Drawing.Size(92, 20)
        Me.HmiLabel1.TabIndex = 227
        Me.HmiLabel1.TagNameToRead = "T.Unit.Data.DiffPressure.Value"
        Me.HmiLabel1.Text = "9999.99"
        Me.HmiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 318)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 20)
        Me.Label2.TabIndex = 226
        Me.Label2.Text = "GT1 Diff. Pressure"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(252, 338)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 20)
        Me.Label4.TabIndex = 232
        Me.Label4.Text = "°F"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel2
        '
        Me.HmiLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel2.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel2.IOS = Nothing
        Me.HmiLabel2.Location = New System.Drawing.Point(156, 338)
        Me.HmiLabel2.Name = "HmiLabel2"
        Me.HmiLabel2.Size = New System.Drawing.Size(92, 20)
        Me.HmiLabel2.TabIndex = 231
        Me.HmiLabel2.TagNameToRead = "T.CEMS.Status.ShelterTemp.Value"
        Me.HmiLabel2.Text = "9999.99"
        Me.HmiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 338)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(180, 20)
        Me.Label6.TabIndex = 230
        Me.Label6.Text = "Shelter Temp"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel6
        '
        Me.HmiMultiStateLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel6.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel6.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel6.IOS = Nothing
        Me.HmiMultiStateLabel6.Location = New System.Drawing.Point(310, 172)
        Me.HmiMultiStateLabel6.Name = "HmiMultiStateLabel6"
        Me.HmiMultiStateLabel6.Size = New System.Drawing.Size(180, 16)
        HMILabelStateDefinition163.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition163.ForeColor = System.Drawing.Color.MediumBlue
        HMILabelStateDefinition163.TagValue = "0"
        HMILabelStateDefinition163.Text = "Good"
        HMILabelStateDefinition164.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition164.Flash = True
        HMILabelStateDefinition164.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition164.TagValue = "11"
        HMILabelStateDefinition164.Text = "Out of control"
        HMILabelStateDefinition165.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition165.Flash = True
        HMILabelStateDefinition165.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition165.TagValue = "12"
        HMILabelStateDefinition165.Text = "Out of control"
        HMILabelStateDefinition166.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition166.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition166.TagValue = "13"
        HMILabelStateDefinition166.Text = "Process Down"
        HMILabelStateDefinition167.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition167.Flash = True
        HMILabelStateDefinition167.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition167.TagValue = "14"
        HMILabelStateDefinition167.Text = "Cal Check In Progress"
        HMILabelStateDefinition168.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition168.Flash = True
        HMILabelStateDefinition168.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition168.TagValue = "15"
        HMILabelStateDefinition168.Text = "Maintenance"
        HMILabelStateDefinition169.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition169.Flash = True
        HMILabelStateDefinition169.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition169.TagValue = "16"
        HMILabelStateDefinition169.Text = "Analyzer Malfunction"
        HMILabelStateDefinition170.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition170.Flash = True
        HMILabelStateDefinition170.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition170.TagValue = "17"
        HMILabelStateDefinition170.Text = "Analyzer Malfunction"
        HMILabelStateDefinition171.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition171.Flash = True
        HMILabelStateDefinition171.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition171.TagValue = "18"
        HMILabelStateDefinition171.Text = "Error: MC18"
        HMILabelStateDefinition172.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition172.Flash = True
        HMILabelStateDefinition172.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition172.TagValue = "19"
        HMILabelStateDefinition172.Text = "Sample Handling Fault"
        HMILabelStateDefinition173.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition173.Flash = True
        HMILabelStateDefinition173.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition173.TagValue = "20"
        HMILabelStateDefinition173.Text = "Maintenance"
        HMILabelStateDefinition174.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition174.Flash = True
        HMILabelStateDefinition174.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition174.TagValue = "21"
        HMILabelStateDefinition174.Text = "Error: MC21"
        HMILabelStateDefinition175.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition175.Flash = True
        HMILabelStateDefinition175.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition175.TagValue = "23"
        HMILabelStateDefinition175.Text = "Process Down - Share"
        HMILabelStateDefinition176.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition176.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition176.TagValue = "24"
        HMILabelStateDefinition176.Text = "Share - other train in cal"
        HMILabelStateDefinition177.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition177.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition177.TagValue = "25"
        HMILabelStateDefinition177.Text = "Backflush"
        HMILabelStateDefinition178.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition178.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition178.TagValue = "29"
        HMILabelStateDefinition178.Text = "Process Down - cal in progress"
        HMILabelStateDefinition179.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition179.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition179.TagValue = "30"
        HMILabelStateDefinition179.Text = "Share"
        HMILabelStateDefinition180.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition180.Flash = True
        HMILabelStateDefinition180.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition180.TagValue = "31"
        HMILabelStateDefinition180.Text = "Out Of Range"
        HMILabelStateDefinition181.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition181.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition181.TagValue = "32"
        HMILabelStateDefinition181.Text = "Process Down - out of range"
        HMILabelStateDefinition182.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition182.Flash = True
        HMILabelStateDefinition182.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition182.TagValue = "33"
        HMILabelStateDefinition182.Text = "Data Not QA"
        HMILabelStateDefinition183.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition183.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition183.TagValue = "35"
        HMILabelStateDefinition183.Text = "Replaced with 200%"
        HMILabelStateDefinition184.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition184.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition184.TagValue = "36"
        HMILabelStateDefinition184.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition163)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition164)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition165)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition166)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition167)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition168)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition169)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition170)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition171)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition172)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition173)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition174)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition175)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition176)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition177)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition178)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition179)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition180)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition181)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition182)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition183)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition184)
        Me.HmiMultiStateLabel6.TabIndex = 236
        Me.HmiMultiStateLabel6.TagNameToRead = "T.SCRInlet.NOx.MC"
        Me.HmiMultiStateLabel6.Text = "<monitor code>"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(254, 168)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 20)
        Me.Label13.TabIndex = 235
        Me.Label13.Text = "ppm"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel7
        '
        Me.HmiLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel7.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel7.IOS = Nothing
        Me.HmiLabel7.Location = New System.Drawing.Point(186, 168)
        Me.HmiLabel7.Name = "HmiLabel7"
        Me.HmiLabel7.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel7.TabIndex = 234
        Me.HmiLabel7.TagNameToRead = "T.SCRInlet.NOx.Value"
        Me.HmiLabel7.Text = "9999.99"
        Me.HmiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 168)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(180, 20)
        Me.Label14.TabIndex = 233
        Me.Label14.Text = "GT1 NOx"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel7
        '
        Me.HmiMultiStateLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel7.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel7.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel7.IOS = Nothing
        Me.HmiMultiStateLabel7.Location = New System.Drawing.Point(309, 192)
        Me.HmiMultiStateLabel7.Name = "HmiMultiStateLabel7"
        Me.HmiMultiStateLabel7.Size = New System.Drawing.Size(180, 16)
        HMILabelStateDefinition185.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition185.ForeColor = System.Drawing.Color.MediumBlue
        HMILabelStateDefinition185.TagValue = "0"
        HMILabelStateDefinition185.Text = "Good"
        HMILabelStateDefinition186.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition186.Flash = True
        HMILabelStateDefinition186.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition186.TagValue = "11"
        HMILabelStateDefinition186.Text = "Out of control"
        HMILabelStateDefinition187.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition187.Flash = True
        HMILabelStateDefinition187.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition187.TagValue = "12"
        HMILabelStateDefinition187.Text = "Out of control"
        HMILabelStateDefinition188.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition188.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition188.TagValue = "13"
        HMILabelStateDefinition188.Text = "Process Down"
        HMILabelStateDefinition189.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition189.Flash = True
        HMILabelStateDefinition189.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition189.TagValue = "14"
        HMILabelStateDefinition189.Text = "Cal Check In Progress"
        HMILabelStateDefinition190.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition190.Flash = True
        HMILabelStateDefinition190.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition190.TagValue = "15"
        HMILabelStateDefinition190.Text = "Maintenance"
        HMILabelStateDefinition191.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition191.Flash = True
        HMILabelStateDefinition191.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition191.TagValue = "16"
        HMILabelStateDefinition191.Text = "Analyzer Malfunction"
        HMILabelStateDefinition192.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition192.Flash = True
        HMILabelStateDefinition192.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition192.TagValue = "17"
        HMILabelStateDefinition192.Text = "Analyzer Malfunction"
        HMILabelStateDefinition193.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition193.Flash = True
        HMILabelStateDefinition193.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition193.TagValue = "18"
        HMILabelStateDefinition193.Text = "Error: MC18"
        HMILabelStateDefinition194.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition194.Flash = True
        HMILabelStateDefinition194.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition194.TagValue = "19"
        HMILabelStateDefinition194.Text = "Sample Handling Fault"
        HMILabelStateDefinition195.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition195.Flash = True
        HMILabelStateDefinition195.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition195.TagValue = "20"
        HMILabelStateDefinition195.Text = "Maintenance"
        HMILabelStateDefinition196.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition196.Flash = True
        HMILabelStateDefinition196.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition196.TagValue = "21"
        HMILabelStateDefinition196.Text = "Error: MC21"
        HMILabelStateDefinition197.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition197.Flash = True
        HMILabelStateDefinition197.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition197.TagValue = "23"
        HMILabelStateDefinition197.Text = "Process Down - Share"
        HMILabelStateDefinition198.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition198.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition198.TagValue = "24"
        HMILabelStateDefinition198.Text = "Share - other train in cal"
        HMILabelStateDefinition199.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition199.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition199.TagValue = "25"
        HMILabelStateDefinition199.Text = "Backflush"
        HMILabelStateDefinition200.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition200.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition200.TagValue = "29"
        HMILabelStateDefinition200.Text = "Process Down - cal in progress"
        HMILabelStateDefinition201.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition201.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition201.TagValue = "30"
        HMILabelStateDefinition201.Text = "Share"
        HMILabelStateDefinition202.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition202.Flash = True
        HMILabelStateDefinition202.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition202.TagValue = "31"
        HMILabelStateDefinition202.Text = "Out Of Range"
        HMILabelStateDefinition203.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition203.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition203.TagValue = "32"
        HMILabelStateDefinition203.Text = "Process Down - out of range"
        HMILabelStateDefinition204.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition204.Flash = True
        HMILabelStateDefinition204.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition204.TagValue = "33"
        HMILabelStateDefinition204.Text = "Data Not QA"
        HMILabelStateDefinition205.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition205.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition205.TagValue = "35"
        HMILabelStateDefinition205.Text = "Replaced with 200%"
        HMILabelStateDefinition206.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition206.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition206.TagValue = "36"
        HMILabelStateDefinition206.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition185)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition186)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition187)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition188)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition189)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition190)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition191)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition192)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition193)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition194)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition195)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition196)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition197)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition198)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition199)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition200)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition201)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition202)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition203)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition204)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition205)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition206)
        Me.HmiMultiStateLabel7.TabIndex = 240
        Me.HmiMultiStateLabel7.TagNameToRead = "T.SCRInlet.O2.MC"
        Me.HmiMultiStateLabel7.Text = "<monitor code>"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(253, 188)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 20)
        Me.Label16.TabIndex = 239
        Me.Label16.Text = "ppm"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel8
        '
        Me.HmiLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel8.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel8.IOS = Nothing
        Me.HmiLabel8.Location = New System.Drawing.Point(187, 191)
        Me.HmiLabel8.Name = "HmiLabel8"
        Me.HmiLabel8.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel8.TabIndex = 238
        Me.HmiLabel8.TagNameToRead = "T.SCRInlet.NOx.Value"
        Me.HmiLabel8.Text = "9999.99"
        Me.HmiLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(7, 191)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(180, 20)
        Me.Label17.TabIndex = 237
        Me.Label17.Text = "SCR NOx"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 188)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(180, 20)
        Me.Label19.TabIndex = 237
        Me.Label19.Text = "GT1 O2"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel9
        '
        Me.HmiLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel9.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel9.IOS = Nothing
        Me.HmiLabel9.Location = New System.Drawing.Point(185, 188)
        Me.HmiLabel9.Name = "HmiLabel9"
        Me.HmiLabel9.Size = New System.Drawing.Size(65, 20)
        Me.HmiLabel9.TabIndex = 238
        Me.HmiLabel9.TagNameToRead = "T.SCRInlet.O2.Value"
        Me.HmiLabel9.Text = "9999.99"
        Me.HmiLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.HmiLatchButton4)
        Me.GroupBox1.Controls.Add(Me.HmiMultiStateLabel20)
        Me.GroupBox1.Location = New System.Drawing.Point(447, 479)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(404, 156)
        Me.GroupBox1.TabIndex = 241
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GT1 Inlet"
        '
        'Label29
        '
        Me.Label29.Enabled = False
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(4, 133)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 16)
        Me.Label29.TabIndex = 294
        Me.Label29.Text = "GT1 Status:"
        Me.Label29.Visible = False
        '
        'HmiLatchButton4
        '
        Me.HmiLatchButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton4.CausesValidation = False
        Me.HmiLatchButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton4.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton4.IOS = Nothing
        Me.HmiLatchButton4.IsCheckedOnReadTrue = True
        Me.HmiLatchButton4.Location = New System.Drawing.Point(8, 24)
        Me.HmiLatchButton4.Name = "HmiLatchButton4"
        Me.HmiLatchButton4.Size = New System.Drawing.Size(132, 24)
        Me.HmiLatchButton4.TabIndex = 191
        Me.HmiLatchButton4.TagNameToRead = "T.SCRInlet.Status.OutOfService"
        Me.HmiLatchButton4.TagNameToWrite = "T.SCRInlet.Control.OutOfService"
        Me.HmiLatchButton4.Text = "** Out of Service **"
    End Sub

End Class
