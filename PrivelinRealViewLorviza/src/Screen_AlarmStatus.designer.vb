Imports Privelin.Realview.HMIControls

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
        Me.components = New System.ComponentModel.Container
        Dim HmiLabelStateDefinition1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition3 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition4 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition5 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition6 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition9 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition10 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition11 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition12 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition13 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition14 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition15 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition16 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition17 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition18 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition19 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition20 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition21 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition22 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition23 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition24 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition25 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition26 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition27 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition28 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition29 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition30 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition31 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition32 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition33 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition34 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition35 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition36 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition37 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition38 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition39 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition40 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition41 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition42 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition43 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition44 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition45 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition46 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition47 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition48 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition49 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition50 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition51 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition52 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Me.Label15 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel18 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel20 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel10 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel11 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel16 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel17 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel9 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel8 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.ScreenTitle = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel27 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel29 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel31 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel32 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel39 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiFlashControl1 = New Privelin.Realview.HMIControls.HMIFlashControl(Me.components)
        Me.HmiTimeLabel1 = New Privelin.Realview.HMIControls.HMITimeLabel
        Me.HmiMultiStateLabel1 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel52 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel53 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel2 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel41 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel22 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel4 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.U1U4HmiMultiStateLabel3 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel3 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel14 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel15 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel25 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel5 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 32)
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
        Me.HmiMultiStateLabel18.Location = New System.Drawing.Point(8, 82)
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
        'HmiMultiStateLabel20
        '
        Me.HmiMultiStateLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel20.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel20.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel20.IOS = Nothing
        Me.HmiMultiStateLabel20.Location = New System.Drawing.Point(8, 354)
        Me.HmiMultiStateLabel20.Name = "HmiMultiStateLabel20"
        Me.HmiMultiStateLabel20.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition3.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition3.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition3.TagValue = "0"
        HmiLabelStateDefinition3.Text = "Stack NOx/O2 Analyzer Fault"
        HmiLabelStateDefinition4.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition4.Flash = True
        HmiLabelStateDefinition4.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition4.TagValue = "1"
        HmiLabelStateDefinition4.Text = "Stack NOx/O2 Analyzer Fault"
        Me.HmiMultiStateLabel20.States.Add(HmiLabelStateDefinition3)
        Me.HmiMultiStateLabel20.States.Add(HmiLabelStateDefinition4)
        Me.HmiMultiStateLabel20.TabIndex = 134
        Me.HmiMultiStateLabel20.TagNameToRead = "T.Stack.NOx.AnalyzerFault"
        Me.HmiMultiStateLabel20.Text = "Stack NOx/O2  Analyzer Fault"
        '
        'HmiMultiStateLabel10
        '
        Me.HmiMultiStateLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel10.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel10.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel10.IOS = Nothing
        Me.HmiMultiStateLabel10.Location = New System.Drawing.Point(8, 242)
        Me.HmiMultiStateLabel10.Name = "HmiMultiStateLabel10"
        Me.HmiMultiStateLabel10.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition5.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition5.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition5.TagValue = "0"
        HmiLabelStateDefinition5.Text = "Low Instrument Air Pressure"
        HmiLabelStateDefinition6.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition6.Flash = True
        HmiLabelStateDefinition6.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition6.TagValue = "1"
        HmiLabelStateDefinition6.Text = "Low Instrument Air Pressure"
        Me.HmiMultiStateLabel10.States.Add(HmiLabelStateDefinition5)
        Me.HmiMultiStateLabel10.States.Add(HmiLabelStateDefinition6)
        Me.HmiMultiStateLabel10.TabIndex = 128
        Me.HmiMultiStateLabel10.TagNameToRead = "T.CEMS.Status.LowInstrumentAirPress"
        Me.HmiMultiStateLabel10.Text = "Low Instrument Air Pressure"
        '
        'HmiMultiStateLabel11
        '
        Me.HmiMultiStateLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel11.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel11.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel11.IOS = Nothing
        Me.HmiMultiStateLabel11.Location = New System.Drawing.Point(8, 226)
        Me.HmiMultiStateLabel11.Name = "HmiMultiStateLabel11"
        Me.HmiMultiStateLabel11.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition7.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition7.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition7.TagValue = "0"
        HmiLabelStateDefinition7.Text = "High Shelter Temperature"
        HmiLabelStateDefinition8.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition8.Flash = True
        HmiLabelStateDefinition8.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition8.TagValue = "1"
        HmiLabelStateDefinition8.Text = "High Shelter Temperature"
        Me.HmiMultiStateLabel11.States.Add(HmiLabelStateDefinition7)
        Me.HmiMultiStateLabel11.States.Add(HmiLabelStateDefinition8)
        Me.HmiMultiStateLabel11.TabIndex = 127
        Me.HmiMultiStateLabel11.TagNameToRead = "T.CEMS.Status.ShelterTemp"
        Me.HmiMultiStateLabel11.Text = "High Shelter Temperature"
        '
        'HmiMultiStateLabel16
        '
        Me.HmiMultiStateLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel16.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel16.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel16.IOS = Nothing
        Me.HmiMultiStateLabel16.Location = New System.Drawing.Point(8, 178)
        Me.HmiMultiStateLabel16.Name = "HmiMultiStateLabel16"
        Me.HmiMultiStateLabel16.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition9.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition9.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition9.TagValue = "0"
        HmiLabelStateDefinition9.Text = "Stack High Sample Vacuum"
        HmiLabelStateDefinition10.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition10.Flash = True
        HmiLabelStateDefinition10.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition10.TagValue = "1"
        HmiLabelStateDefinition10.Text = "Stack High Sample Vacuum"
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition9)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition10)
        Me.HmiMultiStateLabel16.TabIndex = 122
        Me.HmiMultiStateLabel16.TagNameToRead = "T.Stack.Status.HighSampleVacuum"
        Me.HmiMultiStateLabel16.Text = "Stack High Sample Vacuum"
        '
        'HmiMultiStateLabel17
        '
        Me.HmiMultiStateLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel17.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel17.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel17.IOS = Nothing
        Me.HmiMultiStateLabel17.Location = New System.Drawing.Point(8, 162)
        Me.HmiMultiStateLabel17.Name = "HmiMultiStateLabel17"
        Me.HmiMultiStateLabel17.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition11.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition11.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition11.TagValue = "0"
        HmiLabelStateDefinition11.Text = "Water Slip Alarm"
        HmiLabelStateDefinition12.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition12.Flash = True
        HmiLabelStateDefinition12.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition12.TagValue = "1"
        HmiLabelStateDefinition12.Text = "Water Slip Alarm"
        Me.HmiMultiStateLabel17.States.Add(HmiLabelStateDefinition11)
        Me.HmiMultiStateLabel17.States.Add(HmiLabelStateDefinition12)
        Me.HmiMultiStateLabel17.TabIndex = 121
        Me.HmiMultiStateLabel17.TagNameToRead = "T.Stack.Status.WaterInSample"
        Me.HmiMultiStateLabel17.Text = "Water Slip Alarm"
        '
        'HmiMultiStateLabel9
        '
        Me.HmiMultiStateLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel9.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel9.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel9.IOS = Nothing
        Me.HmiMultiStateLabel9.Location = New System.Drawing.Point(8, 146)
        Me.HmiMultiStateLabel9.Name = "HmiMultiStateLabel9"
        Me.HmiMultiStateLabel9.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition13.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition13.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition13.TagValue = "0"
        HmiLabelStateDefinition13.Text = "Stack Chiller Temperature"
        HmiLabelStateDefinition14.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition14.Flash = True
        HmiLabelStateDefinition14.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition14.TagValue = "1"
        HmiLabelStateDefinition14.Text = "Stack Chiller Temperature"
        Me.HmiMultiStateLabel9.States.Add(HmiLabelStateDefinition13)
        Me.HmiMultiStateLabel9.States.Add(HmiLabelStateDefinition14)
        Me.HmiMultiStateLabel9.TabIndex = 120
        Me.HmiMultiStateLabel9.TagNameToRead = "T.Stack.Status.SampleDryerTemp"
        Me.HmiMultiStateLabel9.Text = "Stack Chiller Temperature"
        '
        'HmiMultiStateLabel8
        '
        Me.HmiMultiStateLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel8.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel8.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel8.IOS = Nothing
        Me.HmiMultiStateLabel8.Location = New System.Drawing.Point(8, 130)
        Me.HmiMultiStateLabel8.Name = "HmiMultiStateLabel8"
        Me.HmiMultiStateLabel8.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition15.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition15.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition15.TagValue = "0"
        HmiLabelStateDefinition15.Text = "Stack Heated Sample Line 2 Temperature"
        HmiLabelStateDefinition16.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition16.Flash = True
        HmiLabelStateDefinition16.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition16.TagValue = "1"
        HmiLabelStateDefinition16.Text = "Stack Heated Sample Line 2 Temperature"
        Me.HmiMultiStateLabel8.States.Add(HmiLabelStateDefinition15)
        Me.HmiMultiStateLabel8.States.Add(HmiLabelStateDefinition16)
        Me.HmiMultiStateLabel8.TabIndex = 119
        Me.HmiMultiStateLabel8.TagNameToRead = "T.Stack.Status.HSLTemp2"
        Me.HmiMultiStateLabel8.Text = "Stack Heated Sample Line 2 Temperature"
        '
        'ScreenTitle
        '
        Me.ScreenTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenTitle.Location = New System.Drawing.Point(0, 0)
        Me.ScreenTitle.Name = "ScreenTitle"
        Me.ScreenTitle.Size = New System.Drawing.Size(152, 28)
        Me.ScreenTitle.TabIndex = 110
        Me.ScreenTitle.Text = "Alarms / Status"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(284, 32)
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
        Me.HmiMultiStateLabel27.Location = New System.Drawing.Point(284, 82)
        Me.HmiMultiStateLabel27.Name = "HmiMultiStateLabel27"
        Me.HmiMultiStateLabel27.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition17.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition17.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition17.TagValue = "0"
        HmiLabelStateDefinition17.Text = "Stack Daily Auto Cal Enabled"
        HmiLabelStateDefinition18.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition18.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition18.TagValue = "1"
        HmiLabelStateDefinition18.Text = "Stack Daily Auto Cal Disabled"
        Me.HmiMultiStateLabel27.States.Add(HmiLabelStateDefinition17)
        Me.HmiMultiStateLabel27.States.Add(HmiLabelStateDefinition18)
        Me.HmiMultiStateLabel27.TabIndex = 140
        Me.HmiMultiStateLabel27.TagNameToRead = "T.Stack.Status.AutoCalDisabled"
        Me.HmiMultiStateLabel27.Text = "Stack Daily Auto Cal [Enabled|Disabled]"
        '
        'HmiMultiStateLabel29
        '
        Me.HmiMultiStateLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel29.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel29.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel29.IOS = Nothing
        Me.HmiMultiStateLabel29.Location = New System.Drawing.Point(284, 162)
        Me.HmiMultiStateLabel29.Name = "HmiMultiStateLabel29"
        Me.HmiMultiStateLabel29.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition19.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition19.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition19.TagValue = "0"
        HmiLabelStateDefinition19.Text = "Stack Cal Check"
        HmiLabelStateDefinition20.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition20.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition20.TagValue = "1"
        HmiLabelStateDefinition20.Text = "Stack Cal Check In Progress"
        Me.HmiMultiStateLabel29.States.Add(HmiLabelStateDefinition19)
        Me.HmiMultiStateLabel29.States.Add(HmiLabelStateDefinition20)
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
        Me.HmiMultiStateLabel31.Location = New System.Drawing.Point(284, 146)
        Me.HmiMultiStateLabel31.Name = "HmiMultiStateLabel31"
        Me.HmiMultiStateLabel31.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition21.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition21.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition21.TagValue = "0"
        HmiLabelStateDefinition21.Text = "Stack Backflush"
        HmiLabelStateDefinition22.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition22.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition22.TagValue = "1"
        HmiLabelStateDefinition22.Text = "Stack Backflush In Progress"
        Me.HmiMultiStateLabel31.States.Add(HmiLabelStateDefinition21)
        Me.HmiMultiStateLabel31.States.Add(HmiLabelStateDefinition22)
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
        Me.HmiMultiStateLabel32.Location = New System.Drawing.Point(284, 114)
        Me.HmiMultiStateLabel32.Name = "HmiMultiStateLabel32"
        Me.HmiMultiStateLabel32.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition23.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition23.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition23.TagValue = "0"
        HmiLabelStateDefinition23.Text = "Stack CEMS In Service"
        HmiLabelStateDefinition24.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition24.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition24.TagValue = "1"
        HmiLabelStateDefinition24.Text = "Stack CEMS Out of Service"
        Me.HmiMultiStateLabel32.States.Add(HmiLabelStateDefinition23)
        Me.HmiMultiStateLabel32.States.Add(HmiLabelStateDefinition24)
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
        Me.HmiMultiStateLabel39.Location = New System.Drawing.Point(8, 386)
        Me.HmiMultiStateLabel39.Name = "HmiMultiStateLabel39"
        Me.HmiMultiStateLabel39.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition25.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition25.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition25.TagValue = "0"
        HmiLabelStateDefinition25.Text = "Stack NOx Analyzer Out of Range"
        HmiLabelStateDefinition26.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition26.Flash = True
        HmiLabelStateDefinition26.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition26.TagValue = "1"
        HmiLabelStateDefinition26.Text = "Stack NOx Analyzer Out of Range"
        Me.HmiMultiStateLabel39.States.Add(HmiLabelStateDefinition25)
        Me.HmiMultiStateLabel39.States.Add(HmiLabelStateDefinition26)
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
        Me.HmiTimeLabel1.Location = New System.Drawing.Point(416, 4)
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
        Me.HmiMultiStateLabel1.Location = New System.Drawing.Point(360, 4)
        Me.HmiMultiStateLabel1.Name = "HmiMultiStateLabel1"
        Me.HmiMultiStateLabel1.Size = New System.Drawing.Size(48, 20)
        HmiLabelStateDefinition27.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition27.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition27.TagValue = "0"
        HmiLabelStateDefinition27.Text = ""
        HmiLabelStateDefinition28.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition28.Flash = True
        HmiLabelStateDefinition28.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition28.TagValue = "1"
        HmiLabelStateDefinition28.Text = "Alarm"
        Me.HmiMultiStateLabel1.States.Add(HmiLabelStateDefinition27)
        Me.HmiMultiStateLabel1.States.Add(HmiLabelStateDefinition28)
        Me.HmiMultiStateLabel1.TabIndex = 175
        Me.HmiMultiStateLabel1.TagNameToRead = "T.CEMS.Status.AnyAlarmOn"
        Me.HmiMultiStateLabel1.Text = "Alarm"
        '
        'HmiMultiStateLabel52
        '
        Me.HmiMultiStateLabel52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel52.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel52.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel52.IOS = Nothing
        Me.HmiMultiStateLabel52.Location = New System.Drawing.Point(8, 402)
        Me.HmiMultiStateLabel52.Name = "HmiMultiStateLabel52"
        Me.HmiMultiStateLabel52.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition29.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition29.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition29.TagValue = "0"
        HmiLabelStateDefinition29.Text = "Stack O2 Analyzer Out of Range"
        HmiLabelStateDefinition30.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition30.Flash = True
        HmiLabelStateDefinition30.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition30.TagValue = "1"
        HmiLabelStateDefinition30.Text = "Stack O2 Analyzer Out of Range"
        Me.HmiMultiStateLabel52.States.Add(HmiLabelStateDefinition29)
        Me.HmiMultiStateLabel52.States.Add(HmiLabelStateDefinition30)
        Me.HmiMultiStateLabel52.TabIndex = 187
        Me.HmiMultiStateLabel52.TagNameToRead = "T.Stack.O2.OutOfRange"
        Me.HmiMultiStateLabel52.Text = "Stack O2 Analyzer Out of Range"
        '
        'HmiMultiStateLabel53
        '
        Me.HmiMultiStateLabel53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel53.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel53.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel53.IOS = Nothing
        Me.HmiMultiStateLabel53.Location = New System.Drawing.Point(284, 210)
        Me.HmiMultiStateLabel53.Name = "HmiMultiStateLabel53"
        Me.HmiMultiStateLabel53.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition31.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition31.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition31.TagValue = "0"
        HmiLabelStateDefinition31.Text = "Audit [On]"
        HmiLabelStateDefinition32.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition32.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition32.TagValue = "1"
        HmiLabelStateDefinition32.Text = "Audit On"
        Me.HmiMultiStateLabel53.States.Add(HmiLabelStateDefinition31)
        Me.HmiMultiStateLabel53.States.Add(HmiLabelStateDefinition32)
        Me.HmiMultiStateLabel53.TabIndex = 188
        Me.HmiMultiStateLabel53.TagNameToRead = "T.CEMS.Status.CEMInAudit"
        Me.HmiMultiStateLabel53.Text = "Audit On"
        '
        'HmiMultiStateLabel2
        '
        Me.HmiMultiStateLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel2.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel2.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel2.IOS = Nothing
        Me.HmiMultiStateLabel2.Location = New System.Drawing.Point(8, 210)
        Me.HmiMultiStateLabel2.Name = "HmiMultiStateLabel2"
        Me.HmiMultiStateLabel2.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition33.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition33.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition33.TagValue = "0"
        HmiLabelStateDefinition33.Text = "Low Shelter Temperature"
        HmiLabelStateDefinition34.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition34.Flash = True
        HmiLabelStateDefinition34.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition34.TagValue = "1"
        HmiLabelStateDefinition34.Text = "Low Shelter Temperature"
        Me.HmiMultiStateLabel2.States.Add(HmiLabelStateDefinition33)
        Me.HmiMultiStateLabel2.States.Add(HmiLabelStateDefinition34)
        Me.HmiMultiStateLabel2.TabIndex = 200
        Me.HmiMultiStateLabel2.TagNameToRead = "T.CEMS.Status.ShelterLowTemp"
        Me.HmiMultiStateLabel2.Text = "Low Shelter Temperature"
        '
        'HmiMultiStateLabel41
        '
        Me.HmiMultiStateLabel41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel41.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel41.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel41.IOS = Nothing
        Me.HmiMultiStateLabel41.Location = New System.Drawing.Point(8, 370)
        Me.HmiMultiStateLabel41.Name = "HmiMultiStateLabel41"
        Me.HmiMultiStateLabel41.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition35.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition35.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition35.TagValue = "0"
        HmiLabelStateDefinition35.Text = "Stack CO Analyzer Out of Range"
        HmiLabelStateDefinition36.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition36.Flash = True
        HmiLabelStateDefinition36.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition36.TagValue = "1"
        HmiLabelStateDefinition36.Text = "Stack CO Analyzer Out of Range"
        Me.HmiMultiStateLabel41.States.Add(HmiLabelStateDefinition35)
        Me.HmiMultiStateLabel41.States.Add(HmiLabelStateDefinition36)
        Me.HmiMultiStateLabel41.TabIndex = 154
        Me.HmiMultiStateLabel41.TagNameToRead = "T.Stack.CO.OutOfRange"
        Me.HmiMultiStateLabel41.Text = "Stack CO Analyzer Out of Range"
        '
        'HmiMultiStateLabel22
        '
        Me.HmiMultiStateLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel22.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel22.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel22.IOS = Nothing
        Me.HmiMultiStateLabel22.Location = New System.Drawing.Point(8, 338)
        Me.HmiMultiStateLabel22.Name = "HmiMultiStateLabel22"
        Me.HmiMultiStateLabel22.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition37.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition37.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition37.TagValue = "0"
        HmiLabelStateDefinition37.Text = "Stack CO/H AnalyzerFault"
        HmiLabelStateDefinition38.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition38.Flash = True
        HmiLabelStateDefinition38.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition38.TagValue = "1"
        HmiLabelStateDefinition38.Text = "Stack CO/H AnalyzerFault"
        Me.HmiMultiStateLabel22.States.Add(HmiLabelStateDefinition37)
        Me.HmiMultiStateLabel22.States.Add(HmiLabelStateDefinition38)
        Me.HmiMultiStateLabel22.TabIndex = 132
        Me.HmiMultiStateLabel22.TagNameToRead = "T.Stack.CO/H.AnalyzerFault"
        Me.HmiMultiStateLabel22.Text = "Stack CO/H Analyzer Fault"
        '
        'HmiMultiStateLabel4
        '
        Me.HmiMultiStateLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel4.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel4.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel4.IOS = Nothing
        Me.HmiMultiStateLabel4.Location = New System.Drawing.Point(8, 258)
        Me.HmiMultiStateLabel4.Name = "HmiMultiStateLabel4"
        Me.HmiMultiStateLabel4.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition39.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition39.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition39.TagValue = "0"
        HmiLabelStateDefinition39.Text = "Low Pump Vacuum"
        HmiLabelStateDefinition40.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition40.Flash = True
        HmiLabelStateDefinition40.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition40.TagValue = "1"
        HmiLabelStateDefinition40.Text = "Low Pump Vacuum"
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition39)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition40)
        Me.HmiMultiStateLabel4.TabIndex = 202
        Me.HmiMultiStateLabel4.TagNameToRead = "T.CEMS.Status.LowSampleFlow"
        Me.HmiMultiStateLabel4.Text = "Low Pump Vacuum"
        '
        'U1U4HmiMultiStateLabel3
        '
        Me.U1U4HmiMultiStateLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U1U4HmiMultiStateLabel3.ForeColor = System.Drawing.Color.RosyBrown
        Me.U1U4HmiMultiStateLabel3.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.U1U4HmiMultiStateLabel3.IOS = Nothing
        Me.U1U4HmiMultiStateLabel3.Location = New System.Drawing.Point(8, 98)
        Me.U1U4HmiMultiStateLabel3.Name = "U1U4HmiMultiStateLabel3"
        Me.U1U4HmiMultiStateLabel3.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition41.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition41.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition41.TagValue = "0"
        HmiLabelStateDefinition41.Text = "Smoke in Shelter"
        HmiLabelStateDefinition42.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition42.Flash = True
        HmiLabelStateDefinition42.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition42.TagValue = "1"
        HmiLabelStateDefinition42.Text = "Smoke in Shelter"
        Me.U1U4HmiMultiStateLabel3.States.Add(HmiLabelStateDefinition41)
        Me.U1U4HmiMultiStateLabel3.States.Add(HmiLabelStateDefinition42)
        Me.U1U4HmiMultiStateLabel3.TabIndex = 425
        Me.U1U4HmiMultiStateLabel3.TagNameToRead = "T.Shelter.Status.SmokeAlarm"
        Me.U1U4HmiMultiStateLabel3.Text = "Smoke in Shelter"
        Me.U1U4HmiMultiStateLabel3.Visible = False
        '
        'HmiMultiStateLabel3
        '
        Me.HmiMultiStateLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel3.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel3.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel3.IOS = Nothing
        Me.HmiMultiStateLabel3.Location = New System.Drawing.Point(8, 114)
        Me.HmiMultiStateLabel3.Name = "HmiMultiStateLabel3"
        Me.HmiMultiStateLabel3.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition43.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition43.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition43.TagValue = "0"
        HmiLabelStateDefinition43.Text = "Stack Heated Sample Line 1 Temperature"
        HmiLabelStateDefinition44.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition44.Flash = True
        HmiLabelStateDefinition44.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition44.TagValue = "1"
        HmiLabelStateDefinition44.Text = "Stack Heated Sample Line 1 Temperature"
        Me.HmiMultiStateLabel3.States.Add(HmiLabelStateDefinition43)
        Me.HmiMultiStateLabel3.States.Add(HmiLabelStateDefinition44)
        Me.HmiMultiStateLabel3.TabIndex = 430
        Me.HmiMultiStateLabel3.TagNameToRead = "T.Stack.Status.HSLTemp1"
        Me.HmiMultiStateLabel3.Text = "Stack Heated Sample Line 1 Temperature"
        '
        'HmiMultiStateLabel14
        '
        Me.HmiMultiStateLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel14.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel14.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel14.IOS = Nothing
        Me.HmiMultiStateLabel14.Location = New System.Drawing.Point(8, 274)
        Me.HmiMultiStateLabel14.Name = "HmiMultiStateLabel14"
        Me.HmiMultiStateLabel14.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition45.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition45.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition45.TagValue = "0"
        HmiLabelStateDefinition45.Text = "Low Cal Gas Pressure"
        HmiLabelStateDefinition46.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition46.Flash = True
        HmiLabelStateDefinition46.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition46.TagValue = "1"
        HmiLabelStateDefinition46.Text = "Low Cal Gas Pressure"
        Me.HmiMultiStateLabel14.States.Add(HmiLabelStateDefinition45)
        Me.HmiMultiStateLabel14.States.Add(HmiLabelStateDefinition46)
        Me.HmiMultiStateLabel14.TabIndex = 431
        Me.HmiMultiStateLabel14.TagNameToRead = "T.CEMS.Status.LowCalibrationFlow"
        Me.HmiMultiStateLabel14.Text = "Low Cal Gas Pressure"
        '
        'HmiMultiStateLabel15
        '
        Me.HmiMultiStateLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel15.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel15.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel15.IOS = Nothing
        Me.HmiMultiStateLabel15.Location = New System.Drawing.Point(8, 290)
        Me.HmiMultiStateLabel15.Name = "HmiMultiStateLabel15"
        Me.HmiMultiStateLabel15.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition47.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition47.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition47.TagValue = "0"
        HmiLabelStateDefinition47.Text = "Probe Temperature Alarm"
        HmiLabelStateDefinition48.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition48.Flash = True
        HmiLabelStateDefinition48.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition48.TagValue = "1"
        HmiLabelStateDefinition48.Text = "Probe Temperature Alarm"
        Me.HmiMultiStateLabel15.States.Add(HmiLabelStateDefinition47)
        Me.HmiMultiStateLabel15.States.Add(HmiLabelStateDefinition48)
        Me.HmiMultiStateLabel15.TabIndex = 432
        Me.HmiMultiStateLabel15.TagNameToRead = "T.Stack.Status.ProbePower"
        Me.HmiMultiStateLabel15.Text = "Probe Temperature Alarm"
        '
        'HmiMultiStateLabel25
        '
        Me.HmiMultiStateLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel25.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel25.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel25.IOS = Nothing
        Me.HmiMultiStateLabel25.Location = New System.Drawing.Point(8, 306)
        Me.HmiMultiStateLabel25.Name = "HmiMultiStateLabel25"
        Me.HmiMultiStateLabel25.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition49.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition49.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition49.TagValue = "0"
        HmiLabelStateDefinition49.Text = "Smoke In Shelter"
        HmiLabelStateDefinition50.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition50.Flash = True
        HmiLabelStateDefinition50.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition50.TagValue = "1"
        HmiLabelStateDefinition50.Text = "Smoke In Shelter"
        Me.HmiMultiStateLabel25.States.Add(HmiLabelStateDefinition49)
        Me.HmiMultiStateLabel25.States.Add(HmiLabelStateDefinition50)
        Me.HmiMultiStateLabel25.TabIndex = 433
        Me.HmiMultiStateLabel25.TagNameToRead = "T.CEMS.Status.SmokeInShelter"
        Me.HmiMultiStateLabel25.Text = "Smoke In Shelter"
        '
        'HmiMultiStateLabel5
        '
        Me.HmiMultiStateLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel5.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel5.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel5.IOS = Nothing
        Me.HmiMultiStateLabel5.Location = New System.Drawing.Point(8, 322)
        Me.HmiMultiStateLabel5.Name = "HmiMultiStateLabel5"
        Me.HmiMultiStateLabel5.Size = New System.Drawing.Size(268, 16)
        HmiLabelStateDefinition51.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition51.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition51.TagValue = "0"
        HmiLabelStateDefinition51.Text = "Stack CO/L AnalyzerFault"
        HmiLabelStateDefinition52.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition52.Flash = True
        HmiLabelStateDefinition52.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition52.TagValue = "1"
        HmiLabelStateDefinition52.Text = "Stack CO/L AnalyzerFault"
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition51)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition52)
        Me.HmiMultiStateLabel5.TabIndex = 434
        Me.HmiMultiStateLabel5.TagNameToRead = "T.Stack.CO.AnalyzerFault"
        Me.HmiMultiStateLabel5.Text = "Stack CO/L Analyzer Fault"
        '
        'Screen_AlarmStatus
        '
        Me.Controls.Add(Me.HmiMultiStateLabel5)
        Me.Controls.Add(Me.HmiMultiStateLabel25)
        Me.Controls.Add(Me.HmiMultiStateLabel15)
        Me.Controls.Add(Me.HmiMultiStateLabel14)
        Me.Controls.Add(Me.HmiMultiStateLabel3)
        Me.Controls.Add(Me.U1U4HmiMultiStateLabel3)
        Me.Controls.Add(Me.HmiMultiStateLabel4)
        Me.Controls.Add(Me.HmiMultiStateLabel2)
        Me.Controls.Add(Me.HmiMultiStateLabel53)
        Me.Controls.Add(Me.HmiMultiStateLabel52)
        Me.Controls.Add(Me.HmiTimeLabel1)
        Me.Controls.Add(Me.HmiMultiStateLabel1)
        Me.Controls.Add(Me.HmiMultiStateLabel39)
        Me.Controls.Add(Me.HmiMultiStateLabel41)
        Me.Controls.Add(Me.HmiMultiStateLabel32)
        Me.Controls.Add(Me.HmiMultiStateLabel31)
        Me.Controls.Add(Me.HmiMultiStateLabel29)
        Me.Controls.Add(Me.HmiMultiStateLabel27)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.HmiMultiStateLabel18)
        Me.Controls.Add(Me.HmiMultiStateLabel20)
        Me.Controls.Add(Me.HmiMultiStateLabel22)
        Me.Controls.Add(Me.HmiMultiStateLabel10)
        Me.Controls.Add(Me.HmiMultiStateLabel11)
        Me.Controls.Add(Me.HmiMultiStateLabel16)
        Me.Controls.Add(Me.HmiMultiStateLabel17)
        Me.Controls.Add(Me.HmiMultiStateLabel9)
        Me.Controls.Add(Me.HmiMultiStateLabel8)
        Me.Controls.Add(Me.ScreenTitle)
        Me.Name = "Screen_AlarmStatus"
        Me.Size = New System.Drawing.Size(584, 640)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel18 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel20 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel10 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel11 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel16 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel17 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel9 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel8 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents ScreenTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel27 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel29 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel31 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel32 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel39 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiFlashControl1 As Privelin.Realview.HMIControls.HMIFlashControl
    Friend WithEvents HmiTimeLabel1 As Privelin.Realview.HMIControls.HMITimeLabel
    Friend WithEvents HmiMultiStateLabel1 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel52 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel53 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel41 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel22 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel4 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents U1U4HmiMultiStateLabel3 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel3 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel14 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel15 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel25 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel5 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiMultiStateLabel2 As Privelin.Realview.HMIControls.HMIMultiStateLabel

End Class
