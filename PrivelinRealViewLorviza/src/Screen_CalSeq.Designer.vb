<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Screen_CalSeq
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

    Friend WithEvents HmiMultiStateLabel1 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiFlashControl1 As Privelin.Realview.HMIControls.HMIFlashControl
    Friend WithEvents ScreenTitle As System.Windows.Forms.Label
    Friend WithEvents HmiMomentaryButton3 As Privelin.Realview.HMIControls.HMIMomentaryButton
    Friend WithEvents HmiMomentaryButton1 As Privelin.Realview.HMIControls.HMIMomentaryButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HmiLabel3 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents HmiLabel4 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents HmiLatchButton4 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel8 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents HmiLatchButton5 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel9 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents HmiLabel10 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents HmiLabel6 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents HmiLabel5 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents HmiLatchButton3 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel2 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents HmiLatchButton2 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel1 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents HmiLatchButton1 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel7 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents HmiTimeLabel1 As Privelin.Realview.HMIControls.HMITimeLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim HMILabelStateDefinition1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Me.ScreenTitle = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel1 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiFlashControl1 = New Privelin.Realview.HMIControls.HMIFlashControl(Me.components)
        Me.HmiTimeLabel1 = New Privelin.Realview.HMIControls.HMITimeLabel
        Me.HmiMomentaryButton3 = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.HmiMomentaryButton1 = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.HmiLabel3 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLabel4 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLatchButton4 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.HmiLabel8 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLatchButton5 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.HmiLabel9 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLabel10 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLabel6 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLabel5 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label7 = New System.Windows.Forms.Label
        Me.HmiLatchButton3 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.HmiLabel2 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLatchButton2 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.HmiLabel1 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLatchButton1 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.HmiLabel7 = New Privelin.Realview.HMIControls.HMILabel
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ScreenTitle
        '
        Me.ScreenTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenTitle.Location = New System.Drawing.Point(0, 0)
        Me.ScreenTitle.Name = "ScreenTitle"
        Me.ScreenTitle.Size = New System.Drawing.Size(152, 28)
        Me.ScreenTitle.TabIndex = 0
        Me.ScreenTitle.Text = "Title"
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
        HMILabelStateDefinition1.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition1.ForeColor = System.Drawing.SystemColors.ControlText
        HMILabelStateDefinition1.TagValue = "0"
        HMILabelStateDefinition1.Text = ""
        HMILabelStateDefinition2.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition2.Flash = True
        HMILabelStateDefinition2.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition2.TagValue = "1"
        HMILabelStateDefinition2.Text = "Alarm"
        Me.HmiMultiStateLabel1.States.Add(HMILabelStateDefinition1)
        Me.HmiMultiStateLabel1.States.Add(HMILabelStateDefinition2)
        Me.HmiMultiStateLabel1.TabIndex = 6
        Me.HmiMultiStateLabel1.TagNameToRead = "T.CEMS.Status.AnyAlarmOn"
        Me.HmiMultiStateLabel1.Text = "Alarm"
        '
        'HmiTimeLabel1
        '
        Me.HmiTimeLabel1.DisplayFormat = "yyyy/MM/dd HH:mm:ss"
        Me.HmiTimeLabel1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiTimeLabel1.IOS = Nothing
        Me.HmiTimeLabel1.Location = New System.Drawing.Point(416, 4)
        Me.HmiTimeLabel1.Name = "HmiTimeLabel1"
        Me.HmiTimeLabel1.Size = New System.Drawing.Size(148, 20)
        Me.HmiTimeLabel1.TabIndex = 54
        Me.HmiTimeLabel1.TagNameForDay = "T.PLCClock.Day"
        Me.HmiTimeLabel1.TagNameForHour = "T.PLCClock.Hour"
        Me.HmiTimeLabel1.TagNameForMinute = "T.PLCClock.Minute"
        Me.HmiTimeLabel1.TagNameForMonth = "T.PLCClock.Month"
        Me.HmiTimeLabel1.TagNameForSecond = "T.PLCClock.Second"
        Me.HmiTimeLabel1.TagNameForYear = "T.PLCClock.Year"
        Me.HmiTimeLabel1.Text = "0000/00/00 00:00:00"
        Me.HmiTimeLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'HmiMomentaryButton3
        '
        Me.HmiMomentaryButton3.Enabled = False
        Me.HmiMomentaryButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMomentaryButton3.IOS = Nothing
        Me.HmiMomentaryButton3.Location = New System.Drawing.Point(479, 408)
        Me.HmiMomentaryButton3.Name = "HmiMomentaryButton3"
        Me.HmiMomentaryButton3.Size = New System.Drawing.Size(88, 24)
        Me.HmiMomentaryButton3.TabIndex = 324
        Me.HmiMomentaryButton3.TagNameToRead = ""
        Me.HmiMomentaryButton3.TagNameToWrite = "T.Stack.Control.AbortCal"
        Me.HmiMomentaryButton3.Text = "Abort Cal"
        Me.HmiMomentaryButton3.TextForFalseValue = "Abort Cal"
        Me.HmiMomentaryButton3.TextForTrueValue = "Abort Cal"
        Me.HmiMomentaryButton3.ValueToWrite = "1"
        Me.HmiMomentaryButton3.Visible = False
        '
        'HmiMomentaryButton1
        '
        Me.HmiMomentaryButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMomentaryButton1.IOS = Nothing
        Me.HmiMomentaryButton1.Location = New System.Drawing.Point(385, 408)
        Me.HmiMomentaryButton1.Name = "HmiMomentaryButton1"
        Me.HmiMomentaryButton1.Size = New System.Drawing.Size(88, 24)
        Me.HmiMomentaryButton1.TabIndex = 323
        Me.HmiMomentaryButton1.TagNameToRead = ""
        Me.HmiMomentaryButton1.TagNameToWrite = "T.Stack.Control.StartCal"
        Me.HmiMomentaryButton1.Text = "Start Cal"
        Me.HmiMomentaryButton1.TextForFalseValue = "Start Cal"
        Me.HmiMomentaryButton1.TextForTrueValue = "Start Cal"
        Me.HmiMomentaryButton1.ValueToWrite = "1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HmiLabel3)
        Me.GroupBox1.Controls.Add(Me.HmiLabel4)
        Me.GroupBox1.Controls.Add(Me.HmiLatchButton4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.HmiLabel8)
        Me.GroupBox1.Controls.Add(Me.HmiLatchButton5)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.HmiLabel9)
        Me.GroupBox1.Controls.Add(Me.HmiLabel10)
        Me.GroupBox1.Controls.Add(Me.HmiLabel6)
        Me.GroupBox1.Controls.Add(Me.HmiLabel5)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.HmiLatchButton3)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.HmiLabel2)
        Me.GroupBox1.Controls.Add(Me.HmiLatchButton2)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.HmiLabel1)
        Me.GroupBox1.Controls.Add(Me.HmiLatchButton1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.HmiLabel7)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(26, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(541, 290)
        Me.GroupBox1.TabIndex = 322
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stack"
        '
        'HmiLabel3
        '
        Me.HmiLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel3.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel3.IOS = Nothing
        Me.HmiLabel3.Location = New System.Drawing.Point(260, 209)
        Me.HmiLabel3.Name = "HmiLabel3"
        Me.HmiLabel3.Size = New System.Drawing.Size(76, 20)
        Me.HmiLabel3.TabIndex = 269
        Me.HmiLabel3.TagNameToRead = "T.Stack.CO/H.Cal.SpanGas"
        Me.HmiLabel3.Text = "999.99"
        Me.HmiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel4
        '
        Me.HmiLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel4.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel4.IOS = Nothing
        Me.HmiLabel4.Location = New System.Drawing.Point(260, 171)
        Me.HmiLabel4.Name = "HmiLabel4"
        Me.HmiLabel4.Size = New System.Drawing.Size(76, 20)
        Me.HmiLabel4.TabIndex = 268
        Me.HmiLabel4.TagNameToRead = "T.Stack.CO/L.Cal.SpanGas"
        Me.HmiLabel4.Text = "999.99"
        Me.HmiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLatchButton4
        '
        Me.HmiLatchButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton4.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.HmiLatchButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton4.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton4.IOS = Nothing
        Me.HmiLatchButton4.IsCheckedOnReadTrue = True
        Me.HmiLatchButton4.Location = New System.Drawing.Point(398, 208)
        Me.HmiLatchButton4.Name = "HmiLatchButton4"
        Me.HmiLatchButton4.Size = New System.Drawing.Size(116, 24)
        Me.HmiLatchButton4.TabIndex = 267
        Me.HmiLatchButton4.TagNameToRead = "T.Stack.CO/H.Cal.Status.SkipCal"
        Me.HmiLatchButton4.TagNameToWrite = "T.Stack.CO/H.Cal.Control.SkipCal"
        Me.HmiLatchButton4.Text = "** Skip Cal **"
        Me.HmiLatchButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton4.TextForFalseValue = "Included"
        Me.HmiLatchButton4.TextForTrueValue = "** Skip Cal **"
        Me.HmiLatchButton4.ValueToWriteOnUncheck = "1"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 209)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 20)
        Me.Label2.TabIndex = 266
        Me.Label2.Text = "CO/H"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel8
        '
        Me.HmiLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel8.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel8.IOS = Nothing
        Me.HmiLabel8.Location = New System.Drawing.Point(122, 211)
        Me.HmiLabel8.Name = "HmiLabel8"
        Me.HmiLabel8.Size = New System.Drawing.Size(76, 20)
        Me.HmiLabel8.TabIndex = 265
        Me.HmiLabel8.TagNameToRead = "T.Stack.CO/H.ValueNonCalCorrected"
        Me.HmiLabel8.Text = "999.99"
        Me.HmiLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLatchButton5
        '
        Me.HmiLatchButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton5.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton5.IOS = Nothing
        Me.HmiLatchButton5.IsCheckedOnReadTrue = True
        Me.HmiLatchButton5.Location = New System.Drawing.Point(398, 169)
        Me.HmiLatchButton5.Name = "HmiLatchButton5"
        Me.HmiLatchButton5.Size = New System.Drawing.Size(116, 24)
        Me.HmiLatchButton5.TabIndex = 264
        Me.HmiLatchButton5.TagNameToRead = "T.Stack.CO/L.Cal.Status.SkipCal"
        Me.HmiLatchButton5.TagNameToWrite = "T.Stack.CO/L.Cal.Control.SkipCal"
        Me.HmiLatchButton5.Text = "** Skip Cal **"
        Me.HmiLatchButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton5.TextForFalseValue = "Included"
        Me.HmiLatchButton5.TextForTrueValue = "** Skip Cal **"
        Me.HmiLatchButton5.ValueToWriteOnUncheck = "1"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 169)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 20)
        Me.Label5.TabIndex = 263
        Me.Label5.Text = "CO/L"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel9
        '
        Me.HmiLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel9.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel9.IOS = Nothing
        Me.HmiLabel9.Location = New System.Drawing.Point(122, 171)
        Me.HmiLabel9.Name = "HmiLabel9"
        Me.HmiLabel9.Size = New System.Drawing.Size(76, 20)
        Me.HmiLabel9.TabIndex = 262
        Me.HmiLabel9.TagNameToRead = "T.Stack.CO/L.ValueNonCalCorrected"
        Me.HmiLabel9.Text = "999.99"
        Me.HmiLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel10
        '
        Me.HmiLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel10.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel10.IOS = Nothing
        Me.HmiLabel10.Location = New System.Drawing.Point(260, 136)
        Me.HmiLabel10.Name = "HmiLabel10"
        Me.HmiLabel10.Size = New System.Drawing.Size(76, 20)
        Me.HmiLabel10.TabIndex = 261
        Me.HmiLabel10.TagNameToRead = "T.Stack.O2.Cal.SpanGas"
        Me.HmiLabel10.Text = "999.99"
        Me.HmiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel6
        '
        Me.HmiLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel6.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel6.IOS = Nothing
        Me.HmiLabel6.Location = New System.Drawing.Point(260, 94)
        Me.HmiLabel6.Name = "HmiLabel6"
        Me.HmiLabel6.Size = New System.Drawing.Size(76, 20)
        Me.HmiLabel6.TabIndex = 258
        Me.HmiLabel6.TagNameToRead = "T.Stack.NOx/H.Cal.SpanGas"
        Me.HmiLabel6.Text = "999.99"
        Me.HmiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel5
        '
        Me.HmiLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel5.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel5.IOS = Nothing
        Me.HmiLabel5.Location = New System.Drawing.Point(260, 56)
        Me.HmiLabel5.Name = "HmiLabel5"
        Me.HmiLabel5.Size = New System.Drawing.Size(76, 20)
        Me.HmiLabel5.TabIndex = 257
        Me.HmiLabel5.TagNameToRead = "T.Stack.NOx.Cal.SpanGas"
        Me.HmiLabel5.Text = "999.99"
        Me.HmiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(396, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 45)
        Me.Label7.TabIndex = 256
        Me.Label7.Text = "Included in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calibration"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HmiLatchButton3
        '
        Me.HmiLatchButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton3.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton3.IOS = Nothing
        Me.HmiLatchButton3.IsCheckedOnReadTrue = True
        Me.HmiLatchButton3.Location = New System.Drawing.Point(398, 131)
        Me.HmiLatchButton3.Name = "HmiLatchButton3"
        Me.HmiLatchButton3.Size = New System.Drawing.Size(116, 24)
        Me.HmiLatchButton3.TabIndex = 247
        Me.HmiLatchButton3.TagNameToRead = "T.Stack.O2.Cal.Status.SkipCal"
        Me.HmiLatchButton3.TagNameToWrite = "T.Stack.O2.Cal.Control.SkipCal"
        Me.HmiLatchButton3.Text = "** Skip Cal **"
        Me.HmiLatchButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton3.TextForFalseValue = "Included"
        Me.HmiLatchButton3.TextForTrueValue = "** Skip Cal **"
        Me.HmiLatchButton3.ValueToWriteOnUncheck = "1"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 134)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 20)
        Me.Label10.TabIndex = 246
        Me.Label10.Text = "O2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel2
        '
        Me.HmiLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel2.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel2.IOS = Nothing
        Me.HmiLabel2.Location = New System.Drawing.Point(122, 136)
        Me.HmiLabel2.Name = "HmiLabel2"
        Me.HmiLabel2.Size = New System.Drawing.Size(76, 20)
        Me.HmiLabel2.TabIndex = 245
        Me.HmiLabel2.TagNameToRead = "T.Stack.O2.ValueNonCalCorrected"
        Me.HmiLabel2.Text = "999.99"
        Me.HmiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLatchButton2
        '
        Me.HmiLatchButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton2.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton2.IOS = Nothing
        Me.HmiLatchButton2.IsCheckedOnReadTrue = True
        Me.HmiLatchButton2.Location = New System.Drawing.Point(398, 93)
        Me.HmiLatchButton2.Name = "HmiLatchButton2"
        Me.HmiLatchButton2.Size = New System.Drawing.Size(116, 24)
        Me.HmiLatchButton2.TabIndex = 239
        Me.HmiLatchButton2.TagNameToRead = "T.Stack.NOx/H.Cal.Status.SkipCal"
        Me.HmiLatchButton2.TagNameToWrite = "T.Stack.NOx/H.Cal.Control.SkipCal"
        Me.HmiLatchButton2.Text = "** Skip Cal **"
        Me.HmiLatchButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton2.TextForFalseValue = "Included"
        Me.HmiLatchButton2.TextForTrueValue = "** Skip Cal **"
        Me.HmiLatchButton2.ValueToWriteOnUncheck = "1"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 94)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 20)
        Me.Label9.TabIndex = 238
        Me.Label9.Text = "NOx/H"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel1
        '
        Me.HmiLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel1.IOS = Nothing
        Me.HmiLabel1.Location = New System.Drawing.Point(122, 96)
        Me.HmiLabel1.Name = "HmiLabel1"
        Me.HmiLabel1.Size = New System.Drawing.Size(76, 20)
        Me.HmiLabel1.TabIndex = 237
        Me.HmiLabel1.TagNameToRead = "T.Stack.NOx/H.ValueNonCalCorrected"
        Me.HmiLabel1.Text = "999.99"
        Me.HmiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLatchButton1
        '
        Me.HmiLatchButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton1.IOS = Nothing
        Me.HmiLatchButton1.IsCheckedOnReadTrue = True
        Me.HmiLatchButton1.Location = New System.Drawing.Point(399, 54)
        Me.HmiLatchButton1.Name = "HmiLatchButton1"
        Me.HmiLatchButton1.Size = New System.Drawing.Size(116, 24)
        Me.HmiLatchButton1.TabIndex = 235
        Me.HmiLatchButton1.TagNameToRead = "T.Stack.NOx.Cal.Status.SkipCal"
        Me.HmiLatchButton1.TagNameToWrite = "T.Stack.NOx.Cal.Control.SkipCal"
        Me.HmiLatchButton1.Text = "** Skip Cal **"
        Me.HmiLatchButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton1.TextForFalseValue = "Included"
        Me.HmiLatchButton1.TextForTrueValue = "** Skip Cal **"
        Me.HmiLatchButton1.ValueToWriteOnUncheck = "1"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 20)
        Me.Label4.TabIndex = 234
        Me.Label4.Text = "NOx/L"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(253, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 38)
        Me.Label3.TabIndex = 233
        Me.Label3.Text = "Reference "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(132, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 45)
        Me.Label1.TabIndex = 231
        Me.Label1.Text = "Non-cal corrected"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HmiLabel7
        '
        Me.HmiLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel7.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel7.IOS = Nothing
        Me.HmiLabel7.Location = New System.Drawing.Point(122, 56)
        Me.HmiLabel7.Name = "HmiLabel7"
        Me.HmiLabel7.Size = New System.Drawing.Size(76, 20)
        Me.HmiLabel7.TabIndex = 232
        Me.HmiLabel7.TagNameToRead = "T.Stack.NOx.ValueNonCalCorrected"
        Me.HmiLabel7.Text = "999.99"
        Me.HmiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Screen_CalSeq
        '
        Me.Controls.Add(Me.HmiMomentaryButton3)
        Me.Controls.Add(Me.HmiMomentaryButton1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.HmiTimeLabel1)
        Me.Controls.Add(Me.HmiMultiStateLabel1)
        Me.Controls.Add(Me.ScreenTitle)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Screen_CalSeq"
        Me.Size = New System.Drawing.Size(592, 512)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
