Partial Class Screen_Analyzer
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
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
        Dim HMILabelStateDefinition28 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition29 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition30 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition31 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition32 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition33 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition34 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition35 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition36 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition37 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition38 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition39 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition40 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition41 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition42 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition43 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition44 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Me.ScreenTitle = New System.Windows.Forms.Label
        Me.AnalyzerMeasUnits = New System.Windows.Forms.Label
        Me.HmiLabel1 = New Privelin.Realview.HMIControls.HMILabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CalMeasUnits = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel9 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel10 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel8 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel7 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.MostRecentCalCheck_Offline = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiTimeLabel2 = New Privelin.Realview.HMIControls.HMITimeLabel
        Me.HmiMultiStateLabel2 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiLabel5 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLabel4 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLabel3 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.HmiLabel2 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.MostRecentLinearityGroupBox = New System.Windows.Forms.GroupBox
        Me.CGALinMeasUnits = New System.Windows.Forms.Label
        Me.HmiTimeLabel3 = New Privelin.Realview.HMIControls.HMITimeLabel
        Me.MostRecentLinearity_HighGasRefValue = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLabel19 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLabel20 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label15 = New System.Windows.Forms.Label
        Me.MostRecentLinearity_HighGasLabel = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.MostRecentLinearity_HighGasValue3 = New Privelin.Realview.HMIControls.HMILabel
        Me.MostRecentLinearity_HighGasValue2 = New Privelin.Realview.HMIControls.HMILabel
        Me.MostRecentLinearity_HighGasValue1 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLabel14 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLabel13 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLabel9 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLabel10 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLabel11 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLabel12 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel1 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.HmiMultiStateLabel28 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label17 = New System.Windows.Forms.Label
        Me.HmiEditBox2 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.HmiEditBox1 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.HmiLatchButton3 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.HmiLatchButton2 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.HmiMomentaryButton3 = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.SinglePointCalStartButton = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.HmiMomentaryButton1 = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.HmiFlashControl1 = New Privelin.Realview.HMIControls.HMIFlashControl(Me.components)
        Me.LinearityControlGroupBox = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.HmiEditBox4 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.LinearityControl_AbortButton = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.LinearityControl_StartButton = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.LinearityControl_HighGasLabel = New System.Windows.Forms.Label
        Me.LinearityControl_HighGasValue = New Privelin.Realview.HMIControls.HMIEditBox
        Me.LinearityControl_HighValve = New Privelin.Realview.HMIControls.HMILatchButton
        Me.Label20 = New System.Windows.Forms.Label
        Me.HmiEditBox5 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.HmiLatchButton6 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.Label18 = New System.Windows.Forms.Label
        Me.HmiEditBox3 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.HmiLatchButton5 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.HmiMultiStateLabel6 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiTimeLabel1 = New Privelin.Realview.HMIControls.HMITimeLabel
        Me.HmiLatchButton1 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.HmiMultiStateLabel43 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.AnalyzerFaultLabel = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel4 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiLabel7 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.AnalyzerMeasUnits2 = New System.Windows.Forms.Label
        Me.HmiLabel6 = New Privelin.Realview.HMIControls.HMILabel
        Me.GroupBox1.SuspendLayout()
        Me.MostRecentLinearityGroupBox.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.LinearityControlGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'ScreenTitle
        '
        Me.ScreenTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenTitle.Location = New System.Drawing.Point(0, 0)
        Me.ScreenTitle.Name = "ScreenTitle"
        Me.ScreenTitle.Size = New System.Drawing.Size(232, 28)
        Me.ScreenTitle.TabIndex = 0
        Me.ScreenTitle.Text = "Title"
        '
        'AnalyzerMeasUnits
        '
        Me.AnalyzerMeasUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnalyzerMeasUnits.Location = New System.Drawing.Point(80, 52)
        Me.AnalyzerMeasUnits.Name = "AnalyzerMeasUnits"
        Me.AnalyzerMeasUnits.Size = New System.Drawing.Size(40, 20)
        Me.AnalyzerMeasUnits.TabIndex = 1
        Me.AnalyzerMeasUnits.Text = "ppm"
        Me.AnalyzerMeasUnits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel1
        '
        Me.HmiLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel1.IOS = Nothing
        Me.HmiLabel1.Location = New System.Drawing.Point(0, 48)
        Me.HmiLabel1.Name = "HmiLabel1"
        Me.HmiLabel1.Size = New System.Drawing.Size(80, 24)
        Me.HmiLabel1.TabIndex = 2
        Me.HmiLabel1.TagNameToRead = "T.Stack.O2.Value"
        Me.HmiLabel1.Text = "999.99"
        Me.HmiLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CalMeasUnits)
        Me.GroupBox1.Controls.Add(Me.HmiMultiStateLabel9)
        Me.GroupBox1.Controls.Add(Me.HmiMultiStateLabel10)
        Me.GroupBox1.Controls.Add(Me.HmiMultiStateLabel8)
        Me.GroupBox1.Controls.Add(Me.HmiMultiStateLabel7)
        Me.GroupBox1.Controls.Add(Me.MostRecentCalCheck_Offline)
        Me.GroupBox1.Controls.Add(Me.HmiTimeLabel2)
        Me.GroupBox1.Controls.Add(Me.HmiMultiStateLabel2)
        Me.GroupBox1.Controls.Add(Me.HmiLabel5)
        Me.GroupBox1.Controls.Add(Me.HmiLabel4)
        Me.GroupBox1.Controls.Add(Me.HmiLabel3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.HmiLabel2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(300, 132)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(284, 184)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Most Recent Cal Check"
        '
        'CalMeasUnits
        '
        Me.CalMeasUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalMeasUnits.Location = New System.Drawing.Point(16, 72)
        Me.CalMeasUnits.Name = "CalMeasUnits"
        Me.CalMeasUnits.Size = New System.Drawing.Size(40, 20)
        Me.CalMeasUnits.TabIndex = 61
        Me.CalMeasUnits.Text = "ppm"
        Me.CalMeasUnits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel9
        '
        Me.HmiMultiStateLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel9.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel9.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel9.IOS = Nothing
        Me.HmiMultiStateLabel9.Location = New System.Drawing.Point(228, 136)
        Me.HmiMultiStateLabel9.Name = "HmiMultiStateLabel9"
        Me.HmiMultiStateLabel9.Size = New System.Drawing.Size(32, 16)
        HMILabelStateDefinition1.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition1.ForeColor = System.Drawing.SystemColors.ControlText
        HMILabelStateDefinition1.TagValue = "0"
        HMILabelStateDefinition1.Text = ""
        HMILabelStateDefinition2.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition2.Flash = True
        HMILabelStateDefinition2.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition2.TagValue = "1"
        HMILabelStateDefinition2.Text = "Fail"
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition1)
        Me.HmiMultiStateLabel9.States.Add(HMILabelStateDefinition2)
        Me.HmiMultiStateLabel9.TabIndex = 60
        Me.HmiMultiStateLabel9.TagNameToRead = "T.Stack.O2.Cal.Fail60SpanHigh"
        Me.HmiMultiStateLabel9.Text = "Fail"
        '
        'HmiMultiStateLabel10
        '
        Me.HmiMultiStateLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel10.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel10.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel10.IOS = Nothing
        Me.HmiMultiStateLabel10.Location = New System.Drawing.Point(228, 152)
        Me.HmiMultiStateLabel10.Name = "HmiMultiStateLabel10"
        Me.HmiMultiStateLabel10.Size = New System.Drawing.Size(32, 16)
        HMILabelStateDefinition3.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition3.ForeColor = System.Drawing.SystemColors.ControlText
        HMILabelStateDefinition3.TagValue = "0"
        HMILabelStateDefinition3.Text = ""
        HMILabelStateDefinition4.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition4.Flash = True
        HMILabelStateDefinition4.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition4.TagValue = "1"
        HMILabelStateDefinition4.Text = "Fail"
        Me.HmiMultiStateLabel10.States.Add(HMILabelStateDefinition3)
        Me.HmiMultiStateLabel10.States.Add(HMILabelStateDefinition4)
        Me.HmiMultiStateLabel10.TabIndex = 59
        Me.HmiMultiStateLabel10.TagNameToRead = "T.Stack.O2.Cal.Fail60SpanLow"
        Me.HmiMultiStateLabel10.Text = "Fail"
        '
        'HmiMultiStateLabel8
        '
        Me.HmiMultiStateLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel8.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel8.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel8.IOS = Nothing
        Me.HmiMultiStateLabel8.Location = New System.Drawing.Point(156, 40)
        Me.HmiMultiStateLabel8.Name = "HmiMultiStateLabel8"
        Me.HmiMultiStateLabel8.Size = New System.Drawing.Size(80, 16)
        HMILabelStateDefinition5.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition5.ForeColor = System.Drawing.SystemColors.ControlText
        HMILabelStateDefinition5.TagValue = "0"
        HMILabelStateDefinition5.Text = ""
        HMILabelStateDefinition6.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition6.Flash = True
        HMILabelStateDefinition6.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition6.TagValue = "1"
        HMILabelStateDefinition6.Text = "Out of Control"
        Me.HmiMultiStateLabel8.States.Add(HMILabelStateDefinition5)
        Me.HmiMultiStateLabel8.States.Add(HMILabelStateDefinition6)
        Me.HmiMultiStateLabel8.TabIndex = 58
        Me.HmiMultiStateLabel8.TagNameToRead = "T.Stack.O2.Cal.FailOOC"
        Me.HmiMultiStateLabel8.Text = "Out of Control"
        '
        'HmiMultiStateLabel7
        '
        Me.HmiMultiStateLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel7.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel7.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel7.IOS = Nothing
        Me.HmiMultiStateLabel7.Location = New System.Drawing.Point(228, 96)
        Me.HmiMultiStateLabel7.Name = "HmiMultiStateLabel7"
        Me.HmiMultiStateLabel7.Size = New System.Drawing.Size(32, 16)
        HMILabelStateDefinition7.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition7.ForeColor = System.Drawing.SystemColors.ControlText
        HMILabelStateDefinition7.TagValue = "0"
        HMILabelStateDefinition7.Text = ""
        HMILabelStateDefinition8.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition8.Flash = True
        HMILabelStateDefinition8.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition8.TagValue = "1"
        HMILabelStateDefinition8.Text = "Fail"
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition7)
        Me.HmiMultiStateLabel7.States.Add(HMILabelStateDefinition8)
        Me.HmiMultiStateLabel7.TabIndex = 57
        Me.HmiMultiStateLabel7.TagNameToRead = "T.Stack.O2.Cal.Fail60ZeroHigh"
        Me.HmiMultiStateLabel7.Text = "Fail"
        '
        'MostRecentCalCheck_Offline
        '
        Me.MostRecentCalCheck_Offline.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostRecentCalCheck_Offline.ForeColor = System.Drawing.Color.RosyBrown
        Me.MostRecentCalCheck_Offline.ForeColorFlashOff = System.Drawing.Color.Empty
        Me.MostRecentCalCheck_Offline.IOS = Nothing
        Me.MostRecentCalCheck_Offline.Location = New System.Drawing.Point(156, 24)
        Me.MostRecentCalCheck_Offline.Name = "MostRecentCalCheck_Offline"
        Me.MostRecentCalCheck_Offline.Size = New System.Drawing.Size(48, 16)
        HMILabelStateDefinition9.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition9.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition9.TagValue = "0"
        HMILabelStateDefinition9.Text = "Offline"
        HMILabelStateDefinition10.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition10.ForeColor = System.Drawing.Color.Green
        HMILabelStateDefinition10.TagValue = "1"
        HMILabelStateDefinition10.Text = "Online"
        Me.MostRecentCalCheck_Offline.States.Add(HMILabelStateDefinition9)
        Me.MostRecentCalCheck_Offline.States.Add(HMILabelStateDefinition10)
        Me.MostRecentCalCheck_Offline.TabIndex = 56
        Me.MostRecentCalCheck_Offline.TagNameToRead = "T.Stack.O2.Cal.Online"
        Me.MostRecentCalCheck_Offline.Text = "Offline"
        '
        'HmiTimeLabel2
        '
        Me.HmiTimeLabel2.DisplayFormat = "yyyy/MM/dd HH:mm"
        Me.HmiTimeLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiTimeLabel2.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiTimeLabel2.IOS = Nothing
        Me.HmiTimeLabel2.Location = New System.Drawing.Point(16, 24)
        Me.HmiTimeLabel2.Name = "HmiTimeLabel2"
        Me.HmiTimeLabel2.Size = New System.Drawing.Size(124, 20)
        Me.HmiTimeLabel2.TabIndex = 55
        Me.HmiTimeLabel2.TagNameForDay = "T.Stack.O2.Cal.Day"
        Me.HmiTimeLabel2.TagNameForHour = "T.Stack.O2.Cal.Hour"
        Me.HmiTimeLabel2.TagNameForMinute = "T.Stack.O2.Cal.Minute"
        Me.HmiTimeLabel2.TagNameForMonth = "T.Stack.O2.Cal.Month"
        Me.HmiTimeLabel2.TagNameForSecond = ""
        Me.HmiTimeLabel2.TagNameForYear = "T.Stack.O2.Cal.Year"
        Me.HmiTimeLabel2.Text = "0000/00/00 00:00"
        '
        'HmiMultiStateLabel2
        '
        Me.HmiMultiStateLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel2.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel2.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel2.IOS = Nothing
        Me.HmiMultiStateLabel2.Location = New System.Drawing.Point(228, 112)
        Me.HmiMultiStateLabel2.Name = "HmiMultiStateLabel2"
        Me.HmiMultiStateLabel2.Size = New System.Drawing.Size(32, 16)
        HMILabelStateDefinition11.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition11.ForeColor = System.Drawing.SystemColors.ControlText
        HMILabelStateDefinition11.TagValue = "0"
        HMILabelStateDefinition11.Text = ""
        HMILabelStateDefinition12.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition12.Flash = True
        HMILabelStateDefinition12.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition12.TagValue = "1"
        HMILabelStateDefinition12.Text = "Fail"
        Me.HmiMultiStateLabel2.States.Add(HMILabelStateDefinition11)
        Me.HmiMultiStateLabel2.States.Add(HMILabelStateDefinition12)
        Me.HmiMultiStateLabel2.TabIndex = 10
        Me.HmiMultiStateLabel2.TagNameToRead = "T.Stack.O2.Cal.Fail60ZeroLow"
        Me.HmiMultiStateLabel2.Text = "Fail"
        '
        'HmiLabel5
        '
        Me.HmiLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel5.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel5.IOS = Nothing
        Me.HmiLabel5.Location = New System.Drawing.Point(156, 140)
        Me.HmiLabel5.Name = "HmiLabel5"
        Me.HmiLabel5.Size = New System.Drawing.Size(68, 23)
        Me.HmiLabel5.TabIndex = 9
        Me.HmiLabel5.TagNameToRead = "T.Stack.O2.Cal.SpanGas"
        Me.HmiLabel5.Text = "999.99"
        Me.HmiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel4
        '
        Me.HmiLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel4.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel4.IOS = Nothing
        Me.HmiLabel4.Location = New System.Drawing.Point(156, 100)
        Me.HmiLabel4.Name = "HmiLabel4"
        Me.HmiLabel4.Size = New System.Drawing.Size(68, 23)
        Me.HmiLabel4.TabIndex = 8
        Me.HmiLabel4.TagNameToRead = "T.Stack.O2.Cal.ZeroGas"
        Me.HmiLabel4.Text = "999.99"
        Me.HmiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel3
        '
        Me.HmiLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel3.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel3.IOS = Nothing
        Me.HmiLabel3.Location = New System.Drawing.Point(72, 140)
        Me.HmiLabel3.Name = "HmiLabel3"
        Me.HmiLabel3.Size = New System.Drawing.Size(68, 23)
        Me.HmiLabel3.TabIndex = 7
        Me.HmiLabel3.TagNameToRead = "T.Stack.O2.Cal.SpanAvg"
        Me.HmiLabel3.Text = "999.99"
        Me.HmiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(152, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 20)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Reference"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(72, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 20)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Measured"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel2
        '
        Me.HmiLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel2.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel2.IOS = Nothing
        Me.HmiLabel2.Location = New System.Drawing.Point(72, 100)
        Me.HmiLabel2.Name = "HmiLabel2"
        Me.HmiLabel2.Size = New System.Drawing.Size(68, 23)
        Me.HmiLabel2.TabIndex = 4
        Me.HmiLabel2.TagNameToRead = "T.Stack.O2.Cal.ZeroAvg"
        Me.HmiLabel2.Text = "999.99"
        Me.HmiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Span"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Zero"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MostRecentLinearityGroupBox
        '
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.CGALinMeasUnits)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.HmiTimeLabel3)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.MostRecentLinearity_HighGasRefValue)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.HmiLabel19)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.HmiLabel20)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.Label15)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.MostRecentLinearity_HighGasLabel)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.Label13)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.Label12)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.MostRecentLinearity_HighGasValue3)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.MostRecentLinearity_HighGasValue2)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.MostRecentLinearity_HighGasValue1)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.HmiLabel14)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.HmiLabel13)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.HmiLabel9)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.HmiLabel10)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.HmiLabel11)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.HmiLabel12)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.Label11)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.Label9)
        Me.MostRecentLinearityGroupBox.Controls.Add(Me.Label10)
        Me.MostRecentLinearityGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostRecentLinearityGroupBox.Location = New System.Drawing.Point(300, 324)
        Me.MostRecentLinearityGroupBox.Name = "MostRecentLinearityGroupBox"
        Me.MostRecentLinearityGroupBox.Size = New System.Drawing.Size(284, 212)
        Me.MostRecentLinearityGroupBox.TabIndex = 5
        Me.MostRecentLinearityGroupBox.TabStop = False
        Me.MostRecentLinearityGroupBox.Text = "Most Recent Linearity"
        '
        'CGALinMeasUnits
        '
        Me.CGALinMeasUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CGALinMeasUnits.Location = New System.Drawing.Point(12, 60)
        Me.CGALinMeasUnits.Name = "CGALinMeasUnits"
        Me.CGALinMeasUnits.Size = New System.Drawing.Size(40, 20)
        Me.CGALinMeasUnits.TabIndex = 62
        Me.CGALinMeasUnits.Text = "ppm"
        Me.CGALinMeasUnits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiTimeLabel3
        '
        Me.HmiTimeLabel3.DisplayFormat = "yyyy/MM/dd HH:mm"
        Me.HmiTimeLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiTimeLabel3.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiTimeLabel3.IOS = Nothing
        Me.HmiTimeLabel3.Location = New System.Drawing.Point(12, 24)
        Me.HmiTimeLabel3.Name = "HmiTimeLabel3"
        Me.HmiTimeLabel3.Size = New System.Drawing.Size(148, 20)
        Me.HmiTimeLabel3.TabIndex = 56
        Me.HmiTimeLabel3.TagNameForDay = "T.Stack.O2.CGALin.MMDD"
        Me.HmiTimeLabel3.TagNameForHour = "T.Stack.O2.CGALin.Low1HHMM"
        Me.HmiTimeLabel3.TagNameForMinute = "T.Stack.O2.CGALin.Low1HHMM"
        Me.HmiTimeLabel3.TagNameForMonth = "T.Stack.O2.CGALin.MMDD"
        Me.HmiTimeLabel3.TagNameForSecond = ""
        Me.HmiTimeLabel3.TagNameForYear = "T.Stack.O2.CGALin.Year"
        Me.HmiTimeLabel3.Text = "0000/00/00 00:00"
        '
        'MostRecentLinearity_HighGasRefValue
        '
        Me.MostRecentLinearity_HighGasRefValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostRecentLinearity_HighGasRefValue.ForeColor = System.Drawing.Color.MediumBlue
        Me.MostRecentLinearity_HighGasRefValue.IOS = Nothing
        Me.MostRecentLinearity_HighGasRefValue.Location = New System.Drawing.Point(212, 88)
        Me.MostRecentLinearity_HighGasRefValue.Name = "MostRecentLinearity_HighGasRefValue"
        Me.MostRecentLinearity_HighGasRefValue.Size = New System.Drawing.Size(56, 23)
        Me.MostRecentLinearity_HighGasRefValue.TabIndex = 37
        Me.MostRecentLinearity_HighGasRefValue.TagNameToRead = "T.Stack.O2.CGALin.RefGas.High"
        Me.MostRecentLinearity_HighGasRefValue.Text = "999.99"
        Me.MostRecentLinearity_HighGasRefValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel19
        '
        Me.HmiLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel19.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel19.IOS = Nothing
        Me.HmiLabel19.Location = New System.Drawing.Point(144, 88)
        Me.HmiLabel19.Name = "HmiLabel19"
        Me.HmiLabel19.Size = New System.Drawing.Size(56, 23)
        Me.HmiLabel19.TabIndex = 36
        Me.HmiLabel19.TagNameToRead = "T.Stack.O2.CGALin.RefGas.Mid"
        Me.HmiLabel19.Text = "999.99"
        Me.HmiLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel20
        '
        Me.HmiLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel20.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel20.IOS = Nothing
        Me.HmiLabel20.Location = New System.Drawing.Point(84, 88)
        Me.HmiLabel20.Name = "HmiLabel20"
        Me.HmiLabel20.Size = New System.Drawing.Size(48, 23)
        Me.HmiLabel20.TabIndex = 35
        Me.HmiLabel20.TagNameToRead = "T.Stack.O2.CGALin.RefGas.Low"
        Me.HmiLabel20.Text = "999.99"
        Me.HmiLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(12, 88)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 20)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Ref Gas"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MostRecentLinearity_HighGasLabel
        '
        Me.MostRecentLinearity_HighGasLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostRecentLinearity_HighGasLabel.Location = New System.Drawing.Point(232, 60)
        Me.MostRecentLinearity_HighGasLabel.Name = "MostRecentLinearity_HighGasLabel"
        Me.MostRecentLinearity_HighGasLabel.Size = New System.Drawing.Size(36, 20)
        Me.MostRecentLinearity_HighGasLabel.TabIndex = 33
        Me.MostRecentLinearity_HighGasLabel.Text = "High"
        Me.MostRecentLinearity_HighGasLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(164, 60)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 20)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Mid"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(96, 60)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 20)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "Low"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MostRecentLinearity_HighGasValue3
        '
        Me.MostRecentLinearity_HighGasValue3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostRecentLinearity_HighGasValue3.ForeColor = System.Drawing.Color.MediumBlue
        Me.MostRecentLinearity_HighGasValue3.IOS = Nothing
        Me.MostRecentLinearity_HighGasValue3.Location = New System.Drawing.Point(212, 168)
        Me.MostRecentLinearity_HighGasValue3.Name = "MostRecentLinearity_HighGasValue3"
        Me.MostRecentLinearity_HighGasValue3.Size = New System.Drawing.Size(56, 23)
        Me.MostRecentLinearity_HighGasValue3.TabIndex = 30
        Me.MostRecentLinearity_HighGasValue3.TagNameToRead = "T.Stack.O2.CGALin.High3Avg"
        Me.MostRecentLinearity_HighGasValue3.Text = "999.99"
        Me.MostRecentLinearity_HighGasValue3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MostRecentLinearity_HighGasValue2
        '
        Me.MostRecentLinearity_HighGasValue2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostRecentLinearity_HighGasValue2.ForeColor = System.Drawing.Color.MediumBlue
        Me.MostRecentLinearity_HighGasValue2.IOS = Nothing
        Me.MostRecentLinearity_HighGasValue2.Location = New System.Drawing.Point(212, 144)
        Me.MostRecentLinearity_HighGasValue2.Name = "MostRecentLinearity_HighGasValue2"
        Me.MostRecentLinearity_HighGasValue2.Size = New System.Drawing.Size(56, 23)
        Me.MostRecentLinearity_HighGasValue2.TabIndex = 29
        Me.MostRecentLinearity_HighGasValue2.TagNameToRead = "T.Stack.O2.CGALin.High2Avg"
        Me.MostRecentLinearity_HighGasValue2.Text = "999.99"
        Me.MostRecentLinearity_HighGasValue2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MostRecentLinearity_HighGasValue1
        '
        Me.MostRecentLinearity_HighGasValue1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostRecentLinearity_HighGasValue1.ForeColor = System.Drawing.Color.MediumBlue
        Me.MostRecentLinearity_HighGasValue1.IOS = Nothing
        Me.MostRecentLinearity_HighGasValue1.Location = New System.Drawing.Point(212, 120)
        Me.MostRecentLinearity_HighGasValue1.Name = "MostRecentLinearity_HighGasValue1"
        Me.MostRecentLinearity_HighGasValue1.Size = New System.Drawing.Size(56, 23)
        Me.MostRecentLinearity_HighGasValue1.TabIndex = 28
        Me.MostRecentLinearity_HighGasValue1.TagNameToRead = "T.Stack.O2.CGALin.High1Avg"
        Me.MostRecentLinearity_HighGasValue1.Text = "999.99"
        Me.MostRecentLinearity_HighGasValue1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel14
        '
        Me.HmiLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel14.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel14.IOS = Nothing
        Me.HmiLabel14.Location = New System.Drawing.Point(144, 168)
        Me.HmiLabel14.Name = "HmiLabel14"
        Me.HmiLabel14.Size = New System.Drawing.Size(56, 23)
        Me.HmiLabel14.TabIndex = 27
        Me.HmiLabel14.TagNameToRead = "T.Stack.O2.CGALin.Mid3Avg"
        Me.HmiLabel14.Text = "999.99"
        Me.HmiLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel13
        '
        Me.HmiLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel13.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel13.IOS = Nothing
        Me.HmiLabel13.Location = New System.Drawing.Point(84, 168)
        Me.HmiLabel13.Name = "HmiLabel13"
        Me.HmiLabel13.Size = New System.Drawing.Size(48, 23)
        Me.HmiLabel13.TabIndex = 26
        Me.HmiLabel13.TagNameToRead = "T.Stack.O2.CGALin.Low3Avg"
        Me.HmiLabel13.Text = "999.99"
        Me.HmiLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel9
        '
        Me.HmiLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel9.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel9.IOS = Nothing
        Me.HmiLabel9.Location = New System.Drawing.Point(144, 144)
        Me.HmiLabel9.Name = "HmiLabel9"
        Me.HmiLabel9.Size = New System.Drawing.Size(56, 23)
        Me.HmiLabel9.TabIndex = 25
        Me.HmiLabel9.TagNameToRead = "T.Stack.O2.CGALin.Mid2Avg"
        Me.HmiLabel9.Text = "999.99"
        Me.HmiLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel10
        '
        Me.HmiLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel10.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel10.IOS = Nothing
        Me.HmiLabel10.Location = New System.Drawing.Point(144, 120)
        Me.HmiLabel10.Name = "HmiLabel10"
        Me.HmiLabel10.Size = New System.Drawing.Size(56, 23)
        Me.HmiLabel10.TabIndex = 24
        Me.HmiLabel10.TagNameToRead = "T.Stack.O2.CGALin.Mid1Avg"
        Me.HmiLabel10.Text = "999.99"
        Me.HmiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel11
        '
        Me.HmiLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel11.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel11.IOS = Nothing
        Me.HmiLabel11.Location = New System.Drawing.Point(84, 144)
        Me.HmiLabel11.Name = "HmiLabel11"
        Me.HmiLabel11.Size = New System.Drawing.Size(48, 23)
        Me.HmiLabel11.TabIndex = 23
        Me.HmiLabel11.TagNameToRead = "T.Stack.O2.CGALin.Low2Avg"
        Me.HmiLabel11.Text = "999.99"
        Me.HmiLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel12
        '
        Me.HmiLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel12.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel12.IOS = Nothing
        Me.HmiLabel12.Location = New System.Drawing.Point(84, 120)
        Me.HmiLabel12.Name = "HmiLabel12"
        Me.HmiLabel12.Size = New System.Drawing.Size(48, 23)
        Me.HmiLabel12.TabIndex = 22
        Me.HmiLabel12.TagNameToRead = "T.Stack.O2.CGALin.Low1Avg"
        Me.HmiLabel12.Text = "999.99"
        Me.HmiLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 168)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 20)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Run 3"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 20)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Run 2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 20)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Run 1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel1
        '
        Me.HmiMultiStateLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel1.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel1.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel1.IOS = Nothing
        Me.HmiMultiStateLabel1.Location = New System.Drawing.Point(364, 4)
        Me.HmiMultiStateLabel1.Name = "HmiMultiStateLabel1"
        Me.HmiMultiStateLabel1.Size = New System.Drawing.Size(48, 20)
        HMILabelStateDefinition13.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition13.ForeColor = System.Drawing.SystemColors.ControlText
        HMILabelStateDefinition13.TagValue = "0"
        HMILabelStateDefinition13.Text = ""
        HMILabelStateDefinition14.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition14.Flash = True
        HMILabelStateDefinition14.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition14.TagValue = "1"
        HMILabelStateDefinition14.Text = "Alarm"
        Me.HmiMultiStateLabel1.States.Add(HMILabelStateDefinition13)
        Me.HmiMultiStateLabel1.States.Add(HMILabelStateDefinition14)
        Me.HmiMultiStateLabel1.TabIndex = 6
        Me.HmiMultiStateLabel1.TagNameToRead = "T.CEMS.Status.AnyAlarmOn"
        Me.HmiMultiStateLabel1.Text = "Alarm"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.HmiMultiStateLabel28)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.HmiEditBox2)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.HmiEditBox1)
        Me.GroupBox3.Controls.Add(Me.HmiLatchButton3)
        Me.GroupBox3.Controls.Add(Me.HmiLatchButton2)
        Me.GroupBox3.Controls.Add(Me.HmiMomentaryButton3)
        Me.GroupBox3.Controls.Add(Me.SinglePointCalStartButton)
        Me.GroupBox3.Controls.Add(Me.HmiMomentaryButton1)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 132)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(284, 184)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cal Check Control"
        '
        'HmiMultiStateLabel28
        '
        Me.HmiMultiStateLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel28.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel28.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel28.IOS = Nothing
        Me.HmiMultiStateLabel28.Location = New System.Drawing.Point(14, 72)
        Me.HmiMultiStateLabel28.Name = "HmiMultiStateLabel28"
        Me.HmiMultiStateLabel28.Size = New System.Drawing.Size(256, 16)
        HMILabelStateDefinition15.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition15.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition15.TagValue = "0"
        HMILabelStateDefinition15.Text = "Stack CEMS In Probe Cal Gas Mode"
        HMILabelStateDefinition16.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition16.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition16.TagValue = "1"
        HMILabelStateDefinition16.Text = "Stack CEMS In Local Cal Gas Mode"
        Me.HmiMultiStateLabel28.States.Add(HMILabelStateDefinition15)
        Me.HmiMultiStateLabel28.States.Add(HMILabelStateDefinition16)
        Me.HmiMultiStateLabel28.TabIndex = 198
        Me.HmiMultiStateLabel28.TagNameToRead = "T.Stack.Control.GotoLocalCalGasMode"
        Me.HmiMultiStateLabel28.Text = "CEMS In [Probe|Local] Cal Gas Mode"
        Me.HmiMultiStateLabel28.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(112, 140)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 16)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Span gas:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox2
        '
        '
        'HmiEditBox2.CancelButton
        '
        Me.HmiEditBox2.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox2.CancelButton.ImageIndex = 2
        Me.HmiEditBox2.CancelButton.Location = New System.Drawing.Point(73, 0)
        Me.HmiEditBox2.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox2.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox2.CancelButton.TabIndex = 4
        Me.HmiEditBox2.CancelButton.Visible = False
        '
        'HmiEditBox2.DisplayBox
        '
        Me.HmiEditBox2.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox2.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox2.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox2.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox2.DisplayBox.Size = New System.Drawing.Size(95, 22)
        Me.HmiEditBox2.DisplayBox.TabIndex = 1
        Me.HmiEditBox2.DisplayBox.Text = "999.99"
        Me.HmiEditBox2.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiEditBox2.EditBox
        '
        Me.HmiEditBox2.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox2.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox2.EditBox.Name = "txtEditBox"
        Me.HmiEditBox2.EditBox.Size = New System.Drawing.Size(51, 22)
        Me.HmiEditBox2.EditBox.TabIndex = 3
        Me.HmiEditBox2.EditBox.Text = "EditBox"
        Me.HmiEditBox2.EditBox.Visible = False
        '
        'HmiEditBox2.EditButton
        '
        Me.HmiEditBox2.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox2.EditButton.ImageIndex = 0
        Me.HmiEditBox2.EditButton.Location = New System.Drawing.Point(73, 0)
        Me.HmiEditBox2.EditButton.Name = "cmdEdit"
        Me.HmiEditBox2.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox2.EditButton.TabIndex = 2
        Me.HmiEditBox2.EditButton.Visible = False
        '
        'HmiEditBox2.EditDisplayBox
        '
        Me.HmiEditBox2.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox2.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox2.EditDisplayBox.Size = New System.Drawing.Size(73, 22)
        Me.HmiEditBox2.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox2.IOS = Nothing
        Me.HmiEditBox2.Location = New System.Drawing.Point(183, 140)
        Me.HmiEditBox2.Name = "HmiEditBox2"
        Me.HmiEditBox2.PopupKeyboard = False
        Me.HmiEditBox2.Size = New System.Drawing.Size(95, 22)
        Me.HmiEditBox2.TabIndex = 34
        Me.HmiEditBox2.TagNameToRead = "T.Stack.O2.Control.CalSpanGas"
        Me.HmiEditBox2.TagNameToWrite = "T.Stack.O2.Control.CalSpanGas"
        '
        'HmiEditBox2.WriteButton
        '
        Me.HmiEditBox2.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox2.WriteButton.ImageIndex = 1
        Me.HmiEditBox2.WriteButton.Location = New System.Drawing.Point(60, 0)
        Me.HmiEditBox2.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox2.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox2.WriteButton.TabIndex = 3
        Me.HmiEditBox2.WriteButton.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(112, 100)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 16)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "Zero gas:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox1
        '
        '
        'HmiEditBox1.CancelButton
        '
        Me.HmiEditBox1.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox1.CancelButton.ImageIndex = 2
        Me.HmiEditBox1.CancelButton.Location = New System.Drawing.Point(73, 0)
        Me.HmiEditBox1.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox1.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox1.CancelButton.TabIndex = 4
        Me.HmiEditBox1.CancelButton.Visible = False
        '
        'HmiEditBox1.DisplayBox
        '
        Me.HmiEditBox1.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox1.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox1.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox1.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox1.DisplayBox.Size = New System.Drawing.Size(95, 22)
        Me.HmiEditBox1.DisplayBox.TabIndex = 1
        Me.HmiEditBox1.DisplayBox.Text = "999.99"
        Me.HmiEditBox1.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiEditBox1.EditBox
        '
        Me.HmiEditBox1.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox1.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox1.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox1.EditBox.Name = "txtEditBox"
        Me.HmiEditBox1.EditBox.Size = New System.Drawing.Size(51, 22)
        Me.HmiEditBox1.EditBox.TabIndex = 3
        Me.HmiEditBox1.EditBox.Text = "EditBox"
        Me.HmiEditBox1.EditBox.Visible = False
        '
        'HmiEditBox1.EditButton
        '
        Me.HmiEditBox1.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox1.EditButton.ImageIndex = 0
        Me.HmiEditBox1.EditButton.Location = New System.Drawing.Point(73, 0)
        Me.HmiEditBox1.EditButton.Name = "cmdEdit"
        Me.HmiEditBox1.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox1.EditButton.TabIndex = 2
        Me.HmiEditBox1.EditButton.Visible = False
        '
        'HmiEditBox1.EditDisplayBox
        '
        Me.HmiEditBox1.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox1.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox1.EditDisplayBox.Size = New System.Drawing.Size(73, 22)
        Me.HmiEditBox1.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox1.IOS = Nothing
        Me.HmiEditBox1.Location = New System.Drawing.Point(183, 100)
        Me.HmiEditBox1.Name = "HmiEditBox1"
        Me.HmiEditBox1.PopupKeyboard = False
        Me.HmiEditBox1.Size = New System.Drawing.Size(95, 22)
        Me.HmiEditBox1.TabIndex = 32
        Me.HmiEditBox1.TagNameToRead = "T.Stack.O2.Control.CalZeroGas"
        Me.HmiEditBox1.TagNameToWrite = "T.Stack.O2.Control.CalZeroGas"
        '
        'HmiEditBox1.WriteButton
        '
        Me.HmiEditBox1.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox1.WriteButton.ImageIndex = 1
        Me.HmiEditBox1.WriteButton.Location = New System.Drawing.Point(64, 0)
        Me.HmiEditBox1.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox1.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox1.WriteButton.TabIndex = 3
        Me.HmiEditBox1.WriteButton.Visible = False
        '
        'HmiLatchButton3
        '
        Me.HmiLatchButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton3.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton3.IOS = Nothing
        Me.HmiLatchButton3.IsCheckedOnReadTrue = True
        Me.HmiLatchButton3.Location = New System.Drawing.Point(16, 96)
        Me.HmiLatchButton3.Name = "HmiLatchButton3"
        Me.HmiLatchButton3.ResetMillisecondDelay = 0
        Me.HmiLatchButton3.ResetValueToWrite = ""
        Me.HmiLatchButton3.Size = New System.Drawing.Size(88, 36)
        Me.HmiLatchButton3.TabIndex = 29
        Me.HmiLatchButton3.TagNameToRead = "T.Stack.O2.Status.ValveOpen.Zero"
        Me.HmiLatchButton3.TagNameToWrite = "T.Stack.O2.Control.OpenValve.Zero"
        Me.HmiLatchButton3.Text = "Zero Valve Closed"
        Me.HmiLatchButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton3.TextForFalseValue = "Zero Valve Closed"
        Me.HmiLatchButton3.TextForTrueValue = "Zero Valve **OPEN**"
        Me.HmiLatchButton3.ValueToWriteOnUncheck = "1"
        '
        'HmiLatchButton2
        '
        Me.HmiLatchButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton2.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton2.IOS = Nothing
        Me.HmiLatchButton2.IsCheckedOnReadTrue = True
        Me.HmiLatchButton2.Location = New System.Drawing.Point(16, 136)
        Me.HmiLatchButton2.Name = "HmiLatchButton2"
        Me.HmiLatchButton2.ResetMillisecondDelay = 0
        Me.HmiLatchButton2.ResetValueToWrite = ""
        Me.HmiLatchButton2.Size = New System.Drawing.Size(88, 36)
        Me.HmiLatchButton2.TabIndex = 28
        Me.HmiLatchButton2.TagNameToRead = "T.Stack.O2.Status.ValveOpen.Span"
        Me.HmiLatchButton2.TagNameToWrite = "T.Stack.O2.Control.OpenValve.Span"
        Me.HmiLatchButton2.Text = "Span Valve Closed"
        Me.HmiLatchButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton2.TextForFalseValue = "Span Valve Closed"
        Me.HmiLatchButton2.TextForTrueValue = "Span Valve **OPEN**"
        Me.HmiLatchButton2.ValueToWriteOnUncheck = "1"
        '
        'HmiMomentaryButton3
        '
        Me.HmiMomentaryButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMomentaryButton3.IOS = Nothing
        Me.HmiMomentaryButton3.Location = New System.Drawing.Point(228, 28)
        Me.HmiMomentaryButton3.Name = "HmiMomentaryButton3"
        Me.HmiMomentaryButton3.ResetMillisecondDelay = 0
        Me.HmiMomentaryButton3.ResetValueToWrite = ""
        Me.HmiMomentaryButton3.Size = New System.Drawing.Size(44, 36)
        Me.HmiMomentaryButton3.TabIndex = 27
        Me.HmiMomentaryButton3.TagNameToRead = ""
        Me.HmiMomentaryButton3.TagNameToWrite = "T.Stack.Control.AbortCal"
        Me.HmiMomentaryButton3.Text = "Abort Cal"
        Me.HmiMomentaryButton3.TextForFalseValue = "Abort Cal"
        Me.HmiMomentaryButton3.TextForTrueValue = "Abort Cal"
        Me.HmiMomentaryButton3.ValueToWrite = "1"
        '
        'SinglePointCalStartButton
        '
        Me.SinglePointCalStartButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SinglePointCalStartButton.IOS = Nothing
        Me.SinglePointCalStartButton.Location = New System.Drawing.Point(108, 28)
        Me.SinglePointCalStartButton.Name = "SinglePointCalStartButton"
        Me.SinglePointCalStartButton.ResetMillisecondDelay = 0
        Me.SinglePointCalStartButton.ResetValueToWrite = ""
        Me.SinglePointCalStartButton.Size = New System.Drawing.Size(88, 36)
        Me.SinglePointCalStartButton.TabIndex = 26
        Me.SinglePointCalStartButton.TagNameToRead = "T.Stack.Status.CalCheckInProgress"
        Me.SinglePointCalStartButton.TagNameToWrite = "T.Stack.O2.Control.StartCal"
        Me.SinglePointCalStartButton.Text = "Start Cal (only this analyzer)"
        Me.SinglePointCalStartButton.TextForFalseValue = "Start Cal (only this analyzer)"
        Me.SinglePointCalStartButton.TextForTrueValue = "Start Cal (only this analyzer)"
        Me.SinglePointCalStartButton.ValueToWrite = "1"
        '
        'HmiMomentaryButton1
        '
        Me.HmiMomentaryButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMomentaryButton1.IOS = Nothing
        Me.HmiMomentaryButton1.Location = New System.Drawing.Point(16, 28)
        Me.HmiMomentaryButton1.Name = "HmiMomentaryButton1"
        Me.HmiMomentaryButton1.ResetMillisecondDelay = 0
        Me.HmiMomentaryButton1.ResetValueToWrite = ""
        Me.HmiMomentaryButton1.Size = New System.Drawing.Size(88, 36)
        Me.HmiMomentaryButton1.TabIndex = 25
        Me.HmiMomentaryButton1.TagNameToRead = "T.Stack.Status.CalCheckInProgress"
        Me.HmiMomentaryButton1.TagNameToWrite = "T.Stack.Control.StartCal"
        Me.HmiMomentaryButton1.Text = "Start Cal"
        Me.HmiMomentaryButton1.TextForFalseValue = "Start Cal"
        Me.HmiMomentaryButton1.TextForTrueValue = "Start Cal"
        Me.HmiMomentaryButton1.ValueToWrite = "1"
        '
        'LinearityControlGroupBox
        '
        Me.LinearityControlGroupBox.Controls.Add(Me.Label2)
        Me.LinearityControlGroupBox.Controls.Add(Me.HmiEditBox4)
        Me.LinearityControlGroupBox.Controls.Add(Me.LinearityControl_AbortButton)
        Me.LinearityControlGroupBox.Controls.Add(Me.LinearityControl_StartButton)
        Me.LinearityControlGroupBox.Controls.Add(Me.LinearityControl_HighGasLabel)
        Me.LinearityControlGroupBox.Controls.Add(Me.LinearityControl_HighGasValue)
        Me.LinearityControlGroupBox.Controls.Add(Me.LinearityControl_HighValve)
        Me.LinearityControlGroupBox.Controls.Add(Me.Label20)
        Me.LinearityControlGroupBox.Controls.Add(Me.HmiEditBox5)
        Me.LinearityControlGroupBox.Controls.Add(Me.HmiLatchButton6)
        Me.LinearityControlGroupBox.Controls.Add(Me.Label18)
        Me.LinearityControlGroupBox.Controls.Add(Me.HmiEditBox3)
        Me.LinearityControlGroupBox.Controls.Add(Me.HmiLatchButton5)
        Me.LinearityControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinearityControlGroupBox.Location = New System.Drawing.Point(8, 324)
        Me.LinearityControlGroupBox.Name = "LinearityControlGroupBox"
        Me.LinearityControlGroupBox.Size = New System.Drawing.Size(284, 212)
        Me.LinearityControlGroupBox.TabIndex = 20
        Me.LinearityControlGroupBox.TabStop = False
        Me.LinearityControlGroupBox.Text = "Linearity Control"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(112, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 24)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Purge Time:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox4
        '
        '
        'HmiEditBox4.CancelButton
        '
        Me.HmiEditBox4.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox4.CancelButton.ImageIndex = 2
        Me.HmiEditBox4.CancelButton.Location = New System.Drawing.Point(60, 0)
        Me.HmiEditBox4.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox4.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox4.CancelButton.TabIndex = 4
        Me.HmiEditBox4.CancelButton.Visible = False
        '
        'HmiEditBox4.DisplayBox
        '
        Me.HmiEditBox4.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox4.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox4.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox4.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox4.DisplayBox.Size = New System.Drawing.Size(82, 22)
        Me.HmiEditBox4.DisplayBox.TabIndex = 1
        Me.HmiEditBox4.DisplayBox.Text = "9999"
        Me.HmiEditBox4.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiEditBox4.EditBox
        '
        Me.HmiEditBox4.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox4.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox4.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox4.EditBox.Name = "txtEditBox"
        Me.HmiEditBox4.EditBox.Size = New System.Drawing.Size(38, 22)
        Me.HmiEditBox4.EditBox.TabIndex = 3
        Me.HmiEditBox4.EditBox.Text = "EditBox"
        Me.HmiEditBox4.EditBox.Visible = False
        '
        'HmiEditBox4.EditButton
        '
        Me.HmiEditBox4.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox4.EditButton.ImageIndex = 0
        Me.HmiEditBox4.EditButton.Location = New System.Drawing.Point(60, 0)
        Me.HmiEditBox4.EditButton.Name = "cmdEdit"
        Me.HmiEditBox4.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox4.EditButton.TabIndex = 2
        Me.HmiEditBox4.EditButton.Visible = False
        '
        'HmiEditBox4.EditDisplayBox
        '
        Me.HmiEditBox4.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox4.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox4.EditDisplayBox.Size = New System.Drawing.Size(60, 22)
        Me.HmiEditBox4.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox4.IOS = Nothing
        Me.HmiEditBox4.Location = New System.Drawing.Point(196, 40)
        Me.HmiEditBox4.Name = "HmiEditBox4"
        Me.HmiEditBox4.PopupKeyboard = False
        Me.HmiEditBox4.Size = New System.Drawing.Size(82, 22)
        Me.HmiEditBox4.TabIndex = 50
        Me.HmiEditBox4.TagNameToRead = "T.Stack.O2.Control.CGALinPurgeSeconds"
        Me.HmiEditBox4.TagNameToWrite = "T.Stack.O2.Control.CGALinPurgeSeconds"
        '
        'HmiEditBox4.WriteButton
        '
        Me.HmiEditBox4.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox4.WriteButton.ImageIndex = 1
        Me.HmiEditBox4.WriteButton.Location = New System.Drawing.Point(36, 0)
        Me.HmiEditBox4.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox4.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox4.WriteButton.TabIndex = 3
        Me.HmiEditBox4.WriteButton.Visible = False
        '
        'LinearityControl_AbortButton
        '
        Me.LinearityControl_AbortButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinearityControl_AbortButton.IOS = Nothing
        Me.LinearityControl_AbortButton.Location = New System.Drawing.Point(16, 56)
        Me.LinearityControl_AbortButton.Name = "LinearityControl_AbortButton"
        Me.LinearityControl_AbortButton.ResetMillisecondDelay = 0
        Me.LinearityControl_AbortButton.ResetValueToWrite = ""
        Me.LinearityControl_AbortButton.Size = New System.Drawing.Size(88, 28)
        Me.LinearityControl_AbortButton.TabIndex = 49
        Me.LinearityControl_AbortButton.TagNameToRead = ""
        Me.LinearityControl_AbortButton.TagNameToWrite = "T.Stack.O2.Control.AbortCGALin"
        Me.LinearityControl_AbortButton.Text = "Abort Linearity"
        Me.LinearityControl_AbortButton.TextForFalseValue = ""
        Me.LinearityControl_AbortButton.TextForTrueValue = ""
        Me.LinearityControl_AbortButton.ValueToWrite = "1"
        '
        'LinearityControl_StartButton
        '
        Me.LinearityControl_StartButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinearityControl_StartButton.IOS = Nothing
        Me.LinearityControl_StartButton.Location = New System.Drawing.Point(16, 28)
        Me.LinearityControl_StartButton.Name = "LinearityControl_StartButton"
        Me.LinearityControl_StartButton.ResetMillisecondDelay = 0
        Me.LinearityControl_StartButton.ResetValueToWrite = ""
        Me.LinearityControl_StartButton.Size = New System.Drawing.Size(88, 28)
        Me.LinearityControl_StartButton.TabIndex = 48
        Me.LinearityControl_StartButton.TagNameToRead = ""
        Me.LinearityControl_StartButton.TagNameToWrite = "T.Stack.O2.Control.StartCGALin"
        Me.LinearityControl_StartButton.Text = "Start Linearity"
        Me.LinearityControl_StartButton.TextForFalseValue = ""
        Me.LinearityControl_StartButton.TextForTrueValue = ""
        Me.LinearityControl_StartButton.ValueToWrite = "1"
        '
        'LinearityControl_HighGasLabel
        '
        Me.LinearityControl_HighGasLabel.AutoSize = True
        Me.LinearityControl_HighGasLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinearityControl_HighGasLabel.Location = New System.Drawing.Point(112, 164)
        Me.LinearityControl_HighGasLabel.Name = "LinearityControl_HighGasLabel"
        Me.LinearityControl_HighGasLabel.Size = New System.Drawing.Size(65, 16)
        Me.LinearityControl_HighGasLabel.TabIndex = 47
        Me.LinearityControl_HighGasLabel.Text = "High gas:"
        Me.LinearityControl_HighGasLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinearityControl_HighGasValue
        '
        '
        'LinearityControl_HighGasValue.CancelButton
        '
        Me.LinearityControl_HighGasValue.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LinearityControl_HighGasValue.CancelButton.ImageIndex = 2
        Me.LinearityControl_HighGasValue.CancelButton.Location = New System.Drawing.Point(73, 0)
        Me.LinearityControl_HighGasValue.CancelButton.Name = "cmdCancel"
        Me.LinearityControl_HighGasValue.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.LinearityControl_HighGasValue.CancelButton.TabIndex = 4
        Me.LinearityControl_HighGasValue.CancelButton.Visible = False
        '
        'LinearityControl_HighGasValue.DisplayBox
        '
        Me.LinearityControl_HighGasValue.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinearityControl_HighGasValue.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.LinearityControl_HighGasValue.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.LinearityControl_HighGasValue.DisplayBox.Name = "lblDisplayBox"
        Me.LinearityControl_HighGasValue.DisplayBox.Size = New System.Drawing.Size(95, 22)
        Me.LinearityControl_HighGasValue.DisplayBox.TabIndex = 1
        Me.LinearityControl_HighGasValue.DisplayBox.Text = "999.99"
        Me.LinearityControl_HighGasValue.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinearityControl_HighGasValue.EditBox
        '
        Me.LinearityControl_HighGasValue.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinearityControl_HighGasValue.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.LinearityControl_HighGasValue.EditBox.Name = "txtEditBox"
        Me.LinearityControl_HighGasValue.EditBox.Size = New System.Drawing.Size(51, 22)
        Me.LinearityControl_HighGasValue.EditBox.TabIndex = 3
        Me.LinearityControl_HighGasValue.EditBox.Text = "EditBox"
        Me.LinearityControl_HighGasValue.EditBox.Visible = False
        '
        'LinearityControl_HighGasValue.EditButton
        '
        Me.LinearityControl_HighGasValue.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LinearityControl_HighGasValue.EditButton.ImageIndex = 0
        Me.LinearityControl_HighGasValue.EditButton.Location = New System.Drawing.Point(73, 0)
        Me.LinearityControl_HighGasValue.EditButton.Name = "cmdEdit"
        Me.LinearityControl_HighGasValue.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.LinearityControl_HighGasValue.EditButton.TabIndex = 2
        Me.LinearityControl_HighGasValue.EditButton.Visible = False
        '
        'LinearityControl_HighGasValue.EditDisplayBox
        '
        Me.LinearityControl_HighGasValue.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.LinearityControl_HighGasValue.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.LinearityControl_HighGasValue.EditDisplayBox.Size = New System.Drawing.Size(73, 22)
        Me.LinearityControl_HighGasValue.EditDisplayBox.TabIndex = 1
        Me.LinearityControl_HighGasValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinearityControl_HighGasValue.IOS = Nothing
        Me.LinearityControl_HighGasValue.Location = New System.Drawing.Point(183, 164)
        Me.LinearityControl_HighGasValue.Name = "LinearityControl_HighGasValue"
        Me.LinearityControl_HighGasValue.PopupKeyboard = False
        Me.LinearityControl_HighGasValue.Size = New System.Drawing.Size(95, 22)
        Me.LinearityControl_HighGasValue.TabIndex = 46
        Me.LinearityControl_HighGasValue.TagNameToRead = "T.Stack.O2.CGALin.RefGas.High"
        Me.LinearityControl_HighGasValue.TagNameToWrite = "T.Stack.O2.CGALin.RefGas.High"
        '
        'LinearityControl_HighGasValue.WriteButton
        '
        Me.LinearityControl_HighGasValue.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LinearityControl_HighGasValue.WriteButton.ImageIndex = 1
        Me.LinearityControl_HighGasValue.WriteButton.Location = New System.Drawing.Point(68, 0)
        Me.LinearityControl_HighGasValue.WriteButton.Name = "cmdWrite"
        Me.LinearityControl_HighGasValue.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.LinearityControl_HighGasValue.WriteButton.TabIndex = 3
        Me.LinearityControl_HighGasValue.WriteButton.Visible = False
        '
        'LinearityControl_HighValve
        '
        Me.LinearityControl_HighValve.Appearance = System.Windows.Forms.Appearance.Button
        Me.LinearityControl_HighValve.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinearityControl_HighValve.ForeColor = System.Drawing.Color.MediumBlue
        Me.LinearityControl_HighValve.IOS = Nothing
        Me.LinearityControl_HighValve.IsCheckedOnReadTrue = True
        Me.LinearityControl_HighValve.Location = New System.Drawing.Point(16, 160)
        Me.LinearityControl_HighValve.Name = "LinearityControl_HighValve"
        Me.LinearityControl_HighValve.ResetMillisecondDelay = 0
        Me.LinearityControl_HighValve.ResetValueToWrite = ""
        Me.LinearityControl_HighValve.Size = New System.Drawing.Size(88, 36)
        Me.LinearityControl_HighValve.TabIndex = 45
        Me.LinearityControl_HighValve.TagNameToRead = "T.Stack.O2.Status.ValveOpen.High"
        Me.LinearityControl_HighValve.TagNameToWrite = "T.Stack.O2.Control.OpenValve.High"
        Me.LinearityControl_HighValve.Text = "High Valve Closed"
        Me.LinearityControl_HighValve.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinearityControl_HighValve.TextForFalseValue = "High Valve Closed"
        Me.LinearityControl_HighValve.TextForTrueValue = "High Valve **OPEN**"
        Me.LinearityControl_HighValve.ValueToWriteOnUncheck = "1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(112, 128)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 16)
        Me.Label20.TabIndex = 44
        Me.Label20.Text = "Mid gas:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox5
        '
        '
        'HmiEditBox5.CancelButton
        '
        Me.HmiEditBox5.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox5.CancelButton.ImageIndex = 2
        Me.HmiEditBox5.CancelButton.Location = New System.Drawing.Point(73, 0)
        Me.HmiEditBox5.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox5.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox5.CancelButton.TabIndex = 4
        Me.HmiEditBox5.CancelButton.Visible = False
        '
        'HmiEditBox5.DisplayBox
        '
        Me.HmiEditBox5.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox5.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox5.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox5.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox5.DisplayBox.Size = New System.Drawing.Size(95, 22)
        Me.HmiEditBox5.DisplayBox.TabIndex = 1
        Me.HmiEditBox5.DisplayBox.Text = "999.99"
        Me.HmiEditBox5.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiEditBox5.EditBox
        '
        Me.HmiEditBox5.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox5.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox5.EditBox.Name = "txtEditBox"
        Me.HmiEditBox5.EditBox.Size = New System.Drawing.Size(51, 22)
        Me.HmiEditBox5.EditBox.TabIndex = 3
        Me.HmiEditBox5.EditBox.Text = "EditBox"
        Me.HmiEditBox5.EditBox.Visible = False
        '
        'HmiEditBox5.EditButton
        '
        Me.HmiEditBox5.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox5.EditButton.ImageIndex = 0
        Me.HmiEditBox5.EditButton.Location = New System.Drawing.Point(73, 0)
        Me.HmiEditBox5.EditButton.Name = "cmdEdit"
        Me.HmiEditBox5.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox5.EditButton.TabIndex = 2
        Me.HmiEditBox5.EditButton.Visible = False
        '
        'HmiEditBox5.EditDisplayBox
        '
        Me.HmiEditBox5.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox5.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox5.EditDisplayBox.Size = New System.Drawing.Size(73, 22)
        Me.HmiEditBox5.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox5.IOS = Nothing
        Me.HmiEditBox5.Location = New System.Drawing.Point(183, 128)
        Me.HmiEditBox5.Name = "HmiEditBox5"
        Me.HmiEditBox5.PopupKeyboard = False
        Me.HmiEditBox5.Size = New System.Drawing.Size(95, 22)
        Me.HmiEditBox5.TabIndex = 43
        Me.HmiEditBox5.TagNameToRead = "T.Stack.O2.CGALin.RefGas.Mid"
        Me.HmiEditBox5.TagNameToWrite = "T.Stack.O2.CGALin.RefGas.Mid"
        '
        'HmiEditBox5.WriteButton
        '
        Me.HmiEditBox5.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox5.WriteButton.ImageIndex = 1
        Me.HmiEditBox5.WriteButton.Location = New System.Drawing.Point(64, 0)
        Me.HmiEditBox5.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox5.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox5.WriteButton.TabIndex = 3
        Me.HmiEditBox5.WriteButton.Visible = False
        '
        'HmiLatchButton6
        '
        Me.HmiLatchButton6.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton6.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton6.IOS = Nothing
        Me.HmiLatchButton6.IsCheckedOnReadTrue = True
        Me.HmiLatchButton6.Location = New System.Drawing.Point(16, 124)
        Me.HmiLatchButton6.Name = "HmiLatchButton6"
        Me.HmiLatchButton6.ResetMillisecondDelay = 0
        Me.HmiLatchButton6.ResetValueToWrite = ""
        Me.HmiLatchButton6.Size = New System.Drawing.Size(88, 36)
        Me.HmiLatchButton6.TabIndex = 42
        Me.HmiLatchButton6.TagNameToRead = "T.Stack.O2.Status.ValveOpen.Mid"
        Me.HmiLatchButton6.TagNameToWrite = "T.Stack.O2.Control.OpenValve.Mid"
        Me.HmiLatchButton6.Text = "Mid Valve Closed"
        Me.HmiLatchButton6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton6.TextForFalseValue = "Mid Valve Closed"
        Me.HmiLatchButton6.TextForTrueValue = "Mid Valve **OPEN**"
        Me.HmiLatchButton6.ValueToWriteOnUncheck = "1"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(112, 92)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(61, 16)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "Low gas:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox3
        '
        '
        'HmiEditBox3.CancelButton
        '
        Me.HmiEditBox3.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox3.CancelButton.ImageIndex = 2
        Me.HmiEditBox3.CancelButton.Location = New System.Drawing.Point(73, 0)
        Me.HmiEditBox3.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox3.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox3.CancelButton.TabIndex = 4
        Me.HmiEditBox3.CancelButton.Visible = False
        '
        'HmiEditBox3.DisplayBox
        '
        Me.HmiEditBox3.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox3.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox3.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox3.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox3.DisplayBox.Size = New System.Drawing.Size(95, 22)
        Me.HmiEditBox3.DisplayBox.TabIndex = 1
        Me.HmiEditBox3.DisplayBox.Text = "999.99"
        Me.HmiEditBox3.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiEditBox3.EditBox
        '
        Me.HmiEditBox3.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox3.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox3.EditBox.Name = "txtEditBox"
        Me.HmiEditBox3.EditBox.Size = New System.Drawing.Size(51, 22)
        Me.HmiEditBox3.EditBox.TabIndex = 3
        Me.HmiEditBox3.EditBox.Text = "EditBox"
        Me.HmiEditBox3.EditBox.Visible = False
        '
        'HmiEditBox3.EditButton
        '
        Me.HmiEditBox3.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox3.EditButton.ImageIndex = 0
        Me.HmiEditBox3.EditButton.Location = New System.Drawing.Point(73, 0)
        Me.HmiEditBox3.EditButton.Name = "cmdEdit"
        Me.HmiEditBox3.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox3.EditButton.TabIndex = 2
        Me.HmiEditBox3.EditButton.Visible = False
        '
        'HmiEditBox3.EditDisplayBox
        '
        Me.HmiEditBox3.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox3.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox3.EditDisplayBox.Size = New System.Drawing.Size(73, 22)
        Me.HmiEditBox3.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox3.IOS = Nothing
        Me.HmiEditBox3.Location = New System.Drawing.Point(183, 92)
        Me.HmiEditBox3.Name = "HmiEditBox3"
        Me.HmiEditBox3.PopupKeyboard = False
        Me.HmiEditBox3.Size = New System.Drawing.Size(95, 22)
        Me.HmiEditBox3.TabIndex = 40
        Me.HmiEditBox3.TagNameToRead = "T.Stack.O2.CGALin.RefGas.Low"
        Me.HmiEditBox3.TagNameToWrite = "T.Stack.O2.CGALin.RefGas.Low"
        '
        'HmiEditBox3.WriteButton
        '
        Me.HmiEditBox3.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox3.WriteButton.ImageIndex = 1
        Me.HmiEditBox3.WriteButton.Location = New System.Drawing.Point(64, 0)
        Me.HmiEditBox3.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox3.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox3.WriteButton.TabIndex = 3
        Me.HmiEditBox3.WriteButton.Visible = False
        '
        'HmiLatchButton5
        '
        Me.HmiLatchButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton5.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton5.IOS = Nothing
        Me.HmiLatchButton5.IsCheckedOnReadTrue = True
        Me.HmiLatchButton5.Location = New System.Drawing.Point(16, 88)
        Me.HmiLatchButton5.Name = "HmiLatchButton5"
        Me.HmiLatchButton5.ResetMillisecondDelay = 0
        Me.HmiLatchButton5.ResetValueToWrite = ""
        Me.HmiLatchButton5.Size = New System.Drawing.Size(88, 36)
        Me.HmiLatchButton5.TabIndex = 36
        Me.HmiLatchButton5.TagNameToRead = "T.Stack.O2.Status.ValveOpen.Low"
        Me.HmiLatchButton5.TagNameToWrite = "T.Stack.O2.Control.OpenValve.Low"
        Me.HmiLatchButton5.Text = "Low Valve Closed"
        Me.HmiLatchButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton5.TextForFalseValue = "Low Valve Closed"
        Me.HmiLatchButton5.TextForTrueValue = "Low Valve **OPEN**"
        Me.HmiLatchButton5.ValueToWriteOnUncheck = "1"
        '
        'HmiMultiStateLabel6
        '
        Me.HmiMultiStateLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel6.ForeColorFlashOff = System.Drawing.SystemColors.ControlText
        Me.HmiMultiStateLabel6.IOS = Nothing
        Me.HmiMultiStateLabel6.Location = New System.Drawing.Point(380, 84)
        Me.HmiMultiStateLabel6.Name = "HmiMultiStateLabel6"
        Me.HmiMultiStateLabel6.Size = New System.Drawing.Size(200, 40)
        HMILabelStateDefinition17.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition17.ForeColor = System.Drawing.SystemColors.ControlText
        HMILabelStateDefinition17.TagValue = "0"
        HMILabelStateDefinition17.Text = "* Must be out of service to open cylinder gas valves"
        HMILabelStateDefinition18.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition18.ForeColor = System.Drawing.SystemColors.ControlText
        HMILabelStateDefinition18.TagValue = "1"
        HMILabelStateDefinition18.Text = "CEMS is out of service"
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition17)
        Me.HmiMultiStateLabel6.States.Add(HMILabelStateDefinition18)
        Me.HmiMultiStateLabel6.TabIndex = 53
        Me.HmiMultiStateLabel6.TagNameToRead = ""
        Me.HmiMultiStateLabel6.Text = "* Must be out of service to open cylinder gas valves or run CGA check"
        '
        'HmiTimeLabel1
        '
        Me.HmiTimeLabel1.DisplayFormat = "yyyy/MM/dd HH:mm:ss"
        Me.HmiTimeLabel1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiTimeLabel1.IOS = Nothing
        Me.HmiTimeLabel1.Location = New System.Drawing.Point(412, 4)
        Me.HmiTimeLabel1.Name = "HmiTimeLabel1"
        Me.HmiTimeLabel1.Size = New System.Drawing.Size(140, 20)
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
        'HmiLatchButton1
        '
        Me.HmiLatchButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton1.IOS = Nothing
        Me.HmiLatchButton1.IsCheckedOnReadTrue = True
        Me.HmiLatchButton1.Location = New System.Drawing.Point(380, 56)
        Me.HmiLatchButton1.Name = "HmiLatchButton1"
        Me.HmiLatchButton1.ResetMillisecondDelay = 0
        Me.HmiLatchButton1.ResetValueToWrite = ""
        Me.HmiLatchButton1.Size = New System.Drawing.Size(136, 24)
        Me.HmiLatchButton1.TabIndex = 190
        Me.HmiLatchButton1.TagNameToRead = "T.Stack.Status.OutOfService"
        Me.HmiLatchButton1.TagNameToWrite = "T.Stack.Control.OutOfService"
        Me.HmiLatchButton1.Text = "** Out of Service **"
        Me.HmiLatchButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton1.TextForFalseValue = "In Service"
        Me.HmiLatchButton1.TextForTrueValue = "** Out of Service **"
        Me.HmiLatchButton1.ValueToWriteOnUncheck = "1"
        '
        'HmiMultiStateLabel43
        '
        Me.HmiMultiStateLabel43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel43.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel43.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel43.IOS = Nothing
        Me.HmiMultiStateLabel43.Location = New System.Drawing.Point(232, 16)
        Me.HmiMultiStateLabel43.Name = "HmiMultiStateLabel43"
        Me.HmiMultiStateLabel43.Size = New System.Drawing.Size(132, 16)
        HMILabelStateDefinition19.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition19.ForeColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition19.TagValue = "0"
        HMILabelStateDefinition19.Text = "Analyzer Out of Range"
        HMILabelStateDefinition20.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition20.Flash = True
        HMILabelStateDefinition20.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition20.TagValue = "1"
        HMILabelStateDefinition20.Text = "Analyzer Out of Range"
        Me.HmiMultiStateLabel43.States.Add(HMILabelStateDefinition19)
        Me.HmiMultiStateLabel43.States.Add(HMILabelStateDefinition20)
        Me.HmiMultiStateLabel43.TabIndex = 191
        Me.HmiMultiStateLabel43.TagNameToRead = "T.Stack.O2.OutOfRange"
        Me.HmiMultiStateLabel43.Text = "Analyzer Out of Range"
        '
        'AnalyzerFaultLabel
        '
        Me.AnalyzerFaultLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnalyzerFaultLabel.ForeColor = System.Drawing.Color.RosyBrown
        Me.AnalyzerFaultLabel.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.AnalyzerFaultLabel.IOS = Nothing
        Me.AnalyzerFaultLabel.Location = New System.Drawing.Point(232, 36)
        Me.AnalyzerFaultLabel.Name = "AnalyzerFaultLabel"
        Me.AnalyzerFaultLabel.Size = New System.Drawing.Size(132, 16)
        HMILabelStateDefinition21.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition21.ForeColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition21.TagValue = "0"
        HMILabelStateDefinition21.Text = "Analyzer Fault"
        HMILabelStateDefinition22.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition22.Flash = True
        HMILabelStateDefinition22.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition22.TagValue = "1"
        HMILabelStateDefinition22.Text = "Analyzer Fault"
        Me.AnalyzerFaultLabel.States.Add(HMILabelStateDefinition21)
        Me.AnalyzerFaultLabel.States.Add(HMILabelStateDefinition22)
        Me.AnalyzerFaultLabel.TabIndex = 192
        Me.AnalyzerFaultLabel.TagNameToRead = "T.Stack.O2.AnalyzerFault"
        Me.AnalyzerFaultLabel.Text = "Analyzer Fault"
        '
        'HmiMultiStateLabel4
        '
        Me.HmiMultiStateLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel4.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel4.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel4.IOS = Nothing
        Me.HmiMultiStateLabel4.Location = New System.Drawing.Point(120, 56)
        Me.HmiMultiStateLabel4.Name = "HmiMultiStateLabel4"
        Me.HmiMultiStateLabel4.Size = New System.Drawing.Size(216, 16)
        HMILabelStateDefinition23.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition23.ForeColor = System.Drawing.Color.MediumBlue
        HMILabelStateDefinition23.TagValue = "0"
        HMILabelStateDefinition23.Text = "Good"
        HMILabelStateDefinition24.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition24.Flash = True
        HMILabelStateDefinition24.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition24.TagValue = "11"
        HMILabelStateDefinition24.Text = "Out of control"
        HMILabelStateDefinition25.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition25.Flash = True
        HMILabelStateDefinition25.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition25.TagValue = "12"
        HMILabelStateDefinition25.Text = "Out of control"
        HMILabelStateDefinition26.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition26.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition26.TagValue = "13"
        HMILabelStateDefinition26.Text = "Process Down"
        HMILabelStateDefinition27.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition27.Flash = True
        HMILabelStateDefinition27.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition27.TagValue = "14"
        HMILabelStateDefinition27.Text = "Cal Check In Progress"
        HMILabelStateDefinition28.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition28.Flash = True
        HMILabelStateDefinition28.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition28.TagValue = "15"
        HMILabelStateDefinition28.Text = "Maintenance"
        HMILabelStateDefinition29.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition29.Flash = True
        HMILabelStateDefinition29.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition29.TagValue = "16"
        HMILabelStateDefinition29.Text = "Analyzer Malfunction"
        HMILabelStateDefinition30.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition30.Flash = True
        HMILabelStateDefinition30.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition30.TagValue = "17"
        HMILabelStateDefinition30.Text = "Analyzer Malfunction"
        HMILabelStateDefinition31.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition31.Flash = True
        HMILabelStateDefinition31.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition31.TagValue = "18"
        HMILabelStateDefinition31.Text = "Error: MC18"
        HMILabelStateDefinition32.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition32.Flash = True
        HMILabelStateDefinition32.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition32.TagValue = "19"
        HMILabelStateDefinition32.Text = "Sample Handling Fault"
        HMILabelStateDefinition33.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition33.Flash = True
        HMILabelStateDefinition33.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition33.TagValue = "20"
        HMILabelStateDefinition33.Text = "Maintenance"
        HMILabelStateDefinition34.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition34.Flash = True
        HMILabelStateDefinition34.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition34.TagValue = "21"
        HMILabelStateDefinition34.Text = "Error: MC21"
        HMILabelStateDefinition35.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition35.Flash = True
        HMILabelStateDefinition35.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition35.TagValue = "23"
        HMILabelStateDefinition35.Text = "Process Down - Share"
        HMILabelStateDefinition36.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition36.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition36.TagValue = "24"
        HMILabelStateDefinition36.Text = "Share - other train in cal"
        HMILabelStateDefinition37.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition37.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition37.TagValue = "25"
        HMILabelStateDefinition37.Text = "Backflush"
        HMILabelStateDefinition38.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition38.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition38.TagValue = "29"
        HMILabelStateDefinition38.Text = "Process Down - cal in progress"
        HMILabelStateDefinition39.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition39.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition39.TagValue = "30"
        HMILabelStateDefinition39.Text = "Share"
        HMILabelStateDefinition40.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition40.Flash = True
        HMILabelStateDefinition40.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition40.TagValue = "31"
        HMILabelStateDefinition40.Text = "Out Of Range"
        HMILabelStateDefinition41.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition41.ForeColor = System.Drawing.SystemColors.GrayText
        HMILabelStateDefinition41.TagValue = "32"
        HMILabelStateDefinition41.Text = "Process Down - out of range"
        HMILabelStateDefinition42.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition42.Flash = True
        HMILabelStateDefinition42.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition42.TagValue = "33"
        HMILabelStateDefinition42.Text = "Data Not QA"
        HMILabelStateDefinition43.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition43.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition43.TagValue = "35"
        HMILabelStateDefinition43.Text = "Replaced with 200%"
        HMILabelStateDefinition44.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition44.ForeColor = System.Drawing.Color.Orange
        HMILabelStateDefinition44.TagValue = "36"
        HMILabelStateDefinition44.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition23)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition24)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition25)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition26)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition27)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition28)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition29)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition30)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition31)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition32)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition33)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition34)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition35)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition36)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition37)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition38)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition39)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition40)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition41)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition42)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition43)
        Me.HmiMultiStateLabel4.States.Add(HMILabelStateDefinition44)
        Me.HmiMultiStateLabel4.TabIndex = 196
        Me.HmiMultiStateLabel4.TagNameToRead = "T.Stack.O2.MC"
        Me.HmiMultiStateLabel4.Text = "<monitor code>"
        '
        'HmiLabel7
        '
        Me.HmiLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel7.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel7.IOS = Nothing
        Me.HmiLabel7.Location = New System.Drawing.Point(144, 76)
        Me.HmiLabel7.Name = "HmiLabel7"
        Me.HmiLabel7.Size = New System.Drawing.Size(60, 12)
        Me.HmiLabel7.TabIndex = 198
        Me.HmiLabel7.TagNameToRead = "T.Stack.O2.ValueNonCalCorrected"
        Me.HmiLabel7.Text = "999.99"
        Me.HmiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 12)
        Me.Label1.TabIndex = 197
        Me.Label1.Text = "Non-Cal Corrected:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AnalyzerMeasUnits2
        '
        Me.AnalyzerMeasUnits2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnalyzerMeasUnits2.Location = New System.Drawing.Point(208, 72)
        Me.AnalyzerMeasUnits2.Name = "AnalyzerMeasUnits2"
        Me.AnalyzerMeasUnits2.Size = New System.Drawing.Size(48, 16)
        Me.AnalyzerMeasUnits2.TabIndex = 199
        Me.AnalyzerMeasUnits2.Text = "ppm"
        Me.AnalyzerMeasUnits2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel6
        '
        Me.HmiLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel6.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel6.IOS = Nothing
        Me.HmiLabel6.Location = New System.Drawing.Point(8, 92)
        Me.HmiLabel6.Name = "HmiLabel6"
        Me.HmiLabel6.Size = New System.Drawing.Size(320, 32)
        Me.HmiLabel6.TabIndex = 278
        Me.HmiLabel6.TagNameToRead = "T.Stack.Status.StatusBarIndicator"
        Me.HmiLabel6.Text = "9999"
        Me.HmiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Screen_Analyzer
        '
        Me.Controls.Add(Me.HmiLabel6)
        Me.Controls.Add(Me.AnalyzerMeasUnits2)
        Me.Controls.Add(Me.HmiLabel7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.HmiMultiStateLabel4)
        Me.Controls.Add(Me.AnalyzerFaultLabel)
        Me.Controls.Add(Me.HmiMultiStateLabel43)
        Me.Controls.Add(Me.HmiLatchButton1)
        Me.Controls.Add(Me.HmiTimeLabel1)
        Me.Controls.Add(Me.HmiMultiStateLabel6)
        Me.Controls.Add(Me.LinearityControlGroupBox)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.HmiMultiStateLabel1)
        Me.Controls.Add(Me.MostRecentLinearityGroupBox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.HmiLabel1)
        Me.Controls.Add(Me.AnalyzerMeasUnits)
        Me.Controls.Add(Me.ScreenTitle)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Screen_Analyzer"
        Me.Size = New System.Drawing.Size(616, 540)
        Me.GroupBox1.ResumeLayout(False)
        Me.MostRecentLinearityGroupBox.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.LinearityControlGroupBox.ResumeLayout(False)
        Me.LinearityControlGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
